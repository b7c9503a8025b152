' Sets up and resets the score-entry page: it builds the score, putt, sum, par and yard text box
' arrays, fills the course, green and tee combos from the selected club's row in T_CourseInfo,
' clears the entry fields, and checks that the half and total sums match the hole scores.
' ScPlaceTxtParPt must run before any method that indexes txtSc, txtPt, txtScSum, txtClubPar or
' txtClubYard. ScInitGamen runs a full reset in a fixed order: clear the fields, set
' ScCurrentClubID to -1, refill the combos, then set the course, green and tee names.
' EnCmbEventFlag is set False before combos are changed in code and True afterwards.
Option Compare Text
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region "スコア入力"

    ''' <summary>
    ''' Does nothing while ScCurrentClubID is negative (the -1 that ScInitGamen sets) or when
    ''' Rows.Find, which matches the table's primary key, finds no row. Otherwise it rebuilds the
    ''' front and back course combos, the green combo and the tee combo from that one club row.
    ''' </summary>
    Private Sub ScSetGreenTeeCourseName()
        If ScCurrentClubID < 0 Then Exit Sub
        Dim drClub As DataRow = DsRalvaNia1.T_CourseInfo.Rows.Find(ScCurrentClubID)
        If drClub Is Nothing Then Exit Sub

        Dim ClubCName1 As String
        Dim ClubCName2 As String
        Dim ClubCName3 As String
        Dim GName1 As String
        Dim GName2 As String

        ' CBool is applied to the 27Hall and 2Green columns with no DBNull test, so those two
        ' columns must hold values or the conversion throws.
        EnCmbEventFlag = False
        '---27ホール設定でコース情報再構成---
        If CBool(drClub.Item("27Hall")) Then
            ' DBNull names become "", so each combo always gets exactly three items and the
            ' SelectedIndex values 0 and 1 below stay in range even when names are missing.
            If Not IsDBNull(drClub.Item("CourseNameC1")) Then ClubCName1 = drClub.Item("CourseNameC1") Else ClubCName1 = ""
            If Not IsDBNull(drClub.Item("CourseNameC2")) Then ClubCName2 = drClub.Item("CourseNameC2") Else ClubCName2 = ""
            If Not IsDBNull(drClub.Item("CourseNameC3")) Then ClubCName3 = drClub.Item("CourseNameC3") Else ClubCName3 = ""

            chkInStart.Visible = False
            chkInStart.Checked = False
            cmbScFrontCourse.Visible = True
            cmbScBackCourse.Visible = True

            ' chkBlankCard27 follows the club type: checked for a 27-hole club, unchecked in the
            ' other branch.
            chkBlankCard27.Checked = True
            lbl27HCourse.Visible = True
            lblScFrontCourse.Visible = False
            lblScBackCourse.Visible = False

            EnCmbEventFlag = False
            cmbScFrontCourse.Items.Clear()
            cmbScFrontCourse.Text = ""
            cmbScFrontCourse.Items.Add(ClubCName1)
            cmbScFrontCourse.Items.Add(ClubCName2)
            cmbScFrontCourse.Items.Add(ClubCName3)
            ' Front course defaults to the first name and back course to the second. For example,
            ' names A, B and C give front A and back B.
            cmbScFrontCourse.SelectedIndex = 0
            cmbScBackCourse.Items.Clear()
            cmbScBackCourse.Text = ""
            cmbScBackCourse.Items.Add(ClubCName1)
            cmbScBackCourse.Items.Add(ClubCName2)
            cmbScBackCourse.Items.Add(ClubCName3)
            cmbScBackCourse.SelectedIndex = 1
            EnCmbEventFlag = True
            pnlHallNo1.Visible = True
            pnlHallNo10.Visible = False
            ' The panels starting from hole 1 are shown in place of the hole-10 panels and copy
            ' their Left and Top, so both sit at the same spot on screen.
            pnlHallNo1.Left = pnlHallNo10.Left
            pnlHallNo1.Top = pnlHallNo10.Top
            pnlDtNo1.Visible = True
            pnlDtNo10.Visible = False
            pnlDtNo1.Left = pnlDtNo10.Left
            pnlDtNo1.Top = pnlDtNo10.Top
        Else
            ' For an 18-hole club the in-start box is visible but always starts unchecked, and the
            ' course combos are hidden.
            chkInStart.Visible = True
            chkInStart.Checked = False
            cmbScFrontCourse.Visible = False
            cmbScBackCourse.Visible = False

            chkBlankCard27.Checked = False
            lbl27HCourse.Visible = False
            lblScFrontCourse.Visible = False
            lblScBackCourse.Visible = False

            EnCmbEventFlag = False
            cmbScFrontCourse.Items.Clear()
            cmbScFrontCourse.Text = ""
            ' Each combo gets one fixed item, OUT for the front and IN for the back, and index 0
            ' is selected so neither is left blank.
            cmbScFrontCourse.Items.Add("OUT")
            cmbScFrontCourse.SelectedIndex = 0
            cmbScBackCourse.Items.Clear()
            cmbScBackCourse.Text = ""
            cmbScBackCourse.Items.Add("IN")
            cmbScBackCourse.SelectedIndex = 0
            EnCmbEventFlag = True
            pnlHallNo1.Visible = False
            pnlHallNo10.Visible = True
            pnlDtNo1.Visible = False
            pnlDtNo10.Visible = True
        End If

        '---グリーン名前設定---
        If CBool(drClub.Item("2Green")) Then
            ' When the 2Green flag is set, the green combo gets both green names, with DBNull read
            ' as "", and the first green is selected.
            pnlScGreen.Visible = True
            If Not IsDBNull(drClub.Item("G1Name")) Then GName1 = drClub.Item("G1Name") Else GName1 = ""
            If Not IsDBNull(drClub.Item("G2Name")) Then GName2 = drClub.Item("G2Name") Else GName2 = ""
            EnCmbEventFlag = False
            cmbScGreen.Items.Clear()
            cmbScGreen.Text = ""
            cmbScGreen.Items.Add(GName1)
            cmbScGreen.Items.Add(GName2)
            cmbScGreen.SelectedIndex = 0
            EnCmbEventFlag = True
        Else
            pnlScGreen.Visible = False
        End If

        '---ティー名設定---
        Dim TeeName0 As String
        Dim TeeName1 As String
        Dim TeeName2 As String
        Dim TeeName3 As String
        ' All four tee names are always loaded, whatever the club type, with DBNull read as "".
        If Not IsDBNull(drClub.Item("TeeName0")) Then TeeName0 = drClub.Item("TeeName0") Else TeeName0 = ""
        If Not IsDBNull(drClub.Item("TeeName1")) Then TeeName1 = drClub.Item("TeeName1") Else TeeName1 = ""
        If Not IsDBNull(drClub.Item("TeeName2")) Then TeeName2 = drClub.Item("TeeName2") Else TeeName2 = ""
        If Not IsDBNull(drClub.Item("TeeName3")) Then TeeName3 = drClub.Item("TeeName3") Else TeeName3 = ""
        cmbSc_PlayTee.Items.Clear()
        cmbSc_PlayTee.Text = ""
        cmbSc_PlayTee.Items.Add(TeeName0)
        cmbSc_PlayTee.Items.Add(TeeName1)
        cmbSc_PlayTee.Items.Add(TeeName2)
        cmbSc_PlayTee.Items.Add(TeeName3)
        ' Index 1, the second of the four tees, is the default selection.
        cmbSc_PlayTee.SelectedIndex = 1
        EnCmbEventFlag = True

    End Sub

    'スコア入力---クリア
    Private Sub ScClearInputData()
        ' Only the Text of the combos is cleared; their item lists stay as they are. The flag is
        ' False while the fields are blanked.
        EnCmbEventFlag = False
        txtScClubName.Text = "" 'ゴルフ場名クリア
        txtCoPlayer1.Text = ""
        txtCoPlayer2.Text = ""
        txtCoPlayer3.Text = ""
        cmbScFrontCourse.Text = ""
        cmbScBackCourse.Text = ""
        cmbScGreen.Text = ""
        txtPlayFee.Text = ""
        txtMealFee.Text = ""
        txtOtherFee.Text = ""
        txtOtherFeeB.Text = ""
        txtTotalPlayFee.Text = ""
        txtScConditionMemo.Text = ""
        txtCompeFreeMemo.Text = ""
        txtScMemo.Text = ""
        cmbPlayStartHr.Text = ""
        cmbPlayStartMin.Text = ""
        cmbWether.Text = ""
        cmbWind.Text = ""
        cmbTemperature.Text = ""
        chkInStart.Checked = False
        chkHalfRound.Checked = False
        chkPlaySelf.Checked = False
        EnCmbEventFlag = True

        ' After the header fields are cleared, the score grid and then the par and yard rows are
        ' cleared too.
        ScClearScore() 'スコアのみクリア
        ScClearCourseData() 'コースデータクリア
    End Sub

    ''' <summary>
    ''' The call order matters here. ScSetGreenTeeCourseName does nothing unless ScCurrentClubID has
    ''' been made non-negative after the reset to -1, so its effect depends on what ScSetClubCombo
    ''' leaves in that ID.
    ''' </summary>
    Private Sub ScInitGamen()
        '画面クリア
        ScClearInputData()
        '選択コース番号__リセット
        ScCurrentClubID = -1
        '選択プレーデータID---リセット
        ScSetClubCombo()
        ' The player-name combo is refilled before the names are set. Its SelectedIndex 0 is the
        ' state that txtCoPlayer_Click requires.
        ScSetPlayerNameCombo()
        ScSetGreenTeeCourseName() 'グリーン名、ティー名、その他前半コース後半コースの名前を設定 ゴルフ場コンボの初期値設定でEvent発生しないため
        ScSetPlayInfoCurrentID(-1)
        ScSetDvPlayNameFilter()
        ScUnselectPlayInfoDgrd()
        ' The first score box becomes the current target before SetSoftKbCurValue, the same order
        ' btnScoreInput_Click uses.
        CurScTxt = txtSc(0)
        SetSoftKbCurValue()
    End Sub

    ''' <summary>
    ''' Resets 18 scores to blank on light green, 18 putts, and the 6 sum boxes, which are made
    ''' editable again. It also resets 19 check boxes (0 to 18) and 3 sum boxes for each of the
    ''' ScDetailSuu detail rows.
    ''' </summary>
    Private Sub ScClearScore()
        Try
            For i As Integer = 0 To 17
                txtSc(i).Text = "" 'スコア
                txtSc(i).BackColor = Color.LightGreen
            Next

            For i As Integer = 0 To 17
                txtPt(i).Text = "" 'パット
            Next

            For i As Integer = 0 To 5
                txtScSum(i).Text = "" 'スコア・パットの合計
                txtScSum(i).ReadOnly = False
            Next

            For i As Integer = 0 To ScDetailSuu - 1
                'チェック項目
                For j As Integer = 0 To 18
                    chkDt(i)(j).Checked = False
                Next
                'チェック項目ー合計
                For j As Integer = 0 To 2
                    txtDtSum(i)(j).Text = ""
                Next
            Next

            ' When there are more than three detail rows, check boxes 0 to 17 of the fourth row
            ' are hidden after each clear.
            If ScDetailSuu > 3 Then
                For i As Integer = 0 To 17
                    chkDt(3)(i).Visible = False
                Next
            End If

            txtScMemo.Text = "" '詳細メモ
        Catch ex As Exception
            ' The message box has an empty prompt and shows the error description as its title.
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Clears all 21 par and yard boxes. Indexes 0 to 17 are the holes, and 18 to 20 are the OUT,
    ''' IN and TOTAL sums built by ScPlaceTxtParPt.
    ''' </summary>
    Private Sub ScClearCourseData()
        Try
            For i As Integer = 0 To 20
                txtClubPar(i).Text = ""
                txtClubYard(i).Text = ""
            Next
            txtScPlayCourseRate.Text = ""
            txtPlaySlopeRate.Text = ""
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    Private Sub dgrdPlayInfoSelect(ByVal RowN As Integer)
        If dvPlayInfo.Count <= 0 Then Exit Sub
        ' All rows are unselected first so that only RowN stays highlighted. Nothing happens when
        ' the view is empty.
        ScUnselectPlayInfoDgrd()
        dgrdPlayInfo.CurrentRowIndex = RowN
        dgrdPlayInfo.Select(RowN)
        ' The label shows the row number counted from 1. For example, RowN 0 displays 1.
        lblPlayInfoCurRow.Text = RowN + 1
    End Sub

    ''' <summary>
    ''' Unselects every row from 0 to the view's count minus one.
    ''' </summary>
    Private Sub ScUnselectPlayInfoDgrd()
        For i As Integer = 0 To dvPlayInfo.Count - 1
            dgrdPlayInfo.UnSelect(i)
        Next i
    End Sub

    ''' <summary>
    ''' Returns False and leaves both ByRef strings unchanged when no row has that ClubID. Otherwise
    ''' it copies the ClubName and Furigana columns and returns True.
    ''' </summary>
    Private Function ScGetClubNameANDFuriganaFromClubID(ByRef ClubName As String, ByRef ClubFurigana As String, ByVal ClubID As Integer) As Boolean
        '現在選択されているコース名を取得するプロシジャー 
        '名称の入力ミスでコース選択を間違えないために確認さす
        Dim drClub As DataRow = DsRalvaNia1.T_CourseInfo.Rows.Find(ClubID)
        If drClub Is Nothing Then Return False
        ClubName = drClub.Item("ClubName")
        ClubFurigana = drClub.Item("Furigana")
        Return True
    End Function
