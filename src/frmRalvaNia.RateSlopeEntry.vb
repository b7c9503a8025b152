' Builds and runs the rate-entry part of a partial form class. It covers two groups of yard text
' boxes, course-rate and slope-rate boxes created at run time on twelve panels, and the club tab's
' web, clipboard and postal-code helpers. The yard handlers move focus by each box's integer Tag,
' with fixed jumps when rbtn18Hall is checked. CiPlaceTxtRate must run before any rate or slope
' entry, because it creates the TextBoxArrayOnPanel fields and attaches the KeyUp, Enter and
' MouseUp handlers. The rate and slope KeyUp handlers check the value, move focus to the next box
' in the same array, and highlight that array's header label.
Option Compare Text


Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exclusive upper bound for a course rate. The handler compares CInt of the text, so "88.9"
    ''' rounds to 89 and is rejected, while "88.4" becomes 88 and passes.
    ''' </summary>
    Private Const MaxCourseRate As Integer = 89
    ''' <summary>
    ''' Exclusive upper bound for a slope rate, so 154 is the largest accepted value. The lower
    ''' bound of 55 is written as a literal in both KeyUp handlers.
    ''' </summary>
    Private Const MaxSlopeRate As Integer = 155

    ''' <summary>
    ''' The header labels whose names include Slp turn LightGreen while a box in the matching slope
    ''' panel is being finished. The panels hold the slope boxes created in CiPlaceTxtRate.
    ''' </summary>
    Friend WithEvents lblSlpG2C13 As System.Windows.Forms.Label
    Friend WithEvents lblSlpG2C12 As System.Windows.Forms.Label
    Friend WithEvents lblSlpG2C23 As System.Windows.Forms.Label
    Friend WithEvents pnlSlpG2C23 As System.Windows.Forms.Panel
    Friend WithEvents pnlSlpG2C13 As System.Windows.Forms.Panel
    Friend WithEvents pnlSlpG2C12 As System.Windows.Forms.Panel
    Friend WithEvents lblSlpG1C23 As System.Windows.Forms.Label
    Friend WithEvents lblSlpG1C13 As System.Windows.Forms.Label
    Friend WithEvents lblSlpG1C12 As System.Windows.Forms.Label
    Friend WithEvents pnlSlpG1C13 As System.Windows.Forms.Panel
    Friend WithEvents pnlSlpG1C12 As System.Windows.Forms.Panel
    Friend WithEvents pnlSlpG1C23 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Header labels for the course-rate panels. txtRate_KeyUpHandler pairs each one with the rate
    ''' array whose name has the same suffix.
    ''' </summary>
    Friend WithEvents lblG1C12 As System.Windows.Forms.Label
    Friend WithEvents lblG1C13 As System.Windows.Forms.Label
    Friend WithEvents lblG1C23 As System.Windows.Forms.Label
    Friend WithEvents lblG2C23 As System.Windows.Forms.Label
    Friend WithEvents lblG2C13 As System.Windows.Forms.Label
    Friend WithEvents lblG2C12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Container panels for the rate boxes. CiPlaceTxtRate clears each one before adding four new
    ''' boxes.
    ''' </summary>
    Friend WithEvents pnlRateG2C23 As System.Windows.Forms.Panel
    Friend WithEvents pnlRateG2C13 As System.Windows.Forms.Panel
    Friend WithEvents pnlRateG2C12 As System.Windows.Forms.Panel
    Friend WithEvents pnlRateG1C23 As System.Windows.Forms.Panel
    Friend WithEvents pnlRateG1C13 As System.Windows.Forms.Panel
    Friend WithEvents pnlRateG1C12 As System.Windows.Forms.Panel

