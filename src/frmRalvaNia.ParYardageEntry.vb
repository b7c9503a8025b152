' Handles entry of par, handicap and yardage figures on the course form: it moves focus between
' hole boxes, checks handicap values, keeps nine-hole and full totals up to date, builds the
' yardage grid at run time and mirrors names into the yardage page. Hole boxes are found by their
' Tag, which holds a hole index, and rbtn18Hall decides whether two nine-hole courses or three are
' in play; this changes both navigation and validation. CiPlaceTxtYard must run before YdG1Total
' or YdG2Total, because those read the box arrays it creates. HalfDataCmplt is the shared test
' that a run of nine boxes is fully numeric before a total is shown.
Option Compare Text
Imports System.Data.OleDb
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves focus forward after Enter. The Tag of each par or handicap box holds its hole number,
    ''' so the next box is normally the one tagged HallNo + 1. The last box of each nine-box row has
    ''' its own jump instead. In 18-hole mode only courses 1 and 2 are used, so par course 2 leads
    ''' to handicap course 1, and handicap course 2 ends navigation.
    ''' </summary>
    Private Sub CiSelectNextKey(ByVal txt As TextBox) 'Enter key control

        Dim i As Integer
        Dim HallNo As Integer

        ' Tag is an Object holding the hole number; assigning it to an Integer converts it
        ' implicitly, so every box passed in needs a numeric Tag.
        HallNo = txt.Tag
        If txt Is txtParC1(8) Then 'Front out
            txtParC2(0).Select()
        ElseIf txt Is txtParC2(8) Then
            If rbtn18Hall.Checked = True Then 'Back out
                txtHdcpC1(0).Select()
            Else
                txtParC3(0).Select()
            End If
        ElseIf txt Is txtParC3(8) Then
            txtHdcpC1(0).Select()
        ElseIf txt Is txtHdcpC1(8) Then
            txtHdcpC2(0).Select()
        ElseIf txt Is txtHdcpC2(8) Then
            If rbtn18Hall.Checked = True Then
                Exit Sub
            Else
                txtHdcpC3(0).Select()
            End If
        ElseIf txt Is txtHdcpC3(8) Then
            Exit Sub
        Else
            ' Scans the same index in all six arrays. The loop does not stop at a match, so if
            ' several boxes carry the wanted Tag, the last one selected keeps focus.
            For i = 0 To 8
                If CInt(txtParC1(i).Tag) = HallNo + 1 Then
                    txtParC1(i).Select()
                ElseIf CInt(txtParC2(i).Tag) = HallNo + 1 Then
                    txtParC2(i).Select()
                ElseIf CInt(txtParC3(i).Tag) = HallNo + 1 Then
                    txtParC3(i).Select()
                ElseIf CInt(txtHdcpC1(i).Tag) = HallNo + 1 Then
                    txtHdcpC1(i).Select()
                ElseIf CInt(txtHdcpC2(i).Tag) = HallNo + 1 Then
                    txtHdcpC2(i).Select()
                ElseIf CInt(txtHdcpC3(i).Tag) = HallNo + 1 Then
                    txtHdcpC3(i).Select()
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Mirror of CiSelectNextKey for moving backward. The first box of courses 2 and 3 jumps to box
    ''' 8 of the previous course in the same row, and anything else selects the box tagged HallNo -
    ''' 1.
    ''' </summary>
    Private Sub CiSelectBackKey(ByVal txt As TextBox)

        Dim i As Integer
        Dim HallNo As Integer

        HallNo = txt.Tag
        If txt Is txtParC3(0) Then 'Front out
            txtParC2(8).Select()
        ElseIf txt Is txtParC2(0) Then
            txtParC1(8).Select()
        ElseIf txt Is txtHdcpC3(0) Then
            txtHdcpC2(8).Select()
        ElseIf txt Is txtHdcpC2(0) Then
            txtHdcpC1(8).Select()
            'No case for ParC1(0), HDCPC1(0)
        ElseIf txt Is txtParC1(0) Or txt Is txtHdcpC1(0) Then
            Exit Sub
        Else
            For i = 0 To 8
                If CInt(txtParC1(i).Tag) = HallNo - 1 Then
                    txtParC1(i).Select()
                ElseIf CInt(txtParC2(i).Tag) = HallNo - 1 Then
                    txtParC2(i).Select()
                ElseIf CInt(txtParC3(i).Tag) = HallNo - 1 Then
                    txtParC3(i).Select()
                ElseIf CInt(txtHdcpC1(i).Tag) = HallNo - 1 Then
                    txtHdcpC1(i).Select()
                ElseIf CInt(txtHdcpC2(i).Tag) = HallNo - 1 Then
                    txtHdcpC2(i).Select()
                ElseIf CInt(txtHdcpC3(i).Tag) = HallNo - 1 Then
                    txtHdcpC3(i).Select()
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Selects the whole text when a par or handicap box gets focus, so typing replaces the old
    ''' value.
    ''' </summary>
    Private Sub txtParHdcp_EnterHandler(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim CurTextBox As TextBox

        CurTextBox = sender
        CurTextBox.SelectionStart = 0
        CurTextBox.SelectionLength = CurTextBox.TextLength

    End Sub
    ''' <summary>
    ''' A mouse click places the caret and clears the selection made on Enter, so the whole text is
    ''' selected again on MouseUp.
    ''' </summary>
    Private Sub txtParHdcp_MouseUpHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim CurTextBox As TextBox

        CurTextBox = sender
        CurTextBox.SelectionStart = 0
        CurTextBox.SelectionLength = CurTextBox.TextLength

    End Sub
    ''' <summary>
    ''' Checks a handicap entry and returns whether to keep it. Non-numeric text is rejected
    ''' silently. A value out of range or already used brings up a message; on the OK/Cancel
    ''' prompts, OK accepts the value and Cancel rejects it.
    ''' </summary>
    Private Function CiCheckHdcp(ByVal txt As TextBox) As Boolean

        Dim FrontFlag As Boolean
        Dim i As Integer

        If Not IsNumeric(txt.Text) Then Return False
        ' 18-hole mode ranks handicaps 1 to 18 across courses 1 and 2 together. An out-of-range
        ' value is rejected outright, and any other box in either course holding the same value
        ' (the box itself is skipped) asks for confirmation. Example: entering 5 while
        ' txtHdcpC2(3) holds 5 brings up the duplicate prompt.
        If rbtn18Hall.Checked Then 'One course
            If CInt(txt.Text) < 1 Or CInt(txt.Text) > 18 Then
                MsgBox("HDCPの値が異常です。")
                Return False
            End If
            For i = 0 To 8
                If Not txt Is txtHdcpC1(i) Then
                    If IsNumeric(txtHdcpC1(i).Text) Then
                        If CInt(txt.Text) = CInt(txtHdcpC1(i).Text) Then
                            If MsgBox("同じHDCPの値があります。", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                    End If
                End If
                If Not txt Is txtHdcpC2(i) Then
                    If IsNumeric(txtHdcpC2(i).Text) Then
                        If CInt(txt.Text) = CInt(txtHdcpC2(i).Text) Then
                            If MsgBox("同じHDCPの値があります。", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                    End If
                End If
            Next
        Else
            ' In the other mode each course is ranked 1 to 9 on its own. An out-of-range value
            ' only asks for confirmation here.
            If CInt(txt.Text) < 1 Or CInt(txt.Text) > 9 Then
                If MsgBox("HDCPの値が異常です。", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                    Return True
                Else
                    Return False
                End If
            End If
            ' The box being checked is not skipped, so its own value counts as the first match.
            ' FrontFlag marks that match, and only a second box with the same value in the same
            ' course brings up the prompt. Equal values in different courses pass.
            FrontFlag = False
            For i = 0 To 8
                If IsNumeric(txtHdcpC1(i).Text) Then
                    If CInt(txt.Text) = CInt(txtHdcpC1(i).Text) Then
                        If FrontFlag Then '2回目のとき
                            If MsgBox("同じHDCPの値があります。", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                        FrontFlag = True
                    End If
                End If
            Next
            FrontFlag = False
            For i = 0 To 8
                If IsNumeric(txtHdcpC2(i).Text) Then
                    If CInt(txt.Text) = CInt(txtHdcpC2(i).Text) Then
                        If FrontFlag Then '2回目のとき
                            If MsgBox("同じHDCPの値があります。", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                        FrontFlag = True
                    End If
                End If
            Next
            FrontFlag = False
            For i = 0 To 8
                If IsNumeric(txtHdcpC3(i).Text) Then
                    If CInt(txt.Text) = CInt(txtHdcpC3(i).Text) Then
                        If FrontFlag Then '2回目のとき
                            If MsgBox("同じHDCPの値があります。", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                        FrontFlag = True
                    End If
                End If
            Next
        End If
        Return True

    End Function
    ''' <summary>
    ''' Fills the nine-hole par totals A, B and C. Each is blank until all nine boxes of that course
    ''' hold numbers. The overall total adds only A and B, so it appears only when both courses 1
    ''' and 2 are complete, and course 3 never enters it.
    ''' </summary>
    Private Sub CiGetParTotal()

        Dim i, j As Byte

        If HalfDataCmplt(txtParC1, 0) Then 'Front out
            j = 0
            For i = 0 To 8
                j = j + CByte(txtParC1(i).Text)
            Next
            txtParTotalA.Text = j
        Else
            txtParTotalA.Text = ""
        End If
        If HalfDataCmplt(txtParC2, 0) Then 'Back out
            j = 0
            For i = 0 To 8
                j = j + CByte(txtParC2(i).Text)
            Next
            txtParTotalB.Text = j
        Else
            txtParTotalB.Text = ""
        End If
        If HalfDataCmplt(txtParC3, 0) Then
            j = 0
            For i = 0 To 8
                j = j + CByte(txtParC3(i).Text)
            Next
            txtParTotalC.Text = j
        Else
            txtParTotalC.Text = ""
        End If
        ' This reads the totals just written to txtParTotalA and txtParTotalB, so it must stay
        ' after the per-course blocks.
        If HalfDataCmplt(txtParC1, 0) And HalfDataCmplt(txtParC2, 0) Then
            txtParTotal.Text = CByte(txtParTotalA.Text) + CByte(txtParTotalB.Text)
        Else
            txtParTotal.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Returns True only when the nine boxes from StartHall to StartHall + 8 all hold numeric text.
    ''' Example: StartHall 27 tests indexes 27 to 35, which is tee row 1 of course 1 in the yardage
    ''' grid.
    ''' </summary>
    Private Function HalfDataCmplt(ByVal txt As TextBoxArrayOnPanel, ByVal StartHall As Byte) As Boolean

        Dim i As Byte

        For i = StartHall To StartHall + 8
            If Not IsNumeric(txt(i).Text) Then Return False
        Next
        Return True

    End Function
    ''' <summary>
    ''' Deletes, in every course table except T_CourseInfo, the rows whose ID equals the given
    ''' course info ID. It then writes each table back through its adapter, so the rows are removed
    ''' from the database as well as from the DataSet.
    ''' </summary>
    Private Sub CiCleanGarbageFromCourseTables(ByVal CouseInfoID As Integer)

        Dim i, j As Integer
        Dim TblName As String
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable

        da = New OleDbDataAdapter
        Try
            For i = 0 To CourseTables.Length - 1
                TblName = CourseTables(i)
                ' Under Option Compare Text this name test ignores case.
                If TblName = "T_CourseInfo" Then Continue For
                dt = DsRalvaNia1.Tables(TblName)
                For j = 0 To dt.Rows.Count - 1
                    If CInt(dt.Rows(j).Item("ID")) = CouseInfoID Then
                        dt.Rows(j).Delete()
                    End If
                Next
                ' Update runs once per table, after all of that table's rows have been marked for
                ' deletion.
                da = GetDataAdapter(TblName)
                da.Update(DsRalvaNia1, TblName)
            Next
        Catch ex As Exception
            ' Any failure stops the remaining tables. The error text is passed as the message box
            ' title, with an empty prompt.
            MsgBox("", , Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Radio buttons in one group both change state on a switch, so handling rbtn2Green alone
    ''' catches moves in either direction.
    ''' </summary>
    Private Sub rbtn2Green_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtn2Green.CheckedChanged

        CiCopyLblGreen()

    End Sub
    ''' <summary>
    ''' Refreshes the green labels whenever either green name box is validated.
    ''' </summary>
    Private Sub cmbG1G2Name_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbG1Name.Validated, cmbG2Name.Validated

        CiCopyLblGreen()

    End Sub
    ''' <summary>
    ''' With one green, the per-green labels on the yardage, rating and slope pages are blanked.
    ''' With two greens, each label shows its green's name.
    ''' </summary>
    Private Sub CiCopyLblGreen()

        If rbtn1Green.Checked Then
            lblYardG1.Text = ""
            lblYardG2.Text = ""
            lblRateG1.Text = ""
            lblRateG2.Text = ""
            lblSlpG1.Text = ""
            lblSlpG2.Text = ""
        Else
            lblYardG1.Text = cmbG1Name.Text
            lblYardG2.Text = cmbG2Name.Text
            lblRateG1.Text = cmbG1Name.Text
            lblRateG2.Text = cmbG2Name.Text
            lblSlpG1.Text = cmbG1Name.Text
            lblSlpG2.Text = cmbG2Name.Text
        End If

    End Sub
    ''' <summary>
    ''' Copies the course and tee names into the yardage page headings. Both greens get the same
    ''' four tee names.
    ''' </summary>
    Private Sub CiCopyTextBoxValue()

        txtYardCourseNameC1.Text = txtCourseNameC1.Text
        txtYardCourseNameC2.Text = txtCourseNameC2.Text
        txtYardCourseNameC3.Text = txtCourseNameC3.Text

        txtG1TeeName0.Text = txtTeeName0.Text
        txtG1TeeName1.Text = txtTeeName1.Text
        txtG1TeeName2.Text = txtTeeName2.Text
        txtG1TeeName3.Text = txtTeeName3.Text
        txtG2TeeName0.Text = txtTeeName0.Text
        txtG2TeeName1.Text = txtTeeName1.Text
        txtG2TeeName2.Text = txtTeeName2.Text
        txtG2TeeName3.Text = txtTeeName3.Text

    End Sub
    Private Sub Citxt_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCourseNameC1.Validated, txtCourseNameC2.Validated, txtCourseNameC3.Validated, txtTeeName0.Validated, txtTeeName1.Validated, txtTeeName2.Validated, txtTeeName3.Validated

        CiCopyTextBoxValue()

    End Sub
    ''' <summary>
    ''' Adds furigana for the club name one keystroke at a time. KeyDown raises FuriganaCnvFlag for
    ''' ordinary keys, and this handler appends the converted reading to txtClubFurigana, then
    ''' lowers the flag so one key press adds at most one piece. Changes made while the form is
    ''' loading are ignored.
    ''' </summary>
    Private Sub txtClubName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClubName.TextChanged

        Dim OneFurigana As String = ""

        If Not FormLoadCompleted Then Exit Sub
        If Not FuriganaCnvFlag Then Exit Sub
        OneFurigana = ConvToFurigana(txtClubName)
        txtClubFurigana.Text = txtClubFurigana.Text & OneFurigana
        FuriganaCnvFlag = False

    End Sub
    Private Sub txtClubName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClubName.KeyDown

        ' Space, Backspace, Delete and Enter change or confirm text without adding a new reading,
        ' so they do not trigger an append.
        If e.KeyCode = Keys.Space Or e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Enter Then
            FuriganaCnvFlag = False
        Else
            FuriganaCnvFlag = True
        End If

    End Sub
    ''' <summary>
    ''' Builds the yardage grid for both greens. Each green gets 108 boxes: 4 tee rows of 27, that
    ''' is 3 courses of 9 holes. Each course also gets four read-only sum boxes, one per tee. Any
    ''' failure is shown in the message box title.
    ''' </summary>
    Private Sub CiPlaceTxtYard()

        Dim i, j, row, Gap, XSpc, YSpc, YardWid, WidCol1, WidCol2 As Integer
        Dim CurTxtYardColumn As TextBoxArrayOnPanel

        Try

            WidCol1 = 25
            WidCol2 = 35
            YardWid = 20
            XSpc = 2
            YSpc = 10
            Gap = 40

            ' The arrays are created on the panels, and then the panels are cleared of any earlier
            ' boxes before new ones are added, so calling this again rebuilds the grid instead of
            ' stacking boxes.
            txtYardG1 = New TextBoxArrayOnPanel(pnlYardG1)
            txtYardG2 = New TextBoxArrayOnPanel(pnlYardG2)
            txtYardSumG1C1 = New TextBoxArrayOnPanel(pnlYardG1)
            txtYardSumG1C2 = New TextBoxArrayOnPanel(pnlYardG1)
            txtYardSumG1C3 = New TextBoxArrayOnPanel(pnlYardG1)
            txtYardSumG2C1 = New TextBoxArrayOnPanel(pnlYardG2)
            txtYardSumG2C2 = New TextBoxArrayOnPanel(pnlYardG2)
            txtYardSumG2C3 = New TextBoxArrayOnPanel(pnlYardG2)

            pnlYardG1.Controls.Clear()
            pnlYardG2.Controls.Clear()

            For i = 0 To 107
                txtYardG1.AddNewTextBox()
                AddHandler txtYardG1(i).KeyUp, New System.Windows.Forms.KeyEventHandler(AddressOf txtYardG1_KeyUpHandler)
                AddHandler txtYardG1(i).Enter, New System.EventHandler(AddressOf txtYard_EnterHandler)
                AddHandler txtYardG1(i).MouseUp, New MouseEventHandler(AddressOf txtYard_MouseUpHandler)
                txtYardG1(i).Size = New System.Drawing.Size(WidCol1, YardWid)
                ' Despite its name, row is the course index (0 to 2) within a tee row, and j is
                ' the tee row (0 to 3). Example: i = 30 gives course 0, tee row 1, Left = 3*27 + 0
                ' = 81 and Top = 30.
                row = Int(i / 9) Mod 3
                j = Int(i / 27)
                txtYardG1(i).Left = ((i Mod 27) * (XSpc + WidCol1)) + (Gap * row)
                txtYardG1(i).Top = (YardWid + YSpc) * j
                txtYardG1(i).TextAlign = HorizontalAlignment.Right
                txtYardG1(i).MaxLength = 3
                txtYardG1(i).ImeMode = ImeMode.Off
                txtYardG1(i).BackColor = Color.White
                ' The Tag is the box's index, 0 to 107, in the green's grid.
                txtYardG1(i).Tag = i 'Holl No
                ' TabStop is off, so Tab never visits these boxes.
                txtYardG1(i).TabStop = False
            Next i

            For i = 0 To 107
                txtYardG2.AddNewTextBox()
                AddHandler txtYardG2(i).KeyUp, New System.Windows.Forms.KeyEventHandler(AddressOf txtYardG2_KeyUpHandler)
                AddHandler txtYardG2(i).Enter, New System.EventHandler(AddressOf txtYard_EnterHandler)
                AddHandler txtYardG2(i).MouseUp, New MouseEventHandler(AddressOf txtYard_MouseUpHandler)
                txtYardG2(i).Size = New System.Drawing.Size(WidCol1, YardWid)
                row = Int(i / 9) Mod 3
                j = Int(i / 27)
                txtYardG2(i).Left = ((i Mod 27) * (XSpc + WidCol1)) + (Gap * row)
                txtYardG2(i).Top = (YardWid + YSpc) * j
                txtYardG2(i).TextAlign = HorizontalAlignment.Right
                txtYardG2(i).MaxLength = 3
                txtYardG2(i).ImeMode = ImeMode.Off
                txtYardG2(i).BackColor = Color.White
                txtYardG2(i).Tag = i
                txtYardG2(i).TabStop = False
            Next i
            CurTxtYardColumn = txtYardSumG1C1
            For i = 1 To 2
                For j = 1 To 3
                    If i = 1 Then
                        Select Case j
                            Case 1
                                CurTxtYardColumn = txtYardSumG1C1
                            Case 2
                                CurTxtYardColumn = txtYardSumG1C2
                            Case 3
                                CurTxtYardColumn = txtYardSumG1C3
                        End Select
                    ElseIf i = 2 Then
                        Select Case j
                            Case 1
                                CurTxtYardColumn = txtYardSumG2C1
                            Case 2
                                CurTxtYardColumn = txtYardSumG2C2
                            Case 3
                                CurTxtYardColumn = txtYardSumG2C3
                        End Select
                    End If
                    For row = 0 To 3
                        CurTxtYardColumn.AddNewTextBox()
                        CurTxtYardColumn(row).Size = New System.Drawing.Size(WidCol2, YardWid)
                        ' Places each sum box just after its course's nine boxes, including the
                        ' 40-pixel gap between courses. Example: j = 2 gives 27*9*2 + 40 = 526,
                        ' right after course 2, which starts at 283.
                        CurTxtYardColumn(row).Left = ((WidCol1 + XSpc) * 9 * j) + (Gap * (j - 1))
                        CurTxtYardColumn(row).Top = (YardWid + YSpc) * row
                        CurTxtYardColumn(row).TextAlign = HorizontalAlignment.Right
                        CurTxtYardColumn(row).MaxLength = 4
                        CurTxtYardColumn(row).ImeMode = ImeMode.Off
                        CurTxtYardColumn(row).BackColor = Color.LightGray
                        CurTxtYardColumn(row).ReadOnly = True
                        CurTxtYardColumn(row).TabStop = False
                    Next
                Next j
            Next i

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Recomputes the subtotal for the nine-box block that holds txt in green 1. The block's
    ''' starting index, which is a multiple of 9 from 0 to 99, selects the course and tee row. When
    ''' course 1 or 2 changes, the tee's 18-hole total is refreshed from the matching subtotal of
    ''' the other course. The box passed in must belong to txtYardG1.
    ''' </summary>
    Private Sub YdG1Total(ByVal txt As TextBox)

        Dim i, j As Byte
        Dim FirstHoleNo As Byte
        Dim SumData As String
        Dim SigmaData As Integer

        FirstHoleNo = 255

        ' Finds the block start by searching blocks of nine. FirstHoleNo stays 255 until a match
        ' is found, and the outer loop exits as soon as it is set.
        For j = 0 To 99 Step 9
            For i = j To j + 8
                If txt Is txtYardG1(i) Then
                    FirstHoleNo = j
                    Exit For
                End If
            Next
            If FirstHoleNo < 255 Then Exit For
        Next

        If HalfDataCmplt(txtYardG1, FirstHoleNo) Then
            SigmaData = 0
            For i = FirstHoleNo To FirstHoleNo + 8
                SigmaData = SigmaData + CInt(txtYardG1(i).Text)
            Next
            ' The Integer sum becomes text here. An incomplete block gives an empty subtotal,
            ' which also blanks the tee total.
            SumData = SigmaData
        Else
            SumData = ""
        End If

        ' Starts 0, 27, 54 and 81 are course 1 for tees 0 to 3, starts 9, 36, 63 and 90 are course
        ' 2, and starts 18, 45, 72 and 99 are course 3. Course 3 has no grand total.
        Select Case FirstHoleNo
            Case 0
                txtYardSumG1C1(0).Text = SumData
                txtYardG1T0Total.Text = YdGrandTotal(SumData, txtYardSumG1C2(0).Text)
            Case 9
                txtYardSumG1C2(0).Text = SumData
                txtYardG1T0Total.Text = YdGrandTotal(SumData, txtYardSumG1C1(0).Text)
            Case 18
                txtYardSumG1C3(0).Text = SumData
            Case 27
                txtYardSumG1C1(1).Text = SumData
                txtYardG1T1Total.Text = YdGrandTotal(SumData, txtYardSumG1C2(1).Text)
            Case 36
                txtYardSumG1C2(1).Text = SumData
                txtYardG1T1Total.Text = YdGrandTotal(SumData, txtYardSumG1C1(1).Text)
            Case 45
                txtYardSumG1C3(1).Text = SumData
            Case 54
                txtYardSumG1C1(2).Text = SumData
                txtYardG1T2Total.Text = YdGrandTotal(SumData, txtYardSumG1C2(2).Text)
            Case 63
                txtYardSumG1C2(2).Text = SumData
                txtYardG1T2Total.Text = YdGrandTotal(SumData, txtYardSumG1C1(2).Text)
            Case 72
                txtYardSumG1C3(2).Text = SumData
            Case 81
                txtYardSumG1C1(3).Text = SumData
                txtYardG1T3Total.Text = YdGrandTotal(SumData, txtYardSumG1C2(3).Text)
            Case 90
                txtYardSumG1C2(3).Text = SumData
                txtYardG1T3Total.Text = YdGrandTotal(SumData, txtYardSumG1C1(3).Text)
            Case 99
                txtYardSumG1C3(3).Text = SumData
        End Select

    End Sub
    ''' <summary>
    ''' Same as YdG1Total, but for the green 2 grid and its sum and total boxes.
    ''' </summary>
    Private Sub YdG2Total(ByVal txt As TextBox)

        Dim i, j As Byte
        Dim FirstHoleNo As Byte
        Dim SumData As String
        Dim SigmaData As Integer

        FirstHoleNo = 255

        For j = 0 To 99 Step 9
            For i = j To j + 8
                If txt Is txtYardG2(i) Then
                    FirstHoleNo = j
                    Exit For
                End If
            Next
            If FirstHoleNo < 255 Then Exit For
        Next

        If HalfDataCmplt(txtYardG2, FirstHoleNo) Then
            SigmaData = 0
            For i = FirstHoleNo To FirstHoleNo + 8
                SigmaData = SigmaData + CInt(txtYardG2(i).Text)
            Next
            SumData = SigmaData
        Else
            SumData = ""
        End If
        Select Case FirstHoleNo
            Case 0
                txtYardSumG2C1(0).Text = SumData
                txtYardG2T0Total.Text = YdGrandTotal(SumData, txtYardSumG2C2(0).Text)
            Case 9
                txtYardSumG2C2(0).Text = SumData
                txtYardG2T0Total.Text = YdGrandTotal(SumData, txtYardSumG2C1(0).Text)
            Case 18
                txtYardSumG2C3(0).Text = SumData
            Case 27
                txtYardSumG2C1(1).Text = SumData
                txtYardG2T1Total.Text = YdGrandTotal(SumData, txtYardSumG2C2(1).Text)
            Case 36
                txtYardSumG2C2(1).Text = SumData
                txtYardG2T1Total.Text = YdGrandTotal(SumData, txtYardSumG2C1(1).Text)
            Case 45
                txtYardSumG2C3(1).Text = SumData
            Case 54
                txtYardSumG2C1(2).Text = SumData
                txtYardG2T2Total.Text = YdGrandTotal(SumData, txtYardSumG2C2(2).Text)
            Case 63
                txtYardSumG2C2(2).Text = SumData
                txtYardG2T2Total.Text = YdGrandTotal(SumData, txtYardSumG2C1(2).Text)
            Case 72
                txtYardSumG2C3(2).Text = SumData
            Case 81
                txtYardSumG2C1(3).Text = SumData
                txtYardG2T3Total.Text = YdGrandTotal(SumData, txtYardSumG2C2(3).Text)
            Case 90
                txtYardSumG2C2(3).Text = SumData
                txtYardG2T3Total.Text = YdGrandTotal(SumData, txtYardSumG2C1(3).Text)
            Case 99
                txtYardSumG2C3(3).Text = SumData
        End Select

    End Sub
    ''' <summary>
    ''' Returns the 18-hole yardage total as text. It is blank outside 18-hole mode or when either
    ''' subtotal is not numeric. Example: "3400" and "3300" give "6700".
    ''' </summary>
    Private Function YdGrandTotal(ByVal Sub1 As String, ByVal Sub2 As String) As String

        If rbtn18Hall.Checked Then
            If IsNumeric(Sub1) And IsNumeric(Sub2) Then
                Return CInt(Sub1) + CInt(Sub2)
            Else
                Return ""
            End If
        Else
            Return ""
        End If

    End Function
    ''' <summary>
    ''' Plays a different tone for each digit key. KeyCode is the numeric Keys value as a string, so
    ''' "48" to "57" are the top-row digits and "96" to "105" are the keypad digits. Any other key
    ''' gives two short high beeps. Console.Beep takes the frequency in hertz and the duration in
    ''' milliseconds.
    ''' </summary>
    Private Sub NumEntBeep(ByVal KeyCode As String)

        Select Case KeyCode
            Case "48", "96"
                Console.Beep(500, 400)
            Case "49", "97"
                Console.Beep(600, 200)
            Case "50", "98"
                Console.Beep(700, 150)
            Case "51", "99"
                Console.Beep(800, 100)
            Case "52", "100"
                Console.Beep(1000, 200)
            Case "53", "101"
                Console.Beep(1200, 150)
            Case "54", "102"
                Console.Beep(1300, 100)
            Case "55", "103"
                Console.Beep(1500, 300)
            Case "56", "104"
                Console.Beep(1600, 200)
            Case "57", "105"
                Console.Beep(1700, 100)
            Case Else
                Console.Beep(2000, 70)
                Console.Beep(2000, 70)
        End Select

    End Sub

End Class