#End Region

#Region "メニュー選択イベント"
    ''' <summary>
    ''' Allowed only when the player combo is at index 0. It copies the three names into
    ''' CoPlayerNames, chooses the slot to fill, and switches to the member tab, where the choice is
    ''' applied.
    ''' </summary>
    Private Sub txtCoPlayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoPlayer1.Click, txtCoPlayer2.Click, txtCoPlayer3.Click
        'ゴルフ場変更、同伴者変更操作は、プレーヤーを変更している状態では、エラー
        If cmbScPlayerName.SelectedIndex <> 0 Then MsgBox("ゴルフ場、同伴者などの変更は、プレイヤ名が" & GetCurMbUserName() & "の時のみ有効です。") : Exit Sub
        CoPlayerKensakuFromScorePage = True
        chkMeiboSyousai.Checked = False
        CoPlayerNames(0) = txtCoPlayer1.Text
        CoPlayerNames(1) = txtCoPlayer2.Text
        CoPlayerNames(2) = txtCoPlayer3.Text
        ' Box 1 maps to slot 0 and box 2 to slot 1. Box 3 maps to slot 2 only when slot 1 already
        ' has a name, so no gap is left in the slots.
        If sender Is txtCoPlayer1 Then
            CoPlayerSelIndex = 0
        ElseIf sender Is txtCoPlayer2 Then
            CoPlayerSelIndex = 1
        ElseIf sender Is txtCoPlayer3 Then
            If Trim(CoPlayerNames(1)) = "" Then 'そこの2番目の同伴者が"" ならば、2番目に人を入れるように
                CoPlayerSelIndex = 1
            Else
                CoPlayerSelIndex = 2
            End If
        End If
        If Trim(CoPlayerNames(0)) = "" Then '同伴者がいなければ、インデックスは0で、WHEREで使う「_%%」の文字列は""
            CoPlayerSelIndex = 0
            CoPlayerNames(0) = ""
            CoPlayerNames(1) = ""
            CoPlayerNames(2) = ""
        End If
        CoPlayerSelN = 0
        ' CoPlayerKensakuFromScorePage, CoPlayerNames, CoPlayerSelIndex and CoPlayerSelN are all
        ' set before the tab changes to tpgMeibo.
        tabRalvaNia.SelectedTab = tpgMeibo
    End Sub
    ''' <summary>
    ''' Clears only the three text boxes; CoPlayerNames is not touched here.
    ''' </summary>
    Private Sub btnClearCoPlayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCoPlayer.Click
        txtCoPlayer1.Text = ""
        txtCoPlayer2.Text = ""
        txtCoPlayer3.Text = ""
    End Sub