#Region "<YARD>"
    Private Sub txtYardG1_KeyUpHandler(ByVal sender As Object, _
                                 ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        ' Runs on every key release, including the navigation keys handled below.
        NumEntBeep(CStr(e.KeyCode))
        If e.KeyCode = Keys.Enter Then
            Call YdG1SelectNextKey(txtNow)
        ElseIf e.KeyCode = Keys.Right Then
            Call YdG1SelectNextKey(txtNow)
        ElseIf e.KeyCode = Keys.Left Then
            Call YdG1SelectBackKey(txtNow)
        ElseIf e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
            txtNow.Text = ""
            txtNow.Select()
        ElseIf IsNumeric(txtNow.Text) = False Then
            Beep()
            txtNow.Text = ""
            txtNow.Select()
        ElseIf IsNumeric(txtNow.Text) = True AndAlso txtNow.TextLength = 3 Then
            Call YdG1SelectNextKey(txtNow)
        End If
        ' Runs on every key release, with the box that raised the event even if focus has just
        ' moved. The total therefore sees the cleared or newly entered value.
        Call YdG1Total(txtNow)
    End Sub

    ''' <summary>
    ''' Moves focus to the box whose Tag is one more than the current Tag. If no box has that Tag,
    ''' focus stays where it is. If several boxes match, the last one found keeps focus because each
    ''' match calls Select.
    ''' </summary>
    Private Sub YdG1SelectNextKey(ByVal txt As TextBox)
        Dim Cnt As Integer
        Dim intTag As Integer = CInt(txt.Tag)
        If rbtn18Hall.Checked = True Then
            ' In the rbtn18Hall layout, indexes 17, 44 and 71 do not go to the next Tag. They jump
            ' to 27, 54 and 81, skipping the boxes in between. Any other box searches only indexes
            ' 0 to 98.
            If txt Is txtYardG1(17) Then
                txtYardG1(27).Select()
            ElseIf txt Is txtYardG1(44) Then
                txtYardG1(54).Select()
            ElseIf txt Is txtYardG1(71) Then
                txtYardG1(81).Select()
            Else
                ' CInt throws if any Tag in this range is empty or not a number, so every searched
                ' box needs an integer Tag.
                For Cnt = 0 To 98
                    If CInt(txtYardG1(Cnt).Tag) = intTag + 1 Then
                        txtYardG1(Cnt).Select()
                    End If
                Next Cnt
            End If
        Else                '9+9=18
            ' In the other layout the search runs over indexes 0 to 107, with no fixed jumps.
            For Cnt = 0 To 107
                If CInt(txtYardG1(Cnt).Tag) = intTag + 1 Then
                    txtYardG1(Cnt).Select()
                End If
            Next Cnt
        End If
    End Sub

    ''' <summary>
    ''' Mirror of YdG1SelectNextKey. The jumps go back from 27, 54 and 81 to 17, 44 and 71.
    ''' Otherwise it looks for Tag minus one, so the first Tag has no earlier box and focus stays.
    ''' </summary>
    Private Sub YdG1SelectBackKey(ByVal txt As TextBox)
        Dim Cnt As Integer
        Dim intTag As Integer = CInt(txt.Tag)
        If rbtn18Hall.Checked = True Then
            If txt Is txtYardG1(27) Then
                txtYardG1(17).Select()
            ElseIf txt Is txtYardG1(54) Then
                txtYardG1(44).Select()
            ElseIf txt Is txtYardG1(81) Then
                txtYardG1(71).Select()
            Else
                For Cnt = 0 To 98
                    If CInt(txtYardG1(Cnt).Tag) = intTag - 1 Then
                        txtYardG1(Cnt).Select()
                    End If
                Next Cnt
            End If
        Else                '9+9=18
            For Cnt = 0 To 107
                If CInt(txtYardG1(Cnt).Tag) = intTag - 1 Then
                    txtYardG1(Cnt).Select()
                End If
            Next Cnt
        End If
    End Sub

    ''' <summary>
    ''' Same key handling as the first yard group, applied to txtYardG2 and ending with YdG2Total.
    ''' </summary>
    Private Sub txtYardG2_KeyUpHandler(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        NumEntBeep(CStr(e.KeyCode))
        If e.KeyCode = Keys.Enter Then
            Call YdG2SelectNextKey(txtNow)
        ElseIf e.KeyCode = Keys.Right Then
            Call YdG2SelectNextKey(txtNow)
        ElseIf e.KeyCode = Keys.Left Then
            Call YdG2SelectBackKey(txtNow)
        ElseIf e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
            txtNow.Text = ""
            txtNow.Select()
        ElseIf IsNumeric(txtNow.Text) = False Then
            Beep()
            txtNow.Text = ""
            txtNow.Select()
        ElseIf IsNumeric(txtNow.Text) = True AndAlso txtNow.TextLength = 3 Then
            Call YdG2SelectNextKey(txtNow)
        End If
        Call YdG2Total(txtNow)
    End Sub

    ''' <summary>
    ''' Same jump table and Tag search as YdG1SelectNextKey, over txtYardG2.
    ''' </summary>
    Private Sub YdG2SelectNextKey(ByVal txt As TextBox)
        Dim Cnt As Integer
        Dim intTag As Integer = CInt(txt.Tag)
        If rbtn18Hall.Checked = True Then
            If txt Is txtYardG2(17) Then
                txtYardG2(27).Select()
            ElseIf txt Is txtYardG2(44) Then
                txtYardG2(54).Select()
            ElseIf txt Is txtYardG2(71) Then
                txtYardG2(81).Select()
            Else
                For Cnt = 0 To 98
                    If CInt(txtYardG2(Cnt).Tag) = intTag + 1 Then
                        txtYardG2(Cnt).Select()
                    End If
                Next Cnt
            End If
        Else                '9+9=18
            For Cnt = 0 To 107
                If CInt(txtYardG2(Cnt).Tag) = intTag + 1 Then
                    txtYardG2(Cnt).Select()
                End If
            Next Cnt
        End If
    End Sub

    ''' <summary>
    ''' Backward counterpart for txtYardG2. The jumps go from 27, 54 and 81 back to 17, 44 and 71.
    ''' </summary>
    Private Sub YdG2SelectBackKey(ByVal txt As TextBox)
        Dim Cnt As Integer
        Dim intTag As Integer = CInt(txt.Tag)
        If rbtn18Hall.Checked = True Then
            If txt Is txtYardG2(27) Then
                txtYardG2(17).Select()
            ElseIf txt Is txtYardG2(54) Then
                txtYardG2(44).Select()
            ElseIf txt Is txtYardG2(81) Then
                txtYardG2(71).Select()
            Else
                For Cnt = 0 To 98
                    If CInt(txtYardG2(Cnt).Tag) = intTag - 1 Then
                        txtYardG2(Cnt).Select()
                    End If
                Next Cnt
            End If
        Else
            For Cnt = 0 To 107
                If CInt(txtYardG2(Cnt).Tag) = intTag - 1 Then
                    txtYardG2(Cnt).Select()
                End If
            Next Cnt
        End If
    End Sub

    ''' <summary>
    ''' Selecting all text when focus arrives lets the next digits replace the old value instead of
    ''' adding to it.
    ''' </summary>
    Private Sub txtYard_EnterHandler(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)
        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        txtNow.SelectionStart = 0
        txtNow.SelectionLength = txtNow.TextLength()
    End Sub

    ''' <summary>
    ''' A mouse click would otherwise put the caret at the click point, so the whole value is
    ''' selected again after the button is released.
    ''' </summary>
    Private Sub txtYard_MouseUpHandler(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        txtNow.SelectionStart = 0
        txtNow.SelectionLength = txtNow.TextLength()
    End Sub
#End Region

#Region "■レートフィールドの配置"
    ''' <summary>
    ''' Creates four rate boxes and four slope boxes on each of six panel pairs, and wires their
    ''' handlers. Rows pick the panel and columns stack boxes vertically, so the tops are 0, 30, 60
    ''' and 90 (Col times 20 plus 10).
    ''' </summary>
    Private Sub CiPlaceTxtRate()
        Dim Col As Integer
        Dim Row As Integer
        Dim txt00 As TextBoxArrayOnPanel
        Dim txt01 As TextBoxArrayOnPanel
        Try
            Const TxtRateHeight As Integer = 20
            Const TxtRateWidth As Integer = 40
            Const TxtSlpWidth As Integer = 33
            Const RofPlus As Integer = 10
            Const CofPlus As Integer = 5
            Const DataOffSetX As Integer = 0
            Const DataOffSetY As Integer = 0

            'textboxの生成(Course,Rate.)
            txtRateG1C12 = New TextBoxArrayOnPanel(Me.pnlRateG1C12)
            txtRateG1C13 = New TextBoxArrayOnPanel(Me.pnlRateG1C13)
            txtRateG1C23 = New TextBoxArrayOnPanel(Me.pnlRateG1C23)
            txtRateG2C12 = New TextBoxArrayOnPanel(Me.pnlRateG2C12)
            txtRateG2C13 = New TextBoxArrayOnPanel(Me.pnlRateG2C13)
            txtRateG2C23 = New TextBoxArrayOnPanel(Me.pnlRateG2C23)
            Me.pnlRateG1C12.Controls.Clear()
            Me.pnlRateG1C13.Controls.Clear()
            Me.pnlRateG1C23.Controls.Clear()
            Me.pnlRateG2C12.Controls.Clear()
            Me.pnlRateG2C13.Controls.Clear()
            Me.pnlRateG2C23.Controls.Clear()
            ' Row 0 to 5 selects the array in the same order that txtRate_KeyUpHandler checks them
            ' (iCrs 1 to 6).
            txt00 = txtRateG1C12
            For Row = 0 To 5
                Select Case Row
                    Case 0
                        txt00 = txtRateG1C12
                    Case 1
                        txt00 = txtRateG1C13
                    Case 2
                        txt00 = txtRateG1C23
                    Case 3
                        txt00 = txtRateG2C12
                    Case 4
                        txt00 = txtRateG2C13
                    Case 5
                        txt00 = txtRateG2C23
                End Select
                For Col = 0 To 3
                    '     textboxの初期設定
                    txt00.AddNewTextBox()
                    AddHandler txt00(Col).KeyUp, AddressOf Me.txtRate_KeyUpHandler
                    AddHandler txt00(Col).Enter, AddressOf Me.txtRate_EnterHandler
                    AddHandler txt00(Col).MouseUp, AddressOf Me.txtRate_MouseUpHandler
                    txt00(Col).Size = New Size(TxtRateWidth, TxtRateHeight)
                    txt00(Col).Left = DataOffSetX
                    txt00(Col).Top = (Col * (TxtRateHeight + RofPlus)) + DataOffSetY
                    txt00(Col).TextAlign = HorizontalAlignment.Right
                    ' Four characters fit a value such as "72.5". The KeyUp handler types the
                    ' decimal point itself after two digits.
                    txt00(Col).MaxLength = 4        'xxx.x ="　72.5",“　99.9”
                    txt00(Col).ImeMode = ImeMode.Off
                    txt00(Col).BackColor = Color.White
                    ' TabIndex restarts at 0 on every panel, so Tab order is set only among the
                    ' four boxes sharing a panel.
                    txt00(Col).TabIndex = Col
                    txt00(Col).TabStop = True
                Next Col
            Next Row
            'textboxの生成(Course,Slope)
            txtSlpG1C12 = New TextBoxArrayOnPanel(Me.pnlSlpG1C12)
            txtSlpG1C13 = New TextBoxArrayOnPanel(Me.pnlSlpG1C13)
            txtSlpG1C23 = New TextBoxArrayOnPanel(Me.pnlSlpG1C23)
            txtSlpG2C12 = New TextBoxArrayOnPanel(Me.pnlSlpG2C12)
            txtSlpG2C13 = New TextBoxArrayOnPanel(Me.pnlSlpG2C13)
            txtSlpG2C23 = New TextBoxArrayOnPanel(Me.pnlSlpG2C23)
            Me.pnlSlpG1C12.Controls.Clear()
            Me.pnlSlpG1C13.Controls.Clear()
            Me.pnlSlpG1C23.Controls.Clear()
            Me.pnlSlpG2C12.Controls.Clear()
            Me.pnlSlpG2C13.Controls.Clear()
            Me.pnlSlpG2C23.Controls.Clear()
            txt01 = txtSlpG1C12
            For Row = 0 To 5
                Select Case Row
                    Case 0
                        txt01 = txtSlpG1C12
                    Case 1
                        txt01 = txtSlpG1C13
                    Case 2
                        txt01 = txtSlpG1C23
                    Case 3
                        txt01 = txtSlpG2C12
                    Case 4
                        txt01 = txtSlpG2C13
                    Case 5
                        txt01 = txtSlpG2C23
                End Select
                For Col = 0 To 3
                    txt01.AddNewTextBox()
                    AddHandler txt01(Col).KeyUp, AddressOf Me.txtSlp_KeyUpHandler
                    AddHandler txt01(Col).Enter, AddressOf Me.txtSlp_EnterHandler
                    AddHandler txt01(Col).MouseUp, AddressOf Me.txtSlp_MouseUpHandler
                    txt01(Col).Size = New Size(TxtSlpWidth, TxtRateHeight)
                    txt01(Col).Left = DataOffSetX
                    txt01(Col).Top = (Col * (TxtRateHeight + RofPlus)) + DataOffSetY
                    txt01(Col).TextAlign = HorizontalAlignment.Right
                    ' Three characters fit a whole slope value such as "125". Reaching that length
                    ' triggers the check in txtSlp_KeyUpHandler.
                    txt01(Col).MaxLength = 3        'xxx,"　73",“125”
                    txt01(Col).ImeMode = ImeMode.Off
                    txt01(Col).BackColor = Color.White
                    txt01(Col).TabIndex = Col
                    txt01(Col).TabStop = True
                Next Col
            Next Row
        Catch ex As Exception
            ' The error text is shown as the message box title, and the message body is empty.
            MsgBox("", , Err.Description)
        End Try
    End Sub
#End Region

#Region "■レート（Course Rate）、スロープ（Slope Rate）"
    ''' <summary>
    ''' Low, long tone (800 Hz for 200 ms) played when a rate or slope value is rejected.
    ''' </summary>
    Private Sub ErrorBeep()

        Console.Beep(800, 200)

    End Sub
    ''' <summary>
    ''' Higher, short tone (1200 Hz for 100 ms) played on every key release in a rate or slope box.
    ''' </summary>
    Private Sub EnterBeep()

        Console.Beep(1200, 100)

    End Sub

    ''' <summary>
    ''' Formats, checks and moves on from a course-rate box. Typing "7" then "2" makes the text
    ''' "72", so "." is added with the caret after it. Typing "5" then gives "72.5", which reaches
    ''' length 4 and is checked.
    ''' </summary>
    Private Sub txtRate_KeyUpHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        Dim TxtArry As TextBoxArrayOnPanel
        Dim lblBack As Label
        Dim iCrs, iNum As Integer

        EnterBeep()
        ' Runs on every key release at length 2, not only after a digit.
        If txtNow.TextLength = 2 Then
            txtNow.Text = txtNow.Text & "."
            txtNow.SelectionStart = 3
        End If

        '終端が押された場合
        If txtNow.TextLength = 4 Or e.KeyCode = Keys.Enter Then

            ' An empty box confirmed with Enter skips the range check and still moves on to the
            ' next box.
            If txtNow.Text <> "" Then
                If IsNumeric(txtNow.Text) = False OrElse _
        CInt(txtNow.Text) >= MaxCourseRate OrElse _
        CInt(txtNow.Text) <= 55 Then
                    ErrorBeep()
                    MsgBox("コースレートの値が異常です")
                    txtNow.Text = ""
                    txtNow.Select()
                    ' Leaving here keeps focus on the cleared box and skips the header
                    ' highlighting below.
                    Exit Sub
                End If
            End If

            ' ■  前フィールドの初期化
            'Course[1 - 6]
            TxtArry = txtRateG1C12
            lblBack = lblG1C12
            ' Each of the six arrays resets its label to Transparent before checking for txtNow.
            ' As a result only the label of the array that owns the edited box ends up LightGreen.
            For iCrs = 1 To 6
                ' - 初期化
                Select Case iCrs
                    Case 1
                        TxtArry = txtRateG1C12
                        lblBack = lblG1C12
                    Case 2
                        TxtArry = txtRateG1C13
                        lblBack = lblG1C13
                    Case 3
                        TxtArry = txtRateG1C23
                        lblBack = lblG1C23
                    Case 4
                        TxtArry = txtRateG2C12
                        lblBack = lblG2C12
                    Case 5
                        TxtArry = txtRateG2C13
                        lblBack = lblG2C13
                    Case 6
                        TxtArry = txtRateG2C23
                        lblBack = lblG2C23
                End Select
                ' ヘッダー項目の背景色を初期化
                lblBack.BackColor = Color.Transparent
                For iNum = 0 To 3
                    If txtNow Is TxtArry(iNum) Then
                        ' The fourth box (index 3) is the last in its array, so focus stays on it.
                        ' There is no move to another panel.
                        If iNum <> 3 Then
                            TxtArry(iNum + 1).Select()
                        End If
                        ' - ヘッダー項目の背景色を変更
                        lblBack.BackColor = Color.LightGreen
                    End If
                Next iNum
            Next iCrs
        End If
    End Sub
    Private Sub txtRate_EnterHandler(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)

        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        txtNow.SelectionStart = 0
        txtNow.SelectionLength = txtNow.TextLength
    End Sub

    Private Sub txtRate_MouseUpHandler(ByVal sender As Object, _
                                   ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        txtNow.SelectionStart = 0
        txtNow.SelectionLength = txtNow.TextLength()
    End Sub

    ''' <summary>
    ''' Same flow as the rate handler, without the decimal point. A value is checked once it reaches
    ''' three characters or Enter is pressed, and it must round to 56 through 154. For example,
    ''' "125" passes and "155" or "55" is rejected.
    ''' </summary>
    Private Sub txtSlp_KeyUpHandler(ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.KeyEventArgs)

        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        Dim TxtArry As TextBoxArrayOnPanel
        Dim lblBack As Label
        Dim iCrs, iNum As Integer

        EnterBeep()

        '終端が押された場合
        If txtNow.TextLength = 3 Or e.KeyCode = Keys.Enter Then
            ' As with rates, pressing Enter on an empty box skips validation and still moves focus
            ' and updates the header label.
            If txtNow.Text <> "" Then
                If IsNumeric(txtNow.Text) = False OrElse _
        CInt(txtNow.Text) >= MaxSlopeRate OrElse _
        CInt(txtNow.Text) <= 55 Then
                    ErrorBeep()
                    MsgBox("スロープレートの値が異常です")
                    txtNow.Text = ""
                    txtNow.Select()
                    Exit Sub
                End If
            End If

            ' ■  前フィールドの初期化
            'Course[1 - 6]
            TxtArry = txtSlpG1C12
            lblBack = lblSlpG1C12
            ' Resets and then highlights the Slp header labels, giving the slope box that was just
            ' completed a LightGreen header.
            For iCrs = 1 To 6
                ' - 初期化
                Select Case iCrs
                    Case 1
                        TxtArry = txtSlpG1C12
                        lblBack = lblSlpG1C12
                    Case 2
                        TxtArry = txtSlpG1C13
                        lblBack = lblSlpG1C13
                    Case 3
                        TxtArry = txtSlpG1C23
                        lblBack = lblSlpG1C23
                    Case 4
                        TxtArry = txtSlpG2C12
                        lblBack = lblSlpG2C12
                    Case 5
                        TxtArry = txtSlpG2C13
                        lblBack = lblSlpG2C13
                    Case 6
                        TxtArry = txtSlpG2C23
                        lblBack = lblSlpG2C23
                End Select
                ' ヘッダー項目の背景色を初期化
                lblBack.BackColor = Color.Transparent
                For iNum = 0 To 3
                    If txtNow Is TxtArry(iNum) Then
                        If iNum <> 3 Then
                            TxtArry(iNum + 1).Select()
                        End If
                        ' - ヘッダー項目の背景色を変更
                        lblBack.BackColor = Color.LightGreen
                    End If
                Next iNum
            Next iCrs
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole slope value on focus, so the three-character limit does not block typing a
    ''' new value.
    ''' </summary>
    Private Sub txtSlp_EnterHandler(ByVal sender As Object, _
                                           ByVal e As System.EventArgs)

        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        txtNow.SelectionStart = 0
        txtNow.SelectionLength = txtNow.TextLength
    End Sub

    Private Sub txtSlp_MouseUpHandler(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim txtNow As TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        txtNow.SelectionStart = 0
        txtNow.SelectionLength = txtNow.TextLength()
    End Sub
#End Region

#Region "<ClubTab>"
    ''' <summary>
    ''' Copies the club name up to the first full-width "（" to the clipboard, then opens a fixed
    ''' rating search page. For example, "ABC（XYZ）" copies "ABC". The True argument keeps the
    ''' clipboard data after the application exits.
    ''' </summary>
    Private Sub btnJGA_HP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJGA_HP.Click
        Dim clubName As String = Trim(txtClubName.Text)
        Try
            Dim search As String
            ' If the name starts with "（", pos is 0 and the text copied is empty.
            Dim pos As Integer = clubName.IndexOf("（", 0)
            If pos = -1 Then
                search = clubName
            Else
                search = clubName.Substring(0, pos)
            End If
            Clipboard.SetDataObject(search, True)

            Dim JGADB As String = "https://hcp.jga.or.jp/ratings/search"
            Process.Start(JGADB)
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

    Private Sub btnCiClubHP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCiClubHP.Click
        ' CourseVerNo is read after GetCourseVerNo runs. Below 2, a fixed course page opens;
        ' otherwise the page typed in txtClubHomePage opens.
        Call GetCourseVerNo()
        If CourseVerNo < 2 Then
            Process.Start("https://courses.example/course.php")
        Else
            Dim Website As String = txtClubHomePage.Text
            If Not IsDBNull(Website) Then
                ' An empty home page box opens nothing. A non-empty value goes to Process.Start as
                ' is, so text that is not a valid address raises an exception here.
                If Website <> "" Then
                    Process.Start(Website)
                End If
            End If
        End If
    End Sub

    Private Sub txtClubHomePage_MouseUp(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtClubHomePage.MouseUp
        txtClubHomePage.SelectionStart = 0
        txtClubHomePage.SelectionLength = txtClubHomePage.TextLength()
    End Sub

    Private Sub txtClubAddress_MouseUp(ByVal sender As Object, _
                                           ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtClubAddress.MouseUp
        ' ModifierKeys is compared for equality, so only Shift alone or Control alone counts.
        ' Shift plus Control together takes the Else branch.
        If Control.ModifierKeys = Keys.Shift Or _
          Control.ModifierKeys = Keys.Control Then
            ' Fills an empty address with the selected prefecture text, but only when
            ' rbtnClubKensakuKenbetu is checked.
            If rbtnClubKensakuKenbetu.Checked = True And Trim(txtClubAddress.Text) = "" Then
                txtClubAddress.Text = cmbClubKensakuKen.Text
            End If
        Else
            Call CnvYubinToClubAdx()
        End If
    End Sub

    ''' <summary>
    ''' Looks up the address from the postal code, but only when the address box is empty. Otherwise
    ''' it just selects the existing address so it can be typed over.
    ''' </summary>
    Private Sub CnvYubinToClubAdx()
        Dim PostNum As String
        Dim Len As Integer
        Dim PostNo As String
        If txtClubAddress.Text <> "" Then
            txtClubAddress.SelectionStart = 0
            txtClubAddress.SelectionLength = txtClubAddress.TextLength()
            Exit Sub
        End If
        PostNum = txtClubYuubin.Text
        Len = Microsoft.VisualBasic.Len(PostNum)
        ' Only 7 characters, or 8 with a separator, are accepted. Any other length returns without
        ' touching the address.
        If Len < 7 Or Len > 8 Then Exit Sub
        If Len = 8 Then
            ' Removes the character at index 3, so "123-4567" becomes "1234567" before the numeric
            ' check and lookup.
            PostNo = PostNum.Remove(3, 1)
        Else
            PostNo = PostNum
        End If
        If IsNumeric(PostNo) Then
            txtClubAddress.Text = CnvPostNumToAdx(PostNo)
            ' Puts the caret after the looked-up text so the user can type the rest of the
            ' address.
            txtClubAddress.SelectionStart = txtClubAddress.TextLength
        End If
    End Sub

    ''' <summary>
    ''' Runs on every key release. It acts only once the code, with hyphens removed, has exactly
    ''' seven characters. Then it writes it back as "123-4567" and triggers the address lookup.
    ''' </summary>
    Private Sub txtClubYuubin_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClubYuubin.KeyUp
        Dim PostNo As String
        PostNo = txtClubYuubin.Text
        PostNo = PostNo.Replace("-", "")
        ' Text shorter or longer than seven digits returns silently, so an incomplete code shows
        ' no error while typing.
        If PostNo.Length <> 7 Then
            Exit Sub
        End If
        If Not IsNumeric(PostNo) Then
            MsgBox("郵便番号が不正です。")
            Exit Sub
        End If
        ' The rewritten text has eight characters. CnvYubinToClubAdx removes the hyphen again
        ' before calling CnvPostNumToAdx.
        PostNo = PostNo.Insert(3, "-")
        txtClubYuubin.Text = PostNo
        Call CnvYubinToClubAdx()
    End Sub
#End Region
End Class
