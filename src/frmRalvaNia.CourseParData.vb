' Fills the score-card part of frmRalvaNia from the typed dataset DsRalvaNia1: a player's saved
' strokes, putts and per-hole detail flags, and the par, yardage, course rating and slope rating
' of the course played. ScGetCourseData does the core work. It resolves the club, green, tee and
' the two nine-hole courses, either from the on-screen combos (PlayNameID below zero) or from the
' PlayName and PlayInfo rows, and returns 21-slot arrays whose slots 18 to 20 hold totals or
' ratings. ScSetCourseData displays those arrays, and the tee combo handler calls it again unless
' EnCmbEventFlag is off; ScReadPlayScore turns that flag off while it sets the tee itself. A
' separate Shift-click tool renames clubs in PlayInfo from old-to-new pairs, which it also writes
' to a text file. Option Compare Text makes the string comparisons here, such as club names,
' ignore case.
Option Compare Text
Imports RalvaNia.Module1
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each holds twenty-one boxes indexed like the arrays from ScGetCourseData: holes at 0 to 17,
    ''' then front total, back total and grand total at 18, 19 and 20.
    ''' </summary>
    Private txtClubPar As TextBoxArrayOnPanel
    Private txtClubYard As TextBoxArrayOnPanel

#Region " ＊  変数、定数の宣言等  ＊ "
#End Region

    ''' <summary>
    ''' Reloads course data from the combos only while EnCmbEventFlag is set. ScReadPlayScore clears
    ''' the flag while it sets the tee, so loading a player does not trigger this reload.
    ''' </summary>
    Private Sub cmbSc_PlayTee_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSc_PlayTee.SelectedIndexChanged
        If EnCmbEventFlag Then
            ScSetCourseData(-1)
        End If
    End Sub

    ''' <summary>
    ''' Makes a sum box read-only when HalfDataCmplt returns true for its nine holes. Slots 0 and 1
    ''' are the stroke halves, checked from index 0 and 9 of txtSc, and slots 3 and 4 are the putt
    ''' halves from txtPt. The totals at 2 and 5 lock once both of their halves hold numbers.
    ''' </summary>
    Private Sub ScSetSumReadOnly()
        If HalfDataCmplt(txtSc, 0) Then txtScSum(0).ReadOnly = True Else txtScSum(0).ReadOnly = False
        If HalfDataCmplt(txtSc, 9) Then txtScSum(1).ReadOnly = True Else txtScSum(1).ReadOnly = False
        If IsNumeric(txtScSum(0).Text) And IsNumeric(txtScSum(1).Text) Then
            txtScSum(2).ReadOnly = True
        Else
            txtScSum(2).ReadOnly = False
        End If
        If HalfDataCmplt(txtPt, 0) Then txtScSum(3).ReadOnly = True Else txtScSum(3).ReadOnly = False
        If HalfDataCmplt(txtPt, 9) Then txtScSum(4).ReadOnly = True Else txtScSum(4).ReadOnly = False
        If IsNumeric(txtScSum(3).Text) And IsNumeric(txtScSum(4).Text) Then
            txtScSum(5).ReadOnly = True
        Else
            txtScSum(5).ReadOnly = False
        End If
    End Sub

    Private Sub ScCopyCourseNameToPlayControl()
    End Sub

    ''' <summary>
    ''' Loads the saved round of the player chosen in cmbScPlayerName for the current PlayInfo into
    ''' the card, then refreshes detail totals, sum locks and colours. If no PlayName row matches,
    ''' nothing happens beyond the clear.
    ''' </summary>
    Private Sub ScReadPlayScore()
        Dim G1G2 As String
        Dim i As Integer
        Dim DRs As DataRow()

        'スコアクリア ※重要 G1は空欄だったものが読込みでG2も空欄とは限らない → DB作成時に登録カードでG2未入力でもNULLではなく"0"で登録するようになっているため
        ScClearScore()

        'まだPlayNameテーブルに行がある前提
        DRs = DsRalvaNia1.T_PlayName.Select("(PlayInfoID = '" & PlayInfoCurrentID & "') And (Name = '" & cmbScPlayerName.Text.Replace("'", "''") & "') ", "")

        If DRs.Length > 0 Then
            Dim ID_PN As Integer = CInt(DRs(0)("ID"))
            Dim DR As DataRow

            ' The event flag is off so that setting the tee here does not call ScSetCourseData(-1)
            ' through the combo handler; it is restored right after.
            EnCmbEventFlag = False
            If Not IsDBNull(DRs(0)("TeeN")) Then
                cmbSc_PlayTee.SelectedIndex = DRs(0)("TeeN")
            End If
            EnCmbEventFlag = True

            If Not IsDBNull(DRs(0)("Memo")) Then
                txtScMemo.Text = DRs(0)("Memo")
            End If

            'Scoreの読込み
            DR = DsRalvaNia1.T_PlaySc.Rows.Find(ID_PN)
            If DR IsNot Nothing Then
                ' Columns H1 to H18 go to the hole boxes and H19 to H21 go to the stroke sums
                ' txtScSum 0 to 2; a null column empties its box.
                For i = 0 To 20
                    G1G2 = "H" & CStr(i + 1)
                    If i <= 17 Then
                        If Not IsDBNull(DR(G1G2)) Then txtSc(i).Text = DR(G1G2) Else txtSc(i).Text = ""
                    Else
                        If Not IsDBNull(DR(G1G2)) Then txtScSum(i - 18).Text = DR(G1G2) Else txtScSum(i - 18).Text = ""
                    End If
                Next
            End If
            DR = DsRalvaNia1.T_PlayPat.Rows.Find(ID_PN)
            If DR IsNot Nothing Then
                ' Same layout for putts, but H19 to H21 land in txtScSum 3 to 5 (i = 18 gives 18 -
                ' 15 = 3).
                For i = 0 To 20
                    G1G2 = "H" & CStr(i + 1)
                    If i <= 17 Then
                        If Not IsDBNull(DR(G1G2)) Then txtPt(i).Text = DR(G1G2) Else txtPt(i).Text = ""
                    Else
                        If Not IsDBNull(DR(G1G2)) Then txtScSum(i - 15).Text = DR(G1G2) Else txtScSum(i - 15).Text = ""
                    End If
                Next
            End If

            If DsRalvaNia1.T_Init.Rows(0).Item("PlayDetail") Then
                Dim j As Integer
                Dim DR_PN, DR_PD As DataRow
                DR_PN = DsRalvaNia1.T_PlayName.Rows.Find(ID_PN)
                ' The PlayName row was already found by its filter above, so a failed Find by ID
                ' stops loading before any detail flags are set.
                If DR_PN Is Nothing Then
                    MsgBox("スコアデータが異常です。")
                    Exit Sub
                End If
                DR_PD = DsRalvaNia1.T_PlayDetail.Rows.Find(ID_PN)
                If DR_PD IsNot Nothing Then
                    ' Each H column is a bit set with one bit per detail row, and bit j checks
                    ' chkDt(j). For example, 5 (binary 101) checks rows 0 and 2 and clears the
                    ' rest. H19 fills index 18, the column after the 18 holes, and a null column
                    ' leaves that hole's boxes untouched.
                    For i = 0 To 18
                        G1G2 = "H" & CStr(i + 1)
                        If Not IsDBNull(DR_PD(G1G2)) Then
                            For j = 0 To ScDetailSuu - 1
                                If CByte(DR_PD(G1G2)) And CByte(2 ^ j) Then
                                    chkDt(j)(i).Checked = True
                                Else
                                    chkDt(j)(i).Checked = False
                                End If
                            Next
                        End If
                    Next
                    ' With more than three detail rows, a hole's row-3 box shows only when the
                    ' index-18 box of row 3 and that hole's row-2 box are both checked.
                    If ScDetailSuu > 3 Then
                        For i = 0 To 17
                            If chkDt(3)(18).Checked And chkDt(2)(i).Checked Then chkDt(3)(i).Visible = True Else chkDt(3)(i).Visible = False
                        Next
                    End If
                End If
                ScDtGetTotal()
            End If

            '一応直接セットするSUM欄のReadOnly化
            ScSetSumReadOnly()

            ScPutColorToScore()


        End If
    End Sub

    ''' <summary>既定の位置にコースを仮登録する場合と、実際にスコアを読込んだコースを指定する場合があり、
    ''' 同じ番号だとPlayName()は同じ単一の行元を参照するため、分けると共にPlayNameIDで参照したほうが良い
    ''' </summary>
    ''' <param name="PlayNameID">対象を特定するクラブIDが"-1"の場合、画面上のコンボボックスで名前選択。 IDのTable PlayNameを参照（コンボだけにデータ入ってる状態）</param>
    ''' <remarks></remarks>
    Private Sub ScSetCourseData(ByVal PlayNameID As Integer)
        ' ScGetCourseData fills these 0-to-20 arrays and its Boolean result is not checked here.
        ' After a failed lookup every slot is NG, so the par and yard boxes all come out empty.
        Dim Par(20), Hdcp(20), Yard(20) As Integer
        Dim i As Integer

        ScGetCourseData(PlayNameID, Par, Hdcp, Yard, False)

        'Par()
        For i = 0 To 20
            If Par(i) = NG Then
                txtClubPar(i).Text = ""
            Else
                txtClubPar(i).Text = Par(i)
            End If
            If Yard(i) = NG Then
                txtClubYard(i).Text = ""
            Else
                txtClubYard(i).Text = Yard(i)
            End If
        Next i
        ' Hdcp(18) is divided by 100 and shown with one decimal, so a stored 7150 shows as 71.5.
        ' Zero or less leaves the box empty.
        If Not IsDBNull(Hdcp(18)) AndAlso IsNumeric(Hdcp(18)) Then
            If CInt(Hdcp(18)) > 0 Then
                txtScPlayCourseRate.Text = (CInt(Hdcp(18)) / 100).ToString("#.0")
            Else
                txtScPlayCourseRate.Text = ""
            End If
        Else
            txtScPlayCourseRate.Text = ""
        End If
        ' Hdcp(20) holds the slope rating and is shown unscaled when it is above zero.
        If Not IsDBNull(Hdcp(20)) AndAlso IsNumeric(Hdcp(20)) Then
            If CInt(Hdcp(20)) > 0 Then
                txtPlaySlopeRate.Text = Hdcp(20).ToString
            Else
                txtPlaySlopeRate.Text = ""
            End If
        Else
            txtPlaySlopeRate.Text = ""
        End If
        ' A rating not yet in the course data is typed here and saved to it (lblJGARateMemo_Click).
        Dim RateInput As Boolean = txtScPlayCourseRate.Text = "" Or txtPlaySlopeRate.Text = ""
        txtScPlayCourseRate.ReadOnly = Not RateInput : txtPlaySlopeRate.ReadOnly = Not RateInput
        lblJGARateMemo.Visible = RateInput : btnScJGA_HP.Visible = RateInput : btnScSaveJGARate.Visible = RateInput

        ' With detail input on, the row-0 detail box is hidden and unchecked on every par-3 hole
        ' and shown on the other holes.
        If DsRalvaNia1.T_Init.Rows(0).Item("PlayDetail") Then
            For i = 0 To 17
                If IsNumeric(Par(i)) AndAlso Par(i) = 3 Then
                    chkDt(0)(i).Visible = False : chkDt(0)(i).Checked = False
                Else
                    chkDt(0)(i).Visible = True
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the lookup completes. A missing row or course choice jumps to Err, which
    ''' sets every slot to NG and returns False; an exception shows a message and also returns
    ''' False. Slots 0 to 17 are holes in play order, 18 and 19 are the nine-hole totals of par and
    ''' yards, and 20 is their sum. In HdcpArray, slot 18 is instead the course rating and slot 20
    ''' the slope rating.
    ''' </summary>
    Private Function ScGetCourseData(ByVal PlayNameID As Integer, _
                    ByRef ParArray() As Integer, _
                    ByRef HdcpArray() As Integer, _
                    ByRef YardArray() As Integer, _
                    ByVal RegTee As Boolean) As Boolean
        Dim CID As Integer
        Dim PIID As Integer
        Dim ID2G As Integer
        Dim ID22H As Integer
        Dim FStr As String
        Dim TeeN As Integer
        Dim G1G2 As Integer
        Dim FrontOfs As Integer
        Dim BackOfs As Integer
        Dim UniqueFlag As Boolean
        Dim i, j, k As Integer
        Dim DR_PI, DR_PN, DR_CI, DR_CP, DR_CH, DR_CR As DataRow
        Dim DR_D As DataRow = Nothing
        Dim ProcessEnd As Boolean
        Dim DT_D As DataTable
        ' Sets the order in which tees are tried for yardage. It stays all zero when TeeN is
        ' outside 0 to 3, so only tee 0 tables are then tried.
        Dim TeeN4(3) As Integer

        UniqueFlag = True
        Dim YardReg As Boolean = False
        Dim ParReg As Boolean = False
        Try
            ' The zeroing matters: the nine-hole totals below add into slots 18 and 19 from this
            ' start, and HdcpArray(19) keeps this 0 on the normal path.
            For i = 0 To 20
                ParArray(i) = 0
                YardArray(i) = 0
                HdcpArray(i) = 0
            Next i
            DR_PN = Nothing : DR_PI = Nothing

            '直接指定があればその指定の方向
            '直接指定がなければコンボ ←いずれもClub番号を取得
            If PlayNameID < 0 Then
                ' A negative ID takes the club from ScCurrentClubID and the later choices from the
                ' combos. Otherwise every choice is read from the PlayName row and its PlayInfo
                ' row, and a missing row ends in Err.
                CID = ScCurrentClubID
            Else
                DR_PN = DsRalvaNia1.T_PlayName.Rows.Find(PlayNameID)
                If DR_PN Is Nothing Then GoTo Err
                PIID = DR_PN("PlayInfoID")
                DR_PI = DsRalvaNia1.T_PlayInfo.Rows.Find(PIID)
                If DR_PI Is Nothing Then GoTo Err
                CID = DR_PI("ClubID")
            End If

            'DataRow,ID22H
            DR_CI = DsRalvaNia1.T_CourseInfo.Rows.Find(CID)
            If DR_CI Is Nothing Then GoTo Err
            DR_CP = DsRalvaNia1.T_ClubPar.Rows.Find(CID)
            DR_CH = DsRalvaNia1.T_ClubHDCP.Rows.Find(CID)

            ' Clubs with two greens take the green number from the combo (index + 1) or from
            ' PlayInfo.GreenN, where null gives -1; other clubs always use green 1. A green other
            ' than 1 or 2, such as 0 from an empty combo, finds no yard table.
            If DR_CI.Item("2Green") Then
                If PlayNameID < 0 Then
                    ID22H = cmbScGreen.SelectedIndex + 1
                ElseIf IsDBNull(DR_PI("GreenN")) Then
                    ID22H = -1
                Else
                    ID22H = DR_PI("GreenN")
                End If
            Else
                ID22H = 1
            End If

            'TeeN
            If PlayNameID < 0 Then
                TeeN = cmbSc_PlayTee.SelectedIndex
            Else
                If IsDBNull(DR_PN("TeeN")) Then
                    TeeN = -1
                Else
                    TeeN = DR_PN("TeeN")
                End If
            End If

            ' RegTee forces tee 1, whatever the combo or row says.
            If RegTee Then TeeN = 1

            ' Tries up to four tees in TeeN4 order, each on the chosen green first and the other
            ' green second. It stops at the first table whose row for this club has numbers in all
            ' of H1 to H18. Example: tee 2 on green 1 tries G1T2, G2T2, G1T1, G2T1 and so on.
            For j = 0 To 3
                'Hdcp, YardのGreenによるマルチカラムと内側に登録されたHdcpによるメッセージ出し分け用
                Select Case TeeN
                    Case 0 : TeeN4 = {0, 1, 2, 3}
                    Case 1 : TeeN4 = {1, 2, 0, 3}
                    Case 2 : TeeN4 = {2, 1, 3, 0}
                    Case 3 : TeeN4 = {3, 2, 1, 0}
                End Select

                Select Case ID22H
                    Case 1
                        Select Case TeeN4(j)
                            Case 0 : DT_D = DsRalvaNia1.T_YardG1T0
                            Case 1 : DT_D = DsRalvaNia1.T_YardG1T1
                            Case 2 : DT_D = DsRalvaNia1.T_YardG1T2
                            Case 3 : DT_D = DsRalvaNia1.T_YardG1T3
                            Case Else : DT_D = Nothing
                        End Select
                    Case 2
                        Select Case TeeN4(j)
                            Case 0 : DT_D = DsRalvaNia1.T_YardG2T0
                            Case 1 : DT_D = DsRalvaNia1.T_YardG2T1
                            Case 2 : DT_D = DsRalvaNia1.T_YardG2T2
                            Case 3 : DT_D = DsRalvaNia1.T_YardG2T3
                            Case Else : DT_D = Nothing
                        End Select
                    Case Else : DT_D = Nothing
                End Select


                If DT_D Is Nothing Then
                    DR_D = Nothing : YardReg = False
                Else
                    DR_D = DT_D.Rows.Find(CID)
                    If DR_D IsNot Nothing Then
                        YardReg = True
                        For k = 1 To 18
                            FStr = "H" & k
                            If Not IsNumeric(DR_D(FStr)) Then YardReg = False : Exit For
                        Next
                    End If
                    ' Any miss on a preferred table clears UniqueFlag for good, so a later hit is
                    ' labelled as a substitute.
                    If Not YardReg Then
                        UniqueFlag = False
                        '上記で見つからないか未登録だった場合 別のGreenを見る
                        Select Case ID22H
                            Case 2
                                Select Case TeeN4(j)
                                    Case 0 : DT_D = DsRalvaNia1.T_YardG1T0
                                    Case 1 : DT_D = DsRalvaNia1.T_YardG1T1
                                    Case 2 : DT_D = DsRalvaNia1.T_YardG1T2
                                    Case 3 : DT_D = DsRalvaNia1.T_YardG1T3
                                    Case Else : DT_D = Nothing
                                End Select
                            Case 1
                                Select Case TeeN4(j)
                                    Case 0 : DT_D = DsRalvaNia1.T_YardG2T0
                                    Case 1 : DT_D = DsRalvaNia1.T_YardG2T1
                                    Case 2 : DT_D = DsRalvaNia1.T_YardG2T2
                                    Case 3 : DT_D = DsRalvaNia1.T_YardG2T3
                                    Case Else : DT_D = Nothing
                                End Select
                            Case Else : DT_D = Nothing
                        End Select
                        If DT_D Is Nothing Then
                            DR_D = Nothing : YardReg = False
                        Else
                            DR_D = DT_D.Rows.Find(CID)
                            If DR_D IsNot Nothing Then
                                YardReg = True
                                For k = 1 To 18
                                    FStr = "H" & k
                                    If Not IsNumeric(DR_D(FStr)) Then YardReg = False : Exit For
                                Next
                            End If
                        End If
                    End If
                End If

                '上記のGreen & Teeで登録された場合、NGチェックへ。なければもう１つのGreenの指定順チェックを行う
                If YardReg Then
                    ' The label reads plain YARDS only when the first tee on the chosen green
                    ' matched; otherwise the asterisk marks yardage taken from another tee or
                    ' green. If no table qualifies, the label is left as it was and the yards come
                    ' out NG.
                    If j = 0 And UniqueFlag Then
                        lblScCourseYards.Text = "YARDS"
                    Else
                        lblScCourseYards.Text = "YARDS ＊"
                    End If
                    Exit For
                End If
            Next

            ' For 27-hole clubs the front and back nine are course numbers, each mapped to a block
            ' of nine columns: course 3 gives offset 18, so its holes are H19 to H27. A missing
            ' choice jumps to Err. Other clubs fix the numbers at 1 and 2, which are used only in
            ' the rating column names.
            If DR_CI.Item("27Hall") Then
                If PlayNameID < 0 Then
                    If cmbScFrontCourse.SelectedIndex < 0 Or cmbScBackCourse.SelectedIndex < 0 Then GoTo Err
                    ID2G = cmbScFrontCourse.SelectedIndex + 1
                    G1G2 = cmbScBackCourse.SelectedIndex + 1
                Else
                    If IsDBNull(DR_PI("FrontCourseN")) Or IsDBNull(DR_PI("BackCourseN")) Then GoTo Err
                    ID2G = DR_PI("FrontCourseN")
                    G1G2 = DR_PI("BackCourseN")
                End If
                FrontOfs = (ID2G - 1) * 9 '0,9,18
                BackOfs = (G1G2 - 1) * 9 '0,9,18
            Else
                'どちらでも良い
                ID2G = 1 : G1G2 = 2
            End If

            '該当コースの第1,2パート名称反映
            For j = 0 To 17
                ' Hole j of the round maps to a club column: with front course 3 and back course
                ' 1, j = 0 reads H19 and j = 9 reads H1. Other clubs read H1 to H18 directly.
                If DR_CI.Item("27Hall") Then
                    If j < 9 Then FStr = "H" & CStr(j + 1 + FrontOfs) Else FStr = "H" & CStr(j + 1 + BackOfs - 9)
                Else
                    FStr = "H" & CStr(j + 1)
                End If
                ' A missing row or a null cell gives NG for that hole, and the totals below carry
                ' it forward.
                If DR_CP IsNot Nothing AndAlso Not IsDBNull(DR_CP.Item(FStr)) Then ParArray(j) = CInt(DR_CP.Item(FStr)) Else ParArray(j) = NG
                If DR_CH IsNot Nothing AndAlso Not IsDBNull(DR_CH.Item(FStr)) Then HdcpArray(j) = CInt(DR_CH.Item(FStr)) Else HdcpArray(j) = NG
                ' Yardage uses only the row accepted by the loop above. A false YardReg gives NG
                ' even if DR_D still points at an incomplete row.
                If YardReg And Not DR_D Is Nothing AndAlso Not IsDBNull(DR_D.Item(FStr)) Then YardArray(j) = CInt(DR_D.Item(FStr)) Else YardArray(j) = NG
            Next

            'Parの合計
            For j = 0 To 8
                ' A single NG hole makes that nine's total NG and stops the adding. Slot 20 is the
                ' sum only when both nines are above zero.
                If ParArray(j) = NG Then ParArray(18) = NG : Exit For
                ParArray(18) += ParArray(j)
            Next
            For j = 9 To 17
                If ParArray(j) = NG Then ParArray(19) = NG : Exit For
                ParArray(19) += ParArray(j)
            Next


            If ParArray(18) > 0 And ParArray(19) > 0 Then ParArray(20) = ParArray(18) + ParArray(19) Else ParArray(20) = NG
            'Yardの合計
            For j = 0 To 8
                If YardArray(j) = NG Then YardArray(18) = NG : Exit For
                YardArray(18) += YardArray(j)
            Next
            For j = 9 To 17
                If YardArray(j) = NG Then YardArray(19) = NG : Exit For
                YardArray(19) += YardArray(j)
            Next
            If YardArray(18) > 0 And YardArray(19) > 0 Then YardArray(20) = YardArray(18) + YardArray(19) Else YardArray(20) = NG

            ' Without a known tee or green, the rating slots are NG. Otherwise the column name is
            ' built from the green, the two course numbers in ascending order and the tee. For
            ' example, green 2, courses 3 and 1 and tee 0 give G2C13T0, and the slope column
            ' S2C13T0. A green other than 1 or 2 falls back to the green-1 columns.
            If TeeN < 0 Or ID22H < 0 Then
                HdcpArray(18) = NG
                HdcpArray(19) = NG
                HdcpArray(20) = NG
            Else
                'CourceRate
                DR_CR = DsRalvaNia1.T_CourseRate.Rows.Find(CID)
                Select Case ID22H
                    Case 1 : FStr = "G1C"
                    Case 2 : FStr = "G2C"
                    Case Else : FStr = "G1C"
                End Select
                FStr = FStr & Math.Min(ID2G, G1G2) & Math.Max(ID2G, G1G2) & "T"
                FStr = FStr & TeeN

                ' Playing the same course as both nines gives no rating, and a null or non-numeric
                ' cell also gives NG.
                If ID2G <> G1G2 AndAlso Not (DR_CR Is Nothing) AndAlso Not IsDBNull(DR_CR(FStr)) AndAlso IsNumeric(DR_CR(FStr)) Then
                    HdcpArray(18) = CInt(DR_CR(FStr))
                Else
                    HdcpArray(18) = NG
                End If
                'SlopeRate
                DR_CR = DsRalvaNia1.T_CourseRate.Rows.Find(CID)
                Select Case ID22H
                    Case 1 : FStr = "S1C"
                    Case 2 : FStr = "S2C"
                    Case Else : FStr = "S1C"
                End Select
                FStr = FStr & Math.Min(ID2G, G1G2) & Math.Max(ID2G, G1G2) & "T"
                FStr = FStr & TeeN
                If ID2G <> G1G2 AndAlso Not (DR_CR Is Nothing) AndAlso Not IsDBNull(DR_CR(FStr)) AndAlso IsNumeric(DR_CR(FStr)) Then
                    HdcpArray(20) = CInt(DR_CR(FStr))
                Else
                    HdcpArray(20) = NG
                End If
            End If

            ProcessEnd = True
            Return ProcessEnd
