' Lets the user choose which grid columns are shown or printed and how wide each one is, and saves
' that choice as a one-line CSV style file. Load keeps the current DgrdColParam array in
' OldColparam and builds a checkbox, a read-only header box and a width box for each column, in
' bands of ten. Save copies the control values back into DgrdColParam and writes the file, while
' Cancel points DgrdColParam back at the array kept at load. When the first entry's ListTitle is
' CompeScoreStyle, two extra PeriaParam display options are also shown and saved, and Option
' Compare Text makes that title test case-insensitive.
Option Compare Text

Public Class frmSetDgrdParam
    Dim txtColWidth As TextBoxArrayOnPanel
    Dim ChkColEn As CheckBoxArrayOnPanel
    Dim OldColparam() As DgrdColToPrint
    ''' <summary>
    ''' True only when the first column entry marks the competition score style; it decides whether
    ''' SetDgrdParam writes the PeriaParam options back.
    ''' </summary>
    Dim CompeScoreFlag As Boolean

    Private Sub frmSetDgrdParam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblDgrdParamMsg.Text = "表示または印刷する項目にチェックを入れて下さい。" & vbCrLf & vbCrLf &
                 "項目の表示幅は任意の値に変更できます（単位ドット）。"

            ' Kept so that SetDgrdParam can fall back to a column's earlier width and Cancel can
            ' restore DgrdColParam.
            OldColparam = DgrdColParam

            If DgrdColParam(0).ListTitle = "CompeScoreStyle" Then
                CompeScoreFlag = True
                pnlHallScoreMode.Visible = True
                chkCompeShowScrParDif.Checked = PeriaParam.ShowScrParDif
                chkReOrderHideHall.Checked = PeriaParam.ReOrderHideHall
            Else
                CompeScoreFlag = False
                pnlHallScoreMode.Visible = False
            End If

            SetDgrdParamControl()

            'TooTipの設定
            ToolTipSetKoumoku.SetToolTip(lblEn, "表示、印刷したい項目にチェックを入れます。")
            ToolTipSetKoumoku.SetToolTip(lblColW, "項目ごとの表示幅をピクセル単位で指定します。")

            ToolTipSetKoumoku.SetToolTip(lblHallDasuuHyouji,
                     "コンペの成績表でホールごとの打数の表示方法を設定します。" & vbCrLf &
                     "ホールごとの打数は、「打数」項目にチェックを入れると表示されます。")
            ToolTipSetKoumoku.SetToolTip(chkCompeShowScrParDif, "打数そのものを表示させる場合はチェックをはずします。")
            ToolTipSetKoumoku.SetToolTip(chkReOrderHideHall, "ホールの番号順に表示する場合は、チェックをはずします。")
        Catch ex As Exception
            ' Any failure shows Err.Description as the message box title, with an empty prompt.
            MsgBox("", , Err.Description)
        End Try
    End Sub

    Private Sub btnSaveDgrdParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDgrdParam.Click
        '設定を.csv保存する
        Dim wFileName As String = ""

        ' The control values must be copied into DgrdColParam first, or the file would hold the
        ' settings as they were at load.
        SetDgrdParam()

        Dim wDirInfo As System.IO.DirectoryInfo
        If System.IO.Directory.Exists(OutputStylePath) = False Then
            wDirInfo = System.IO.Directory.CreateDirectory(OutputStylePath)
        End If

        Dim i, j As Integer
        ' OutputStylePath is joined directly to the title, so it must already end with a path
        ' separator.
        Dim wPath As String = OutputStylePath & DgrdColParam(0).ListTitle & ".csv"

        j = UBound(DgrdColParam)

        ' Builds one line: the title, each column's enable flag in order, then each column's
        ' width, each value followed by a comma. For title T with widths 80 and 60, the line is
        ' T,flag0,flag1,80,60, with a trailing comma.
        wFileName = DgrdColParam(0).ListTitle & ","
        For i = 0 To j
            wFileName = wFileName & DgrdColParam(i).EnPrint & ","
        Next i

        For i = 0 To j Step 1
            wFileName = wFileName & DgrdColParam(i).Width & ","
        Next i

        ' Output mode replaces any earlier file with the same name, and file number 1 must not
        ' already be open elsewhere.
        FileOpen(1, wPath, OpenMode.Output)
        PrintLine(1, wFileName)
        FileClose(1)

        Me.Close()
    End Sub

    Private Sub SetDgrdParam()
        Dim wFrmRalvaNia As New frmRalvaNia
        Dim i As Integer

        ' The controls were built in SetDgrdParamControl in the same index order as DgrdColParam,
        ' so index i pairs each control with its column.
        For i = 0 To UBound(DgrdColParam)
            DgrdColParam(i).EnPrint = ChkColEn(i).Checked
            ' Non-numeric text or a width below 1 keeps the width held in OldColparam. MaxLength 3
            ' caps entries at 999.
            If IsNumeric(txtColWidth(i).Text) AndAlso CInt(txtColWidth(i).Text) > 0 Then
                DgrdColParam(i).Width = CInt(txtColWidth(i).Text)
            Else
                DgrdColParam(i).Width = OldColparam(i).Width
            End If
        Next
        ' The PeriaParam options are written only in competition score mode, where their panel is
        ' visible.
        If CompeScoreFlag Then
            PeriaParam.ShowScrParDif = chkCompeShowScrParDif.Checked
            PeriaParam.ReOrderHideHall = chkReOrderHideHall.Checked
        End If
    End Sub

    ''' <summary>
    ''' Lays out one slot per column on pnlColHeaderName: columns 0–9 form the first band at top 0,
    ''' columns 10–19 the second band at top 113 (3*(20+1)+50), and all later columns the third band
    ''' at top 226 (6*21+100). Each slot is 75 px wide (a 5 px gap plus a 70 px box), so slot 3
    ''' starts at x 230.
    ''' </summary>
    Private Sub SetDgrdParamControl()

        Try
            Dim txtColHeaderName As TextBoxArrayOnPanel    'Coumn名称を入力するテキストボックス
            Dim wTxtColW As Integer = 70   'テキストボックスの幅
            Dim wTxtEnP As Integer = 30   '幅を入力するテキストボックスの幅
            Dim wChkEnW As Integer = 20   'チェックボックスの幅
            Dim wTxtHead As Integer = 20   '項目名テキストボックスの高さ
            Dim wLinePitColW As Integer = 20   '幅(px)1行ごとのピッチ
            Dim wTxtColP As Integer = 20   'チェックボックスの高さ
            Dim wSaakuru As Integer = 5 '項目テキストボックス間のピッチ
            Dim wSakaiLinePitchRec As Integer = 1	'行マージン
            Dim wSakaiColPitch As Integer = 10    '1ブロックの項目数

            Dim i As Integer
            Dim wMaxRow As Integer
            Dim wTxtGRow As Integer
            Dim wMaxBlock As Integer

            Dim wSakaiTop As Integer

            txtColWidth = New TextBoxArrayOnPanel(pnlColHeaderName)
            txtColHeaderName = New TextBoxArrayOnPanel(pnlColHeaderName)
            ChkColEn = New CheckBoxArrayOnPanel(pnlColHeaderName)

            pnlColHeaderName.Left = lblEn.Left + lblEn.Width + 1
            pnlColHeaderName.Controls.Clear()

            wMaxRow = UBound(DgrdColParam)

            For i = 0 To wMaxRow
                If i <= (wSakaiColPitch - 1) Then
                    wSakaiTop = 0
                    wTxtGRow = i
                ElseIf i <= (2 * wSakaiColPitch - 1) Then
                    wSakaiTop = 3 * (wTxtHead + wSakaiLinePitchRec) + 50
                    wTxtGRow = i - wSakaiColPitch
                Else
                    wSakaiTop = 6 * (wTxtHead + wSakaiLinePitchRec) + 100
                    wTxtGRow = i - 2 * wSakaiColPitch
                End If
                '印刷、表示項目E
                ChkColEn.AddNewCheckBox()
                ChkColEn(i).Size = New System.Drawing.Size(wChkEnW, wTxtColP)
                ' Centres the 20 px checkbox over the 70 px slot: for slot 2 this gives 2*75 + 25
                ' + 5 = 180.
                ChkColEn(i).Left = wTxtGRow * (wSaakuru + wTxtColW) + CInt((wTxtColW - wChkEnW) / 2) + wSaakuru
                ChkColEn(i).Top = wSakaiTop
                ChkColEn(i).BackColor = Color.Transparent
                ChkColEn(i).Tag = i
                ChkColEn(i).TabStop = False
                ChkColEn(i).Checked = DgrdColParam(i).EnPrint

                '項目名称入力
                txtColHeaderName.AddNewTextBox()
                txtColHeaderName(i).Size = New System.Drawing.Size(wTxtColW, wTxtHead)
                txtColHeaderName(i).Left = wTxtGRow * (wSaakuru + wTxtColW) + wSaakuru
                txtColHeaderName(i).Top = wTxtColP + wSakaiTop
                txtColHeaderName(i).TextAlign = HorizontalAlignment.Center
                txtColHeaderName(i).MaxLength = 3
                txtColHeaderName(i).BackColor = Color.White
                txtColHeaderName(i).Tag = i
                txtColHeaderName(i).TabStop = False
                ' Header names are for display only; the user edits just the enable flag and the
                ' width.
                txtColHeaderName(i).ReadOnly = True
                txtColHeaderName(i).Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold, GraphicsUnit.Point)
                txtColHeaderName(i).Text = DgrdColParam(i).HeaderText

                '幅を入力するテキストボックス
                txtColWidth.AddNewTextBox()
                txtColWidth(i).Size = New System.Drawing.Size(wTxtEnP, wLinePitColW)
                txtColWidth(i).Left = wTxtGRow * (wSaakuru + wTxtColW) + CInt((wTxtColW - wTxtEnP) / 2) + wSaakuru
                ' Within a band, the checkbox sits at the band top, the header name 20 px below it
                ' and the width box 42 px below it (2*(20+1)).
                txtColWidth(i).Top = 2 * (wTxtHead + wSakaiLinePitchRec) + wSakaiTop
                txtColWidth(i).TextAlign = HorizontalAlignment.Right
                txtColWidth(i).MaxLength = 3
                txtColWidth(i).ImeMode = ImeMode.Off
                txtColWidth(i).BackColor = Color.White
                txtColWidth(i).Tag = i
                txtColWidth(i).TabStop = False
                txtColWidth(i).Font = New Font("ＭＳ ゴシック", 10, FontStyle.Bold, GraphicsUnit.Point)
                txtColWidth(i).Text = CStr(DgrdColParam(i).Width)
            Next i

            ' Aligns the row labels, which sit outside the panel, with the first column's
            ' controls.
            lblEn.Top = ChkColEn(0).Top + pnlColHeaderName.Top
            lblColName.Top = txtColHeaderName(0).Top + pnlColHeaderName.Top
            lblColW.Top = txtColWidth(0).Top + pnlColHeaderName.Top

            ' The height reaches the last column's width box, plus its 20 px height and a 10 px
            ' margin.
            pnlColHeaderName.Height = txtColWidth(wMaxRow).Top + wLinePitColW + 10

            ' The width is taken from the first band, or from the last column when the third band
            ' holds more than 10 slots and so extends further right.
            wMaxBlock = Math.Min(wSakaiColPitch - 1, wMaxRow)    'Print項目数が，ブロック数以下の時、Print項目の数
            If wMaxRow >= 3 * wSakaiColPitch Then wMaxBlock = wMaxRow
            ' With 5 columns the width is 4*75+5+70+5 = 380; from 10 to 30 columns it stays at
            ' 755, the right edge of slot 9.
            pnlColHeaderName.Width = txtColHeaderName(wMaxBlock).Left + txtColHeaderName(wMaxBlock).Width + wSaakuru

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub

    Private Sub btnDgrdParamCansel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDgrdParamCansel.Click
        ' Reassigns the reference kept in Load; no file is written.
        DgrdColParam = OldColparam
        Me.Close()
    End Sub
End Class
