' Draws the statistics chart for the rows of dvPlayName onto the pnlStGraph panel, one column per
' row, starting at the row picked by the horizontal scroll position. From top to bottom it paints
' one of two upper charts, chosen by rbtnStGraphPutt: a putt-count line chart, or three lines for
' the Par3H, Par4H and Par5H averages. Below that come the Total score line with the StAvrgScr
' average line and date labels, then stacked bar charts of hole results, putt counts and
' par-on/bogey-on counts, and, when T_Init enables PlayDetail, a bar chart of the detail column
' named in lblStGraphDtlName. Each line chart scans every row for its value range, fixes a minimum
' gridline value and a pixel step, and maps a value to y as baseline minus (value minus minimum)
' times step. Section tops are chained, each derived from the bottom of the one above, and the
' final bottom sets the vertical scroll bar range.
Option Compare Text

Partial Public Class frmRalvaNia
    Inherits Form

#Region " 統計：スコア・グラフ描画 "

    ''' <summary>
    ''' Everything is redrawn on each call: the panel is cleared first, and the only state kept
    ''' afterwards is the form-level fields written here and the controls it repositions.
    ''' </summary>
    Private Sub StDrawScoreGraph()

        '********* Dim Statement *******************************
        Dim PuttGrphMin, ParGrphMin, PuttPrevX, ScrPrevX, ParPrevX, PuttBaseY, ParBaseY As Integer
        Dim ItemColor As Color
        Dim PuttMin, ScrMin As Integer
        Dim ParMin As Single
        Dim BrushPutt, BrushScore, BrushPar As SolidBrush
        Dim BrushText As System.Drawing.Brush

        'スコア・グラフ色設定
        Dim ScoreColor As Color = Color.DarkBlue
        Dim PuttColor As Color = Color.DarkGreen
        Dim AvrgColor As Color = Color.Red
        Dim GridColor As Color = Color.LightGray
        Dim GridBoldColor As Color = Color.Gray
        Dim ChipInColor As Color = Color.Pink
        Dim OnePuttColor As Color = Color.Red
        Dim TwoPuttColor As Color = Color.White
        Dim ThreePuttColor As Color = Color.Black
        Dim ParOnColor As Color = Color.Red
        Dim BogOnColor As Color = Color.White
        Dim OverBogOnColor As Color = Color.DarkBlue
        Dim Par3SuuColor As Color = Color.LightGray
        Dim DetailColor As Color = Color.Blue
        Dim Par3Color As Color = Color.DarkOrange
        Dim Par4Color As Color = Color.Blue
        Dim Par5Color As Color = Color.Black
        ' These eight colours are read from T_Init row 0 further down, unlike the fixed colours
        ' above.
        Dim AlbtrsColor, EagleColor, BirdieColor, ParColor, BogeyColor, DblBgyColor, TriplBgyColor, OtherColor As Color

        Dim PuttRange, ScrRange, ParRange, StepX, BarStepY, PuttStepY, ScrStepY, ParStepY As Integer
        Dim FontName As String
        Dim FontSize As Single
        Dim StFontStyle As System.Drawing.FontStyle
        Dim GraphFont As System.Drawing.Font
        Dim Sformat As StringFormat
        Dim GraphForm As Graphics
        Dim TextHeight As Single
        Dim j, i As Integer
        Dim StartIdx, PuttGrphMax, ScrGrphMax, ParGrphMax, PuttHeight, ScrHeight, ParHeight, ScrGrphMin As Integer
        Dim GraphCalendar As System.Globalization.Calendar
        Dim ParNo, LastIdx, PuttLines, ScrLines, ParLines As Integer
        Dim AvrgPen, PuttPen, ScorePen, ParPen, GrphLinePenV, GrphLinePenH As Pen
        Dim GraphDate As DateTime
        Dim StrMonth, StrYear, MonthBf, YearBf As String
        Dim PuttPointSize, PuttVal As Integer
        Dim GrphRect As RectangleF
        Dim ScorePointSize As Integer
        Dim ScoreVal As Integer
        Dim ParVal As Single
        Dim ParColName As String
        Dim ParPointSize As Integer
        Dim StrItem As String
        Dim TitleWidth, LegendWidth, LegendTextWidth, PuttMax, ScrMax As Integer
        Dim ParMax As Single
        Dim GraphLeft As Integer
        Dim TitleX As Single
        Dim TextX, LineX, TitleLeft, PuttX, ScrX, ParX, ScrBaseY As Integer
        Dim TextY As Single
        Dim AvrgY, AvrgPrevY As Integer
        ' Vertical gap in pixels between the score chart's baseline and the top of the first bar
        ' chart.
        Dim BarOffset As Integer = 30
        Dim StrYearLabel As String
        Dim LineY, PuttY, PuttPrevY, ScrY, UpperBaseY, ScrPrevY As Integer
        ' Gap in pixels between consecutive bar-chart bands.
        Dim BarGap As Integer = 10
        Dim ParY, ParPrevY, GraphTop As Integer
        Dim StrokeCount() As Integer
        Dim BogOnVal As Integer
        Dim BarBrush As SolidBrush
        Dim CurrentBrush As System.Drawing.Brush
        Dim DtlName As String
        Dim DtlVal As Integer
        Dim DtlCount() As Integer
        Dim BarLinePen As Pen
        Dim OnCount(), PuttCount() As Integer
        Dim InitRow As DataRow
        Dim LegendX, BarY, StrokeTop, DetailTop, OnTop, PuttTop As Integer
        '********* End Dim Statement ***************************

        TitleWidth = 25
        ' TitleWidth is the width of each y-axis label box, drawn once left of the grid and once
        ' right of its last column. LegendWidth and LegendTextWidth size a legend swatch and its
        ' caption.
        TitleLeft = 5
        LegendWidth = 30
        LegendTextWidth = 100
        ' LastIdx is -1 when the view has no rows; the Try block then clears the panel and leaves,
        ' and Finally still disposes the drawing objects.
        LastIdx = dvPlayName.Count - 1

        'グラフ領域取得
        GraphForm = pnlStGraph.CreateGraphics()
        GrphLinePenH = New Pen(Color.Black)
        GrphLinePenV = New Pen(Color.Black)
        Sformat = New StringFormat()
        StrItem = ""
        ScorePointSize = 3
        ScorePen = New Pen(ScoreColor)
        BrushScore = New SolidBrush(ScoreColor)
        AvrgPen = New Pen(AvrgColor)
        YearBf = ""
        MonthBf = ""

        'プレー年月日表示
        GraphCalendar = System.Globalization.CultureInfo.CurrentCulture.Calendar
        ParLines = 0
        ParPointSize = 2
        ParPen = New Pen(Par3Color)
        BrushPar = New SolidBrush(Par3Color)
        ParColName = ""
        PuttPen = New Pen(PuttColor)
        BrushPutt = New SolidBrush(PuttColor)
        PuttPointSize = 2

        Try
            ' Default number of gridline intervals per line chart; each count can grow below when
            ' the data range is wider.
            PuttLines = 20
            ParLines = 30
            ScrLines = 20
            ' StGraphDty is added to every vertical step, so it scales all chart heights together;
            ' the small-screen branch uses smaller base steps.
            If SmallScreenFlag Then
                ScrStepY = 6 + StGraphDty
                PuttStepY = 5 + StGraphDty
                ParStepY = 4 + StGraphDty
                BarStepY = 3 + StGraphDty
            Else
                ScrStepY = 8 + StGraphDty
                PuttStepY = 7 + StGraphDty
                ParStepY = 5 + StGraphDty
                BarStepY = 4 + StGraphDty
            End If
            ' Each unit of PageShiftUPDwnI moves the whole drawing 200 pixels down, on top of a
            ' fixed 10-pixel top margin.
            GraphTop = PageShiftUPDwnI * 200 + 10
            ' The grid starts to the right of pnlStPuttTitle plus the axis-label width; StGraphX0
            ' keeps that origin in a form-level field.
            GraphLeft = pnlStPuttTitle.Left + pnlStPuttTitle.Width + TitleWidth
            StGraphX0 = GraphLeft
            ' StepX is the pixel width of one column, that is, of one row of dvPlayName.
            StepX = StGraphDtx
            ' Because clearing comes before the empty check, an empty view leaves a blank panel.
            GraphForm.Clear(pnlStGraph.BackColor)
            If LastIdx < 0 Then
                Exit Sub
            End If
            ' Clamps the scroll page index so that the first visible row exists. Example: LastIdx
            ' 45 and StGrphScrlStep 10 give 4.5, so any StColStrt of 5 or more becomes Int(4.5) =
            ' 4 and StartIdx 40, while StColStrt 4 is below 4.5 and stays.
            If StColStrt >= LastIdx / StGrphScrlStep Then
                StColStrt = CInt(Int(LastIdx / StGrphScrlStep))
            End If
            ' Columns before StartIdx are not drawn; every x position below subtracts StartIdx *
            ' StepX so that row StartIdx lands in the first column.
            StartIdx = StGrphScrlStep * StColStrt

            ' Only one upper chart is drawn. Both branches set UpperBaseY, which places the score
            ' chart below whichever one ran.
            If rbtnStGraphPutt.Checked Then
                '-- パット・グラフ
                PuttMin = 1000
                PuttMax = -1000
                ' Min and max start at opposite sentinels, so if no row has a numeric Putt value
                ' the min stays above the max and the fallback window below is used.
                For i = 0 To LastIdx
                    If IsNumeric(dvPlayName(i)("Putt")) Then
                        PuttVal = CInt(dvPlayName(i)("Putt"))
                        If PuttVal < PuttMin Then
                            PuttMin = PuttVal
                        End If
                        If PuttVal > PuttMax Then
                            PuttMax = PuttVal
                        End If
                    End If
                Next
                ' No numeric data gives a default window starting at 20 and spanning PuttLines
                ' values.
                If PuttMin > PuttMax Then
                    PuttGrphMin = 20
                    PuttGrphMax = PuttLines + PuttGrphMin
                Else
                    ' The max is bumped by one so that the largest value sits below the top
                    ' gridline.
                    PuttGrphMin = Int(PuttMin)
                    PuttGrphMax = Int(PuttMax) + 1
                End If
                PuttRange = PuttGrphMax - PuttGrphMin
                ' PuttHeight is fixed from the default line count and step before any rescaling,
                ' so the chart's pixel height does not change with the data.
                PuttHeight = PuttLines * PuttStepY
                ' A range wider than the default grid keeps the pixel height and shrinks the step
                ' instead. Example: range 25 with 20 lines at step 7 gives height 140, step
                ' Int(140/25) = 5 and 25 lines, so the grid is 125 pixels tall and its top sits
                ' lower, while the baseline, derived from the unchanged height, stays put.
                If PuttRange > PuttLines Then
                    PuttStepY = CInt(Int(PuttHeight / PuttRange))
                    PuttLines = PuttRange
                End If
                ' A range at least two lines short of the grid is centred by lowering the minimum
                ' by half the slack, and the max is reset so the grid spans PuttLines values.
                ' Example: putts 28 to 36 give min 28, max 37, range 9; the slack is 11, CInt(5.5)
                ' rounds half to even, giving 6, so the grid runs from 22 to 42.
                If PuttRange <= PuttLines - 2 Then
                    PuttGrphMin = PuttGrphMin - CInt((PuttLines - PuttRange) / 2)
                    PuttGrphMax = PuttLines + PuttGrphMin
                End If
                ' The baseline is where PuttGrphMin sits; each higher value moves up by PuttStepY.
                PuttBaseY = PuttHeight + GraphTop
                UpperBaseY = PuttBaseY
                GrphLinePenH.Width = 1
                For i = 0 To PuttLines
                    ' Values divisible by 5 get a darker gridline, matching the y-axis labels
                    ' drawn later.
                    If (PuttGrphMin + i) Mod 5 = 0 Then
                        GrphLinePenH = New Pen(GridBoldColor)
                    Else
                        GrphLinePenH = New Pen(GridColor)
                    End If
                    LineY = PuttBaseY - PuttStepY * i
                    GraphForm.DrawLine(GrphLinePenH, GraphLeft, LineY, GraphLeft + StepX * (LastIdx + 1 - StartIdx), LineY)
                Next
                GrphLinePenV.Width = 1
                GrphLinePenV = New Pen(GridColor)
                ' One vertical line per column boundary, so LastIdx + 1 - StartIdx columns need
                ' one more line than columns.
                For i = 0 To LastIdx + 1 - StartIdx
                    LineX = GraphLeft + StepX * i
                    GraphForm.DrawLine(GrphLinePenV, LineX, PuttBaseY - PuttStepY * PuttLines, LineX, PuttBaseY)
                Next
                ' -1000 marks that there is no previous point, so the first numeric row draws only
                ' a dot. Rows with a non-numeric Putt leave the previous point in place, so the
                ' line bridges the gap to the next numeric row.
                PuttPrevY = -1000
                For i = StartIdx To LastIdx
                    If IsNumeric(dvPlayName(i)("Putt")) Then
                        PuttVal = CInt(dvPlayName(i)("Putt"))
                        ' Centre of the column. Example: StepX 10, StartIdx 20 and row 23 give
                        ' GraphLeft + 30 + 5.
                        PuttX = GraphLeft + i * StepX + CInt(StepX / 2) - StartIdx * StepX
                        PuttY = PuttBaseY - (PuttVal - PuttGrphMin) * PuttStepY
                        GraphForm.FillEllipse(BrushPutt, PuttX - PuttPointSize, PuttY - PuttPointSize, 2 * PuttPointSize, 2 * PuttPointSize)
                        PuttPen.Width = 1
                        If i > 0 And PuttPrevY > -1000 Then
                            GraphForm.DrawLine(PuttPen, PuttPrevX, PuttPrevY, PuttX, PuttY)
                        End If
                        PuttPrevX = PuttX
                        PuttPrevY = PuttY
                    End If
                Next
            Else
                '-- パー３～５平均グラフ
                ParMin = 1000
                ParMax = -1000
                ' The range is taken over all three par columns together, so the three lines share
                ' one axis.
                For ParNo = 3 To 5
                    If ParNo = 3 Then
                        ParColName = "Par3H"
                    ElseIf ParNo = 4 Then
                        ParColName = "Par4H"
                    ElseIf ParNo = 5 Then
                        ParColName = "Par5H"
                    End If
                    For i = 0 To LastIdx
                        If IsNumeric(dvPlayName(i)(ParColName)) Then
                            ' Averages are multiplied by 10 so that integer gridlines stand for
                            ' tenths: an average of 4.3 becomes 43, and one gridline step equals
                            ' 0.1 strokes.
                            ParVal = CSng(dvPlayName(i)(ParColName)) * 10
                            If ParVal < ParMin Then
                                ParMin = ParVal
                            End If
                            If ParVal > ParMax Then
                                ParMax = ParVal
                            End If
                        End If
                    Next
                Next
                ' Without numeric data the window starts at 0, which is labelled 0.0.
                If ParMin > ParMax Then
                    ParGrphMin = 0
                    ParGrphMax = ParLines + ParGrphMin
                Else
                    ' Int floors the scaled values before the max is bumped. Example: 28.6 and
                    ' 51.2 give 28 to 52, a range of 24.
                    ParGrphMin = CInt(Int(ParMin))
                    ParGrphMax = CInt(Int(ParMax) + 1)
                End If
                ParRange = ParGrphMax - ParGrphMin
                ParHeight = ParLines * ParStepY
                If ParRange > ParLines Then
                    ParStepY = CInt(Int(ParHeight / ParRange))
                    ParLines = ParRange
                End If
                ' Centring works as for putts. Example: range 24 against 30 lines leaves slack 6,
                ' so the min drops by 3 and the grid runs from 25 to 55.
                If ParRange <= ParLines - 2 Then
                    ParGrphMin = ParGrphMin - CInt((ParLines - ParRange) / 2)
                    ParGrphMax = ParLines + ParGrphMin
                End If
                ParBaseY = ParHeight + GraphTop
                ' UpperBaseY carries this chart's baseline to the score chart below.
                UpperBaseY = ParBaseY
                GrphLinePenH.Width = 1
                For i = 0 To ParLines
                    If (ParGrphMin + i) Mod 5 = 0 Then
                        GrphLinePenH = New Pen(GridBoldColor)
                    Else
                        GrphLinePenH = New Pen(GridColor)
                    End If
                    LineY = ParBaseY - ParStepY * i
                    GraphForm.DrawLine(GrphLinePenH, GraphLeft, LineY, GraphLeft + StepX * (LastIdx + 1 - StartIdx), LineY)
                Next
                GrphLinePenV.Width = 1
                GrphLinePenV = New Pen(GridColor)
                For i = 0 To LastIdx + 1 - StartIdx
                    LineX = GraphLeft + StepX * i
                    GraphForm.DrawLine(GrphLinePenV, LineX, ParBaseY - ParStepY * ParLines, LineX, ParBaseY)
                Next
                ' This second pass draws each par column as its own line, recolouring the shared
                ' pen and brush per column. lblStPar3, lblStPar4 and lblStPar5 are given the same
                ' colours further down.
                For ParNo = 3 To 5
                    If ParNo = 3 Then
                        ParColName = "Par3H"
                        ParPen.Color = Par3Color
                        BrushPar.Color = Par3Color
                    ElseIf ParNo = 4 Then
                        ParColName = "Par4H"
                        ParPen.Color = Par4Color
                        BrushPar.Color = Par4Color
                    ElseIf ParNo = 5 Then
                        ParColName = "Par5H"
                        ParPen.Color = Par5Color
                        BrushPar.Color = Par5Color
                    End If
                    ' Reset per column so that one par line never joins the previous one.
                    ParPrevY = -1000
                    For i = StartIdx To LastIdx
                        If IsNumeric(dvPlayName(i)(ParColName)) Then
                            ParVal = CSng(dvPlayName(i)(ParColName)) * 10
                            ParX = GraphLeft + i * StepX + CInt(StepX / 2) - StartIdx * StepX
                            ' ParY is computed in Single because ParVal can hold tenths, then
                            ' rounded to a whole pixel.
                            ParY = CInt(ParBaseY - (ParVal - ParGrphMin) * ParStepY)
                            GraphForm.FillEllipse(BrushPar, ParX - ParPointSize, ParY - ParPointSize, 2 * ParPointSize, 2 * ParPointSize)
                            ParPen.Width = 1
                            If i > 0 And ParPrevY > -1000 Then
                                GraphForm.DrawLine(ParPen, ParPrevX, ParPrevY, ParX, ParY)
                            End If
                            ParPrevX = ParX
                            ParPrevY = ParY
                        End If
                    Next
                Next
            End If

            '-- スコア･グラフ
            ScrMin = 1000
            ScrMax = -1000
            ' The score axis is built the same way as the upper charts, with a default window
            ' starting at 70 when no Total is numeric.
            For i = 0 To LastIdx
                If IsNumeric(dvPlayName(i)("Total")) Then
                    ScoreVal = CInt(dvPlayName(i)("Total"))
                    If ScoreVal < ScrMin Then
                        ScrMin = ScoreVal
                    End If
                    If ScoreVal > ScrMax Then
                        ScrMax = ScoreVal
                    End If
                End If
            Next
            If ScrMin > ScrMax Then
                ScrGrphMin = 70
                ScrGrphMax = ScrLines + ScrGrphMin
            Else
                ScrGrphMin = Int(ScrMin)
                ScrGrphMax = Int(ScrMax) + 1
            End If
            ScrRange = ScrGrphMax - ScrGrphMin
            ScrHeight = ScrLines * ScrStepY
            If ScrRange > ScrLines Then
                ScrStepY = CInt(Int(ScrHeight / ScrRange))
                ScrLines = ScrRange
            End If
            If ScrRange <= ScrLines - 2 Then
                ScrGrphMin = ScrGrphMin - CInt((ScrLines - ScrRange) / 2)
                ScrGrphMax = ScrLines + ScrGrphMin
            End If
            ' The score chart sits 10 pixels below whichever upper chart was drawn.
            ScrBaseY = ScrHeight + UpperBaseY + 10
            ' The vertical span from the top of the drawing down to the score baseline is stored
            ' in form-level fields.
            StGraphDetectMax = ScrBaseY
            StGraphDetectMin = GraphTop
            GrphLinePenH.Width = 1
            For i = 0 To ScrLines
                If (ScrGrphMin + i) Mod 5 = 0 Then
                    GrphLinePenH = New Pen(GridBoldColor)
                Else
                    GrphLinePenH = New Pen(GridColor)
                End If
                LineY = ScrBaseY - ScrStepY * i
                GraphForm.DrawLine(GrphLinePenH, GraphLeft, LineY, GraphLeft + StepX * (LastIdx + 1 - StartIdx), LineY)
            Next
            GrphLinePenV.Width = 1
            GrphLinePenV = New Pen(GridColor)
            ' The loop runs one past LastIdx to draw the right edge line, which reuses the pen
            ' chosen for the last dated column.
            For i = StartIdx To LastIdx + 1
                ' A vertical line is bold when the column's calendar year differs from the
                ' previous dated column's. YearBf starts empty, so the first dated column's left
                ' edge is always bold, and undated rows keep the previous pen.
                If i <= LastIdx AndAlso Not IsDBNull(dvPlayName(i)("Date")) AndAlso IsDate(dvPlayName(i)("Date")) Then
                    GraphDate = CDate(dvPlayName(i)("Date"))
                    StrYear = CStr(GraphCalendar.GetYear(GraphDate))
                    If YearBf <> StrYear Then
                        GrphLinePenV = New Pen(GridBoldColor)
                    Else
                        GrphLinePenV = New Pen(GridColor)
                    End If
                    YearBf = StrYear
                End If
                LineX = GraphLeft + StepX * (i - StartIdx)
                GraphForm.DrawLine(GrphLinePenV, LineX, ScrBaseY - ScrStepY * ScrLines, LineX, ScrBaseY)
            Next

            '選択中のプレー
            CurrentBrush = New SolidBrush(Color.LightCyan)
            ' Highlights the StGraphCurrentJx column when it is on screen. It is inset one pixel
            ' so the column's vertical lines stay visible, and it is drawn before the score points
            ' so they appear on top of it.
            If StGraphCurrentJx >= StartIdx And StGraphCurrentJx <= LastIdx Then
                LineX = GraphLeft + StepX * (StGraphCurrentJx - StartIdx) + 1
                GraphForm.FillRectangle(CurrentBrush, LineX, ScrBaseY - ScrStepY * ScrLines + 1, StepX - 2, ScrStepY * ScrLines - 2)
            End If

            'スコア・平均スコア
            ScrPrevY = -1000
            AvrgPrevY = -1000
            ' Score points join across non-numeric rows as the putt line does, while the average
            ' line breaks wherever StAvrgScr is not positive.
            For i = StartIdx To LastIdx
                If IsNumeric(dvPlayName(i)("Total")) Then
                    ScoreVal = CInt(dvPlayName(i)("Total"))
                    ScrX = GraphLeft + i * StepX + CInt(StepX / 2) - StartIdx * StepX
                    ScrY = ScrBaseY - (ScoreVal - ScrGrphMin) * ScrStepY
                    GraphForm.FillEllipse(BrushScore, ScrX - ScorePointSize, ScrY - ScorePointSize, 2 * ScorePointSize, 2 * ScorePointSize)
                    ScorePen.Width = 2
                    If i > 0 And ScrPrevY > -1000 Then
                        GraphForm.DrawLine(ScorePen, ScrPrevX, ScrPrevY, ScrX, ScrY)
                    End If
                    AvrgPen.Width = 2
                    ' StAvrgScr is indexed by the same row index as dvPlayName and is read only
                    ' for rows with a numeric Total.
                    If StAvrgScr(i) > 0 Then
                        AvrgY = ScrBaseY - CInt((StAvrgScr(i) - ScrGrphMin) * ScrStepY)
                        ' Each average segment starts at the previous score point's x, because
                        ' ScrPrevX is shared with the score line.
                        If AvrgPrevY > -1000 Then
                            GraphForm.DrawLine(AvrgPen, ScrPrevX, AvrgPrevY, ScrX, AvrgY)
                        End If
                        AvrgPrevY = AvrgY
                    Else
                        AvrgPrevY = -1000
                    End If
                    ScrPrevX = ScrX
                    ScrPrevY = ScrY
                End If
            Next

            'プレー年月表示
            For i = StartIdx To LastIdx
                FontName = "ＭＳ ゴシック"
                ' The date label font shrinks with narrow columns and is capped at 12 pixels.
                FontSize = Math.Min(CSng(StepX), 12.0F)
                StFontStyle = FontStyle.Regular
                GraphFont = New Font(FontName, FontSize, StFontStyle, GraphicsUnit.Pixel)
                BrushText = New SolidBrush(Color.Black)
                Sformat.Alignment = StringAlignment.Near
                Sformat.LineAlignment = StringAlignment.Near
                TextX = GraphLeft + i * StepX - StartIdx * StepX
                If Not IsDBNull(dvPlayName(i)("Date")) AndAlso IsDate(dvPlayName(i)("Date")) Then
                    GraphDate = CDate(dvPlayName(i)("Date"))
                    StrYear = CStr(GraphCalendar.GetYear(GraphDate))
                    ' The year label is the last two characters of the calendar year followed by
                    ' 年.
                    StrYearLabel = StrYear.Substring(StrYear.Length - 2, 2) & "年"
                    StrMonth = CStr(GraphDate.Month)
                    GrphRect = New RectangleF(TextX, ScrBaseY + 2, 4 * FontSize, FontSize)
                    ' YearBf still holds the year left by the gridline loop, which is the last
                    ' dated row on screen, so the first visible column is forced to show its year;
                    ' later columns show it only when the year changes.
                    If i = StartIdx OrElse YearBf <> StrYear Then
                        GraphForm.DrawString(StrYearLabel, GraphFont, BrushText, GrphRect, Sformat)
                    End If
                    ' The month goes on a second line, directly under the year label.
                    GrphRect = New RectangleF(TextX, ScrBaseY + 2 + FontSize, 2 * FontSize, FontSize)
                    ' MonthBf starts empty, so the first dated column always shows its month;
                    ' after that a month appears only when the month or year changes, so each new
                    ' month is labelled once.
                    If i = 0 OrElse MonthBf <> StrMonth OrElse YearBf <> StrYear Then
                        GraphForm.DrawString(StrMonth, GraphFont, BrushText, GrphRect, Sformat)
                    End If
                    YearBf = StrYear
                    MonthBf = StrMonth
                End If
            Next

            'Ｙ軸目盛表示
            FontName = "ＭＳ ゴシック"
            FontSize = 10
            StFontStyle = FontStyle.Regular
            GraphFont = New Font(FontName, FontSize, StFontStyle, GraphicsUnit.Pixel)
            BrushText = New SolidBrush(ScoreColor)
            ' Axis labels are centred vertically in a box that is TextHeight tall, which is why
            ' each label's TextY starts half a text height above its gridline.
            Sformat.LineAlignment = StringAlignment.Center
            TitleX = pnlStPuttTitle.Left + pnlStPuttTitle.Width
            TextHeight = FontSize
            For i = 0 To ScrLines
                ' Labels appear only on multiples of 5, matching the darker gridlines. Each is
                ' drawn twice, right-aligned before the grid and left-aligned after its last
                ' column.
                If (ScrGrphMin + i) Mod 5 = 0 Then
                    TextY = ScrBaseY - i * ScrStepY - TextHeight / 2
                    StrItem = CStr(ScrGrphMin + i)
                    Sformat.Alignment = StringAlignment.Far
                    GrphRect = New RectangleF(TitleX, TextY, TitleWidth, TextHeight)
                    GraphForm.DrawString(StrItem, GraphFont, BrushText, GrphRect, Sformat)
                    Sformat.Alignment = StringAlignment.Near
                    GrphRect = New RectangleF(GraphLeft + StepX * (LastIdx + 1 - StartIdx), TextY, TitleWidth, TextHeight)
                    GraphForm.DrawString(StrItem, GraphFont, BrushText, GrphRect, Sformat)
                End If
            Next
            If rbtnStGraphPutt.Checked Then
                BrushText = New SolidBrush(PuttColor)
                For i = 0 To PuttLines
                    If (PuttGrphMin + i) Mod 5 = 0 Then
                        TextY = PuttBaseY - i * PuttStepY - TextHeight / 2
                        StrItem = CStr(PuttGrphMin + i)
                        Sformat.Alignment = StringAlignment.Far
                        GrphRect = New RectangleF(TitleX, TextY, TitleWidth, TextHeight)
                        GraphForm.DrawString(StrItem, GraphFont, BrushText, GrphRect, Sformat)
                        Sformat.Alignment = StringAlignment.Near
                        GrphRect = New RectangleF(GraphLeft + StepX * (LastIdx + 1 - StartIdx), TextY, TitleWidth, TextHeight)
                        GraphForm.DrawString(StrItem, GraphFont, BrushText, GrphRect, Sformat)
                    End If
                Next
            Else
                BrushText = New SolidBrush(PuttColor)
                For i = 0 To ParLines
                    If (ParGrphMin + i) Mod 5 = 0 Then
                        TextY = ParBaseY - i * ParStepY - TextHeight / 2
                        ' Undoes the ×10 scaling, so gridline value 35 is labelled 3.5.
                        StrItem = ((ParGrphMin + i) / 10).ToString("0.0")
                        Sformat.Alignment = StringAlignment.Far
                        GrphRect = New RectangleF(TitleX, TextY, TitleWidth, TextHeight)
                        GraphForm.DrawString(StrItem, GraphFont, BrushText, GrphRect, Sformat)
                        Sformat.Alignment = StringAlignment.Near
                        GrphRect = New RectangleF(GraphLeft + StepX * (LastIdx + 1 - StartIdx), TextY, TitleWidth, TextHeight)
                        GraphForm.DrawString(StrItem, GraphFont, BrushText, GrphRect, Sformat)
                    End If
                Next
            End If
            ' The title panels are moved to follow the drawn charts, so they shift when GraphTop
            ' or the upper chart height changes.
            pnlStPuttTitle.Top = GraphTop + 30
            pnlStPuttTitle.Left = TitleLeft
            pnlStStrokeTitle.Top = UpperBaseY + 50
            pnlStStrokeTitle.Left = TitleLeft
            lblGraphAvrg.BackColor = AvrgColor
            lblStPar3.BackColor = Par3Color
            lblStPar4.BackColor = Par4Color
            lblStPar5.BackColor = Par5Color

            '-- ホール結果の棒グラフ
            StrokeTop = ScrBaseY + BarOffset
            BarLinePen = New Pen(GridColor)
            BarBrush = New SolidBrush(ScoreColor)
            ' Eight hole-result categories in this order: Albts, Eagle, Birdy, Par, Bogey, DblBg,
            ' Tripl, >+3. Non-numeric cells count as 0.
            StrokeCount = New Integer(7) {}
            LegendX = 20
            ' T_Init row 0 supplies the category colours as packed ARGB integers. An empty T_Init
            ' table throws here, and the method ends in the Catch with the lower charts undrawn.
            InitRow = DsRalvaNia1.T_Init.Rows(0)
            AlbtrsColor = Color.FromArgb(CInt(InitRow("ColorAlbtrs")))
            EagleColor = Color.FromArgb(CInt(InitRow("ColorEagle")))
            BirdieColor = Color.FromArgb(CInt(InitRow("ColorBirdie")))
            ParColor = Color.FromArgb(CInt(InitRow("ColorPar")))
            BogeyColor = Color.FromArgb(CInt(InitRow("ColorBogey")))
            DblBgyColor = Color.FromArgb(CInt(InitRow("ColorDblBgy")))
            TriplBgyColor = Color.FromArgb(CInt(InitRow("ColorTrplBgy")))
            OtherColor = Color.FromArgb(CInt(InitRow("ColorOthers")))
            For i = StartIdx To LastIdx
                If IsNumeric(dvPlayName(i)("Albts")) Then
                    StrokeCount(0) = CInt(dvPlayName(i)("Albts"))
                Else
                    StrokeCount(0) = 0
                End If
                If IsNumeric(dvPlayName(i)("Eagle")) Then
                    StrokeCount(1) = CInt(dvPlayName(i)("Eagle"))
                Else
                    StrokeCount(1) = 0
                End If
                If IsNumeric(dvPlayName(i)("Birdy")) Then
                    StrokeCount(2) = CInt(dvPlayName(i)("Birdy"))
                Else
                    StrokeCount(2) = 0
                End If
                If IsNumeric(dvPlayName(i)("Par")) Then
                    StrokeCount(3) = CInt(dvPlayName(i)("Par"))
                Else
                    StrokeCount(3) = 0
                End If
                If IsNumeric(dvPlayName(i)("Bogey")) Then
                    StrokeCount(4) = CInt(dvPlayName(i)("Bogey"))
                Else
                    StrokeCount(4) = 0
                End If
                If IsNumeric(dvPlayName(i)("DblBg")) Then
                    StrokeCount(5) = CInt(dvPlayName(i)("DblBg"))
                Else
                    StrokeCount(5) = 0
                End If
                If IsNumeric(dvPlayName(i)("Tripl")) Then
                    StrokeCount(6) = CInt(dvPlayName(i)("Tripl"))
                Else
                    StrokeCount(6) = 0
                End If
                If IsNumeric(dvPlayName(i)(">+3")) Then
                    StrokeCount(7) = CInt(dvPlayName(i)(">+3"))
                Else
                    StrokeCount(7) = 0
                End If
                ' Bars start 2 pixels inside the column and are StepX - 2 wide, which leaves a gap
                ' between neighbours.
                LineX = GraphLeft + StepX * i + 2 - StartIdx * StepX
                BarY = StrokeTop
                ' Segments stack downward from StrokeTop, each count times BarStepY tall. Example:
                ' Par 10, Bogey 6 and DblBg 2 at BarStepY 4 give 40, 24 and 8 pixels, ending 72
                ' pixels below the top.
                For j = 0 To 7
                    Select Case j
                        Case 0
                            ItemColor = AlbtrsColor
                        Case 1
                            ItemColor = EagleColor
                        Case 2
                            ItemColor = BirdieColor
                        Case 3
                            ItemColor = ParColor
                        Case 4
                            ItemColor = BogeyColor
                        Case 5
                            ItemColor = DblBgyColor
                        Case 6
                            ItemColor = TriplBgyColor
                        Case 7
                            ItemColor = OtherColor
                    End Select
                    BarBrush = New SolidBrush(ItemColor)
                    GraphForm.FillRectangle(BarBrush, LineX, BarY, StepX - 2, StrokeCount(j) * BarStepY)
                    BarY = BarY + StrokeCount(j) * BarStepY
                Next
            Next

            '|||||||||||||||||||
            '---- 項目色 ----
            '|||||||||||||||||||
            FontName = "ＭＳ ゴシック"
            FontSize = 12
            StFontStyle = FontStyle.Regular
            GraphFont = New Font(FontName, FontSize, StFontStyle, GraphicsUnit.Pixel)
            BrushText = New SolidBrush(Color.Black)
            Sformat.Alignment = StringAlignment.Near
            Sformat.LineAlignment = StringAlignment.Far
            ' The legend lists five of the eight categories in the left margin, spaced 4 *
            ' BarStepY apart.
            For j = 0 To 4
                Select Case j
                    Case 0
                        ItemColor = BirdieColor
                        StrItem = "Birdie"
                    Case 1
                        ItemColor = ParColor
                        StrItem = "Par"
                    Case 2
                        ItemColor = BogeyColor
                        StrItem = "Bogey"
                    Case 3
                        ItemColor = DblBgyColor
                        StrItem = "DblBgy"
                    Case 4
                        ItemColor = TriplBgyColor
                        StrItem = "TriplBgy"
                End Select
                BarBrush = New SolidBrush(ItemColor)
                GraphForm.FillRectangle(BarBrush, LegendX, StrokeTop + 4 * j * BarStepY, LegendWidth, BarStepY)
                GrphLinePenV.Width = 1
                GrphLinePenV = New Pen(GridColor)
                GraphForm.DrawRectangle(GrphLinePenV, LegendX, StrokeTop + 4 * j * BarStepY, LegendWidth, BarStepY)
                GrphRect = New RectangleF(LegendX + LegendWidth + 5, StrokeTop + 4 * j * BarStepY, LegendTextWidth, FontSize)
                GraphForm.DrawString(StrItem, GraphFont, BrushText, GrphRect, Sformat)
            Next
            BarLinePen.Width = 1
            ' Nineteen horizontal lines mark 0 to 18 units of BarStepY, with the two outer lines
            ' bold, giving each band room for 18 holes.
            For i = 0 To 18
                If i = 0 Or i = 18 Then
                    BarLinePen = New Pen(GridBoldColor)
                Else
                    BarLinePen = New Pen(GridColor)
                End If
                LineY = StrokeTop + BarStepY * i
                GraphForm.DrawLine(BarLinePen, GraphLeft, LineY, GraphLeft + StepX * (LastIdx + 1 - StartIdx), LineY)
            Next

            '-- パット数の棒グラフ
            PuttTop = StrokeTop + 18 * BarStepY + BarGap
            ' Four putt categories: ChipIn, 1_Pt, 2_Pt and =>3Pt. Here a non-numeric cell becomes
            ' -1 rather than 0.
            PuttCount = New Integer(3) {}
            For i = StartIdx To LastIdx
                If IsNumeric(dvPlayName(i)("ChipIn")) Then
                    PuttCount(0) = CInt(dvPlayName(i)("ChipIn"))
                Else
                    PuttCount(0) = -1
                End If
                If IsNumeric(dvPlayName(i)("1_Pt")) Then
                    PuttCount(1) = CInt(dvPlayName(i)("1_Pt"))
                Else
                    PuttCount(1) = -1
                End If
                If IsNumeric(dvPlayName(i)("2_Pt")) Then
                    PuttCount(2) = CInt(dvPlayName(i)("2_Pt"))
                Else
                    PuttCount(2) = -1
                End If
                If IsNumeric(dvPlayName(i)("=>3Pt")) Then
                    PuttCount(3) = CInt(dvPlayName(i)("=>3Pt"))
                Else
                    PuttCount(3) = -1
                End If
                LineX = GraphLeft + StepX * i + 2 - StartIdx * StepX
                BarY = PuttTop
                ' A row with any missing putt category draws no bar at all.
                If PuttCount(0) < 0 Or PuttCount(1) < 0 Or PuttCount(2) < 0 Or PuttCount(3) < 0 Then
                    Continue For
                End If
                For j = 0 To 3
                    Select Case j
                        Case 0
                            ItemColor = ChipInColor
                        Case 1
                            ItemColor = OnePuttColor
                        Case 2
                            ItemColor = TwoPuttColor
                        Case 3
                            ItemColor = ThreePuttColor
                    End Select
                    BarBrush = New SolidBrush(ItemColor)
                    GraphForm.FillRectangle(BarBrush, LineX, BarY, StepX - 2, PuttCount(j) * BarStepY)
                    BarY = BarY + PuttCount(j) * BarStepY
                Next
            Next

            '|||||||||||||||||||
            '---- 項目色 ----
            '|||||||||||||||||||
            FontName = "ＭＳ ゴシック"
            FontSize = 12
            StFontStyle = FontStyle.Regular
            GraphFont = New Font(FontName, FontSize, StFontStyle, GraphicsUnit.Pixel)
            BrushText = New SolidBrush(Color.Black)
            Sformat.Alignment = StringAlignment.Near
            Sformat.LineAlignment = StringAlignment.Far
            For j = 0 To 3
                Select Case j
                    Case 0
                        ItemColor = ChipInColor
                        StrItem = "ChipIn"
                    Case 1
                        ItemColor = OnePuttColor
                        StrItem = "1_Putt"
                    Case 2
                        ItemColor = TwoPuttColor
                        StrItem = "2_Putt"
                    Case 3
                        ItemColor = ThreePuttColor
                        StrItem = "3Put以上"
                End Select
                BarBrush = New SolidBrush(ItemColor)
                ' Putt legend rows sit 10 pixels lower within their band than the stroke legend
                ' rows do.
                GraphForm.FillRectangle(BarBrush, LegendX, PuttTop + 4 * j * BarStepY + 10, LegendWidth, BarStepY)
                GrphLinePenV.Width = 1
                GrphLinePenV = New Pen(GridColor)
                GraphForm.DrawRectangle(GrphLinePenV, LegendX, PuttTop + 4 * j * BarStepY + 10, LegendWidth, BarStepY)
                GrphRect = New RectangleF(LegendX + LegendWidth + 5, PuttTop + 4 * j * BarStepY + 10, LegendTextWidth, FontSize)
                GraphForm.DrawString(StrItem, GraphFont, BrushText, GrphRect, Sformat)
            Next
            BarLinePen.Width = 1
            For i = 0 To 18
                If i = 0 Or i = 18 Then
                    BarLinePen = New Pen(GridBoldColor)
                Else
                    BarLinePen = New Pen(GridColor)
                End If
                LineY = PuttTop + BarStepY * i
                GraphForm.DrawLine(BarLinePen, GraphLeft, LineY, GraphLeft + StepX * (LastIdx + 1 - StartIdx), LineY)
            Next

            '-- パーオン・ボギーオンの棒グラフ
            OnTop = PuttTop + 18 * BarStepY + BarGap
            ' Three stacked segments: par-ons, bogey-ons that were not par-ons, and the rest of 18
            ' holes. Example: ParOn 5 and BogOn 12 give 5, 7 and 6.
            OnCount = New Integer(2) {}
            For i = StartIdx To LastIdx
                If IsNumeric(dvPlayName(i)("ParOn")) Then
                    OnCount(0) = CInt(dvPlayName(i)("ParOn"))
                Else
                    OnCount(0) = -1
                End If
                If IsNumeric(dvPlayName(i)("BogOn")) Then
                    BogOnVal = CInt(dvPlayName(i)("BogOn"))
                Else
                    BogOnVal = -1
                End If
                If OnCount(0) >= 0 And BogOnVal >= 0 Then
                    OnCount(1) = BogOnVal - OnCount(0)
                Else
                    OnCount(1) = -1
                End If
                If OnCount(0) >= 0 And BogOnVal >= 0 Then
                    OnCount(2) = 18 - BogOnVal
                End If
                LineX = GraphLeft + StepX * i + 2 - StartIdx * StepX
                BarY = OnTop
                ' A row is skipped when either source value is missing, which is also when
                ' OnCount(1) was set to -1.
                If OnCount(0) < 0 Or OnCount(1) < 0 Then
                    Continue For
                End If
                For j = 0 To 2
                    Select Case j
                        Case 0
                            ItemColor = ParOnColor
                        Case 1
                            ItemColor = BogOnColor
                        Case 2
                            ItemColor = OverBogOnColor
                    End Select
                    BarBrush = New SolidBrush(ItemColor)
                    GraphForm.FillRectangle(BarBrush, LineX, BarY, StepX - 2, OnCount(j) * BarStepY)
                    BarY = BarY + OnCount(j) * BarStepY
                Next
            Next

            '|||||||||||||||||||
            '---- 項目色 ----
            '|||||||||||||||||||
            FontName = "ＭＳ ゴシック"
            FontSize = 12
            StFontStyle = FontStyle.Regular
            GraphFont = New Font(FontName, FontSize, StFontStyle, GraphicsUnit.Pixel)
            BrushText = New SolidBrush(Color.Black)
            Sformat.Alignment = StringAlignment.Near
            Sformat.LineAlignment = StringAlignment.Far
            For j = 0 To 2
                Select Case j
                    Case 0
                        ItemColor = ParOnColor
                        StrItem = "ParOn"
                    Case 1
                        ItemColor = BogOnColor
                        StrItem = "BogOn"
                    Case 2
                        ItemColor = OverBogOnColor
                        StrItem = ">BogOn"
                End Select
                BarBrush = New SolidBrush(ItemColor)
                ' The legend for this band is spaced 5 * BarStepY apart.
                GraphForm.FillRectangle(BarBrush, LegendX, OnTop + 5 * j * BarStepY + 10, LegendWidth, BarStepY)
                GrphLinePenV.Width = 1
                GrphLinePenV = New Pen(GridColor)
                GraphForm.DrawRectangle(GrphLinePenV, LegendX, OnTop + 5 * j * BarStepY + 10, LegendWidth, BarStepY)
                GrphRect = New RectangleF(LegendX + LegendWidth + 5, OnTop + 5 * j * BarStepY + 10, LegendTextWidth, FontSize)
                GraphForm.DrawString(StrItem, GraphFont, BrushText, GrphRect, Sformat)
            Next
            BarLinePen.Width = 1
            For i = 0 To 18
                If i = 0 Or i = 18 Then
                    BarLinePen = New Pen(GridBoldColor)
                Else
                    BarLinePen = New Pen(GridColor)
                End If
                LineY = OnTop + BarStepY * i
                GraphForm.DrawLine(BarLinePen, GraphLeft, LineY, GraphLeft + StepX * (LastIdx + 1 - StartIdx), LineY)
            Next

            '-- 詳細項目の棒グラフ
            DetailTop = OnTop + 18 * BarStepY + BarGap
            ' The detail band's top is computed even when PlayDetail is off, because the scroll
            ' range at the end uses it.
            DtlName = lblStGraphDtlName.Text
            DtlCount = New Integer(1) {}
            ' The whole detail section depends on the PlayDetail flag in T_Init, including its
            ' gridlines and the placement of lblStGraphDtlName and btnStGraphDtl.
            If CBool(DsRalvaNia1.T_Init.Rows(0)("PlayDetail")) Then
                If DtlName <> "" Then
                    For i = StartIdx To LastIdx
                        LineX = GraphLeft + StepX * i + 2 - StartIdx * StepX
                        ' Under Option Compare Text this name comparison ignores case. For
                        ' DetailName0, Par3Suu is drawn as a grey bar hanging from the band's top
                        ' and the detail value as a blue bar rising from its bottom; if either
                        ' value is non-numeric, both become zero.
                        If DtlName = CStr(DsRalvaNia1.T_Init.Rows(0)("DetailName0")) Then
                            If Not IsNumeric(dvPlayName(i)("Par3Suu")) Or Not IsNumeric(dvPlayName(i)(DtlName)) Then
                                DtlCount(0) = 0
                                DtlCount(1) = 0
                            Else
                                DtlCount(0) = CInt(dvPlayName(i)("Par3Suu"))
                                DtlCount(1) = CInt(dvPlayName(i)(DtlName))
                            End If
                            BarY = DetailTop
                            BarBrush = New SolidBrush(Par3SuuColor)
                            GraphForm.FillRectangle(BarBrush, LineX, BarY, StepX - 2, DtlCount(0) * BarStepY)
                            BarY = BarY + 18 * BarStepY
                            BarBrush = New SolidBrush(DetailColor)
                            GraphForm.FillRectangle(BarBrush, LineX, BarY - DtlCount(1) * BarStepY, StepX - 2, DtlCount(1) * BarStepY)
                        Else
                            ' Every other detail column draws a single bar rising from the band's
                            ' bottom, with non-numeric cells counted as 0.
                            If IsNumeric(dvPlayName(i)(DtlName)) Then
                                DtlVal = CInt(dvPlayName(i)(DtlName))
                            Else
                                DtlVal = 0
                            End If
                            BarY = DetailTop + 18 * BarStepY
                            BarBrush = New SolidBrush(DetailColor)
                            GraphForm.FillRectangle(BarBrush, LineX, BarY - DtlVal * BarStepY, StepX - 2, DtlVal * BarStepY)
                        End If
                    Next
                End If
                BarLinePen.Width = 1
                For i = 0 To 18
                    If i = 0 Or i = 18 Then
                        BarLinePen = New Pen(GridBoldColor)
                    Else
                        BarLinePen = New Pen(GridColor)
                    End If
                    LineY = DetailTop + BarStepY * i
                    GraphForm.DrawLine(BarLinePen, GraphLeft, LineY, GraphLeft + StepX * (LastIdx + 1 - StartIdx), LineY)
                Next
                ' The detail name label and its button go in the left margin, starting six bar
                ' units down the band.
                lblStGraphDtlName.Left = 30
                lblStGraphDtlName.Top = DetailTop + 6 * BarStepY
                btnStGraphDtl.Left = 30
                btnStGraphDtl.Top = lblStGraphDtlName.Top + lblStGraphDtlName.Height
            End If

            '棒グラフ縦線
            GrphLinePenV.Width = 1
            GrphLinePenV = New Pen(GridColor)
            ' Column separators for all bar charts run from StrokeTop to the bottom of the last
            ' band shown.
            For i = 0 To LastIdx + 1 - StartIdx
                LineX = GraphLeft + StepX * i
                If CBool(DsRalvaNia1.T_Init.Rows(0)("PlayDetail")) Then
                    GraphForm.DrawLine(GrphLinePenV, LineX, StrokeTop, LineX, DetailTop + 18 * BarStepY)
                Else
                    GraphForm.DrawLine(GrphLinePenV, LineX, StrokeTop, LineX, OnTop + 18 * BarStepY)
                End If
            Next

            'スクロール設定
            If DetailTop + 18 * BarStepY - GraphTop - pnlStGraph.Height > 0 Then
                ' The scroll range is the content height beyond the panel plus 100, or 100 when
                ' everything fits. Example: an overflow of 400 gives Maximum 500, LargeChange 100
                ' and SmallChange 25, then Maximum 600.
                vscrStScoreGrph.Maximum = DetailTop + 18 * BarStepY - GraphTop - pnlStGraph.Height + 100
            Else
                vscrStScoreGrph.Maximum = 100
            End If
            vscrStScoreGrph.LargeChange = CInt(vscrStScoreGrph.Maximum / 5)
            vscrStScoreGrph.SmallChange = CInt(vscrStScoreGrph.Maximum / 20)
            ' A WinForms scroll bar's Value can only reach Maximum - LargeChange + 1, so adding
            ' LargeChange lets the user scroll through the full computed range.
            vscrStScoreGrph.Maximum += vscrStScoreGrph.LargeChange
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        Finally
            ' Finally also runs after the early Exit Sub, disposing the pens, brushes and
            ' StringFormat created at the start and the Graphics obtained from the panel.
            ScorePen.Dispose()
            BrushScore.Dispose()
            AvrgPen.Dispose()
            ParPen.Dispose()
            BrushPar.Dispose()
            PuttPen.Dispose()
            BrushPutt.Dispose()
            Sformat.Dispose()
            GraphForm.Dispose()
        End Try
    End Sub

#End Region

End Class
