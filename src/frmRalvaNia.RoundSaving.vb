' Moves focus around a ring of per-hole score and putt boxes, builds and totals the per-hole
' detail check box rows, and lists, filters and saves rounds. Score-sum edits recompute totals on
' each key release. ScPlaceDetailChk lays out the detail rows, and chkDt_CheckClickHandler keeps
' their OUT, IN and total boxes in step. Changing the club combo, the period radio buttons or the
' year spinner first saves the current round through ScPlayInfoUpdate and then rebuilds the
' dvPlayInfo filter. Option Compare Text makes every string = and <> in this file
' case-insensitive.
Option Compare Text

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves forward by Tag order, not array order: the next box is the one whose Tag is the
    ''' current Tag plus one. CurScTxt follows the selection. The last score box, txtSc(17), hands
    ''' focus to the first putt box, txtPt(0), joining the two arrays into one ring.
    ''' </summary>
    Private Sub ScSelectNextScBox(ByVal txt As TextBox)
        Dim CurParNo, i As Integer
        CurParNo = txt.Tag
        If txt Is txtSc(17) Then
            txtPt(0).Select()
            CurScTxt = txtPt(0)
        Else
            For i = 0 To 17
                If CInt(txtSc(i).Tag) = CurParNo + 1 Then
                    txtSc(i).Select()
                    CurScTxt = txtSc(i)
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Backward step through score boxes. From txtSc(0), focus wraps to the last putt box
    ''' txtPt(17); otherwise it goes to the box whose Tag is one less.
    ''' </summary>
    Private Sub ScSelectBackScBox(ByVal txt As TextBox)
        Dim CurParNo, i As Integer
        CurParNo = txt.Tag
        If txt Is txtSc(0) Then
            txtPt(17).Select()
            CurScTxt = txtPt(17)
            Exit Sub
        End If
        For i = 0 To 17
            If CInt(txtSc(i).Tag) = CurParNo - 1 Then
                txtSc(i).Select()
                Exit For
            End If
        Next
        ' Exit For leaves i on the matched index, so CurScTxt is set to the box just selected.
        CurScTxt = txtSc(i)
    End Sub

    ''' <summary>
    ''' Forward step through putt boxes by Tag. At txtPt(17), TurnAround chooses between two
    ''' actions. One wraps to the first score box and updates CurScTxt. The other only reselects
    ''' txtPt(17) and leaves CurScTxt untouched.
    ''' </summary>
    Private Sub ScSelectNextPtBox(ByVal txt As TextBox, ByVal TurnAround As Boolean)
        Dim CurParNo, i As Integer
        CurParNo = txt.Tag
        If txt Is txtPt(17) Then
            If TurnAround Then
                txtSc(0).Select()
                CurScTxt = txtSc(0)
                Exit Sub
            Else
                txtPt(17).Select()
                Exit Sub
            End If
        End If
        For i = 0 To 17
            If CInt(txtPt(i).Tag) = CurParNo + 1 Then
                txtPt(i).Select()
                Exit For
            End If
        Next
        CurScTxt = txtPt(i)
    End Sub

    ''' <summary>
    ''' Backward step through putt boxes. From txtPt(0), focus returns to the last score box
    ''' txtSc(17), closing the ring.
    ''' </summary>
    Private Sub ScSelectBackPtBox(ByVal txt As TextBox)
        Dim CurParNo, i As Integer
        CurParNo = txt.Tag
        If txt Is txtPt(0) Then
            txtSc(17).Select()
            CurScTxt = txtSc(17)
            Exit Sub
        End If
        For i = 0 To 17
            If CInt(txtPt(i).Tag) = CurParNo - 1 Then
                txtPt(i).Select()
                Exit For
            End If
        Next
        CurScTxt = txtPt(i)
    End Sub

    ''' <summary>
    ''' IsNumeric rejects empty text as well as letters. Any non-number is wiped and
    ''' ScSetSumReadOnly is called, and the totals are not recomputed for that key.
    ''' </summary>
    Private Sub txtScSum_KeyUpHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim txt As TextBox = sender

        If Not IsNumeric(txt.Text) Then
            txt.Text = ""
            ScSetSumReadOnly()
            Exit Sub
        End If

        '打数の入力時の処理
        ScGetTotal()

        '平均パット出力
        ScPatGetTotal()
    End Sub

    ''' <summary>
    ''' Cancelling keeps focus in the box for as long as ScCheckScrTotal returns False.
    ''' </summary>
    Private Sub txtScSum_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not ScCheckScrTotal() Then
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds each detail row from scratch: it empties the row's panel, then adds 19 check boxes,
    ''' three read-only gray sum boxes and one borderless label. Boxes 0–17 stand for holes and box
    ''' 18 for the row total. Hole boxes are 31 pixels apart (TextWidth + CheckWidth) after the
    ''' 65-pixel sum area, with an extra 40-pixel gap before box 9. For example, box 0 is at 70, box
    ''' 8 at 318, box 9 at 389 and box 17 at 637. Box 18 sits at the far left, at 5.
    ''' </summary>
    Private Sub ScPlaceDetailChk()
        Const CheckWidth As Short = 15
        Const CheckHeight As Short = 15
        Const CheckTop As Short = 16
        Const TextWidth As Short = 16
        Const SumTextWidth As Short = 65
        Const SumBoxWidth As Short = 35
        Const SumBoxHeight As Short = 20
        Const LabelWidth As Short = 40
        Const LabelHeight As Short = 17
        Const CourseDist As Short = 1
        Const LabelLeft As Short = 25

        Const BoxBoxDist As Short = 5
        Const CheckParDist As Short = 30
        Const CheckTotalDist As Short = 40

        Dim I, J As Integer
        Dim Pnl_Active As Panel
        Dim DReader As DataRow
        Dim StrName As String

        Try
            ' Row 0 of T_Init supplies the DetailName captions. An empty T_Init throws here and
            ' lands in the Catch.
            DReader = DsRalvaNia1.T_Init.Rows(0)

            Pnl_Active = pnlDt0

            ' Only indexes 0 to 7 have a panel case. Each panel's old controls are cleared before
            ' new arrays are attached to it.
            For I = 0 To ScDetailSuu - 1
                Select Case I
                    Case 0
                        Pnl_Active = pnlDt0
                    Case 1
                        Pnl_Active = pnlDt1
                    Case 2
                        Pnl_Active = pnlDt2
                    Case 3
                        Pnl_Active = pnlDt3
                    Case 4
                        Pnl_Active = pnlDt4
                    Case 5
                        Pnl_Active = pnlDt5
                    Case 6
                        Pnl_Active = pnlDt6
                    Case 7
                        Pnl_Active = pnlDt7
                End Select
                Pnl_Active.Controls.Clear()

                'データ入力用チェックボックス初期配置
                chkDt(I) = New CheckBoxArrayOnPanel(Pnl_Active)
                txtDtSum(I) = New TextBoxArrayOnPanel(Pnl_Active)
                ' txtDtLbl is a single field replaced on every pass, so after the loop it refers
                ' only to the last row's label array.
                txtDtLbl = New TextBoxArrayOnPanel(Pnl_Active)
                For J = 0 To 18
                    chkDt(I).AddNewCheckBox()
                    ' Every box, hole or total, routes its Click to chkDt_CheckClickHandler, which
                    ' finds the clicked box by searching chkDt.
                    AddHandler chkDt(I).Item(J).Click, AddressOf chkDt_CheckClickHandler
                    chkDt(I).Item(J).TabIndex = J
                    chkDt(I).Item(J).Size = New Size(CheckWidth, CheckHeight)
                    If J <= 8 Then
                        chkDt(I).Item(J).Left = SumTextWidth + J * (TextWidth + CheckWidth) + BoxBoxDist
                    ElseIf J <= 17 Then
                        chkDt(I).Item(J).Left = SumTextWidth + J * (TextWidth + CheckWidth) + BoxBoxDist + CheckTotalDist
                    ElseIf J = 18 Then
                        chkDt(I).Item(18).Left = 5
                    End If
                    chkDt(I).Item(J).Top = CheckTop - 15
                Next

                'データ入力用サマリーテキストボックス初期配置
                For J = 0 To 2
                    txtDtSum(I).AddNewTextBox()
                    txtDtSum(I).Item(J).Size = New Size(SumBoxWidth, SumBoxHeight)
                    txtDtSum(I).Item(J).TextAlign = HorizontalAlignment.Right
                    txtDtSum(I).Item(J).BackColor = Color.LightGray
                    txtDtSum(I).Item(J).ReadOnly = True
                    txtDtSum(I).Item(J).TabStop = False
                Next
                ' Item 0 (the OUT count) sits at 65 + 31 × 9 = 344, just past hole box 8. Item 1
                ' (the IN count) sits at 65 + 31 × 18 + 40 = 663, past hole box 17. Item 2, the
                ' grand total, is 40 further along at 703.
                txtDtSum(I).Item(0).Left = SumTextWidth + (CourseDist + CheckParDist) * 9
                txtDtSum(I).Item(1).Left = SumTextWidth + (CourseDist + CheckParDist) * 18 + CheckTotalDist
                txtDtSum(I).Item(2).Left = txtDtSum(I).Item(1).Left + CheckTotalDist

                txtDtSum(I).Item(0).Top = 0
                txtDtSum(I).Item(1).Top = 0
                txtDtSum(I).Item(2).Top = 0

                'データ入力用ラベル初期配置
                txtDtLbl.AddNewTextBox()
                txtDtLbl.Item(0).Size = New Size(LabelWidth, LabelHeight)
                txtDtLbl.Item(0).Left = LabelLeft
                txtDtLbl.Item(0).Top = CheckTop - 15
                txtDtLbl.Item(0).TextAlign = HorizontalAlignment.Left
                txtDtLbl.Item(0).BackColor = Color.AliceBlue
                txtDtLbl.Item(0).ForeColor = Color.Black
                txtDtLbl.Item(0).BorderStyle = BorderStyle.None
                txtDtLbl.Item(0).Font = New System.Drawing.Font("ＭＳ ゴシック", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
                txtDtLbl.Item(0).ReadOnly = True
                txtDtLbl.Item(0).TabStop = False

                '対応するコースネームの設定値があればセット
                StrName = "DetailName" & I
                ' The column name is built from the row index, so T_Init needs one DetailName
                ' column per row. A DBNull value leaves the label blank.
                If Not IsDBNull(DReader(StrName)) Then
                    txtDtLbl.Item(0).Text = DReader(StrName)
                End If
            Next

        Catch e As Exception
            ' Errors show an empty message with the error description as the dialog title. Rows
            ' built before the failure stay in place.
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' When more than three rows exist, row 2 gates row 3. A row-3 hole box is shown only while the
    ''' same row-2 hole is checked, and unchecking row 2's total clears and hides all of row 3.
    ''' Next, the clicked box's row and column are located and that row's sums are refreshed.
    ''' Setting Checked in code raises CheckedChanged, not Click, so the programmatic changes below
    ''' do not re-enter this handler.
    ''' </summary>
    Private Sub chkDt_CheckClickHandler(ByVal sender As Object, ByVal e As EventArgs)
        Dim I, J As Integer
        Dim M As Boolean

        'サンプルAのプレースメントの場合
        M = False 'キャンセルフラグ

        Dim chk As CheckBox = sender
        If ScDetailSuu > 3 Then
            'サンプルBのプレースメントの場合
            'Par選択チェック5の処理
            For J = 0 To 17
                ' Unchecking a row-2 hole also unchecks the matching row-3 hole, so a hidden box
                ' never counts in row 3's sums.
                If chk Is chkDt(2)(J) Then
                    If chk.Checked Then
                        chkDt(3)(J).Visible = True
                    Else
                        chkDt(3)(J).Visible = False
                        chkDt(3)(J).Checked = False
                    End If
                End If
            Next

            ' Row 3's total box re-derives every hole's visibility. A hole is shown only when that
            ' total is now checked and the matching row-2 hole is checked.
            If chk Is chkDt(3)(18) Then
                For J = 0 To 17
                    If chk.Checked And chkDt(2)(J).Checked Then
                        chkDt(3)(J).Visible = True
                    Else
                        chkDt(3)(J).Visible = False
                    End If
                Next
            End If

            If chk Is chkDt(2)(18) And Not chk.Checked Then
                ScDtOneLineClear(3)

                'Par選択チェック6の処理
                For J = 0 To 17
                    chkDt(3)(J).Visible = False
                Next
            End If
        End If

        'チェックを入れたチェックボックスの行、桁を算出
        For I = 0 To ScDetailSuu - 1
            For J = 0 To 18
                If chk Is chkDt(I)(J) Then GoTo ScDtChked
            Next
        Next
ScDtChked:

        If ScDetailSuu > 0 Then
            If J = 18 Then 'TotalのチェックBox
                If chkDt(I)(18).Checked Then
                    'Totalのチェックがオンになったとき、その行に出力
                    ScDtGetOneLineTotal(I)
                Else
                    'Totalのチェックがオフになったとき、その行をクリア
                    ScDtOneLineClear(I)
                End If
            Else 'Par選択のCheckBox
                ' Any hole click, on or off, recounts the row and forces its total box on.
                ' Unchecking the last hole therefore leaves sums of 0, 0 and 0 with the total
                ' still checked.
                ScDtGetOneLineTotal(I) 'Parチェックが入った
                chkDt(I)(18).Checked = True 'Totalにもチェック
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unchecks all 19 boxes of row D, including the total, and blanks its three sum boxes.
    ''' </summary>
    Private Sub ScDtOneLineClear(ByVal D As Integer)
        Dim K As Integer
        For K = 0 To 18
            chkDt(D)(K).Checked = False
        Next
        For K = 0 To 2
            txtDtSum(D).Item(K).Text = ""
        Next K
    End Sub

    ''' <summary>
    ''' Boxes 0–8 are counted into sum box 0 and boxes 9–17 into sum box 1, and their sum goes into
    ''' box 2. With four first-half and three second-half boxes checked, the boxes read 4, 3 and 7.
    ''' The Byte counter cannot overflow, since each half holds at most nine boxes.
    ''' </summary>
    Private Sub ScDtGetOneLineTotal(ByVal D As Integer)
        Dim Sumation As Byte
        Dim J As Integer

        Sumation = 0

        'OUT側の計算
        For J = 0 To 8
            If chkDt(D)(J).Checked Then
                Sumation = Sumation + 1
            End If
        Next

        txtDtSum(D).Item(0).Text = Sumation

        'IN側の計算
        Sumation = 0
        For J = 9 To 17
            If chkDt(D)(J).Checked Then
                Sumation = Sumation + 1
            End If
        Next
        txtDtSum(D).Item(1).Text = Sumation

        ' The grand total is parsed back from the text just written, so both earlier boxes hold
        ' numbers at this point.
        txtDtSum(D).Item(2).Text = CByte(txtDtSum(D)(0).Text) + CByte(txtDtSum(D)(1).Text)
    End Sub

    ''' <summary>
    ''' Recounts every row from its current check states. A row whose total box is off is cleared
    ''' instead of counted.
    ''' </summary>
    Private Sub ScDtGetTotal()
        Dim D As Integer
        For D = 0 To ScDetailSuu - 1
            If chkDt(D)(18).Checked Then
                ScDtGetOneLineTotal(D)
            Else
                ScDtOneLineClear(D)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Binds dgrdPlayInfo read-only to dvPlayInfo. It replaces the grid's table styles with one for
    ''' T_PlayInfo that shows only a date column and a club-name column.
    ''' </summary>
    Private Sub ScSetPlayInfoDatagridStyle()
        Dim TStyle As DataGridTableStyle = New DataGridTableStyle()
        Dim tColumnHeader As ColumnHeader = New ColumnHeader()
        Dim tColClub, tColDate As DataGridTextBoxColumn
        Dim ColStyle As DataGridColumnStyle
        Try
            With dgrdPlayInfo
                .ReadOnly = True
                ' DataGridにDataViewを結び付ける
                .DataSource = dvPlayInfo
                TStyle.MappingName = "T_PlayInfo"
                'Gridに表示するカラムを変数定義
                tColDate = New DataGridTextBoxColumn
                tColClub = New DataGridTextBoxColumn

                'カラム幅変更
                tColDate.MappingName = "Date"
                tColDate.Width = 75
                ' Quoting the slashes makes them literal, so the date always shows '/' whatever
                ' the culture's date separator.
                tColDate.Format = "yyyy'/'MM'/'dd"
                tColClub.MappingName = "ClubName"
                ' ClubName takes the remaining width less a vertical scroll bar. A 300-pixel grid
                ' with a 17-pixel scroll bar leaves 300 − 75 − 17 = 208.
                tColClub.Width = .Width - tColDate.Width - SystemInformation.VerticalScrollBarWidth

                'ソート機能を無効
                TStyle.AllowSorting() = False
                'DataGridの左側に行の縦一覧非表示
                TStyle.RowHeadersVisible() = False
                ' DataGrid に対してカラム(MappingName)を対応付ける
                TStyle.GridColumnStyles.Add(tColDate)
                TStyle.GridColumnStyles.Add(tColClub)
                .TableStyles.Clear()
                .TableStyles.Add(TStyle)

                'コラム表示項目の配置場所設定
                tColDate.Alignment = HorizontalAlignment.Left
                tColClub.Alignment = HorizontalAlignment.Left
                '値がnullの場合は""にする
                For Each ColStyle In TStyle.GridColumnStyles
                    ColStyle.NullText = ""
                Next
            End With
        Catch e As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Unless ScorePageFromMeibo, ScorePageFromCourse or ScorePageFromStatics is set, the current
    ''' round is saved before the list changes. The filter is reapplied only while EnCmbEventFlag is
    ''' set; ScAddScSortClubCombo clears that flag around its item add. Focus moves to the grid
    ''' either way.
    ''' </summary>
    Private Sub cmbScSortClub_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbScSortClub.SelectedIndexChanged
        If Not (ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics) Then
            '現在のプレイ情報を保存
            ScPlayInfoUpdate(False)

            If EnCmbEventFlag Then
                'プレイ情報のフィルタをセット
                ScSetPlayInfoFilter()
            End If

        End If

        dgrdPlayInfo.Focus()
    End Sub

    ''' <summary>
    ''' Saves first, then selects AllCourseStr. If that changes the selection, the
    ''' SelectedIndexChanged handler does the refiltering.
    ''' </summary>
    Private Sub btnScShowAllCoursePlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScShowAllCoursePlay.Click

        If Not (ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics) Then
            '現在のプレイ情報を保存
            ScPlayInfoUpdate(False)
        End If

        cmbScSortClub.SelectedItem = AllCourseStr

    End Sub

    ''' <summary>
    ''' Runs on MouseUp rather than CheckedChanged, so a change made from the keyboard does not
    ''' refilter here. The year spinner is disabled because only the period filter uses its value.
    ''' </summary>
    Private Sub rbtnPlayinfoAllTime_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rbtnPlayinfoAllTime.MouseUp
        '現在のプレイ情報を保存
        If Not (ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics) Then
            ScPlayInfoUpdate(False)
        End If
        nudShowClubYear.Enabled = False
        ' プレイ情報のフィルタをセット
        ScSetPlayInfoFilter()
    End Sub

    Private Sub rbtnPlayInfoKikan_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rbtnPlayInfoKikan.MouseUp
        '現在のプレイ情報を保存
        If Not (ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics) Then
            ScPlayInfoUpdate(False)
        End If
        nudShowClubYear.Enabled = True
        ' プレイ情報のフィルタをセット
        ScSetPlayInfoFilter()
    End Sub

    ''' <summary>
    ''' Runs when the mouse is released over the spinner, such as after clicking its arrows. A value
    ''' typed into the spinner does not refilter through this handler.
    ''' </summary>
    Private Sub nudShowClubYear_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudShowClubYear.MouseUp
        '現在のプレイ情報を保存
        If Not (ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics) Then
            ScPlayInfoUpdate(False)
        End If
        ' プレイ情報のフィルタをセット
        ScSetPlayInfoFilter()
    End Sub

    ''' <summary>
    ''' Builds dvPlayInfo's filter from the club combo and the period controls and sorts newest
    ''' first. It then loads the first match, or resets the screen when nothing matches.
    ''' </summary>
    Private Sub ScSetPlayInfoFilter()
        Dim ClubID As Integer
        Dim ClubFilter, DateFilter, Filter As String
        Dim DRows() As DataRow
        Dim CurrentID As Integer
        Dim cal As DateTime

        Try

            ' Single quotes in the name are doubled so it stays one literal in the expression. A
            ' known club is matched by ClubID; an unknown name falls back to matching the ClubName
            ' text.
            DRows = DsRalvaNia1.T_CourseInfo.Select("(ClubName = '" & Replace(cmbScSortClub.Text, "'", "''") & "') ", "")
            If DRows.Length > 0 Then
                ClubID = DRows(0).Item("ID")
                ClubFilter = "(ClubID='" & ClubID & "')"
            Else
                ClubFilter = "(ClubName='" & Replace(cmbScSortClub.Text, "'", "''") & "')"
            End If

            ' Dates pass from the day after the same calendar day N years before LastDate(). With
            ' N = 1, that is one year of dates ending on LastDate(), plus any later rows.
            cal = LastDate().AddYears(0 - CInt(nudShowClubYear.Value)).AddDays(1)
            DateFilter = "(Date>='" & cal & "') "

            ' All clubs with a period filters by date only, one club with a period uses both
            ' filters, and one club for all time uses the club only. Everything else, including
            ' all clubs for all time, clears the filter.
            If cmbScSortClub.Text = AllCourseStr And rbtnPlayInfoKikan.Checked Then
                Filter = DateFilter
            ElseIf cmbScSortClub.Text <> AllCourseStr And rbtnPlayInfoKikan.Checked Then
                Filter = DateFilter & " AND " & ClubFilter
            ElseIf cmbScSortClub.Text <> AllCourseStr And rbtnPlayinfoAllTime.Checked Then
                Filter = ClubFilter
            Else
                Filter = ""
            End If

            dvPlayInfo.RowFilter = Filter

            dvPlayInfo.Sort = "Date DESC,ClubFurigana ASC"

            lblPlayInfoRndN.Text = dvPlayInfo.Count
            ' After sorting, the first row is the newest round. It becomes the grid's current row
            ' and is read into the entry fields.
            If dvPlayInfo.Count > 0 Then
                '行ヘッダのカレントデータ行を変更する
                dgrdPlayInfoSelect(0)
                CurrentID = dvPlayInfo(0).Item("ID")
                ScReadPlayInfo(CurrentID)
            Else
                ScInitGamen()
                lblPlayInfoCurRow.Text = "0"
            End If
        Catch e As Exception
            MsgBox("", vbOKOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Limits dvPlayName to rows of round PlayInfoCurrentID. In UserDataMode 3 it also drops rows
    ''' whose PlyNmOpt5 is '不参加', except the [COMPE] row. Callers must set PlayInfoCurrentID first.
    ''' </summary>
    Private Sub ScSetDvPlayNameFilter()
        ' Unbound meanwhile: Mono's DataGrid fails when its empty view gets rows.
        Dim GridView As Object = dgrdPlayName.DataSource
        dgrdPlayName.DataSource = Nothing
        If UserDataMode = 3 Then
            dvPlayName.RowFilter = "(PlayInfoID='" & PlayInfoCurrentID & "') AND ( NOT(PlyNmOpt5='不参加') OR Name='[COMPE]') "
        Else
            dvPlayName.RowFilter = "(PlayInfoID='" & PlayInfoCurrentID & "') "
        End If

        dvPlayName.Sort = ""
        dgrdPlayName.DataSource = GridView
    End Sub

    ''' <summary>
    ''' Saves the round to T_PlayInfo, then its players through ScPlayerDataUpdate. It returns True
    ''' only when every step succeeds. PlayInfoCurrentID decides the mode: -1 means nothing to save,
    ''' -2 inserts a new row, and a positive ID updates that row. An update happens only while
    ''' PlayDataChangedFlag is set. PlayerNameBeforeFlag is passed on, and it also chooses whose
    ''' handicap is recalculated.
    ''' </summary>
    Private Function ScPlayInfoUpdate(ByVal PlayerNameBeforeFlag As Boolean) As Boolean
        Dim AddMode As Boolean
        Dim Jga As Single
        Dim I, J As Integer
        Dim strMsg, NewClubName, NewClubFurigana As String
        Dim DWriter As DataRow
        Dim DReader As DataRow
        Dim DRowA() As DataRow
        Dim UpDateFlag As Boolean
        Dim SpJga As Boolean

        DReader = DsRalvaNia1.T_Init.Rows(0)
        ' IniOpt2 equal to "Y" in any case turns on a confirmation dialog before saving. DBNull or
        ' any other value leaves it off.
        If Not IsDBNull(DReader.Item("IniOpt2")) Then
            If CStr(DReader.Item("IniOpt2")) = "Y" Then
                SpJga = True
            Else
                SpJga = False
            End If
        Else
            SpJga = False
        End If

        UpDateFlag = False

        Try
            If ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics Then '注意：ScorePageFromStaticsフラグ追加
                Return False
            End If

            If PlayInfoCurrentID > 0 And ScReadNoEdit Then
                '既存データは書き込み禁止の場合
                Return False
            End If

            ' IDs of 0 or below -2 match no branch and leave AddMode False, so they take the
            ' update path.
            If PlayInfoCurrentID = -1 Then
                Return False
            ElseIf PlayInfoCurrentID = -2 Then
                AddMode = True
            ElseIf PlayInfoCurrentID > 0 Then
                AddMode = False
            End If

            If Not AddMode And Not PlayDataChangedFlag Then '新規の場合はPlayDataChangedFlagによらず必ず登録
                Return False
            End If

            If SpJga Then
                strMsg = "[" & dtpScDate.Value & "　" & txtScClubName.Text & "]   のデータが保存されます。"
                If MsgBox(strMsg, MsgBoxStyle.OKCancel) = MsgBoxResult.Cancel Then
                    PlayDataChangedFlag = False 'これをやらないとクラブ名プルダウンの再読み込みが発生
                    Return False
                End If
            End If

            If ScCurrentClubID < 0 Then
                MsgBox("ゴルフ場名が無効なため登録できません。")
                Return False
            End If

            ' New IDs are one past the current maximum and do not fill gaps: with IDs 3 and 7 the
            ' new row gets 8, and an empty table gives 1. The ID is published before the row is
            ' added, so ScSetDvPlayNameFilter below targets it.
            If AddMode Then
                If DsRalvaNia1.T_PlayInfo.Count > 0 Then
                    I = DsRalvaNia1.T_PlayInfo.Compute("Max(ID)", "")
                Else
                    I = 0
                End If
                DWriter = DsRalvaNia1.T_PlayInfo.NewRow
                DWriter.Item("ID") = I + 1
                Call ScSetPlayInfoCurrentID(I + 1) 'フォーム間変数に現在のプレイ情報IDをセット
            Else
                ' Looks the row up by primary key. A missing row ends the save with False before
                ' anything is written.
                DWriter = DsRalvaNia1.T_PlayInfo.Rows.Find(PlayInfoCurrentID)
                If DWriter Is Nothing Then Return False
            End If
            NewClubName = ""
            NewClubFurigana = ""
            ' The stored club name and furigana come from ScCurrentClubID, not from txtScClubName.
            ' A failed lookup stores empty strings.
            DWriter.Item("ClubID") = ScCurrentClubID
            If ScGetClubNameANDFuriganaFromClubID(NewClubName, NewClubFurigana, ScCurrentClubID) Then
                DWriter.Item("ClubName") = NewClubName
                DWriter.Item("ClubFurigana") = NewClubFurigana
            Else
                DWriter.Item("ClubName") = ""
                DWriter.Item("ClubFurigana") = ""
            End If

            If IsDate(dtpScDate.Value) Then DWriter.Item("Date") = dtpScDate.Value

            ' Combo indexes are stored one-based, so the first entry saves as 1. An unselected
            ' combo (-1) leaves the column's existing value unchanged.
            If cmbScFrontCourse.SelectedIndex >= 0 Then DWriter.Item("FrontCourseN") = CByte(cmbScFrontCourse.SelectedIndex) + 1
            If cmbScBackCourse.SelectedIndex >= 0 Then DWriter.Item("BackCourseN") = CByte(cmbScBackCourse.SelectedIndex) + 1
            If cmbScGreen.SelectedIndex >= 0 Then DWriter.Item("GreenN") = CByte(cmbScGreen.SelectedIndex + 1)

            DWriter.Item("CoPlayer1") = txtCoPlayer1.Text
            DWriter.Item("CoPlayer2") = txtCoPlayer2.Text
            DWriter.Item("CoPlayer3") = txtCoPlayer3.Text
            DWriter.Item("StartHr") = cmbPlayStartHr.Text
            DWriter.Item("StartMin") = cmbPlayStartMin.Text
            DWriter.Item("Wether") = cmbWether.Text
            DWriter.Item("Wind") = cmbWind.Text
            DWriter.Item("Temperature") = cmbTemperature.Text

            DWriter.Item("PlayFee") = txtPlayFee.Text
            DWriter.Item("MealFee") = txtMealFee.Text
            DWriter.Item("OtherFee") = txtOtherFee.Text
            DWriter.Item("PlayOpt1") = txtOtherFeeB.Text
            DWriter.Item("TransPortFee") = txtTotalPlayFee.Text

            DWriter.Item("Memo") = txtScConditionMemo.Text

            DWriter.Item("PlaySelf") = chkPlaySelf.Checked
            ' HalfRound and Instart are stored as "Y"/"N" strings, while PlaySelf stores the
            ' Boolean directly.
            If chkHalfRound.Checked Then DWriter.Item("HalfRound") = "Y" Else DWriter.Item("HalfRound") = "N"
            If chkInStart.Checked Then DWriter.Item("Instart") = "Y" Else DWriter.Item("Instart") = "N"

            DWriter.Item("PlayOpt2") = txtCompeFreeMemo.Text

            If AddMode Then
                ' Unbound meanwhile: Mono's DataGrid fails when its empty view gets a row.
                dgrdPlayInfo.DataSource = Nothing
                DsRalvaNia1.T_PlayInfo.Rows.Add(DWriter)
                dgrdPlayInfo.DataSource = dvPlayInfo
            End If
            ' A new row was just added to the table; an updated row was already there and only
            ' ends its edit.
            DWriter.EndEdit()

            daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")

            '名簿を更新
            If AddMode Then
                ' For a new round, each T_Meibo row with a numeric JGAHdcp copies that value into
                ' OLDHdcp. Other rows keep their OLDHdcp.
                For J = 0 To DsRalvaNia1.T_Meibo.Count - 1
                    If IsNumeric(DsRalvaNia1.T_Meibo.Item(J)("JGAHdcp")) Then
                        DsRalvaNia1.T_Meibo.Item(J)("OLDHdcp") = DsRalvaNia1.T_Meibo.Item(J)("JGAHdcp")
                    End If
                Next
                daMeiboA.Update(DsRalvaNia1, "T_Meibo")
            End If

            Call AddPlayInfoToCourseInfo(DWriter.Item("ID"))
            '条件入力処理（T_PlayNameの条件とT_Scoreのパーごとのスコアのレコードを追加する）
            Call ScSetDvPlayNameFilter()
            ' If this fails, the method returns False after the T_PlayInfo row has already been
            ' written, and for new rounds the T_Meibo rows too.
            If Not ScPlayerDataUpdate(PlayerNameBeforeFlag) Then Return False
            '作成されたばかりのプレイヤー名レコードを取得しプレイ情報の日付をセット
            DRowA = DsRalvaNia1.T_PlayName.Select("PlayInfoID = '" & CInt(DWriter.Item("ID")) & "'", "")

            For J = 0 To DRowA.Length - 1
                If IsDate(DWriter.Item("Date")) Then DRowA(J).Item("Date") = CDate(DWriter.Item("Date"))
            Next
            daPlayNameA.Update(DsRalvaNia1, "T_PlayName")


            Dim CurrentPlayerName As String
            If PlayerNameBeforeFlag Then
                CurrentPlayerName = ScCurrentPlayerName
            Else
                CurrentPlayerName = cmbScPlayerName.Text
            End If
            ' Recalculates the handicap as of today for the chosen name, using GetJGAHdcp when
            ' IniOpt3 is "Y" and Tmp_GetJGAHdcp otherwise. This is skipped in UserDataMode 3 or
            ' when the name is empty.
            If UserDataMode <> 3 Then
                If CurrentPlayerName <> "" Then
                    Dim TD As Date
                    TD = Today
                    DReader = DsRalvaNia1.T_Init.Rows(0)
                    If Not IsDBNull(DReader.Item("IniOpt3")) AndAlso CStr(DReader.Item("IniOpt3")) = "Y" Then
                        Jga = GetJGAHdcp(CurrentPlayerName, "", TD)
                    Else
                        Jga = Tmp_GetJGAHdcp(CurrentPlayerName, "", TD)
                    End If
                End If
            End If

            If UpDateFlag Then
                If AddMode Then
                    strMsg = "[" & dtpScDate.Value & "　" & txtScClubName.Text & "] の入力データが登録保存されました。"
                    MsgBox(strMsg)
                Else
                    strMsg = "[" & dtpScDate.Value & "　" & txtScClubName.Text & "] のデータが上書保存されました。"
                    MsgBox(strMsg)
                End If
            End If

            lblPlayInfoUpdateState.Text = dtpScDate.Value & " のプレイが保存されました。"

            If AddMode Then
                ' When the index actually changes, cmbScSortClub_SelectedIndexChanged runs. It
                ' calls ScPlayInfoUpdate and, while EnCmbEventFlag is set, refilters before this
                ' loop looks for the new ID in dvPlayInfo.
                cmbScSortClub.SelectedIndex = 0 'タブ7のクラブプルダウンを全てのクラブに変更
                For I = 0 To dvPlayInfo.Count - 1
                    If CInt(dvPlayInfo(I).Item("ID")) = CInt(DWriter.Item("ID")) Then
                        dgrdPlayInfo.CurrentRowIndex = I
                        Call dgrdPlayInfoSelect(I)

                        ScAddScSortClubCombo(NewClubName)
                        Exit For
                    End If
                Next
            End If
            lblPlayInfoRndN.Text = dvPlayInfo.Count

            pnlScHead.Select() 'データ入力後に戻りタイミングをFirstFocusに合わせるため矢印キーなどを使うため'

            ' With the flag cleared, later calls skip saving an existing round until something
            ' marks it changed again.
            PlayDataChangedFlag = False

            ScPlayInfoUpdate = True

        Catch ee As Exception
            ' Reports failure with the error description as the title and returns False. Adapter
            ' updates that completed before the exception are not undone.
            MsgBox("入力データが正常に登録されませんでした。", vbOKOnly, Err.Description)
            ScPlayInfoUpdate = False
        End Try
    End Function

    ''' <summary>
    ''' Adds ClubName only when no item matches it. Under Option Compare Text the match ignores
    ''' case, so "Abc" is not added when "ABC" is listed. EnCmbEventFlag is cleared around the add
    ''' so the combo's change handler skips refiltering.
    ''' </summary>
    Private Sub ScAddScSortClubCombo(ByVal ClubName As String)
        Dim ExistFlag As Boolean
        Dim I As Integer

        Try
            ExistFlag = False
            For I = 0 To cmbScSortClub.Items.Count - 1
                If CStr(cmbScSortClub.Items(I)) = ClubName Then
                    ExistFlag = True
                    Exit For
                End If
            Next

            EnCmbEventFlag = False 'EnCmbEventFlagによってcmbScSortClubの変更イベントを無効にする

            If Not ExistFlag Then cmbScSortClub.Items.Add(ClubName)

            EnCmbEventFlag = True

        Catch ee As Exception
            ' The flag is restored on failure as well; otherwise the combo would stop refiltering.
            EnCmbEventFlag = True
            MsgBox("", vbOKOnly, Err.Description)
            Exit Sub
        End Try
    End Sub

End Class
