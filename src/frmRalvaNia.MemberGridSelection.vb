' Drives the member grid and the member edit fields. Each mouse press on a grid cell does one of
' three things: it opens a score card, it collects co-player names for a score card, or it saves
' the pending entry and loads the clicked member into the fields. A load sets MbAllowDgrdMouseup,
' and MouseUp acts only when that flag is set. MouseUp reselects the row of MeiboCurrentID, and on
' a right-click in mode 3 it toggles the Temp flag and clears the group fields before saving. The
' group columns MeiboOpt2, MeiboOpt3, MeiboOpt4 and MeiboOpt7 are shown by MbReadFromMeiboDgrd and
' blanked for every row by the reset button.
Option Compare Text
Option Strict On
Option Explicit On 
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Member ID that MouseUp searches for in dvMeibo so it can reselect that member's row.
    ''' </summary>
    Dim MeiboCurrentID As Integer
    ''' <summary>
    ''' When True, grid clicks fill CoPlayerNames slots instead of loading a member into the edit
    ''' fields.
    ''' </summary>
    Dim CoPlayerKensakuFromScorePage As Boolean
    Dim MbReadNoEdit As Boolean
    ''' <summary>
    ''' Next CoPlayerNames slot to fill; it advances by one per accepted click.
    ''' </summary>
    Dim CoPlayerSelIndex As Integer
    ''' <summary>
    ''' Cleared at the start of every MouseDown and set True only after the normal edit path has
    ''' loaded a record, so MouseUp does nothing after header clicks, score-mode clicks or co-player
    ''' picks.
    ''' </summary>
    Dim MbAllowDgrdMouseup As Boolean

    Friend WithEvents chkMemberLeader As System.Windows.Forms.CheckBox
    Friend WithEvents chkMeiboSyousai As System.Windows.Forms.CheckBox
    Friend WithEvents rbtnMeiboDgrdScore As System.Windows.Forms.RadioButton
    Friend WithEvents txtMeiboJGAHdcp As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Blanks group number, start course, start time and leader for all members, then writes every
    ''' changed row with a single adapter update.
    ''' </summary>
    Private Sub btnMbGrpNoClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMbGrpNoClear.Click
        'premeiboupdate
        MbMeiboUpdate()
        If MsgBox("全組合わせをリセットします。よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim K As Integer
        For K = 0 To DsRalvaNia1.T_Meibo.Count - 1
            DsRalvaNia1.T_Meibo.Item(K).Item("MeiboOpt2") = ""
            DsRalvaNia1.T_Meibo.Item(K).Item("MeiboOpt3") = ""
            DsRalvaNia1.T_Meibo.Item(K).Item("MeiboOpt4") = ""
            DsRalvaNia1.T_Meibo.Item(K).Item("MeiboOpt7") = ""
        Next K
        daMeiboA.Update(DsRalvaNia1, "T_Meibo")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub dgrdMeibo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgrdMeibo.MouseUp
        Try
            If MbAllowDgrdMouseup = False Then Exit Sub
            Dim I As Integer
            For I = 0 To dvMeibo.Count - 1
                If CInt(dvMeibo.Item(I).Item("ID")) = MeiboCurrentID Then
                    Exit For
                End If
            Next
            dgrdMeibo.Select(I)
            ' Both conditions are evaluated because And does not short-circuit. The save below
            ' stores the toggled Temp flag together with the emptied group, time and course.
            If (e.Button() = System.Windows.Forms.MouseButtons.Right) And (UserDataMode = 3) Then
                ' The combo stays in DropDown style while its text is cleared and saved, and
                ' returns to DropDownList afterwards.
                cmbCompeStartCourse.DropDownStyle = ComboBoxStyle.DropDown
                If chkMeiboTemp.Checked = True Then
                    chkMeiboTemp.Checked = False
                Else
                    chkMeiboTemp.Checked = True
                End If
                txtCompeGrpNo.Text = ""
                txtCompeStartTime.Text = ""
                cmbCompeStartCourse.Text = ""
                MbMeiboUpdate()
                cmbCompeStartCourse.DropDownStyle = ComboBoxStyle.DropDownList
                lblMbPlayerEntryN.Text = ""
            End If
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    Private Sub dgrdMeibo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgrdMeibo.MouseDown
        'MbAllowDgrdMouseup = False と記録, ScoreCardを表示(右クリック)か本人に反映
        Try
            ' Reset on every press, so a stale True from an earlier load cannot let MouseUp act on
            ' this click.
            MbAllowDgrdMouseup = False
            If dvMeibo.Count < 1 Then Exit Sub
            Dim DgHti As DataGrid.HitTestInfo
            Dim DgSender As DataGrid
            Dim DgSelRow As Integer
            Dim DgSelCol As Integer
            DgSender = CType(sender, DataGrid)
            ' Only hits on a data cell continue; clicks on headers, captions or empty grid space
            ' exit here.
            DgHti = DgSender.HitTest(e.X, e.Y)
            If DgHti.Type = DataGrid.HitTestType.Cell Then
                DgSelRow = DgHti.Row
                DgSelCol = DgHti.Column
            Else
                Exit Sub
            End If
            If rbtnMeiboDgrdScore.Checked = True Then
                If Not (UserDataMode = 3) Then
                    ' In mode 3 a score-mode click shows nothing and the row is not selected.
                    MbShowScoreCard(DgSelRow, DgSelCol)
                End If
            Else
                dgrdMeibo.Select(DgSelRow)
            End If
            ' Co-player picking rejects the member flagged MainUser, and a DBNull MainUser counts
            ' as not the main user. For example, starting at slot 0 with empty slots, three clicks
            ' fill slots 0, 1 and 2; after the third, the index reaches 3 and
            ' MbSetCoPlayerOfScoreCard runs. If a click lands on a slot that already holds a name,
            ' that name is overwritten and the score card is updated at once.
            If CoPlayerKensakuFromScorePage = True Then
                If Not IsDBNull(dvMeibo.Item(DgSelRow).Item("MainUser")) Then
                    If CBool(dvMeibo.Item(DgSelRow).Item("MainUser")) = True Then
                        MsgBox("本人は同伴者として選択できません。")
                        dgrdMeibo.UnSelect(DgSelRow)
                        Exit Sub
                    End If
                End If
                Dim DbChakuK As Boolean = False
                If CoPlayerNames(CoPlayerSelIndex) <> "" Then
                    DbChakuK = True
                End If
                Dim StrSname As String
                StrSname = CType(dvMeibo.Item(DgSelRow).Item("Name"), String)
                CoPlayerNames(CoPlayerSelIndex) = StrSname
                CoPlayerSelIndex = CoPlayerSelIndex + 1
                If (DbChakuK = True) Or (CoPlayerSelIndex > 2) Then
                    MbSetCoPlayerOfScoreCard()
                    Exit Sub
                End If
            ElseIf rbtnMeiboDgrdScore.Checked = True Then
            Else
                'ふつうの名簿編集の時
                Dim DbMeiboIDToRead As Integer
                ' The ID is read before the save, and after the load the row is located again by
                ' ID rather than by reusing DgSelRow.
                DbMeiboIDToRead = CInt(dvMeibo.Item(DgSelRow).Item("ID"))
                ' The current entry is saved before the clicked record is loaded. After a
                ' right-click in mode 3, MouseUp saves the loaded record after toggling the Temp flag.
                MbMeiboUpdate()
                MbReadFromMeiboDgrd(DbMeiboIDToRead)
                Dim I As Integer
                For I = 0 To dvMeibo.Count - 1
                    If CInt(dvMeibo.Item(I).Item("ID")) = DbMeiboIDToRead Then
                        Exit For
                    End If
                Next
                dgrdMeibo.Select(I)
                MbReadNoEdit = False
                ' MouseUp later compares against MeiboCurrentID to reselect this record.
                MbSetMeiboCurrentID(DbMeiboIDToRead)
                MbAllowDgrdMouseup = True
            End If
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Clears every field first, so a DBNull column leaves its field blank or at the default from
    ''' MbClearInputData. Rows.Find looks the ID up by primary key; when no row matches it returns
    ''' Nothing, the first Item access throws, and the Catch shows the error.
    ''' </summary>
    Private Sub MbReadFromMeiboDgrd(ByVal MeiboIDToRead As Integer)
        Try
            MbClearInputData()
            Dim DrToSet As DataRow
            DrToSet = DsRalvaNia1.T_Meibo.Rows.Find(MeiboIDToRead)

            If Not IsDBNull(DrToSet.Item("Name")) Then txtMeiboName.Text = CStr(DrToSet.Item("Name"))
            If Not IsDBNull(DrToSet.Item("FuriGana")) Then txtMeiboFurigana.Text = CStr(DrToSet.Item("FuriGana"))
            If Not IsDBNull(DrToSet.Item("YuubinNo")) Then txtMeiboYuubinNo.Text = CStr(DrToSet.Item("YuubinNo"))
            If Not IsDBNull(DrToSet.Item("Address")) Then txtMeiboAddress.Text = CStr(DrToSet.Item("Address"))
            If Not IsDBNull(DrToSet.Item("MobTel")) Then txtMeiboMobTel.Text = CStr(DrToSet.Item("MobTel"))
            If Not IsDBNull(DrToSet.Item("HomeTel")) Then txtMeiboHomeTel.Text = CStr(DrToSet.Item("HomeTel"))
            If Not IsDBNull(DrToSet.Item("WorkTel")) Then txtMeiboWorkTel.Text = CStr(DrToSet.Item("WorkTel"))
            If Not IsDBNull(DrToSet.Item("Fax")) Then txtMeiboFax.Text = CStr(DrToSet.Item("Fax"))
            If Not IsDBNull(DrToSet.Item("MobMail")) Then txtMeiboMobMail.Text = CStr(DrToSet.Item("MobMail"))
            If Not IsDBNull(DrToSet.Item("WebMail")) Then txtMeiboWebMail.Text = CStr(DrToSet.Item("WebMail"))
            If Not IsDBNull(DrToSet.Item("Company")) Then txtMeiboCompany.Text = CStr(DrToSet.Item("Company"))
            If Not IsDBNull(DrToSet.Item("Note")) Then txtMeiboNote.Text = CStr(DrToSet.Item("Note"))

            If Not IsDBNull(DrToSet.Item("MeiboOpt2")) Then txtCompeGrpNo.Text = CStr(DrToSet.Item("MeiboOpt2"))
            If Not IsDBNull(DrToSet.Item("MeiboOpt3")) Then
                cmbCompeStartCourse.Text = CStr(DrToSet.Item("MeiboOpt3"))
            Else
                cmbCompeStartCourse.Text = ""
            End If
            ' A BirthDate that is not date-convertible leaves the picker at Today.
            If IsDate(DrToSet.Item("BirthDate")) Then dtpMeiboBirthDate.Value = CDate(DrToSet.Item("BirthDate"))
            If Not IsDBNull(DrToSet.Item("MeiboOpt4")) Then txtCompeStartTime.Text = CStr(DrToSet.Item("MeiboOpt4"))

            ' Any non-empty MeiboOpt7 text marks the member as leader.
            If Not IsDBNull(DrToSet.Item("MeiboOpt7")) Then
                If CStr(DrToSet.Item("MeiboOpt7")) <> "" Then
                    chkMemberLeader.Checked = True
                Else
                    chkMemberLeader.Checked = False
                End If
            Else
                chkMemberLeader.Checked = False
            End If
            ' The start time is filled only when the group number is numeric and above zero, the
            ' stored time is empty and a course is set. For example, group "3" with a course set
            ' and no time calls GetNewStartTime(3, course); an empty result leaves the time blank.
            ' "0", negative values or text skip this step.
            Dim intCompeGoukei As Integer
            If IsNumeric(txtCompeGrpNo.Text) Then
                If CInt(txtCompeGrpNo.Text) > 0 Then intCompeGoukei = 1
            End If
            If (intCompeGoukei = 1) And (txtCompeStartTime.Text = "") And (cmbCompeStartCourse.Text <> "") Then
                Dim StrTmpStrt As String = GetNewStartTime(CInt(txtCompeGrpNo.Text), cmbCompeStartCourse.Text)
                If StrTmpStrt <> "" Then
                    txtCompeStartTime.Text = GetNewStartTime(CInt(txtCompeGrpNo.Text), cmbCompeStartCourse.Text)
                End If
            End If


            ' A DBNull Male shows male; otherwise both radio buttons are set explicitly from the
            ' stored value.
            If IsDBNull(DrToSet.Item("Male")) Then
                rbtnMeiboMale.Checked = True
            Else
                rbtnMeiboMale.Checked = CBool(DrToSet.Item("Male"))
                rbtnMeiboFeMale.Checked = Not CBool(DrToSet.Item("Male"))
            End If
            If IsDBNull(DrToSet.Item("Temp")) Then
                chkMeiboTemp.Checked = False
            Else
                chkMeiboTemp.Checked = CBool(DrToSet.Item("Temp"))
            End If
            ' Handicaps are shown only when numeric; anything else clears the field.
            If IsNumeric(DrToSet.Item("JGAHdcp")) Then
                txtMeiboJGAHdcp.Text = CStr(DrToSet.Item("JGAHdcp"))
            Else
                txtMeiboJGAHdcp.Text = ""
            End If
            If IsNumeric(DrToSet.Item("CmpHdcp")) Then
                txtMeiboCmpHdcp.Text = CStr(DrToSet.Item("CmpHdcp"))
            Else
                txtMeiboCmpHdcp.Text = ""
            End If

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Puts every input back to its blank state: empty text, male, today's date, and the Temp and
    ''' leader boxes unchecked.
    ''' </summary>
    Private Sub MbClearInputData()
        txtMeiboName.Text = ""
        txtMeiboFurigana.Text = ""
        txtMeiboYuubinNo.Text = ""
        txtMeiboAddress.Text = ""
        txtMeiboMobTel.Text = ""
        txtMeiboHomeTel.Text = ""
        txtMeiboWorkTel.Text = ""
        txtMeiboFax.Text = ""
        txtMeiboMobMail.Text = ""
        txtMeiboWebMail.Text = ""
        txtMeiboCompany.Text = ""
        txtMeiboNote.Text = ""
        rbtnMeiboMale.Checked = True
        dtpMeiboBirthDate.Value = Today
        txtMeiboJGAHdcp.Text = ""
        txtMeiboCmpHdcp.Text = ""
        chkMeiboTemp.Checked = False
        txtCompeGrpNo.Text = ""
        cmbCompeStartCourse.Text = ""
        txtCompeStartTime.Text = ""
        chkMemberLeader.Checked = False
    End Sub

    ''' <summary>
    ''' Resets the current ID to -2, clears and re-enables the inputs, drops the grid selection, and
    ''' puts focus on the name field, in that order.
    ''' </summary>
    Private Sub MbInitGamen()
        MbSetMeiboCurrentID(-2)
        MbClearInputData()
        MbSetControl()
        MbUnselectMeiboDgrd()
        txtMeiboName.Select()
    End Sub

    Private Sub txtCompeGrpNo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtCompeGrpNo.MouseUp


        ' When the course combo is on its first item, clicking the group field moves it to the
        ' second.
        If cmbCompeStartCourse.SelectedIndex = 0 Then
            cmbCompeStartCourse.SelectedIndex = 1
        End If

    End Sub

    ''' <summary>
    ''' Splits Hcount items across columns: each column gets Hcount \ 8, plus 1 when the remainder r
    ''' = Hcount Mod 8 reaches that column. With OutC = 0 the columns below (r + 1) \ 2 get the
    ''' extra, and at r = 7 every column does. Otherwise the columns below r \ 2 get it. For
    ''' example, Hcount 13 gives r 5: with OutC 0, Col 1 gets 1 + 1 = 2; with OutC 1, Col 2 gets 1.
    ''' A negative Hcount gives a negative remainder, no case matches, and no extra is added.
    ''' </summary>
    Private Function GetMbrN(ByVal Hcount As Integer, ByVal OutC As Integer, ByVal Col As Integer) As Integer
        Dim DbColPl As Integer
        If OutC = 0 Then
            Select Case (Hcount Mod 8)
                Case 0
                    DbColPl = 0
                Case 1, 2
                    If Col < 1 Then
                        DbColPl = 1
                    Else
                        DbColPl = 0
                    End If
                Case 3, 4
                    If Col < 2 Then
                        DbColPl = 1
                    Else
                        DbColPl = 0
                    End If
                Case 5, 6
                    If Col < 3 Then
                        DbColPl = 1
                    Else
                        DbColPl = 0
                    End If
                Case 7
                    DbColPl = 1
            End Select
        Else
            Select Case (Hcount Mod 8)
                Case 0, 1
                    DbColPl = 0
                Case 2, 3
                    If Col < 1 Then
                        DbColPl = 1
                    Else
                        DbColPl = 0
                    End If
                Case 4, 5
                    If Col < 2 Then
                        DbColPl = 1
                    Else
                        DbColPl = 0
                    End If
                Case 6, 7
                    If Col < 3 Then
                        DbColPl = 1
                    Else
                        DbColPl = 0
                    End If
            End Select
        End If
        Return CInt(Hcount \ 8) + DbColPl
    End Function

    Private Sub txtCompeGrpNo_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtCompeGrpNo.MouseClick
        ' Clicking only warns when the club name is blank; the KeyUp handler also empties any
        ' typed group number.
        If txtScClubName.Text.Trim = "" Then
            MsgBox("プレイするゴルフ場名が未設定のため、組合わせ作成はできません。" & vbCrLf & "ゴルフ場を設定してから再度実行して下さい。")
            Exit Sub
        End If

    End Sub

    Private Sub txtCompeGrpNo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCompeGrpNo.KeyUp
        If txtScClubName.Text.Trim = "" Then
            MsgBox("プレイするゴルフ場名が未設定のため、組合わせ作成はできません。" & vbCrLf & "ゴルフ場を設定してから再度実行して下さい。")
            ' Discards the keystroke's result, so no group number can be entered while the club
            ' name is blank.
            txtCompeGrpNo.Text = ""
            Exit Sub
        End If
    End Sub


End Class
