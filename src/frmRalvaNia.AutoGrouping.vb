' Builds playing groups from the member list and deletes members, all through the dvMeibo view of
' T_Meibo in DsRalvaNia1. Auto-grouping chooses a handicap-ordered or a random layout. It writes
' each player's group number to MeiboOpt2 and start course to MeiboOpt3, derives MeiboOpt4 from
' those two through GetNewStartTime, and saves through daMeiboA. Deletion removes one selected
' member, or all Temp rows when Shift is held, and passes each removed name to
' ChangeScPlayerNameOfDeleted so other tables stop matching it exactly. Option Compare Text makes
' every string = and <> here case-insensitive, including the "[COMPE]", "OUT" and "IN" checks.
Option Compare Text
Option Explicit On 

Imports System
Imports System.Data.OleDb
Imports GENCLS1
Imports System.Drawing.Printing

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''Player Info Update
    Private ScCurrentClubID As Integer
    ''' <summary>
    ''' Sort expression of dvMeibo saved while auto-grouping clears it; it is put back on the normal
    ''' path, on the abort path and again in Finally.
    ''' </summary>
    Private OldDvMeiboSort As String

    Friend WithEvents lblMbPlayerCount As System.Windows.Forms.Label
    ''' <summary>
    ''' When checked, auto-grouping orders players by CmpHdcp and spreads each handicap slice across
    ''' groups; when clear, players are shuffled randomly into groups of four.
    ''' </summary>
    Friend WithEvents chkGrpByHdcp As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Regroups every eligible player in one run: validate the course, commit edits, assign group
    ''' and course, recalculate start times, clear Temp players and save T_Meibo. A player is
    ''' eligible only when Name is not "[COMPE]" and Temp is present and false, so rows with a null
    ''' Temp are also left out.
    ''' </summary>
    Private Sub btnMbAutoGrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMbAutoGrp.Click
        '  「ゴルフ場名」が無い場合は処理中止
        If txtScClubName.Text.Trim = "" Then
            MsgBox("プレイするゴルフ場名が未設定のため、組合わせ作成はできません。" + vbCrLf + _
            "ゴルフ場を設定してから再度実行して下さい。")
            Exit Sub
        End If
        ' 確定してない入力があれば、とにかく確定
        MbMeiboUpdate()
        MbSetMeiboCurrentID(-2)
        MbInitGamen()
        Dim Msg As String
        Msg = "組み合わせを自動作成します。現在の組分けはリセットされます。" + vbCrLf + "よろしいですか？"
        If MsgBox(Msg, MsgBoxStyle.OKCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        ' Only 1 (handicap layout) or 3 (random layout) is assigned here.
        Dim GrpType As Integer
        If chkGrpByHdcp.Checked Then
            GrpType = 1
        Else
            GrpType = 3
        End If
        ' The commit sequence runs again after the prompt, so the rows read below match the grid
        ' as it stood when OK was pressed.
        MbMeiboUpdate()
        MbSetMeiboCurrentID(-2)
        MbInitGamen()

        Dim i, j, SgroupN, Sgroup, SortO2, SortLimit, GrpMbrN, PlayerN, PlayerCount As Integer
        Dim I1, I2 As Integer
        Dim CourseNo As Integer
        Dim FirstCourse, SecondCourse, CourseName As String
        Dim FlgGrouped() As Boolean
        Dim HdcpO() As Integer
        Dim HdcpKey() As Single
        Dim SortO(), SortE(), SortKey() As Integer
        ' A zero or negative StartTimeStep means start times cannot be derived; the user may still
        ' continue and get groups only.
        If PeriaParam.StartTimeStep <= 0 Then
            Dim Msg1 As String
            Msg1 = "「競技方式設定」の「スタート間隔」が設定されていないため、スタート時刻は自動算出されません。" + vbCrLf + "よろしいですか？"
            If MsgBox(Msg1, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        Try
            If ScCurrentClubID < 0 Then
                MsgBox("プレイするゴルフ場名を設定して下さい。。")
                Exit Sub
            End If
            Dim ClubInfoR As DataRow
            ClubInfoR = DsRalvaNia1.T_CourseInfo.Rows.Find(ScCurrentClubID)
            If ClubInfoR Is Nothing Then
                MsgBox("ゴルフ場を設定して下さい。。")
                Exit Sub
            End If
            ''メインキー不整合で自動組合せがクラッシュをなくした(診療所事件)
            OldDvMeiboSort = dvMeibo.Sort
            ' Positions gathered into HdcpO and SortO are used later to write back to the same
            ' rows, so the view's order must not change in between; clearing Sort fixes it for the
            ' whole run.
            dvMeibo.Sort = ""
            ' PlayerN only checks that T_Meibo holds any row at all, while every loop runs over
            ' the view's rows through PlayerCount. Exiting here still passes through Finally,
            ' which restores the cursor and the sort.
            PlayerN = DsRalvaNia1.T_Meibo.Count - 1
            PlayerCount = dvMeibo.Count - 1
            If PlayerN < 0 Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Select Case GrpType
                Case 1
                    ReDim FlgGrouped(PlayerCount)
                    Randomize()
                    'HDCP順にソート('組を領域を作成
                    SortLimit = 0
                    ' HdcpO starts as {-1} with key 0, so the arrays exist even when nobody
                    ' qualifies; the first qualifying player overwrites slot 0.
                    ReDim Preserve HdcpO(0)
                    HdcpO(0) = -1
                    ReDim Preserve HdcpKey(0)
                    For i = 0 To PlayerCount
                        FlgGrouped(i) = True
                        If CStr(dvMeibo(i)("Name")) <> "[COMPE]" Then
                            If Not IsDBNull(dvMeibo(i)("Temp")) Then
                                If Not CBool(dvMeibo(i)("Temp")) Then
                                    ' A missing numeric CmpHdcp aborts the run. Only FlgGrouped
                                    ' has been touched at that point, so jumping to NextStep0
                                    ' skips the save without leaving half-written rows.
                                    If IsNumeric(dvMeibo(i)("CmpHdcp")) Then
                                        ReDim Preserve HdcpO(SortLimit)
                                        HdcpO(SortLimit) = i
                                        ReDim Preserve HdcpKey(SortLimit)
                                        HdcpKey(SortLimit) = dvMeibo(i)("CmpHdcp")
                                        SortLimit = SortLimit + 1
                                        FlgGrouped(i) = False
                                    Else
                                        MsgBox("仲間内HDCPが設定されていない参加者があります。処理を中止します。", MsgBoxStyle.OkOnly)
                                        GoTo NextStep0
                                    End If
                                End If
                            End If
                        End If
                    Next
                    ' Sorts view positions by handicap, lowest first. For example, keys {12.5, 3,
                    ' 20} with positions {0, 4, 7} become {3, 12.5, 20} and {4, 0, 7}.
                    Array.Sort(HdcpKey, HdcpO)
                    '文字列の算出（ゴルフ場の都合尊重）
                    If ClubInfoR.Item("27Hall") Then
                        FirstCourse = cmbScFrontCourse.Text
                        SecondCourse = cmbScBackCourse.Text
                    Else
                        FirstCourse = "OUT"
                        SecondCourse = "IN"
                    End If
                    '前半・後半の仲間(振分番号とグループ内番号の書込)
                    SgroupN = UBound(HdcpO) + 1
                    GrpMbrN = 0
                    Sgroup = 0
                    ' Consumes HdcpO front to back in consecutive slices, so neighbouring
                    ' handicaps share a slice; GrpMbrN marks where the next slice starts. The loop
                    ' runs at most twice, covering slice indices 0 to 3.
                    Do
                        I1 = GetMbrN(SgroupN, 0, 2 * Sgroup + 0)
                        I2 = GetMbrN(SgroupN, 1, 2 * Sgroup + 0)
                        For j = GrpMbrN To GrpMbrN + I1 - 1
                            i = HdcpO(j)
                            ' The group number is the player's position inside the slice, so every
                            ' member of a slice lands in a different group rather than together; a
                            ' 3-player block gives 01, 02, 03.
                            dvMeibo(i)("MeiboOpt2") = Format(j - GrpMbrN + 1, "00")
                            dvMeibo(i)("MeiboOpt3") = FirstCourse
                        Next
                        For j = GrpMbrN + I1 To GrpMbrN + I1 + I2 - 1
                            i = HdcpO(j)
                            dvMeibo(i)("MeiboOpt2") = Format(j - GrpMbrN - I1 + 1, "00")
                            dvMeibo(i)("MeiboOpt3") = SecondCourse
                        Next
                        GrpMbrN = GrpMbrN + I1 + I2
                        I1 = GetMbrN(SgroupN, 0, 2 * Sgroup + 1)
                        I2 = GetMbrN(SgroupN, 1, 2 * Sgroup + 1)
                        ' If both counts for the odd slice are zero, the pass ends.
                        If (I1 = 0 And I2 = 0) Then Exit Do
                        For j = GrpMbrN To GrpMbrN + I2
                            i = HdcpO(j)
                            ' In the odd slice the second course comes first and numbers run
                            ' downward along the sorted order, the reverse of the even slice
                            ' above.
                            dvMeibo(i)("MeiboOpt2") = Format((GrpMbrN + I2) - j, "00")
                            dvMeibo(i)("MeiboOpt3") = SecondCourse
                        Next
                        For j = GrpMbrN + I2 To GrpMbrN + I2 + I1 - 1
                            i = HdcpO(j)
                            dvMeibo(i)("MeiboOpt2") = Format(((GrpMbrN + I2 + I1) - j), "00")
                            dvMeibo(i)("MeiboOpt3") = FirstCourse
                        Next
                        GrpMbrN = GrpMbrN + I2 + I1
                        Sgroup = Sgroup + 1
                    Loop While (Sgroup <= 1)
                Case 2
                    '個人印刷ののため無処理
                Case 4
                    '現在の状況からスタートコースの割り当て
                    FirstCourse = ""
                    SecondCourse = ""
                    For Sgroup = 0 To PlayerCount
                        If Not IsDBNull(dvMeibo(Sgroup)("MeiboOpt3")) Then
                            CourseName = CStr(dvMeibo(Sgroup)("MeiboOpt3")).Trim
                        Else
                            CourseName = ""
                        End If
                        If CourseName = "" Then
                            'No Process
                        Else
                            If FirstCourse = "" Then
                                FirstCourse = CourseName
                            Else
                                If CourseName <> FirstCourse Then
                                    If SecondCourse = "" Then
                                        SecondCourse = CourseName
                                    Else
                                        If CourseName <> SecondCourse Then
                                            MsgBox("スタートコースが２コース以上あるため、処理を中止します。", MsgBoxStyle.OkOnly)
                                            GoTo NextStep0
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                    If FirstCourse = "" Then
                        If ClubInfoR.Item("27Hall") Then
                            FirstCourse = cmbScFrontCourse.Text
                        Else
                            FirstCourse = "OUT"
                        End If
                        For Sgroup = 0 To PlayerCount
                            dvMeibo(Sgroup)("MeiboOpt3") = FirstCourse
                        Next
                    Else
                        If SecondCourse = "" Then
                            If ClubInfoR.Item("27Hall") Then
                                If FirstCourse = cmbScFrontCourse.Text Then
                                    SecondCourse = cmbScBackCourse.Text
                                Else
                                    SecondCourse = cmbScFrontCourse.Text
                                End If
                            Else
                                If FirstCourse = "OUT" Then
                                    SecondCourse = "IN"
                                Else
                                    SecondCourse = "OUT"
                                End If
                            End If
                            For Sgroup = 0 To PlayerCount
                                If CStr(dvMeibo(Sgroup)("MeiboOpt3")) = "" Then
                                    dvMeibo(Sgroup)("MeiboOpt3") = SecondCourse
                                End If
                            Next
                        End If
                    End If
                    If ClubInfoR.Item("27Hall") Then
                        If ((FirstCourse = cmbScBackCourse.Text) And (SecondCourse = cmbScFrontCourse.Text)) Then
                            FirstCourse = cmbScFrontCourse.Text
                            SecondCourse = cmbScBackCourse.Text
                        End If
                    Else
                        If (FirstCourse = "IN") And (SecondCourse = "OUT") Then
                            FirstCourse = "OUT"
                            SecondCourse = "IN"
                        End If
                    End If
                    Randomize()
                    SortLimit = 0
                    ReDim Preserve SortO(0)
                    SortO(0) = -1
                    ReDim Preserve SortKey(0)
                    SortKey(0) = 0
                    For Sgroup = 0 To PlayerCount
                        If (CStr(dvMeibo(Sgroup)("MeiboOpt3")) = FirstCourse) And (CStr(dvMeibo(Sgroup)("Name")) <> "[COMPE]") Then
                            If Not CBool(dvMeibo(Sgroup)("Temp")) Then
                                ReDim Preserve SortO(SortLimit)
                                SortO(SortLimit) = Sgroup
                                ReDim Preserve SortKey(SortLimit)
                                SortKey(SortLimit) = Rnd() * 1000
                                SortLimit = SortLimit + 1
                            End If
                        End If
                    Next
                    Array.Sort(SortKey, SortO)
                    'ランダムに振分番号とグループ内番号の書込
                    Randomize()
                    SortLimit = 0
                    ReDim Preserve SortE(0)
                    SortE(0) = -1
                    ReDim Preserve SortKey(0)
                    SortKey(0) = 0
                    For Sgroup = 0 To PlayerCount
                        If (CStr(dvMeibo(Sgroup)("MeiboOpt3")) = SecondCourse) And (CStr(dvMeibo(Sgroup)("Name")) <> "[COMPE]") Then
                            If Not CBool(dvMeibo(Sgroup)("Temp")) Then
                                ReDim Preserve SortE(SortLimit)
                                SortE(SortLimit) = Sgroup
                                ReDim Preserve SortKey(SortLimit)
                                SortKey(SortLimit) = Rnd() * 1000
                                SortLimit = SortLimit + 1
                            End If
                        End If
                    Next
                    Array.Sort(SortKey, SortE)

                    For CourseNo = 0 To 1
                        If CourseNo = 0 Then
                            GrpMbrN = UBound(SortO)
                        Else
                            GrpMbrN = UBound(SortE)
                        End If
                        SortO2 = 1
                        j = 0
                        For Sgroup = 0 To GrpMbrN
                            If j = 4 Then
                                SortO2 = SortO2 + 1
                                j = 0
                            End If
                            If CourseNo = 0 Then
                                i = SortO(Sgroup)
                            Else
                                i = SortE(Sgroup)
                            End If
                            If i >= 0 Then dvMeibo(i)("MeiboOpt2") = Format(SortO2, "00")
                            j = j + 1
                        Next
                    Next
                Case 3
                    If ClubInfoR.Item("27Hall") Then
                        FirstCourse = cmbScFrontCourse.Text
                        SecondCourse = cmbScBackCourse.Text
                    Else
                        FirstCourse = "OUT"
                        SecondCourse = "IN"
                    End If
                    ReDim FlgGrouped(PlayerCount)
                    Randomize()
                    'HDCP順にソート('組を領域を作成
                    SortLimit = 0
                    ' SortO starts as {-1} with key 0 so the arrays exist even when no player
                    ' qualifies; the -1 is skipped by the i >= 0 test below.
                    ReDim Preserve SortO(0)
                    SortO(0) = -1
                    ReDim Preserve SortKey(0)
                    SortKey(0) = 0
                    For i = 0 To PlayerCount
                        FlgGrouped(i) = True
                        If CStr(dvMeibo(i)("Name")) <> "[COMPE]" Then
                            If Not IsDBNull(dvMeibo(i)("Temp")) Then
                                If Not CBool(dvMeibo(i)("Temp")) Then
                                    ReDim Preserve SortO(SortLimit)
                                    SortO(SortLimit) = i
                                    ReDim Preserve SortKey(SortLimit)
                                    ' SortKey is Integer, so Rnd()*1000 is rounded to a whole
                                    ' number from 0 to 1000. Equal keys can occur, and their
                                    ' relative order is then left to Array.Sort.
                                    SortKey(SortLimit) = Rnd() * 1000
                                    SortLimit = SortLimit + 1
                                    FlgGrouped(i) = False
                                End If
                            End If
                        End If
                    Next
                    '現在、既にスタート時刻が設定されている場合でもそれを書き戻す、新しく割り当てるとバッティングが生じる可能性があるため
                    For i = 0 To PlayerCount
                        ' Refreshes MeiboOpt4 from the group and course each row holds before they
                        ' are overwritten; the same pass runs again after the Select with the new
                        ' values.
                        If IsNumeric(dvMeibo(i)("MeiboOpt2")) And Not IsDBNull(dvMeibo(i)("MeiboOpt3")) Then
                            If GetNewStartTime(dvMeibo(i)("MeiboOpt2"), dvMeibo(i)("MeiboOpt3")) <> "" Then
                                dvMeibo(i)("MeiboOpt4") = GetNewStartTime(dvMeibo(i)("MeiboOpt2"), dvMeibo(i)("MeiboOpt3"))
                            End If
                        End If
                    Next
                    Array.Sort(SortKey, SortO)
                    '前半・後半の仲間(振分番号の書込)
                    GrpMbrN = Math.Ceiling((UBound(SortO) + 1) / 2)
                    SortO2 = 1
                    j = 0
                    ' I1 serves as a flag here (True is -1 as an Integer) and stays nonzero while
                    ' FirstCourse is being filled; I2 counts the players placed so far.
                    I1 = True
                    I2 = 0
                    For Sgroup = 0 To UBound(SortO)
                        ' Each fourth player opens the next group number, so groups hold four and
                        ' the last may be short. With 5 on FirstCourse the numbers are 01, 01, 01,
                        ' 01, 02.
                        If j = 4 Then
                            SortO2 = SortO2 + 1
                            j = 0
                        End If
                        i = SortO(Sgroup)
                        If i >= 0 Then
                            If CStr(dvMeibo(i)("Name")) <> "[COMPE]" Then
                                dvMeibo(i)("MeiboOpt2") = Format(SortO2, "00")
                                If I1 Then
                                    dvMeibo(i)("MeiboOpt3") = FirstCourse
                                Else
                                    dvMeibo(i)("MeiboOpt3") = SecondCourse
                                End If
                                j = j + 1
                                I2 = I2 + 1
                            Else
                                dvMeibo(i)("MeiboOpt2") = ""
                                dvMeibo(i)("MeiboOpt3") = ""
                            End If
                        End If
                        ' Once the first half is placed, numbering restarts at 01 for
                        ' SecondCourse, so each course has its own group 01; the 4 remaining of 9
                        ' players all get 01.
                        If I1 And (I2 = GrpMbrN) Then
                            I1 = False
                            SortO2 = 1
                            j = 0
                        End If
                    Next
            End Select
            '現在、既にスタート時刻が設定されている場合でもそれを書き戻す、新しく割り当てるとバッティングが生じる可能性があるため
            Dim I3 As Integer
            ' Each row with a numeric group number and a non-null course gets MeiboOpt4 from
            ' GetNewStartTime; an empty result leaves the stored time unchanged.
            For I3 = 0 To PlayerCount
                If IsNumeric(dvMeibo(I3)("MeiboOpt2")) And Not IsDBNull(dvMeibo(I3)("MeiboOpt3")) Then
                    If GetNewStartTime(dvMeibo(I3)("MeiboOpt2"), dvMeibo(I3)("MeiboOpt3")) <> "" Then
                        dvMeibo(I3)("MeiboOpt4") = GetNewStartTime(dvMeibo(I3)("MeiboOpt2"), dvMeibo(I3)("MeiboOpt3"))
                    End If
                End If
            Next
            For i = 0 To PlayerCount
                If CStr(dvMeibo(i)("Name")) <> "[COMPE]" Then
                    ' Temp players lose any group, course and start time, whatever the mode wrote;
                    ' MeiboOpt7 is cleared on every row, "[COMPE]" rows included.
                    If Not IsDBNull(dvMeibo(i)("Temp")) AndAlso CBool(dvMeibo(i)("Temp")) Then
                        dvMeibo(i)("MeiboOpt2") = ""
                        dvMeibo(i)("MeiboOpt3") = ""
                        dvMeibo(i)("MeiboOpt4") = ""
                    End If
                End If
                dvMeibo(i)("MeiboOpt7") = ""
            Next
            For i = 0 To PlayerCount
                ' Every edited DataRowView is ended first, so its changes are in the table when
                ' daMeiboA.Update writes T_Meibo.
                dvMeibo(i).EndEdit()
            Next
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")
' Reached either by falling through after the save or by GoTo when a run is aborted; cursor and
' sort are restored here and again in Finally.
NextStep0:
            Me.Cursor = Cursors.Default
            dvMeibo.Sort = OldDvMeiboSort
        Catch ex As Exception
            ' Err.Description is shown as the dialog title.
            MsgBox("btnMbAutoGrp.Click()ERROR", MsgBoxStyle.OkOnly, Err.Description)
        Finally
            Me.Cursor = Cursors.Default
            dvMeibo.Sort = OldDvMeiboSort
        End Try
    End Sub

    ''' <summary>
    ''' With Shift held, deletes every row the Temp filter shows whose MainUser is not true;
    ''' otherwise deletes exactly one selected row, never the main user. Each deleted name is then
    ''' rewritten elsewhere, and the list is rebuilt at the end.
    ''' </summary>
    Private Sub btnMeiboDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeiboDelete.Click
        Try
            Dim CurrentRN, i As Integer
            Dim Msg As String
            Dim FindError As Boolean
            FindError = False
            If Control.ModifierKeys = Keys.Shift Then
                ' UserDataMode 3 changes only the wording: Temp rows are called non-participants
                ' there instead of temporary registrants.
                If UserDataMode = 3 Then
                    Msg = "不参加者全員をメンバー登録から削除します。" + " よろしいですか？"
                Else
                    Msg = "一時登録者全員をメンバー登録から削除します。" + " よろしいですか？"
                End If
                If MsgBox(Msg, MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
                ' The filter expression Temp keeps only rows whose Temp is true, replacing the
                ' view's current filter.
                dvMeibo.RowFilter = "Temp"
                Dim AllRowsN, CurrentRowN As Integer
                Dim PlayerName As String
                AllRowsN = dvMeibo.Count
                If AllRowsN <= 0 Then
                    If UserDataMode = 3 Then
                        MsgBox("不参加者はいません。")
                    Else
                        MsgBox("一時登録プレイヤはありません。")
                    End If
                Else
                    ' Walks from the last row down. A deleted row leaves the view and shifts the
                    ' rows after it, so counting down keeps the lower indices still to be visited
                    ' valid.
                    CurrentRowN = AllRowsN - 1
                    While CurrentRowN >= 0
                        ' A null MainUser counts as not the main user, so such rows are deleted
                        ' too; only rows with MainUser true survive.
                        If IsDBNull(dvMeibo(CurrentRowN)("MainUser")) Then
                            PlayerName = dvMeibo(CurrentRowN)("Name")
                            dvMeibo(CurrentRowN).Delete()
                            Call ChangeScPlayerNameOfDeleted(PlayerName)
                        ElseIf Not CBool(dvMeibo(CurrentRowN)("MainUser")) Then
                            PlayerName = dvMeibo(CurrentRowN)("Name")
                            dvMeibo(CurrentRowN).Delete()
                            Call ChangeScPlayerNameOfDeleted(PlayerName)
                        End If
                        CurrentRowN = CurrentRowN - 1
                    End While
                    ' All bulk deletions are saved with one adapter update after the loop.
                    daMeiboA.Update(DsRalvaNia1, "T_Meibo")
                End If
                ' Unbound meanwhile: Mono's DataGrid fails when its emptied view gets its rows back.
                dgrdMeibo.DataSource = Nothing
                Call MbSetMeiboFilter()
                dgrdMeibo.DataSource = dvMeibo
            Else
                ' CurrentRN starts at the current cell's row, but it is always replaced by the
                ' single selected row, because the handler stops when no row or more than one row
                ' is selected.
                CurrentRN = dgrdMeibo.CurrentCell.RowNumber
                For i = 0 To dvMeibo.Count - 1
                    If dgrdMeibo.IsSelected(i) Then
                        If FindError Then
                            MsgBox("１行づつ削除してください。", MsgBoxStyle.OkOnly)
                            Exit Sub
                        Else
                            FindError = True
                            CurrentRN = i
                        End If
                    End If
                Next
                If FindError = False Then
                    MsgBox("削除するメンバーを選択してください", MsgBoxStyle.OkOnly)
                    Exit Sub
                End If
                Dim PlayerName As String
                PlayerName = dvMeibo(CurrentRN)("Name")
                If Not IsDBNull(dvMeibo(CurrentRN)("MainUser")) Then
                    ' The main user's own row is refused here, matching the bulk path, which never
                    ' deletes MainUser true.
                    If dvMeibo(CurrentRN)("MainUser") Then
                        MsgBox("本人は削除できません。")
                        Exit Sub
                    End If
                End If
                Msg = "「" + PlayerName + "」を名簿から削除します。" + vbCrLf + " 　よろしいですか"
                If MsgBox(Msg, MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
                ' The member row is saved first, then the name is rewritten in T_PlayName and
                ' T_PlayInfo, each table through its own adapter.
                dvMeibo(CurrentRN).Delete()
                daMeiboA.Update(DsRalvaNia1, "T_Meibo")
                Call ChangeScPlayerNameOfDeleted(PlayerName)
            End If
            Call MbMeiboUpdate()   'dvMeiboの再構成
            Call MbInitGamen()
            ' The label shows the view's row count after the rebuild, so it reflects the filter in
            ' force at that point.
            lblMbPlayerCount.Text = dvMeibo.Count
            lblMbPlayerEntryN.Text = ""
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Appends "_" to every occurrence of the deleted name in T_PlayName.Name and in CoPlayer1 to
    ''' CoPlayer3 of T_PlayInfo, then saves each table. For example, "ABC" becomes "ABC_": the
    ''' records stay readable but no longer match a member by name. Matching is case-insensitive
    ''' under Option Compare Text.
    ''' </summary>
    Private Sub ChangeScPlayerNameOfDeleted(ByVal NameToDelete As String)
        Dim I1, I2 As Integer
        I2 = DsRalvaNia1.T_PlayName.Rows.Count
        For I1 = 0 To I2 - 1
            If CStr(DsRalvaNia1.T_PlayName.Rows(I1)("Name")) = NameToDelete Then
                DsRalvaNia1.T_PlayName.Rows(I1)("Name") = NameToDelete & "_"
            End If
        Next
        daPlayNameA.Update(DsRalvaNia1, "T_PlayName")
        Dim PsRow As DataRow
        I2 = DsRalvaNia1.T_PlayInfo.Rows.Count
        For I1 = 0 To I2 - 1
            PsRow = DsRalvaNia1.T_PlayInfo.Rows(I1)
            ' Null co-player fields are skipped; all other values are compared as text.
            If Not IsDBNull(PsRow("CoPlayer1")) Then
                If NameToDelete = CStr(PsRow("CoPlayer1")) Then
                    PsRow("CoPlayer1") = NameToDelete & "_"
                End If
            End If
            If Not IsDBNull(PsRow("CoPlayer2")) Then
                If NameToDelete = CStr(PsRow("CoPlayer2")) Then
                    PsRow("CoPlayer2") = NameToDelete & "_"
                End If
            End If
            If Not IsDBNull(PsRow("CoPlayer3")) Then
                If NameToDelete = CStr(PsRow("CoPlayer3")) Then
                    PsRow("CoPlayer3") = NameToDelete & "_"
                End If
            End If
        Next
        daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")
    End Sub

    Private Sub lblMbPlayerEntryN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMbPlayerEntryN.Click
        ' Clicking the entry-count label recomputes and shows the total through ShowTotalEntryN,
        ' after the delete handler has cleared it.
        Call ShowTotalEntryN()
    End Sub


End Class