' Reached only through GoTo Err, since the normal path has already returned above.
Err:
            For j = 0 To 20
                ParArray(j) = NG : YardArray(j) = NG : HdcpArray(j) = NG
            Next j
            ProcessEnd = False
        Catch ex As Exception
            ' Shows an empty message with the error text as its title.
            MsgBox("", , Err.Description)
            ProcessEnd = False
        End Try
        Return ProcessEnd
    End Function

    ''' <summary>
    ''' Rebuilds the old/new name list and its text file on every click. Only with Shift alone held
    ''' does it also rewrite PlayInfo.ClubName.
    ''' </summary>
    Private Sub btnScOldClubNameToNewName_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnScOldClubNameToNewName.MouseUp
        Dim i As Integer
        Dim j As Integer
        Dim U As Integer
        Dim OldN As String
        Dim NewN As String

        MakeOldClubNameVsNewNameArr()

        If Control.ModifierKeys = Keys.Shift Then
            ' Each trimmed club name is compared against every pair from index 1, and a match is
            ' replaced by the new name; if several pairs share an old name, the last one wins. The
            ' changes are then written back through daPlayinfoA.
            U = DsRalvaNia1.T_PlayInfo.Rows.Count - 1
            For j = 0 To U
                NewN = Trim(DsRalvaNia1.T_PlayInfo.Rows(j).Item("ClubName"))
                For i = 1 To UBound(OldAndNewClubNameArr)
                    OldN = OldAndNewClubNameArr(i).OldClubName
                    If NewN = OldN Then
                        DsRalvaNia1.T_PlayInfo.Rows(j).Item("ClubName") = OldAndNewClubNameArr(i).NewClubName
                    End If
                Next
            Next
            daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")
        End If
    End Sub


    Private Sub MakeOldClubNameVsNewNameArr()
        Dim i As Integer
        Dim j As Integer
        Dim k As String
        Dim n As Integer
        Dim DRs() As DataRow
        Dim MsgS As String

        Try
            ' Fills OldAndNewClubNameArr from index 1, leaving slot 0 unused. It adds one entry
            ' for each non-deleted CourseInfo row, in Furigana order, whose CourseOpt2 holds text:
            ' CourseOpt2 as the old name, ClubName as the new name, and the first three characters
            ' of Address.
            ReDim OldAndNewClubNameArr(0)
            n = 0
            DRs = DsRalvaNia1.T_CourseInfo.Select(" (Deleted = False)", "Furigana")
            For i = 0 To DRs.Length - 1
                If Not IsDBNull(DRs(i).Item("CourseOpt2")) AndAlso DRs(i).Item("CourseOpt2") <> "" Then
                    n = n + 1
                    ReDim Preserve OldAndNewClubNameArr(n)
                    OldAndNewClubNameArr(n).OldClubName = DRs(i).Item("CourseOpt2")
                    OldAndNewClubNameArr(n).NewClubName = DRs(i).Item("ClubName")
                    ' Address must be non-null. Otherwise the exception goes to the Catch before
                    ' the file is opened. A shorter address gives a shorter prefix.
                    OldAndNewClubNameArr(n).KenMame = Strings.Left(CStr(DRs(i).Item("Address")), 3)
                End If
            Next

            MsgS = ""

            ' The file lists the pairs grouped in KenList order, each line as old, new, prefix. A
            ' pair whose prefix matches the first three characters of no KenList entry is left out
            ' of the file, though it stays in the array.
            For i = 0 To KenList.Length - 1
                k = KenList(i).Substring(0, 3)
                For j = 1 To n
                    If OldAndNewClubNameArr(j).KenMame = k Then
                        MsgS = MsgS & OldAndNewClubNameArr(j).OldClubName & ", " & OldAndNewClubNameArr(j).NewClubName & ", " & OldAndNewClubNameArr(j).KenMame & vbNewLine
                    End If
                Next
            Next
            'ファイルへ書き込む
            Dim FileN As String
            FileN = RalvaNiaStartUpPath & "\OldVsNewClubRef.txt"
            ' File number 1 opened in Output mode replaces any earlier file, and Finally closes it
            ' whatever happened.
            FileOpen(1, FileN, OpenMode.Output)
            PrintLine(1, MsgS)


        Catch ex As System.Exception
            MsgBox("MakeOldClubNameVsNewNameArr() エラー", , Err.Description)

        Finally
            FileClose(1)



        End Try
    End Sub

End Class
