' Draws a stacked set of average-score charts straight onto a panel and handles the MouseUp events
' of four print buttons on the form. StDrawAvrgGraph reads every row of T_AvrgScore as one chart
' column. Starting from a scroll-chosen row, it draws three charts from top to bottom: a green
' series, a red series with date labels beneath it, and a lower chart whose column is chosen by
' radio buttons (or three tenfold-scaled series in score-versus-par mode). The sections must run
' in this order, because each chart's baseline is computed from the one above it: zero_axis_y0,
' then zero_axis_y4, then zero_axis_y, then zero_axis_y0max. The final baseline then sizes the
' vertical scroll bar. The four handlers share one rule: Shift or a right click calls
' InsatuJikkou(True) straight away, while a plain left click asks for confirmation before calling
' InsatuJikkou(False).
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient


Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cleared by btnScInsatuScore_MouseUp before each print or CSV run started from that button.
    ''' </summary>
    Private BlankCardInsatuFlag As Boolean

    ''' <summary>
    ''' Redraws the whole chart on every call. Each chart fits its vertical scale to the min and max
    ''' of its column across all rows, not only the visible ones, so scrolling sideways keeps the
    ''' scales steady. Non-numeric cells are skipped.
    ''' </summary>
    Private Sub StDrawAvrgGraph()
        Dim Crv_j1, y1, y4, Crv_j1min, y0max, y4max As Single
        Dim GrSolBrushL0, GrSolBrushG0, GrSolBrushB0 As SolidBrush
        Dim GrBrusher4, GrBrusher3, GrBrusher2, GrBrusher As Brush
        Dim StGraphColor_L, StGraphColor_0, StGraphColor_G0, StGraphColor_B, StGraphColor_BG, StGraphColor_Sel, StGraphColor_G2, StGraphColor_G1 As Color
        Dim zero_axis_durationi4, zero_axis_durationi5, GraphWidthOfStrokeDtX, GraphHorizonSoHangMarginY1, GraphHorizonSoHangMarginY3, Curve_sdx1 As Integer
        Dim FontNameI2 As String
        Dim FontSize2 As Single
        Dim FontStyle2 As FontStyle
        Dim Font2 As Font
        Dim StringFormat0 As StringFormat
        ' Graphics from CreateGraphics is not kept by the control, so a repaint of the panel
        ' erases this drawing and this method must be called again; g0 is released in Finally.
        Dim g0 As Graphics = pnlStAvrgGraph.CreateGraphics
        Dim GraphHrznSoHgY1 As Single
        Dim GrLoopi As Integer
        Dim CultureJapanese As System.Globalization.JapaneseCalendar
        Dim StrkJ1, ScoreVsPar_j0min4, ymin3, ymin4, ScrollBarMax, durationi4min, durationi5min, j0min4, j0max, j4max As Integer
        Dim CrvClmName As String
        Dim Curveh11 As Integer
        Dim cal As System.Globalization.Calendar
        Dim iStrkPut1, jx0, Max_j0min4, PanelGrphSelTop, Curvew1 As Integer
        Dim PenW0L, PenW1L, PenW2L, PenW3L, PenW0 As Pen
        Dim StDate0 As Date
        Dim SoHangDay, SoHangMonth0, DisplayJY, PrevDisplayJM, PrevDisplayJY As String
        Dim GraphHeightOfStrokeDtY As Integer
        ' Select(Nothing) returns all rows; row index GrLoopi is also the chart column index, and
        ' jx0 below is the last row index.
        Dim StAvgGrDaSelect1() As DataRow = DsRalvaNia1.Tables("T_AvrgScore").Select(Nothing)
        StGraphColor_G1 = Color.Red
        StGraphColor_G2 = Color.DarkGreen
        StGraphColor_G0 = Color.DarkBlue
        StGraphColor_L = Color.LightGray
        StGraphColor_0 = Color.DarkGray
        StGraphColor_B = Color.DarkOrange
        StGraphColor_BG = Color.Blue
        StGraphColor_Sel = Color.Black
        Dim rectanglef0 As RectangleF
        Dim GraphHeightOfPutDtY As Integer
        Dim ZeroLineDrawYesNo As Boolean
        Dim GraphHrznSoHgY0 As String
        Dim Crv_j1max, y1min, y4min As Single
        ' Pixel width of the value-label gutter, used both left of the first column and right of
        ' the last one.
        Dim GrfNameAbbrevWi As Single = 30
        Dim GraphStrokeColumnLeftJ0 As Integer
        Dim GraphStrktoPutNmBox_Lf As Single
        Dim SoHangRectXj0, StrokeJtxY, GraphClmnHalfWi0, CrvX1, CrvX2, JtxY, JtxX0, PutJtxY, PutJtxX0, zero_axis_y, zero_axis_y0max, zero_axis_y0, zero_axis_y4 As Integer
        Dim GraphHrznkum0 As Single
        Dim SoHangMarginYText As String
        Dim zero_axis_d3, CrvY1, CrvY2, StrkYj2, YPositional_F0, StrkYj3, YPositional_F1 As Integer
        ' Top margin in pixels added to the vertical origin.
        Const ScrnVspaceUpDn As Integer = 10
        ' The chart area starts at the right edge of pnlStAvrgGrphSel; the left label gutter sits
        ' between that edge and the first column.
        GraphClmnHalfWi0 = pnlStAvrgGrphSel.Left + pnlStAvrgGrphSel.Width
        jx0 = StAvgGrDaSelect1.Length - 1
        Curvew1 = 0
        ' Dot radii in pixels: 3 for the first two charts (set here and below) and Curveh11 = 2
        ' for the lower chart.
        GraphHeightOfPutDtY = 3
        PenW2L = New Pen(StGraphColor_G1)
        GrSolBrushB0 = New SolidBrush(StGraphColor_G1)
        GraphHeightOfStrokeDtY = 3
        PenW1L = New Pen(StGraphColor_G2)
        GrSolBrushG0 = New SolidBrush(StGraphColor_G2)
        Max_j0min4 = 0
        Curveh11 = 2
        PenW0L = New Pen(StGraphColor_G0)
        GrSolBrushL0 = New SolidBrush(StGraphColor_G0)
        CrvClmName = ""
        ZeroLineDrawYesNo = False
        PenW0 = New Pen(Color.Black)
        PenW3L = New Pen(Color.Black)
        StringFormat0 = New StringFormat
        PrevDisplayJY = ""
        PrevDisplayJM = ""
        CultureJapanese = New System.Globalization.JapaneseCalendar
        cal = System.Globalization.CultureInfo.CurrentCulture.Calendar
        Dim ScrollBarJSt As Integer
        Dim KnsBrush As Brush
        Dim N_tmp, drow As Integer

        Try
            ' The vertical origin moves 200 px per PageShiftUPDwnI step, plus the 10 px top
            ' margin.
            ScrollBarJSt = PageShiftUPDwnI * 200 + ScrnVspaceUpDn
            ' PanelGrphSelTop and Curvew1 start as the default gridline counts (15 and 20) of the
            ' first and second charts and may be replaced by the data span below.
            PanelGrphSelTop = 15
            Curvew1 = 20
            ' Pixel spacing per unit for each chart, widened by StGraphAvrgDty; ScrollBarMax caps
            ' the lower chart's total height.
            If SmallScreenFlag Then
                Curve_sdx1 = 8 + StGraphAvrgDty
                GraphHorizonSoHangMarginY3 = 7 + StGraphAvrgDty
                GraphHorizonSoHangMarginY1 = 7 + StGraphAvrgDty
                ScrollBarMax = 160 + 10 * StGraphAvrgDty
            Else
                Curve_sdx1 = 10 + StGraphAvrgDty
                GraphHorizonSoHangMarginY3 = 10 + StGraphAvrgDty
                GraphHorizonSoHangMarginY1 = 10 + StGraphAvrgDty
                ScrollBarMax = 200 + 10 * StGraphAvrgDty
            End If
            GraphWidthOfStrokeDtX = StGraphAvrgDtx
            ' The panel is cleared before the empty-table exit, so an empty table leaves a blank
            ' panel; Finally still disposes g0.
            g0.Clear(pnlStAvrgGraph.BackColor)
            If jx0 < 0 Then Exit Sub
            GraphStrokeColumnLeftJ0 = GraphClmnHalfWi0 + CInt(GrfNameAbbrevWi)
            StGraphX0 = GraphStrokeColumnLeftJ0
            ' Keeps the first drawn row within the data. Example: jx0 = 23 and StGrphScrlStep = 10
            ' give 2.3, so StColStrt = 3 is clamped to 2 and StrkJ1 = 20.
            If StColStrt >= jx0 / StGrphScrlStep Then
                StColStrt = CInt(Int(jx0 / StGrphScrlStep))
            End If
            StrkJ1 = StGrphScrlStep * StColStrt

            ' The sentinels 1000 and -1000 are inverted on purpose: after the loop y0max holds the
            ' smallest numeric value and y1min the largest.
            y0max = 1000
            y1min = -1000
            For GrLoopi = 0 To jx0
                If IsNumeric(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(3))) Then
                    y1 = CSng(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(3)))
                    If y1 < y0max Then
                        y0max = y1
                    End If
                    If y1 > y1min Then
                        y1min = y1
                    End If
                End If
            Next
            ' The sentinels stay crossed only when no row is numeric; the default range 20 to 35
            ' is then used.
            If y0max > y1min Then
                j0max = 20
                ymin3 = PanelGrphSelTop + j0max
            Else
                ' Otherwise the range runs from the floor of the minimum to the floor of the
                ' maximum plus one; for example, 32.4 and 35.8 give 32 and 36.
                j0max = CInt(Int(y0max))
                ymin3 = CInt(Int(y1min) + 1)
            End If
            ' durationi4min is the fixed pixel height of the first chart (15 × spacing). Wider
            ' spans shrink the spacing rather than grow the chart.
            zero_axis_durationi4 = ymin3 - j0max
            durationi4min = PanelGrphSelTop * GraphHorizonSoHangMarginY3
            ' Example: a span of 30 with spacing 10 gives spacing Int(150 / 30) = 5, and 30
            ' gridlines still occupy 150 px.
            If zero_axis_durationi4 > PanelGrphSelTop Then
                GraphHorizonSoHangMarginY3 = CInt(Int(durationi4min / zero_axis_durationi4))
                PanelGrphSelTop = zero_axis_durationi4
            End If
            ' Narrow spans are centred inside the default 15 lines. Example: span 4 from 32 lowers
            ' j0max by CInt(5.5) = 6 (banker's rounding) to 26, so ymin3 becomes 41.
            If zero_axis_durationi4 <= (PanelGrphSelTop - 2) Then
                j0max = j0max - CInt((PanelGrphSelTop - zero_axis_durationi4) / 2)
                ymin3 = PanelGrphSelTop + j0max
            End If
            ' Pixel y of the first chart's lowest gridline; values grow upward from here.
            zero_axis_y0 = durationi4min + ScrollBarJSt
            lblStAvrgGrphPut.Top = ScrollBarJSt + CInt(durationi4min / 2)
            PenW0.Width = 1.0F
            ' One gridline per unit value; a line whose value is a multiple of 5 gets the darker
            ' pen. The previous pen is disposed before each replacement.
            For GrLoopi = 0 To PanelGrphSelTop
                PenW0.Dispose()
                If (j0max + GrLoopi) Mod 5 = 0 Then
                    PenW0 = New Pen(StGraphColor_0)
                Else
                    PenW0 = New Pen(StGraphColor_L)
                End If
                zero_axis_d3 = zero_axis_y0 - GraphHorizonSoHangMarginY3 * GrLoopi
                g0.DrawLine(PenW0, GraphStrokeColumnLeftJ0, zero_axis_d3, GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * (jx0 + 1 - StrkJ1), zero_axis_d3)
            Next
            PenW3L.Width = 1.0F
            PenW3L = New Pen(StGraphColor_L)
            ' Column separators: one more line than the number of visible columns (StrkJ1 to jx0).
            For GrLoopi = 0 To (jx0 + 1 - StrkJ1)
                StrokeJtxY = GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * GrLoopi
                g0.DrawLine(PenW3L, StrokeJtxY, zero_axis_y0 - GraphHorizonSoHangMarginY3 * PanelGrphSelTop, StrokeJtxY, zero_axis_y0)
            Next

            ' -1000 means there is no previous point yet. Non-numeric rows do not reset it, so the
            ' line bridges across gaps.
            YPositional_F0 = -1000
            For GrLoopi = StrkJ1 To jx0
                If IsNumeric(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(3))) Then
                    y1 = CSng(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(3)))
                    ' Centre of the visible column. Example: width 20, StrkJ1 = 20, GrLoopi = 22
                    ' gives left edge + 40 + 10.
                    JtxY = GraphStrokeColumnLeftJ0 + GrLoopi * GraphWidthOfStrokeDtX + CInt(GraphWidthOfStrokeDtX / 2) - StrkJ1 * GraphWidthOfStrokeDtX
                    ' The value's distance above j0max times the spacing gives its height above
                    ' the baseline; for example, 35 with j0max 26 and spacing 10 is 90 px up.
                    StrkYj2 = CInt(zero_axis_y0 - (y1 - j0max) * GraphHorizonSoHangMarginY3)
                    g0.FillEllipse(GrSolBrushG0, JtxY - GraphHeightOfStrokeDtY, StrkYj2 - GraphHeightOfStrokeDtY, 2 * GraphHeightOfStrokeDtY, 2 * GraphHeightOfStrokeDtY)
                    PenW1L.Width = 1.0F
                    ' Each point is joined to the previous numeric point of this series.
                    If GrLoopi > 0 And YPositional_F0 > -1000 Then g0.DrawLine(PenW1L, JtxX0, YPositional_F0, JtxY, StrkYj2)
                    JtxX0 = JtxY
                    YPositional_F0 = StrkYj2
                End If
            Next

            ' The second chart repeats the same min/max and fit steps on another column, with a
            ' default range of 70 to 90 and a default of 20 lines.
            y4max = 1000
            y4min = -1000
            For GrLoopi = 0 To jx0
                If IsNumeric(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(2))) Then
                    y4 = CSng(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(2)))
                    If y4 < y4max Then
                        y4max = y4
                    End If
                    If y4 > y4min Then
                        y4min = y4
                    End If
                End If
            Next
            If y4max > y4min Then
                j4max = 70
                ymin4 = Curvew1 + j4max
            Else
                j4max = CInt(Int(y4max))
                ymin4 = CInt(Int(y4min) + 1)
            End If
            zero_axis_durationi5 = ymin4 - j4max
            durationi5min = Curvew1 * Curve_sdx1
            If zero_axis_durationi5 > Curvew1 Then
                Curve_sdx1 = CInt(Int(durationi5min / zero_axis_durationi5))
                Curvew1 = zero_axis_durationi5
            End If
            If zero_axis_durationi5 <= (Curvew1 - 2) Then
                j4max = j4max - CInt((Curvew1 - zero_axis_durationi5) / 2)
                ymin4 = Curvew1 + j4max
            End If
            ' The second chart's baseline sits 20 px below the first chart's baseline plus its own
            ' fixed height, so it depends on zero_axis_y0.
            zero_axis_y4 = durationi5min + zero_axis_y0 + 20
            lblStAvrgGrphStrk.Top = zero_axis_y0 + CInt(durationi5min / 2)
            PenW0.Width = 1.0F
            For GrLoopi = 0 To Curvew1
                PenW0.Dispose()
                If (j4max + GrLoopi) Mod 5 = 0 Then
                    PenW0 = New Pen(StGraphColor_0)
                Else
                    PenW0 = New Pen(StGraphColor_L)
                End If
                zero_axis_d3 = zero_axis_y4 - Curve_sdx1 * GrLoopi
                g0.DrawLine(PenW0, GraphStrokeColumnLeftJ0, zero_axis_d3, GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * (jx0 + 1 - StrkJ1), zero_axis_d3)
            Next
            PenW3L.Width = 1.0F
            PenW3L = New Pen(StGraphColor_L)
            For GrLoopi = 0 To (jx0 + 1 - StrkJ1)
                StrokeJtxY = GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * GrLoopi
                g0.DrawLine(PenW3L, StrokeJtxY, zero_axis_y4 - Curve_sdx1 * Curvew1, StrokeJtxY, zero_axis_y4)
            Next

            KnsBrush = New SolidBrush(Color.LightCyan)
            ' Highlights column StGraphCurrentJx only when it is visible. It is filled after the
            ' gridlines and before the points, inset by 1 px so the separators stay visible.
            If StGraphCurrentJx >= StrkJ1 And StGraphCurrentJx <= jx0 Then
                StrokeJtxY = GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * (StGraphCurrentJx - StrkJ1) + 1
                g0.FillRectangle(KnsBrush, StrokeJtxY, zero_axis_y4 - Curve_sdx1 * Curvew1 + 1, GraphWidthOfStrokeDtX - 2, Curve_sdx1 * Curvew1 - 2)
            End If

            YPositional_F1 = -1000
            For GrLoopi = StrkJ1 To jx0
                If IsNumeric(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(2))) Then
                    y4 = CSng(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(2)))
                    PutJtxY = GraphStrokeColumnLeftJ0 + GrLoopi * GraphWidthOfStrokeDtX + CInt(GraphWidthOfStrokeDtX / 2) - StrkJ1 * GraphWidthOfStrokeDtX
                    StrkYj3 = CInt(zero_axis_y4 - (y4 - j4max) * Curve_sdx1)
                    g0.FillEllipse(GrSolBrushB0, PutJtxY - GraphHeightOfPutDtY, StrkYj3 - GraphHeightOfPutDtY, 2 * GraphHeightOfPutDtY, 2 * GraphHeightOfPutDtY)
                    ' The red series is drawn 2 px wide; the green one is 1 px.
                    PenW2L.Width = 2.0F
                    If GrLoopi > 0 And YPositional_F1 > -1000 Then g0.DrawLine(PenW2L, PutJtxX0, YPositional_F1, PutJtxY, StrkYj3)
                    PutJtxX0 = PutJtxY
                    YPositional_F1 = StrkYj3
                End If
            Next

            ' Writes date labels under the second chart. Font2 and GrBrusher4 are made and
            ' disposed on every pass.
            For GrLoopi = StrkJ1 To jx0
                FontNameI2 = "ＭＳ ゴシック"
                ' Text height follows the column width but is capped at 12 px.
                FontSize2 = Math.Min(CSng(GraphWidthOfStrokeDtX), 12.0F)
                FontStyle2 = FontStyle.Regular
                Font2 = New Font(FontNameI2, FontSize2, FontStyle2, GraphicsUnit.Pixel)
                GrBrusher4 = New SolidBrush(Color.Black)
                StringFormat0.Alignment = StringAlignment.Near
                StringFormat0.LineAlignment = StringAlignment.Near
                SoHangRectXj0 = GraphStrokeColumnLeftJ0 + GrLoopi * GraphWidthOfStrokeDtX - StrkJ1 * GraphWidthOfStrokeDtX
                ' zero_axis_y is set only here and is later the reference for the lower chart. The
                ' loop always runs at least once because StrkJ1 ≤ jx0 after the clamp.
                zero_axis_y = CInt(zero_axis_y4 + FontSize2 + 5)
                ' The "～" mark is removed before parsing; rows whose date cell is null or not a
                ' date get no label and leave the previous year and month untouched.
                If Not IsDBNull(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(0))) AndAlso IsDate(CStr(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(0))).Replace("～", "")) Then
                    StDate0 = CDate(CStr(StAvgGrDaSelect1(GrLoopi).Item(StAvgScrClmName(0))).Replace("～", ""))
                    ' The year comes from the current culture's calendar; only its last two digits
                    ' are shown, followed by 年.
                    DisplayJY = CStr(cal.GetYear(StDate0))
                    SoHangMarginYText = DisplayJY.Substring(DisplayJY.Length - 2, 2) + "年"
                    SoHangMonth0 = CStr(StDate0.Month)
                    SoHangDay = CStr(StDate0.Day)
                    rectanglef0 = New RectangleF(SoHangRectXj0, zero_axis_y - FontSize2, 4 * FontSize2, FontSize2)
                    ' The year is drawn one text row above zero_axis_y only when it changes.
                    ' Because PrevDisplayJY starts empty, the first visible dated row always gets
                    ' one.
                    If GrLoopi = 0 OrElse PrevDisplayJY <> DisplayJY Then
                        g0.DrawString(SoHangMarginYText, Font2, GrBrusher4, rectanglef0, StringFormat0)
                    End If
                    ' With monthly grouping selected, the month number goes on the next text row,
                    ' again only where it changes.
                    If rbtnStAvrgMonth1.Checked = True Then
                        rectanglef0 = New RectangleF(SoHangRectXj0, zero_axis_y, 2 * FontSize2, FontSize2)
                        If GrLoopi = 0 OrElse PrevDisplayJM <> SoHangMonth0 Then
                            g0.DrawString(SoHangMonth0, Font2, GrBrusher4, rectanglef0, StringFormat0)
                        End If
                    End If
                    PrevDisplayJY = DisplayJY
                    PrevDisplayJM = SoHangMonth0
                End If
                Font2.Dispose()
                GrBrusher4.Dispose()
            Next

            ' Each checked radio button overwrites CrvClmName, so the last matching check wins;
            ' score-versus-par switches to the three-series branch instead.
            ZeroLineDrawYesNo = False
            If rbtnStAvrgRound.Checked = True Then
                CrvClmName = StAvgScrClmName(1)
            End If
            If rbtnStAvrgParOn.Checked = True Then
                CrvClmName = StAvgScrClmName(4)
            End If
            If rbtnStAvrgBogyOn.Checked = True Then
                CrvClmName = StAvgScrClmName(5)
            End If
            If rbtnStAvrgParKeep.Checked = True Then
                CrvClmName = StAvgScrClmName(6)
            End If
            If rbtnStAvrgRcvr.Checked = True Then
                CrvClmName = StAvgScrClmName(7)
            End If
            If rbtnStAvrgFwyKeep.Checked = True Then
                CrvClmName = StAvgScrClmName(8)
            End If
            If rbtnStAvrgSndSave.Checked = True Then
                CrvClmName = StAvgScrClmName(9)
            End If
            If rbtnStAvrgScrVsPar.Checked = True Then
                ZeroLineDrawYesNo = True
            End If

            If ZeroLineDrawYesNo = False Then
                Crv_j1min = 1000
                Crv_j1max = -1000
                For GrLoopi = 0 To jx0
                    If IsNumeric(StAvgGrDaSelect1(GrLoopi).Item(CrvClmName)) Then
                        Crv_j1 = CSng(StAvgGrDaSelect1(GrLoopi).Item(CrvClmName))
                        If Crv_j1 < Crv_j1min Then
                            Crv_j1min = Crv_j1
                        End If
                        If Crv_j1 > Crv_j1max Then
                            Crv_j1max = Crv_j1
                        End If
                    End If
                Next
                ' The range is widened to multiples of 5. Example: min 72.3 and max 88.1 give
                ' j0min4 = 70 and ScoreVsPar_j0min4 = 90, so 21 gridlines.
                j0min4 = CInt(Int(Crv_j1min / 5)) * 5
                ScoreVsPar_j0min4 = CInt(Int((Crv_j1max + 5) / 5)) * 5
                ' With no numeric value the sentinels give 1000 and -995, the difference is
                ' negative and nothing is drawn; Max_j0min4 stays 0, so the label loop below does
                ' nothing.
                If ScoreVsPar_j0min4 - j0min4 >= 0 Then
                    Max_j0min4 = ScoreVsPar_j0min4 - j0min4 + 1
                    ' Caps the chart height. Example: 21 lines × 10 px = 210 > 200 shrinks the
                    ' spacing to Int(200 / 21) = 9.
                    If Max_j0min4 * GraphHorizonSoHangMarginY1 > ScrollBarMax Then
                        GraphHorizonSoHangMarginY1 = CInt(Int(ScrollBarMax / Max_j0min4))
                    End If
                    ' Baseline placed below the date labels. Gridline 1 carries value j0min4 and
                    ' line Max_j0min4 carries ScoreVsPar_j0min4.
                    zero_axis_y0max = Max_j0min4 * GraphHorizonSoHangMarginY1 + zero_axis_y + 15
                    ' Moves the selector panel level with the lower chart; GraphClmnHalfWi0 was
                    ' already read from its left and width.
                    pnlStAvrgGrphSel.Top = zero_axis_y - 15
                    PenW0.Width = 1.0F
                    For GrLoopi = 1 To Max_j0min4
                        PenW0.Dispose()
                        If ((GrLoopi - 1) Mod 5) = 0 Then
                            PenW0 = New Pen(StGraphColor_0)
                        Else
                            PenW0 = New Pen(StGraphColor_L)
                        End If
                        zero_axis_d3 = zero_axis_y0max - GraphHorizonSoHangMarginY1 * GrLoopi
                        g0.DrawLine(PenW0, GraphStrokeColumnLeftJ0, zero_axis_d3, GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * (jx0 + 1 - StrkJ1), zero_axis_d3)
                    Next
                    PenW3L.Width = 1.0F
                    PenW3L = New Pen(StGraphColor_L)
                    For GrLoopi = 0 To (jx0 + 1 - StrkJ1)
                        StrokeJtxY = GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * GrLoopi
                        g0.DrawLine(PenW3L, StrokeJtxY, zero_axis_y0max - GraphHorizonSoHangMarginY1 * Max_j0min4, StrokeJtxY, zero_axis_y0max - GraphHorizonSoHangMarginY1)
                    Next
                    CrvY2 = -1000

                    For GrLoopi = StrkJ1 To jx0
                        If IsNumeric(StAvgGrDaSelect1(GrLoopi).Item(CrvClmName)) Then
                            Crv_j1 = CSng(StAvgGrDaSelect1(GrLoopi).Item(CrvClmName))
                            CrvX1 = GraphStrokeColumnLeftJ0 + GrLoopi * GraphWidthOfStrokeDtX + CInt(GraphWidthOfStrokeDtX / 2) - StrkJ1 * GraphWidthOfStrokeDtX
                            ' The +1 puts value j0min4 on gridline 1, matching the labels below.
                            CrvY1 = CInt(zero_axis_y0max - (Crv_j1 - j0min4 + 1) * GraphHorizonSoHangMarginY1)
                            g0.FillEllipse(GrSolBrushL0, CrvX1 - Curveh11, CrvY1 - Curveh11, 2 * Curveh11, 2 * Curveh11)
                            PenW0L.Width = 1.0F
                            If GrLoopi > 0 And CrvY2 > -1000 Then g0.DrawLine(PenW0L, CrvX2, CrvY2, CrvX1, CrvY1)
                            CrvX2 = CrvX1
                            CrvY2 = CrvY1
                        End If
                    Next
                End If
            Else
                '(ZeroLineDrawYesNo = True)
                Crv_j1min = 1000
                Crv_j1max = -1000
                ' All three columns are scanned into one min/max so they share one scale. Values
                ' are multiplied by 10, so one gridline is a tenth of a unit.
                For iStrkPut1 = 3 To 5
                    If iStrkPut1 = 3 Then
                        CrvClmName = StAvgScrClmName(11)
                    ElseIf iStrkPut1 = 4 Then
                        CrvClmName = StAvgScrClmName(12)
                    ElseIf iStrkPut1 = 5 Then
                        CrvClmName = StAvgScrClmName(13)
                    End If
                    For GrLoopi = 0 To jx0
                        If IsNumeric(StAvgGrDaSelect1(GrLoopi).Item(CrvClmName)) Then
                            Crv_j1 = CSng(StAvgGrDaSelect1(GrLoopi).Item(CrvClmName)) * 10
                            If Crv_j1 < Crv_j1min Then
                                Crv_j1min = Crv_j1
                            End If
                            If Crv_j1 > Crv_j1max Then
                                Crv_j1max = Crv_j1
                            End If
                        End If
                    Next
                Next
                j0min4 = CInt(Int(Crv_j1min / 5)) * 5
                ScoreVsPar_j0min4 = CInt(Int((Crv_j1max + 5) / 5)) * 5
                If ScoreVsPar_j0min4 - j0min4 >= 0 Then
                    Max_j0min4 = ScoreVsPar_j0min4 - j0min4 + 1
                    If Max_j0min4 * GraphHorizonSoHangMarginY1 > ScrollBarMax Then
                        GraphHorizonSoHangMarginY1 = CInt(Int(ScrollBarMax / Max_j0min4))
                    End If
                    zero_axis_y0max = Max_j0min4 * GraphHorizonSoHangMarginY1 + zero_axis_y + 15
                    pnlStAvrgGrphSel.Top = zero_axis_y - 15
                    PenW0.Width = 1.0F
                    For GrLoopi = 1 To Max_j0min4
                        PenW0.Dispose()
                        If ((GrLoopi - 1) Mod 5) = 0 Then
                            PenW0 = New Pen(StGraphColor_0)
                        Else
                            PenW0 = New Pen(StGraphColor_L)
                        End If
                        zero_axis_d3 = zero_axis_y0max - GraphHorizonSoHangMarginY1 * GrLoopi
                        g0.DrawLine(PenW0, GraphStrokeColumnLeftJ0, zero_axis_d3, GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * (jx0 + 1 - StrkJ1), zero_axis_d3)
                    Next
                    PenW3L.Width = 1.0F
                    PenW3L = New Pen(StGraphColor_L)
                    For GrLoopi = 0 To (jx0 + 1 - StrkJ1)
                        StrokeJtxY = GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * GrLoopi
                        g0.DrawLine(PenW3L, StrokeJtxY, zero_axis_y0max - GraphHorizonSoHangMarginY1 * Max_j0min4, StrokeJtxY, zero_axis_y0max - GraphHorizonSoHangMarginY1)
                    Next
                    ' Each series gets its own colour, later mirrored on lblStAvrgPar3 to 5 as a
                    ' legend.
                    For iStrkPut1 = 3 To 5
                        If iStrkPut1 = 3 Then
                            CrvClmName = StAvgScrClmName(11)
                            PenW0L.Color = StGraphColor_B
                            GrSolBrushL0.Color = StGraphColor_B
                        ElseIf iStrkPut1 = 4 Then
                            CrvClmName = StAvgScrClmName(12)
                            PenW0L.Color = StGraphColor_BG
                            GrSolBrushL0.Color = StGraphColor_BG
                        ElseIf iStrkPut1 = 5 Then
                            CrvClmName = StAvgScrClmName(13)
                            PenW0L.Color = StGraphColor_Sel
                            GrSolBrushL0.Color = StGraphColor_Sel
                        End If

                        ' Resetting the sentinel per series keeps one series' last point from
                        ' joining the next series' first point.
                        CrvY2 = -1000

                        For GrLoopi = StrkJ1 To jx0
                            If IsNumeric(StAvgGrDaSelect1(GrLoopi).Item(CrvClmName)) Then
                                Crv_j1 = CSng(StAvgGrDaSelect1(GrLoopi).Item(CrvClmName)) * 10
                                CrvX1 = GraphStrokeColumnLeftJ0 + GrLoopi * GraphWidthOfStrokeDtX + CInt(GraphWidthOfStrokeDtX / 2) - StrkJ1 * GraphWidthOfStrokeDtX
                                CrvY1 = CInt(zero_axis_y0max - (Crv_j1 - j0min4 + 1) * GraphHorizonSoHangMarginY1)
                                g0.FillEllipse(GrSolBrushL0, CrvX1 - Curveh11, CrvY1 - Curveh11, 2 * Curveh11, 2 * Curveh11)
                                PenW0L.Width = 1.0F
                                If GrLoopi > 0 And CrvY2 > -1000 Then g0.DrawLine(PenW0L, CrvX2, CrvY2, CrvX1, CrvY1)
                                CrvX2 = CrvX1
                                CrvY2 = CrvY1
                            End If
                        Next
                    Next    'iStrkPut1
                End If
            End If

            ' Value labels use a fixed 10 px font on both sides of every chart.
            FontNameI2 = "ＭＳ ゴシック"
            FontSize2 = 10
            FontStyle2 = FontStyle.Regular
            Font2 = New Font(FontNameI2, FontSize2, FontStyle2, GraphicsUnit.Pixel)

            GrBrusher = New SolidBrush(StGraphColor_G1)
            GrBrusher2 = New SolidBrush(StGraphColor_G2)
            GrBrusher3 = New SolidBrush(StGraphColor_G0)
            StringFormat0.LineAlignment = StringAlignment.Center
            GraphStrktoPutNmBox_Lf = GraphClmnHalfWi0
            GraphHrznSoHgY1 = FontSize2
            ' Labels for the second chart are red like its series and appear at each multiple of
            ' 5. The left box is right-aligned in the gutter and the right box is left-aligned
            ' after the last column.
            For GrLoopi = 0 To Curvew1
                If (j4max + GrLoopi) Mod 5 = 0 Then
                    GraphHrznkum0 = (zero_axis_y4 - GrLoopi * Curve_sdx1) - GraphHrznSoHgY1 / 2
                    GraphHrznSoHgY0 = CStr(j4max + GrLoopi)
                    StringFormat0.Alignment = StringAlignment.Far
                    rectanglef0 = New RectangleF(GraphStrktoPutNmBox_Lf, GraphHrznkum0, GrfNameAbbrevWi, GraphHrznSoHgY1)
                    g0.DrawString(GraphHrznSoHgY0, Font2, GrBrusher, rectanglef0, StringFormat0)
                    StringFormat0.Alignment = StringAlignment.Near
                    rectanglef0 = New RectangleF(GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * (jx0 + 1 - StrkJ1), GraphHrznkum0, GrfNameAbbrevWi, GraphHrznSoHgY1)
                    g0.DrawString(GraphHrznSoHgY0, Font2, GrBrusher, rectanglef0, StringFormat0)
                End If
            Next
            GraphStrktoPutNmBox_Lf = GraphClmnHalfWi0
            GraphHrznSoHgY1 = FontSize2
            ' Labels for the first chart, in green, using the same placement.
            For GrLoopi = 0 To PanelGrphSelTop
                If (j0max + GrLoopi) Mod 5 = 0 Then
                    GraphHrznkum0 = (zero_axis_y0 - GrLoopi * GraphHorizonSoHangMarginY3) - GraphHrznSoHgY1 / 2
                    GraphHrznSoHgY0 = CStr(j0max + GrLoopi)
                    StringFormat0.Alignment = StringAlignment.Far
                    rectanglef0 = New RectangleF(GraphStrktoPutNmBox_Lf, GraphHrznkum0, GrfNameAbbrevWi, GraphHrznSoHgY1)
                    g0.DrawString(GraphHrznSoHgY0, Font2, GrBrusher2, rectanglef0, StringFormat0)
                    StringFormat0.Alignment = StringAlignment.Near
                    rectanglef0 = New RectangleF(GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * (jx0 + 1 - StrkJ1), GraphHrznkum0, GrfNameAbbrevWi, GraphHrznSoHgY1)
                    g0.DrawString(GraphHrznSoHgY0, Font2, GrBrusher2, rectanglef0, StringFormat0)
                End If
            Next

            ' The sand-save curve is labelled every 10th line; others every 5th.
            If rbtnStAvrgSndSave.Checked = True Then
                drow = 10
            Else
                drow = 5
            End If
            For GrLoopi = 1 To Max_j0min4 Step drow
                GraphStrktoPutNmBox_Lf = GraphClmnHalfWi0
                GraphHrznSoHgY1 = FontSize2
                GraphHrznkum0 = (zero_axis_y0max - GrLoopi * GraphHorizonSoHangMarginY1) - GraphHrznSoHgY1 / 2
                If ZeroLineDrawYesNo = False Then
                    GraphHrznSoHgY0 = CStr(j0min4 + (GrLoopi - 1))
                Else
                    ' In score-versus-par mode the label undoes the tenfold scaling; for example,
                    ' line value 75 shows as 7.5.
                    GraphHrznSoHgY0 = ((j0min4 + (GrLoopi - 1)) / 10).ToString("0.0")
                End If
                StringFormat0.Alignment = StringAlignment.Far
                rectanglef0 = New RectangleF(GraphStrktoPutNmBox_Lf, GraphHrznkum0, GrfNameAbbrevWi, GraphHrznSoHgY1)
                g0.DrawString(GraphHrznSoHgY0, Font2, GrBrusher3, rectanglef0, StringFormat0)
                StringFormat0.Alignment = StringAlignment.Near
                rectanglef0 = New RectangleF(GraphStrokeColumnLeftJ0 + GraphWidthOfStrokeDtX * (jx0 + 1 - StrkJ1), GraphHrznkum0, GrfNameAbbrevWi, GraphHrznSoHgY1)
                g0.DrawString(GraphHrznSoHgY0, Font2, GrBrusher3, rectanglef0, StringFormat0)
                ' Stops once the top of the range has been labelled.
                If CInt(GraphHrznSoHgY0) >= ScoreVsPar_j0min4 Then Exit For
            Next

            ' Colours the chart captions and legends to match the series drawn above.
            lblStAvrgGrphPut.ForeColor = StGraphColor_G2
            lblStAvrgGrphStrk.ForeColor = StGraphColor_G1

            lblStAvrgPar3.BackColor = StGraphColor_B
            lblStAvrgPar4.BackColor = StGraphColor_BG
            lblStAvrgPar5.BackColor = StGraphColor_Sel
            pnlStAvrgGrphSel.ForeColor = StGraphColor_G0

            ' Scroll range covers the drawn height beyond the visible panel plus 100 px, or 100
            ' when everything fits.
            N_tmp = zero_axis_y0max
            If N_tmp - ScrollBarJSt - pnlStAvrgGraph.Height > 0 Then
                vscrStAvrgGrph.Maximum = N_tmp - ScrollBarJSt - pnlStAvrgGraph.Height + 100
            Else
                vscrStAvrgGrph.Maximum = 100
            End If
            vscrStAvrgGrph.LargeChange = CInt(vscrStAvrgGrph.Maximum / 5)
            vscrStAvrgGrph.SmallChange = CInt(vscrStAvrgGrph.Maximum / 20)
            ' A scroll bar can only reach Maximum − LargeChange + 1, so LargeChange is added back.
            ' Example: 400 gives LargeChange 80, SmallChange 20, Maximum 480.
            vscrStAvrgGrph.Maximum += vscrStAvrgGrph.LargeChange
        Catch ex As Exception
            ' The error text is shown as the dialog title with an empty body.
            MsgBox("", , Err.Description)
        Finally
            ' Releases the last replacement pen and the panel's Graphics, also after the
            ' empty-table exit.
            PenW0.Dispose()
            g0.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Pressing Shift alone or right-clicking skips the prompt and calls InsatuJikkou(True); the
    ''' prompt's text ties that path to creating a CSV file.
    ''' </summary>
    Private Sub btnInsatuCompeGrpList_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnInsatuCompeGrpList.MouseUp

        ' ModifierKeys must equal Shift exactly, so Shift combined with Ctrl or Alt falls through
        ' to the prompt.
        If Control.ModifierKeys = Keys.Shift Or e.Button = MouseButtons.Right Then
            InsatuJikkou(True)
        ElseIf (MsgBox("表データの印刷を開始します。" + vbCrLf + "（CSVファイルの作成は、マウス右クリック、又はShiftキーを押しながら左クリック。）", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
            InsatuJikkou(False)
        End If

    End Sub

    ''' <summary>
    ''' Same Shift or right-click rule and confirmation prompt as the other print buttons.
    ''' </summary>
    Private Sub btnMbInsatuMenber_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMbInsatuMenber.MouseUp
        If Control.ModifierKeys = Keys.Shift Or e.Button = MouseButtons.Right Then
            InsatuJikkou(True)
        ElseIf (MsgBox("表データの印刷を開始します。" + vbCrLf + "（CSVファイルの作成は、マウス右クリック、又はShiftキーを押しながら左クリック。）", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
            InsatuJikkou(False)
        End If

    End Sub

    ''' <summary>
    ''' Clears BlankCardInsatuFlag before either path; the other steps match the other print
    ''' buttons.
    ''' </summary>
    Private Sub btnScInsatuScore_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnScInsatuScore.MouseUp
        BlankCardInsatuFlag = False

        ' With chkScSetCompe checked, ScSetCompeHdcp(False) runs before printing or CSV output,
        ' even if the prompt is then cancelled.
        If chkScSetCompe.Checked = True Then ScSetCompeHdcp(False)

        If Control.ModifierKeys = Keys.Shift Or e.Button = MouseButtons.Right Then
            InsatuJikkou(True)
        ElseIf (MsgBox("表データの印刷を開始します。" + vbCrLf + "（CSVファイルの作成は、マウス右クリック、又はShiftキーを押しながら左クリック。）", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
            InsatuJikkou(False)
        End If

    End Sub

    ''' <summary>
    ''' Same Shift or right-click rule and confirmation prompt as the other print buttons.
    ''' </summary>
    Private Sub btnStInsatuAll_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnStInsatuAll.MouseUp
        If Control.ModifierKeys = Keys.Shift Or e.Button = MouseButtons.Right Then
            InsatuJikkou(True)
        ElseIf (MsgBox("表データの印刷を開始します。" + vbCrLf + "（CSVファイルの作成は、マウス右クリック、又はShiftキーを押しながら左クリック。）", MsgBoxStyle.OkCancel)) = MsgBoxResult.Ok Then
            InsatuJikkou(False)
        End If

    End Sub

End Class
