' Drives the statistics view of the form. Radio buttons choose score, average or analysis mode,
' and table or graph display. StInitControlAndData shows, hides and enables panels to match that
' choice, and StShowScore reloads the data and either draws a graph or prepares a grid. Zoom and
' detail buttons change shared step widths or a detail index and then redraw. Mouse clicks on each
' graph turn the X position back into a row index, using the same origin, step width and scroll
' offset, and open that row's score card.
Option Compare Text
Option Explicit On
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls declared here; other controls and helpers used below, such as cmbStName and
    ''' StDrawScoreGraph, are referenced from elsewhere in the class.
    ''' </summary>
    Friend WithEvents chkReverseDateOrder As System.Windows.Forms.CheckBox
    Friend WithEvents cmbStClubName As System.Windows.Forms.ComboBox
    Friend WithEvents dtpStEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents pnlStKijitu As System.Windows.Forms.Panel
    Friend WithEvents rbtnStKikan As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStKijitu As System.Windows.Forms.RadioButton
    Friend WithEvents pnlStKikan As System.Windows.Forms.Panel
    Friend WithEvents rbtnStHyou As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStGraph As System.Windows.Forms.RadioButton
    Friend WithEvents pnlStGraph As System.Windows.Forms.Panel
    Friend WithEvents lblStGraphDtlName As System.Windows.Forms.Label
    Friend WithEvents btnStGraphDtl As System.Windows.Forms.Button

    ''' <summary>
    ''' Page offset, reset to 0 by StShowScore unless ScorePageFromStatics is set.
    ''' </summary>
    Dim PageShiftUPDwnI As Integer
    ''' <summary>
    ''' Horizontal pixels per column of the score graph; the mouse-down handler divides by it to
    ''' find the clicked column.
    ''' </summary>
    Dim StGraphDtx As Integer
    Dim StGraphDty As Integer
    ''' <summary>
    ''' Per-column width and height steps for the average graph; the zoom buttons change them and
    ''' the average mouse-down handler reuses the X step.
    ''' </summary>
    Dim StGraphAvrgDtx As Integer
    Dim StGraphAvrgDty As Integer
    ''' <summary>
    ''' Width and height steps for the analysis graph; the width is doubled when the stroke step is
    ''' not 1.
    ''' </summary>
    Dim StAsgDtx As Integer
    Dim StAsgDty As Integer
    ''' <summary>
    ''' Left pixel origin of the columns, shared by all three mouse-down hit tests.
    ''' </summary>
    Dim StGraphX0 As Integer
    ''' <summary>
    ''' Index of the detail item shown; it cycles from 0 to ScDetailSuu - 1 and reads its label from
    ''' T_Init column DetailName plus the index.
    ''' </summary>
    Dim StGraphDetailN As Integer
    Dim StAsgDetailN As Integer
    ''' <summary>
    ''' Columns per scroll page; StGrphScrlStep * StColStrt is the first visible row index, so
    ''' StColStrt = 2 starts at row 20.
    ''' </summary>
    Dim StGrphScrlStep As Integer = 10
    ''' <summary>
    ''' Vertical pixel band in which a score-graph click counts as a hit; only clicks strictly
    ''' between Min and Max are accepted.
    ''' </summary>
    Dim StGraphDetectMax As Integer
    Dim StGraphDetectMin As Integer

    ''' <summary>
    ''' Shows the selected player's handicap as of the end date in txtStJGAHCP with one decimal, or
    ''' 未算出 when the calculation returns -999. When UserDataMode is 3 it returns without touching
    ''' the box.
    ''' </summary>
    Private Sub StSetJGAHDCP()
        If UserDataMode = 3 Then
            Exit Sub
        End If
        Dim ClName As String
        Dim PlayJGAHDCP As Single
        ' If the name box is blank, PlayJGAHDCP keeps its default of 0 and the box shows 0.0.
        If cmbStName.Text.Trim <> "" Then
            ' The all-courses entry passes an empty club name. Under Option Compare Text this
            ' comparison ignores case.
            If cmbStClubName.Text = AllCourseStr Then
                ClName = ""
            Else
                ClName = cmbStClubName.Text
            End If
            With DsRalvaNia1.T_Init.Rows(0)
                ' When IniOpt3 is "Y" (any case, because of Option Compare Text), the program's
                ' own calculation is used and shown in dark red; otherwise the same-day
                ' calculation is shown in black.
                If Not IsDBNull(.Item("IniOpt3")) AndAlso CStr(.Item("IniOpt3")) = "Y" Then
                    '----RalvaNia独自計算
                    PlayJGAHDCP = GetJGAHdcp(cmbStName.Text, ClName, dtpStEnd.Value)
                    txtStJGAHCP.ForeColor = Color.FromArgb(192, 0, 0)
                Else
                    '----当日の計算
                    PlayJGAHDCP = Tmp_GetJGAHdcp(cmbStName.Text, ClName, dtpStEnd.Value)
                    txtStJGAHCP.ForeColor = Color.Black
                End If
            End With
        End If
        ' -999 marks a handicap that could not be computed, so the colour is reset to black even
        ' after the red branch.
        If PlayJGAHDCP = -999 Then
            txtStJGAHCP.Text = "未算出"
            txtStJGAHCP.ForeColor = Color.Black
        Else
            txtStJGAHCP.Text = PlayJGAHDCP.ToString("0.0")
        End If
    End Sub

    Private Sub cmbStName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStName.Click
        ' -1000 replaces any stored current column. Changing the player, club or ordering
        ' therefore drops the earlier pick.
        StGraphCurrentJx = -1000
    End Sub

    Private Sub cmbStClubName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStClubName.Click
        StGraphCurrentJx = -1000
    End Sub

    ''' <summary>
    ''' These three buttons are also handled by rbtnSt_Click, so a click both resets the current
    ''' column and reloads the view.
    ''' </summary>
    Private Sub rbtnStOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnStAvrg.Click, rbtnStScore.Click, rbtnStAnalize.Click
        StGraphCurrentJx = -1000
    End Sub

    Private Sub rbtnSt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnStAvrg.Click, rbtnStScore.Click, rbtnStAnalize.Click, rbtnStHyou.Click, rbtnStGraph.Click, rbtnStKikan.Click, rbtnStKijitu.Click
        StInitControlAndData()
        StShowScore()
    End Sub
    ''' <summary>
    ''' Sets the layout in three passes: first by mode, then period versus single-date enabling,
    ''' then table versus graph visibility. Average mode forces the period option and moves
    ''' pnlStAvrgKikan into pnlStHeader at the single-date panel's position, hiding the single-date
    ''' controls.
    ''' </summary>
    Private Sub StInitControlAndData()
        If rbtnStScore.Checked = True Then
            pnlStAvrgKikan.Visible = False
            pnlStAnalize.Visible = False
            pnlStHyouGraph.Visible = True
            pnlStKijitu.Visible = True
            rbtnStKijitu.Visible = True
        ElseIf rbtnStAvrg.Checked = True Then
            pnlStAvrgKikan.Visible = True
            pnlStAnalize.Visible = False
            pnlStHyouGraph.Visible = True
            ' Checked before the enabling test below, so average mode always ends with pnlStKikan
            ' enabled.
            rbtnStKikan.Checked = True
            pnlStAvrgKikan.Left = rbtnStKijitu.Left
            pnlStAvrgKikan.Top = pnlStKijitu.Top
            pnlStAvrgKikan.Parent = pnlStHeader
            pnlStAvrgKikan.BringToFront()
            pnlStKijitu.Visible = False
            rbtnStKijitu.Visible = False
        ElseIf rbtnStAnalize.Checked = True Then
            pnlStAvrgKikan.Visible = False
            pnlStGraph.Visible = False
            pnlStAvrgGraph.Visible = False
            pnlStAnalize.Visible = True
            pnlStHyouGraph.Visible = False
            dgrdStatics.Visible = False
            dgrdStAvrgScore.Visible = False
            pnlStKijitu.Visible = True
            rbtnStKijitu.Visible = True
        End If
        ' Period and single-date panels are mutually exclusive: exactly one is enabled.
        If rbtnStKikan.Checked = True Then
            pnlStKikan.Enabled = True
            pnlStKijitu.Enabled = False
        Else
            pnlStKikan.Enabled = False
            pnlStKijitu.Enabled = True
        End If
        ' Hidden by default and shown only for the score graph, where it takes the left position
        ' of the column-settings button, which is hidden then.
        chkReverseDateOrder.Visible = False
        ' Analysis mode already hid the grids and graph panels in the first block; here it only
        ' keeps paging visible and hides the print and column buttons.
        If rbtnStAnalize.Checked = False Then
            If rbtnStHyou.Checked = True Then
                If rbtnStScore.Checked = True Then
                    dgrdStatics.Visible = True
                    dgrdStAvrgScore.Visible = False
                ElseIf rbtnStAvrg.Checked = True Then
                    dgrdStatics.Visible = False
                    dgrdStAvrgScore.Visible = True
                End If
                btnStAnalizeSetColParam.Visible = True
                pnlStGraph.Visible = False
                pnlStAvrgGraph.Visible = False
                pnlStAnalize.Visible = False
                btnStInsatuAll.Visible = True
                pnlPageMoveUpDown.Visible = False
            Else
                dgrdStatics.Visible = False
                dgrdStAvrgScore.Visible = False
                btnStAnalizeSetColParam.Visible = False
                btnStInsatuAll.Visible = False
                If rbtnStScore.Checked = True Then
                    pnlStGraph.Visible = True
                    pnlStAvrgGraph.Visible = False
                    pnlStAnalize.Visible = False
                    chkReverseDateOrder.Visible = True
                    chkReverseDateOrder.Left = btnStAnalizeSetColParam.Left
                ElseIf rbtnStAvrg.Checked = True Then
                    pnlStGraph.Visible = False
                    pnlStAvrgGraph.Visible = True
                    pnlStAnalize.Visible = False
                End If
                pnlPageMoveUpDown.Visible = True
            End If
        Else
            btnStInsatuAll.Visible = False
            pnlPageMoveUpDown.Visible = True
            btnStAnalizeSetColParam.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The month-span buttons only change the averaging window, so a reload is enough.
    ''' </summary>
    Private Sub rbtnStAvrgMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnStAvrgMonth12.Click, rbtnStAvrgMonth6.Click, rbtnStAvrgMonth3.Click, rbtnStAvrgMonth1.Click
        StShowScore()
    End Sub

    Private Sub pnlStGraph_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlStGraph.Paint
        ' Drawing only when both the display and mode match keeps this panel from being painted
        ' with another mode's data.
        If rbtnStGraph.Checked = True And rbtnStScore.Checked = True Then
            StDrawScoreGraph()
        End If
    End Sub

    Private Sub pnlStavrgGraph_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlStAvrgGraph.Paint
        If rbtnStGraph.Checked = True And rbtnStAvrg.Checked = True Then
            StDrawAvrgGraph()
        End If
    End Sub

    ''' <summary>
    ''' The checkboxes choose which axes change; both can change in one click.
    ''' </summary>
    Private Sub btnanlzZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnlzZoomIn.Click
        If chkAnlzDtxZoom.Checked = True Then
            StAsgDtx += 1
        End If
        If chkAnlzDtyZoom.Checked = True Then
            StAsgDty += 1
        End If
        StDrawAnlzScrGraph()
    End Sub

    Private Sub btnanlzZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnlzZoomOut.Click
        ' X steps never drop below 1 here, which keeps the divisor in the analysis mouse-down
        ' handler nonzero.
        If chkAnlzDtxZoom.Checked = True AndAlso StAsgDtx > 1 Then
            StAsgDtx -= 1
        End If
        If chkAnlzDtyZoom.Checked = True AndAlso StAsgDty >= 0 Then
            StAsgDty -= 1
        End If
        StDrawAnlzScrGraph()
    End Sub

    Private Sub btnStZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStZoomIn.Click
        ' Same axis selection as the analysis zoom, applied to the score graph steps.
        If chkStDtxZoom.Checked = True Then
            StGraphDtx += 1
        End If
        If chkStDtyZoom.Checked = True Then
            StGraphDty += 1
        End If
        StDrawScoreGraph()
    End Sub

    Private Sub btnStZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStZoomOut.Click
        ' StGraphDtx stays at 1 or more, since pnlStGraph_MouseDown divides by it.
        If chkStDtxZoom.Checked = True AndAlso StGraphDtx > 1 Then
            StGraphDtx -= 1
        End If
        If chkStDtyZoom.Checked = True AndAlso StGraphDty >= 0 Then
            StGraphDty -= 1
        End If
        StDrawScoreGraph()
    End Sub

    Private Sub btnStAvrgZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStAvrgZoomIn.Click
        ' Same axis selection, applied to the average graph steps.
        If chkStAvrgDtxZoom.Checked = True Then
            StGraphAvrgDtx += 1
        End If
        If chkStAvrgDtyZoom.Checked = True Then
            StGraphAvrgDty += 1
        End If
        StDrawAvrgGraph()
    End Sub

    Private Sub btnStAvrgZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStAvrgZoomOut.Click
        ' StGraphAvrgDtx stays at 1 or more for the average graph's hit test.
        If chkStAvrgDtxZoom.Checked = True AndAlso StGraphAvrgDtx > 1 Then
            StGraphAvrgDtx -= 1
        End If
        If chkStAvrgDtyZoom.Checked = True AndAlso StGraphAvrgDty >= 0 Then
            StGraphAvrgDty -= 1
        End If
        StDrawAvrgGraph()
    End Sub

    Private Sub btnStGraphDtl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStGraphDtl.Click
        ' Wraps around: with ScDetailSuu = 3 the index goes 0, 1, 2, 0.
        If StGraphDetailN >= (ScDetailSuu - 1) Then
            StGraphDetailN = 0
        Else
            StGraphDetailN += 1
        End If
        Dim SCDetailI As Integer
        SCDetailI = StGraphDetailN
        With DsRalvaNia1.T_Init.Rows(0)
            ' A null or empty DetailName column gives a blank label, not an error.
            If Not IsDBNull(.Item("DetailName" & CStr(SCDetailI))) AndAlso CStr(.Item("DetailName" & CStr(SCDetailI))) <> "" Then
                lblStGraphDtlName.Text = CStr(.Item("DetailName" & CStr(SCDetailI)))
            Else
                lblStGraphDtlName.Text = ""
            End If
        End With
        StDrawScoreGraph()
    End Sub

    Private Sub btnStAsgDtl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStAsgDtl.Click
        ' Cycles the analysis detail index the same way as the graph one. The view is then rebuilt
        ' through StShowScore, not just redrawn.
        If StAsgDetailN >= (ScDetailSuu - 1) Then
            StAsgDetailN = 0
        Else
            StAsgDetailN += 1
        End If
        Dim SCDetailI As Integer
        SCDetailI = StAsgDetailN
        With DsRalvaNia1.T_Init.Rows(0)
            If Not IsDBNull(.Item("DetailName" & CStr(SCDetailI))) AndAlso CStr(.Item("DetailName" & CStr(SCDetailI))) <> "" Then
                lblStAsgDtlName.Text = CStr(.Item("DetailName" & CStr(SCDetailI)))
            Else
                lblStAsgDtlName.Text = ""
            End If
        End With
        StShowScore()
    End Sub

    ''' <summary>
    ''' Resets the analysis detail to index 0 and shows its panel only when T_Init's PlayDetail flag
    ''' is true.
    ''' </summary>
    Private Sub StSetAsgDetail()
        StAsgDetailN = 0
        If CBool(DsRalvaNia1.T_Init.Rows(0)("PlayDetail")) = True Then
            pnlStAsgFwyKp.Visible = True
            With DsRalvaNia1.T_Init.Rows(0)
                If Not IsDBNull(.Item("DetailName" & CStr(0))) AndAlso CStr(.Item("DetailName" & CStr(0))) <> "" Then
                    lblStAsgDtlName.Text = CStr(.Item("DetailName" & CStr(0)))
                Else
                    lblStAsgDtlName.Text = ""
                End If
            End With
        Else
            pnlStAsgFwyKp.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Resets the graph detail to index 0 and shows its label and button only when PlayDetail is
    ''' true.
    ''' </summary>
    Private Sub StSetGraphDetail()
        StGraphDetailN = 0
        If CBool(DsRalvaNia1.T_Init.Rows(0)("PlayDetail")) = True Then
            lblStGraphDtlName.Visible = True
            btnStGraphDtl.Visible = True
            With DsRalvaNia1.T_Init.Rows(0)
                If Not IsDBNull(.Item("DetailName" & CStr(0))) AndAlso CStr(.Item("DetailName" & CStr(0))) <> "" Then
                    lblStGraphDtlName.Text = CStr(.Item("DetailName" & CStr(0)))
                Else
                    lblStGraphDtlName.Text = ""
                End If
            End With
        Else
            lblStGraphDtlName.Visible = False
            btnStGraphDtl.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Putt and SVP buttons only change what the score graph plots, so the graph is redrawn without
    ''' reloading data.
    ''' </summary>
    Private Sub rbtnStGraphPuttSvp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnStGraphPutt.Click, rbtnStGraphSvp.Click
        StDrawScoreGraph()
    End Sub

    Private Sub pnlStGraph_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlStGraph.MouseDown
        Try
            ' Int floors the quotient. With StGraphX0 = 40, StGraphDtx = 12, StColStrt = 1 and a
            ' click at X = 100, Int(60 / 12) = 5 plus 10 gives row 15. Clicks left of the origin
            ' give negative quotients and fall below the first visible index.
            Dim tmpJx As Integer = Int((e.X - StGraphX0) / StGraphDtx) + StGrphScrlStep * StColStrt
            ' The row must exist in dvPlayName, be on or after the first visible column, and lie
            ' inside the vertical detect band.
            If (tmpJx < dvPlayName.Count) AndAlso (tmpJx >= StGrphScrlStep * StColStrt) AndAlso (e.Y > StGraphDetectMin) AndAlso (e.Y < StGraphDetectMax) Then
                StGraphCurrentJx = tmpJx
                StShowScoreCard(tmpJx)
            End If
        Catch objException As Exception
            ' Errors appear in a message box with an empty body and the error text as its title.
            MsgBox("", , Err.Description)
        End Try
    End Sub

    Private Sub pnlStAvrgGraph_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlStAvrgGraph.MouseDown
        Try
            ' Uses the average X step and checks the row against T_AvrgScore. There is no vertical
            ' band test, so any height in the column counts.
            Dim tmpJx As Integer = Int((e.X - StGraphX0) / StGraphAvrgDtx) + StGrphScrlStep * StColStrt
            If (tmpJx < DsRalvaNia1.Tables("T_AvrgScore").Rows.Count) AndAlso (tmpJx >= StGrphScrlStep * StColStrt) Then
                StGraphCurrentJx = tmpJx
                StAvrgShowScoreCard(tmpJx)
            End If
        Catch objException As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub

    Private Sub pnlStAnalize_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlStAnalize.MouseDown
        Dim Dtxh As Integer
        Dim tmpJx As Integer
        Dim StrkStep As Integer
        ' With a stroke step of 1 each column is StAsgDtx wide; with any other step it is twice
        ' that. For example, StAsgDtx = 8 and step 2 give 16 pixels per column.
        StrkStep = CInt(cmbStAsgStrkStep.Text)
        Try
            If StrkStep = 1 Then
                Dtxh = StAsgDtx
            Else
                Dtxh = 2 * StAsgDtx
            End If
            tmpJx = Int((e.X - StGraphX0) / Dtxh) + StGrphScrlStep * StColStrt
            ' The index is checked against the rows of T_AnlzScr, the table behind the analysis
            ' graph.
            If tmpJx < DsRalvaNia1.Tables("T_AnlzScr").Rows.Count AndAlso tmpJx >= StGrphScrlStep * StColStrt Then
                StGraphCurrentJx = tmpJx
                StAnlzShowScoreCard(tmpJx)
            End If
        Catch objException As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Scrolling only redraws the score graph; the data is not reloaded.
    ''' </summary>
    Private Sub vscrStScoreGrph_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vscrStScoreGrph.Scroll
        StDrawScoreGraph()
    End Sub

    ''' <summary>
    ''' Sets the display period first, because the loaders read it. Paging returns to the start
    ''' unless ScorePageFromStatics asks to keep the page. Analysis mode loads the score data and
    ''' then the analysis scores built from it.
    ''' </summary>
    Private Sub StShowScore()
        '----表示期間の設定（StSttDateに設定）
        StSetScoreKikan()
        If ScorePageFromStatics = False Then
            StColStrt = 0
            PageShiftUPDwnI = 0
        End If
        If rbtnStScore.Checked = True Then
            StGetShowData()
            If rbtnStGraph.Checked = True Then
                StDrawScoreGraph()
            Else
                StSetAnalizeDatagridStyle()
            End If
        ElseIf rbtnStAvrg.Checked = True Then
            StGetShowAvrgScore()
            If rbtnStGraph.Checked = True Then
                StDrawAvrgGraph()
            Else
                StSetAvrgDatagridStyle()
            End If
        ElseIf rbtnStAnalize.Checked = True Then
            StGetShowData()
            StGetAnlzScr()
            StDrawAnlzScrGraph()
        End If
    End Sub

    ''' <summary>
    ''' Handled on mouse release, so changing the box from the keyboard does not trigger a reload.
    ''' </summary>
    Private Sub chkReverseDateOrder_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkReverseDateOrder.MouseUp
        StShowScore()
    End Sub

End Class 'frmRalvaNia
