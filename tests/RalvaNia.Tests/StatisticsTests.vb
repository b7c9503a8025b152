Imports System.IO
Imports System.Reflection
Imports System.Drawing
Imports System.Drawing.Printing
Imports RalvaNia

' St1–St5, Pr1 and Pr2: the statistics tab, printing and CSV export, then the rules they rest on.
Public Class StatisticsTests

    ''' <summary>
    ''' The club name picked in the course filter tests, and compared with the score tab's club name
    ''' after a graph column is clicked.
    ''' </summary>
    Private Const Tanzawa As String = "丹沢みどりヶ丘カントリークラブ"
    ''' <summary>
    ''' Field reads private instance members with these flags, so a member that is renamed or made
    ''' Shared gives Nothing from GetField, and the GetValue call then throws.
    ''' </summary>
    Private Shared ReadOnly Bf As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' The demo data on the statistics tab.
    Private Shared Function StartOnStatistics(ByVal host As AppHost) As frmRalvaNia
        ' The OK answer is set up before Start runs, and DoEvents after the tab switch lets the
        ' queued work of the statistics tab finish before a test reads it.
        host.Answer(DialogResult.OK)
        Dim f = host.Start()
        f.tabRalvaNia.SelectedTab = f.tpgStatics
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Raise calls the control's protected OnMouse handler by name with one click and no wheel
    ''' delta, so the form reacts as it does to real input; the default point (5, 5) lies near the
    ''' control's top-left corner.
    ''' </summary>
    Private Shared Sub Mouse(ByVal c As Control, ByVal ev As String, ByVal b As MouseButtons, Optional ByVal x As Integer = 5, Optional ByVal y As Integer = 5)
        Raise(c, "OnMouse" & ev, New MouseEventArgs(b, 1, x, y, 0))
    End Sub

    ' A user's choice in a combo: the mouse goes down on it, then an item is taken.
    Private Shared Sub Pick(ByVal c As ComboBox, ByVal item As Object)
        ' The mouse-down is raised before the selection changes, in the same order as a real pick,
        ' so the form's handlers see the combo touched first.
        Mouse(c, "Down", MouseButtons.Left)
        c.SelectedItem = item
    End Sub

    ''' <summary>
    ''' The value comes back as an Object, so callers cast it with CInt or CType to the field's
    ''' type.
    ''' </summary>
    Private Shared Function Field(ByVal f As frmRalvaNia, ByVal name As String) As Object
        Return GetType(frmRalvaNia).GetField(name, Bf).GetValue(f)
    End Function

    ' A mouse-down in the middle of graph column n (counted from the page's first column).
    Private Shared Sub ClickColumn(ByVal f As frmRalvaNia, ByVal panel As Panel, ByVal width As Integer, ByVal n As Integer, ByVal y As Integer)
        ' The x is StGraphX0 + width × n + width \ 2. For example, with StGraphX0 = 40, width 11
        ' and n = 6, this gives 40 + 66 + 5 = 111, the middle of the seventh column.
        Mouse(panel, "Down", MouseButtons.Left, CInt(Field(f, "StGraphX0")) + width * n + width \ 2, y)
    End Sub

    Private Shared Sub Period(ByVal f As frmRalvaNia, ByVal fromDate As Date, ByVal toDate As Date)
        ' The date-range option is chosen before both pickers are set, and the update button is
        ' clicked last; the tests read the results right after this call.
        f.rbtnStKijitu.PerformClick()
        f.dtpStStart.Value = fromDate
        f.dtpStEnd.Value = toDate
        f.btnUpdateStDgrd.PerformClick()
    End Sub

    ' Prints through the button, OK in the print dialog, and returns the preview as shown.
    Private Shared Function Preview(ByVal host As AppHost, ByVal b As Button) As Bitmap
        ' If the preview callback never runs, shown stays Nothing and the caller gets Nothing.
        Dim shown As Bitmap = Nothing
        Dim ok As Action(Of Form) =
            Sub(d)
                ' all lists only a control's direct children, so the search covers the dialog's
                ' children and grandchildren and no deeper. If no button with the text OK is found
                ' at those levels, First throws.
                Dim all = Function(c As Control) c.Controls.Cast(Of Control)
                Dim found = all(d).SelectMany(Function(c) all(c).Concat({c})).OfType(Of Button).First(Function(x) x.Text = "OK")
                found.PerformClick()
            End Sub
        Dim pv As Action(Of Form) =
            Sub(d)
                ' The preview is drawn at its own size before the dialog is closed, so the bitmap
                ' holds the page as it was laid out.
                Dim c = CType(d, PrintPreviewDialog).PrintPreviewControl
                shown = New Bitmap(c.Width, c.Height)
                c.DrawToBitmap(shown, New Rectangle(0, 0, c.Width, c.Height))
                d.Close()
            End Sub
        ' The OK answer and both callbacks are handed to the host in one call.
        host.Answer(DialogResult.OK, ok, pv)
        ' A left mouse-up on the button starts printing, while a right mouse-up on the same button
        ' writes the CSV file.
        Mouse(b, "Up", MouseButtons.Left)
        Return shown
    End Function

    ' Dark pixels in a band of the previewed page, counted from the page's top, a sign that
    ' something is printed there. The page is the white sheet on the grey preview.
    Private Shared Function Ink(ByVal shown As Bitmap, ByVal top As Integer, ByVal bottom As Integer) As Integer
        ' The scan starts at mid-height and moves right to the first pixel with brightness 0.9 or
        ' more, which is the sheet's left edge. It then moves down from the top, 5 pixels inside
        ' that edge, to find the sheet's top. If either scan finds no bright pixel, GetPixel goes
        ' out of range and throws.
        Dim y0 = shown.Height \ 2, left = 0, pageTop = 0, n = 0
        While shown.GetPixel(left, y0).GetBrightness < 0.9 : left += 1 : End While
        While shown.GetPixel(left + 5, pageTop).GetBrightness < 0.9 : pageTop += 1 : End While
        ' top and bottom are preview pixels below the sheet's top, and bottom is clamped to the
        ' bitmap's last row. Only pixels with brightness under 0.4 count as ink.
        For y = pageTop + top To Math.Min(pageTop + bottom, shown.Height - 1)
            For x = left To shown.Width - 1
                If shown.GetPixel(x, y).GetBrightness < 0.4 Then n += 1
            Next
        Next
        Return n
    End Function

    <Fact>
    Public Sub ScoresFollowPlayerCoursePeriodAndDetailItemAndAnEmptyPeriodShowsNothing()
        ' Each Pick and Period call narrows the same data further: all rounds, then one club, then
        ' a date range, then an empty range, and finally all clubs again for one player.
        Using host As New AppHost
            Dim f = StartOnStatistics(host)
            f.rbtnStHyou.PerformClick()
            Assert.True(f.dgrdStatics.Visible)
            Assert.Equal("10", f.txtAvgRound.Text)
            Assert.Equal("93.9", f.txtAvgTotal.Text)
            Pick(f.cmbAvgDetail, "GBnkr")
            Assert.Equal("16", f.txtAvgDetail.Text)
            Pick(f.cmbStClubName, Tanzawa)
            Assert.Equal("4", f.txtAvgRound.Text)
            Assert.Equal("93.5", f.txtAvgTotal.Text)
            Period(f, New Date(2026, 1, 1), New Date(2026, 12, 15))
            Assert.Equal("2", f.txtAvgRound.Text)
            Assert.Equal("98.5", f.txtAvgTotal.Text)
            Period(f, New Date(2026, 11, 1), New Date(2026, 12, 15))
            ' An empty period shows a round count of 0 and leaves the average box empty.
            Assert.Equal("0", f.txtAvgRound.Text)
            Assert.Equal("", f.txtAvgTotal.Text)
            Pick(f.cmbStClubName, "全スコアカード")
            Pick(f.cmbStName, "高橋　誠")
            Period(f, New Date(2020, 1, 1), New Date(2026, 12, 15))
            Assert.Equal("5", f.txtAvgRound.Text)
            Assert.Equal("84.0", f.txtAvgTotal.Text)
            ' The distinct names left in dvPlayName show that the player view holds only the
            ' picked player.
            Assert.Equal(New String() {"高橋　誠"}, f.dvPlayName.Cast(Of DataRowView).Select(Function(r) CStr(r("Name"))).Distinct.ToArray)
        End Using
    End Sub

    <Fact>
    Public Sub ThePlayersHandicapIsShownOrNotYetComputed()
        Using host As New AppHost
            ' Over the whole range the default player shows a handicap value, while the other
            ' player gets the fixed text for a handicap not yet computed.
            Dim f = StartOnStatistics(host)
            Period(f, New Date(2020, 1, 1), New Date(2026, 12, 15))
            Assert.Equal("18.6", f.txtStJGAHCP.Text)
            Pick(f.cmbStName, "高橋　誠")
            Assert.Equal("未算出", f.txtStJGAHCP.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AGridRowOrGraphColumnOpensItsRoundAndAPageFurtherOpensTheNextRounds()
        Using host As New AppHost
            Dim f = StartOnStatistics(host)
            f.rbtnStHyou.PerformClick()
            ' Row 1, column 1 of the grid; the mouse-down lands 2 pixels inside that cell.
            Dim cell = f.dgrdStatics.GetCellBounds(1, 1)
            Mouse(f.dgrdStatics, "Down", MouseButtons.Left, cell.X + 2, cell.Y + 2)
            Assert.Same(f.tpgScore, f.tabRalvaNia.SelectedTab)
            Assert.Equal(New Date(2026, 10, 31), f.dtpScDate.Value.Date)
            f.btnReturnOrgPage.PerformClick()
            f.rbtnStGraph.PerformClick()
            ' StGraphDtx is the graph's column width. Zooming in widens it by one, so ClickColumn
            ' is given dtx + 1 to match the redrawn columns.
            Dim dtx = CInt(Field(f, "StGraphDtx"))
            f.btnStZoomIn.PerformClick()
            Assert.Equal(dtx + 1, CInt(Field(f, "StGraphDtx")))
            ' The click's y lies midway between StGraphDetectMin and StGraphDetectMax.
            Dim y = (CInt(Field(f, "StGraphDetectMin")) + CInt(Field(f, "StGraphDetectMax"))) \ 2
            ClickColumn(f, f.pnlStGraph, dtx + 1, 6, y)
            Assert.Same(f.tpgScore, f.tabRalvaNia.SelectedTab)
            Assert.Equal(Tanzawa, f.txtScClubName.Text)
            Assert.Equal(New Date(2026, 3, 29), f.dtpScDate.Value.Date)
            f.btnReturnOrgPage.PerformClick()
            Assert.Same(f.tpgStatics, f.tabRalvaNia.SelectedTab)

            ' One-stroke bands 88 to 100 fill more than a page of ten columns.
            f.rbtnStAnalize.PerformClick()
            ' A step of 1 from 88 to 100 gives 100 − 88 + 1 = 13 bands. The first page shows 88 to
            ' 97, so column 1 of the next page is the band for 99.
            Pick(f.cmbStAsgStrkStep, 1)
            Assert.Equal(13, f.DsRalvaNia1.Tables("T_AnlzScr").Rows.Count)
            f.btnMovePageRight.PerformClick()
            ClickColumn(f, f.pnlStAnalize, CInt(Field(f, "StAsgDtx")), 1, 100)
            Assert.Contains("ストローク；99～99", f.lblPageTopMsg.Text)
            Assert.Equal(New Date(2025, 6, 22), f.dtpScDate.Value.Date)
        End Using
    End Sub

    <Fact>
    Public Sub TheColumnSettingsDialogHidesAColumnAndKeepsTheChoice()
        Using host As New AppHost
            Dim f = StartOnStatistics(host)
            f.rbtnStHyou.PerformClick()
            Dim untick As Action(Of Form) =
                Sub(d)
                    Dim dia = CType(d, frmSetDgrdParam)
                    ' Unticking the second check box is expected to hide the OUT column. Saving
                    ' then writes a style file whose text starts with the style name followed by
                    ' True and False.
                    dia.pnlColHeaderName.Controls.OfType(Of CheckBox)()(1).Checked = False
                    dia.btnSaveDgrdParam.PerformClick()
                End Sub
            host.Answer(untick)
            f.btnStAnalizeSetColParam.PerformClick()
            ' Only the first table style's column mapping names are checked.
            Dim cols = f.dgrdStatics.TableStyles(0).GridColumnStyles.Cast(Of DataGridColumnStyle).Select(Function(c) c.MappingName).ToList
            Assert.DoesNotContain("OUT", cols)
            Assert.Contains("IN", cols)
            Assert.StartsWith("AnalizeScoreStyle,True,False,", File.ReadAllText(Path.Combine(host.Folder, "OutputStyle", "AnalizeScoreStyle.csv")))
        End Using
    End Sub

    <Fact>
    Public Sub LeavingTheTabKeepsYearsAndDateOrderForTheNextStart()
        Using host As New AppHost
            ' The database file is copied from the sample before start. The Yes answer and the
            ' name callback, which fills both name boxes and confirms, answer what the start
            ' brings up.
            File.Copy(Path.Combine(host.Folder, "SampleRalvaNia.mdb"), Path.Combine(host.Folder, "RalvaNia.mdb"))
            Dim nameDialog As Action(Of Form) =
                Sub(d)
                    CType(d, frmUserNameDia).txtMunInput1.Text = "Yamada"
                    CType(d, frmUserNameDia).txtMunInput2.Text = "ﾔﾏﾀﾞ"
                    CType(d, frmUserNameDia).btnUserNameGo.PerformClick()
                End Sub
            host.Answer(DialogResult.Yes, nameDialog)
            Dim f = host.Start()
            f.tabRalvaNia.SelectedTab = f.tpgStatics
            Application.DoEvents()
            f.nudStFromYear.Value = 7
            f.chkReverseDateOrder.Checked = True
            ' Focus is moved within the tab before the tab is left; the second Start in the same
            ' folder must read back 7 years and the reversed order.
            f.cmbStName.Focus()
            f.tabRalvaNia.SelectedTab = f.tpgScore
            Application.DoEvents()
            f.Dispose()

            Dim g = host.Start()
            Assert.Equal(2, UserDataMode)
            Assert.Equal(7D, g.nudStFromYear.Value)
            Assert.True(g.chkReverseDateOrder.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub PrintShowsTheDialogThenPreviewPagesWithTitleHeaderAndRows()
        Using host As New AppHost
            Dim f = StartOnStatistics(host)
            f.rbtnStHyou.PerformClick()
            f.rbtnStAvrg.PerformClick()
            Dim shown = Preview(host, f.btnStInsatuAll)
            ' Printing shows its start message, and no message with empty text is ever shown.
            Assert.Contains(host.Messages, Function(m) m.StartsWith("表データの印刷を開始します。"))
            Assert.DoesNotContain("", host.Messages)
            ' The margin is 20 mm (79 hundredths of an inch); the title comes first, then the rows.
            Assert.True(Ink(shown, 79, 95) > 50)
            Assert.True(Ink(shown, 120, 400) > 500)

            f.tabRalvaNia.SelectedTab = f.tpgMeibo
            Application.DoEvents()
            ' The same preview check is made on the tpgMeibo tab's print button, with a smaller
            ' band of ink required.
            shown = Preview(host, f.btnMbInsatuMenber)
            Assert.DoesNotContain("", host.Messages)
            Assert.True(Ink(shown, 120, 200) > 100)
        End Using
    End Sub

    <Fact>
    Public Sub ARightClickWritesTheGridAsCsvAfterAskingTheNameAndAsksBeforeOverwriting()
        Using host As New AppHost
            Dim f = StartOnStatistics(host)
            f.rbtnStHyou.PerformClick()
            f.rbtnStAvrg.PerformClick()
            ' asked keeps the name the dialog first proposes. The callback replaces it with avg,
            ' so the file is avg.csv in the export folder.
            Dim asked As String = ""
            Dim name As Action(Of Form) =
                Sub(d)
                    Dim box = d.Controls.OfType(Of TextBox).First
                    asked = box.Text
                    box.Text = "avg"
                    d.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                End Sub
            host.Answer(name)
            Mouse(f.btnStInsatuAll, "Up", MouseButtons.Right)
            Assert.Equal("＜小原庄助＞「平均スコア分析」", asked)
            Dim csv = Path.Combine(host.Folder, "CSV出力ファイル", "avg.csv")
            Dim lines = File.ReadAllLines(csv)
            Assert.StartsWith("＜小原庄助＞  平均スコア", lines(0))
            ' The third line is the column header, and a data row for the first period follows
            ' somewhere below it.
            Assert.StartsWith("Play期間,ﾗｳﾝﾄﾞ数,平均打数,", lines(2))
            Assert.Contains(lines, Function(l) l.StartsWith("2026年01月～,2,96.5,"))

            ' The file's text is replaced with kept. With No given to the overwrite question, the
            ' text must stay as it is.
            File.WriteAllText(csv, "kept")
            host.Answer(name, DialogResult.No)
            Mouse(f.btnStInsatuAll, "Up", MouseButtons.Right)
            Assert.Contains("同名のファイルがあります。上書きしますか。", host.Messages)
            Assert.Equal("kept", File.ReadAllText(csv))
        End Using
    End Sub

    ' The rules: the moving and period averages, stroke bands, the par-72 total and the handicap.

    <Fact>
    Public Sub MovingAveragesFollowTheWindowAndTheDateOrderAndPeriodAveragesTheMonths()
        Using host As New AppHost
            Dim f = StartOnStatistics(host)
            ' StAvrgScr holds one moving average per round. With a five-round window the first
            ' four entries are 0, since fewer than five rounds lead up to them. With a ten-round
            ' window the tenth entry averages all ten rounds, giving 93.9, the same as the overall
            ' average in the first test.
            Dim avg = CType(Field(f, "StAvrgScr"), Single())
            Assert.Equal({0, 0, 0, 0, 92, 93, 93.2, 94, 94.8, 95.8}, avg.Select(Function(v) Math.Round(v, 1)).ToArray)
            Pick(f.cmbStRoundAvrg, 10)
            Assert.Equal(93.9, Math.Round(CType(Field(f, "StAvrgScr"), Single())(9), 1))
            Pick(f.cmbStRoundAvrg, 5)
            f.chkReverseDateOrder.Checked = True
            ' The mouse-up is raised after Checked is set so that the recalculation runs.
            ' Reversing the order flips the array, and the zeros move to the end.
            Mouse(f.chkReverseDateOrder, "Up", MouseButtons.Left)
            avg = CType(Field(f, "StAvrgScr"), Single())
            Assert.Equal({95.8, 94.8, 94, 93.2, 93, 92, 0, 0, 0, 0}, avg.Select(Function(v) Math.Round(v, 1)).ToArray)

            f.rbtnStAvrg.PerformClick()
            ' Rows are looked up by their period label, and the values are compared as strings.
            Dim row = Function(p As String) f.DsRalvaNia1.Tables("T_AvrgScore").Select("Play期間 = '" & p & "'")(0)
            Assert.Equal("2", row("2026年01月～")("ﾗｳﾝﾄﾞ数"))
            Assert.Equal("96.5", row("2026年01月～")("平均ｽﾄﾛｰｸ"))
            ' The twelve-month period counts 5 rounds from the same start, where the default
            ' period counted 2.
            f.rbtnStAvrgMonth12.PerformClick()
            Assert.Equal("5", row("2026年01月～")("ﾗｳﾝﾄﾞ数"))
            Assert.Equal("95.8", row("2026年01月～")("平均ｽﾄﾛｰｸ"))
        End Using
    End Sub

    <Fact>
    Public Sub StrokeBandsStartAtTheBestTotalAndCountEachRoundOnce()
        Using host As New AppHost
            Dim f = StartOnStatistics(host)
            f.rbtnStAnalize.PerformClick()
            Pick(f.cmbStAsgStrkStep, 5)
            Dim bands = f.DsRalvaNia1.Tables("T_AnlzScr").Rows.Cast(Of DataRow).ToList
            ' With a step of 5 from the best total of 88, the bands are 88, 93 and 98. Their
            ' counts add to 4 + 4 + 2 = 10, so each of the ten rounds falls in exactly one band.
            Assert.Equal({88, 93, 98}, bands.Select(Function(r) CInt(r("Stroke"))).ToArray)
            Assert.Equal({4, 4, 2}, bands.Select(Function(r) CInt(r("RoundN"))).ToArray)
            For Each r In bands
                ' BogOn and DBogOn together cover all 18 holes, and the bogey, double-bogey and
                ' triple counts never grow in that order.
                Assert.Equal(18 - CSng(r("BogOn")), CSng(r("DBogOn")))
                Assert.True(CSng(r("Bogey")) >= CSng(r("DblBg")) AndAlso CSng(r("DblBg")) >= CSng(r("Tripl")))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TheAverageTotalIsNormalisedToPar72()
        Using host As New AppHost
            host.Answer(DialogResult.OK)
            Dim f = host.Start()
            ' One par 4 of the course made a par 3: a par-71 course.
            f.DsRalvaNia1.T_ClubPar.Rows.Find(1)("H1") = 3
            f.tabRalvaNia.SelectedTab = f.tpgStatics
            Application.DoEvents()
            Pick(f.cmbStClubName, Tanzawa)
            ' (88 + 89 + 100 + 97) / 4 = 93.5 strokes on par 71, each total times 72 / 71.
            Assert.Equal("94.8", f.txtAvgTotal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheNewHandicapUsesTheBestThreeOfTenDifferentialsFromTheTwoPassStart()
        Using host As New AppHost
            host.Answer(DialogResult.OK)
            Dim f = host.Start()
            ' Setting IniOpt3 to Y and clearing the player's OldHdcp makes the form compute the
            ' handicap from the rounds alone.
            f.DsRalvaNia1.T_Init.Rows(0)("IniOpt3") = "Y"
            f.DsRalvaNia1.T_Meibo.Select("Name = '＜小原庄助＞'")(0)("OldHdcp") = DBNull.Value
            f.tabRalvaNia.SelectedTab = f.tpgStatics
            Application.DoEvents()
            Period(f, New Date(2020, 1, 1), New Date(2026, 12, 15))
            ' A first pass from 36.4 gives 16.4; the second, with caps from 16.4, 16.0.
            Assert.Equal("16.0", f.txtStJGAHCP.Text)
            ' A range that ends earlier leaves the handicap not computed.
            Period(f, New Date(2020, 1, 1), New Date(2025, 8, 31))
            Assert.Equal("未算出", f.txtStJGAHCP.Text)
        End Using
    End Sub

End Class
