Option Compare Text

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region "スコア・パット入力"
    ''' <summary>
    ''' Enter and → go to the next box, ← back, ↓ to the putt box of the hole, Delete clears. A
    ''' lone "1" waits for a second digit (10 to 19); Enter keeps it as 1. 0 and other text are
    ''' refused.
    ''' </summary>
    Private Sub txtSc_KeyUpHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim txt As TextBox = CType(sender, TextBox)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ScSelectNextScBox(txt)
        ElseIf e.KeyCode = Keys.Left Then
            ScSelectBackScBox(txt)
        ElseIf e.KeyCode = Keys.Down Then
            txtPt(CInt(txt.Tag)).Select()
            CurScTxt = txtPt(CInt(txt.Tag))
        ElseIf e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
            txt.Text = ""
        ElseIf txt.Text = "" Then
        ElseIf Not IsNumeric(txt.Text) OrElse CInt(txt.Text) < 1 Then
            Beep()
            txt.Text = ""
        ElseIf IsDigitKey(e) And txt.Text <> "1" Then
            ScSelectNextScBox(txt)
        End If
        ' An emptied box takes back the colour of a box with no score.
        If txt.Text = "" Then txt.BackColor = Color.LightGreen
        '合計と色
        ScGetTotal()
        SetSoftKbCurValue()
    End Sub

    ''' <summary>
    ''' Putts take one digit: a digit moves on to the next putt box, the last box stays. Enter and
    ''' → go on (the last wraps to the first score box), ← back, ↑ to the score box of the hole.
    ''' </summary>
    Private Sub txtPt_KeyUpHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim txt As TextBox = CType(sender, TextBox)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Right Then
            ScSelectNextPtBox(txt, True)
        ElseIf e.KeyCode = Keys.Left Then
            ScSelectBackPtBox(txt)
        ElseIf e.KeyCode = Keys.Up Then
            txtSc(CInt(txt.Tag) - 18).Select()
            CurScTxt = txtSc(CInt(txt.Tag) - 18)
        ElseIf e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
            txt.Text = ""
        ElseIf txt.Text = "" Then
        ElseIf Not IsNumeric(txt.Text) Then
            Beep()
            txt.Text = ""
        ElseIf IsDigitKey(e) Then
            ScSelectNextPtBox(txt, False)
        End If
        ScPatGetTotal()
        SetSoftKbCurValue()
    End Sub

    Private Function IsDigitKey(ByVal e As KeyEventArgs) As Boolean
        Return (e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9) Or (e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9)
    End Function

    ''' <summary>
    ''' The box entered becomes CurScTxt, the box the keypad writes to; its text is selected so
    ''' that typing replaces it.
    ''' </summary>
    Private Sub txtScPt_EnterHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CurTextBox As TextBox = CType(sender, TextBox)

        CurTextBox.SelectionStart = 0
        CurTextBox.SelectionLength = CurTextBox.TextLength
        CurScTxt = CurTextBox
        SetSoftKbCurValue()
    End Sub

    ''' <summary>
    ''' A click places the caret after Enter has fired, so the select-all is repeated here.
    ''' </summary>
    Private Sub txtScPt_MouseUpHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        txtScPt_EnterHandler(sender, e)
    End Sub

    ''' <summary>
    ''' The keypad readout: player, hole number, スコア or パット, and the value of CurScTxt.
    ''' </summary>
    Private Sub SetSoftKbCurValue()
        If CurScTxt Is Nothing Then Exit Sub
        Dim Tg As Integer = CInt(CurScTxt.Tag)

        lblScKbPlayer.Text = cmbScPlayerName.Text
        If Tg < 18 Then
            lblKbHallN.Text = Tg + 1
            lblKbScPt.Text = "スコア"
        Else
            lblKbHallN.Text = Tg - 17
            lblKbScPt.Text = "パット"
        End If
        lblKbSc.Text = CurScTxt.Text
    End Sub

    ''' <summary>
    ''' Keys 0 to 9 write into CurScTxt with the rules of the typed boxes: a score "1" waits for
    ''' a second digit, a score of 0 is refused, any other value moves on. ← and → move back and
    ''' on.
    ''' </summary>
    Private Sub btnSoftKB_MouseUpHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If CurScTxt Is Nothing Then Exit Sub
        Dim txt As TextBox = CurScTxt
        Dim Key As Integer = Array.IndexOf(btnSoftKB, sender)
        Dim IsScore As Boolean = CInt(txt.Tag) < 18

        If Key = 10 Then
            If IsScore Then ScSelectBackScBox(txt) Else ScSelectBackPtBox(txt)
        ElseIf Key = 11 Then
            If IsScore Then ScSelectNextScBox(txt) Else ScSelectNextPtBox(txt, True)
        ElseIf Key >= 0 And Key <= 9 Then
            If Not IsScore Then
                txt.Text = Key
                ScSelectNextPtBox(txt, False)
            ElseIf txt.Text = "1" And txt.SelectionLength = 0 Then
                txt.Text = "1" & Key
                ScSelectNextScBox(txt)
            ElseIf Key = 0 Then
                Beep()
            Else
                txt.Text = Key
                txt.SelectionStart = 1
                If Key <> 1 Then ScSelectNextScBox(txt)
            End If
            PlayDataChangedFlag = True
        End If
        ScGetTotal()
        ScPatGetTotal()
        CurScTxt.Select()
        If CurScTxt IsNot txt Then
            CurScTxt.SelectionStart = 0
            CurScTxt.SelectionLength = CurScTxt.TextLength
        Else
            ' The pressed key had the focus; taking it back runs Enter, which selects all. A
            ' waiting 1 keeps the caret after it.
            CurScTxt.SelectionStart = CurScTxt.TextLength
        End If
        SetSoftKbCurValue()
    End Sub

    ''' <summary>
    ''' OUT and IN are summed when the nine is complete; a computed sum is cleared again when the
    ''' nine becomes incomplete, while a typed one is kept. TOTAL is OUT + IN. Then the score
    ''' colours.
    ''' </summary>
    Private Sub ScGetTotal()
        ScGetHalfTotals(txtSc, 0)
        ScPutColorToScore()
    End Sub

    ''' <summary>
    ''' The putt totals into txtScSum(3..5), as ScGetTotal does for the scores.
    ''' </summary>
    Private Sub ScPatGetTotal()
        ScGetHalfTotals(txtPt, 3)
    End Sub

    Private Sub ScGetHalfTotals(ByVal txt As TextBoxArrayOnPanel, ByVal SumPos As Integer)
        Dim i, j, Sum As Integer

        For j = 0 To 1
            If HalfDataCmplt(txt, j * 9) Then
                Sum = 0
                For i = j * 9 To j * 9 + 8
                    Sum = Sum + CInt(txt(i).Text)
                Next
                txtScSum(SumPos + j).Text = Sum
            ElseIf txtScSum(SumPos + j).ReadOnly Then
                txtScSum(SumPos + j).Text = ""
            End If
        Next
        If IsNumeric(txtScSum(SumPos).Text) And IsNumeric(txtScSum(SumPos + 1).Text) Then
            txtScSum(SumPos + 2).Text = CInt(txtScSum(SumPos).Text) + CInt(txtScSum(SumPos + 1).Text)
        ElseIf txtScSum(SumPos + 2).ReadOnly Then
            txtScSum(SumPos + 2).Text = ""
        End If
        ScSetSumReadOnly()
    End Sub
