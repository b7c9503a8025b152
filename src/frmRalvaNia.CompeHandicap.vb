Option Compare Text

Imports System.Math
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.ComponentModel
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by callers outside this file. When True, one run of ScSetCompeHdcp writes each computed
    ''' handicap into the player's PlyScOpt1 score field, asking first if a stored value would
    ''' change. The Finally block of that method clears it, so it applies to a single run only.
    ''' </summary>
    Private CompeResultUpdateFlag As Boolean

    ''' <summary>
    ''' Rebuilds T_PeriaScore and ranks it. The first row is a course/compe par row, then one row
    ''' per participating player, holding scores, tie-break totals, handicap and net. The handicap
    ''' comes from the member's JGA or group value, or from a Peria formula over hidden holes,
    ''' depending on PeriaParam.HdcpMode. DialogFlag first opens frmPeriaHC so the user can edit the
    ''' competition settings. Every abort path leaves through Exit Try, so the cursor and
    ''' CompeResultUpdateFlag are always reset in Finally.
    ''' </summary>
    Private Sub ScSetCompeHdcp(ByVal DialogFlag As Boolean)
        Dim RowPlay, RowHc, RowSc As DataRow
        Dim frm As New frmPeriaHC
        Dim CompePlayerID As Integer
        Dim ScrPar(20) As Integer
        Dim Par(20) As Integer
        Dim i, j, NewHdcp, iOldHdcp, Total9HC, Total6HC, Total3HC, Priority As Integer
        Dim fHcPoint As Single
        Dim StrCompName As String
        Dim StrMeiboNo As String
        Dim tagStr As String
        Dim MeiboID As Integer
        Dim CourseKey As Integer
        Dim BirStr As String
        Dim CompeFreeMateFlag As Boolean
        Dim fOlnHdcp As Single
        Dim PeriaScrClmNames(), strSelectedPeriaRankName, strTargetPeria As String
        Dim iRank As Integer
        Dim bPriOrderFound As Boolean
        Dim PeriaScrNG As Boolean
        Dim iPeriaPar As Integer
        Dim iDatePoint As Integer
        Dim TeePrice(20) As Integer
        Dim CompeParamChanged As Boolean
        Dim CompeResultHCChanged As Boolean
        Dim MdPlScOpt1 As Single

        CompeParamChanged = False
        CompeResultHCChanged = False

        Try
            Cursor = Cursors.WaitCursor
            DsRalvaNia1.Tables("T_PeriaScore").Clear()
            ' In update mode, an unset competition type (mode 10) stops the run before anything
            ' else is read.
            If (CompeResultUpdateFlag AndAlso (PeriaParam.HdcpMode = 10)) Then
                MsgBox("競技方式が設定されていません。")
                Exit Try
            End If
            If (DsRalvaNia1.T_PlayName.Rows.Count < 1) Then
                Exit Try
            End If

            ' PeriaScrNG is True while score data is usable. It is reset for every player, and set
            ' False when that player's name or score row is missing.
            PeriaScrNG = True
            ' In UserDataMode 3 the player group is reloaded, and the play info is saved before
            ' the par boxes are read.
            If (UserDataMode = 3) Then
                MbReadPlayerGrp(True)
            End If
            ScPlayInfoUpdate(False)
            If (txtScClubName.Text.Trim = "") Then
                MsgBox("ゴルフ場名を入力して下さい。")
                Exit Try
            End If

            ' All 18 par boxes must be numeric. Any blank or text box aborts the run. Outside mode
            ' 3 it also unticks the compe checkbox and applies that change.
            For i = 0 To 17
                If (IsNumeric(txtClubPar.Item(i).Text)) Then
                    PeriaParam.CourseInfo(i) = txtClubPar.Item(i).Text
                Else
                    MsgBox("コースのPARデータが欠落しています。")
                    If (UserDataMode <> 3) Then
                        chkScSetCompe.Checked = False
                        ScSetCompeCkeckChange()
                    End If
                    Exit Try
                End If
            Next

            ' Slot 18 of CourseInfo is taken from par box 20, and slots 19 and 20 hold the front
            ' and back course names.
            PeriaParam.CourseInfo(18) = txtClubPar.Item(20).Text
            PeriaParam.CourseInfo(19) = cmbScFrontCourse.Text
            PeriaParam.CourseInfo(20) = cmbScBackCourse.Text

            ' A Cancel leaves the run with the parameters untouched. ScCompeParamUpdate only runs
            ' after the dialog is accepted.
            If (DialogFlag) Then
                frm.ShowDialog()
                If (frm.DialogResult = DialogResult.Cancel) Then
                    Exit Try
                End If
                ScCompeParamUpdate()
            End If

            ' Mode 10 is the "not set" type, as the label at the mode switch below shows. Ranking
            ' needs a real mode.
            If (PeriaParam.HdcpMode = 10) Then
                MsgBox("競技方式を設定して下さい。")
                Exit Try
            End If

            If (dvPlayName.Count < 1) Then
                DsRalvaNia1.Tables("T_PeriaScore").Clear()
                Exit Try
            End If

            CompeFreeMateFlag = False

            CompePlayerID = -1
            ' Option Compare Text makes this "[COMPE]" match case-insensitive. If several rows
            ' match, the last one wins. When none matches, the ID stays -1, and the run continues
            ' after the warning.
            If (UserDataMode = 3) Then
                For i = 0 To dvPlayName.Count - 1
                    If (CStr(dvPlayName.Item(i).Item("Name")) = "[COMPE]") Then
                        CompePlayerID = dvPlayName.Item(i).Item("ID")
                    End If
                Next
            Else
                ' Outside mode 3, the first row of dvPlayName is taken as the row whose course
                ' data supplies the par line.
                CompePlayerID = dvPlayName.Item(0).Item("ID")
            End If
            If (CompePlayerID < 0) Then
                MsgBox("データが異常です。")
            End If

            ' With the final argument True, this call fills ScrPar and Par from the compe/par row.
            ' Par(18) here becomes iPeriaPar, the reference value later used in the per-player
            ' Priority offset.
            ScGetCourseData(CompePlayerID, ScrPar, Par, TeePrice, True)

            If (IsNumeric(Par(18)) AndAlso (Par(18) <> NG)) Then
                iPeriaPar = Par(18)
            Else
                iPeriaPar = NG
            End If

            If (UserDataMode = 3) Then
                StrCompName = "[COMPE]"
            Else
                StrCompName = "コース PAR"
            End If
            DsRalvaNia1.Tables("T_PeriaScore").Clear()
            ' The header row carries the par of each hole in columns 12 to 29. Columns 2 to 4 get
            ' ScrPar 18 to 20, and column 7 gets a text label for the active mode.
            RowHc = DsRalvaNia1.Tables("T_PeriaScore").NewRow
            RowHc.Item(ScPeriaClmName(1)) = StrCompName
            For j = 0 To 17
                tagStr = "H" & j + 1
                RowHc.Item(ScPeriaClmName(j + 12)) = ScrPar(j)
            Next
            RowHc.Item(ScPeriaClmName(2)) = ScrPar(18)
            RowHc.Item(ScPeriaClmName(3)) = ScrPar(19)
            RowHc.Item(ScPeriaClmName(4)) = ScrPar(20)

            Select Case PeriaParam.HdcpMode
                Case = 0
                    RowHc.Item(ScPeriaClmName(7)) = "スクラッチ"

                Case = 1
                    RowHc.Item(ScPeriaClmName(7)) = "JGA_HDCP"

                Case = 2
                    RowHc.Item(ScPeriaClmName(7)) = "仲間内_HDCP"

                Case = 3
                    RowHc.Item(ScPeriaClmName(7)) = "ペリア方式"

                Case = 4
                    RowHc.Item(ScPeriaClmName(7)) = "新ペリア方式"

                Case = 5
                    RowHc.Item(ScPeriaClmName(7)) = "新新ペリア方式"

                Case = 6
                    RowHc.Item(ScPeriaClmName(7)) = "フリー方式"

                Case = 10
                    RowHc.Item(ScPeriaClmName(7)) = "競技方式未設定"
            End Select
            DsRalvaNia1.Tables("T_PeriaScore").Rows.Add(RowHc)

            ' ループ内の ScPlayInfoUpdate が並べ替えを解除するため、先に解除して行の位置を保つ
            dvPlayName.Sort = ""
            ' Each pass builds one player row. A row is added only if the player is not skipped,
            ' and the Peria-mode hole check does not jump to Exit_For.
            For i = 0 To dvPlayName.Count - 1
                PeriaScrNG = True

                CompePlayerID = dvPlayName.Item(i).Item("ID")
                strTargetPeria = dvPlayName.Item(i).Item("Name")

                RowPlay = DsRalvaNia1.T_PlayName.Rows.Find(CompePlayerID)

                ' In mode 3, the compe row itself and members marked "不参加" (absent) get no row.
                ' Both string tests are case-insensitive under Option Compare Text.
                If (UserDataMode = 3) Then
                    If (CStr(RowPlay.Item("Name")) = "[COMPE]") Then
                        Continue For
                    Else
                        If Not IsDBNull(RowPlay.Item("PlyNmOpt5")) Then
                            If (CStr(RowPlay.Item("PlyNmOpt5")) = "不参加") Then
                                Continue For
                            End If
                        End If
                    End If
                End If

                ' Loads this player's ScPlayExData, which the Out/In/TOTAL and Peria HDCP reads
                ' below depend on.
                ScGetPlayDataOfEachPlayer(CompePlayerID)

                RowHc = DsRalvaNia1.Tables("T_PeriaScore").NewRow
                ' Underscores become spaces. The spaced name is then used for the member lookup
                ' and, with spaces removed, for the priority-order match.
                strTargetPeria = strTargetPeria.Replace("_", " ")
                RowHc.Item(ScPeriaClmName(1)) = strTargetPeria
                ' Only the first line of a multi-line MEMO is shown. For example, "A" & vbCrLf &
                ' "B" shows "A".
                If IsDBNull(dvPlayName.Item(i).Item("MEMO")) Then
                    RowHc.Item(ScPeriaClmName(7)) = ""
                Else
                    Dim MemoName As String
                    MemoName = CType(dvPlayName.Item(i).Item("MEMO"), String)
                    Dim iCrLf As Integer = MemoName.IndexOf(vbCrLf)
                    If (iCrLf >= 0) Then
                        Dim tmp As String
                        tmp = MemoName.Substring(0, iCrLf)
                        RowHc.Item(ScPeriaClmName(7)) = tmp
                    Else
                        RowHc.Item(ScPeriaClmName(7)) = MemoName
                    End If
                End If

                ' RowPlay is reused here for the T_Meibo member row. It is fetched again from
                ' T_PlayName further down. Players with no member entry get only today's date and
                ' Male = True.
                MeiboID = MbGetIDFromMeiboName(strTargetPeria)

                If (MeiboID >= 0) Then
                    RowPlay = DsRalvaNia1.T_Meibo.Rows.Find(MeiboID)
                    ' A missing or invalid birth date falls back to Today, which keeps the
                    ' BirthDate tie-break sortable.
                    If (IsDate(RowPlay.Item("BirthDate"))) Then
                        RowHc.Item(ScPeriaClmName(8)) = CDate(RowPlay.Item("BirthDate"))
                    Else
                        RowHc.Item(ScPeriaClmName(8)) = Today
                    End If

                    ' This second call, with False, reloads the course data for this player.
                    ' Par(20) becomes CourseKey and Par(18) becomes iOldHdcp.
                    ScGetCourseData(CompePlayerID, ScrPar, Par, TeePrice, False)

                    ' The fallback 113 makes the ratio CourseKey / 113 equal 1, so the handicap is
                    ' used unscaled. With CourseKey 130 and a base of 20, the scaled value is 20 *
                    ' 130 / 113, about 23.0.
                    If (IsNumeric(Par(20)) AndAlso (Par(20) <> NG)) Then
                        CourseKey = Par(20)
                    Else
                        CourseKey = 113
                    End If

                    If (IsNumeric(Par(18)) AndAlso Par(18) <> NG) Then
                        iOldHdcp = Par(18)
                    Else
                        iOldHdcp = NG
                    End If

                    ' Priority is the gap between the compe row's Par(18) and this player's. It is
                    ' 0 when either is NG. For example, 72 - 70 = 2, which the handicap formulas
                    ' below divide by 100 before rounding.
                    If ((iOldHdcp <> NG) And (iPeriaPar <> NG)) Then
                        Priority = iPeriaPar - iOldHdcp
                    Else
                        Priority = 0
                    End If

                    ' The JGA mode requires JGAHdcp to be numeric, then reads the base value from
                    ' OLDHdcp. Only mode 3 without AdjustTeeHDCP applies the CourseKey scale and
                    ' Priority offset. Otherwise the raw value is stored.
                    If (PeriaParam.HdcpMode = 1) Then
                        If (IsNumeric(RowPlay.Item("JGAHdcp"))) Then
                            fHcPoint = RowPlay.Item("OLDHdcp")
                            If ((UserDataMode = 3) And (Not PeriaParam.AdjustTeeHDCP)) Then
                                NewHdcp = CInt(GetPointRound(fHcPoint * CourseKey / 113, 1)) - CInt(GetPointRound(Priority / 100, 1))
                                RowHc.Item(ScPeriaClmName(9)) = NewHdcp
                            Else
                                RowHc.Item(ScPeriaClmName(9)) = fHcPoint
                            End If
                        Else
                            RowHc.Item(ScPeriaClmName(9)) = DBNull.Value
                            ' A missing value only aborts in update mode. Exit Try ends the whole
                            ' run, and no further players are processed. Otherwise the column
                            ' stays null, and the player later gets no net.
                            If (CompeResultUpdateFlag) Then
                                If (UserDataMode = 3) Then
                                    MsgBox(strTargetPeria & " の「JGAHDCP」が設定されていません。「メンバ登録」頁で、「JGAHDCP」を設定するか、「不参加」に設定して下さい。")
                                Else
                                    MsgBox(strTargetPeria & " の「JGAHDCP」が算出されていません。参加する資格がありませんので、スコアを削除して下さい。")
                                End If
                                Exit Try
                            End If
                        End If
                    End If

                    ' Same pattern for the group handicap CmpHdcp. Here the unscaled path still
                    ' passes the value through GetPointRound and CInt.
                    If (PeriaParam.HdcpMode = 2) Then

                        If (IsNumeric(RowPlay.Item("CmpHdcp"))) Then
                            fHcPoint = RowPlay.Item("CmpHdcp")

                            If ((UserDataMode = 3) And (Not PeriaParam.AdjustTeeHDCP)) Then
                                NewHdcp = CInt(GetPointRound(fHcPoint * CourseKey / 113, 1)) - CInt(GetPointRound(Priority / 100, 1))
                            Else
                                NewHdcp = CInt(GetPointRound(fHcPoint, 1))
                            End If
                            RowHc.Item(ScPeriaClmName(11)) = NewHdcp
                        Else
                            RowHc.Item(ScPeriaClmName(11)) = DBNull.Value
                            If (CompeResultUpdateFlag) Then
                                If (UserDataMode = 3) Then
                                    MsgBox(strTargetPeria & " の「仲間内HDCP」が設定されていません。「メンバ登録」頁で「仲間内HDCP」を設定するか、「不参加」に設定して下さい。")
                                Else
                                    MsgBox(strTargetPeria & " の「仲間内HDCP」が設定されていません。「仲間内HDCP」を設定するか、スコアを削除して下さい。")
                                End If
                                Exit Try
                            End If
                        End If
                    End If

                    ' A null Male is treated as True.
                    If Not IsDBNull(RowPlay.Item("Male")) Then
                        RowHc.Item(ScPeriaClmName(10)) = CBool(RowPlay.Item("Male"))
                    Else
                        RowHc.Item(ScPeriaClmName(10)) = True
                    End If

                    If (Not IsDBNull(RowPlay.Item("MeiboOpt3"))) Then
                        BirStr = CType(RowPlay.Item("MeiboOpt3"), String)
                    Else
                        BirStr = ""
                    End If

                    If IsNumeric(RowPlay.Item("MeiboOpt2")) Then
                        StrMeiboNo = CStr(RowPlay.Item("MeiboOpt2"))
                    Else
                        StrMeiboNo = ""
                    End If
                    ' Joins MeiboOpt3 and a numeric MeiboOpt2 with a hyphen. For example, "X" and
                    ' 12 give "X-12", and both missing give "-".
                    RowHc.Item(ScPeriaClmName(34)) = BirStr & "-" & StrMeiboNo
                Else
                    RowHc.Item(ScPeriaClmName(8)) = Today
                    RowHc.Item(ScPeriaClmName(10)) = True
                End If    ' If (MeiboID >= 0)

                ' NG in ScPlayExData marks a missing Out, In or total. It is stored as DBNull, so
                ' the net check further down treats that player as unranked.
                If (ScPlayExData(SX("Out")) = NG) Then
                    RowHc.Item(ScPeriaClmName(2)) = DBNull.Value
                Else
                    RowHc.Item(ScPeriaClmName(2)) = ScPlayExData(SX("Out"))
                End If
                If (ScPlayExData(SX("In")) = NG) Then
                    RowHc.Item(ScPeriaClmName(3)) = DBNull.Value
                Else
                    RowHc.Item(ScPeriaClmName(3)) = ScPlayExData(SX("In"))
                End If
                If (ScPlayExData(SX("TOTAL")) = NG) Then
                    RowHc.Item(ScPeriaClmName(4)) = DBNull.Value
                Else
                    RowHc.Item(ScPeriaClmName(4)) = ScPlayExData(SX("TOTAL"))
                End If

                If IsNumeric(RowHc.Item(ScPeriaClmName(2))) And IsNumeric(RowHc.Item(ScPeriaClmName(3))) Then
                    ' Absolute Out/In difference, written only when both halves are numeric. For
                    ' example, 45 and 48 give 3.
                    RowHc.Item(ScPeriaClmName(33)) = Abs(CInt(RowHc.Item(ScPeriaClmName(2))) - CInt(RowHc.Item(ScPeriaClmName(3))))
                End If

                RowPlay = DsRalvaNia1.T_PlayName.Rows.Find(CompePlayerID)
                If (RowPlay Is Nothing) Then
                    PeriaScrNG = False
                End If
                RowSc = DsRalvaNia1.T_PlaySc.Rows.Find(CompePlayerID)
                If (RowSc Is Nothing) Then
                    PeriaScrNG = False
                End If

                ' With ShowScrParDif, each hole shows the score minus the hole's ScrPar, so a 5 on
                ' a par 4 shows 1. In Peria modes (3 and up), a blank hole jumps to Exit_For, so
                ' that player's row is never added.
                If (PeriaScrNG) Then

                    For j = 0 To 17
                        tagStr = "H" & j + 1
                        If IsNumeric(RowSc.Item(tagStr)) Then
                            If (PeriaParam.ShowScrParDif) Then
                                RowHc.Item(ScPeriaClmName(j + 12)) = CInt(RowSc.Item(tagStr)) - ScrPar(j)
                            Else
                                RowHc.Item(ScPeriaClmName(j + 12)) = CInt(RowSc.Item(tagStr))
                            End If
                        ElseIf Not ((PeriaParam.HdcpMode = 0) Or (PeriaParam.HdcpMode = 1) Or (PeriaParam.HdcpMode = 2)) Then
                            GoTo Exit_For
                        End If
                    Next j
                End If

                ' 300 is placed in the three tie-break totals when there is no score data. It is
                ' overwritten below when scores exist.
                RowHc.Item(ScPeriaClmName(30)) = 300
                RowHc.Item(ScPeriaClmName(31)) = 300
                RowHc.Item(ScPeriaClmName(32)) = 300

                Total9HC = 0
                Total6HC = 0
                Total3HC = 0

                ' Sums the last 9, 6 and 3 holes (indexes 9, 12 and 15 onward), skipping blank
                ' holes. For example, scores of 4, 5 and 3 on holes 16 to 18 give a Total3HC of
                ' 12.
                If (PeriaScrNG) Then
                    For j = 0 To 17
                        tagStr = "H" & j + 1
                        If (IsNumeric(RowSc.Item(tagStr))) Then
                            If (j >= 9) Then
                                Total9HC = Total9HC + CInt(RowSc.Item(tagStr))
                            End If
                            If (j >= 12) Then
                                Total6HC = Total6HC + CInt(RowSc.Item(tagStr))
                            End If
                            If (j >= 15) Then
                                Total3HC = Total3HC + CInt(RowSc.Item(tagStr))
                            End If
                        End If
                    Next
                    RowHc.Item(ScPeriaClmName(30)) = Total9HC
                    RowHc.Item(ScPeriaClmName(31)) = Total6HC
                    RowHc.Item(ScPeriaClmName(32)) = Total3HC
                End If

                ' Scratch mode gives an HC of 0. In mode 3 without AdjustTeeHDCP, it instead gives
                ' the negative rounded Priority / 100.
                If (PeriaParam.HdcpMode = 0) Then
                    If ((UserDataMode = 3) And (Not PeriaParam.AdjustTeeHDCP)) Then
                        NewHdcp = -CInt(GetPointRound(Priority / 100, 1))
                    Else
                        NewHdcp = 0
                    End If
                    RowHc.Item(ScPeriaClmName(5)) = NewHdcp

                ElseIf (PeriaParam.HdcpMode = 1) Then
                    If (IsNumeric(RowHc.Item(ScPeriaClmName(9)))) Then
                        RowHc.Item(ScPeriaClmName(5)) = CSng(RowHc.Item(ScPeriaClmName(9)))
                    Else
                        RowHc.Item(ScPeriaClmName(5)) = DBNull.Value
                    End If

                ElseIf (PeriaParam.HdcpMode = 2) Then
                    If (IsNumeric(RowHc.Item(ScPeriaClmName(11)))) Then
                        RowHc.Item(ScPeriaClmName(5)) = CSng(RowHc.Item(ScPeriaClmName(11)))
                    Else
                        RowHc.Item(ScPeriaClmName(5)) = DBNull.Value
                    End If
                Else
                    ' The Peria modes turn the hidden-hole sum from ScPlayExData into (scaled sum
                    ' - 72) * 0.8, capped at MaxHdcp. The scale is x3 for mode 3, x1.5 for mode 4,
                    ' x2 for mode 5 and 72 / PeriPar for mode 6. For example, 30 in mode 3, 60 in
                    ' mode 4, 45 in mode 5, or 45 with PeriPar 36 in mode 6 each give (90 - 72) *
                    ' 0.8 = 14.4.
                    If (ScPlayExData(SX(cPEX_HDCP)) = NG) Then
                        RowHc.Item(ScPeriaClmName(5)) = DBNull.Value
                    Else
                        iDatePoint = ScPlayExData(SX(cPEX_HDCP))
                        Select Case PeriaParam.HdcpMode
                            Case = 3
                                ' Mode 3 stores the result as text formatted to one decimal. The
                                ' IsNumeric checks later still accept it.
                                RowHc.Item(ScPeriaClmName(5)) = Format(CSng(Min((ScPlayExData(SX(cPEX_HDCP)) * 3 - 72) * 0.8, PeriaParam.MaxHdcp)), "0.0")

                            Case = 4
                                RowHc.Item(ScPeriaClmName(5)) = CSng(Min((ScPlayExData(SX(cPEX_HDCP)) * 1.5 - 72) * 0.8, PeriaParam.MaxHdcp))

                            Case = 5
                                RowHc.Item(ScPeriaClmName(5)) = CSng(Min((ScPlayExData(SX(cPEX_HDCP)) * 2 - 72) * 0.8, PeriaParam.MaxHdcp))

                            Case = 6
                                RowHc.Item(ScPeriaClmName(5)) = CSng(Min(((ScPlayExData(SX(cPEX_HDCP)) * 72 / PeriaParam.PeriPar) - 72) * 0.8, PeriaParam.MaxHdcp))

                        End Select
                    End If
                End If

                ' Resolves the HC actually used, fOlnHdcp. In update mode, the computed HC
                ' replaces the stored PlyScOpt1, after a one-time confirmation if any stored value
                ' differs. Otherwise, the stored PlyScOpt1 wins, and the computed HC is only
                ' written when nothing is stored yet. -999 means no usable HC.
                If (PeriaScrNG) Then
                    If (CompeResultUpdateFlag) Then
                        ' CompeParamChanged makes the Yes answer cover all remaining players, so
                        ' the question is asked at most once per run.
                        If (Not CompeParamChanged) Then
                            If Not IsDBNull(RowSc.Item("PlyScOpt1")) Then
                                If (IsNumeric(RowSc.Item("PlyScOpt1"))) Then
                                    CompeResultHCChanged = False
                                    MdPlScOpt1 = RowSc.Item("PlyScOpt1")
                                    ' コンペ情報のHCと、ペリア方式HCが異なる場合
                                    If (Not IsDBNull(RowHc.Item(ScPeriaClmName(5))) AndAlso IsNumeric(RowHc.Item(ScPeriaClmName(5)))) Then
                                        If (CSng(RowHc.Item(ScPeriaClmName(5))) <> MdPlScOpt1) Then
                                            CompeResultHCChanged = True
                                        End If
                                    Else
                                        CompeResultHCChanged = True
                                    End If
                                    If (CompeResultHCChanged) Then
                                        If (MsgBox("HDCP の値が変更されたため、成績表の順位が変更されます。" & vbCrLf & "変更してよろしいですか？", vbYesNo) = vbYes) Then
                                            CompeParamChanged = True
                                        Else
                                            MsgBox("コンペ成績表の更新を中止します。")
                                            ' Declining clears the update flag. This player and
                                            ' all later ones then follow the read-stored-value
                                            ' path below instead of overwriting.
                                            CompeResultUpdateFlag = False
                                            GoTo CompeResultUpdate_End
                                        End If
                                    End If

                                End If
                            End If
                        End If

                        ' CompeResultUpdateFlag = True の時、コンペ情報の「HC」はペリアコンペランキング表のHCを採用
                        If (Not IsDBNull(RowHc.Item(ScPeriaClmName(5))) AndAlso IsNumeric(RowHc.Item(ScPeriaClmName(5)))) Then    ' ペリア方式HCが設定されている
                            fOlnHdcp = RowHc.Item(ScPeriaClmName(5))
                            RowSc.Item("PlyScOpt1") = fOlnHdcp    ' ペリア方式HCをコンペ情報HCに設定
                            PlayDataChangedFlag = True
                            Call ScPlayInfoUpdate(False)
                        Else    ' ペリア方式HCが設定されていない場合
                            fOlnHdcp = -999   ' コンペ情報HCは初期値（-999）とする
                        End If
                    End If        ' If (CompeResultUpdateFlag)
CompeResultUpdate_End:

                    If (Not CompeResultUpdateFlag) Then
                        ' コンペ情報の「HC」が設定されている場合
                        If Not IsDBNull(RowSc.Item("PlyScOpt1")) AndAlso IsNumeric(RowSc.Item("PlyScOpt1")) Then
                            fOlnHdcp = RowSc.Item("PlyScOpt1")
                        Else    ' コンペ情報の「HC」が設定されていない場合
                            If (Not IsDBNull(RowHc.Item(ScPeriaClmName(5))) AndAlso IsNumeric(RowHc.Item(ScPeriaClmName(5)))) Then    ' ペリア方式HCが設定されている
                                fOlnHdcp = RowHc.Item(ScPeriaClmName(5))
                                RowSc.Item("PlyScOpt1") = fOlnHdcp    ' ペリア方式HCをコンペ情報HCに設定
                                PlayDataChangedFlag = True
                                Call ScPlayInfoUpdate(False)
                            Else    ' ペリア方式HCが設定されていない場合
                                fOlnHdcp = -999
                            End If
                        End If
                    End If
                Else
                    fOlnHdcp = -999
                End If

                ' The HC column is overwritten with the value actually used, so -999 appears there
                ' when no HC could be found.
                RowHc.Item(ScPeriaClmName(5)) = fOlnHdcp    ' ＨＣの記録

                ' PriOrderName is a comma list of names giving a forced order. The player's name,
                ' with all spaces removed, is compared case-insensitively against untrimmed
                ' entries. With "A,B,C", player "B" gets 2. Unlisted players get 9999.
                If (PeriaParam.PriOrderName <> "") Then
                    PeriaScrClmNames = Split(PeriaParam.PriOrderName, ",")
                    strSelectedPeriaRankName = Replace(strTargetPeria.Trim, " ", "")
                    bPriOrderFound = False
                    For iRank = 0 To UBound(PeriaScrClmNames)
                        If (PeriaScrClmNames(iRank) = strSelectedPeriaRankName) Then
                            bPriOrderFound = True
                            Exit For
                        End If
                    Next
                    If (bPriOrderFound) Then
                        RowHc.Item(ScPeriaClmName(36)) = iRank + 1
                    Else
                        RowHc.Item(ScPeriaClmName(36)) = 9999
                    End If
                Else
                    RowHc.Item(ScPeriaClmName(36)) = 9999
                End If


                ' Net is the total minus the HC used. For example, 92 - 14.4 = 77.6. A missing
                ' total or an HC of -999 leaves it null. CompeFreeMateFlag records that at least
                ' one net was computed.
                If (IsDBNull(RowHc.Item(ScPeriaClmName(4))) OrElse (fOlnHdcp = -999)) Then
                    RowHc.Item(ScPeriaClmName(6)) = DBNull.Value
                Else
                    RowHc.Item(ScPeriaClmName(6)) = CInt(RowHc.Item(ScPeriaClmName(4))) - fOlnHdcp
                    CompeFreeMateFlag = True
                End If
                DsRalvaNia1.Tables("T_PeriaScore").Rows.Add(RowHc)
Exit_For:
            Next
            ' In the JGA and group modes, when no player has a net, the run stops before
            ' filtering, sorting and ranking.
            If ((PeriaParam.HdcpMode = 1) And (Not CompeFreeMateFlag)) Then
                Exit Try
            End If
            If ((PeriaParam.HdcpMode = 2) And (Not CompeFreeMateFlag)) Then
                Exit Try
            End If

            ' Keeps the par row by its name, plus players with a positive NET. A null NET fails
            ' the comparison, so unranked players drop out of the view.
            dvPeriaScore.RowFilter = "(氏名='" & StrCompName & "') or (NET > 0)"
            ' Every sort starts with NET and then PreOrderNo. The Priority setting only chooses
            ' the tie-breakers. Options 3 and 5 fall back to the last-9/6/3 totals and then holes
            ' 18 down to 1.
            Select Case PeriaParam.Priority
                Case = 0
                    dvPeriaScore.Sort = "NET,PreOrderNo,BirthDate,MALE,GROSS"
                Case = 1
                    dvPeriaScore.Sort = "NET,PreOrderNo,GROSS,BirthDate,MALE"
                Case = 2
                    dvPeriaScore.Sort = "NET,PreOrderNo,MALE,BirthDate,GROSS"
                Case = 3
                    dvPeriaScore.Sort = "NET,PreOrderNo,TOTAL9,TOTAL6,TOTAL3,18,17,16,15,14,13,12,11,10,9,8,7,6,5,4,3,2,1"
                Case = 4
                    dvPeriaScore.Sort = "NET,PreOrderNo,GROSS,MALE,BirthDate"
                Case = 5
                    dvPeriaScore.Sort = "NET,PreOrderNo,GROSS,TOTAL9,TOTAL6,TOTAL3,18,17,16,15,14,13,12,11,10,9,8,7,6,5,4,3,2,1"
            End Select

            Call ScSetPeriaDatagridStyle()

            ' Index 0 is skipped because the par row has no NET, and null sorts first in ascending
            ' order. Index 1 is labelled winner ("優勝"), and the others "N位". Each label ends with
            ' an ideographic space.
            For i = 1 To dvPeriaScore.Count - 1
                If (i = 1) Then
                    dvPeriaScore.Item(i).Item("順位") = "優勝" & ChrW(&H3000)
                Else
                    dvPeriaScore.Item(i).Item("順位") = CStr(i) & "位" & ChrW(&H3000)
                End If

            Next
            Cursor = Cursors.Default
        Catch sqlexcept As Exception
            ' Any exception shows a generic message, with the error description as the dialog
            ' title.
            MsgBox("ScSetCompeHdcp()ERROR", , Err.Description)
        Finally
            ' Always clears the update flag and restores the cursor, including after every Exit
            ' Try abort.
            CompeResultUpdateFlag = False
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Needs at least one play-name row. Records the mode in force before the dialog can change it,
    ''' then rebuilds with the settings dialog shown.
    ''' </summary>
    Private Sub btnScCompeHdcp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScCompeHdcp.Click
        If (DsRalvaNia1.T_PlayName.Rows.Count < 1) Then
            MsgBox("「新規ラウンド」をクリックして、ゴルフ場を選択して下さい。")
            Exit Sub
        End If

        CurHdcpMode = PeriaParam.HdcpMode
        Call ScSetCompeHdcp(True)
    End Sub

    ''' <summary>
    ''' Resets PageShiftRightLeftI and ScColStrt to 0 before applying the compe checkbox change,
    ''' under a wait cursor.
    ''' </summary>
    Private Sub chkScSetCompe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkScSetCompe.Click
        Cursor = Cursors.WaitCursor
        PageShiftRightLeftI = 0
        ScColStrt = 0
        Call ScSetCompeCkeckChange()
        Cursor = Cursors.Default
    End Sub

End Class
