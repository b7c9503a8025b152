' Builds the printed and CSV forms of whichever data grid the current tab shows. InsatuJikkou is
' the single entry point: it picks the grid into dgrdToPrint, sets the title TitlePrintDgrd and
' the default CSV name CsvDfltFileName, then hands off either to PrintDataGrid or to CnvToCsv.
' Those shared fields carry the state between the calls, and iPrintDgrdPage tracks the page across
' repeated PrintDgrdPage events. Option Compare Text makes every string = and <> below
' case-insensitive, which affects the header-name checks, the ".csv" test and the file-name match.
Option Compare Text
Imports System.IO


Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region "印刷 (InsatuJikkou, PrintDataGrid, PrintDgrdPage)"
    ''' <summary>
    ''' Chooses the grid and its title from the selected tab, the visible panel and the radio
    ''' buttons, then either exports (CsvOut True) or prints. If no branch matches, dgrdToPrint and
    ''' the title keep the values from the previous call. The blank-card branch sets no
    ''' CsvDfltFileName.
    ''' </summary>
    Private Sub InsatuJikkou(ByVal CsvOut As Boolean)
        Dim strTitle As String
        Try
            If tabRalvaNia.SelectedTab Is tpgMeibo And pnlMeiboDgrd.Visible Then
                If rbtnMeiboDgrdJyuusyoroku.Checked Then
                    If UserDataMode = 3 Then
                        TitlePrintDgrd = "ゴルフコンペ　メンバーリスト"
                        CsvDfltFileName = "コンペ参加者リスト"
                    Else
                        TitlePrintDgrd = "ゴルフ仲間住所録"
                        CsvDfltFileName = "仲間住所録"
                    End If
                Else
                    If rbtnMeiboDgrdAllTime.Checked Then
                        ' The all-time view shows only the end date, so the title reads "up to
                        ' <end>" rather than giving a range.
                        TitlePrintDgrd = "スコア一覧表　　期間；" & CDate(dtpMeiboDgrdEnd.Text).ToString("yyyy/MM/dd") & "　まで全期間"
                    Else
                        TitlePrintDgrd = "スコア一覧表　　期間；" & CDate(dtpMeiboDgrdStart.Text).ToString("yyyy/MM/dd") & "～" & CDate(dtpMeiboDgrdEnd.Text).ToString("yyyy/MM/dd")
                    End If
                    CsvDfltFileName = "仲間成績一覧表"
                End If
                dgrdToPrint = dgrdMeibo
            ElseIf tabRalvaNia.SelectedTab Is tpgMeibo And pnlCompeGrpList.Visible Then
                strTitle = "  　開催日　" & dtpCompeGrpDate.Value.ToString("yyyy/MM/dd")
                ' The vbCrLf splits this title over two lines, both on paper and as the first
                ' lines of the CSV text.
                TitlePrintDgrd = "【" & PeriaParam.CompeName & "】　組合せ表   " & txtScClubName.Text & vbCrLf & "     " & strTitle & "  " & txtCompeGrpMeetTime.Text
                CsvDfltFileName = "コンペ組合わせ表"
                dgrdToPrint = dgrdCompeGrpList
            ElseIf tabRalvaNia.SelectedTab Is tpgScore Then
                If BlankCardInsatuFlag Then
                    If chkBlankCard27.Checked Then
                        TitlePrintDgrd = "使用Tee          使用Green          Date　　　　　　  " & txtScClubName.Text & vbCrLf & vbCrLf & _
                                          "                        " & cmbScFrontCourse.Text & "                               " & cmbScBackCourse.Text
                    Else
                        TitlePrintDgrd = "使用Tee          使用Green          Date　　　　　　  " & txtScClubName.Text
                    End If
                    dgrdToPrint = dgrdBlankCard
                Else
                    ' ScPlayInfoUpdate(False) runs before the title is built, so the score grid is
                    ' refreshed before it is read.
                    ScPlayInfoUpdate(False)
                    If chkScSetCompe.Checked = False Then
                        TitlePrintDgrd = CDate(dtpScDate.Text).ToString("yyyy年M月d日") & "   " & txtScClubName.Text
                        CsvDfltFileName = txtScClubName.Text & "スコア"
                    Else
                        TitlePrintDgrd = "コンペ成績表  " & CDate(dtpScDate.Text).ToString("yyyy年M月d日") & "  " & txtScClubName.Text
                        CsvDfltFileName = txtScClubName.Text & "「コンペ成績表」"
                    End If
                    dgrdToPrint = dgrdPlayName
                End If
            ElseIf tabRalvaNia.SelectedTab Is tpgStatics Then
                If rbtnStScore.Checked Then
                    TitlePrintDgrd = cmbStName.Text & " スコア一覧表　期間；" & dtpStStart.Value.ToString("yyyy/MM/dd") & "～" & dtpStEnd.Value.ToString("yyyy/MM/dd") & "   平均打数＝ " & txtAvgTotal.Text & _
                                     "  JGA_HDCP＝ " & txtStJGAHCP.Text & "  平均パット＝ " & txtAvgPutt.Text & " " & txtAvgParonPutt.Text
                    CsvDfltFileName = cmbStName.Text & "「スコア分析」"
                    dgrdToPrint = dgrdStatics
                Else
                    TitlePrintDgrd = cmbStName.Text & "  平均スコア　　期間；" & dtpStStart.Value.ToString("yyyy") & "年 ～" & dtpStEnd.Value.ToString("yyyy") & _
                                     "年     JGA_HDCP＝ " & txtStJGAHCP.Text
                    CsvDfltFileName = cmbStName.Text & "「平均スコア分析」"
                    dgrdToPrint = dgrdStAvrgScore
                End If
            End If
            If CsvOut Then
                CnvToCsv()
            Else
                PrintDataGrid()
            End If

        Catch ex As Exception
            ' Every error ends here with the error text shown as the message box title, so a
            ' failed print or export only shows a box and does not propagate.
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Sets up one PrintDocument shared by the print dialog and the preview, so the printer the
    ''' user picks in the dialog is the one the preview renders for.
    ''' </summary>
    Private Sub PrintDataGrid()
        Dim docshito As New Printing.PrintDocument
        Dim dlg As New PrintDialog
        Dim pvw As New PrintPreviewDialog
        Dim Lf As Integer, Tp As Integer, Rh As Integer, Bm As Integer

        Try
            AddHandler docshito.PrintPage, AddressOf Me.PrintDgrdPage
            pvw.Document = docshito
            dlg.Document = docshito
            ' Margins are given in millimetres and turned into hundredths of an inch: 20 * 100 /
            ' 25.4 = 78.74, which becomes 79 when stored in the integer margin.
            Lf = 20 : Tp = 20 : Bm = 20 : Rh = 20
            docshito.DefaultPageSettings.Margins.Left = Lf * 100 / 25.4
            docshito.DefaultPageSettings.Margins.Right = Rh * 100 / 25.4
            docshito.DefaultPageSettings.Margins.Top = Tp * 100 / 25.4
            docshito.DefaultPageSettings.Margins.Bottom = Bm * 100 / 25.4
            ' Pagination starts from page 1 for every new print job.
            iPrintDgrdPage = 1
            ' The preview is shown only when the print dialog returns OK; cancelling the dialog
            ' prints nothing.
            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The preview window fills the screen from its top-left corner at 100% zoom.
                pvw.Left = 0 : pvw.Top = 0 : pvw.Width = MyScreenW : pvw.Height = MyScreenH
                pvw.PrintPreviewControl.Zoom = 1.0#
                ' Mono's print dialog leaves a printing controller on the document, which the preview
                ' would print through to the printer instead of drawing its pages.
                docshito.PrintController = New Printing.StandardPrintController
                pvw.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Draws one page per PrintPage event: the title block, then a scaled header row, then the
    ''' slice of grid rows for page iPrintDgrdPage with blue rules. It sets HasMorePages so the
    ''' event repeats until every row is drawn.
    ''' </summary>
    Private Sub PrintDgrdPage(ByVal sender As Object, ByVal ppea As System.Drawing.Printing.PrintPageEventArgs)
        Dim Gro As Drawing.Graphics = ppea.Graphics
        Dim MgnLf As Single, MgnTp As Single, MgnW As Single, MgnH As Single
        Dim dgTop As Single, dgLeft As Single, dgHeight As Single
        Dim StrFM1 As New StringFormat()
        Dim StrFM2 As New StringFormat()
        Dim strR As String, dtR As Date
        Dim GiouP As Single, FontDgrd As Single, GyouH As Single
        Dim rcT As RectangleF, rcR As RectangleF, rcC As RectangleF
        Dim iRow As Integer, iColm As Integer  'データグリッドカラム番号　
        Dim iHall As Integer
        Dim myPen As Pen = Pens.Blue
        Dim KaraM As Integer, FontmaxGrd As Single = 10, Maxrow As Integer, PageRows As Integer
        Dim PageRowst As Integer, PageRowed As Integer

        Try
            ' Display is a printer's hundredth of an inch, the unit of MarginBounds and of the
            ' margins set above; Mono's libgdiplus ignores a PageScale when it draws lines and boxes.
            Gro.PageUnit = GraphicsUnit.Display
            Gro.PageScale = 1
            ' The grid is enlarged to 3000 x 6000 for a moment so that VisibleColumnCount and
            ' VisibleRowCount count every column and row that fits in that size, not just those on
            ' screen. The original size is restored straight after.
            Dim ox As Integer = dgrdToPrint.Width
            Dim oy As Integer = dgrdToPrint.Height
            dgrdToPrint.Width = 3000
            dgrdToPrint.Height = 6000
            KaraM = dgrdToPrint.VisibleColumnCount
            Maxrow = dgrdToPrint.VisibleRowCount
            dgrdToPrint.Width = ox
            dgrdToPrint.Height = oy

            Dim sID(KaraM - 1) As String
            Dim WidID(KaraM - 1) As Single
            Dim KaraW As Single, Wbai As Single
            KaraW = 0
            For iColm = 0 To KaraM - 1
                ' Header texts and widths come from TableStyles(0), so the grid needs a table
                ' style with at least KaraM column styles.
                sID(iColm) = dgrdToPrint.TableStyles(0).GridColumnStyles(iColm).HeaderText  'ヘッダー記入
                WidID(iColm) = dgrdToPrint.TableStyles(0).GridColumnStyles(iColm).Width  'カラム幅取得
                KaraW = KaraW + WidID(iColm)    'データグリッド幅
            Next
            MgnLf = ppea.MarginBounds.Left   'マージン寸法を設定する
            MgnTp = ppea.MarginBounds.Top
            MgnW = ppea.MarginBounds.Width
            MgnH = ppea.MarginBounds.Height

            ' The scale factor fits the table to the margin width. For example, columns totalling
            ' 900 with MgnW 669 give Wbai 0.743, and a 9 pt grid font prints at about 6.7 pt.
            Wbai = MgnW / KaraW    '印刷データグリッド拡大率
            FontDgrd = dgrdToPrint.Font.Size * Wbai
            ' The font is capped at 10 pt, and Wbai is then recomputed from the cap, so a narrow
            ' grid is not blown up to fill the page. For example, total width 400 gives 9 * 1.67 =
            ' 15 pt, which is capped to 10 pt, so Wbai becomes 10/9 and the table is about 444
            ' wide.
            If FontDgrd > FontmaxGrd Then
                FontDgrd = FontmaxGrd
                Wbai = FontDgrd / dgrdToPrint.Font.Size  'データグリッド拡大率
            End If
            For iColm = 0 To KaraM - 1   'ヘッダー幅設定
                WidID(iColm) = WidID(iColm) * Wbai   'ヘッダー幅調整
            Next
            StrFM2.Alignment = Drawing.StringAlignment.Near  '垂直設定
            StrFM2.LineAlignment = Drawing.StringAlignment.Near
            StrFM1.FormatFlags = StringFormatFlags.NoWrap  'ワードラップの設定（改行しない）
            StrFM2.FormatFlags = StringFormatFlags.NoWrap
            Dim sPepar As String, ssUriage As String, Kanji1 As String, Kanji2 As String
            Dim sHl1 As String, sHl2 As String, sCrs As String
            Dim srec1 As String, srec2 As String
            Dim FontSikoFr As Font, FontSikoSh As Font, FontSiko As Font, FontSiko2 As Font
            Dim hstr As Single '見出し文字の高さ,2行目の高さ
            Dim sh2 As Single, hstr3 As Single
            Dim rcF As RectangleF, rcH As RectangleF, rcSik As RectangleF, rcTitle As RectangleF
            Dim Fontdgr As Font
            ' Only a competition score card (not a blank card) gets the three-line header:
            ' competition name, then date, club and courses, then the handicap method with its
            ' hidden holes.
            If tabRalvaNia.SelectedTab Is tpgScore And chkScSetCompe.Checked And Not BlankCardInsatuFlag Then
                sCrs = "" : sHl1 = "" : sHl2 = ""
                Kanji1 = "   " : Kanji2 = "     "
                sPepar = "" : srec1 = "" : ssUriage = ""
                ' Front-nine hidden holes 0 to 8 are listed as hole numbers 1 to 9.
                For iHall = 0 To 8
                    If PeriaParam.HdcpHall(iHall) Then
                        sHl1 = sHl1 & CType(iHall + 1, String) & ","
                    End If
                Next iHall
                For iHall = 9 To 17
                    If PeriaParam.HdcpHall(iHall) Then
                        ' Back-nine holes are numbered 10 to 18 when the second course is "IN";
                        ' otherwise they restart at 1. For example, index 11 prints as 12 or as 3.
                        If PeriaParam.CourseInfo(20) = "IN" Then
                            sHl2 = sHl2 & CType(iHall + 1, String) & ","
                        Else
                            sHl2 = sHl2 & CType(iHall - 8, String) & ","
                        End If
                    End If
                Next iHall
                sCrs = PeriaParam.CourseInfo(19) & "_ " & sHl1 & "  " & PeriaParam.CourseInfo(20) & "_ " & sHl2 & ")"
                ' HdcpMode selects the method label; only modes 3 to 6 append the hidden-hole
                ' list. Any other value leaves the line empty.
                Select Case PeriaParam.HdcpMode
                    Case 0
                        ssUriage = Kanji2 & "競技方式；　スクラッチ"
                    Case 1
                        ssUriage = Kanji2 & "HDCP; JGAハンディキャップ"
                    Case 2
                        ssUriage = Kanji2 & "HDCP; 仲間内ハンディキャップ "
                    Case 3
                        ssUriage = Kanji2 & "ペリア方式 （隠しホール；" & sCrs
                    Case 4
                        ssUriage = Kanji2 & "新ペリア方式 （隠しホール；" & sCrs
                    Case 5
                        ssUriage = Kanji2 & "新新ペリア方式 （隠しホール；" & sCrs
                    Case 6
                        ssUriage = Kanji2 & "（隠しホール；" & sCrs
                End Select
                sPepar = Kanji1 & PeriaParam.CompeName
                srec1 = Kanji2 & CDate(dtpScDate.Text).ToString("yyyy年M月d日") & "   " & txtScClubName.Text & " "
                ' Course names are printed only when the second course is not "IN", that is, when
                ' the round is not a plain OUT/IN layout.
                If PeriaParam.CourseInfo(20) <> "IN" Then
                    srec1 = srec1 & "（OUT;" & PeriaParam.CourseInfo(19) & "  IN;" & PeriaParam.CourseInfo(20) & ")"
                End If
                FontSikoFr = New Font("ＭＳ ゴシック", 13, FontStyle.Bold)
                hstr = FontSikoFr.GetHeight(Gro)  '１行幅取得
                rcH = New RectangleF(MgnLf, MgnTp, MgnW, hstr)
                Gro.DrawString(sPepar, FontSikoFr, Brushes.Black, rcH, StrFM2)
                FontSiko = New Font("ＭＳ ゴシック", 10, FontStyle.Regular)
                sh2 = FontSiko.GetHeight(Gro)
                rcSik = New RectangleF(MgnLf, MgnTp + (1.5 * hstr), MgnW, sh2)
                Gro.DrawString(srec1, FontSiko, Brushes.Black, rcSik, StrFM2)
                FontSiko2 = New Font("ＭＳ ゴシック", 10, FontStyle.Regular)
                hstr3 = FontSiko2.GetHeight(Gro)
                rcF = New RectangleF(MgnLf, MgnTp + (1.5 * hstr + sh2), MgnW, hstr3)
                Gro.DrawString(ssUriage, FontSiko2, Brushes.Black, rcF, StrFM2)
                FontSikoFr.Dispose()
                FontSiko.Dispose()
                FontSiko2.Dispose()
                rcT = rcH
                ' GiouP is the height reserved for the title block; the grid starts this far below
                ' the top margin.
                GiouP = 1.5 * hstr + sh2 + 1.5 * hstr3
            Else
                Fontdgr = New Font("ＭＳ ゴシック", 10, FontStyle.Bold)
                Dim sz1 As SizeF = Gro.MeasureString(TitlePrintDgrd, Fontdgr)
                Dim dgHead As Single = sz1.Height
                srec2 = ""
                rcTitle = New RectangleF(MgnLf, MgnTp, MgnW, dgHead)
                TitlePrintDgrd = srec2 & TitlePrintDgrd
                Gro.DrawString(TitlePrintDgrd, Fontdgr, Brushes.Black, rcTitle, StrFM2)
                Fontdgr.Dispose()
                rcT = rcTitle
                ' A 27-hole blank card title already has its own blank line and second line, so no
                ' extra half line is added below it.
                If BlankCardInsatuFlag And chkBlankCard27.Checked Then
                    GiouP = dgHead  '１行幅取得
                Else
                    GiouP = 1.5 * dgHead '１行幅取得
                End If
            End If
            ' Row height is 1.5 times the line height of the scaled grid font, and the same height
            ' is used for the header row and the data rows.
            FontSikoSh = New Font("ＭＳ ゴシック", FontDgrd)
            GyouH = FontSikoSh.GetHeight(Gro)  '１行幅取得
            rcR = New RectangleF(MgnLf, MgnTp + (GiouP), MgnW, MgnH - GiouP)
            dgHeight = (1.5 * GyouH)
            dgTop = rcR.Top
            dgLeft = rcR.Left
            For iColm = 0 To KaraM - 1  'ヘッダー印刷
                StrFM1.Alignment = Drawing.StringAlignment.Center
                StrFM1.LineAlignment = Drawing.StringAlignment.Center
                rcC = New RectangleF(dgLeft, dgTop, WidID(iColm), dgHeight)
                Gro.DrawString(sID(iColm), FontSikoSh, Brushes.Black, rcC, StrFM1)
                dgLeft = dgLeft + WidID(iColm)  'データグリッド横座標
            Next
            dgTop = dgTop + dgHeight
            Gro.DrawLine(myPen, rcR.Left, rcR.Top, dgLeft, rcR.Top)  '罫線（横線）を引く。
            Gro.DrawLine(myPen, rcR.Left, dgTop, dgLeft, dgTop)
            'データグリッド印刷
            PageRows = CInt(Math.Floor(rcR.Height / dgHeight)) - 2 '１ページ行数（１行余白）
            ' Page n covers rows (n-1)*PageRows up to PageRows rows later, clipped to Maxrow; page
            ' 2 with 43 rows per page covers rows 43 to 85.
            PageRowst = (iPrintDgrdPage - 1) * PageRows
            PageRowed = Math.Min(Maxrow, (PageRowst + PageRows))
            For iRow = PageRowst To PageRowed - 1   'データ記入
                dgLeft = rcR.Left
                For iColm = 0 To KaraM - 1
                    ' DBNull cells print blank.
                    If IsDBNull(dgrdToPrint.Item(iRow, iColm)) Then
                        strR = ""   'データグリッドのデフォルト表示
                    Else
                        strR = dgrdToPrint.Item(iRow, iColm)
                        If IsNumeric(dgrdToPrint.Item(iRow, iColm)) Then
                            ' Numeric values in these handicap, net, par-type and average columns
                            ' are printed with one decimal place.
                            If sID(iColm) = "JGAHDCP" Or sID(iColm) = "*JGAHDCP" Or sID(iColm) = "HDCP" Or sID(iColm) = "NET" Or sID(iColm) = "仲HDCP" Or sID(iColm) = "内HDCP" _
                              Or sID(iColm) = "Par3H" Or sID(iColm) = "Par4H" Or sID(iColm) = "Par5H" Or sID(iColm) = "打数-Par3" Or sID(iColm) = "打数-Par4" Or sID(iColm) = "打数-Par5" _
                              Or sID(iColm) = "平均Scr" Or sID(iColm) = "平均ﾊﾟｯﾄ" Or sID(iColm) = "平均Put" Then
                                strR = (CType(dgrdToPrint.Item(iRow, iColm), Single)).ToString("0.0")
                            End If
                            ' On the score-analysis view, any numeric value whose text contains a
                            ' decimal point is also rounded to one decimal place.
                            If tabRalvaNia.SelectedTab Is tpgStatics And rbtnStScore.Checked Then
                                If CType(dgrdToPrint.Item(iRow, iColm), String).IndexOf(".") > 0 Then
                                    strR = (CType(dgrdToPrint.Item(iRow, iColm), Single)).ToString("0.0")
                                End If
                            End If
                        ElseIf TypeOf dgrdToPrint.Item(iRow, iColm) Is System.String Then
                        ElseIf IsDate(dgrdToPrint.Item(iRow, iColm)) Then
                            dtR = dgrdToPrint.Item(iRow, iColm)
                            If strR.IndexOf("～") >= 0 Then
                                strR = dtR.ToString("yy/MM/dd") & "～"
                            Else
                                strR = dtR.ToString("yy/MM/dd")
                            End If
                        End If
                    End If
                    ' Left-aligned grid columns print left-aligned; every other alignment prints
                    ' right-aligned.
                    If dgrdToPrint.TableStyles(0).GridColumnStyles(iColm).Alignment = HorizontalAlignment.Left Then
                        StrFM1.Alignment = Drawing.StringAlignment.Near
                    Else
                        StrFM1.Alignment = Drawing.StringAlignment.Far
                    End If
                    StrFM1.LineAlignment = Drawing.StringAlignment.Center
                    rcC = New RectangleF(dgLeft, dgTop, WidID(iColm), dgHeight)
                    Gro.DrawString(strR, FontSikoSh, Brushes.Black, rcC, StrFM1)
                    dgLeft = dgLeft + WidID(iColm)  'データグリッド横座標
                Next
                dgTop = dgTop + dgHeight
                ' A horizontal rule is drawn under each row. The vertical rules are drawn after
                ' the loop so that they span exactly the rows drawn on this page.
                Gro.DrawLine(myPen, rcR.Left, dgTop, dgLeft, dgTop)  '罫線（横線）を引く。
            Next
            dgLeft = rcR.Left
            Gro.DrawLine(myPen, dgLeft, rcR.Top, dgLeft, dgTop)
            For iColm = 0 To KaraM - 1 '罫線（縦線）を引く。
                dgLeft = dgLeft + WidID(iColm)
                Gro.DrawLine(myPen, dgLeft, rcR.Top, dgLeft, dgTop)
            Next
            FontSikoSh.Dispose()
            Dim FontRed As Font = New Font("ＭＳ ゴシック", 10, FontStyle.Bold)
            Dim FSredt As New StringFormat()
            Dim PageMaxRow As Integer
            ' The total page count uses the same PageRows, so 100 rows at 43 per page gives (n/3).
            ' The marker is drawn right-aligned inside the title rectangle, and only for
            ' multi-page output.
            PageMaxRow = Math.Ceiling(Maxrow / PageRows)
            If PageMaxRow > 1 Then
                FSredt.Alignment = Drawing.StringAlignment.Far '右揃え
                FSredt.LineAlignment = Drawing.StringAlignment.Near
                Gro.DrawString("(" & CType(iPrintDgrdPage, String) & "/" & CType(PageMaxRow, String) & ")", FontRed, Brushes.Black, rcT, FSredt)
            End If

            FontRed.Dispose()
            ' HasMorePages stays True until the last printed row reaches Maxrow. The counter is
            ' reset after the last page so that the next rendering, such as printing from the
            ' preview, starts again at page 1.
            ppea.HasMorePages = (PageRowed < Maxrow)  '次のページがあるかを設定
            iPrintDgrdPage = iPrintDgrdPage + 1 '次のページに
            If ppea.HasMorePages = False Then iPrintDgrdPage = 1 'ページの初期化

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub
#End Region

#Region "CSVファイルに変換(CnvToCsv, Function CheckSameFileName())"
    ''' <summary>
    ''' Writes the same grid as CSV text: the title, a blank line, an unquoted header row, then one
    ''' line per row with each cell passed through CsvQuote. The file goes into a "CSV出力ファイル" folder
    ''' under RalvaNiaStartUpPath, with a name the user enters.
    ''' </summary>
    Private Sub CnvToCsv()
        '*** CSVファイルは、セパレ－タ(区切り文字)として「","」を使用し、データを区切られるようにするのが定番です。
        Dim csvDelimiter As String = ","
        '***CSVフォルダ***
        Dim strFolderPath As String
        Dim FilePass As String, S As String
        Dim strDate As Date, strBox As String
        Try
            ' The same temporary resize as in PrintDgrdPage is used so that all rows and columns
            ' are counted, not only those on screen.
            Dim ox As Integer = dgrdToPrint.Width
            Dim oy As Integer = dgrdToPrint.Height
            dgrdToPrint.Width = 3000
            dgrdToPrint.Height = 6000
            Dim KaraM As Integer = dgrdToPrint.VisibleColumnCount
            Dim MaxRows As Integer = dgrdToPrint.VisibleRowCount
            dgrdToPrint.Width = ox
            dgrdToPrint.Height = oy
            Dim sID(KaraM - 1) As String, strR As String
            Dim iColm As Integer
            Dim iRow As Integer
            '***見出しと内容取得****
            S = TitlePrintDgrd & vbCrLf & vbCrLf
            For iColm = 0 To KaraM - 1  'ヘッダー印刷
                sID(iColm) = dgrdToPrint.TableStyles(0).GridColumnStyles(iColm).HeaderText  'ヘッダー記入
                If iColm = 0 Then
                    S = S & sID(iColm)
                Else
                    S = S & csvDelimiter & sID(iColm)
                End If
            Next
            S = S & vbCrLf     'データグリッド印刷
            For iRow = 0 To MaxRows - 1   'データ記入
                For iColm = 0 To KaraM - 1
                    If IsDBNull(dgrdToPrint.Item(iRow, iColm)) Then
                        strR = ""   'データグリッドのデフォルト表示
                    Else
                        strR = dgrdToPrint.Item(iRow, iColm)
                        If IsNumeric(dgrdToPrint.Item(iRow, iColm)) Then
                            ' Fewer columns get one decimal place here than in the printout; other
                            ' numeric values keep the grid's own text.
                            If sID(iColm) = "HDCP" Or sID(iColm) = "NET" Or sID(iColm) = "仲HDCP" _
                              Or sID(iColm) = "Par3H" Or sID(iColm) = "Par4H" Or sID(iColm) = "Par5H" Then
                                strR = (CType(dgrdToPrint.Item(iRow, iColm), Single)).ToString("0.0")
                            End If
                        ElseIf TypeOf dgrdToPrint.Item(iRow, iColm) Is System.String Then
                        ElseIf IsDate(dgrdToPrint.Item(iRow, iColm)) Then
                            strDate = dgrdToPrint.Item(iRow, iColm)
                            If strR.IndexOf("～") >= 0 Then
                                strR = strDate.ToString("yy/MM/dd") & "～"
                            Else
                                strR = strDate.ToString("yy/MM/dd")
                            End If
                        End If
                    End If
                    If iColm = 0 Then
                        S = S & CsvQuote(strR)      'データグリッド印刷
                    Else
                        S = S & csvDelimiter & CsvQuote(strR)      'データグリッド印刷
                    End If
                Next
                S = S & vbCrLf     'データグリッド印刷
            Next
            ' The user is asked for a file name only after the whole CSV text has been built. The
            ' prompt is pre-filled with CsvDfltFileName.
            strBox = InputBox("Excel CSVファイルを「" & RalvaNiaStartUpPath & "\CSV出力ファイル」フォルダに作成します。保存名を入力してください。", "CSV ファイル名", CsvDfltFileName)
            ' An empty or all-space name cancels the export.
            If Trim(strBox) = "" Then
                MsgBox("CSVファイルの作成を中止します。")
                Exit Sub
            End If
            If strBox <> "" Then
                Dim strExt As String
                Dim intPos As Integer = strBox.LastIndexOf(".")
                ' A dot at position 0 does not count as an extension, so ".x" becomes ".x.csv".
                ' "score.txt" becomes "score.csv", "a.b.txt" becomes "a.b.csv", and "score"
                ' becomes "score.csv". Because of Option Compare Text, ".CSV" is accepted
                ' unchanged.
                If intPos > 0 Then '拡張子を含んでいる場合
                    strExt = strBox.Substring(intPos)
                    If strExt <> ".csv" Then
                        MsgBox("拡張子は自動的に 'csv' が付けられます。")
                        ' Only the last extension in the name is changed.
                        strBox = strBox.Substring(0, intPos) & ".csv"
                    End If
                Else '拡張子を含んでいない場合
                    strBox &= ".csv"
                End If
            End If

            strFolderPath = RalvaNiaStartUpPath & "\CSV出力ファイル\"
            If Not Directory.Exists(strFolderPath) Then  'CSVフォルダがない時
                Dim dirInfo As DirectoryInfo = Directory.CreateDirectory(strFolderPath)
            End If
            ' An existing file of the same name is overwritten only if the user answers Yes; No
            ' leaves it untouched.
            If CheckSameFileName(strBox, strFolderPath) Then
                If MsgBox("同名のファイルがあります。上書きしますか。", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            End If
            FilePass = strFolderPath & strBox
            ' Output mode replaces any existing file contents. PrintLine adds its own line end
            ' after S, which already ends with vbCrLf.
            FileOpen(1, FilePass, OpenMode.Output)
            PrintLine(1, S)
            MsgBox("CSVファイルを作成しました。")
        Catch ex As Exception
            MsgBox("CnvToCsv()ERROR。CSVファイルに書込みできません。", MsgBoxStyle.OkOnly, Err.Description)
        Finally
            ' Finally runs on every exit from the Try, including the cancel paths above, and
            ' closes file number 1.
            FileClose(1)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the folder listing with Dir, first call with the path and later calls with no
    ''' argument, so no other Dir call may run in between. Names are compared case-insensitively
    ''' under Option Compare Text.
    ''' </summary>
    Private Function CheckSameFileName(ByVal FileName As String, ByVal DirName As String) As Boolean
        'フォルダに同じ名前のファイルがあるかどうか調べる関数 
        '    引数 FileName:チェックするファイル名 
        '    　　 DirName:チェックするフォルダ名 
        'Dir 関数で文字列として渡されたフォルダ名のファイル一覧を取得して、必要な情報を取得します 
        '戻り値 True:ファイル存在 False:ファイル不存在    
        Dim FindWord As String = ""
        Try
            FindWord = Dir(DirName, FileAttribute.Normal)
            While FindWord <> ""
                If FileName = FindWord Then
                    Return True
                End If
                FindWord = Dir()
            End While
            Return False
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            ' When the listing fails, the function reports True, so the caller asks for overwrite
            ' confirmation instead of writing silently.
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Wraps a value in double quotes only when it contains a comma or a double quote, and doubles
    ''' any inner quotes. For example, 1,234 becomes "1,234" and say "hi" becomes "say ""hi""".
    ''' </summary>
    Private Function CsvQuote(ByVal Value As String) As String
        If Value.IndexOfAny(New Char() {","c, """"c}) >= 0 Then
            Return """" & Value.Replace("""", """""") & """"
        End If
        Return Value
    End Function
#End Region

End Class
