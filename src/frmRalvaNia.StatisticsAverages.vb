' Computes the statistics averages for the rounds currently in dvPlayName and shows them in the
' average text boxes. It also fills the page's combo boxes, draws group borders over two grids,
' and saves page options when the tab is left. StGetShowData reads each row once, adding up counts
' and keeping a moving window of totals in StAvrgScr. It then turns those counts into per-18-hole
' percentages and writes form-level fields such as StaticsBestScr and StPar3Avg.
' StGetExtraDataForPlayName fills the Par3Suu column that StGetShowData later uses as a
' denominator. The combo handlers recompute only after a MouseDown has set StAllowComboChangeEvent
' or StAllowAsgComboChangeEvent, so setting SelectedIndex in code does not recompute anything.
Option Compare Text
Imports System
Imports System.Object
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does one pass over dvPlayName to build totals and counts, then a display pass that divides
    ''' them and formats the results. A field whose counter stays zero gets a -1 marker, and that
    ''' marker turns into an empty text box.
    ''' </summary>
    Private Sub StGetShowData()

        Dim PutSuu As Integer
        Dim CTotalSuu As Integer
        Dim ParOnSuu As Integer
        Dim BogOnSuu As Integer
        Dim RecvrSuu As Integer
        Dim StrokSub As Integer
        Dim PutAvrg As Single
        Dim ParOnAvrg As Single
        Dim RecvrAvrg As Single
        Dim BogOnAvrg As Single
        Dim ParAvrg As Single
        Dim FwykpAvrg As Single
        Dim TotalAvrg As Single
        Dim StrkDtlSuu(7) As Integer
        Dim StrokDtl(7) As Integer
        Dim AvrgDtl(7) As Single
        Dim StrkDtlStr(7) As String
        Dim StrokDtl0 As Integer
        Dim Par3DtlSuu As Integer
        Dim ParDtlSuu As Integer
        Dim CtlName As String
        Dim CtlName2 As String
        Dim CtlName3 As String
        Dim Roop As Integer
        Dim StRecCnt As Integer
        ' The window size comes from the combo that StSetRoundAvrgComb fills with 5 to 100. It is
        ' converted before the Try, so text that cannot be converted raises an error here and this
        ' method's handler does not catch it.
        Dim RoundAvg As Integer = CInt(cmbStRoundAvrg.Text)
        ' Ring of the most recent RoundAvg totals, with the newest at index 0. It is sized from
        ' RoundAvg, so it always holds exactly one window.
        Dim StrSumScr(RoundAvg - 1) As Integer
        Dim StrSum As Integer
        Try

            Me.Cursor = Cursors.WaitCursor

            ' Called before the count is taken. Every row index used below is a dvPlayName
            ' position, including StAvrgScr slots and the best and worst row indexes.
            StSetPlayNameFilter()

            StRecCnt = dvPlayName.Count

            ' ReDim without Preserve, so each slot starts at zero. A row keeps zero until a full
            ' window of numeric totals has been seen, and so does any row that is skipped. With no
            ' rows the array is empty.
            ReDim StAvrgScr(StRecCnt - 1)

            Dim Scorecnt As Integer = 0
            Dim PutCnt As Integer = 0
            Dim ParOnCnt As Integer = 0
            Dim BogOnCnt As Integer = 0
            Dim ParCnt As Integer = 0
            Dim StrokDtlSucnt As Integer = 0
            Dim Par3Cnt As Integer = 0
            Dim Par4Cnt As Integer = 0
            Dim Par5Cnt As Integer = 0
            Dim CTotal As Integer = 0
            Dim PutTtl As Integer = 0
            Dim ParOnTtl As Integer = 0
            Dim BogOnTtl As Integer = 0
            Dim ParTtl As Integer = 0
            Dim StrokDtlTtl As Integer = 0
            Dim Par3SuuDtlTtl As Integer = 0
            Dim Par3Ttl As Single = 0
            Dim Par4Ttl As Single = 0
            Dim Par5Ttl As Single = 0
            Dim SendSiaiTtl As Integer = 0
            Dim SndDtlTtl As Integer = 0
            Dim SndSvDtlTtl As Integer = 0
            Dim TotalSuu As Integer
            Dim WorstScrJx As Integer
            For Roop = 0 To 7
                StrkDtlSuu(Roop) = 0
                StrokDtl(Roop) = 0
                StrkDtlStr(Roop) = ""
            Next
            ' Start values chosen so the first real value replaces them. Worst putt starts at -1
            ' so that a round with 0 putts still counts. If no row has a numeric total,
            ' StaticsBestScr stays 1000 and BestScrJx stays -1.
            StaticsBestScr = 1000
            StaticsWorstScr = 1
            StaticsBestPut = 1000
            StaticsWorstPut = -1
            Dim BestScrJx As Integer = -1

            For Roop = 0 To StRecCnt - 1
                ' Rows with a null or zero PlayInfoID are left out of every statistic.
                ' tpgStatics_Validating deletes the PlayInfoID = 0 row.
                If Not IsDBNull(dvPlayName.Item(Roop).Item("PlayInfoID")) AndAlso _
                            CInt(dvPlayName.Item(Roop).Item("PlayInfoID")) <> 0 Then
                    If IsNumeric(dvPlayName.Item(Roop).Item("Total")) Then

                        'Following code will calculate the total-score
                        TotalSuu = dvPlayName.Item(Roop).Item("Total")
                        ' Shifts the window one place toward the old end and drops the oldest
                        ' total. For example, with RoundAvg 5 and totals 90, 88 and 92 read in
                        ' that order, the array becomes [92, 88, 90, 0, 0].
                        For StrokSub = RoundAvg - 1 To 1 Step -1
                            StrSumScr(StrokSub) = StrSumScr(StrokSub - 1)
                        Next
                        StrSumScr(0) = TotalSuu


                        ' CTotal is read only after Total has passed IsNumeric. A non-numeric
                        ' CTotal in that row makes the conversion fail, and control jumps to the
                        ' Catch, so none of the later display updates run.
                        CTotalSuu = dvPlayName.Item(Roop).Item("CTotal")
                        CTotal = CTotal + CTotalSuu
                        Scorecnt = Scorecnt + 1
                        If TotalSuu < StaticsBestScr Then
                            StaticsBestScr = TotalSuu
                            BestScrJx = Roop
                        End If
                        If TotalSuu > StaticsWorstScr Then
                            StaticsWorstScr = TotalSuu
                            WorstScrJx = Roop
                        End If
                        ' Averages only once the window is full. For example, with RoundAvg 5 and
                        ' totals 90, 88, 92, 85 and 95, the fifth counted row gets 450 / 5 = 90.
                        ' The earlier rows keep 0.
                        If Scorecnt >= RoundAvg Then
                            StrSum = 0
                            For StrokSub = 0 To RoundAvg - 1
                                StrSum = StrSum + StrSumScr(StrokSub)
                            Next
                            StAvrgScr(Roop) = StrSum / RoundAvg
                        End If
                    End If
                    If IsNumeric(dvPlayName.Item(Roop).Item("Putt")) Then
                        'Following code will calculate the Average-Putt
                        PutSuu = dvPlayName.Item(Roop).Item("Putt")
                        PutTtl = PutTtl + PutSuu
                        PutCnt = PutCnt + 1
                        If PutSuu < StaticsBestPut Then StaticsBestPut = PutSuu
                        If PutSuu > StaticsWorstPut Then StaticsWorstPut = PutSuu
                    End If

                    If IsNumeric(dvPlayName.Item(Roop).Item("ParOn")) Then
                        'Following code will calculate the Par-On-Average
                        'in order to calc par-on and recovery we collect all count following
                        ParOnSuu = dvPlayName.Item(Roop).Item("ParOn")
                        ParOnTtl = ParOnTtl + ParOnSuu
                        ParOnCnt = ParOnCnt + 1
                        ' Recvr is added whenever ParOn is numeric, and it has no check of its
                        ' own. Its total is later divided by the holes that were not ParOn.
                        RecvrSuu = dvPlayName.Item(Roop).Item("Recvr")
                        SendSiaiTtl = SendSiaiTtl + RecvrSuu
                    End If
                    If IsNumeric(dvPlayName.Item(Roop).Item("BogOn")) Then
                        'Following code will calculate the Bogey-Average
                        BogOnSuu = dvPlayName.Item(Roop).Item("BogOn")
                        BogOnTtl = BogOnTtl + BogOnSuu
                        BogOnCnt = BogOnCnt + 1
                    End If
                    ' A row counts toward the par average if any one of the four columns is
                    ' numeric. Columns that are not numeric add 0 to the sum.
                    If IsNumeric(dvPlayName.Item(Roop).Item("Albts")) Or _
                            IsNumeric(dvPlayName.Item(Roop).Item("Eagle")) Or _
                            IsNumeric(dvPlayName.Item(Roop).Item("Birdy")) Or _
                            IsNumeric(dvPlayName.Item(Roop).Item("Par")) Then
                        'Following code will calculate the Par-Average
                        'Following Parpoints include AlbtsPoint, EaglePoint & BirdyPoint
                        ParDtlSuu = If(IsNumeric(dvPlayName.Item(Roop).Item("Albts")), CInt(dvPlayName.Item(Roop).Item("Albts")), 0) + _
                                                  If(IsNumeric(dvPlayName.Item(Roop).Item("Eagle")), CInt(dvPlayName.Item(Roop).Item("Eagle")), 0) + _
                                                   If(IsNumeric(dvPlayName.Item(Roop).Item("Birdy")), CInt(dvPlayName.Item(Roop).Item("Birdy")), 0) + _
                                                    If(IsNumeric(dvPlayName.Item(Roop).Item("Par")), CInt(dvPlayName.Item(Roop).Item("Par")), 0)
                        ParTtl = ParTtl + ParDtlSuu
                        ParCnt = ParCnt + 1
                    End If
                    If IsNumeric(dvPlayName.Item(Roop).Item("Par3H")) Then
                        Par3Ttl = Par3Ttl + CSng(dvPlayName.Item(Roop).Item("Par3H"))
                        Par3Cnt = Par3Cnt + 1
                    End If
                    If IsNumeric(dvPlayName.Item(Roop).Item("Par4H")) Then
                        Par4Ttl = Par4Ttl + CSng(dvPlayName.Item(Roop).Item("Par4H"))
                        Par4Cnt = Par4Cnt + 1
                    End If
                    If IsNumeric(dvPlayName.Item(Roop).Item("Par5H")) Then
                        Par5Ttl = Par5Ttl + CSng(dvPlayName.Item(Roop).Item("Par5H"))
                        Par5Cnt = Par5Cnt + 1
                    End If
                    'Following section will calculate An arbitrary point.

                    If CBool(DsRalvaNia1.T_Init.Rows(0).Item("PlayDetail")) Then

                        CtlName = DsRalvaNia1.T_Init.Rows(0).Item("DetailName0")
                        ' Detail slot 0 is collected apart from the others together with Par3Suu,
                        ' because its percentage leaves par-3 holes out of the denominator.
                        ' AndAlso makes sure a blank column name is never used as an index.
                        If CtlName <> "" AndAlso _
                            (IsNumeric(dvPlayName.Item(Roop).Item(CtlName)) And _
                            IsNumeric(dvPlayName.Item(Roop).Item("Par3Suu"))) Then
                            StrokDtl0 = dvPlayName.Item(Roop).Item(CtlName)
                            StrokDtlTtl = StrokDtlTtl + StrokDtl0
                            StrokDtlSucnt = StrokDtlSucnt + 1
                            Par3DtlSuu = dvPlayName.Item(Roop).Item("Par3Suu")
                            Par3SuuDtlTtl = Par3SuuDtlTtl + Par3DtlSuu
                        End If
                        ' The detail arrays have eight slots (0 to 7), so ScDetailSuu must not be
                        ' more than 8. Slot 0 is added up here too, but the value shown for slot 0
                        ' comes from StrokDtlTtl.
                        For StrokSub = 0 To ScDetailSuu - 1
                            CtlName = DsRalvaNia1.T_Init.Rows(0).Item("DetailName" & StrokSub)
                            If CtlName <> "" AndAlso IsNumeric(dvPlayName.Item(Roop).Item(CtlName)) Then
                                StrokDtl(StrokSub) += CInt(dvPlayName.Item(Roop).Item(CtlName))
                                StrkDtlSuu(StrokSub) += 1
                            End If
                        Next StrokSub
                        'Following section will calculate the sand-save counts (SndSv).
                        CtlName2 = DsRalvaNia1.T_Init.Rows(0).Item("DetailName2")
                        CtlName3 = DsRalvaNia1.T_Init.Rows(0).Item("DetailName3")
                        If CtlName2 <> "" AndAlso _
                            IsNumeric(dvPlayName.Item(Roop).Item(CtlName2)) AndAlso _
                                CtlName3 <> "" AndAlso _
                                    IsNumeric(dvPlayName.Item(Roop).Item(CtlName3)) Then
                            SndDtlTtl = SndDtlTtl + CInt(dvPlayName.Item(Roop).Item(CtlName2))
                            SndSvDtlTtl = SndSvDtlTtl + CInt(dvPlayName.Item(Roop).Item(CtlName3))
                        End If
                    End If
                End If
            Next Roop

            ' In reverse date order, the averages are shifted left by RoundAvg - 1 and the tail is
            ' cleared. Each average then sits at the first row of its window instead of the last.
            ' For example, with 7 rows and RoundAvg 5, the values at 4, 5 and 6 move to 0, 1 and
            ' 2, and slots 3 to 6 are set to 0.
            If chkReverseDateOrder.Checked = True AndAlso StRecCnt >= RoundAvg Then
                For StrokSub = RoundAvg - 1 To StRecCnt - 1
                    StAvrgScr(StrokSub - RoundAvg + 1) = StAvrgScr(StrokSub)
                Next
                For StrokSub = StRecCnt - RoundAvg + 1 To StRecCnt - 1
                    StAvrgScr(StrokSub) = 0
                Next
            End If
            ' StaticsBestRow is -1 when no row had a numeric total. WorstScrJx is never set in
            ' that case, so it keeps its default of 0.
            StaticsBestRow = BestScrJx
            StaticsWorstRow = WorstScrJx
            If Scorecnt > 0 Then
                ' The summed CTotal is divided by the round count and then by 100. For example,
                ' 18000 over two rounds gives 90.0. Values of 100 or more are shown with no
                ' decimal.
                TotalAvrg = CTotal / Scorecnt / 100
            Else
                TotalAvrg = -1
            End If
            If TotalAvrg < 0 Then
                txtAvgTotal.Text = ""
            Else
                If TotalAvrg < 100 Then
                    txtAvgTotal.Text = Format(TotalAvrg, "#.0")
                Else
                    txtAvgTotal.Text = Format(TotalAvrg, "#")
                End If
            End If
            txtAvgRound.Text = Scorecnt

            If PutCnt > 0 Then
                PutAvrg = PutTtl / PutCnt
            Else
                PutAvrg = -1
            End If
            If PutAvrg < 0 Then
                txtAvgPutt.Text = ""
            Else
                If PutAvrg < 100 Then
                    txtAvgPutt.Text = Format(PutAvrg, "#.0")
                Else
                    txtAvgPutt.Text = Format(PutAvrg, "#")
                End If
            End If
            StGetParOnPut()
            If ParOnCnt > 0 Then
                ' Percentages per 18-hole round. For example, ParOnTtl 20 over 2 rounds gives 2000
                ' / 36, about 55.6, shown as 56. The recovery rate uses the holes that were not
                ' ParOn: 36 - 20 = 16 holes, and SendSiaiTtl 8 gives 50.
                ParOnAvrg = (ParOnTtl * 100) / (18 * ParOnCnt)
                RecvrAvrg = (SendSiaiTtl * 100) / (18 * ParOnCnt - ParOnTtl)
            Else
                ' RecvrAvrg is left unset on this branch, but the -1 par-on marker below blanks
                ' both text boxes.
                ParOnAvrg = -1
            End If
            If ParOnAvrg < 0 Then
                txtAvgParOn.Text = ""
                txtAvgRecvr.Text = ""
            Else
                txtAvgParOn.Text = Format(ParOnAvrg, "0")
                txtAvgRecvr.Text = Format(RecvrAvrg, "0")
            End If
            If BogOnCnt > 0 Then
                BogOnAvrg = (BogOnTtl * 100) / (18 * BogOnCnt)
            Else
                BogOnAvrg = -1
            End If
            If BogOnAvrg < 0 Then
                txtAvgBogOn.Text = ""
            Else
                txtAvgBogOn.Text = Format(BogOnAvrg, "0")
            End If
            If ParCnt > 0 Then
                ParAvrg = (ParTtl * 100) / (18 * ParCnt)
            Else
                ParAvrg = -1
            End If
            If ParAvrg < 0 Then
                txtAvgPar.Text = ""
            Else
                txtAvgPar.Text = Format(ParAvrg, "0")
            End If
            If Par3Cnt > 0 Then
                ' Stored as two-decimal strings in form-level fields, not in text boxes. An empty
                ' string means no round had that column.
                StPar3Avg = Format(Par3Ttl / Par3Cnt, "0.00")
            Else
                StPar3Avg = ""
            End If
            If Par4Cnt > 0 Then
                StPar4Avg = Format(Par4Ttl / Par4Cnt, "0.00")
            Else
                StPar4Avg = ""
            End If
            If Par5Cnt > 0 Then
                StPar5Avg = Format(Par5Ttl / Par5Cnt, "0.00")
            Else
                StPar5Avg = ""
            End If
            ' Cleared before the detail block, so the boxes stay blank when PlayDetail is off or
            ' when no combo entry matches.
            txtAvgDetail.Text = ""
            txtAvgFwykp.Text = ""
            txtAvgSndSv.Text = ""
            If CBool(DsRalvaNia1.T_Init.Rows(0).Item("PlayDetail")) Then

                If StrokDtlSucnt > 0 Then
                    ' The denominator leaves out par-3 holes. For example, 2 rounds with 4 par-3s
                    ' each give 36 - 8 = 28 holes, and StrokDtlTtl 14 gives 50.
                    FwykpAvrg = (StrokDtlTtl * 100) / (18 * StrokDtlSucnt - Par3SuuDtlTtl)
                Else
                    FwykpAvrg = -1
                End If
                If FwykpAvrg < 0 Then
                    StrkDtlStr(0) = ""
                Else
                    StrkDtlStr(0) = Format(FwykpAvrg, "0")
                End If
                txtAvgFwykp.Text = StrkDtlStr(0)

                ' Starts at 1 because slot 0 was formatted just above with its own denominator.
                ' The other slots divide by 18 holes per counted round.
                For Roop = 1 To ScDetailSuu - 1
                    If StrkDtlSuu(Roop) > 0 Then
                        AvrgDtl(Roop) = (StrokDtl(Roop) * 100) / (18 * StrkDtlSuu(Roop))
                    Else
                        AvrgDtl(Roop) = -1
                    End If
                    If AvrgDtl(Roop) < 0 Then
                        StrkDtlStr(Roop) = ""
                    Else
                        If AvrgDtl(Roop) < 100 Then
                            StrkDtlStr(Roop) = Format(AvrgDtl(Roop), "0")
                        Else
                            StrkDtlStr(Roop) = Format(AvrgDtl(Roop), "0")
                        End If
                    End If
                Next Roop

                If SndDtlTtl > 0 Then
                    ' Sand saves as a share of attempts. For example, 3 saves in 5 attempts gives
                    ' 60.
                    txtAvgSndSv.Text = Format(CSng(SndSvDtlTtl * 100 / SndDtlTtl), "0")
                Else
                    txtAvgSndSv.Text = ""
                End If
                ' Finds the detail slot whose StCmbIndex matches the combo selection. If none
                ' matches, or nothing is selected, Roop ends at 8 and the guard below leaves
                ' txtAvgDetail blank.
                For Roop = 0 To 7
                    If cmbAvgDetail.SelectedIndex >= 0 AndAlso _
                            cmbAvgDetail.SelectedIndex = DtlCmbAndName(Roop).StCmbIndex Then
                        Exit For
                    End If
                Next Roop
                If Roop <= 7 Then
                    txtAvgDetail.Text = StrkDtlStr(Roop)
                End If

            End If
            Exit Sub

        Catch ex As Exception
            ' Err.Description is passed as the message box title, and the message itself is empty.
            ' Finally puts the cursor back on both the normal path and the error path.
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' For each T_PlayName row with a positive ID, copies the club name and furigana from its
    ''' T_PlayInfo row and counts the par-3 holes on its course. The count goes into Par3Suu, which
    ''' StGetShowData uses for the detail-0 denominator.
    ''' </summary>
    Private Sub StGetExtraDataForPlayName()

        Dim ScSuu As Integer
        Dim Par3Suu As Integer
        Dim Hole(20) As Integer
        Dim HoleStr(20) As Integer
        Dim ROW As Integer
        Dim PrCrseSqno As Integer
        Dim PrtrIdno As Integer
        Dim HoleDtl(20) As Integer

        Try

            For ROW = 0 To DsRalvaNia1.T_PlayName.Rows.Count - 1

                PrCrseSqno = DsRalvaNia1.T_PlayName.Rows(ROW).Item("ID")

                If PrCrseSqno > 0 Then

                    PrtrIdno = DsRalvaNia1.T_PlayName.Rows(ROW).Item("PlayInfoID")
                    ' Rows.Find looks up by primary key, so T_PlayInfo must have PlayInfoID as its
                    ' key. Rows with no match are skipped and keep their old club and Par3Suu
                    ' values.
                    Dim FindRow As DataRow = DsRalvaNia1.T_PlayInfo.Rows.Find(PrtrIdno)

                    If FindRow Is Nothing Then Continue For

                    DsRalvaNia1.T_PlayName.Rows(ROW).Item("PlayClubName") = CStr(FindRow.Item("ClubName"))
                    DsRalvaNia1.T_PlayName.Rows(ROW).Item("PlayClubFurigana") = CStr(FindRow.Item("ClubFurigana"))

                    ScGetCourseData(PrCrseSqno, Hole, HoleStr, HoleDtl, False)
                    Par3Suu = 0
                    ' Only the first 18 entries of Hole are looked at, even though the array has
                    ' 21 slots. An entry counts when its value is exactly 3.
                    For ScSuu = 0 To 17
                        If IsNumeric(Hole(ScSuu)) Then
                            If Hole(ScSuu) = 3 Then
                                Par3Suu = Par3Suu + 1
                            End If
                        End If
                    Next
                    DsRalvaNia1.T_PlayName.Rows(ROW).Item("Par3Suu") = Par3Suu
                    ScSetDataToPlayNameExtColumn(PrCrseSqno)
                End If
            Next

            Exit Sub
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            Exit Sub
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Draws black rectangles around the column groups of dgrdStatics. It draws straight on the
    ''' control through CreateGraphics, so it has to be called again after the grid repaints. The
    ''' group edges are cells 2, 5, 7, 14, 17 and 21, shifted left by StColStrt and never below
    ''' column 2.
    ''' </summary>
    Private Sub StDrowColorRecToDgrd()
        Dim RecCnt As Integer = dvPlayName.Count() - 1
        Dim g As System.Drawing.Graphics = dgrdStatics.CreateGraphics
        Dim mybrush As New SolidBrush(Color.White)
        Dim mypen As New Pen(Color.Black)
        Dim Rect As System.Drawing.Rectangle

        Try

            ' Returns when there are no rows, before GetCellBounds is called. RecCnt would be -1
            ' at that point, which is not a valid row index.
            If dvPlayName.Count <= 0 Then Exit Sub

            Rect = dgrdStatics.GetCellBounds(0, 2)
            Dim StXLin0 As Integer = Rect.Left

            Rect = dgrdStatics.GetCellBounds(0, Math.Max(5 - StColStrt, 2))
            Dim StXLin1 As Integer = Rect.Left

            Rect = dgrdStatics.GetCellBounds(0, Math.Max(7 - StColStrt, 2))
            Dim StXLin2 As Integer = Rect.Left

            Rect = dgrdStatics.GetCellBounds(0, Math.Max(14 - StColStrt, 2))
            Dim StXLin3 As Integer = Rect.Left

            Rect = dgrdStatics.GetCellBounds(0, Math.Max(17 - StColStrt, 2))
            Dim StXLin4 As Integer = Rect.Left

            ' The right edge comes from the last row's cell. The detail area to its right is
            ' ScDetailSuu columns of the same width, with one extra pixel per column for the grid
            ' line. The bottom edge is the bottom of that last row.
            Rect = dgrdStatics.GetCellBounds(RecCnt, Math.Max(21 - StColStrt, 1))
            Dim StXLin5 As Integer = Rect.Left + Rect.Width
            Dim StXLinA As Integer = StXLin5 + ScDetailSuu * (Rect.Width + 1)

            Dim StYLin0 As Integer = 0
            Dim StYLin1 As Integer = Rect.Top + Rect.Height

            mypen.Dispose()
            mypen = New Pen(Color.Black)
            mypen.Width = 1
            Rect = New System.Drawing.Rectangle(0, StYLin0, StXLin0, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin0, StYLin0, StXLin1 - StXLin0, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin1, StYLin0, StXLin2 - StXLin1, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin2, StYLin0, StXLin3 - StXLin2, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin3, StYLin0, StXLin4 - StXLin3, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin4, StYLin0, StXLin5 - StXLin4, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin5, StYLin0, StXLinA - StXLin5, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)

            ' Selects the remembered row again after drawing. nudStFromYear_MouseUp sets
            ' StGraphCurrentJx to -1000, which fails this check, so no row is selected.
            If StGraphCurrentJx >= 0 And StGraphCurrentJx < dvPlayName.Count Then
                dgrdStatics.Select(StGraphCurrentJx)
            End If

            Exit Sub

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        Finally
            mypen.Dispose()
            mybrush.Dispose()
            g.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same border drawing for dgrdStAvrgScore, using rows of T_AvrgScore. The group edges are
    ''' cells 1, 2, 4, 8 and 11, shifted by StColStrt and never below 1, and the last group is three
    ''' columns wide.
    ''' </summary>
    Private Sub StDrowColorRecToAvrgDgrd()
        Dim RecCnt As Integer = DsRalvaNia1.Tables("T_AvrgScore").Rows.Count - 1
        Dim g As System.Drawing.Graphics = dgrdStAvrgScore.CreateGraphics
        Dim mybrush As New SolidBrush(Color.White)
        Dim mypen As New Pen(Color.Black)
        Dim Rect As System.Drawing.Rectangle

        Try

            If RecCnt < 0 Then Exit Sub

            Rect = dgrdStAvrgScore.GetCellBounds(0, 1)
            Dim StXLin0 As Integer = Rect.Left

            Rect = dgrdStAvrgScore.GetCellBounds(0, Math.Max(2 - StColStrt, 1))
            Dim StXLin1 As Integer = Rect.Left

            Rect = dgrdStAvrgScore.GetCellBounds(0, Math.Max(4 - StColStrt, 1))
            Dim StXLin2 As Integer = Rect.Left

            Rect = dgrdStAvrgScore.GetCellBounds(0, Math.Max(8 - StColStrt, 1))
            Dim StXLin3 As Integer = Rect.Left

            Rect = dgrdStAvrgScore.GetCellBounds(RecCnt, Math.Max(11 - StColStrt, 1))
            Dim StXLin4 As Integer = Rect.Left
            Dim StXLin5 As Integer = StXLin4 + 3 * (Rect.Width + 1)

            Dim StYLin0 As Integer = 0
            Dim StYLin1 As Integer = Rect.Top + Rect.Height

            mypen.Dispose()
            mypen = New Pen(Color.Black)
            mypen.Width = 1
            Rect = New System.Drawing.Rectangle(0, StYLin0, StXLin0, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin0, StYLin0, StXLin1 - StXLin0, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin1, StYLin0, StXLin2 - StXLin1, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin2, StYLin0, StXLin3 - StXLin2, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin3, StYLin0, StXLin4 - StXLin3, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)
            Rect = New System.Drawing.Rectangle(StXLin4, StYLin0, StXLin5 - StXLin4, StYLin1 - StYLin0)
            g.DrawRectangle(mypen, Rect)

            If StGraphCurrentJx >= 0 And StGraphCurrentJx < DsRalvaNia1.Tables("T_AvrgScore").Rows.Count Then
                dgrdStAvrgScore.Select(StGraphCurrentJx)
            End If

            Exit Sub

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        Finally
            mypen.Dispose()
            mybrush.Dispose()
            g.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Refills the name combo from dvMeibo once MbSetMeiboFilter has run, and selects the first
    ''' name. The SelectedIndexChanged event this raises does nothing unless a MouseDown has set the
    ''' flag.
    ''' </summary>
    Private Sub StSetNameCombo()
        MbSetMeiboFilter()
        cmbStName.Items.Clear()
        cmbStName.Text = ""
        If dvMeibo.Count >= 1 Then
            Dim Roop As Integer
            For Roop = 0 To dvMeibo.Count - 1
                cmbStName.Items.Add(CStr(dvMeibo.Item(Roop).Item("Name")))
            Next
            cmbStName.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Builds the club list with AllCourseStr first, then the club names in furigana order. Only
    ''' neighbouring duplicates are merged, so rows sorted as A, A, B give AllCourseStr, A, B.
    ''' </summary>
    Private Sub StSetClubCombo()
        Dim DtClubName As String
        Dim DtClubNameOld As String = ""
        Dim DtRow() As DataRow = DsRalvaNia1.T_PlayInfo.Select("", "ClubFurigana")
        Dim Roop As Integer
        cmbStClubName.Items.Clear()
        cmbStClubName.Text = ""

        cmbStClubName.Items.Add(AllCourseStr)

        For Roop = 0 To DtRow.Length - 1
            DtClubName = DtRow(Roop).Item("ClubName")
            ' Option Compare Text makes this comparison ignore case, so names that differ only in
            ' case are merged.
            If DtClubName <> DtClubNameOld Then
                cmbStClubName.Items.Add(DtClubName)
                DtClubNameOld = DtClubName
            End If
        Next
        cmbStClubName.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Fills the window sizes 5, 10, and so on up to 100. Index 0 makes 5 rounds the default that
    ''' StGetShowData reads.
    ''' </summary>
    Private Sub StSetRoundAvrgComb()
        cmbStRoundAvrg.Items.Clear()
        cmbStRoundAvrg.Text = ""
        For RoopInt As Integer = 1 To 20
            cmbStRoundAvrg.Items.Add(5 * RoopInt)
        Next RoopInt
        cmbStRoundAvrg.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Shows only the detail slots whose StCmbIndex is 0 or more. StGetShowData matches
    ''' SelectedIndex against StCmbIndex, so those indexes must follow the order in which entries
    ''' are added here.
    ''' </summary>
    Private Sub StSetAvgDetailCombo()
        Dim WorkFlg As Boolean = False
        cmbAvgDetail.Items.Clear()
        cmbAvgDetail.Text = ""
        If CBool(DsRalvaNia1.T_Init.Rows(0).Item("PlayDetail")) Then

            For Roop As Integer = 0 To ScDetailSuu - 1
                If DtlCmbAndName(Roop).StCmbIndex >= 0 Then
                    cmbAvgDetail.Items.Add(DtlCmbAndName(Roop).ShortName)
                    WorkFlg = True
                End If
            Next Roop
            txtAvgDetail.Visible = True
            If WorkFlg = True Then
                cmbAvgDetail.Visible = True
                cmbAvgDetail.SelectedIndex = 0
            Else
                cmbAvgDetail.Visible = False
            End If
        Else
            cmbAvgDetail.Visible = False
            txtAvgDetail.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Fills the step values 1 to 20. Index 1 makes 2 the default.
    ''' </summary>
    Private Sub StSetAsgStepComb()
        cmbStAsgStrkStep.Items.Clear()
        cmbStAsgStrkStep.Text = ""
        For RoopInt As Integer = 1 To 20
            cmbStAsgStrkStep.Items.Add(RoopInt)
        Next RoopInt
        cmbStAsgStrkStep.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Recomputes only when a MouseDown armed the flag, using StGetShowData or StShowScore
    ''' depending on the radio button. It then disarms the flag and moves focus to pnlStAvrg.
    ''' </summary>
    Private Sub cmbAvgDetail_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAvgDetail.SelectedIndexChanged
        If StAllowComboChangeEvent Then
            If rbtnStScore.Checked Then
                StGetShowData()
            ElseIf rbtnStAvrg.Checked Then
                StShowScore()
            End If
        End If
        StAllowComboChangeEvent = False
        pnlStAvrg.Select()
    End Sub

    ''' <summary>
    ''' Shared by the name, club and round-average combos. Each mouse-driven change refreshes the
    ''' score view and calls StSetJGAHDCP.
    ''' </summary>
    Private Sub cmbStName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStName.SelectedIndexChanged, cmbStClubName.SelectedIndexChanged, cmbStRoundAvrg.SelectedIndexChanged
        If StAllowComboChangeEvent Then
            StShowScore()
            StSetJGAHDCP()
        End If
        StAllowComboChangeEvent = False
        pnlStAvrg.Select()
    End Sub
    ''' <summary>
    ''' Arming the flag on MouseDown means only a selection made with the mouse leads to a
    ''' recompute. Changes made in code or from the keyboard without a click are ignored.
    ''' </summary>
    Private Sub cmbSt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmbStName.MouseDown, cmbAvgDetail.MouseDown, cmbStClubName.MouseDown, cmbStRoundAvrg.MouseDown

        StAllowComboChangeEvent = True

    End Sub
    Private Sub cmbStAsgStrkStep_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmbStAsgStrkStep.MouseDown

        StAllowAsgComboChangeEvent = True

    End Sub
    ''' <summary>
    ''' Uses its own flag, so a click on one of the other combos does not arm this one. Unlike the
    ''' other handlers, it does not move focus afterwards.
    ''' </summary>
    Private Sub cmbStAsgStrkStep_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStAsgStrkStep.SelectedIndexChanged
        If StAllowAsgComboChangeEvent Then
            StShowScore()
        End If
        StAllowAsgComboChangeEvent = False
    End Sub
    ''' <summary>
    ''' Runs when the statistics tab is being left. It disarms both combo flags, writes the year
    ''' value and the reverse-order choice ("Y" or empty) into T_Init, and saves T_Init through
    ''' daInitA.
    ''' </summary>
    Private Sub tpgStatics_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpgStatics.Validating
        StAllowComboChangeEvent = False
        StAllowAsgComboChangeEvent = False
        With DsRalvaNia1.T_Init.Rows(0)
            .Item("IniOpt17") = CStr(nudStFromYear.Value)
            If chkReverseDateOrder.Checked = True Then
                .Item("IniOpt15") = "Y"
            Else
                .Item("IniOpt15") = ""
            End If
        End With
        daInitA.Update(DsRalvaNia1, "T_Init")

        ' Removes the PlayInfoID = 0 row only when exactly one such row exists, then pushes
        ' T_Playname changes through daPlayNameA. This is skipped while ScorePageFromStatics is
        ' set.
        If ScorePageFromStatics = False Then
            Dim FindRow() As DataRow = DsRalvaNia1.T_PlayName.Select("PlayInfoID = 0")
            If FindRow.Length = 1 Then
                FindRow(0).BeginEdit()
                FindRow(0).Delete()
                FindRow(0).EndEdit()
            End If
            daPlayNameA.Update(DsRalvaNia1, "T_Playname")
        End If

    End Sub
    ''' <summary>
    ''' Clears the remembered row with a value the border routines' range check rejects, so no row
    ''' gets selected. It then recomputes StSetJGAHDCP and the score view for the new year value.
    ''' </summary>
    Private Sub nudStFromYear_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles nudStFromYear.MouseUp
        StGraphCurrentJx = -1000
        StSetJGAHDCP()
        StShowScore()
    End Sub
    ''' <summary>
    ''' Sets the year spinner to 3, checks rbtnStKikan and enables its panel.
    ''' </summary>
    Private Sub StSetYearDate()
        nudStFromYear.Value = 3
        rbtnStKikan.Checked = True
        pnlStKikan.Enabled = True
    End Sub

End Class
