' Draws a multi-band chart of the T_AnlzScr rows onto pnlStAnalize, with one column per row and up
' to seven bands stacked vertically. StDrawAnlzScrGraph computes value ranges for the PUTT, RoundN
' and Par3H/Par4H/Par5H columns, builds per-category tables of series, colours, scales and labels,
' then draws each band's grid, data, gauge panel and axis labels, followed by stroke numbers and
' the scrollbar range. It reads shared form state each time it runs (StColStrt, StGrphScrlStep,
' StGraphCurrentJx, StAsgDtx, StAsgDty, PageShiftUPDwnI), clamps StColStrt, and writes StGraphX0
' and the vscrStAsg range. The paint and scroll handlers call it again to redraw everything. The
' remaining handlers send the averages radio buttons to StShowScore and the averages scrollbar to
' StDrawAvrgGraph. Option Compare Text makes string tests such as the "X" end marker
' case-insensitive.
Option Compare Text

Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the vertical layout in StDrawAnlzScrGraph: when set, one grid unit is 3 + StAsgDty
    ''' pixels with a 6-unit gap between bands; otherwise it is 4 + StAsgDty pixels with a 4-unit
    ''' gap.
    ''' </summary>
    Private SmallScreenFlag As Boolean

    ''' <summary>
    ''' Each call redraws from scratch: clear the panel, find ranges and scales, fill the category
    ''' tables, highlight the current column, draw every band, draw stroke labels, then size
    ''' vertical scrolling. Exceptions raised inside Try are shown in a message box, and Finally
    ''' disposes the two pens and the Graphics.
    ''' </summary>
    Private Sub StDrawAnlzScrGraph()
        Dim GraphCurrent As SolidBrush, BackBrush As Brush
        Dim CurrentX As Integer

        Dim TmpStr As String
        Dim TmpColor, BackGroundColor, GridColor As Color

        Dim GraphX0 As Integer, GraphY0 As Integer, MaxPage As Integer

        Dim x, y, fontsize As Single, fnt As String, fntstyle As FontStyle, bfont As Font
        Dim strngfmt As StringFormat
        ' Drawing goes to a Graphics created from the panel, so it is not kept when the panel
        ' repaints; pnlStAnalize_Paint calls this method again for that reason.
        Dim GrphRed As Graphics = Me.pnlStAnalize.CreateGraphics()
        Dim MaxScanLn, ScanY2 As Single, ScanX0, ScanY0, ScanY As Integer, ParLvl As Integer
        Dim x1Min As Single, x1MinNum As String, x1Max As Single, x1MaxNum As String
        Dim x2Min As Single, x2MinNum As String, x2Max As Single, x2MaxNum As String
        Dim x3Min As Single, x3MinNum As String, x3Max As Single, x3MaxNum As String
        Dim DotColor As Color


        Dim GraphData As Single, Cell_Height As Integer, Cell_Width As Integer
        Dim NumOfRecord As Integer, CircleWidth As Integer, ni As Integer

        Dim ObjctPath As System.Drawing.Drawing2D.GraphicsPath = New System.Drawing.Drawing2D.GraphicsPath
        Dim CurveLineWidth As Single, LineColor, LineColorBh As Pen, RdDtLnePen, BlueDtLnePen As Pen
        Dim okcircle As Boolean, Dt1X, Dt1Y, Dt2X, Dt2Y, CirYwk As Integer

        BlueDtLnePen = New Pen(Color.Black)
        LineColorBh = New Pen(Color.Black)
        RdDtLnePen = New Pen(Color.White)
        GraphCurrent = New SolidBrush(Color.White)
        GridColor = Color.LightGray
        BackGroundColor = Color.Gray
        strngfmt = New StringFormat
        Dim HoleData As String, ScrRows() As DataRow, ScrtcRw As Integer, AuxHoleNum As String


        Dim FontSzFctr As Single = 30.0F, NumOfRctn As Integer, CircleYwk As Integer, RctncolY As Integer
        Dim dtx As Integer, CurrntScrokStrt As Boolean, x1Scl, x2Scl, x3Scl As Single
        Dim TempInt As Integer, CurrentResult As Integer, StepNumUD As Integer, RowPanIdx As Integer, Pl As Integer
        Dim Xgc, Ygc As Integer, XgcOld, YgcOld As Integer, FigureY0dy, FigureYA2dY, FgrPanelHgt As Integer

        ' An unfiltered Select returns every row, and the row index becomes the chart column.
        ' NumOfRecord is the last index, so it is -1 when the table is empty.
        ScrRows = DsRalvaNia1.Tables("T_AnlzScr").Select
        NumOfRecord = ScrRows.Length - 1
        ' Plotting starts 20 pixels to the right of pnlStAsgBirdy, and the axis labels go in the
        ' 30 pixels to the left of this x.
        ScanX0 = pnlStAsgBirdy.Left + pnlStAsgBirdy.Width + 20
        CircleWidth = 2
        HoleData = ""

        ' Steps per column; values below 1 are raised to 1, so stroke labels always advance from
        ' column to column.
        StepNumUD = CInt(cmbStAsgStrkStep.Text)
        Try
            If StepNumUD < 1 Then
                StepNumUD = 1
            End If
            MaxPage = lblStAnlzTopTitle.Top + lblStAnlzTopTitle.Height
            ' GraphY0 is the top of the drawing, and PageShiftUPDwnI moves it in 200-pixel steps.
            GraphY0 = MaxPage + PageShiftUPDwnI * 200
            CirYwk = 18
            ' FigureY0dy is pixels per grid unit and FigureYA2dY is the gap between bands in
            ' units. Example: StAsgDty = 2 on a normal screen gives 6 pixels per unit, so one band
            ' of 18 + 4 units is 132 pixels tall.
            If SmallScreenFlag Then
                FigureY0dy = 3 + StAsgDty
                FigureYA2dY = 6
            Else
                FigureY0dy = 4 + StAsgDty
                FigureYA2dY = 4
            End If
            GraphX0 = ScanX0

            StGraphX0 = GraphX0
            ' Cells are twice as wide when one column covers several steps, which leaves room for
            ' the " ～" suffix on stroke labels.
            If StepNumUD = 1 Then
                Cell_Width = StAsgDtx
            Else
                Cell_Width = 2 * StAsgDtx
            End If

            ' Clearing before the empty check means an empty table leaves a blank panel showing
            ' only the no-data label.
            GrphRed.Clear(Me.pnlStAnalize.BackColor)
            If NumOfRecord < 0 Then
                lblStAnlzNodataMsg.Visible = True
                Exit Sub
            Else
                lblStAnlzNodataMsg.Visible = False
            End If

            ' Keeps the scroll position inside the data: StColStrt counts scroll steps of
            ' StGrphScrlStep rows, and ScrtcRw is the first row drawn. Example: NumOfRecord 25,
            ' step 10, StColStrt 5: 5 >= 2.5, so StColStrt becomes 2 and drawing starts at row 20.
            If StColStrt >= (NumOfRecord / StGrphScrlStep) Then
                StColStrt = Int(NumOfRecord / StGrphScrlStep)
            End If
            ScrtcRw = StGrphScrlStep * StColStrt
            ' Min and max start at opposite sentinels, so the first numeric PUTT value replaces
            ' both; non-numeric cells are skipped.
            x2Min = 1000.0
            x2Max = -1000.0
            For ni = 0 To NumOfRecord
                If IsNumeric(ScrRows(ni).Item("PUTT")) Then
                    GraphData = CSng(ScrRows(ni).Item("PUTT"))
                    If GraphData < x2Min Then x2Min = GraphData
                    If GraphData > x2Max Then x2Max = GraphData
                End If
            Next ni

            ' When no numeric value exists, x2Max stays at -1000 and the minimum becomes 0, which
            ' yields scale 1 and labels 0 and 18 below.
            If x2Max < 0.0 Then
                x2Min = 0
            End If

            ' A range that fits in 18 units is drawn at one unit per value, with the top label at
            ' min + 18; a wider range is squeezed into 18 units. Example: PUTT 28 to 40 keeps
            ' scale 1 with labels 28 and 46; PUTT 20 to 50 gives 18 / 30 = 0.6.
            If (x2Max - x2Min) <= CirYwk Then
                x2Scl = 1.0
                x2Max = x2Min + CirYwk
            Else
                x2Scl = CirYwk / (x2Max - x2Min)
            End If
            ' Int floors, so the labels are whole numbers (28.6 shows as "28").
            x2MinNum = Int(x2Min).ToString
            x2MaxNum = Int(x2Max).ToString

            x3Min = 1000.0
            x3Max = -1000.0
            For ni = 0 To NumOfRecord
                If IsNumeric(ScrRows(ni).Item("RoundN")) Then
                    GraphData = CSng(ScrRows(ni).Item("RoundN"))
                    If GraphData < x3Min Then x3Min = GraphData
                    If GraphData > x3Max Then x3Max = GraphData
                End If
            Next ni

            ' RoundN is always measured from 0, so only its maximum sets the scale. Example: max
            ' 45 gives scale 0.4 and labels 0 and 45; max 12 gives scale 1 and top label 18.
            x3Min = 0
            If (x3Max - x3Min) <= CirYwk Then
                x3Scl = 1.0
                x3Max = CirYwk
            Else
                x3Scl = CirYwk / (x3Max - x3Min)
            End If
            x3MinNum = Int(x3Min).ToString
            x3MaxNum = Int(x3Max).ToString

            x1Min = 1000.0
            x1Max = -1000.0
            ' All three per-par columns share one range, so their lines sit on a single scale in
            ' the same band.
            For ParLvl = 3 To 5
                If ParLvl = 3 Then HoleData = "Par3H"
                If ParLvl = 4 Then HoleData = "Par4H"
                If ParLvl = 5 Then HoleData = "Par5H"
                For ni = 0 To NumOfRecord
                    If IsNumeric(ScrRows(ni).Item(HoleData)) Then
                        GraphData = CSng(ScrRows(ni).Item(HoleData))
                        If GraphData < x1Min Then x1Min = GraphData
                        If GraphData > x1Max Then x1Max = GraphData
                    End If
                Next ni
            Next ParLvl

            If x1Max < 0.0 Then
                x1Min = 0
            End If

            ' Ranges up to 1.8 are magnified ten times instead of being stretched to fit. Example:
            ' 3.2 to 4.6 spans 1.4, and 14 <= 18, so the scale is 10 and the top label is 3.2 +
            ' 1.8 = "5.0"; 3.0 to 6.0 gives 18 / 3 = 6.
            If (x1Max - x1Min) * 10.0F <= CirYwk Then
                x1Scl = 10.0
                x1Max = CirYwk / 10 + x1Min
            Else
                x1Scl = CirYwk / (x1Max - x1Min)
            End If

            x1MinNum = x1Min.ToString("0.0")
            x1MaxNum = x1Max.ToString("0.0")

            ' The text of lblStAsgDtlName becomes category 3's column name below; if T_AnlzScr has
            ' no such column, that band gets a grid and labels but no series.
            TmpStr = Me.lblStAsgDtlName.Text

            '----------------------------------
            Dim ColBrwrHoleData(0 To 6) As Integer
            ' Maps band position to category index, which is the first index of the tables below.
            ' With PlayDetail off, category 3 is skipped, categories 4 to 6 move up one band, and
            ' -1 ends the band loop after six bands.
            If DsRalvaNia1.T_Init.Rows(0).Item("PlayDetail") Then
                ColBrwrHoleData(0) = 0
                ColBrwrHoleData(1) = 1
                ColBrwrHoleData(2) = 2
                ColBrwrHoleData(3) = 3
                ColBrwrHoleData(4) = 4
                ColBrwrHoleData(5) = 5
                ColBrwrHoleData(6) = 6
            Else
                ColBrwrHoleData(0) = 0
                ColBrwrHoleData(1) = 1
                ColBrwrHoleData(2) = 2
                ColBrwrHoleData(3) = 4
                ColBrwrHoleData(4) = 5
                ColBrwrHoleData(5) = 6
                ColBrwrHoleData(6) = -1
            End If


            '----------------------------------
            Dim RctncolNm(0 To 6, 0 To 6) As String
            ' For each category, lists the T_AnlzScr columns drawn as series in the same band; "X"
            ' ends the list, so the series loop never reads past it.
            RctncolNm(0, 0) = "Par"
            RctncolNm(0, 1) = "Birdy"
            RctncolNm(0, 2) = "Eagle"
            RctncolNm(0, 3) = "Bogey"
            RctncolNm(0, 4) = "DblBg"
            RctncolNm(0, 5) = "Tripl"
            RctncolNm(0, 6) = ">+3"

            RctncolNm(1, 0) = "BogOn"
            RctncolNm(1, 1) = "ParOn"
            RctncolNm(1, 2) = "DBogOn"
            RctncolNm(1, 3) = "X"
            RctncolNm(1, 4) = "X"
            RctncolNm(1, 5) = "X"
            RctncolNm(1, 6) = "X"

            RctncolNm(2, 0) = "2_Pt"
            RctncolNm(2, 1) = "1_Pt"
            RctncolNm(2, 2) = "ChipIn"
            RctncolNm(2, 3) = "=>3Pt"
            RctncolNm(2, 4) = "X"
            RctncolNm(2, 5) = "X"
            RctncolNm(2, 6) = "X"

            RctncolNm(3, 0) = TmpStr
            RctncolNm(3, 1) = "X"
            RctncolNm(3, 2) = "X"
            RctncolNm(3, 3) = "X"
            RctncolNm(3, 4) = "X"
            RctncolNm(3, 5) = "X"
            RctncolNm(3, 6) = "X"

            RctncolNm(4, 0) = "PUTT"
            RctncolNm(4, 1) = "X"
            RctncolNm(4, 2) = "X"
            RctncolNm(4, 3) = "X"
            RctncolNm(4, 4) = "X"
            RctncolNm(4, 5) = "X"
            RctncolNm(4, 6) = "X"

            RctncolNm(5, 0) = "Par3H"
            RctncolNm(5, 1) = "Par4H"
            RctncolNm(5, 2) = "Par5H"
            RctncolNm(5, 3) = "X"
            RctncolNm(5, 4) = "X"
            RctncolNm(5, 5) = "X"
            RctncolNm(5, 6) = "X"

            RctncolNm(6, 0) = "RoundN"
            RctncolNm(6, 1) = "X"
            RctncolNm(6, 2) = "X"
            RctncolNm(6, 3) = "X"
            RctncolNm(6, 4) = "X"
            RctncolNm(6, 5) = "X"
            RctncolNm(6, 6) = "X"

            ' Series colours, used for both the fill or line and the matching legend label in
            ' RctncolObjct.
            Dim RctncolColor(0 To 6, 0 To 6) As Color
            RctncolColor(0, 0) = Color.Red
            RctncolColor(0, 1) = Color.Yellow
            RctncolColor(0, 2) = Color.HotPink
            RctncolColor(0, 3) = Color.LightGreen
            RctncolColor(0, 4) = Color.Blue
            RctncolColor(0, 5) = Color.DarkGreen
            RctncolColor(0, 6) = Color.Black

            RctncolColor(1, 0) = Color.LightGreen
            RctncolColor(1, 1) = Color.Red
            RctncolColor(1, 2) = Color.DarkBlue
            RctncolColor(1, 3) = Color.White
            RctncolColor(1, 4) = Color.White
            RctncolColor(1, 5) = Color.White
            RctncolColor(1, 6) = Color.White

            RctncolColor(2, 0) = Color.Tomato
            RctncolColor(2, 1) = Color.Yellow
            RctncolColor(2, 2) = Color.HotPink
            RctncolColor(2, 3) = Color.Blue
            RctncolColor(2, 4) = Color.White
            RctncolColor(2, 5) = Color.White
            RctncolColor(2, 6) = Color.White

            RctncolColor(3, 0) = Color.DarkBlue
            RctncolColor(3, 1) = Color.White
            RctncolColor(3, 2) = Color.White
            RctncolColor(3, 3) = Color.White
            RctncolColor(3, 4) = Color.White
            RctncolColor(3, 5) = Color.White
            RctncolColor(3, 6) = Color.White

            RctncolColor(4, 0) = Color.Green
            RctncolColor(4, 1) = Color.White
            RctncolColor(4, 2) = Color.White
            RctncolColor(4, 3) = Color.White
            RctncolColor(4, 4) = Color.White
            RctncolColor(4, 5) = Color.White
            RctncolColor(4, 6) = Color.White

            RctncolColor(5, 0) = Color.DarkOrange
            RctncolColor(5, 1) = Color.Blue
            RctncolColor(5, 2) = Color.Black
            RctncolColor(5, 3) = Color.White
            RctncolColor(5, 4) = Color.White
            RctncolColor(5, 5) = Color.White
            RctncolColor(5, 6) = Color.White

            RctncolColor(6, 0) = Color.Blue
            RctncolColor(6, 1) = Color.White
            RctncolColor(6, 2) = Color.White
            RctncolColor(6, 3) = Color.White
            RctncolColor(6, 4) = Color.White
            RctncolColor(6, 5) = Color.White
            RctncolColor(6, 6) = Color.White

            ' Legend labels that are recoloured after their series is drawn; slots holding
            ' lblAsgDummy are recoloured the same way when reached.
            Dim RctncolObjct(0 To 6, 0 To 6) As Label
            RctncolObjct(0, 0) = lblAsgPar
            RctncolObjct(0, 1) = lblAsgBirdie
            RctncolObjct(0, 2) = lblAsgDummy
            RctncolObjct(0, 3) = lblAsgBogey
            RctncolObjct(0, 4) = lblAsgDblBogey
            RctncolObjct(0, 5) = lblAsgTriplBgy
            RctncolObjct(0, 6) = lblAsgOverTripl

            RctncolObjct(1, 0) = lblAsgBogyOn
            RctncolObjct(1, 1) = lblAsgParOn
            RctncolObjct(1, 2) = lblAsgOverBogyOn
            RctncolObjct(1, 3) = lblAsgDummy
            RctncolObjct(1, 4) = lblAsgDummy
            RctncolObjct(1, 5) = lblAsgDummy
            RctncolObjct(1, 6) = lblAsgDummy

            RctncolObjct(2, 0) = lblAsg2Putt
            RctncolObjct(2, 1) = lblAsg1Putt
            RctncolObjct(2, 2) = lblAsgChipIn
            RctncolObjct(2, 3) = lblAsg3Putt
            RctncolObjct(2, 4) = lblAsgDummy
            RctncolObjct(2, 5) = lblAsgDummy
            RctncolObjct(2, 6) = lblAsgDummy

            RctncolObjct(3, 0) = lblAsgDummy
            RctncolObjct(3, 1) = lblAsgDummy
            RctncolObjct(3, 2) = lblAsgDummy
            RctncolObjct(3, 3) = lblAsgDummy
            RctncolObjct(3, 4) = lblAsgDummy
            RctncolObjct(3, 5) = lblAsgDummy
            RctncolObjct(3, 6) = lblAsgDummy

            RctncolObjct(4, 0) = lblAsgPutt
            RctncolObjct(4, 1) = lblAsgDummy
            RctncolObjct(4, 2) = lblAsgDummy
            RctncolObjct(4, 3) = lblAsgDummy
            RctncolObjct(4, 4) = lblAsgDummy
            RctncolObjct(4, 5) = lblAsgDummy
            RctncolObjct(4, 6) = lblAsgDummy

            RctncolObjct(5, 0) = lblAsgPar3
            RctncolObjct(5, 1) = lblAsgPar4
            RctncolObjct(5, 2) = lblAsgPar5
            RctncolObjct(5, 3) = lblAsgDummy
            RctncolObjct(5, 4) = lblAsgDummy
            RctncolObjct(5, 5) = lblAsgDummy
            RctncolObjct(5, 6) = lblAsgDummy

            RctncolObjct(6, 0) = lblAsgRoundN
            RctncolObjct(6, 1) = lblAsgDummy
            RctncolObjct(6, 2) = lblAsgDummy
            RctncolObjct(6, 3) = lblAsgDummy
            RctncolObjct(6, 4) = lblAsgDummy
            RctncolObjct(6, 5) = lblAsgDummy
            RctncolObjct(6, 6) = lblAsgDummy


            '----------------------------------
            Dim RctnObjct(0 To 6, 0 To 6) As Boolean
            ' True draws the series hanging from the top grid line: value v is plotted as 18 - v
            ' and filled up to the top line, so a larger value makes a deeper shape. Only
            ' categories 0 to 2 have such series.
            RctnObjct(0, 0) = True
            RctnObjct(0, 1) = True
            RctnObjct(0, 2) = True
            RctnObjct(0, 3) = False
            RctnObjct(0, 4) = False
            RctnObjct(0, 5) = False
            RctnObjct(0, 6) = False

            RctnObjct(1, 0) = True
            RctnObjct(1, 1) = True
            RctnObjct(1, 2) = False
            RctnObjct(1, 3) = False
            RctnObjct(1, 4) = False
            RctnObjct(1, 5) = False
            RctnObjct(1, 6) = False

            RctnObjct(2, 0) = True
            RctnObjct(2, 1) = True
            RctnObjct(2, 2) = True
            RctnObjct(2, 3) = False
            RctnObjct(2, 4) = False
            RctnObjct(2, 5) = False
            RctnObjct(2, 6) = False

            RctnObjct(3, 0) = False
            RctnObjct(3, 1) = False
            RctnObjct(3, 2) = False
            RctnObjct(3, 3) = False
            RctnObjct(3, 4) = False
            RctnObjct(3, 5) = False
            RctnObjct(3, 6) = False

            RctnObjct(4, 0) = False
            RctnObjct(4, 1) = False
            RctnObjct(4, 2) = False
            RctnObjct(4, 3) = False
            RctnObjct(4, 4) = False
            RctnObjct(4, 5) = False
            RctnObjct(4, 6) = False

            RctnObjct(5, 0) = False
            RctnObjct(5, 1) = False
            RctnObjct(5, 2) = False
            RctnObjct(5, 3) = False
            RctnObjct(5, 4) = False
            RctnObjct(5, 5) = False
            RctnObjct(5, 6) = False

            RctnObjct(6, 0) = False
            RctnObjct(6, 1) = False
            RctnObjct(6, 2) = False
            RctnObjct(6, 3) = False
            RctnObjct(6, 4) = False
            RctnObjct(6, 5) = False
            RctnObjct(6, 6) = False


            ' Per-category offset (column 0) and scale (column 1) for y = base - (value - offset)
            ' * FigureY0dy * scale. Categories 0 to 3 plot raw values from 0 at one unit per grid
            ' line, matching their fixed "0" and "18" labels.
            Dim ScorMaxMin(0 To 6, 0 To 1) As Single
            ScorMaxMin(0, 0) = 0.0
            ScorMaxMin(0, 1) = 1.0
            ScorMaxMin(1, 0) = 0.0
            ScorMaxMin(1, 1) = 1.0
            ScorMaxMin(2, 0) = 0.0
            ScorMaxMin(2, 1) = 1.0
            ScorMaxMin(3, 0) = 0.0
            ScorMaxMin(3, 1) = 1.0
            ScorMaxMin(4, 0) = x2Min
            ScorMaxMin(4, 1) = x2Scl
            ScorMaxMin(5, 0) = x1Min
            ScorMaxMin(5, 1) = x1Scl
            ScorMaxMin(6, 0) = x3Min
            ScorMaxMin(6, 1) = x3Scl


            '----------------------------------
            Dim ScorMaxMinStr(0 To 6, 0 To 1) As String
            ' Axis label text printed at the bottom (column 0) and at the top (column 1) of each
            ' band.
            ScorMaxMinStr(0, 0) = "0"
            ScorMaxMinStr(0, 1) = "18"
            ScorMaxMinStr(1, 0) = "0"
            ScorMaxMinStr(1, 1) = "18"
            ScorMaxMinStr(2, 0) = "0"
            ScorMaxMinStr(2, 1) = "18"
            ScorMaxMinStr(3, 0) = "0"
            ScorMaxMinStr(3, 1) = "18"
            ScorMaxMinStr(4, 0) = x2MinNum
            ScorMaxMinStr(4, 1) = x2MaxNum
            ScorMaxMinStr(5, 0) = x1MinNum
            ScorMaxMinStr(5, 1) = x1MaxNum
            ScorMaxMinStr(6, 0) = x3MinNum
            ScorMaxMinStr(6, 1) = x3MaxNum


            ' True draws each series as a filled area between its base and the data points; False,
            ' used only by category 5, draws a dot at each value joined by a stroked line.
            Dim ObjctLneCricl(0 To 6) As Boolean
            ObjctLneCricl(0) = True
            ObjctLneCricl(1) = True
            ObjctLneCricl(2) = True
            ObjctLneCricl(3) = True
            ObjctLneCricl(4) = True
            ObjctLneCricl(5) = False
            ObjctLneCricl(6) = True
            ' One gauge panel per category, moved so its bottom edge sits on that band's base
            ' line.
            Dim ObjctGageY(0 To 6) As Panel
            ObjctGageY(0) = Me.pnlStAsgBirdy
            ObjctGageY(1) = Me.pnlStAsgParOn
            ObjctGageY(2) = Me.pnlStAsg2Putt
            ObjctGageY(3) = Me.pnlStAsgFwyKp
            ObjctGageY(4) = Me.pnlStAsgPutt
            ObjctGageY(5) = Me.pnlStAsgPar345
            ObjctGageY(6) = Me.pnlStAsgRoundN

            Dim ChashCase As String, FontInf As String, FontaSz As Single, FonTStyl As FontStyle, GrpchFont As Font
            Dim RctnRecta As RectangleF, RctncolStr As String
            Dim BaseLn, BaselnScor As Single, GrpchBkgrd As Brush, GrphCol1 As Integer, GrphRelRowPos As Integer
            ' The 10-pixel label font is measured in pixels, so it matches the pixel geometry; min
            ' and max labels are right-aligned and vertically centred in a 30-pixel box ending at
            ' ScanX0.
            FontInf = "ＭＳ ゴシック"
            FontaSz = 10
            FonTStyl = FontStyle.Regular
            GrpchFont = New Font(FontInf, FontaSz, FonTStyl, GraphicsUnit.Pixel)
            BackBrush = New System.Drawing.SolidBrush(System.Drawing.Color.Black)
            strngfmt.LineAlignment = StringAlignment.Center
            strngfmt.Alignment = StringAlignment.Far
            BaseLn = ScanX0 - FontSzFctr
            ScanY2 = FontaSz
            GrpchBkgrd = New SolidBrush(Color.LightCyan)

            ' Only when the current row is visible, its column is shaded across the height of all
            ' seven bands. This is painted first, so the grid and the data draw over it.
            If StGraphCurrentJx >= ScrtcRw And StGraphCurrentJx <= NumOfRecord Then
                CurrentResult = ScanX0 + (Cell_Width * (StGraphCurrentJx - ScrtcRw))
                GrphRed.FillRectangle(GrpchBkgrd, CurrentResult, GraphY0 + 5, Cell_Width, (CirYwk + FigureYA2dY) * FigureY0dy * 7)
            End If

            'This loop draws down grid lines()
            BlueDtLnePen.Width = 1.0F
            LineColorBh.Width = 1.0F
            LineColorBh.Color = GridColor
            For RowPanIdx = 0 To 6
                ParLvl = ColBrwrHoleData(RowPanIdx)
                If ParLvl < 0 Then Exit For
                GrphRelRowPos = GraphY0 + (CirYwk + FigureYA2dY) * FigureY0dy * (RowPanIdx + 1)
                For ni = 0 To CirYwk
                    If (ni Mod 5) = 0 Then
                        BlueDtLnePen.Color = BackGroundColor
                    Else
                        BlueDtLnePen.Color = GridColor
                    End If
                    ScanY = GrphRelRowPos - FigureY0dy * ni
                    GrphRed.DrawLine(BlueDtLnePen, ScanX0, ScanY, ScanX0 + Cell_Width * (NumOfRecord + 1 - ScrtcRw), ScanY)
                Next ni

                ' Vertical lines mark each cell boundary, so there is one more line than there are
                ' visible cells.
                For ni = 0 To NumOfRecord + 1 - ScrtcRw
                    CurrentResult = ScanX0 + Cell_Width * ni
                    GrphRed.DrawLine(LineColorBh, CurrentResult, GrphRelRowPos - FigureY0dy * CirYwk, CurrentResult, GrphRelRowPos)
                Next ni


                'This loop draws up data circle(),figure()
                For Pl = 0 To 6
                    ChashCase = RctncolNm(ParLvl, Pl)
                    ' A "X" entry or a column missing from the table ends this category, so no
                    ' later series in it is drawn.
                    If ChashCase = "X" Then Exit For
                    If Not DsRalvaNia1.Tables("T_AnlzScr").Columns.Contains(ChashCase) Then Exit For
                    RdDtLnePen.Width = 1.0F
                    RdDtLnePen.Color = RctncolColor(ParLvl, Pl)
                    GraphCurrent.Color = RctncolColor(ParLvl, Pl)

                    CurrntScrokStrt = True
                    ' One path object is reused: it is reset for each series, and Winding mode
                    ' fills overlapping parts as inside.
                    ObjctPath.Reset()
                    ObjctPath.FillMode = FillMode.Winding
                    ' Non-numeric cells are skipped, so the line or area joins the neighbouring
                    ' numeric points across the gap.
                    For ni = ScrtcRw To NumOfRecord
                        If IsNumeric(ScrRows(ni).Item(ChashCase)) Then
                            If RctnObjct(ParLvl, Pl) Then
                                ' Example of a hanging series: value 10 gives GraphData 8, so the
                                ' point sits 8 units above the base, which is 10 units below the
                                ' top line where the fill starts.
                                GraphData = 18.0F - CSng(ScrRows(ni).Item(ChashCase))
                                CircleYwk = GrphRelRowPos - (18 * FigureY0dy)
                            Else
                                GraphData = CSng(ScrRows(ni).Item(ChashCase))
                                CircleYwk = GrphRelRowPos
                            End If
                            ' X is the centre of the cell, counted from the first visible row.
                            Dt1X = ScanX0 + (ni * Cell_Width) + CInt(Cell_Width / 2.0) - (ScrtcRw * Cell_Width)
                            ' Example: for category 4 with min 20, scale 0.6 and 6 pixels per
                            ' unit, value 35 lands (35 - 20) * 6 * 0.6 = 54 pixels above the base.
                            Dt1Y = CInt(GrphRelRowPos - (GraphData - ScorMaxMin(ParLvl, 0)) * FigureY0dy * ScorMaxMin(ParLvl, 1))
                            If Not ObjctLneCricl(ParLvl) Then
                                GrphRed.FillEllipse(GraphCurrent, Dt1X - CircleWidth, Dt1Y - CircleWidth, 2 * CircleWidth, 2 * CircleWidth)
                            End If

                            ' For area series, the first point opens with a vertical edge from the
                            ' fill base, so the shape has a straight side at the first column. For
                            ' dot series, the first point only becomes the start of the next
                            ' segment.
                            If CurrntScrokStrt Then
                                If ObjctLneCricl(ParLvl) Then
                                    ObjctPath.AddLine(Dt1X, CircleYwk, Dt1X, Dt1Y)
                                End If
                            Else
                                ObjctPath.AddLine(Dt2X, Dt2Y, Dt1X, Dt1Y)
                            End If
                            Dt2X = Dt1X
                            Dt2Y = Dt1Y
                            CurrntScrokStrt = False
                        End If
                    Next ni

                    ' The area is closed and filled only if at least one point was added; the
                    ' closing edge drops from the last point back to the base, and CloseFigure
                    ' joins it to the opening edge. Dot series stroke only the joining segments.
                    If ObjctLneCricl(ParLvl) Then
                        If Not CurrntScrokStrt Then
                            ObjctPath.AddLine(Dt1X, Dt1Y, Dt1X, CircleYwk) 'Close the figure of circle()
                            ObjctPath.CloseFigure()
                            GrphRed.FillPath(GraphCurrent, ObjctPath)
                        End If
                    Else
                        GrphRed.DrawPath(RdDtLnePen, ObjctPath)
                    End If
                    RctncolObjct(ParLvl, Pl).BackColor = RctncolColor(ParLvl, Pl)
                Next Pl

                ' Aligns the category's gauge panel with this band; because bands move with
                ' PageShiftUPDwnI, the panels move with them.
                ObjctGageY(ParLvl).Top = GrphRelRowPos - ObjctGageY(ParLvl).Height

                RctncolStr = ScorMaxMinStr(ParLvl, 0)
                RctnRecta = New RectangleF(BaseLn, GrphRelRowPos - ScanY2 / 2.0F, FontSzFctr, ScanY2)
                GrphRed.DrawString(RctncolStr, GrpchFont, BackBrush, RctnRecta, strngfmt)

                RctncolStr = ScorMaxMinStr(ParLvl, 1)
                RctnRecta = New RectangleF(BaseLn, (GrphRelRowPos - CirYwk * FigureY0dy) - ScanY2 / 2.0F, FontSzFctr, ScanY2)
                GrphRed.DrawString(RctncolStr, GrpchFont, BackBrush, RctnRecta, strngfmt)

            Next RowPanIdx


            ' After the loop, GrphRelRowPos holds the base of the last band drawn, which anchors
            ' the lower stroke labels and the scroll range.
            TempInt = GrphRelRowPos

            ' ScanY0 is the first band's top grid line (GraphY0 + gap), and the upper stroke
            ' labels sit just above it.
            ScanY0 = GraphY0 + FigureYA2dY * FigureY0dy
            For ni = ScrtcRw To NumOfRecord

                'First is to draw stroke number()
                FontInf = "ＭＳ ゴシック"
                FontaSz = 10
                FonTStyl = FontStyle.Regular
                GrpchFont = New Font(FontInf, FontaSz, FonTStyl, GraphicsUnit.Pixel)
                BackBrush = New System.Drawing.SolidBrush(System.Drawing.Color.Black)
                If StepNumUD = 1 Then
                    strngfmt.Alignment = StringAlignment.Center
                Else
                    strngfmt.Alignment = StringAlignment.Near
                End If
                strngfmt.LineAlignment = StringAlignment.Near

                CurrentX = ScanX0 + (ni * Cell_Width) - (ScrtcRw * Cell_Width)
                ' The label uses the absolute row index, so it stays correct when scrolled.
                ' Example: Stroke 1 in row 0 with step 2 labels row 3 as "7 ～".
                RctncolStr = (CInt(ScrRows(0).Item("Stroke")) + ni * StepNumUD)
                If StepNumUD > 1 Then RctncolStr = RctncolStr & " ～"

                RctnRecta = New RectangleF(CurrentX, ScanY0 - FontaSz - 2.0F, Cell_Width, FontaSz)
                GrphRed.DrawString(RctncolStr, GrpchFont, BackBrush, RctnRecta, strngfmt)

                ' The same labels are repeated just below the last band.
                RctnRecta = New RectangleF(CurrentX, TempInt + 2, Cell_Width, FontaSz)
                GrphRed.DrawString(RctncolStr, GrpchFont, BackBrush, RctnRecta, strngfmt)

            Next ni

            ' The scroll range is the drawing height beyond the panel plus 100, or 100 when the
            ' drawing fits. Example: 900 pixels of bands in a 600-pixel panel gives Maximum 400,
            ' LargeChange 80 and SmallChange 20.
            If TempInt - GraphY0 - Me.pnlStAnalize.Height > 0 Then
                Me.vscrStAsg.Maximum = TempInt - GraphY0 - Me.pnlStAnalize.Height + 100
            Else
                Me.vscrStAsg.Maximum = 100
            End If
            Me.vscrStAsg.LargeChange = CInt(Me.vscrStAsg.Maximum / 5.0)
            Me.vscrStAsg.SmallChange = CInt(Me.vscrStAsg.Maximum / 20.0)

            ' A scrollbar's value can reach only Maximum - LargeChange + 1, so LargeChange is
            ' added to keep the computed range reachable; in the example Maximum becomes 480 and
            ' the highest value is 401.
            Me.vscrStAsg.Maximum += Me.vscrStAsg.LargeChange

        Catch ex As Exception
            ' The error text appears as the message box title, with an empty body.
            MsgBox("", , Err.Description)
        Finally
            ' Finally also runs after the Exit Sub for an empty table.
            BlueDtLnePen.Dispose()
            LineColorBh.Dispose()
            GrphRed.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Redraws the whole chart on every scroll event; the vertical offset comes from form state
    ''' read by StDrawAnlzScrGraph.
    ''' </summary>
    Private Sub vscrStAsg_Scroll(ByVal sender As System.Object, _
                                 ByVal e As System.Windows.Forms.ScrollEventArgs) _
                                 Handles vscrStAsg.Scroll
        StDrawAnlzScrGraph()

    End Sub

    ''' <summary>
    ''' Repaints only while rbtnStAnalize is selected, restoring the drawing the panel does not
    ''' keep.
    ''' </summary>
    Private Sub pnlStAnalize_Paint(ByVal sender As System.Object, _
                                   ByVal e As System.Windows.Forms.PaintEventArgs) _
                                   Handles pnlStAnalize.Paint
        If rbtnStAnalize.Checked Then
            StDrawAnlzScrGraph()
        End If

    End Sub

    ''' <summary>
    ''' Eight averages radio buttons share this handler and all call StShowScore.
    ''' </summary>
    Private Sub rbtnStAvrg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnStAvrgRound.Click, rbtnStAvrgParOn.Click, rbtnStAvrgBogyOn.Click, rbtnStAvrgParKeep.Click, rbtnStAvrgRcvr.Click, rbtnStAvrgFwyKeep.Click, rbtnStAvrgSndSave.Click, rbtnStAvrgScrVsPar.Click


        StShowScore()

    End Sub

    ''' <summary>
    ''' Redraws the averages graph on every scroll event.
    ''' </summary>
    Private Sub vscrStAvrgGrph_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vscrStAvrgGrph.Scroll

        StDrawAvrgGraph()

    End Sub

End Class