#End Region

    ''' <summary>
    ''' Lays out the grid in columns 31 pixels apart (width 30 plus a gap of 1). Holes 9 to 17 shift
    ''' right by an extra 40 to leave room for the OUT sum. For example, hole index 9 sits at
    ''' 9*31+40=319, while the OUT sum sits at 9*31=279.
    ''' </summary>
    Private Sub ScPlaceTxtParPt()
        Try
            Dim txtWdth As Integer = 30, txtScSumWdth As Integer = 35
            Dim txtHght As Integer = 20
            Dim txtHalfHspc As Integer = 1, txtHalfVspc As Integer = 5
            Dim txtScSumHalf As Integer = 40

            ' New arrays are created and the three panels are emptied before any box is added to
            ' them.
            txtSc = New TextBoxArrayOnPanel(pnlScPt)
            txtPt = New TextBoxArrayOnPanel(pnlScPt)
            txtScSum = New TextBoxArrayOnPanel(pnlScPt)
            txtClubPar = New TextBoxArrayOnPanel(pnlClubPar)
            txtClubYard = New TextBoxArrayOnPanel(pnlClubYard)
            pnlScPt.Controls.Clear()
            pnlClubPar.Controls.Clear()
            pnlClubYard.Controls.Clear()


            '********************スコア**********************
            Dim i As Integer
            ' Each pass adds one score box, one putt box, one par box and one yard box with the
            ' same Left value, so the four rows line up by hole.
            For i = 0 To 17
                txtSc.AddNewTextBox()
                AddHandler txtSc(i).KeyUp, AddressOf txtSc_KeyUpHandler
                AddHandler txtSc(i).Enter, AddressOf txtScPt_EnterHandler
                AddHandler txtSc(i).MouseUp, AddressOf txtScPt_MouseUpHandler
                txtSc(i).Size = New Size(txtWdth, txtHght)
                ' Indexes 0 to 8 form the front half; the rest get the extra 40-pixel offset.
                If i <= 8 Then
                    txtSc(i).Left = i * (txtHalfHspc + txtWdth)
                Else
                    txtSc(i).Left = i * (txtHalfHspc + txtWdth) + txtScSumHalf
                End If
                txtSc(i).Top = 0
                txtSc(i).TextAlign = HorizontalAlignment.Center
                txtSc(i).MaxLength = 2
                txtSc(i).ImeMode = Windows.Forms.ImeMode.Off
                txtSc(i).BackColor = Color.LightGreen
                ' Score boxes get Tag 0 to 17 and putt boxes get Tag 18 to 35, so the Enter and
                ' MouseUp handlers that both arrays share see a distinct number for each box.
                txtSc(i).Tag = i
                txtSc(i).TabStop = False
                txtSc(i).Font = New Font("ＭＳ ゴシック", 11, FontStyle.Bold)

                '********************パット**********************
                txtPt.AddNewTextBox()
                AddHandler txtPt(i).KeyUp, AddressOf txtPt_KeyUpHandler
                AddHandler txtPt(i).Enter, AddressOf txtScPt_EnterHandler
                AddHandler txtPt(i).MouseUp, AddressOf txtScPt_MouseUpHandler
                txtPt(i).Size = New Size(txtWdth, txtHght)
                If i <= 8 Then
                    txtPt(i).Left = i * (txtHalfHspc + txtWdth)
                Else
                    txtPt(i).Left = i * (txtHalfHspc + txtWdth) + txtScSumHalf
                End If
                txtPt(i).Top = txtHght + txtHalfVspc
                txtPt(i).TextAlign = HorizontalAlignment.Center
                txtPt(i).MaxLength = 1
                txtPt(i).ImeMode = Windows.Forms.ImeMode.Off
                txtPt(i).BackColor = Color.White
                ' The putt row sits at Top 25 (height 20 plus a gap of 5), directly under the
                ' score row.
                txtPt(i).Tag = i + 18
                txtPt(i).TabStop = False
                txtPt(i).Font = New Font("ＭＳ ゴシック", 10, FontStyle.Bold)

                '************PAR         

                txtClubPar.AddNewTextBox()
                txtClubPar(i).Size = New Size(txtWdth, txtHght)
                If i <= 8 Then
                    txtClubPar(i).Left = i * (txtHalfHspc + txtWdth)
                Else
                    txtClubPar(i).Left = i * (txtHalfHspc + txtWdth) + txtScSumHalf
                End If
                txtClubPar(i).Top = 0
                txtClubPar(i).TextAlign = HorizontalAlignment.Center
                txtClubPar(i).MaxLength = 2
                txtClubPar(i).ReadOnly = True
                txtClubPar(i).BackColor = Color.Gainsboro
                txtClubPar(i).TabStop = False
                txtClubPar(i).Font = New Font("ＭＳ ゴシック", 10, FontStyle.Bold)

                '************YARD

                txtClubYard.AddNewTextBox()
                txtClubYard(i).Size = New Size(txtWdth, txtHght)
                If i <= 8 Then
                    txtClubYard(i).Left = i * (txtHalfHspc + txtWdth)
                Else
                    txtClubYard(i).Left = i * (txtHalfHspc + txtWdth) + txtScSumHalf
                End If
                txtClubYard(i).Top = 0
                txtClubYard(i).TextAlign = HorizontalAlignment.Right
                txtClubYard(i).MaxLength = 3
                txtClubYard(i).ReadOnly = True
                txtClubYard(i).BackColor = Color.Gainsboro
                txtClubYard(i).TabStop = False
                txtClubYard(i).Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
            Next

            '***************************************スコアー合計******************************************

            For i = 0 To 5
                txtScSum.AddNewTextBox()
                AddHandler txtScSum(i).KeyUp, AddressOf txtScSum_KeyUpHandler
                AddHandler txtScSum(i).Validating, AddressOf txtScSum_Validating
                txtScSum(i).Size = New Size(txtScSumWdth, txtHght)
                txtScSum(i).MaxLength = 3
                txtScSum(i).TextAlign = HorizontalAlignment.Center
                txtScSum(i).BackColor = Color.White
                txtScSum(i).ImeMode = Windows.Forms.ImeMode.Off
                txtScSum(i).TabStop = False
                txtScSum(i).Font = New Font("ＭＳ ゴシック", 11, FontStyle.Bold)
            Next
            txtScSum(2).Font = New Font("ＭＳ ゴシック", 11, FontStyle.Bold)
            txtScSum(5).Font = New Font("ＭＳ ゴシック", 11, FontStyle.Bold)

            ' The sum columns come out as OUT at 279, IN at 18*31+40=598 and TOTAL at 598+40=638.
            ' Indexes 3 to 5 repeat these columns on the putt row.
            txtScSum(0).Left = (txtHalfHspc + txtWdth) * 9 'Center
            txtScSum(1).Left = (txtHalfHspc + txtWdth) * 18 + txtScSumHalf
            txtScSum(2).Left = txtScSum(1).Left + txtScSumHalf
            txtScSum(3).Left = txtScSum(0).Left
            txtScSum(4).Left = txtScSum(1).Left
            txtScSum(5).Left = txtScSum(2).Left

            txtScSum(0).Top = 0
            txtScSum(1).Top = 0
            txtScSum(2).Top = 0

            txtScSum(3).Top = txtHght + txtHalfVspc
            txtScSum(4).Top = txtScSum(3).Top
            txtScSum(5).Top = txtScSum(3).Top


            '***************************************PAR******************************************

            For i = 18 To 20
                ' Par indexes 18 to 20 are the OUT, IN and TOTAL sums, placed in the same columns
                ' as txtScSum 0 to 2.
                txtClubPar.AddNewTextBox()
                txtClubPar(i).Size = New Size(txtScSumWdth, txtHght)
                txtClubPar(i).TextAlign = HorizontalAlignment.Center
                txtClubPar(i).BackColor = Color.Gainsboro
                txtClubPar(i).ReadOnly = True
                txtClubPar(i).TabStop = False
                txtClubPar(i).Font = New Font("ＭＳ ゴシック", 10, FontStyle.Bold)
            Next
            ' These positions use the same formulas as the score sums, so par totals line up under
            ' them.
            txtClubPar(18).Left = (txtHalfHspc + txtWdth) * 9
            txtClubPar(19).Left = (txtHalfHspc + txtWdth) * 18 + txtScSumHalf
            txtClubPar(20).Left = txtClubPar(19).Left + txtScSumHalf

            txtClubPar(18).Top = 0
            txtClubPar(19).Top = 0
            txtClubPar(20).Top = 0

            '***************************************YARD******************************************

            For i = 18 To 20
                ' Yard indexes 18 to 20 follow the same sum layout as the par row.
                txtClubYard.AddNewTextBox()
                txtClubYard(i).Size = New Size(txtScSumWdth, txtHght)
                txtClubYard(i).TextAlign = HorizontalAlignment.Right
                txtClubYard(i).BackColor = Color.Gainsboro
                txtClubYard(i).ReadOnly = True
                txtClubYard(i).TabStop = False
                txtClubYard(i).Font = New Font("ＭＳ ゴシック", 9, FontStyle.Bold)
            Next
            txtClubYard(18).Left = (txtHalfHspc + txtWdth) * 9
            txtClubYard(19).Left = (txtHalfHspc + txtWdth) * 18 + txtScSumHalf
            txtClubYard(20).Left = txtClubYard(19).Left + txtScSumHalf

            txtClubYard(18).Top = 0
            txtClubYard(19).Top = 0
            txtClubYard(20).Top = 0
            ' The soft keyboard is built only after every text box exists.
            MakeSoftKB()
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Checks the setup before entry starts. All 18 par boxes must be numeric, competition mode
    ''' needs at least one member in dvMeibo, and outside competition a filled TOTAL means a round
    ''' is already shown, so the user must confirm editing it.
    ''' </summary>
    Private Sub btnScoreInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScoreInput.Click

        '------------------------
        'PARデータに異常があるか否かを確認する。計算に必要なため

        For i As Integer = 0 To 17
            ' Any blank or non-numeric par value among holes 0 to 17 stops entry.
            If Not IsNumeric(txtClubPar(i).Text) Then
                MsgBox("コースの PAR データが欠落しています。コースデータを修正して下さい。")
                Exit Sub
            End If
        Next

        '------------------------

        If UserDataMode = UserDataModeEnum.UserDataModeCompe And dvMeibo.Count = 0 Then
            ' In competition mode, entry is blocked while the member view is empty.
            MsgBox("コンペのメンバー名を「メンバ登録」で登録してください。")
            Exit Sub
        End If

        If UserDataMode <> UserDataModeEnum.UserDataModeCompe AndAlso txtScSum(2).Text <> "" Then
            If MsgBox("新規スコア入力は、「" + CourseInputBtnName + "」ボタンを押して、ゴルフ場名を再選択して下さい。" + vbCrLf + "現在表示されているラウンドの、入力済みスコアを変更しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                ' Answering No hides the soft keyboard if it is visible and leaves the scores
                ' unchanged.
                If pnlScSoftKB.Visible Then SetScSoftKB_Visible(False)
                Exit Sub
            End If
        End If

        '新規に入力する場合は最初のスコア入力欄にカーソルセット
        txtSc(0).Select()
        ' Focus and CurScTxt both point to the first score box before the keyboard is shown and
        ' its value is set.
        CurScTxt = txtSc(0)
        SetScSoftKB_Visible(True)

        SetSoftKbCurValue()
    End Sub

    ''' <summary>
    ''' Returns False after the first problem it finds: a non-numeric sum is cleared, or a
    ''' mismatched sum is replaced with the computed value. The caller may need to call again to
    ''' check the later sums. Any exception also returns False, with no message.
    ''' </summary>
    Private Function ScCheckScrTotal() As Boolean 'スコアの計算をしてスコアーにセットする。
        Try

            'Scoreの内容をチェックして、集計にエラーがないかチェック
            '集計値に値が入っている場合は、数値以外でないかチェック
            'スコアーは、計算値？入力値チェック
            If txtScSum(0).Text <> "" Then If Not IsNumeric(txtScSum(0).Text) Then MsgBox("OUTの合計値が異常です。") : txtScSum(0).Text = "" : Return False
            ' Each of the three sums is checked only when it is non-empty. A bad value is blanked
            ' and the message names which sum it was.
            If txtScSum(1).Text <> "" Then If Not IsNumeric(txtScSum(1).Text) Then MsgBox("INの合計値が異常です。") : txtScSum(1).Text = "" : Return False
            If txtScSum(2).Text <> "" Then If Not IsNumeric(txtScSum(2).Text) Then MsgBox("TOTALの値が異常です。") : txtScSum(2).Text = "" : Return False

            '計算値と、入力値の比較
            '（OUT)
            If HalfDataCmplt(txtSc, 0) Then
                ' Runs only when HalfDataCmplt reports the half starting at index 0 as complete.
                ' For example, nine 4s give 36; a typed OUT of 35 is then replaced by 36.
                Dim ScSum As Integer = 0
                For i As Byte = 0 To 8
                    ScSum = ScSum + CInt(txtSc(i).Text)
                Next
                If txtScSum(0).Text <> "" Then
                    If CInt(txtScSum(0).Text) <> ScSum Then
                        MsgBox("OUTの入力値が計算値と違うため、計算値に変更します。")
                        ' The OUT box is overwritten with the computed value and False is returned
                        ' before the IN half is checked.
                        txtScSum(0).Text = ScSum : Return False
                    End If
                End If
            End If
            '（IN)
            If HalfDataCmplt(txtSc, 9) Then
                ' The same check for indexes 9 to 17 against the IN box.
                Dim ScSum As Integer = 0
                For i As Byte = 9 To 17
                    ScSum = ScSum + CInt(txtSc(i).Text)
                Next
                If txtScSum(1).Text <> "" Then
                    If CInt(txtScSum(1).Text) <> ScSum Then
                        MsgBox("INの合計値が計算値と違うため、計算値に変更します。")
                        txtScSum(1).Text = ScSum : Return False
                    End If
                End If
            End If
            '（TOTAL)
            If txtScSum(0).Text <> "" And txtScSum(1).Text <> "" And txtScSum(2).Text <> "" Then
                ' Runs only when all three sums are filled. For example, OUT 36 and IN 40 with
                ' TOTAL 75 sets TOTAL to 76 and returns False.
                If CInt(txtScSum(2).Text) <> CInt(txtScSum(0).Text) + CInt(txtScSum(1).Text) Then
                    MsgBox("TOTALの値が計算値と違うため、計算値にし変更ます。")
                    txtScSum(2).Text = CInt(txtScSum(0).Text) + CInt(txtScSum(1).Text) : Return False
                End If
            End If
            Return True
        Catch ex As Exception
            ' CInt failures, such as text that IsNumeric accepts but that is out of Integer range,
            ' end here as False.
            Return False
        End Try
    End Function

End Class
