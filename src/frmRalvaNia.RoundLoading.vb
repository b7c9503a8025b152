' Copies one stored round from T_PlayInfo into the score page controls and handles the actions
' around that page: totalling fees, deleting scores or whole rounds, switching the shown player,
' leaving the tab, cancelling input and picking courses or greens. ScReadPlayInfo fills the
' controls field by field, then runs the player filter, tee, course data, score, per-player column
' and compe parameter routines in that order. The delete handlers mark rows deleted, push them
' through the data adapters, call ScCleanGarbageFromPlayTables and reload what remains.
' EnCmbEventFlag is shared state: code clears it while it sets combo indexes so the
' SelectedIndexChanged handlers skip their recalculation, then sets it again. ScCurrentPlayerName
' and PlayDataChangedFlag record whose scores are shown and whether a save is pending.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form
#Region "プレープランデータをフォームにコピー"
    ''' <summary>
    ''' Takes a T_PlayInfo primary key. If no row has that key, Find returns Nothing and the first
    ''' Item access throws after the controls were cleared, so the Catch shows the error with the
    ''' page left blank.
    ''' </summary>
    Private Sub ScReadPlayInfo(ByVal PlayInfoIDToRead As Integer)
        Dim ScorePlayerName As String
        Dim ClubName As String
        Dim CurPosSC As System.Data.DataRow
        Dim CurPosCI As System.Data.DataRow

        ClubName = ""
        ScorePlayerName = ""

        Try
            ' An empty play-info view means there is no round to show, so nothing is cleared or
            ' loaded.
            If dvPlayInfo.Count = 0 Then Exit Sub

            CurPosSC = DsRalvaNia1.T_PlayInfo.Rows.Find(PlayInfoIDToRead)

            'ビジュアル上のコントロールを初期状態にセット
            ScClearInputData()

            ' A null ClubID leaves ScCurrentClubID holding the club of the round loaded before,
            ' and that club is used for the name lookup and course info below.
            If Not IsDBNull(CurPosSC.Item("ClubID")) Then
                ScCurrentClubID = CurPosSC.Item("ClubID")
            End If

            ' Only ClubName is used here. A False result stops the load after the message, with
            ' the date, players and scores still cleared.
            If ScGetClubNameANDFuriganaFromClubID(ClubName, ScorePlayerName, ScCurrentClubID) Then
                txtScClubName.Text = ClubName
            Else
                MsgBox("ゴルフ場のデータが無いため読み出せません。")
                Exit Sub
            End If

            ' IsDate rejects both DBNull and values that are not dates, so the date picker keeps
            ' its cleared value in either case.
            If IsDate(CurPosSC.Item("Date")) Then
                dtpScDate.Value = CurPosSC.Item("Date")
            End If

            If Not IsDBNull(CurPosSC.Item("CoPlayer1")) Then
                txtCoPlayer1.Text = CurPosSC.Item("CoPlayer1")
            End If

            If Not IsDBNull(CurPosSC.Item("CoPlayer2")) Then
                txtCoPlayer2.Text = CurPosSC.Item("CoPlayer2")
            End If

            If Not IsDBNull(CurPosSC.Item("CoPlayer3")) Then
                txtCoPlayer3.Text = CurPosSC.Item("CoPlayer3")
            End If

            If Not IsDBNull(CurPosSC.Item("StartHr")) Then
                cmbPlayStartHr.Text = CurPosSC.Item("StartHr")
            End If

            If Not IsDBNull(CurPosSC.Item("StartMin")) Then
                cmbPlayStartMin.Text = CurPosSC.Item("StartMin")
            End If

            If Not IsDBNull(CurPosSC.Item("Wether")) Then
                cmbWether.Text = CurPosSC.Item("Wether")
            End If

            If Not IsDBNull(CurPosSC.Item("Wind")) Then
                cmbWind.Text = CurPosSC.Item("Wind")
            End If

            If Not IsDBNull(CurPosSC.Item("Temperature")) Then
                cmbTemperature.Text = CurPosSC.Item("Temperature")
            End If

            If Not IsDBNull(CurPosSC.Item("PlayFee")) Then
                txtPlayFee.Text = CurPosSC.Item("PlayFee")
            End If

            If Not IsDBNull(CurPosSC.Item("MealFee")) Then
                txtMealFee.Text = CurPosSC.Item("MealFee")
            End If

            If Not IsDBNull(CurPosSC.Item("OtherFee")) Then
                txtOtherFee.Text = CurPosSC.Item("OtherFee")
            End If

            ' These column names differ from their controls: PlayOpt1 fills the second other-fee
            ' box, PlayOpt2 the compe free memo and TransPortFee the total-fee box.
            If Not IsDBNull(CurPosSC.Item("PlayOpt1")) Then
                txtOtherFeeB.Text = CurPosSC.Item("PlayOpt1")
            End If

            If Not IsDBNull(CurPosSC.Item("PlayOpt2")) Then
                txtCompeFreeMemo.Text = CurPosSC.Item("PlayOpt2")
            End If

            If Not IsDBNull(CurPosSC.Item("TransPortFee")) Then
                txtTotalPlayFee.Text = CurPosSC.Item("TransPortFee")
            End If

            If Not IsDBNull(CurPosSC.Item("Memo")) Then
                txtScConditionMemo.Text = CurPosSC.Item("Memo")
            End If

            ' With Option Strict Off the stored value is converted to Boolean implicitly, so a
            ' value that cannot convert throws and ends the load in the Catch.
            If Not IsDBNull(CurPosSC.Item("PlaySelf")) Then
                chkPlaySelf.Checked = CurPosSC.Item("PlaySelf")
            End If

            ' Option Compare Text makes this comparison ignore case, so a stored "y" also checks
            ' the box. Null or any other value unchecks it.
            If Not IsDBNull(CurPosSC.Item("HalfRound")) AndAlso CStr(CurPosSC.Item("HalfRound")) = "Y" Then
                chkHalfRound.Checked = True
            Else
                chkHalfRound.Checked = False
            End If

            ' A loaded round's date is locked, and btnScChangePlayDate is shown as the way to
            ' change it.
            dtpScDate.Enabled = False
            ChangeClubNameColor(False)
            btnScChangePlayDate.Visible = True

            ScSetGreenTeeCourseName()

            ' T_CourseInfo is keyed by club ID. Without a matching row the course combos, the
            ' in-start box and the green combo are all left as ScClearInputData set them.
            CurPosCI = DsRalvaNia1.T_CourseInfo.Rows.Find(ScCurrentClubID)
            If Not CurPosCI Is Nothing Then
                ' For a 27-hole club the stored course numbers are 1-based, so FrontCourseN 2
                ' selects index 1. The flag is cleared so the two course handlers do not run
                ' ScSetCourseData for each index set; it runs once further down.
                If CurPosCI.Item("27Hall") Then
                    EnCmbEventFlag = False
                    If Not IsDBNull(CurPosSC.Item("FrontCourseN")) Then
                        cmbScFrontCourse.SelectedIndex = CInt(CurPosSC.Item("FrontCourseN")) - 1
                    End If
                    If Not IsDBNull(CurPosSC.Item("BackCourseN")) Then
                        cmbScBackCourse.SelectedIndex = CInt(CurPosSC.Item("BackCourseN")) - 1
                    End If
                    chkInStart.Visible = False

                    EnCmbEventFlag = True

                    cmbScFrontCourse.Visible = True
                    cmbScBackCourse.Visible = True
                    lbl27HCourse.Visible = True

                    lblScFrontCourse.Visible = False
                    lblScBackCourse.Visible = False
                Else
                    chkInStart.Visible = True
                    cmbScFrontCourse.Visible = False
                    cmbScBackCourse.Visible = False
                    lbl27HCourse.Visible = False

                    lblScFrontCourse.Visible = False
                    lblScBackCourse.Visible = False

                    ' A null or empty Instart shows unchecked on a light gray background, marking
                    ' that no value was stored. Any other value shows white and is checked only
                    ' for "Y".
                    If IsDBNull(CurPosSC.Item("Instart")) Then
                        chkInStart.BackColor = Color.LightGray
                        chkInStart.Checked = False
                    Else
                        If CStr(CurPosSC.Item("Instart")) = "" Then
                            chkInStart.Checked = False
                            chkInStart.BackColor = Color.LightGray
                        Else
                            chkInStart.BackColor = Color.White
                            If CStr(CurPosSC.Item("Instart")) = "Y" Then
                                chkInStart.Checked = True
                            Else
                                chkInStart.Checked = False
                            End If
                        End If

                    End If
                End If
                ' GreenN is also 1-based, and the green handler is muted while it is set.
                If CurPosCI.Item("2Green") Then
                    EnCmbEventFlag = False
                    If Not IsDBNull(CurPosSC.Item("GreenN")) Then
                        cmbScGreen.SelectedIndex = CInt(CurPosSC.Item("GreenN")) - 1
                    End If

                    EnCmbEventFlag = True
                End If
            End If

            ' The current round ID is set before the player filter and the T_PlayName lookup
            ' below.
            ScSetPlayInfoCurrentID(PlayInfoIDToRead)

            ScSetDvPlayNameFilter()

            ' When the page was opened from the member list or from statistics, the player combo
            ' is not rebuilt and keeps its current text.
            If Not ScorePageFromMeibo And Not ScorePageFromStatics Then
                ScSetPlayerNameCombo()
            End If

            Dim CurPosST() As System.Data.DataRow
            ' Single quotes in the name are doubled for the filter expression, so O'Hara becomes
            ' 'O''Hara'. Only the first match is used.
            CurPosST = DsRalvaNia1.T_PlayName.Select("(PlayInfoID = '" & PlayInfoIDToRead & "') And (Name = '" & cmbScPlayerName.Text.Replace("'", "''") & "') ", "")
            If CurPosST.Length > 0 Then
                EnCmbEventFlag = False

                If Not IsDBNull(CurPosST(0).Item("TeeN")) Then
                    ' Unlike the course and green numbers, TeeN is used directly as a 0-based
                    ' index.
                    cmbSc_PlayTee.SelectedIndex = CurPosST(0).Item("TeeN")
                End If
                EnCmbEventFlag = True
            End If

            ' Course data is set before the scores are read and again per player change in
            ' ChangePlayerNameData, always with -1.
            ScSetCourseData(-1)
            ScReadPlayScore()

            Dim i As Integer
            Dim PlayNameID As Integer
            ' Each player row in the filtered view gets its extra columns filled by
            ' ScSetDataToPlayNameExtColumn, keyed by that row's ID.
            For i = 0 To dvPlayName.Count - 1
                PlayNameID = dvPlayName.Item(i)("ID")
                ScSetDataToPlayNameExtColumn(PlayNameID)
            Next

            'コンペ用パラメータの読み取り
            ScReadCompeParam()

        Catch ex As Exception
            ' The prompt is empty and the error text goes into the title bar.
            MsgBox("", , Err.Description)
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Recomputes the total only after the user confirms. Boxes that are blank or not numeric add
    ''' nothing, so 8000, 2000, blank and "abc" give 10000. A value outside Integer range makes CInt
    ''' throw, and this handler has no Try.
    ''' </summary>
    Private Sub txtTotalPlayFee_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTotalPlayFee.MouseUp
        Dim TotalFee As Integer
        TotalFee = 0

        If MsgBox("合計金額を計算しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        If IsNumeric(txtPlayFee.Text) Then
            TotalFee = TotalFee + CInt(txtPlayFee.Text)
        End If

        If IsNumeric(txtMealFee.Text) Then
            TotalFee = TotalFee + CInt(txtMealFee.Text)
        End If
        If IsNumeric(txtOtherFee.Text) Then
            TotalFee = TotalFee + CInt(txtOtherFee.Text)
        End If
        If IsNumeric(txtOtherFeeB.Text) Then
            TotalFee = TotalFee + CInt(txtOtherFeeB.Text)
        End If
        ' The sum overwrites whatever TransPortFee value ScReadPlayInfo put in this box.
        txtTotalPlayFee.Text = TotalFee
    End Sub
#End Region
#Region "スコアクリア"
    ''' <summary>
    ''' Has two paths. In UserDataMode 3 with Shift held, every player's row for the current round
    ''' except [COMPE] is deleted. Otherwise only the player in the selected grid row is deleted.
    ''' </summary>
    Private Sub btnScDeleteScore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnScDeleteScore.Click
        Dim CurDgrdRowNumber As Integer
        Dim CurPosST() As System.Data.DataRow
        Dim TargetPlayerName As String
        TargetPlayerName = ""
        Dim i As Integer
        Try
            Me.Cursor = Cursors.WaitCursor
            ' ModifierKeys must equal Shift alone, so Shift with Ctrl also held takes the
            ' single-row path.
            If UserDataMode = 3 And System.Windows.Forms.Control.ModifierKeys = Keys.Shift Then
                ' Exit Sub inside the Try still runs the Finally, so the cursor is reset.
                If MsgBox("全員のスコアを削除します。" & Chr(13) & Chr(10) & "   よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub

                CurPosST = DsRalvaNia1.T_PlayName.Select("PlayInfoID = '" & PlayInfoCurrentID & "'")

                For i = 0 To CurPosST.Length - 1
                    ' The [COMPE] row is kept, so the compe settings stay with the round.
                    If CStr(CurPosST(i).Item("Name")) <> "[COMPE]" Then
                        CurPosST((i)).BeginEdit()
                        CurPosST(i).Delete()
                        CurPosST(i).EndEdit()
                    End If
                Next

                ' Delete only marks the rows. This Update sends the deletions to the database.
                daPlayNameA.Update(DsRalvaNia1, "T_PlayName")

                ScCleanGarbageFromPlayTables()

                ' The grid is refreshed in the style of the current mode: private play or compe
                ' handicap.
                If Not chkScSetCompe.Checked Then
                    ScSetPrivateDatagridStyle()
                Else
                    ScSetCompeHdcp(False)
                End If

            Else
                ' The grid shows dvPlayName in private mode and dvPeriaScore in compe mode, so the
                ' row number is read against whichever view applies.
                CurDgrdRowNumber = dgrdPlayName.CurrentCell.RowNumber
                If Not chkScSetCompe.Checked AndAlso dvPlayName.Count = 0 Then Exit Sub
                If chkScSetCompe.Checked AndAlso dvPeriaScore.Count = 0 Then Exit Sub

                If dgrdPlayName.IsSelected(CurDgrdRowNumber) Then
                    If Not chkScSetCompe.Checked Then
                        TargetPlayerName = dvPlayName.Item(CurDgrdRowNumber).Item("Name")
                    Else
                        ' In compe mode the player name is held in the column named by
                        ' ScPeriaClmName(1).
                        TargetPlayerName = dvPeriaScore.Item(CurDgrdRowNumber).Item(ScPeriaClmName(1))
                    End If
                    If TargetPlayerName = "[COMPE]" Then Exit Sub

                    If MsgBox(TargetPlayerName & "　のスコアを削除します。" & Chr(13) & Chr(10) & "   よろしいですか", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
                    ' The name is escaped as in ScReadPlayInfo. Only the first matching row is
                    ' deleted.
                    CurPosST = DsRalvaNia1.T_PlayName.Select("(PlayInfoID = '" & PlayInfoCurrentID & "') And (Name = '" & TargetPlayerName.Replace("'", "''") & "') ", "")

                    If CurPosST.Length > 0 Then
                        CurPosST(0).BeginEdit()
                        CurPosST(0).Delete()
                        CurPosST(0).EndEdit()
                    End If
                    daPlayNameA.Update(DsRalvaNia1, "T_Playname")

                    ' Scores are read again before the table cleanup so the views no longer show
                    ' the deleted player.
                    ScReadPlayScore()

                    ScCleanGarbageFromPlayTables()

                    ' The first remaining player becomes current. Setting SelectedItem can raise
                    ' SelectedIndexChanged, and the next line calls ChangePlayerNameData again,
                    ' which returns at once when that name is already current.
                    If dvPlayName.Count > 0 Then
                        If Not chkScSetCompe.Checked Then
                            TargetPlayerName = dvPlayName.Item(0).Item("Name")
                        Else
                            TargetPlayerName = dvPeriaScore.Item(0).Item(ScPeriaClmName(1))
                        End If
                        If TargetPlayerName <> "" Then
                            cmbScPlayerName.SelectedItem = TargetPlayerName
                            ChangePlayerNameData()
                        End If
                    Else
                        cmbScPlayerName.SelectedIndex = 0
                    End If
                    If Not chkScSetCompe.Checked Then
                        ScSetPrivateDatagridStyle()
                    Else
                        ScSetCompeHdcp(False)
                    End If
                Else
                    MsgBox("削除する行を選択してください")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox("", , Err.Description)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
#Region "プレープランデータの削除"
    ''' <summary>
    ''' Any selected row allows the delete. The round deleted is the one holding the current cell.
    ''' </summary>
    Private Sub btnPlayInfoDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPlayInfoDelete.Click
        Dim PlayInfoName As String
        Dim PathString As String
        Dim FileName As String
        Dim Phase As String
        Dim selectedFileFlag As Boolean = False
        Dim Position As Integer
        Dim PlayInfoID As Integer
        Dim DeleteTargetDate As String
        Dim CurRowNumber As Integer
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim i As Integer
            For i = 0 To dvPlayInfo.Count - 1
                If dgrdPlayInfo.IsSelected(i) Then
                    selectedFileFlag = True
                End If
            Next

            If selectedFileFlag Then
                CurRowNumber = dgrdPlayInfo.CurrentCell.RowNumber

                PlayInfoID = dvPlayInfo.Item(CurRowNumber).Item("ID")

                PlayInfoName = dvPlayInfo.Item(CurRowNumber).Item("ClubName")
                ' The quoted slashes fix the separator, so the date reads in yyyy/MM/dd form
                ' whatever the culture.
                DeleteTargetDate = CDate(dvPlayInfo(CurRowNumber)("Date")).ToString("yyyy'/'MM'/'dd")

                If MsgBox(DeleteTargetDate & "、" & PlayInfoName & " のスコアカードを削除します。" & Chr(13) & Chr(10) & "   よろしいですか", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
                dvPlayInfo.Item(CurRowNumber).Delete()
                ' Mono's DataGrid keeps the deleted bottom row as its current row: bound again, it has none.
                dgrdPlayInfo.DataSource = Nothing
                dgrdPlayInfo.DataSource = dvPlayInfo
                ' The deletion is saved only after the grid is rebound.
                daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")

                ' Delete the photos

                PathString = RalvaNiaStartUpPath & "\Photo\"
                ' Photo files of a round start with "PH", the ID padded to five digits and an
                ' underscore. ID 42 matches PH00042_1.jpg but not PH000421_1.jpg, and with Option
                ' Compare Text also ph00042_1.jpg.
                Phase = "PH" & PlayInfoID.ToString("00000")
                ' Dir with no arguments continues the search begun here and returns an empty
                ' string when no files remain.
                FileName = Dir(PathString, FileAttribute.Normal)
                While FileName <> ""
                    Position = FileName.IndexOf("_")
                    ' Names with no underscore or starting with one are skipped.
                    If Position > 0 Then
                        If Phase = FileName.Substring(0, Position) Then
                            File.Delete(PathString & FileName)
                        End If
                    End If
                    FileName = Dir()
                End While

                ' Dependent tables are cleaned and the play info saved before the screen is reset.
                ScCleanGarbageFromPlayTables()
                ScPlayInfoUpdate(False)

                ScInitGamen()

                lblPlayInfoRndN.Text = dvPlayInfo.Count

                ' After the delete the first remaining round is selected and loaded. With none
                ' left the screen stays reset and the row label shows 0.
                If dvPlayInfo.Count > 0 Then
                    dgrdPlayInfoSelect(0)
                    PlayInfoID = dvPlayInfo.Item(0).Item("ID")
                    ScReadPlayInfo(PlayInfoID)
                Else
                    ScInitGamen()
                    lblPlayInfoCurRow.Text = "0"
                End If
            Else
                MsgBox("削除する行を選択してください")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("", , Err.Description)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
#Region "DgrdPlayInfoクリック"
    ''' <summary>
    ''' Only clicks on a cell select a player. The [COMPE] row and the course par row cannot be
    ''' selected.
    ''' </summary>
    Private Sub dgrdPlayName_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgrdPlayName.MouseUp
        Dim ht As DataGrid.HitTestInfo
        Dim dg As DataGrid
        Dim CurrentPlayerName As String
        Dim HitRow As Integer
        CurrentPlayerName = ""

        'データグリッドに表示されているレコード数が０行ならreturn
        If dvPlayName.Count < 1 Then
            Exit Sub
        End If

        dg = sender
        '座標位置からHitTestInfoオブジェクトを作成
        ht = dg.HitTest(e.X, e.Y)

        If ht.Type = System.Windows.Forms.DataGrid.HitTestType.Cell Then
            HitRow = ht.Row
            dgrdPlayName.Select(HitRow)
            If Not chkScSetCompe.Checked Then
                CurrentPlayerName = dvPlayName.Item(HitRow).Item("Name")
            Else
                CurrentPlayerName = dvPeriaScore.Item(HitRow).Item(ScPeriaClmName(1))
            End If
            If CurrentPlayerName = "[COMPE]" Or CurrentPlayerName = "コース PAR" Then Exit Sub

            If CurrentPlayerName <> "" Then
                ' The combo handler is muted, so ChangePlayerNameData runs once from here and
                ' PlayDataChangedFlag is not set as the handler would set it.
                EnCmbEventFlag = False
                cmbScPlayerName.SelectedItem = CurrentPlayerName
                EnCmbEventFlag = True
            End If
            ' If the name is not among the combo items, SelectedItem does not change the text, the
            ' comparison fails and the registration message is shown.
            If CurrentPlayerName <> "" And cmbScPlayerName.Text = CurrentPlayerName Then
                If Not ScorePageFromMeibo And Not ScorePageFromCourse And Not ScorePageFromStatics Then
                    lblScWarning.Text = CurrentPlayerName & " のスコアを入力または変更できます。"
                End If
                ChangePlayerNameData()
            Else
                MsgBox("選択できません。「メンバ登録」画面で正しく登録されているかチェックして下さい。")
            End If

            ' Focus is moved to the label after handling.
            lblScPlayerName.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Warns in UserDataMode 3 when NewMemberSetFlag equals the current round ID, meaning the new
    ''' round's members still need setting.
    ''' </summary>
    Private Sub cmbScPlayerName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbScPlayerName.Click
        If UserDataMode = 3 AndAlso NewMemberSetFlag = PlayInfoCurrentID Then
            MsgBox("「メンバ登録」画面で、新規ラウンドのメンバの設定をして下さい。")
        End If
    End Sub

    Private Sub cmbScPlayerName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbScPlayerName.SelectedIndexChanged
        ' Cleared while code sets the combo, so the load paths do not switch the player twice.
        If EnCmbEventFlag = False Then Exit Sub
        If txtScClubName.Text = "" Then
            MsgBox("「" & CourseInputBtnName & "」を押して、ゴルフ場名を入力して下さい。")
            lblScWarning.Text = "新規入力ができます。"
            Exit Sub
        End If

        ' A blank entry puts back the name that was current.
        If cmbScPlayerName.Text = "" Then
            MsgBox("空白のプレイヤ名が選択されています。")
            cmbScPlayerName.Text = ScCurrentPlayerName
            Exit Sub
        End If
        If Not ScorePageFromMeibo And Not ScorePageFromCourse And Not ScorePageFromStatics Then
            lblScWarning.Text = cmbScPlayerName.Text & " のスコアを入力または変更できます。"
        End If
        ChangePlayerNameData()
        ' Set after ChangePlayerNameData clears it, so leaving the tab saves the play info for the
        ' newly chosen player.
        PlayDataChangedFlag = True
        lblScPlayerName.Focus()

    End Sub
    ''' <summary>
    ''' Returns at once when the chosen name is already shown. Otherwise ScPlayInfoUpdate(True) runs
    ''' before ScCurrentPlayerName changes, then course data and scores are loaded for the new name.
    ''' </summary>
    Private Sub ChangePlayerNameData()
        If cmbScPlayerName.Text = ScCurrentPlayerName Then Exit Sub

        ScPlayInfoUpdate(True)
        PlayDataChangedFlag = False
        ScCurrentPlayerName = cmbScPlayerName.Text

        ScSetCourseData(-1)

        ScReadPlayScore()

        ScSetCourseData(-1)
        ' InhPlayDataChangedFlag is True only while the first score box is being selected.
        InhPlayDataChangedFlag = True
        txtSc(0).Select()
        InhPlayDataChangedFlag = False
        CurScTxt = txtSc(0)
        SetSoftKbCurValue()
        ScPlayInfoPnlEnable()

    End Sub
    ''' <summary>
    ''' Enables or disables the round-info panels and course combos together.
    ''' </summary>
    Private Sub ScSetPnlEnable(ByVal En As Boolean)
        pnlScClubName.Enabled = En
        btnClearCoPlayer.Enabled = En
        pnlScGreen.Enabled = En
        pnlScPlayDate.Enabled = En
        pnlScCondition.Enabled = En
        cmbScFrontCourse.Enabled = En
        cmbScBackCourse.Enabled = En
    End Sub
    ''' <summary>
    ''' Outside the member-list, course and statistics entries, round info can be edited only when
    ''' the chosen player is a MainUser in T_Meibo. A name not found there disables it. In
    ''' UserDataMode 3 even a main user gets no score input or soft keyboard.
    ''' </summary>
    Private Sub ScPlayInfoPnlEnable()
        Dim MainUserR() As DataRow
        pnlScData.Enabled = True
        btnScoreInput.Visible = True
        lblScCompeWarning.Text = ""
        pnlScSoftKB.Enabled = True
        If Not ScorePageFromMeibo And Not ScorePageFromCourse And Not ScorePageFromStatics Then
            MainUserR = DsRalvaNia1.T_Meibo.Select("(Name = '" & cmbScPlayerName.Text.Replace("'", "''") & "')", "")
            If MainUserR.Length > 0 AndAlso MainUserR(0)("MainUser") Then
                ScSetPnlEnable(True)
                If UserDataMode = 3 Then
                    pnlScData.Enabled = False
                    btnScoreInput.Visible = False
                    pnlScSoftKB.Enabled = False
                End If
            Else
                ScSetPnlEnable(False)
            End If
        Else
            ScSetPnlEnable(True)
        End If

        ' In UserDataMode 3 the compe memo takes the exact bounds of pnlSelfHalf and replaces it
        ' on screen.
        If UserDataMode = 3 Then
            txtCompeFreeMemo.Top = pnlSelfHalf.Top
            txtCompeFreeMemo.Left = pnlSelfHalf.Left
            txtCompeFreeMemo.Width = pnlSelfHalf.Width
            txtCompeFreeMemo.Height = pnlSelfHalf.Height
            pnlSelfHalf.Visible = False
            txtCompeFreeMemo.Visible = True
        Else
            pnlSelfHalf.Visible = True
            txtCompeFreeMemo.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Leaving the score tab saves pending play-info changes, records the grid row and
    ''' condition-panel visibility, and stores the club-year setting in IniOpt18 of the first T_Init
    ''' row. That table must hold at least one row.
    ''' </summary>
    Private Sub tpgScore_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpgScore.Validating
        pnlBlankCard.Visible = False

        pnlSwingMemo.Visible = False
        pnlPageMove.Visible = True

        ' Entries from the member list, course or statistics skip the saving and recording
        ' entirely.
        If ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics Then
        Else
            ' During a co-player search started from this page, the pending save is held back.
            If Not CoPlayerKensakuFromScorePage Then
                If PlayDataChangedFlag Then
                    ScPlayInfoUpdate(False)
                    PlayDataChangedFlag = False
                End If
            End If

            ScCurDgrdPlayN = dgrdPlayInfo.CurrentCell.RowNumber
            ScCurConditionVisible = pnlScCondition.Visible

            Dim CurPosIt As DataRow
            CurPosIt = DsRalvaNia1.T_Init.Rows(0)
            CurPosIt("IniOpt18") = CStr(nudShowClubYear.Value)
            daInitA.Update(DsRalvaNia1, "T_Init")

        End If
    End Sub
#End Region
#Region "入力取り消し"
    ''' <summary>
    ''' Saved data is left untouched. The screen is reset and the first round, if any, is loaded
    ''' again.
    ''' </summary>
    Private Sub btnPlayInfoInputCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPlayInfoInputCancel.Click
        Dim PlayInfoID As Integer
        Dim Ret As MsgBoxResult
        Ret = MsgBox("入力中のデータを破棄してもよろしいですか。（既に保存済みのデータは削除されません。）", MsgBoxStyle.YesNo)
        If Ret = MsgBoxResult.Yes Then
            'ビジュアル上のコントロールを初期状態にセット
            ScInitGamen()
            If dvPlayInfo.Count > 0 Then
                dgrdPlayInfoSelect(0)
                PlayInfoID = dvPlayInfo.Item(0).Item("ID")
                ScReadPlayInfo(PlayInfoID)
            Else
                lblPlayInfoCurRow.Text = "0"
            End If

            lblScWarning.Text = "入力中のデータはキャンセルされました。"
            lblPlayInfoUpdateState.Text = ""
        End If
    End Sub
#End Region
#Region "コース選択クリック"
    ''' <summary>
    ''' These handlers act only for user changes. During loads the flag is cleared and course data
    ''' is set once by the loader.
    ''' </summary>
    Private Sub cmbScFrontCourse_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbScFrontCourse.SelectedIndexChanged
        If EnCmbEventFlag Then

            ScSetCourseData(-1)
            ' A course change also recolours the scores, which a green change does not.
            ScPutColorToScore()

        End If
    End Sub
    Private Sub cmbScBackCourse_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbScBackCourse.SelectedIndexChanged
        If EnCmbEventFlag Then

            ScSetCourseData(-1)
            ScPutColorToScore()

        End If
    End Sub
    Private Sub cmbScGreen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbScGreen.SelectedIndexChanged
        If EnCmbEventFlag Then

            ScSetCourseData(-1)

        End If
    End Sub
#End Region

End Class
