' Drives the club and course tab: it filters and sorts the club list, loads the selected club,
' steps through clubs, deletes clubs, clears the input grids, cycles tee-name presets, and jumps
' to a club's latest score card. SetClubKensakuFilter sets RowFilter and Sort on dvCourseInfo,
' which CiSetClubKensakuList binds to the list box, so list index and view index refer to the same
' row. It then calls CiSetClubNameSelect, which reads the row's ID and passes it to CiReadClubData
' and CiSetCourseInfoCurrentID. CourceDataChangedFlag is shared across the navigation handlers:
' pending edits go through CiUpdateClubData before another club is loaded, and a False result
' stops the switch. Option Compare Text makes string comparisons here, such as the check against
' the "other" region name, use text comparison.
Option Compare Text
Imports System.Data.OleDb
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Par grids for courses 1 to 3, indexed by hole 0 to 8, as the clear loops show.
    ''' </summary>
    Private txtParC1 As TextBoxArrayOnPanel
    Private txtHdcpC1 As TextBoxArrayOnPanel
    Private txtParC2 As TextBoxArrayOnPanel
    Private txtHdcpC2 As TextBoxArrayOnPanel
    Private txtParC3 As TextBoxArrayOnPanel
    Private txtHdcpC3 As TextBoxArrayOnPanel
    ''' <summary>
    ''' Yardage grids for greens 1 and 2, cleared over indices 0 to 107 in CiClearInputData.
    ''' </summary>
    Private txtYardG1 As TextBoxArrayOnPanel
    Private txtYardG2 As TextBoxArrayOnPanel
    ''' <summary>
    ''' Per-green, per-course yardage sums, each holding four entries (indices 0 to 3), which are
    ''' cleared together.
    ''' </summary>
    Private txtYardSumG1C1 As TextBoxArrayOnPanel
    Private txtYardSumG1C2 As TextBoxArrayOnPanel
    Private txtYardSumG1C3 As TextBoxArrayOnPanel
    Private txtYardSumG2C1 As TextBoxArrayOnPanel
    Private txtYardSumG2C2 As TextBoxArrayOnPanel
    Private txtYardSumG2C3 As TextBoxArrayOnPanel
    ''' <summary>
    ''' Course-rate grids per green for course pairs 1-2, 1-3 and 2-3, four entries each; the Slp
    ''' arrays below have the same shape.
    ''' </summary>
    Private txtRateG1C12 As TextBoxArrayOnPanel
    Private txtRateG1C13 As TextBoxArrayOnPanel
    Private txtRateG1C23 As TextBoxArrayOnPanel
    Private txtRateG2C12 As TextBoxArrayOnPanel
    Private txtRateG2C13 As TextBoxArrayOnPanel
    Private txtRateG2C23 As TextBoxArrayOnPanel
    Private txtSlpG1C12 As TextBoxArrayOnPanel
    Private txtSlpG1C13 As TextBoxArrayOnPanel
    Private txtSlpG1C23 As TextBoxArrayOnPanel
    Private txtSlpG2C12 As TextBoxArrayOnPanel
    Private txtSlpG2C13 As TextBoxArrayOnPanel
    Private txtSlpG2C23 As TextBoxArrayOnPanel

    ''' <summary>
    ''' Written back into txtJGARateName whenever the input is cleared.
    ''' </summary>
    Private Const JGACourseRateName As String = "JGAコースレート"

    ''' <summary>
    ''' Set True by btnShowLastScore_Click just before it switches to the score tab.
    ''' </summary>
    Private ScorePageFromCourse As Boolean

    ''' <summary>
    ''' Reset to False each time a club is loaded from the list.
    ''' </summary>
    Private CiReadNoEdit As Boolean
    ''' <summary>
    ''' Tee-name preset index, stepped 1 to 5 and back to 0 by Ctrl-clicks on lblTeeName.
    ''' </summary>
    Private TeeOptionNameN As Integer  'Teeオプション実装とりあえず
    ''' <summary>
    ''' When True, each list-navigation handler first saves through CiUpdateClubData and gives up if
    ''' that returns False; it is cleared after a club is loaded.
    ''' </summary>
    Private CourceDataChangedFlag As Boolean

    Friend WithEvents txtCiClubMemo As System.Windows.Forms.TextBox
    Friend WithEvents txtClubNote As System.Windows.Forms.TextBox
    Friend WithEvents txtClubFax As System.Windows.Forms.TextBox
    Friend WithEvents txtClubTel As System.Windows.Forms.TextBox
    Friend WithEvents txtClubAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtClubYuubin As System.Windows.Forms.TextBox
    Friend WithEvents txtParTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtParTotalC As System.Windows.Forms.TextBox
    Friend WithEvents txtParTotalB As System.Windows.Forms.TextBox
    Friend WithEvents txtParTotalA As System.Windows.Forms.TextBox
    Friend WithEvents txtClubName As System.Windows.Forms.TextBox
    Friend WithEvents rbtn2Green As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn18Hall As System.Windows.Forms.RadioButton
    Friend WithEvents txtClubHomePage As System.Windows.Forms.TextBox
    Friend WithEvents dvCourseInfo As System.Data.DataView
    Friend WithEvents txtClubFurigana As System.Windows.Forms.TextBox
    Friend WithEvents txtYardG2T1Total As System.Windows.Forms.TextBox
    Friend WithEvents txtYardG2T0Total As System.Windows.Forms.TextBox
    Friend WithEvents txtYardG2T3Total As System.Windows.Forms.TextBox
    Friend WithEvents txtYardG2T2Total As System.Windows.Forms.TextBox
    Friend WithEvents txtYardG1T1Total As System.Windows.Forms.TextBox
    Friend WithEvents txtYardG1T0Total As System.Windows.Forms.TextBox
    Friend WithEvents txtYardG1T3Total As System.Windows.Forms.TextBox
    Friend WithEvents txtYardG1T2Total As System.Windows.Forms.TextBox
    Friend WithEvents txtTeeName3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTeeName2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTeeName1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTeeName0 As System.Windows.Forms.TextBox
    Friend WithEvents txtCourseNameC3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCourseNameC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCourseNameC1 As System.Windows.Forms.TextBox
    Friend WithEvents lblCourseInfoUpdateState As System.Windows.Forms.Label
    Friend WithEvents cmbG1Grass As System.Windows.Forms.ComboBox
    Friend WithEvents cmbG2Grass As System.Windows.Forms.ComboBox
    Friend WithEvents lblPageTopMsg As System.Windows.Forms.Label
    Friend WithEvents cmbG1Name As System.Windows.Forms.ComboBox
    Friend WithEvents cmbG2Name As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Mode 1 shows played clubs, most recently played first. Mode 2 matches a region by the first
    ''' two characters of KenMei against the start of Address. For example, KenMei "北海道" gives the
    ''' filter "(Address like '北海%') AND (Deleted = False)". Mode 2 with KenMei shorter than two
    ''' characters, like any other mode, falls to the last branch and shows every non-deleted club.
    ''' </summary>
    Private Sub SetClubKensakuFilter(ByVal Mode As Byte, ByVal KenMei As String)

        Dim i As Integer
        Dim KenTemp As String
        Dim StrTemp As String = ""

        Try
            If Mode = 1 Then
                dvCourseInfo.RowFilter = "(PlayInfoID>0) AND (Deleted = False)"
                dvCourseInfo.Sort = "LastPlayDate DESC, Furigana"
            ElseIf Mode = 2 AndAlso KenMei.Length >= 2 Then
                ' The catch-all region name lists clubs whose address starts with none of the
                ' KenList prefixes.
                If KenMei <> "その他" Then
                    KenTemp = KenMei.Substring(0, 2)
                    dvCourseInfo.RowFilter = "(Address like '" & KenTemp & "%') AND (Deleted = False)"
                    dvCourseInfo.Sort = "Furigana"
                Else
                    StrTemp = "(Deleted = False)"
                    ' Each pass appends one NOT clause and reassigns RowFilter, so after the last
                    ' pass the filter excludes every prefix in KenList.
                    For i = 0 To Module1.KenList.Length - 1
                        KenTemp = KenList(i).Substring(0, 2)
                        StrTemp = StrTemp & " AND NOT(Address like '" & KenTemp & "%')"
                        dvCourseInfo.RowFilter = StrTemp
                        dvCourseInfo.Sort = "Furigana"
                    Next
                End If
            Else
                dvCourseInfo.RowFilter = "Deleted = False"
                dvCourseInfo.Sort = "Furigana"
            End If
            ' The clause is appended to whatever filter the branch above set, so every branch must
            ' assign RowFilter first. It hides rows whose CourseOpt4 is '0' but keeps rows where
            ' it is null, because comparisons with null are not true in a DataView filter.
            dvCourseInfo.RowFilter = dvCourseInfo.RowFilter & " And (NOT(CourseOpt4='0') OR (CourseOpt4 is NULL))"
            ' Selects and loads the first row of the new view, or clears the selection if the view
            ' is empty.
            Call CiSetClubNameSelect(0)
        Catch ex As Exception
            ' The empty message with Err.Description as the title puts the error text in the title
            ' bar.
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the list to dvCourseInfo, so later filter changes show up in the list without
    ''' rebinding. Any exception is swallowed.
    ''' </summary>
    Private Sub CiSetClubKensakuList()
        Try
            Me.lstCiClubNameKensaku.DataSource = Me.dvCourseInfo
            Me.lstCiClubNameKensaku.DisplayMember = "ClubName"
            Me.lstCiClubNameKensaku.SelectedIndex = -1
            Me.lstCiClubNameKensaku.SelectedItem = Nothing
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' SelIndex must be below dvCourseInfo.Count. The ID is read back through the list's
    ''' SelectedIndex, which matches the view row because the list is bound to the view.
    ''' </summary>
    Private Sub CiSetClubNameSelect(ByVal SelIndex As Integer)
        Dim ClubID As Integer
        If Me.dvCourseInfo.Count = 0 Then
            Me.lstCiClubNameKensaku.SelectedIndex = -1
            Me.lstCiClubNameKensaku.SelectedItem = Nothing
        Else
            Me.lstCiClubNameKensaku.SelectedIndex = SelIndex
            ClubID = CInt(Me.dvCourseInfo.Item(Me.lstCiClubNameKensaku.SelectedIndex)("ID"))
            CiReadClubData(ClubID)
            ' Both flags are cleared after loading, so the freshly loaded data does not count as
            ' an unsaved edit.
            CourceDataChangedFlag = False
            CiReadNoEdit = False
            Call CiSetCourseInfoCurrentID(ClubID)
        End If
    End Sub

    ''' <summary>
    ''' Clubs that have play records are soft-deleted by setting Deleted to True. Clubs without play
    ''' records are removed from T_CourseInfo, and CiCleanGarbageFromCourseTables is called with
    ''' their ID.
    ''' </summary>
    Private Sub btnDeleteCourseInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteCourseInfo.Click
        Dim ClubNameS As String
        Dim SelectedIndex As Integer
        Dim ClubID As Integer
        Dim PIDRows() As DataRow
        Dim Msg As String
        Dim PdFlag As Boolean = False
        Try
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            ' Exit Sub inside the Try still runs the Finally block, so the wait cursor is restored
            ' on every early exit.
            If Me.dvCourseInfo.Count = 0 Then
                Exit Sub
            End If

            SelectedIndex = Me.lstCiClubNameKensaku.SelectedIndex
            If SelectedIndex >= 0 Then
                ClubNameS = CStr(Me.dvCourseInfo.Item(SelectedIndex)("ClubName"))
                Msg = "「" & ClubNameS & "｣ の全データを削除します。" & vbCrLf & vbCrLf & "このコースのプレイデータがある場合は、削除せずゴルフ場名を変更することを推奨します。" & vbCrLf & vbCrLf & " 削除しますか　？"
                If MsgBox(Msg, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
                ClubID = CInt(Me.dvCourseInfo.Item(SelectedIndex)("ID"))
                ' ClubID is compared as a quoted string in the Select expression; an empty result
                ' means no round was recorded at this club.
                PIDRows = DsRalvaNia1.T_PlayInfo.Select("ClubID = '" & CStr(ClubID) & "' ", "")
                If PIDRows.Length <= 0 Then
                    Me.dvCourseInfo.Item(SelectedIndex).Delete()
                    daCourseInfoA.Update(Me.DsRalvaNia1, "T_CourseInfo")
                    CiCleanGarbageFromCourseTables(ClubID)
                Else
                    Me.dvCourseInfo.Item(SelectedIndex)("Deleted") = True
                    ' EndEdit commits the pending Deleted value so that Update writes it; the
                    ' Count guard avoids indexing an empty view.
                    If Me.dvCourseInfo.Count > 0 Then
                        Me.dvCourseInfo.Item(SelectedIndex).EndEdit()
                    End If
                    daCourseInfoA.Update(Me.DsRalvaNia1, "T_CourseInfo")
                End If
                ' After either kind of delete, the screen is rebuilt through CiUpdateClubData,
                ' CiInitGamen and GetCourseVerNo, in that order.
                Call CiUpdateClubData()
                Call CiInitGamen()
                Call GetCourseVerNo()
            Else
                MsgBox("削除するゴルフ場を選択してください")
            End If
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Clears the nine par boxes of each of the three courses and the par totals. The handicap
    ''' boxes are left alone.
    ''' </summary>
    Private Sub btnCiClearPar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCiClearPar.Click
        Dim i As Integer
        For i = 0 To 8
            Me.txtParC1(i).Text = ""
            Me.txtParC2(i).Text = ""
            Me.txtParC3(i).Text = ""
        Next
        Me.txtParTotalA.Text = ""
        Me.txtParTotalB.Text = ""
        Me.txtParTotalC.Text = ""
        Me.txtParTotal.Text = ""
    End Sub

    ''' <summary>
    ''' Clears only the handicap boxes; unlike pars, they have no total fields.
    ''' </summary>
    Private Sub btnCiClearHDCP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCiClearHDCP.Click
        Dim i As Integer
        For i = 0 To 8
            Me.txtHdcpC1(i).Text = ""
            Me.txtHdcpC2(i).Text = ""
            Me.txtHdcpC3(i).Text = ""
        Next
    End Sub

    ''' <summary>
    ''' The test is for equality with Keys.Control, so it runs only when Control alone is held;
    ''' Ctrl+Shift does nothing. Each valid click moves the index 0→1→…→5→0. Because the field
    ''' starts at 0, the first click shows preset 1.
    ''' </summary>
    Private Sub lblTeeName_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTeeName.MouseDown

        If (System.Windows.Forms.Control.ModifierKeys <> System.Windows.Forms.Keys.Control) Then Exit Sub
        If TeeOptionNameN < 5 Then
            TeeOptionNameN = TeeOptionNameN + 1
        Else
            TeeOptionNameN = 0
        End If
        Select Case TeeOptionNameN
            Case 0
                ' Preset 0 restores the defaults from the first T_Init row. A null column leaves
                ' that box's current text unchanged.
                If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName0"))) Then
                    Me.txtTeeName0.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName0"))
                End If
                If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName1"))) Then
                    Me.txtTeeName1.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName1"))
                End If
                If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName2"))) Then
                    Me.txtTeeName2.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName2"))
                End If
                If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName3"))) Then
                    Me.txtTeeName3.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName3"))
                End If

            Case 1  'V8+SGT
                Me.txtTeeName0.Text = "Back"
                Me.txtTeeName1.Text = "Regular"
                Me.txtTeeName2.Text = "Front1"
                Me.txtTeeName3.Text = "Front2"
            Case 2  '日本+SGT 1
                Me.txtTeeName0.Text = "Back"
                Me.txtTeeName1.Text = "Regular"
                Me.txtTeeName2.Text = "Front"
                Me.txtTeeName3.Text = "Senior"
            Case 3  '日本+SGT 2
                Me.txtTeeName0.Text = "Champion"
                Me.txtTeeName1.Text = "Back"
                Me.txtTeeName2.Text = "Regular"
                Me.txtTeeName3.Text = "Front"
            Case 4  '日本+SGT 3
                Me.txtTeeName0.Text = "Champion"
                Me.txtTeeName1.Text = "Back"
                Me.txtTeeName2.Text = "Regular"
                Me.txtTeeName3.Text = "Ladies"
            Case 5  'TaylorMade
                Me.txtTeeName0.Text = "Black"
                Me.txtTeeName1.Text = "Blue"
                Me.txtTeeName2.Text = "White"
                Me.txtTeeName3.Text = "Red"
        End Select
        ' The chosen names are passed on through CiCopyTextBoxValue, which is also called after a
        ' full clear.
        Call CiCopyTextBoxValue()
    End Sub

    ''' <summary>
    ''' Returns every input to its new-club state: 18 holes, two greens, empty grids and totals, and
    ''' defaults from the first T_Init row. That row must exist, because Rows(0) is read without a
    ''' check.
    ''' </summary>
    Private Sub CiClearInputData()
        Dim GrCount As Byte
        Dim i As Byte
        Dim CountP As Byte
        Dim TempGreen As TextBoxArrayOnPanel

        Me.rbtn18Hall.Checked = True
        Me.rbtn2Green.Checked = True
        For i = 0 To 8
            Me.txtParC1(i).Text = ""
            Me.txtParC2(i).Text = ""
            Me.txtParC3(i).Text = ""
            Me.txtHdcpC1(i).Text = ""
            Me.txtHdcpC2(i).Text = ""
            Me.txtHdcpC3(i).Text = ""
        Next

        Me.txtParTotalA.Text = ""
        Me.txtParTotalB.Text = ""
        Me.txtParTotalC.Text = ""
        Me.txtParTotal.Text = ""

        Me.txtClubName.Text = ""
        Me.lblCiOldCourseName.Text = ""
        Me.txtClubFurigana.Text = ""

        Me.txtClubYuubin.Text = ""
        Me.txtClubAddress.Text = ""
        Me.txtClubTel.Text = ""
        Me.txtClubFax.Text = ""
        Me.txtClubHomePage.Text = "http://www."
        Me.txtClubNote.Text = ""

        Me.chkCiDisableClub.Checked = False
        Me.txtCiClubMemo.Text = ""

        Me.txtCourseNameC1.Text = ""
        Me.txtCourseNameC2.Text = ""
        Me.txtCourseNameC3.Text = ""

        ' Green names, grass types and tee names are taken from T_Init only when the column is not
        ' null; otherwise the previous text stays.
        If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("GreenName1"))) Then
            Me.cmbG1Name.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("GreenName1"))
        End If
        If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("GreenName2"))) Then
            Me.cmbG2Name.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("GreenName2"))
        End If

        If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("GreenGrass1"))) Then
            Me.cmbG1Grass.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("GreenGrass1"))
        End If
        If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("GreenGrass2"))) Then
            Me.cmbG2Grass.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("GreenGrass2"))
        End If

        If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName0"))) Then
            Me.txtTeeName0.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName0"))
        End If
        If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName1"))) Then
            Me.txtTeeName1.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName1"))
        End If
        If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName2"))) Then
            Me.txtTeeName2.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName2"))
        End If
        If Not (IsDBNull(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName3"))) Then
            Me.txtTeeName3.Text = CStr(Me.DsRalvaNia1.T_Init.Rows(0)("TeeName3"))
        End If

        For i = 0 To 107
            Me.txtYardG1(i).Text = ""
            Me.txtYardG2(i).Text = ""
        Next
        ' Assigned before the loop so the variable is never Nothing when it is indexed. The nested
        ' loop then visits the six sum arrays G1C1 to G2C3 in order and blanks entries 0 to 3 of
        ' each, matching the four tee totals below.
        TempGreen = Me.txtYardSumG1C1
        For GrCount = 1 To 2
            For i = 1 To 3
                Select Case GrCount
                    Case 1
                        Select Case i
                            Case 1
                                TempGreen = Me.txtYardSumG1C1
                            Case 2
                                TempGreen = Me.txtYardSumG1C2
                            Case 3
                                TempGreen = Me.txtYardSumG1C3
                        End Select
                    Case 2
                        Select Case i
                            Case 1
                                TempGreen = Me.txtYardSumG2C1
                            Case 2
                                TempGreen = Me.txtYardSumG2C2
                            Case 3
                                TempGreen = Me.txtYardSumG2C3
                        End Select
                End Select
                For CountP = 0 To 3
                    TempGreen(CountP).Text = ""
                Next
            Next

        Next
        Me.txtYardG1T0Total.Text = ""
        Me.txtYardG1T1Total.Text = ""
        Me.txtYardG1T2Total.Text = ""
        Me.txtYardG1T3Total.Text = ""
        Me.txtYardG2T0Total.Text = ""
        Me.txtYardG2T1Total.Text = ""
        Me.txtYardG2T2Total.Text = ""
        Me.txtYardG2T3Total.Text = ""

        ' Cases 1 to 6 select the rate arrays and 7 to 12 the slope arrays, each ordered green 1
        ' then green 2 and course pairs 12, 13, 23; every array has four entries cleared.
        Dim TempGreen1 As TextBoxArrayOnPanel
        TempGreen1 = Me.txtRateG1C12
        For GrCount = 1 To 12
            Select Case GrCount
                Case 1
                    TempGreen1 = Me.txtRateG1C12
                Case 2
                    TempGreen1 = Me.txtRateG1C13
                Case 3
                    TempGreen1 = Me.txtRateG1C23
                Case 4
                    TempGreen1 = Me.txtRateG2C12
                Case 5
                    TempGreen1 = Me.txtRateG2C13
                Case 6
                    TempGreen1 = Me.txtRateG2C23
                Case 7
                    TempGreen1 = Me.txtSlpG1C12
                Case 8
                    TempGreen1 = Me.txtSlpG1C13
                Case 9
                    TempGreen1 = Me.txtSlpG1C23
                Case 10
                    TempGreen1 = Me.txtSlpG2C12
                Case 11
                    TempGreen1 = Me.txtSlpG2C13
                Case 12
                    TempGreen1 = Me.txtSlpG2C23
            End Select
            For CountP = 0 To 3
                TempGreen1(CountP).Text = ""
            Next
        Next
        ' The rate-name box goes back to its default text and is highlighted in light green.
        Me.txtJGARateName.Text = JGACourseRateName
        Me.txtJGARateName.BackColor = Color.LightGreen

    End Sub

    Private Sub CiInitGamen()
        '特殊用｢新しいコース｣選択でデータクリア
        Call CiClearInputData()
        ' The view's own selection is cleared last, after the copy and control-state calls, so the
        ' screen shows no selected club. Focus then moves to the club name for typing.
        Call CiSetCourseInfoCurrentID(-2) 'データ更新時、新しいコースのまま
        Call CiCopyTextBoxValue()
        Call CiCopyLblGreen()
        Call CiSetControl()
        btnShowLastScore.Enabled = False
        Me.lstCiClubNameKensaku.SelectedIndex = -1
        Me.lstCiClubNameKensaku.SelectedItem = Nothing
        txtClubName.Select()

    End Sub

    ''' <summary>
    ''' Clicking the label steps to the next club. Pending edits are saved first, and the step is
    ''' abandoned if saving fails. On the last item it beeps twice and stays put. With no selection
    ''' (-1), the step lands on index 0.
    ''' </summary>
    Private Sub lblCiClubNameKensaku_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblCiClubNameKensaku.MouseUp
        Dim ClubID As Integer
        Dim ClubFullName As String
        Dim Kensaku As String
        Dim i As Integer
        Dim j As Integer
        If (CourceDataChangedFlag = True) AndAlso (CiUpdateClubData() = False) Then Exit Sub
        If Me.lstCiClubNameKensaku.SelectedIndex = Me.lstCiClubNameKensaku.Items.Count - 1 Then
            Console.Beep(500, 300)
            Console.Beep(500, 300)
            Exit Sub
        End If
        Me.lstCiClubNameKensaku.SelectedIndex += 1
        ClubID = CInt(Me.dvCourseInfo.Item(Me.lstCiClubNameKensaku.SelectedIndex)("ID"))
        CiReadClubData(ClubID)
        ' The view is searched again for the loaded ID and that index is reselected, so the
        ' highlight follows the club even if its position in the view has changed.
        For i = 0 To dvCourseInfo.Count - 1
            If CInt(dvCourseInfo.Item(i)("ID")) = ClubID Then
                Exit For
            End If
        Next

        Me.lstCiClubNameKensaku.SelectedIndex = i
        CiReadNoEdit = False
        Call CiSetCourseInfoCurrentID(ClubID)
        ClubFullName = CStr(Me.dvCourseInfo.Item(i)("ClubName"))
        ' Copies the club name up to the first full-width "（" to the clipboard. For example,
        ' "Aカントリー（Bコース）" copies "Aカントリー", and a name without a bracket is copied whole.
        j = ClubFullName.IndexOf("（", 0)
        If j = -1 Then
            Kensaku = ClubFullName
        Else
            Kensaku = ClubFullName.Substring(0, j)
        End If
        Clipboard.SetDataObject(Kensaku, True)
        ' Three short high beeps signal that the newly reached club is marked as disabled.
        If Me.chkCiDisableClub.Checked Then
            Console.Beep(2000, 50)
            Console.Beep(2000, 50)
            Console.Beep(2000, 50)
        End If
    End Sub

    ''' <summary>
    ''' Loads the clicked club, first saving any pending edits. The ID is captured before the save,
    ''' so the clicked club is the one loaded even if saving changes the view.
    ''' </summary>
    Private Sub lstClubNameKensaku_Mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstCiClubNameKensaku.MouseUp
        Dim ClubID As Integer
        Dim ClubFullName As String
        Dim Kensaku As String
        Dim i As Integer
        Dim j As Integer
        Dim ReadNoEditFlag As Boolean = False
        Dim IndexTemp As Integer = -1   'MouseDown-MouseUp間のSelectIndex一時保存

        If Me.lstCiClubNameKensaku.SelectedIndex < 0 Then Exit Sub
        ClubID = CInt(Me.dvCourseInfo.Item(Me.lstCiClubNameKensaku.SelectedIndex)("ID"))
        If Me.CourceDataChangedFlag = True Then
            If CiUpdateClubData() = False Then Exit Sub
            Me.CourceDataChangedFlag = False
        End If
        CiReadClubData(ClubID)

        For i = 0 To Me.dvCourseInfo.Count - 1
            If CInt(Me.dvCourseInfo.Item(i)("ID")) = ClubID Then
                Exit For
            End If
        Next

        Me.lstCiClubNameKensaku.SelectedIndex = i
        ' With Shift alone held, the club's data is loaded but the current ID is set to -2 and the
        ' name fields are blanked, so the data can be entered under a new club name, as the status
        ' label prompts.
        If (System.Windows.Forms.Control.ModifierKeys = Windows.Forms.Keys.Shift) Then
            Call CiSetCourseInfoCurrentID(-2)
            Me.txtClubName.Text = ""
            Me.lblCiOldCourseName.Text = ""
            Me.txtClubFurigana.Text = ""
            Me.lblCourseInfoUpdateState.Text = "新しいゴルフ場名を入力して下さい。"
            Me.lblCourseInfoUpdateState.Visible = True
        Else
            CiReadNoEdit = False
            Call CiSetCourseInfoCurrentID(ClubID)
        End If

        ' Same clipboard rule as the label handler: the text before the first full-width bracket,
        ' or the whole name.
        ClubFullName = CStr(Me.dvCourseInfo.Item(i)("ClubName"))
        j = ClubFullName.IndexOf("（", 0)
        If j = -1 Then
            Kensaku = ClubFullName
        Else
            Kensaku = ClubFullName.Substring(0, j)
        End If
        Clipboard.SetDataObject(Kensaku, True)


    End Sub

    ''' <summary>
    ''' Each press on the list disables the last-score button; none of the list handlers here turn
    ''' it back on.
    ''' </summary>
    Private Sub lstClubNameKensaku_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstCiClubNameKensaku.MouseDown

        btnShowLastScore.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the score tab on the most recent round played at the selected club. Rows.Find looks
    ''' the ID up by T_CourseInfo's primary key.
    ''' </summary>
    Private Sub btnShowLastScore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowLastScore.Click
        Dim Row As System.Data.DataRow
        Dim ClubID As Integer
        Dim PlayInfoID As Integer
        Dim ClubNameTemp As String = ""

        Try
            ClubID = CInt(Me.dvCourseInfo.Item(Me.lstCiClubNameKensaku.SelectedIndex)("ID"))
            Row = Me.DsRalvaNia1.T_CourseInfo.Rows.Find(ClubID)
            If Row Is Nothing Then
                MsgBox("このコースでのプレイデータはありません。")
                Exit Sub
            End If
            If Not (IsDBNull(Row.Item("ClubName"))) Then
                ClubNameTemp = CStr(Row.Item("ClubName"))
            End If

            Me.lblPageTopMsg.Text = "「" & ClubNameTemp & "」 前回のスコアカード。"
            ' The play list is filtered to this club and sorted newest first, so item 0 is the
            ' latest round and Count is the number of rounds shown.
            Me.dvPlayInfo.RowFilter = "ClubID='" & CStr(ClubID) & "'"
            Me.dvPlayInfo.Sort = "Date DESC"
            Me.ScorePageFromCourse = True
            ' The header is masked and the tab switched before the first row is selected and its
            ' play info and scores are read, because the later calls work on that selected round.
            Call MaskPageHeader(True)
            Me.tabRalvaNia.SelectedTab = Me.tpgScore
            Call dgrdPlayInfoSelect(0)
            PlayInfoID = CInt(Me.dvPlayInfo.Item(0)("ID"))
            Call ScReadPlayInfo(PlayInfoID)
            Me.lblPlayInfoRndN.Text = CStr(Me.dvPlayInfo.Count)
            Call ScReadPlayScore()
            Call ScSetCourseData(-1)
            ' In user data mode 3, ScSetCompeCkeckChange also runs after the course data is set.
            If UserDataMode = 3 Then
                Call ScSetCompeCkeckChange()
            End If

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

End Class