#End Region

#Region "空白カード"
    ''' <summary>
    ''' The blank score card: a hole row (PAR) and, for four players, rows for strokes, putts and
    ''' an option (OB and the like), behind dgrdBlankCard. Runs once, at load.
    ''' </summary>
    Private Sub ScCreateBlankCardTable()
        Dim Tbl As New DataTable("T_BlankCard")
        Dim Dgts As New DataGridTableStyle
        Dim Col As DataGridTextBoxColumn
        Dim ColName As String
        Dim i, p As Integer

        For i = 0 To 21
            Select Case i
                Case 0 : ColName = "氏名"
                Case 10 : ColName = "OUT"
                Case 20 : ColName = "IN"
                Case 21 : ColName = "TOTAL"
                Case Is < 10 : ColName = CStr(i)
                Case Else : ColName = CStr(i - 1)
            End Select
            Tbl.Columns.Add(ColName, GetType(String))
            Col = New DataGridTextBoxColumn
            Col.MappingName = ColName
            Col.HeaderText = ColName
            If i = 0 Then Col.Width = 100 Else Col.Width = 34
            Col.Alignment = HorizontalAlignment.Center
            Dgts.GridColumnStyles.Add(Col)
        Next
        Tbl.Rows.Add("PAR")
        For p = 1 To 4
            Tbl.Rows.Add("")
            Tbl.Rows.Add("  パット")
            Tbl.Rows.Add("  オプション")
        Next
        Dgts.MappingName = Tbl.TableName
        Dgts.RowHeadersVisible = False
        dgrdBlankCard.TableStyles.Clear()
        dgrdBlankCard.TableStyles.Add(Dgts)
        dgrdBlankCard.DataSource = Tbl
    End Sub

    Private Sub btnOpenBlankCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenBlankCard.Click
        ' Over the score list: the designer's place lies below a page laid out larger than designed.
        pnlBlankCard.Top = pnlScDgrdCtrl.Top
        pnlBlankCard.Visible = True
        pnlBlankCard.BringToFront()
    End Sub

    Private Sub btnCloseBlankCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseBlankCard.Click
        pnlBlankCard.Visible = False
    End Sub

    Private Sub btnInsatuBlankCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsatuBlankCard.Click
        BlankCardInsatuFlag = True
        InsatuJikkou(False)
    End Sub
#End Region

End Class
