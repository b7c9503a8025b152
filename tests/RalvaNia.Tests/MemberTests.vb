Imports System.IO
Imports RalvaNia

' Mb1–Mb6, Cm1–Cm3 and Sc12: the members tab and competition jobs, through frmRalvaNia's controls.
Public Class MemberTests

    ''' <summary>
    ''' Name of the sample competition that StartCompe picks; the competition-mode tests run against
    ''' its members and scores.
    ''' </summary>
    Private Const Sample As String = "小原商事-月例コンペ（サンプル）"

    ' The demo data of the first start, on the members tab.
    Private Shared Function StartDemo(ByVal host As AppHost) As frmRalvaNia
        ' OK is answered before Start so the first-start prompt is accepted; the member names used
        ' below come from that demo data.
        host.Answer(DialogResult.OK)
        Dim f = host.Start()
        f.tabRalvaNia.SelectedTab = f.tpgMeibo
        Return f
    End Function

    ' Competition mode (start argument c) on the sample competition.
    Private Shared Function StartCompe(ByVal host As AppHost) As frmRalvaNia
        ' The competition is picked by name and then OK is answered, both before Start opens
        ' anything.
        host.Answer(AppHost.PickCompetition(Sample), DialogResult.OK)
        Return host.Start()
    End Function

    Private Shared Sub Click(ByVal c As Control)
        ' Raises the protected OnClick by name, for labels and check boxes that the tests click
        ' without PerformClick.
        Raise(c, "OnClick")
    End Sub

    Private Shared Function Row(ByVal f As frmRalvaNia, ByVal name As String) As Integer
        ' Searches dvMeibo, the view the grid shows, so the result is a grid row in display order;
        ' -1 when no row has the name.
        For i = 0 To f.dvMeibo.Count - 1
            If CStr(f.dvMeibo(i)("Name")) = name Then Return i
        Next
        Return -1
    End Function

    Private Shared Function Member(ByVal f As frmRalvaNia, ByVal name As String) As DataRow
        ' Matches the exact name in T_Meibo; FirstOrDefault gives Nothing when no member has it,
        ' which the deletion asserts rely on.
        Return f.DsRalvaNia1.T_Meibo.Select("Name = '" & name & "'").FirstOrDefault
    End Function

    <Fact>
    Public Sub Mb1_AMemberIsAddedOpenedAndRenamedIntoTheScoresAndKeptAfterARestart()
        Using host As New AppHost
            Dim f = StartDemo(host)
            ' A new female member with a birth date and a competition handicap of 22; these values
            ' are checked again after the restart.
            f.txtMeiboName.Text = "佐藤　花子"
            f.rbtnMeiboFeMale.Checked = True
            f.dtpMeiboBirthDate.Value = #4/1/1980#
            f.txtMeiboCmpHdcp.Text = "22"
            f.btnMeiboUpdate.PerformClick()
            ' Registering the same name a second time must be refused with the duplicate-name
            ' message.
            f.txtMeiboName.Text = "佐藤　花子"
            f.btnMeiboUpdate.PerformClick()
            Assert.Contains("佐藤　花子 は登録済みのため、登録はできません。", host.Messages)

            ' Clicking the first cell of 高橋 誠's row loads him into the form, which the filled
            ' furigana box confirms.
            ClickCell(f.dgrdMeibo, Row(f, "高橋　誠"), 0)
            Assert.Equal("ﾀｶﾊｼﾏｺﾄ", f.txtMeiboFurigana.Text)
            Click(f.chkMeiboSyousai)
            Assert.True(f.pnlMeiboSyousai.Visible)
            ' Renaming an existing member must also rename his five T_PlayName rows, leaving none
            ' under the old name.
            f.txtMeiboName.Text = "高橋　誠一"
            f.txtMeiboAddress.Text = "千葉市"
            f.btnMeiboUpdate.PerformClick()
            Assert.Equal(5, f.DsRalvaNia1.T_PlayName.Select("Name = '高橋　誠一'").Length)
            Assert.Empty(f.DsRalvaNia1.T_PlayName.Select("Name = '高橋　誠'"))

            ' Cancel after selecting a member must clear the form.
            ClickCell(f.dgrdMeibo, Row(f, "田中　一郎"), 0)
            f.btnMeiboCancel.PerformClick()
            Assert.Equal("", f.txtMeiboName.Text)
            ' The form is disposed and a second Start runs on the same host, so the asserts below
            ' check what was saved, not the in-memory rows.
            f.Dispose()

            Dim g = host.Start()
            Dim m = Member(g, "佐藤　花子")
            Assert.False(CBool(m("Male")))
            Assert.Equal(22.0F, CSng(m("CmpHdcp")))
            ' .Date drops any time part that the picker stored, so only the day is compared.
            Assert.Equal(#4/1/1980#, CDate(m("BirthDate")).Date)
            Assert.Equal("千葉市", Member(g, "高橋　誠一")("Address"))
        End Using
    End Sub

    <Fact>
    Public Sub Mb2_DeleteRemovesTheSelectedMemberAndWithShiftEveryTemporaryOne()
        Using host As New AppHost
            Dim f = StartDemo(host)
            ' Two temporary members are added for the single delete and the Shift delete further
            ' down.
            For Each n In {"仮一", "仮二"}
                f.txtMeiboName.Text = n
                f.chkMeiboTemp.Checked = True
                f.btnMeiboUpdate.PerformClick()
            Next
            ' The owner's row is selected first, and no Yes is queued before Delete, which must be
            ' refused with a message.
            ClickCell(f.dgrdMeibo, Row(f, SAMPLE_DATA_NAME), 0)
            f.btnMeiboDelete.PerformClick()
            ClickCell(f.dgrdMeibo, Row(f, "鈴木　健二"), 0)
            host.Answer(DialogResult.Yes)
            ' Yes confirms deleting 鈴木 健二. His four T_PlayName rows are kept under his name with
            ' an underscore appended, not removed.
            f.btnMeiboDelete.PerformClick()
            Assert.Contains("本人は削除できません。", host.Messages)
            Assert.Null(Member(f, "鈴木　健二"))
            Assert.Equal(4, f.DsRalvaNia1.T_PlayName.Select("Name = '鈴木　健二_'").Length)
            ClickCell(f.dgrdMeibo, Row(f, "仮一"), 0)     ' the current cell stays on 仮一, 仮二 is selected
            ' Delete must follow the selected row, not the current cell: 仮二 goes and 仮一 stays.
            f.dgrdMeibo.UnSelect(Row(f, "仮一"))
            f.dgrdMeibo.Select(Row(f, "仮二"))
            host.Answer(DialogResult.Yes)
            f.btnMeiboDelete.PerformClick()
            Assert.Null(Member(f, "仮二"))
            Assert.NotNull(Member(f, "仮一"))

            host.Answer(DialogResult.Yes)
            ' With Shift held, Delete asks once and removes every temporary member, leaving the
            ' four regular members in table order.
            Hold(Keys.Shift, Sub() f.btnMeiboDelete.PerformClick())
            Assert.Contains("一時登録者全員をメンバー登録から削除します。 よろしいですか？", host.Messages)
            Assert.Equal({SAMPLE_DATA_NAME, "田中　一郎", "山本　恵子", "高橋　誠"}, f.DsRalvaNia1.T_Meibo.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Name"))))
            ' No empty message may have been shown at any point in this test.
            Assert.DoesNotContain("", host.Messages)
        End Using
    End Sub

    ' Mono's file dialog: the file name typed, then Open.
    Private Shared Function PickFile(ByVal file As String) As Action(Of Form)
        Return Sub(d)
                   Dim all As New List(Of Control)
                   Dim walk As Action(Of Control) = Sub(c)
                                                        all.Add(c)
                                                        For Each k As Control In c.Controls : walk(k) : Next
                                                    End Sub
                   walk(d)
                   ' The exact-type check skips ComboBox subclasses, and only an editable
                   ' drop-down takes the path. Then the first button whose text contains Open
                   ' confirms. First throws if the dialog has neither.
                   all.OfType(Of ComboBox).First(Function(c) c.GetType Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   all.OfType(Of Button).First(Function(b) b.Text.Contains("Open")).PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub Mb3_MembersFromACsvFileAreAddedOrUpdatedColumnByColumn()
        Using host As New AppHost
            Dim f = StartDemo(host)
            Dim csv = Path.Combine(host.Folder, "members.csv")
            ' A header and three data rows: a new member, an 11-character name that must be
            ' rejected, and an existing member marked 不参加.
            File.WriteAllText(csv, "氏名,フリガナ,性別,JGAHDCP,不参加,住所" & vbCrLf & "中村　花子,ﾅｶﾑﾗﾊﾅｺ,女,20.55,,東京" & vbCrLf &
                              "１２３４５６７８９０１,,,,," & vbCrLf & "田中　一郎,ﾀﾅｶｲﾁﾛｳ,,15,不参加,大阪" & vbCrLf)
            Dim columns As Action(Of Form) =
                Sub(d)
                    Dim dia = CType(d, frmMembersCSV)
                    ' The eighth check box stays unticked, so the JGAHDCP value 15 is not imported
                    ' and 田中's 16.4 is kept.
                    dia.pnlColHeaderName.Controls.OfType(Of CheckBox).ElementAt(7).Checked = False  ' JGAHDCP の列は取り込まない
                    dia.btnMembersColEnd.PerformClick()
                End Sub
            ' The answers cover the file dialog, an OK and the column dialog, given in the order
            ' the import is expected to need them.
            host.Answer(PickFile(csv), DialogResult.OK, columns)
            f.btnCnvCsvToMember.PerformClick()
            Dim hanako = Member(f, "中村　花子")
            ' The gender text 女 is stored in MeiboOpt5 and also clears Male.
            Assert.Equal({"ﾅｶﾑﾗﾊﾅｺ", "女", "東京"}, {hanako("Furigana"), hanako("MeiboOpt5"), hanako("Address")})
            Assert.False(CBool(hanako("Male")))
            Dim ichiro = Member(f, "田中　一郎")
            Assert.Equal({"大阪", "不参加"}, {ichiro("Address"), ichiro("MeiboOpt6")})
            ' 不参加 goes to MeiboOpt6 and also marks the member as temporary.
            Assert.True(CBool(ichiro("Temp")))
            Assert.Equal(16.4F, CSng(ichiro("JGAHdcp")))
            Assert.Contains("「氏名」および「ﾌﾘｶﾞﾅ」は１０字以内にして下さい。", host.Messages)
            ' Six members means the five demo members plus 中村 花子: the rejected row adds nothing
            ' and 田中 is updated in place.
            Assert.Equal(6, f.DsRalvaNia1.T_Meibo.Count)
        End Using
    End Sub

    Private Shared Function Columns(ByVal g As DataGrid) As List(Of String)
        ' Returns the MappingName of each column in the first table style, in display order, so
        ' IndexOf gives the column index that ClickCell needs.
        Return g.TableStyles(0).GridColumnStyles.Cast(Of DataGridColumnStyle).Select(Function(c) c.MappingName).ToList
    End Function

    <Fact>
    Public Sub Mb4_TheGridShowsScoreStatisticsForAPeriodAndACellOpensThoseCards()
        Using host As New AppHost
            Dim f = StartDemo(host)
            ' In the score view, 高橋 誠's five rounds give a best of 77 and a worst of 89 in his
            ' T_Meibo row.
            f.rbtnMeiboDgrdScore.Checked = True
            Dim takahashi = Member(f, "高橋　誠")
            Assert.Equal({5, 77, 89}, {takahashi("Round数"), takahashi("BestStrk"), takahashi("WorstStrk")})
            ' Sorting by rounds must put him at the top of the view.
            f.rbtnMeiboDgrdRound.Checked = True
            Assert.Equal("高橋　誠", f.dvMeibo(0)("Name"))

            f.rbtnMbDgrdYear.Checked = True
            ' MouseUp is raised after Checked is set. With a one-year period and Update, his
            ' figures fall to two rounds with a best of 84.
            Raise(f.rbtnMbDgrdYear, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            f.nudMbDgrdYear.Value = 1
            f.btnMeiboDgrdUpdate.PerformClick()
            Assert.Equal({2, 84}, {takahashi("Round数"), takahashi("BestStrk")})

            Dim untick As Action(Of Form) =
                Sub(d)
                    Dim dia = CType(d, frmSetDgrdParam)
                    ' Unticking the second column check box and saving must remove JGAHdcp from
                    ' the grid and write MembersScoreStyle.csv under OutputStyle.
                    dia.pnlColHeaderName.Controls.OfType(Of CheckBox).ElementAt(1).Checked = False
                    dia.btnSaveDgrdParam.PerformClick()
                End Sub
            host.Answer(untick)
            f.btnMeiboSetColParam.PerformClick()
            Assert.DoesNotContain("JGAHdcp", Columns(f.dgrdMeibo))
            Assert.True(File.Exists(Path.Combine(host.Folder, "OutputStyle", "MembersScoreStyle.csv")))

            ' Clicking his BestStrk cell must switch to the score tab on round 1, the round whose
            ' card has 84 in H21.
            ClickCell(f.dgrdMeibo, Row(f, "高橋　誠"), Columns(f.dgrdMeibo).IndexOf("BestStrk"))
            Assert.Same(f.tpgScore, f.tabRalvaNia.SelectedTab)
            Assert.Contains("PLAYER；高橋　誠", f.lblPageTopMsg.Text)
            Assert.Equal("1", f.lblPlayInfoRndN.Text)
            ' His T_PlayName row for the shown round gives the ID under which T_PlaySc keeps that
            ' card.
            Dim card = f.DsRalvaNia1.T_PlayName.Select("PlayInfoID = " & f.dvPlayInfo(0)("ID") & " AND Name = '高橋　誠'")(0)
            Assert.Equal(84, CInt(f.DsRalvaNia1.T_PlaySc.Rows.Find(card("ID"))("H21")))
        End Using
    End Sub

    <Fact>
    Public Sub Mb5_JgaHdcpUpdateRecomputesEveryMembersHandicap()
        Using host As New AppHost
            Dim f = StartDemo(host)
            f.btnJGAHdcpUpdate.PerformClick()
            Assert.IsType(Of DBNull)(Member(f, "田中　一郎")("JGAHdcp"))     ' 10 rounds needed
            f.DsRalvaNia1.T_Init.Rows(0)("IniOpt3") = "Y"                   ' the new JGA method
            ' The second update, after IniOpt3 is switched, must replace the DBNull with a value.
            f.btnJGAHdcpUpdate.PerformClick()
            ' Best of 5 differentials, (89 - 70.6) x 113 / 126 = 16.5, x 0.96 = 15.8
            Assert.Equal(15.8F, CSng(Member(f, "田中　一郎")("JGAHdcp")))
            Assert.IsType(Of DBNull)(Member(f, "鈴木　健二")("JGAHdcp"))     ' 4 rounds: too few
        End Using
    End Sub

    <Fact>
    Public Sub Mb6_FuriganaFollowsTheNameAndThePostalCodeGivesTheAddress()
        Using host As New AppHost
            ' A one-line postal table in the KEN_ALL.CSV layout is written before Start, so the
            ' lookup can match only code 1000001.
            File.WriteAllText(Path.Combine(host.Folder, "KEN_ALL.CSV"), "13101,""100  "",""1000001"",""ﾄｳｷｮｳﾄ"",""ﾁﾖﾀﾞｸ"",""ﾁﾖﾀﾞ"",""Tokyo"",""Chiyoda-ku"",""Chiyoda"",0,0,0,0,0,0" & vbCrLf)
            Dim f = StartDemo(host)
            ' Key events plus Text changes stand for typing やまだ and then a full-width space; after
            ' the space the furigana must read ﾔﾏﾀﾞ.
            Raise(f.txtMeiboName, "OnKeyDown", New KeyEventArgs(Keys.Y))
            f.txtMeiboName.Text = "やまだ"
            Raise(f.txtMeiboName, "OnKeyDown", New KeyEventArgs(Keys.Space))
            f.txtMeiboName.Text = "やまだ　"
            Assert.Equal("ﾔﾏﾀﾞ", f.txtMeiboFurigana.Text)

            ' Six digits are too short and must leave the address empty. Seven digits are
            ' reformatted to 100-0001, and the address is filled from the three romanised fields
            ' joined without separators.
            f.txtMeiboYuubinNo.Text = "100000"
            Raise(f.txtMeiboYuubinNo, "OnKeyUp", New KeyEventArgs(Keys.D0))
            Assert.Equal("", f.txtMeiboAddress.Text)
            f.txtMeiboYuubinNo.Text = "1000001"
            Raise(f.txtMeiboYuubinNo, "OnKeyUp", New KeyEventArgs(Keys.D1))
            Assert.Equal({"100-0001", "TokyoChiyoda-kuChiyoda"}, {f.txtMeiboYuubinNo.Text, f.txtMeiboAddress.Text})
            f.txtMeiboAddress.Text = ""
            ' An unknown but well-formed code and a code containing a letter give the two
            ' messages; Skip(1) passes over the first message recorded.
            f.txtMeiboYuubinNo.Text = "999-9999"
            Raise(f.txtMeiboYuubinNo, "OnKeyUp", New KeyEventArgs(Keys.D9))
            f.txtMeiboYuubinNo.Text = "12a4567"
            Raise(f.txtMeiboYuubinNo, "OnKeyUp", New KeyEventArgs(Keys.D7))
            Assert.Equal({"一致する郵便番号が見つかりませんでした。", "郵便番号が不正です。"}, host.Messages.Skip(1))
        End Using
    End Sub

    <Fact>
    Public Sub Cm1_ARightClickTogglesAnEntryAndAllOrNoneAreRecounted()
        ' The start argument c selects competition mode, and StartCompe then opens the sample
        ' competition.
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            f.tabRalvaNia.SelectedTab = f.tpgMeibo
            ' A right click toggles entry: 池田 修 must lose Temp, and clicking the count label
            ' recounts the entrants to 9.
            ClickCell(f.dgrdMeibo, Row(f, "池田　修"), 0, MouseButtons.Right)
            Assert.False(CBool(Member(f, "池田　修")("Temp")))
            Click(f.lblMbPlayerEntryN)
            Assert.Equal("9", f.lblMbPlayerEntryN.Text)
            ' For 森 勇気, the right click writes 不参加 into MeiboOpt6 and the count falls to 8.
            ClickCell(f.dgrdMeibo, Row(f, "森　勇気"), 0, MouseButtons.Right)
            Assert.Equal("不参加", Member(f, "森　勇気")("MeiboOpt6"))
            Click(f.lblMbPlayerEntryN)
            Assert.Equal("8", f.lblMbPlayerEntryN.Text)

            host.Answer(DialogResult.OK)
            ' No entry must bring the count to 0 and make members temporary; All entry then gives
            ' 10 after a recount.
            f.btnMbNoEntry.PerformClick()
            Assert.Equal("0", f.lblMbPlayerEntryN.Text)
            Assert.True(CBool(Member(f, "小原　次郎")("Temp")))
            host.Answer(DialogResult.OK)
            f.btnMbAllEntry.PerformClick()
            Click(f.lblMbPlayerEntryN)
            Assert.Equal("10", f.lblMbPlayerEntryN.Text)
        End Using
    End Sub

    Private Shared Function Group(ByVal f As frmRalvaNia, ByVal course As String, ByVal no As String) As String()
        ' Returns the members of one start course (MeiboOpt3) and group number (MeiboOpt2), sorted
        ' by CmpHdcp ascending, so each expected array lists the lowest handicap first.
        Return f.DsRalvaNia1.T_Meibo.Select("MeiboOpt3 = '" & course & "' AND MeiboOpt2 = '" & no & "'", "CmpHdcp").Select(Function(r) CStr(r("Name"))).ToArray
    End Function

    <Fact>
    Public Sub Cm2_GroupsAreMadeByHandicapOrAtRandomTypedClearedAndUndone()
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            f.tabRalvaNia.SelectedTab = f.tpgMeibo
            ' Grouping by handicap fills OUT 01 and IN 01 with four players each, and 林 in IN 01
            ' starts at 08:00.
            f.chkGrpByHdcp.Checked = True
            host.Answer(DialogResult.OK)
            f.btnMbAutoGrp.PerformClick()
            Assert.Equal({"松本　隆", "石井　正和", "井上　大輔", "清水　明美"}, Group(f, "OUT", "01"))
            Assert.Equal({"小原　次郎", "林　和夫", "森　勇気", "中村　由美"}, Group(f, "IN", "01"))
            Assert.Equal("08:00", Member(f, "林　和夫")("MeiboOpt4"))

            ' Random grouping is checked only for group sizes; which players are drawn is not
            ' asserted.
            f.chkGrpByHdcp.Checked = False
            host.Answer(DialogResult.OK)
            f.btnMbAutoGrp.PerformClick()
            Assert.Equal({4, 4}, {Group(f, "OUT", "01").Length, Group(f, "IN", "01").Length})

            ' Moving 小原 to OUT group 2 by hand must give him 08:07, seven minutes after 08:00.
            ' Clicking the start-time box only shows a message.
            ClickCell(f.dgrdMeibo, Row(f, "小原　次郎"), 0)
            f.cmbCompeStartCourse.SelectedItem = "OUT"
            f.txtCompeGrpNo.Text = "2"
            f.btnMeiboUpdate.PerformClick()
            Click(f.txtCompeStartTime)
            Assert.StartsWith("スタート時刻は自動的に算出されます。", host.Messages.Last)
            Assert.Equal({"02", "08:07"}, {Member(f, "小原　次郎")("MeiboOpt2"), Member(f, "小原　次郎")("MeiboOpt4")})

            host.Answer(DialogResult.OK)
            ' Clear must empty every group number. Undo, answered with Yes, must then restore the
            ' OUT 01 grouping below and set MeiboOpt7 to Y for 小原.
            f.btnMbGrpNoClear.PerformClick()
            Assert.Empty(f.DsRalvaNia1.T_Meibo.Select("MeiboOpt2 <> ''"))
            host.Answer(DialogResult.Yes)
            f.btnUnDoGrpEntry.PerformClick()
            Assert.Equal({"松本　隆", "小原　次郎", "石井　正和", "中村　由美"}, Group(f, "OUT", "01"))
            Assert.Equal("Y", Member(f, "小原　次郎")("MeiboOpt7"))
        End Using
    End Sub

    <Fact>
    Public Sub Cm3_TheGroupSheetListsEachGroupWithFuriganaAndCloses()
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            f.tabRalvaNia.SelectedTab = f.tpgMeibo
            ' The group sheet lands in a table named T_CompeGrp with three rows, OUT 1 first and
            ' IN 1 third.
            f.btnGetCompeGrpList.PerformClick()
            Assert.True(f.pnlCompeGrpList.Visible)
            Dim sheet = f.DsRalvaNia1.Tables("T_CompeGrp")
            Assert.Equal(3, sheet.Rows.Count)
            ' The first row holds a padded group label, 08:00, 小原 marked ◎ with his handicap 15 in
            ' brackets, and a total handicap of 73.
            Assert.Equal({"OUT     1", "08:00", "◎小原　次郎（15）", "73"}, {sheet.Rows(0)("GrpNo"), sheet.Rows(0)("StartTime"), sheet.Rows(0)("PlayerA"), sheet.Rows(0)("TotalHDCP")})
            Assert.Equal("IN     1", sheet.Rows(2)("GrpNo"))
            Assert.Equal(7, Columns(f.dgrdCompeGrpList).Count)
            ' Ticking furigana adds FuriganaA to the seven columns; closing the sheet returns to
            ' the member grid.
            Click(f.chkCompeGrpListFurigana)
            Assert.Contains("FuriganaA", Columns(f.dgrdCompeGrpList))
            f.btnCloseCompeGrpList.PerformClick()
            Assert.True(f.pnlMeiboDgrd.Visible)
        End Using
    End Sub

    Private Shared Function Result(ByVal f As frmRalvaNia) As DataView
        ' The grid's DataSource cast to DataView, so its rows come in the displayed order, ranking
        ' included.
        Return CType(f.dgrdPlayName.DataSource, DataView)
    End Function

    Private Shared Function ResultRow(ByVal f As frmRalvaNia, ByVal name As String) As DataRowView
        ' First throws if no row has that 氏名, so a missing player fails the test instead of
        ' yielding Nothing.
        Return Result(f).Cast(Of DataRowView).First(Function(r) CStr(r("氏名")) = name)
    End Function

    ' The competition dialog, set up and closed with 設定完了.
    Private Shared Function Dialog(ByVal setup As Action(Of frmPeriaHC)) As Action(Of Form)
        Return Sub(d)
                   setup(CType(d, frmPeriaHC))
                   ' setup runs before 設定完了 is clicked; in Sc12 a refused set is followed by a
                   ' second answer.
                   CType(d, frmPeriaHC).btnPeriaSet.PerformClick()
               End Sub
    End Function

    ' A method with its hidden holes (hole numbers 1-18).
    Private Shared Sub SetHoles(ByVal p As frmPeriaHC, ByVal method As RadioButton, ByVal ParamArray holes() As Integer)
        method.Checked = True
        Dim boxes = p.pnlPeriaHall.Controls.OfType(Of CheckBox).ToList
        ' All 18 boxes are written, so holes that are not listed get unticked. Box h is hole h +
        ' 1; for example, holes 1, 2 and 4 tick boxes 0, 1 and 3.
        For h = 0 To 17
            boxes(h).Checked = holes.Contains(h + 1)
        Next
    End Sub

    Private Shared Function Method(ByVal pick As Func(Of frmPeriaHC, RadioButton), ByVal ParamArray holes() As Integer) As Action(Of Form)
        ' Binds the radio-button picker and the holes into a Dialog answer; pick receives the
        ' dialog so that it can return one of its buttons.
        Return Dialog(Sub(p) SetHoles(p, pick(p), holes))
    End Function

    <Fact>
    Public Sub Sc12_ACompetitionMethodIsSavedAndRanksTheScoresAlsoThoseFromACsvFile()
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            ' Peria: one par 3, 4 and 5 a half; a set of five holes is refused first.
            host.Answer(Method(Function(p) p.rbtnPeMode3, 1, 2, 4, 10, 12), Method(Function(p) p.rbtnPeMode3, 1, 2, 4, 10, 12, 13))
            ' The five-hole set must be refused with the hidden-hole message, and the six-hole set
            ' is then saved.
            f.btnScCompeHdcp.PerformClick()
            Assert.Contains("隠しホールの設定が正しくありません。", host.Messages)
            Dim param = f.DsRalvaNia1.T_CompeParam.Rows.Find(1)
            ' The set is saved as mode 3 with a par of 24 on the hidden holes. H0 to H3 stand for
            ' holes 1 to 4, so holes 1, 2 and 4 give True, True, False, True.
            Assert.Equal({3, 24}, {CInt(param("HdcpMode")), CInt(param("PeriPar"))})
            Assert.Equal({True, True, False, True}, {param("H0"), param("H1"), param("H2"), param("H3")})
            host.Answer(DialogResult.Yes)
            ' Yes confirms the changed handicaps before the results are redrawn.
            f.btnPlayDataUpdate.PerformClick()
            ' 小原: 6+6+4+4+4+5 = 29 strokes on the hidden holes, (29 x 3 - 72) x 0.8 = 12
            Assert.Equal({"2位　", 12.0F, 71.0F}, {ResultRow(f, "小原　次郎")("順位"), ResultRow(f, "小原　次郎")("HDCP"), ResultRow(f, "小原　次郎")("NET")})
            Assert.Equal("松本　隆", Result(f)(1)("氏名"))

            Dim csv = Path.Combine(host.Folder, "scores.csv")
            ' 森 勇気 takes 4 on every hole: 72 gross and 24 on the six hidden holes. So (24 x 3 -
            ' 72) x 0.8 = 0 and his NET is 72, which ranks him third.
            File.WriteAllText(csv, "No,氏名," & String.Join(",", Enumerable.Range(1, 18)) & vbCrLf & "2,森　勇気," & String.Join(",", Enumerable.Repeat(4, 18)) & vbCrLf)
            ' Two OKs come before the file dialog that the import opens.
            host.Answer(DialogResult.OK, DialogResult.OK, PickFile(csv))
            f.btnCnvCsvToScore.PerformClick()
            host.Answer(DialogResult.Yes)
            f.btnPlayDataUpdate.PerformClick()
            Assert.Equal({"3位　", 0.0F, 72.0F}, {ResultRow(f, "森　勇気")("順位"), ResultRow(f, "森　勇気")("HDCP"), ResultRow(f, "森　勇気")("NET")})
        End Using
    End Sub

    <Fact>
    Public Sub Sc12_AnOwnersRoundSwitchesToTheCompetitionViewAndAMemoReranks()
        Using host As New AppHost
            host.Answer(DialogResult.OK)
            Dim f = host.Start()
            ' Ticking the box on an owner's round shows the competition panel and asks for a
            ' method.
            Click(f.chkScSetCompe)
            Assert.True(f.pnlScCompe.Visible)
            Assert.Contains("競技方式を設定して下さい。", host.Messages)
            ' Mode 0 with no holes listed, so every hidden-hole box is unticked.
            host.Answer(Method(Function(p) p.rbtnPeMode0))
            f.btnScCompeHdcp.PerformClick()
            ' Scratch; 小原 and 山本 tie at 97 and the back nine (49 to 51) decides.
            Assert.Equal({"コース PAR", "高橋　誠", SAMPLE_DATA_NAME, "山本　恵子"}, Result(f).Cast(Of DataRowView).Select(Function(r) CStr(r("氏名"))))
            f.cmbScPlayerName.SelectedItem = "山本　恵子"
            f.txtScMemo.Text = "ニアピン" & vbCrLf & "3H"
            ' Validated copies the memo into the results, where only its first line appears.
            Raise(f.txtScMemo, "OnValidated")
            Assert.Equal("ニアピン", ResultRow(f, "山本　恵子")("メモ"))
            Click(f.chkScSetCompe)
            Assert.False(f.pnlScCompe.Visible)
        End Using
    End Sub

    ' Sets a method in the dialog, then 表示更新 with Yes to the changed handicaps.
    Private Shared Sub Apply(ByVal host As AppHost, ByVal f As frmRalvaNia, ByVal dia As Action(Of Form))
        ' The method dialog is answered before its button is clicked, and Yes is queued before
        ' 表示更新 for the changed-handicap prompt.
        host.Answer(dia)
        f.btnScCompeHdcp.PerformClick()
        host.Answer(DialogResult.Yes)
        f.btnPlayDataUpdate.PerformClick()
    End Sub

    Private Shared Function Hdcp(ByVal f As frmRalvaNia, ByVal name As String) As Single
        ' The HDCP of the named player's result row as a Single, so it can be compared with float
        ' literals.
        Return CSng(ResultRow(f, name)("HDCP"))
    End Function

    <Fact>
    Public Sub EachMethodGivesTheHandicapOfItsRule()
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            ' Scratch: only the ladies' tee rating 70.4 - 67.0 = 3.4 is given back.
            Apply(host, f, Method(Function(p) p.rbtnPeMode0))
            ' The ladies' 3.4 comes back to 中村 as -3, while 小原 gets 0.
            Assert.Equal({0.0F, -3.0F}, {Hdcp(f, "小原　次郎"), Hdcp(f, "中村　由美")})
            ' 仲間内: 15 x slope 125 / 113 = 16.6; 28 x 115 / 113 = 28.5, less 3
            Apply(host, f, Method(Function(p) p.rbtnPeMode2))
            ' 16.6 is expected as 17 for 小原, and 中村's 28.5 less 3 is expected as 25.
            Assert.Equal({17.0F, 25.0F}, {Hdcp(f, "小原　次郎"), Hdcp(f, "中村　由美")})
            ' JGA: 14.6 x 125 / 113 = 16.2; a player without one stops the list.
            Apply(host, f, Method(Function(p) p.rbtnPeMode1))
            ' The JGA value is read from the T_PlaySc row with ID 2, because the result list stops
            ' at 石井 正和, who has none.
            Assert.Equal(16.0F, CSng(f.DsRalvaNia1.T_PlaySc.Rows.Find(2)("PlyScOpt1")))
            Assert.Contains(host.Messages, Function(m) m.StartsWith("石井　正和 の「JGAHDCP」が設定されていません。"))
            ' Hidden holes of 小原: Peria 29 strokes, (29 x 3 - 72) x 0.8; new Peria 56, x 1.5;
            ' newer Peria 43, x 2; free 30 on par 24, x 72 / 24.
            Apply(host, f, Method(Function(p) p.rbtnPeMode3, 1, 2, 4, 10, 12, 13))
            ' (29 x 3 - 72) x 0.8 = 15 x 0.8 = 12.
            Assert.Equal(12.0F, Hdcp(f, "小原　次郎"))
            Apply(host, f, Method(Function(p) p.rbtnPeMode4, 1, 2, 4, 5, 6, 9, 10, 11, 12, 13, 14, 15))
            ' 56 x 1.5 = 84, less 72 is 12, and x 0.8 gives 9.6.
            Assert.Equal(9.6F, Hdcp(f, "小原　次郎"))
            Apply(host, f, Method(Function(p) p.rbtnPeMode5, 1, 2, 3, 4, 5, 6, 9, 12, 13))
            ' 43 x 2 = 86, less 72 is 14, and x 0.8 gives 11.2.
            Assert.Equal(11.2F, Hdcp(f, "小原　次郎"))
            Apply(host, f, Method(Function(p) p.rbtnPeMode6, 1, 2, 3, 4, 5, 6))
            ' 30 x 72 / 24 = 90, less 72 is 18, and x 0.8 gives 14.4.
            Assert.Equal(14.4F, Hdcp(f, "小原　次郎"))
        End Using
    End Sub

    <Fact>
    Public Sub StrokeCapsLimitEachHiddenHoleAndTheMaximumHandicapTheTotal()
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            ' 清水 took 8 on hole 11 (par 4) and 8 on hole 17 (par 5): free method on those two.
            Dim free = Function(cap As Func(Of frmPeriaHC, RadioButton), max As String) _
                Dialog(Sub(p)
                           SetHoles(p, p.rbtnPeMode6, 11, 17)
                           p.txtPeMaxHc.Text = max
                           cap(p).Checked = True
                           p.txtPeParPlusCut.Text = "1"
                       End Sub)
            ' The double-par caps of 8 and 10 keep both 8s, so the total is 16 on a par of 9.
            Apply(host, f, free(Function(p) p.rbtnPeDblParCut, "60"))
            Assert.Equal(44.8F, Hdcp(f, "清水　明美"))        ' (16 x 72 / 9 - 72) x 0.8
            Apply(host, f, free(Function(p) p.rbtnPeTriplCut, "60"))
            ' The triple-bogey cap cuts 8 to 7 on the par 4 and keeps 8 on the par 5: 15 x 72 / 9
            ' = 120, less 72 is 48, and x 0.8 gives 38.4.
            Assert.Equal(38.4F, Hdcp(f, "清水　明美"))        ' 7 + 8
            Apply(host, f, free(Function(p) p.rbtnPeParPlusCut, "60"))
            ' Par plus 1 caps the holes at 5 and 6: 11 x 8 = 88, less 72 is 16, and x 0.8 gives
            ' 12.8.
            Assert.Equal(12.8F, Hdcp(f, "清水　明美"))        ' 5 + 6
            Apply(host, f, free(Function(p) p.rbtnPeTriplCut, "36"))
            ' A maximum of 36 cuts the 38.4 that the triple-bogey cap gives.
            Assert.Equal(36.0F, Hdcp(f, "清水　明美"))
        End Using
    End Sub

    <Fact>
    Public Sub TiesAreOrderedByTheChosenPriorityAndNamedPlayersFirst()
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            ' 仲間内: 石井 91 - 22 and 松本 80 - 11 both make a net 69.
            Dim tie = Function(prior As Func(Of frmPeriaHC, RadioButton), names As String) _
                Dialog(Sub(p)
                           p.rbtnPeMode2.Checked = True
                           prior(p).Checked = True
                           p.txtPriOrderName.Text = names
                       End Sub)
            ' Returns whichever of the two tied players the result view lists first.
            Dim first = Function() Result(f).Cast(Of DataRowView).Select(Function(r) CStr(r("氏名"))).First(Function(n) n = "石井　正和" OrElse n = "松本　隆")
            ' Age priority with no names listed, so the older player must come first.
            Apply(host, f, tie(Function(p) p.rbtnPeAgePrior, ""))
            Assert.Equal({69.0F, 69.0F}, {CSng(ResultRow(f, "石井　正和")("NET")), CSng(ResultRow(f, "松本　隆")("NET"))})
            Assert.Equal("石井　正和", first())              ' born 1963 before 1968
            ' Gross 80 before 91; back nine 36 before 45; a named player before the rest.
            Dim expected = {"松本　隆", "松本　隆", "石井　正和"}
            Dim k = 0
            ' Each answer is applied without queuing a Yes, and expected(k) is the leader after
            ' it. The names use a half-width space and 、 but must still match 石井 正和.
            For Each c In {tie(Function(p) p.rbtnPeGrossPrior, ""), tie(Function(p) p.rbtnPeMatchPrior, ""), tie(Function(p) p.rbtnPeGrossPrior, "石井 正和、林 和夫")}
                host.Answer(c)
                f.btnScCompeHdcp.PerformClick()
                f.btnPlayDataUpdate.PerformClick()
                Assert.Equal(expected(k), first())
                k += 1
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HiddenHolesFollowTheParCountRuleOfEachMethod()
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            Dim counts As New List(Of String)
            Dim auto As Action(Of Form) =
                Sub(d)
                    Dim p = CType(d, frmPeriaHC)
                    Dim boxes = p.pnlPeriaHall.Controls.OfType(Of CheckBox).ToList
                    ' For each Peria-type mode, the boxes are cleared, auto set is pressed, and
                    ' the par 3/4/5 counts of the ticked holes are recorded, with
                    ' PeriaParam.CourseInfo giving the par of each hole index.
                    For Each m In {p.rbtnPeMode3, p.rbtnPeMode4, p.rbtnPeMode5, p.rbtnPeMode6}
                        m.Checked = True
                        boxes.ForEach(Sub(b) b.Checked = False)
                        p.btnPeriaAutoSet.PerformClick()
                        Dim pars = Enumerable.Range(0, 18).Where(Function(h) boxes(h).Checked).Select(Function(h) CInt(PeriaParam.CourseInfo(h))).ToList
                        counts.Add(String.Join("/", {3, 4, 5}.Select(Function(n) pars.LongCount(Function(x) x = n))))
                    Next
                    SetHoles(p, p.rbtnPeMode5, 1, 2, 3, 4, 5, 6, 7, 12, 13)   ' two par 5s in the front nine: 3 in all
                    p.btnPeriaSet.PerformClick()
                    SetHoles(p, p.rbtnPeMode3, 1, 2, 4, 7, 8, 10)   ' 2/2/2, but both par 3s and par 5s in the front nine
                    p.btnPeriaSet.PerformClick()
                    p.btnPeriaCansel.PerformClick()
                End Sub
            host.Answer(auto)
            f.btnScCompeHdcp.PerformClick()
            ' The expected counts are 2/2/2 for mode 3, 2/8/2 for mode 4, 2/5/2 for mode 5, and
            ' none for mode 6, where auto set gives a message instead.
            Assert.Equal({"2/2/2", "2/8/2", "2/5/2", "0/0/0"}, counts)
            Assert.Contains("この競技方式は自動ではで設定できません。", host.Messages)
            ' Both hand-made sets must be refused, so the hidden-hole message appears exactly
            ' twice.
            Assert.Equal(2L, host.Messages.LongCount(Function(m) m = "隠しホールの設定が正しくありません。"))
            ' After the refusals and Cancel, the stored mode is expected to be 4.
            Assert.Equal(4, CInt(f.DsRalvaNia1.T_CompeParam.Rows.Find(1)("HdcpMode")))
        End Using
    End Sub

    <Fact>
    Public Sub ThirteenEntrantsMakeGroupsOfFourAtMostOneFromEachHandicapBand()
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            f.tabRalvaNia.SelectedTab = f.tpgMeibo
            ' Five members with handicaps from 5 to 40 join the eight entrants, making 13, which
            ' must split 4/3 on OUT and 4/2 on IN.
            For Each m In {"追加一:5", "追加二:12", "追加三:25", "追加四:32", "追加五:40"}
                f.txtMeiboName.Text = m.Split(":"c)(0)
                f.txtMeiboCmpHdcp.Text = m.Split(":"c)(1)
                f.btnMeiboUpdate.PerformClick()
            Next
            f.chkGrpByHdcp.Checked = True
            host.Answer(DialogResult.OK)
            f.btnMbAutoGrp.PerformClick()
            Assert.Equal({"追加一", "森　勇気", "追加三", "追加五"}, Group(f, "OUT", "01"))
            Assert.Equal({"松本　隆", "井上　大輔", "中村　由美"}, Group(f, "OUT", "02"))
            Assert.Equal({"追加二", "石井　正和", "清水　明美", "追加四"}, Group(f, "IN", "01"))
            Assert.Equal({"小原　次郎", "林　和夫"}, Group(f, "IN", "02"))
            ' IN 02 starts at 08:07, one interval after 08:00. 池田 修, who is not entered, gets no
            ' group.
            Assert.Equal("08:07", Member(f, "林　和夫")("MeiboOpt4"))
            Assert.Equal("", Member(f, "池田　修")("MeiboOpt2"))

            f.chkGrpByHdcp.Checked = False
            host.Answer(DialogResult.OK)
            f.btnMbAutoGrp.PerformClick()
            Assert.Equal({4, 3, 4, 2}, {Group(f, "OUT", "01").Length, Group(f, "OUT", "02").Length, Group(f, "IN", "01").Length, Group(f, "IN", "02").Length})

            f.txtMeiboName.Text = "追加六"
            f.btnMeiboUpdate.PerformClick()
            f.chkGrpByHdcp.Checked = True
            host.Answer(DialogResult.OK)
            f.btnMbAutoGrp.PerformClick()
            ' 追加六 has no CmpHdcp, so grouping by handicap must stop with a message.
            Assert.Contains("仲間内HDCPが設定されていない参加者があります。処理を中止します。", host.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingTheMembersTabGivesEachNewMemberOneRowOfTheRoundAndNoMore()
        Using host As New AppHost("c")
            Dim f = StartCompe(host)
            ' ID 99 gives 森 a second row in round 1, which checks that existing rows are left as
            ' they are.
            Dim extra = f.DsRalvaNia1.T_PlayName.NewRow        ' a name two rows of the round carry
            extra("ID") = 99 : extra("PlayInfoID") = 1 : extra("Name") = "森　勇気"
            f.DsRalvaNia1.T_PlayName.Rows.Add(extra)
            For i = 1 To 2
                f.tabRalvaNia.SelectedTab = f.tpgMeibo
                f.txtMeiboName.Text = "新人" & i
                f.btnMeiboUpdate.PerformClick()
                f.txtMeiboName.Focus()
                ' Leaving the tab is expected to add each new member to round 1 once; the second
                ' pass must not add 新人1 again.
                f.tabRalvaNia.SelectedTab = f.tpgScore
            Next
            Dim rows = Function(n As String) f.DsRalvaNia1.T_PlayName.Select("PlayInfoID = 1 AND Name = '" & n & "'").Length
            ' 森 keeps both of his rows and the [COMPE] row stays single.
            Assert.Equal({2, 1, 1, 1}, {rows("森　勇気"), rows("新人1"), rows("新人2"), rows("[COMPE]")})
        End Using
    End Sub

    <Fact>
    Public Sub CompetitionScoresFromCsvNeedARoundFirst()
        Using host As New AppHost("c")
            ' Picks a competition other than the sample, one that has no round yet.
            host.Answer(AppHost.PickCompetition("月例会"))
            Dim f = host.Start()
            ' After one OK, the dialog's Cancel button is clicked instead of choosing a file.
            Dim cancel As Action(Of Form) = Sub(d) d.Controls.OfType(Of Button).First(Function(b) b.Text = "Cancel").PerformClick()
            host.Answer(DialogResult.OK, cancel)
            f.btnCnvCsvToScore.PerformClick()
            ' The last message must ask for a golf course to be set.
            Assert.Equal("ゴルフ場を設定して下さい。", host.Messages.Last)
        End Using
    End Sub

    <Fact>
    Public Sub NamesAreTenCharactersAtMostUniqueAndTheOwnersStays()
        Using host As New AppHost
            Dim f = StartDemo(host)
            ' With an empty name, the update only shows a message.
            f.btnMeiboUpdate.PerformClick()
            ' Eleven full-width characters are refused and ten are accepted.
            f.txtMeiboName.Text = "１２３４５６７８９０１"
            f.btnMeiboUpdate.PerformClick()
            f.txtMeiboName.Text = "１２３４５６７８９０"
            f.btnMeiboUpdate.PerformClick()
            Assert.NotNull(Member(f, "１２３４５６７８９０"))
            Assert.Null(Member(f, "１２３４５６７８９０１"))

            f.txtMeiboName.Text = "山本　恵子"
            ' Entering the detail panel with an existing name must clear the box and show the
            ' already-registered message.
            Raise(f.pnlMeiboSyousai, "OnEnter")
            Assert.Equal("", f.txtMeiboName.Text)

            ' Renaming 田中 一郎 to an existing name and renaming the owner must both be refused, so
            ' both members keep their rows.
            ClickCell(f.dgrdMeibo, Row(f, "田中　一郎"), 0)
            f.txtMeiboName.Text = "鈴木　健二"
            f.btnMeiboUpdate.PerformClick()
            ClickCell(f.dgrdMeibo, Row(f, SAMPLE_DATA_NAME), 0)
            f.txtMeiboName.Text = "小原"
            f.btnMeiboUpdate.PerformClick()
            Assert.NotNull(Member(f, "田中　一郎"))
            Assert.NotNull(Member(f, SAMPLE_DATA_NAME))
            ' Skip(1) drops the first message; the rest must follow in the order of the steps
            ' above.
            Assert.Equal({"氏名が選択、または入力されていません。", "「氏名」および「ﾌﾘｶﾞﾅ」は１０字以内にして下さい。",
                          "山本　恵子 は登録済みです。" & vbCrLf & "住所録を変更する場合は、下記のリストから名前を選択してから、入力して下さい。",
                          "鈴木　健二 は登録済みのため、登録はできません。", "主たる使用者の名前は変更できません。"}, host.Messages.Skip(1))
        End Using
    End Sub

End Class
