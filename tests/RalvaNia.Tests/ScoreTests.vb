Imports System.IO
Imports RalvaNia

' Sc1–Sc11 and Sc13: the score tab's jobs, driven through frmRalvaNia's controls on the demo data
' (the photos on an owner's data); then the rules of the totals, their check and the keypad.
Public Class ScoreTests

    ''' <summary>
    ''' Queues OK for the first dialog the start shows, then starts the form on the demo data; the
    ''' counts asserted below, such as 10 rounds in dvPlayInfo and 4 of them at 丹沢, are those of
    ''' this data.
    ''' </summary>
    Private Shared Function Demo(ByVal host As AppHost) As frmRalvaNia
        host.Answer(DialogResult.OK)
        Return host.Start()
    End Function

    ' The owner "Yamada", registered at the second start; his empty template holds the demo courses.
    Private Shared Function Owner(ByVal host As AppHost) As frmRalvaNia
        ' Copy runs before StartAsOwner so that start finds the copied file; the third argument
        ' True lets it replace a file already in the folder instead of throwing IOException.
        File.Copy(Path.Combine(host.Folder, "SampleRalvaNia.mdb"), Path.Combine(host.Folder, "RefRalvaNia.mdb"), True)
        Return host.StartAsOwner()
    End Function

    ''' <summary>
    ''' Adapts a handler for one form type to the Action(Of Form) that host.Answer takes; CType
    ''' throws InvalidCastException when a dialog of another type opens, so a test fails at once if
    ''' a different dialog appears than the one expected.
    ''' </summary>
    Private Shared Function Dialog(Of T As Form)(ByVal act As Action(Of T)) As Action(Of Form)
        Return Sub(d As Form) act(CType(d, T))
    End Function

    ' A new round at this place of the picker's 50-sound list: 0 湘南 (two greens), 1 丹沢, 2 房総 (27 holes).
    Private Shared Sub NewRound(ByVal host As AppHost, ByVal f As frmRalvaNia, ByVal course As Integer)
        ' The order inside the picker matters: ticking the 50-sound button first refills the list
        ' in that order, so the index set next refers to that order, and OK comes last with the
        ' course selected.
        host.Answer(Dialog(Of frmClubNameDia)(Sub(d)
                                                  d.rbtnClubKensakuGojyuu.Checked = True
                                                  d.lstClubNameDiaList.SelectedIndex = course
                                                  d.btnClubNameKensakuOK.PerformClick()
                                              End Sub))
        ' The answer is queued before the click because the picker opens inside the click; queued
        ' afterwards it would find no dialog.
        f.btnNewPlayInfoData.PerformClick()
    End Sub

    ' The boxes built at run time: score i, putt i, and the sums OUT, IN, TOTAL and their putts.
    Private Shared Function Sc(ByVal f As frmRalvaNia, ByVal i As Integer) As TextBox
        ' Score and putt boxes alternate in pnlScPt, two per hole: hole 1 (i = 0) takes controls 0
        ' and 1, hole 18 (i = 17) takes 34 and 35.
        Return CType(f.pnlScPt.Controls(2 * i), TextBox)
    End Function
    Private Shared Function Pt(ByVal f As frmRalvaNia, ByVal i As Integer) As TextBox
        Return CType(f.pnlScPt.Controls(2 * i + 1), TextBox)
    End Function
    Private Shared Function Sum(ByVal f As frmRalvaNia, ByVal i As Integer) As TextBox
        ' The six sum boxes follow the 36 hole boxes: 36 OUT, 37 IN, 38 TOTAL, 39 to 41 their
        ' putts, as Sc2 reads 40, 36, 76, 18, 18, 36 for i = 0 to 5.
        Return CType(f.pnlScPt.Controls(36 + i), TextBox)
    End Function
    Private Shared Function Card(ByVal f As frmRalvaNia, ByVal i As Integer) As String
        ' Joins par/yard of card column i with the round's course rate and slope, such as 4/389
        ' 70.1/124 for hole 1 of 湘南; column 20 gives 72/6404 in Sc1, so i need not be a hole.
        Return f.pnlClubPar.Controls(i).Text & "/" & f.pnlClubYard.Controls(i).Text & " " & f.txtScPlayCourseRate.Text & "/" & f.txtPlaySlopeRate.Text
    End Function

    ' Keys typed into the focused box, each raising KeyUp as a keyboard does.
    Private Shared Sub Type(ByVal f As frmRalvaNia, ByVal keys As String)
        ' ActiveControl is read again for each key because the KeyUp handler may move the focus,
        ' as a typed 5 passes it on to the next hole.
        For Each ch As Char In keys
            Dim t = CType(f.ActiveControl, TextBox)
            ' Typing over a selection replaces it; otherwise the key goes to the end. The text
            ' changes before KeyUp is raised, so the handler sees the new text.
            If t.SelectionLength > 0 Then t.SelectedText = ch Else t.AppendText(ch)
            ' Asc of the upper-case character is the Keys code: '5' gives 53, Keys.D5, and 'a'
            ' gives 65, Keys.A, which the score box refuses in Sc2.
            Raise(t, "OnKeyUp", New KeyEventArgs(CType(Asc(Char.ToUpper(ch)), Keys)))
        Next
    End Sub
    Private Shared Sub Key(ByVal f As frmRalvaNia, ByVal k As Keys)
        ' Only KeyUp is raised and no text changes, for the arrow, Enter and Delete keys the
        ' handlers act on.
        Raise(f.ActiveControl, "OnKeyUp", New KeyEventArgs(k))
    End Sub
    ' A keypad key takes the focus when it is pressed, and gets MouseUp when it is released.
    Private Shared Sub Pad(ByVal f As frmRalvaNia, ByVal n As Integer)
        ' Keypad buttons are found by name in pnlScSoftKB; the tests press 0 to 9 and also 10 and
        ' 11, and a name not found gives Nothing, so b.Select throws NullReferenceException.
        Dim b = f.pnlScSoftKB.Controls("btnSoftKB" & n)
        b.Select()
        ' The focus moves before MouseUp, so the handler runs with the key button, not a score
        ' box, as ActiveControl.
        Raise(b, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    Private Shared Function Row(ByVal v As DataView, ByVal col As String, ByVal value As String) As Integer
        ' Gives the position, in the view's present order, of the first row whose column text
        ' equals value, the index ClickCell is given; First throws InvalidOperationException when
        ' no row matches, which fails the test.
        Return Enumerable.Range(0, v.Count).First(Function(i) v(i)(col).ToString = value)
    End Function

    Private Shared Function Wait(ByVal file As String) As String
        ' Polls for the file at most 50 times, 100 ms apart, about five seconds in all, since it
        ' may appear only after the click has returned.
        For i = 1 To 50
            If IO.File.Exists(file) Then Return IO.File.ReadAllText(file)
            Threading.Thread.Sleep(100)
        Next
        ' On time-out it returns an empty string, so the caller's Assert.Equal fails with a plain
        ' mismatch rather than an exception.
        Return ""
    End Function

    <Fact>
    Public Sub Sc1_ANewRoundTakesThePickedCourseAndTheHomeCourse()
        Using host As New AppHost
            Dim f = Demo(host)
            Dim counts As New List(Of Integer)
            ' The list count is taken twice, in the default order and then by prefecture, before
            ' the 50-sound order is set again so that index 0 is 湘南; the home course is set before
            ' OK so the second round below can use it.
            host.Answer(Dialog(Of frmClubNameDia)(Sub(d)
                                                      counts.Add(d.lstClubNameDiaList.Items.Count)
                                                      d.rbtnClubKensakuKenbetu.Checked = True
                                                      counts.Add(d.lstClubNameDiaList.Items.Count)
                                                      d.rbtnClubKensakuGojyuu.Checked = True
                                                      d.lstClubNameDiaList.SelectedIndex = 0
                                                      d.btnSetClubHomeCourse.PerformClick()
                                                      d.btnClubNameKensakuOK.PerformClick()
                                                  End Sub))
            f.btnNewPlayInfoData.PerformClick()
            Assert.Equal({3, 2}, counts)                ' played courses; those in 神奈川県
            Assert.Equal("湘南しおかぜゴルフ倶楽部", f.txtScClubName.Text)
            ' Hole 1 of 湘南 is par 4 with 389 yards, and the course rate and slope are shown with
            ' it.
            Assert.Equal("4/389 70.1/124", Card(f, 0))
            Assert.Equal("72/6404 70.1/124", Card(f, 20))
            ' A new round starts with an empty score for hole 1.
            Assert.Equal("", Sc(f, 0).Text)
            Raise(f.txtScClubName, "OnClick", EventArgs.Empty)   ' a named club stays
            Assert.Contains(host.Messages, Function(m) m.StartsWith("ゴルフ場名の変更はできません。"))

            ' The second round is opened with the home-course button alone, with no pick in the
            ' list, and still gets 湘南.
            host.Answer(Dialog(Of frmClubNameDia)(Sub(d) d.btnClubHomeCourseOK.PerformClick()))
            f.btnNewPlayInfoData.PerformClick()
            Assert.Equal("湘南しおかぜゴルフ倶楽部", f.txtScClubName.Text)
            ' Two new rounds were added to the demo's 10, making 12.
            Assert.Equal(12, f.dvPlayInfo.Count)
            ' IniOpt16 holds "2" after the home course was set; 2 is the key the course-data test
            ' below uses for the しおかぜ row.
            Assert.Equal("2", CStr(f.DsRalvaNia1.T_Init(0)("IniOpt16")))
        End Using
    End Sub

    <Fact>
    Public Sub Sc1_ANewOwnersFirstRoundIsSavedAndTheNextTakesItsCourse()
        Using host As New AppHost
            Dim f = Owner(host)
            ' No rounds yet, as for a new owner: the first round is added to an empty round list.
            For Each r As DataRow In f.DsRalvaNia1.T_PlayInfo.Rows : r.Delete() : Next
            ' The deletions reach the database through the adapter before the restart, so the new
            ' form loads with no rounds at all.
            f.daPlayinfoA.Update(f.DsRalvaNia1, "T_PlayInfo")
            f.Dispose()
            ' f is replaced by a new start so the empty list is loaded at form start, the case a
            ' new owner meets.
            f = host.Start()
            Assert.Equal(0, f.dvPlayInfo.Count)
            NewRound(host, f, 1)
            ' The first round is saved to the empty list before the second is opened; the second
            ' must then show its own course's name and card, not the first round's 丹沢.
            f.btnPlayDataUpdateMain.PerformClick()
            NewRound(host, f, 0)
            Assert.DoesNotContain("入力データが正常に登録されませんでした。", host.Messages)
            Assert.Equal("湘南しおかぜゴルフ倶楽部 4/389 70.1/124", f.txtScClubName.Text & " " & Card(f, 0))
        End Using
    End Sub

    <Fact>
    Public Sub Sc1_UpdatedCourseDataShowsOldNamesClosedCoursesAndHomePages()
        Using host As New AppHost
            Dim f = Demo(host)
            ' Course data as an update file leaves it: a data version, an old name, a closed course.
            With f.DsRalvaNia1.T_CourseInfo
                .Rows.Find(1)("CourseOpt4") = "2" : .Rows.Find(2)("CourseOpt2") = "旧しおかぜ" : .Rows.Find(3)("CourseOpt5") = "Y"
            End With
            ' Writing through daCourseInfoA and starting again makes the picker read the course
            ' data from the database, not from the rows changed in memory.
            f.daCourseInfoA.Update(f.DsRalvaNia1, "T_CourseInfo")
            f.Dispose()
            f = host.Start()
            Dim log = Path.Combine(host.Folder, "browser.log")
            ' The log path is set after the restart and before the click that opens the browser;
            ' Wait then reads what that launch wrote there.
            Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
            Dim seen As New List(Of String)
            host.Answer(Dialog(Of frmClubNameDia)(Sub(d)
                                                      d.rbtnClubKensakuGojyuu.Checked = True
                                                      ' With the closed course hidden the 50-sound list
                                                      ' holds 2 of the 3 courses and the old-name label
                                                      ' counts 1; ticking chkClosedCourseVis brings the
                                                      ' third back.
                                                      seen.Add(d.lstClubNameDiaList.Items.Count & " " & d.lblTotalOldClubName.Text)
                                                      Raise(d.chkClosedCourseVis, "OnClick", EventArgs.Empty)
                                                      seen.Add(CStr(d.lstClubNameDiaList.Items.Count))
                                                      d.btnShowOldClubList.PerformClick()
                                                      seen.Add(d.lstOldClubDiaList.GetItemText(d.lstOldClubDiaList.Items(0)))
                                                      ' A right click on the list sends a home page
                                                      ' address to the browser launcher, the line Wait
                                                      ' reads below.
                                                      Raise(d.lstClubNameDiaList, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
                                                      ' Cancel closes the picker without a new round, so
                                                      ' the round count stays at the demo's 10.
                                                      d.btnCancelKensaku.PerformClick()
                                                  End Sub))
            f.btnNewPlayInfoData.PerformClick()
            Assert.Equal({"2 1", "3", "旧しおかぜ"}, seen)
            Assert.Equal("http://www." & vbLf, Wait(log))
            Assert.Equal(10, f.dvPlayInfo.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Sc2_TypedScoresAndPuttsGiveTotalsColoursTicksAndTheReadout()
        Using host As New AppHost
            Dim f = Demo(host)
            NewRound(host, f, 1)
            ' Opening score input shows the keypad and puts the focus in the hole 1 score box.
            f.btnScoreInput.PerformClick()
            Assert.True(f.pnlScSoftKB.Visible)
            Type(f, "a")                                ' refused: the box stays empty
            Assert.Same(Sc(f, 0), f.ActiveControl)
            ' A 5 fills hole 1 and the focus goes on to hole 2's score, so ↓ below lands on putt
            ' 2, Pt(f, 1).
            Type(f, "5")
            Key(f, Keys.Down)                           ' ↓ and ↑ go between score and putt
            Assert.Same(Pt(f, 1), f.ActiveControl)
            Key(f, Keys.Up)
            ' 10 fills hole 2 and moves on; the next 1 stays in hole 3 since a 1 may start 10 or
            ' more.
            Type(f, "10" & "1")                         ' a lone 1 waits for a second digit
            Assert.Same(Sc(f, 2), f.ActiveControl)
            Key(f, Keys.Enter)                          ' Enter keeps it
            ' Fifteen 4s fill holes 4 to 18, and eighteen 2s then fill all putts: OUT 5 + 10 + 1 +
            ' 6 × 4 = 40, IN 9 × 4 = 36, TOTAL 76, and 18 putts in each half.
            Type(f, "444444" & "444444444")
            Type(f, "222222222" & "222222222")
            Assert.Equal({"40", "36", "76", "18", "18", "36"}, Enumerable.Range(0, 6).Select(Function(i) Sum(f, i).Text))
            Assert.Equal(CInt(f.DsRalvaNia1.T_Init(0)("ColorEagle")), Sc(f, 2).BackColor.ToArgb)    ' 1 on a par 3
            Assert.Equal(CInt(f.DsRalvaNia1.T_Init(0)("ColorBirdie")), Sc(f, 3).BackColor.ToArgb)   ' 4 on a par 5
            Assert.Equal("18 パット 2", f.lblKbHallN.Text & " " & f.lblKbScPt.Text & " " & f.lblKbSc.Text)
            ' pnlDt1 holds one control per hole at 0 to 17; after clicks on those of holes 5 and
            ' 13, controls 19 to 21 read 1, 1 and 2, one for each nine and their sum.
            Raise(f.pnlDt1.Controls(4), "OnClick", EventArgs.Empty)   ' OB on hole 5
            Raise(f.pnlDt1.Controls(12), "OnClick", EventArgs.Empty)  ' and on hole 13
            Assert.Equal("1 1 2", String.Join(" ", Enumerable.Range(19, 3).Select(Function(i) f.pnlDt1.Controls(i).Text)))
            ' After those clicks the check box at 18 is ticked too.
            Assert.True(CType(f.pnlDt1.Controls(18), CheckBox).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Sc3_SavedRoundsComeBackAfterARestart()
        Using host As New AppHost
            Dim f = Demo(host)
            NewRound(host, f, 1)
            f.btnScoreInput.PerformClick()
            ' Eighteen 5s give OUT 45 and TOTAL 90, the values read back after the restart.
            Type(f, "555555555555555555")
            Raise(f.pnlDt1.Controls(0), "OnClick", EventArgs.Empty)
            ' The first save runs with no question and reports success.
            f.btnPlayDataUpdateMain.PerformClick()
            Assert.Contains(host.Messages, Function(m) m = "入力されたデータを保存しました。")
            f.DsRalvaNia1.T_Init.Rows(0)("IniOpt2") = "Y"  ' スコア保存のメッセージ: its Cancel stops the save
            host.Messages.Clear()
            ' With IniOpt2 set, the save first shows a message ending のデータが保存されます; the Cancel
            ' queued here answers it, and the success message must not follow.
            host.Answer(DialogResult.Cancel)
            f.btnPlayDataUpdateMain.PerformClick()
            Assert.Contains(host.Messages, Function(m) m.EndsWith("のデータが保存されます。"))
            Assert.DoesNotContain("入力されたデータを保存しました。", host.Messages)
            ' The first save also stamped today as LastPlayDate on course 1, 丹沢.
            Assert.Equal(Today, CDate(f.DsRalvaNia1.T_CourseInfo.Rows.Find(1)("LastPlayDate")))
            f.btnMovePlayNext.PerformClick()            ' an older round, changed and left with the tab
            ' Yes answers the question score input asks on a saved round before it can be changed.
            host.Answer(DialogResult.Yes)
            f.btnScoreInput.PerformClick()
            Type(f, "3")
            ' The change to hole 1 is never saved with the button; leaving the tab and disposing
            ' the form come before the restart, which still shows 3 with a total of 94.
            f.tabRalvaNia.SelectedTab = f.tpgCourse
            f.Dispose()

            Dim g = host.Start()
            ' 11 is the demo's 10 rounds plus the new one, which shows first after the restart.
            Assert.Equal(11, g.dvPlayInfo.Count)
            Assert.Equal("丹沢みどりヶ丘カントリークラブ", g.txtScClubName.Text)
            Assert.Equal("5 45 90", Sc(g, 0).Text & " " & Sum(g, 1).Text & " " & Sum(g, 2).Text)
            Assert.True(CType(g.pnlDt1.Controls(0), CheckBox).Checked)
            g.btnMovePlayNext.PerformClick()
            Assert.Equal("3 94", Sc(g, 0).Text & " " & Sum(g, 2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub Sc4_TheRoundListIsBrowsedAndFilteredByClubAndPeriod()
        Using host As New AppHost
            Dim f = Demo(host)
            ' Row 3 of the round list is the fourth, so the row label shows 4; Next then shows an
            ' older round, and two Backs land on the third row.
            ClickCell(f.dgrdPlayInfo, 3)
            Assert.Equal("2026/03/29 4", f.dtpScDate.Value.ToString("yyyy'/'MM'/'dd") & " " & f.lblPlayInfoCurRow.Text)
            f.btnMovePlayNext.PerformClick()
            Assert.Equal(#1/12/2026#, f.dtpScDate.Value.Date)
            f.btnMovePlayBack.PerformClick()
            f.btnMovePlayBack.PerformClick()
            Assert.Equal("湘南しおかぜゴルフ倶楽部 3", f.txtScClubName.Text & " " & f.lblPlayInfoCurRow.Text)

            ' Picking the club filters the list to its 4 rounds.
            f.cmbScSortClub.SelectedItem = "丹沢みどりヶ丘カントリークラブ"
            Assert.Equal("4", f.lblPlayInfoRndN.Text)
            f.rbtnPlayInfoKikan.Checked = True
            Dim arrows = f.nudShowClubYear.Controls(0)  ' Mono's spinner: its lower half is the down arrow
            ' The press point is three quarters down, inside the down arrow; five down presses end
            ' at a year count of 1.
            Dim press As New MouseEventArgs(MouseButtons.Left, 1, arrows.Width \ 2, arrows.Height * 3 \ 4, 0)
            For i = 1 To 5
                Raise(arrows, "OnMouseDown", press) : Raise(arrows, "OnMouseUp", press)
            Next
            Assert.Equal(1D, f.nudShowClubYear.Value)
            ' DataTable.Select needs date literals between # in month/day/year form, and LIKE with
            ' * matches a club by prefix, so the expected count comes from the table, not a fixed
            ' number.
            Dim lastYear = Function(club As String) f.DsRalvaNia1.T_PlayInfo.Select("ClubName LIKE '" & club & "' AND Date > #" & Today.AddYears(-1).ToString("MM'/'dd'/'yyyy") & "#").Length
            Assert.Equal(lastYear("丹沢*"), f.dvPlayInfo.Count)
            ' This button drops the club filter and keeps the period, so the count matches every
            ' club's rounds of the last year.
            f.btnScShowAllCoursePlay.PerformClick()
            Assert.Equal(lastYear("*"), f.dvPlayInfo.Count)
            f.rbtnPlayinfoAllTime.Checked = True
            ' Checked is set and MouseUp raised, as a click would do both; the full 10 rounds come
            ' back.
            Raise(f.rbtnPlayinfoAllTime, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            Assert.Equal(10, f.dvPlayInfo.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Sc5_CoPlayersArePickedOnTheMembersTabAndCleared()
        Using host As New AppHost
            Dim f = Demo(host)
            NewRound(host, f, 1)
            ' A click in the first co-player box opens the members tab to pick from.
            Raise(f.txtCoPlayer1, "OnClick", EventArgs.Empty)
            Assert.Same(f.tpgMeibo, f.tabRalvaNia.SelectedTab)
            ' Row 0 of the members list is the player himself, refused with a message; rows 1 and
            ' 2 fill the first two co-player boxes in turn.
            ClickCell(f.dgrdMeibo, 0)
            Assert.Contains(host.Messages, Function(m) m = "本人は同伴者として選択できません。")
            ClickCell(f.dgrdMeibo, 1)
            ClickCell(f.dgrdMeibo, 2)
            f.btnReturnOrgPage.PerformClick()
            Assert.Same(f.tpgScore, f.tabRalvaNia.SelectedTab)
            Assert.Equal("鈴木　健二,高橋　誠,", f.txtCoPlayer1.Text & "," & f.txtCoPlayer2.Text & "," & f.txtCoPlayer3.Text)
            ' The chosen co-player joins the card's player list.
            Assert.Contains("高橋　誠", f.cmbScPlayerName.Items.Cast(Of String))
            ' The round is saved with both co-players before they are cleared; the clearing is not
            ' saved, and the restart shows 鈴木 in the first box again.
            f.btnPlayDataUpdateMain.PerformClick()
            f.btnClearCoPlayer.PerformClick()
            Assert.Equal("", f.txtCoPlayer1.Text & f.txtCoPlayer2.Text)
            f.Dispose()
            Assert.Equal("鈴木　健二", host.Start().txtCoPlayer1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Sc6_EachPlayerOnTheCardKeepsHisOwnScores()
        Using host As New AppHost
            Dim f = Demo(host)
            ' Another player of the current round is picked: hole 1 is 5 and the total 97.
            f.cmbScPlayerName.SelectedItem = "山本　恵子"
            Assert.Equal("5 97", Sc(f, 0).Text & " " & Sum(f, 2).Text)
            host.Answer(DialogResult.Yes)
            f.btnScoreInput.PerformClick()
            ' With the change allowed, 3 replaces 5 on hole 1.
            Type(f, "3")
            ' Clicking a row of the results grid switches the card to that player, whose hole 1
            ' shows 6.
            ClickCell(f.dgrdPlayName, Row(f.dvPlayName, "Name", "＜小原庄助＞"))
            Assert.Equal("＜小原庄助＞ 6", f.cmbScPlayerName.Text & " " & Sc(f, 0).Text)
            f.cmbScPlayerName.SelectedItem = "山本　恵子"
            ' Back on 山本, the change is kept: 3 on hole 1 and 97 − 2 = 95.
            Assert.Equal("3 95", Sc(f, 0).Text & " " & Sum(f, 2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub Sc6_AfterANewRoundTheResultsListShowsItsRowAndTheClickedPlayerIsTheOneToDelete()
        Using host As New AppHost
            Dim f = Demo(host)
            NewRound(host, f, 0)
            ' The new round has one player row, and the grid shows it.
            Assert.Equal(1, f.dgrdPlayName.VisibleRowCount)
            ' The date is found as the view's text of it, so the compared string is made by the
            ' same ToString.
            ClickCell(f.dgrdPlayInfo, Row(f.dvPlayInfo, "Date", #3/29/2026#.ToString))
            ClickCell(f.dgrdPlayName, Row(f.dvPlayName, "Name", "田中　一郎"))
            ClickCell(f.dgrdPlayName, Row(f.dvPlayName, "Name", "高橋　誠"))
            host.Answer(DialogResult.Cancel)
            f.btnScDeleteScore.PerformClick()
            ' With Cancel queued the deletion is refused and only its question is read: it names
            ' the last player clicked, 高橋, not 田中.
            Assert.StartsWith("高橋　誠　のスコアを削除します。", host.Messages.Last)
        End Using
    End Sub

    <Fact>
    Public Sub Sc6_TheCompetitionPlayerListCanBeIn50SoundOrder()
        Using host As New AppHost
            ' The demo start is made once and closed, so the next start finds its data ready.
            Demo(host).Dispose()
            ' OpenCompeFormFlag is shared state; it is set just for this start and cleared right
            ' after, so no other test starts in competition mode.
            OpenCompeFormFlag = True
            ' Two answers are queued: the pick of the competition, then OK.
            host.Answer(AppHost.PickCompetition("小原商事-月例コンペ（サンプル）"), DialogResult.OK)
            Dim f = host.Start()
            OpenCompeFormFlag = False
            Assert.Equal("[COMPE],石井　正和,小原　次郎", String.Join(",", f.cmbScPlayerName.Items.Cast(Of String).Take(3)))
            ' Toggling the tick reorders the list after its first two entries, 井上 taking the third
            ' place from 小原.
            f.chkScPlayerAiueo.Checked = Not f.chkScPlayerAiueo.Checked
            Assert.Equal("[COMPE],石井　正和,井上　大輔", String.Join(",", f.cmbScPlayerName.Items.Cast(Of String).Take(3)))
        End Using
    End Sub

    <Fact>
    Public Sub Sc7_NinesGreenAndTeeSetTheParsYardsAndRatings()
        Using host As New AppHost
            Dim f = Demo(host)
            NewRound(host, f, 2)
            ' The 27-hole course opens with its first two nines and the REGULAR tee.
            Assert.Equal("さくら もみじ REGULAR", f.cmbScFrontCourse.Text & " " & f.cmbScBackCourse.Text & " " & f.cmbSc_PlayTee.Text)
            f.cmbScBackCourse.SelectedIndex = 2
            ' The back nine and the tee each change hole 10's par, yards, course rate and slope,
            ' from 5/469 70.2/124 to 5/500 72.0/129 with tee 0.
            Assert.Equal("5/469 70.2/124", Card(f, 9))
            f.cmbSc_PlayTee.SelectedIndex = 0
            Assert.Equal("5/500 72.0/129", Card(f, 9))
            f.btnScoreInput.PerformClick()
            ' This round gets a score but no save click; starting the next round below leaves it
            ' saved, since after the restart it is found behind the new one.
            Type(f, "5")
            NewRound(host, f, 0)
            ' Green 1 of 湘南 changes hole 1 to 4/376 and the ratings to 69.8/123; the restart shows
            ' that green and card read back.
            f.cmbScGreen.SelectedIndex = 1
            Assert.Equal("4/376 69.8/123", Card(f, 0))
            f.btnScoreInput.PerformClick()
            Type(f, "5")
            f.btnPlayDataUpdateMain.PerformClick()
            f.Dispose()

            Dim g = host.Start()
            Assert.Equal("コーライ 4/376 69.8/123", g.cmbScGreen.Text & " " & Card(g, 0))
            g.btnMovePlayNext.PerformClick()
            Assert.Equal("いちょう BACK 5/500 72.0/129", g.cmbScBackCourse.Text & " " & g.cmbSc_PlayTee.Text & " " & Card(g, 9))
        End Using
    End Sub

    <Fact>
    Public Sub Sc8_TheJGARatesAreSavedToTheCourseAndSearchedOnTheRatingPage()
        Using host As New AppHost
            Dim f = Demo(host)
            NewRound(host, f, 1)
            Assert.False(f.btnScSaveJGARate.Visible)    ' 丹沢's ratings are known
            ' Clearing these two columns of course 1 in memory makes the next new 丹沢 round lack
            ' its ratings.
            With f.DsRalvaNia1.T_CourseRate.Rows.Find(1)
                .Item("G1C12T1") = DBNull.Value : .Item("S1C12T1") = DBNull.Value
            End With
            NewRound(host, f, 1)
            Dim log = Path.Combine(host.Folder, "browser.log")
            Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
            ' The JGA button opens the rating search page and puts the club name on the clipboard
            ' for pasting.
            f.btnScJGA_HP.PerformClick()
            Assert.Equal("https://hcp.jga.or.jp/ratings/search" & vbLf, Wait(log))
            Assert.Equal("丹沢みどりヶ丘カントリークラブ", Clipboard.GetText())
            ' 99.0 is refused with a message after the Yes answer.
            f.txtScPlayCourseRate.Text = "99.0"
            host.Answer(DialogResult.Yes)
            f.btnScSaveJGARate.PerformClick()
            Assert.Contains(host.Messages, Function(m) m = "コースレートの値が異常です。")
            f.txtScPlayCourseRate.Text = "71.3" : f.txtPlaySlopeRate.Text = "131"
            host.Answer(DialogResult.Yes)
            ' The accepted 71.3/131 is stored with the course, so a new start and a new 丹沢 round
            ' show it.
            f.btnScSaveJGARate.PerformClick()
            f.Dispose()
            f = host.Start()
            NewRound(host, f, 1)
            Assert.Equal("71.3/131", f.txtScPlayCourseRate.Text & "/" & f.txtPlaySlopeRate.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Sc9_FeeDateScoresAndRoundsWithTheirPhotosAreChanged()
        Using host As New AppHost
            Dim f = Demo(host)
            ' "abc" in the other fee adds nothing: 8000 + 1500 + 500 = 10000.
            f.txtPlayFee.Text = "8000" : f.txtMealFee.Text = "1500" : f.txtOtherFee.Text = "abc" : f.txtOtherFeeB.Text = "500"
            host.Answer(DialogResult.Yes)
            Raise(f.txtTotalPlayFee, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            Assert.Equal("10000", f.txtTotalPlayFee.Text)
            host.Answer(DialogResult.Yes)
            ' After Yes the date picker can change the round's date, which the restart reads back.
            f.btnScChangePlayDate.PerformClick()
            f.dtpScDate.Value = #11/1/2026#
            f.btnScDeleteScore.PerformClick()           ' no player picked yet
            Assert.Contains(host.Messages, Function(m) m = "削除する行を選択してください")
            ClickCell(f.dgrdPlayName, Row(f.dvPlayName, "Name", "山本　恵子"))
            host.Answer(DialogResult.OK)
            ' OK confirms deleting the player picked before, and the save writes the round.
            f.btnScDeleteScore.PerformClick()
            f.btnPlayDataUpdateMain.PerformClick()

            f.btnMovePlayNext.PerformClick()
            Dim photos = Path.Combine(host.Folder, "Photo")
            Directory.CreateDirectory(photos)
            ' A photo is named PH, the round ID in five digits and _1; one file is made for the
            ' round about to be deleted, at view position 1 after Next, and one for ID 1, which
            ' must survive.
            File.WriteAllText(Path.Combine(photos, "PH" & CInt(f.dvPlayInfo(1)("ID")).ToString("00000") & "_1"), "")
            File.WriteAllText(Path.Combine(photos, "PH00001_1"), "")
            host.Answer(DialogResult.OK)
            ' Deleting the round removes its photo file and no other.
            f.btnPlayInfoDelete.PerformClick()
            Assert.Equal({"PH00001_1"}, Directory.GetFiles(photos).Select(Function(p) Path.GetFileName(p)))
            f.Dispose()

            Dim g = host.Start()
            ' The demo's 10 rounds less the deleted one leave 9; the changed round shows its new
            ' date, the 10000 fee and 2 remaining players.
            Assert.Equal(9, g.dvPlayInfo.Count)
            Assert.Equal("2026/11/01 10000 2", g.dtpScDate.Value.ToString("yyyy'/'MM'/'dd") & " " & g.txtTotalPlayFee.Text & " " & g.dvPlayName.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Sc9_DeletingTheBottomRoundShowsTheFirstAndTheListStaysRight()
        Using host As New AppHost
            Dim f = Demo(host)
            f.cmbScSortClub.SelectedItem = "丹沢みどりヶ丘カントリークラブ"
            ' Row 3 is the last of 丹沢's 4 rounds, the case where no row follows the deleted one.
            ClickCell(f.dgrdPlayInfo, 3)
            host.Answer(DialogResult.OK)
            f.btnPlayInfoDelete.PerformClick()
            ' No empty message may appear on the way.
            Assert.DoesNotContain("", host.Messages)
            ' The first round is then shown with the label 1, and the players grid has as many
            ' rows as its view.
            Assert.Equal(CDate(f.dvPlayInfo(0)("Date")) & " 1", f.dtpScDate.Value.Date & " " & f.lblPlayInfoCurRow.Text)
            Assert.Equal(f.dvPlayName.Count, f.dgrdPlayName.VisibleRowCount)
            ' Clicking row 2 afterwards shows that row's date, so grid rows and view positions
            ' still agree.
            ClickCell(f.dgrdPlayInfo, 2)
            Assert.Equal(CDate(f.dvPlayInfo(2)("Date")), f.dtpScDate.Value.Date)
        End Using
    End Sub

    <Fact>
    Public Sub Sc10_PhotosAreRegisteredBrowsedAndDeleted()
        Using host As New AppHost
            Dim f = Owner(host)
            NewRound(host, f, 0)
            ' Not in the folder the file dialog lists: Mono's thumbnail thread there can deadlock with Open.
            Dim img = Path.Combine(Directory.CreateDirectory(Path.Combine(host.Folder, "img")).FullName, "green.png")
            Using b As New Drawing.Bitmap(40, 30) : b.Save(img, Drawing.Imaging.ImageFormat.Png) : End Using
            Dim photos = Path.Combine(host.Folder, "Photo")
            ' The file dialog is driven by its controls: the editable combo, told apart by its
            ' DropDown style, takes the path, then the Open button is clicked.
            Dim pick = Function(file As String) Dialog(Of Form)(Sub(d)
                                                                    AllControls(d).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                                                    AllControls(d).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                                                End Sub)
            Dim seen As New List(Of String)
            host.Answer(Dialog(Of frmShowPhoto)(Sub(d)
                                                    ' Answers are queued inside the photo form for its
                                                    ' three update clicks: the image, the image again
                                                    ' with OK to the confirmation, and the database
                                                    ' file, refused as no image.
                                                    host.Answer(pick(img), pick(img), DialogResult.OK, pick(Path.Combine(host.Folder, "RefRalvaNia.mdb")))
                                                    d.btnUpdatePhoto.PerformClick()
                                                    d.btnUpdatePhoto.PerformClick()
                                                    d.btnUpdatePhoto.PerformClick()
                                                    ' Two photo files now exist for the new round, and
                                                    ' the next-photo button is shown.
                                                    seen.Add(d.lblPhotoDate.Text & " " & d.btnNextPhoto.Visible & " " & Directory.GetFiles(photos).Length)
                                                    d.btnNextPhoto.PerformClick()
                                                    ' The older round, at 丹沢, has no photo, so the
                                                    ' picture is empty.
                                                    d.btnOldRound.PerformClick()
                                                    seen.Add(d.lblPhotoDate.Text & " " & (d.picShowPhoto.Image Is Nothing))
                                                    d.btnNextRound.PerformClick()
                                                    host.Answer(DialogResult.OK)
                                                    ' OK confirms deleting the photo shown after Next;
                                                    ' the file with suffix _1 remains.
                                                    d.btnDeletePhoto.PerformClick()
                                                    d.btnClosePhoto.PerformClick()
                                                End Sub))
            f.btnShowPhoto.PerformClick()
            Assert.Equal({Today.ToString("yyyy'/'MM'/'dd") & "  湘南しおかぜゴルフ倶楽部 True 2", "2026/10/31  丹沢みどりヶ丘カントリークラブ True"}, seen)
            Assert.Contains(host.Messages, Function(m) m = "このファイルは 画像 データではありません。")
            Assert.Equal(1L, host.Messages.LongCount(Function(m) m = "この画像を登録しますか。"))   ' the second photo only
            Assert.Equal({"PH00011_1"}, Directory.GetFiles(photos).Select(Function(p) Path.GetFileName(p)))
        End Using
    End Sub

    <Fact>
    Public Sub Sc11_TheBlankCardPrintsAndThePanelsSwitch()
        Using host As New AppHost
            Dim f = Demo(host)
            NewRound(host, f, 2)
            ' For a 27-hole course the blank card opens with its 27-hole tick set.
            f.btnOpenBlankCard.PerformClick()
            Assert.True(f.pnlBlankCard.Visible And f.chkBlankCard27.Checked)
            Dim pages As Integer
            ' The first answer closes the first dialog with OK; the second prints the preview
            ' document into a PreviewPrintController, counts its pages and closes the preview.
            host.Answer(Dialog(Of Form)(Sub(d) d.DialogResult = DialogResult.OK),
                        Dialog(Of PrintPreviewDialog)(Sub(d)
                                                          Dim pc As New Drawing.Printing.PreviewPrintController
                                                          d.Document.PrintController = pc
                                                          d.Document.Print()
                                                          pages = pc.GetPreviewPageInfo().Length
                                                          d.Close()
                                                      End Sub))
            f.btnInsatuBlankCard.PerformClick()
            Assert.Equal(1, pages)
            f.btnCloseBlankCard.PerformClick()
            Assert.False(f.pnlBlankCard.Visible)

            Assert.False(f.btnPlayInfoOrMemo.Visible)   ' history and memo side by side, until set
            f.tabRalvaNia.SelectedTab = f.tpgInit
            ' The switch is ticked on the settings page and the page's Enter handler run; the
            ' queued OK answers the message that follows.
            f.chkIniScSwitchPlayInfoMemo.Checked = True
            Raise(f.pnlInitPage, "OnEnter", EventArgs.Empty)
            host.Answer(DialogResult.OK)
            f.tabRalvaNia.SelectedTab = f.tpgScore
            Dim history = f.pnlPlayInfoRead.Visible
            ' With the switch on, the history and memo panels show one at a time, and the button
            ' swaps them.
            Assert.NotEqual(history, f.pnlScCondition.Visible)
            f.btnPlayInfoOrMemo.PerformClick()
            Assert.Equal({Not history, history}, {f.pnlPlayInfoRead.Visible, f.pnlScCondition.Visible})
        End Using
    End Sub

    <Fact>
    Public Sub Sc13_ScoreListColumnsAreSavedAndReadBackAtTheNextStart()
        Using host As New AppHost
            Dim f = Demo(host)
            ' One tick, name and width box per column: column 4 (ParOn) off, column 0 150 wide.
            host.Answer(Dialog(Of frmSetDgrdParam)(Sub(d)
                                                       ' Column 4's tick is control 3 × 4 = 12 and column
                                                       ' 0's width box is control 2.
                                                       CType(d.pnlColHeaderName.Controls(12), CheckBox).Checked = False
                                                       d.pnlColHeaderName.Controls(2).Text = "150"
                                                       d.btnSaveDgrdParam.PerformClick()
                                                   End Sub))
            f.btnScPeriaSetColParam.PerformClick()
            Dim cols = Function(g As frmRalvaNia) String.Join(",", g.dgrdPlayName.TableStyles(0).GridColumnStyles.Cast(Of DataGridColumnStyle).Take(5).Select(Function(c) c.HeaderText & ":" & c.Width))
            ' ParOn is gone, so BogOn is fifth, and column 0 is 150 wide; the restart reads the
            ' same from the saved settings.
            Assert.Equal("プレイヤ名:150,OUT:45,IN:45,TOTAL:55,BogOn:55", cols(f))
            f.Dispose()
            Assert.Equal("プレイヤ名:150,OUT:45,IN:45,TOTAL:55,BogOn:55", cols(host.Start()))
        End Using
    End Sub

    ' A half sum is computed only from a complete nine; until then a typed one stays, and a computed
    ' one goes again when a hole is cleared. TOTAL follows OUT and IN.
    <Fact>
    Public Sub TotalsFollowCompleteNinesAndKeepTypedHalves()
        Using host As New AppHost
            Dim f = Demo(host)
            NewRound(host, f, 1)
            ' A typed OUT of 40 alone leaves TOTAL blank; TOTAL appears only once IN is typed too,
            ' 40 + 38 = 78.
            Sum(f, 0).Text = "40" : Raise(Sum(f, 0), "OnKeyUp", New KeyEventArgs(Keys.D0))
            Assert.Equal("40 ", Sum(f, 0).Text & " " & Sum(f, 2).Text)
            Sum(f, 1).Text = "38" : Raise(Sum(f, 1), "OnKeyUp", New KeyEventArgs(Keys.D8))
            Assert.Equal("78", Sum(f, 2).Text)
            host.Answer(DialogResult.Yes)
            f.btnScoreInput.PerformClick()
            ' Nine 5s complete the front nine: the computed OUT 45 replaces the typed 40, TOTAL
            ' becomes 45 + 38 = 83, and both boxes turn read-only.
            Type(f, "555555555")
            Assert.Equal("45 38 83", Sum(f, 0).Text & " " & Sum(f, 1).Text & " " & Sum(f, 2).Text)
            Assert.True(Sum(f, 0).ReadOnly And Sum(f, 2).ReadOnly)
            ' Left goes back to hole 9 and Delete clears it, so OUT and TOTAL are emptied while
            ' the typed IN 38 stays.
            Key(f, Keys.Left)
            Key(f, Keys.Delete)
            Assert.Equal("  38", Sum(f, 0).Text & " " & Sum(f, 2).Text & " " & Sum(f, 1).Text)
            ' Hole 9's box, where the focus now is, is LightGreen.
            Assert.Equal(Drawing.Color.LightGreen, Sc(f, 8).BackColor)
        End Using
    End Sub

    ' Leaving a sum box checks it: text that is not a number is refused and cleared.
    <Fact>
    Public Sub TheTotalsCheckRefusesATotalThatIsNoNumber()
        Using host As New AppHost
            Dim f = Demo(host)
            Dim e As New ComponentModel.CancelEventArgs
            ' The same CancelEventArgs serves both checks; Cancel stays False for the saved round,
            ' so True below comes from the pasted text.
            Raise(Sum(f, 1), "OnValidating", e)         ' the saved totals of a round agree
            Assert.False(e.Cancel)
            NewRound(host, f, 1)
            Sum(f, 1).Text = "4x"                       ' pasted, so no key checked it
            Raise(Sum(f, 1), "OnValidating", e)
            Assert.True(e.Cancel)
            Assert.Equal("", Sum(f, 1).Text)
            Assert.Contains(host.Messages, Function(m) m = "INの合計値が異常です。")
        End Using
    End Sub

    ' Keypad: a score 1 waits for its second digit, a score 0 is refused, a putt takes 0; ← and →.
    <Fact>
    Public Sub TheKeypadFollowsTheDigitRulesOfTheBoxes()
        Using host As New AppHost
            Dim f = Demo(host)
            NewRound(host, f, 1)
            f.btnScoreInput.PerformClick()
            ' A 1 stays in hole 1 and the readout stays on hole 1; a 0 then makes 10 and moves to
            ' hole 2.
            Pad(f, 1)
            Assert.Equal("1 1", Sc(f, 0).Text & " " & f.lblKbHallN.Text)
            Pad(f, 0)
            Assert.Equal("10 2", Sc(f, 0).Text & " " & f.lblKbHallN.Text)
            ' 0 as the first digit of a score is refused, so hole 2 stays empty.
            Pad(f, 0)
            Assert.Equal("", Sc(f, 1).Text)
            ' Key 11 moves on after the 1, leaving 1 in hole 2 and the readout at hole 3.
            Pad(f, 1) : Pad(f, 11)
            Assert.Equal("1 3", Sc(f, 1).Text & " " & f.lblKbHallN.Text)
            ' Three presses of key 10 bring the readout to hole 18's putt.
            Pad(f, 10) : Pad(f, 10) : Pad(f, 10)
            Assert.Equal("18 パット", f.lblKbHallN.Text & " " & f.lblKbScPt.Text)
            ' A putt box takes 0 where a score box would not.
            Pad(f, 0)
            Assert.Equal("0", Pt(f, 17).Text)
        End Using
    End Sub

    ' The handicap of a player with no member row (a member deleted on the members tab) is NG, and
    ' his round is saved without an error.
    <Fact>
    Public Sub APlayerWithoutAMemberRowIsSavedWithoutAHandicap()
        Using host As New AppHost
            Dim f = Demo(host)
            f.tabRalvaNia.SelectedTab = f.tpgMeibo
            ' The member is deleted on the members tab, while the demo round with him as second
            ' co-player keeps his name.
            ClickCell(f.dgrdMeibo, Row(f.dvMeibo, "Name", "鈴木　健二"))
            host.Answer(DialogResult.Yes)
            f.btnMeiboDelete.PerformClick()
            f.tabRalvaNia.SelectedTab = f.tpgScore
            ClickCell(f.dgrdPlayInfo, Row(f.dvPlayInfo, "CoPlayer2", "鈴木　健二_"))
            ' The card's player name ends with _ as it stands in the round row.
            f.cmbScPlayerName.SelectedItem = "鈴木　健二_"
            host.Answer(DialogResult.Yes)
            f.btnScoreInput.PerformClick()
            Type(f, "9")
            ' Messages are cleared so only the save's own are counted: the success message alone,
            ' which the state label shows too.
            host.Messages.Clear()
            f.btnPlayDataUpdateMain.PerformClick()
            Assert.Equal({"入力されたデータを保存しました。"}, host.Messages)
            Assert.Equal("入力されたデータを保存しました。", f.lblPlayInfoUpdateState.Text)
        End Using
    End Sub

End Class
