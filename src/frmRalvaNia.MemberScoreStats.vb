' Builds per-player score statistics for the roster grid (dvMeibo) and opens the score page
' filtered to the rounds behind a clicked roster cell. MbGetPlaySumData gets each player's
' T_PlayName records, fills ScPlayExData through ScGetPlayDataOfEachPlayer, and writes round
' count, averages, best, worst, best half and a 15-bucket score histogram back to the row. It also
' sets MbScoreMapMin and MbScoreMapMax. MbShowScoreCard reads those cells back: the clicked column
' chooses a total, half or stroke band to match against T_PlaySc, and the result becomes
' dvPlayInfo.RowFilter. Option Compare Text makes the string comparisons below, including Select
' Case on column names and the "Y" check, case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.OleDb
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

#Region "スコア表示用変数など"
    '------------------------------------------------------------------------
    Private ScorePageFromMeibo As Boolean
    ''' <summary>
    ''' Holds one round's totals, filled by ScGetPlayDataOfEachPlayer and indexed through SX("OUT"),
    ''' SX("IN"), SX("TOTAL"), SX("CTOTAL") and SX("PUTT"). MbGetPlaySumData reads it right after
    ''' each successful call, before the next call can overwrite it.
    ''' </summary>
    Private ScPlayExData() As Integer
#End Region
#Region "Meibo Page"
    '----------------------------------------
    'Meibo Page 変数
    '----------------------------------------
#End Region

#Region "Meibo Page Click Part"
    '------------------------------------------------------------------
    Private Sub MbShowScoreCard(ByVal RN As Integer, ByVal CN As Integer)
        ' RN is the roster row and CN the clicked column. The method collects every PlayInfoID of
        ' the player, narrows it by the clicked statistic and the period, and shows the newest
        ' matching round.
        Dim ii, JJ As Integer
        Dim Mb1, MB2 As String
        Dim TmpName, FindFilter As String
        Dim TmpLowStress, Tmphighstress, TmpStroke As Integer
        Dim lowS, highS, CardMsg As String
        Dim Row1 As DataRow
        Dim playinfo As String

        Const bcard As String = "Bestスコア カード"
        Const wcard As String = "Worstスコア カード"
        Const bhcard As String = "BestHalf カード"
        Const allcard As String = "全カード表示"

        TmpName = ""
        Mb1 = "" : MB2 = ""
        playinfo = ""
        FindFilter = ""
        lowS = "" : highS = "" : CardMsg = ""

        Try
            ' Negative row or column indexes arrive from header or outside clicks and are ignored.
            If RN < 0 Or CN < 0 Then
                Exit Sub
            End If
            TmpName = dvMeibo.Item(RN)("Name")
            Mb1 = MbDgrdColumnName(CN)
            '----------------------------------------------------------------------------------------------------------------------------------
            'PlayNameﾃｰﾌﾞﾙから選択されたプレーヤーのレコード（ScoreのID，日付）取得する
            '----------------------------------------------------------------------------------------------------------------------------------
            Dim rows() As DataRow
            ' Apostrophes are doubled so names such as O'Neil stay valid in the DataTable filter.
            ' No date limit applies here; the period is added later through MB2.
            rows = DsRalvaNia1.T_PlayName.Select("Name = '" & "" & TmpName.Replace("'", "''") & "" & "' ", "")
            If rows.Length = 0 Then
                MsgBox("データはありません。", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            '------------------------------
            Dim iPInfoID As Integer
            ' Builds an OR chain of all the player's rounds, for example PlayInfoIDs 3 and 7 give
            ' "ID='3' OR ID='7'".
            For ii = 0 To rows.Length - 1
                iPInfoID = rows(ii).Item("PlayInfoID")
                If playinfo = "" Then
                    playinfo = "ID='" & "" & iPInfoID & "" & "'"
                Else
                    playinfo = playinfo & " OR ID='" & "" & iPInfoID & "" & "'"
                End If
            Next ii
            '--------------------------------------------
            '表示している期間にいるカード項目を表示
            '--------------------------------------------
            If rbtnMeiboDgrdAllTime.Checked = True Then
                lblPageTopMsg.Text = "期間；   ～" & dtpMeiboDgrdEnd.Value.ToString("yyyy/MM/dd")
            Else
                lblPageTopMsg.Text = "期間； " & dtpMeiboDgrdStart.Value.ToString("yyyy/MM/dd") & "～" & dtpMeiboDgrdEnd.Value.ToString("yyyy/MM/dd")
            End If
            lblPageTopMsg.Text = lblPageTopMsg.Text & "    PLAYER；" & TmpName
            Select Case Mb1
                Case "BestStrk", "WorstStrk", "BestHalf"
                    ' The cell is DBNull when MbGetPlaySumData found no counted round, or no round
                    ' with both halves for BestHalf, so there is nothing to match.
                    If IsNumeric(dvMeibo.Item(RN)(Mb1)) = False Then
                        MsgBox("データがありません。", MsgBoxStyle.OkOnly)
                        Exit Sub
                    End If
                    TmpStroke = CInt(dvMeibo.Item(RN)(Mb1))
                    For ii = 0 To rows.Length - 1
                        JJ = rows(ii).Item("ID")  'ScoreのID
                        iPInfoID = rows(ii).Item("PlayInfoID")  'playinfoID
                        Row1 = DsRalvaNia1.T_PlaySc.Rows.Find(JJ)
                        If Row1 IsNot Nothing Then
                            Dim ckstrokeH19 As Integer
                            Dim ckstrokeH20 As Integer
                            Dim ckstrokeH21 As Integer

                            ' For BestStrk and WorstStrk only H21 is compared with the cell value.
                            ' For BestHalf this flag is forced to 0 and the H19 and H20 checks
                            ' below decide instead, so a best half of 41 matches a round with 41
                            ' in either column.
                            If Mb1 = "BestHalf" OrElse IsDBNull(Row1.Item("H21")) = True OrElse TmpStroke <> CInt(Row1.Item("H21")) Then
                                ckstrokeH21 = 0
                            Else
                                ckstrokeH21 = 1
                            End If

                            If Mb1 = "BestHalf" AndAlso IsDBNull(Row1.Item("H19")) = False AndAlso TmpStroke = CInt(Row1.Item("H19")) Then
                                ckstrokeH19 = 1
                            Else
                                ckstrokeH19 = 0
                            End If

                            If Mb1 = "BestHalf" AndAlso IsDBNull(Row1.Item("H20")) = False AndAlso TmpStroke = CInt(Row1.Item("H20")) Then
                                ckstrokeH20 = 1
                            Else
                                ckstrokeH20 = 0
                            End If

                            ' A round qualifies when any of the three flags is set. Its PlayInfoID
                            ' is added as one more OR term.
                            If (ckstrokeH19 Or ckstrokeH20 Or ckstrokeH21) <> 0 Then
                                '該当したプレイ情報ID
                                If FindFilter = "" Then
                                    FindFilter = "(ID='" & "" & iPInfoID & "" & "')"
                                Else
                                    FindFilter = FindFilter & " OR (ID='" & "" & iPInfoID & "" & "')"
                                End If
                            End If
                        End If
                    Next
                    If FindFilter = "" Then
                        MsgBox("データが見つかりません。。", MsgBoxStyle.OkOnly)
                        Exit Sub
                    End If

                    Select Case Mb1
                        Case "BestStrk"
                            CardMsg = "   " & bcard
                        Case "WorstStrk"
                            CardMsg = "   " & wcard
                        Case "BestHalf"
                            CardMsg = "   " & bhcard
                    End Select

                Case Else
                    ' -1 marks a column that is not a stroke band. Parsing: "85…" gives 85 to 90,
                    ' "<65" gives 1 to 65, "130" gives 130 to 999, "100…" gives 100 to 105.
                    ' Three-digit names fail the two-character test because Mid gives "10", so
                    ' only the second Select handles them.
                    TmpLowStress = -1
                    Select Case Mid(Mb1, 1, 2)
                        Case "65", "70", "75", "80", "85", "90", "95"
                            TmpLowStress = CInt(Mid(Mb1, 1, 2))
                            Tmphighstress = TmpLowStress + 5
                        Case Else
                    End Select
                    Select Case Mid(Mb1, 1, 3)
                        Case "<65"
                            TmpLowStress = 1
                            Tmphighstress = 65
                        Case "130"
                            TmpLowStress = 130
                            Tmphighstress = 999
                        Case "100", "105", "110", "115", "120", "125"
                            TmpLowStress = CInt(Mid(Mb1, 1, 3))
                            Tmphighstress = TmpLowStress + 5
                        Case Else
                    End Select

                    ' Columns such as Round数 or the averages leave TmpLowStress at -1. FindFilter
                    ' stays empty, and all the player's cards in the period are shown.
                    If TmpLowStress > 0 Then    '打数範囲が選択された場合
                        If IsNumeric(dvMeibo.Item(RN)(Mb1)) = False Then
                            MsgBox("データがありません。", MsgBoxStyle.OkOnly)
                            Exit Sub
                        End If
                        TmpStroke = CInt(dvMeibo.Item(RN)(Mb1))
                        ' A zero count means no round fell in this band.
                        If TmpStroke = 0 Then
                            MsgBox("打数がこの範囲のデータはありません。", MsgBoxStyle.OkOnly)
                            Exit Sub
                        End If
                        For ii = 0 To rows.Length - 1
                            JJ = rows(ii).Item("ID")  'ScoreのID
                            iPInfoID = rows(ii).Item("PlayInfoID")  'playinfoID
                            Row1 = DsRalvaNia1.T_PlaySc.Rows.Find(JJ)
                            If Row1 IsNot Nothing Then
                                If IsDBNull(Row1.Item("H21")) = False Then
                                    ' The band is half-open, so a total of 90 belongs to 90 to 95,
                                    ' not 85 to 90. This matches the histogram bucket
                                    ' Int((90-60)/5)=6 used in MbGetPlaySumData.
                                    If CInt(Row1.Item("H21")) >= TmpLowStress AndAlso _
                                       CInt(Row1.Item("H21")) < Tmphighstress Then

                                        '該当したプレイ情報ID
                                        If FindFilter = "" Then
                                            FindFilter = "(ID='" & "" & iPInfoID & "" & "')"
                                        Else
                                            FindFilter = FindFilter & " OR (ID='" & "" & iPInfoID & "" & "')"
                                        End If
                                    End If
                                End If
                            End If
                        Next ii
                        If FindFilter = "" Then
                            MsgBox("データが見つかりません。。", MsgBoxStyle.OkOnly)
                            Exit Sub
                        End If
                        ' The sentinels 1 and 999 are shown as open ends, so "<65" displays
                        ' "Stroke; ～65" and "130" displays "Stroke; 130～".
                        If TmpLowStress = 1 Then
                            lowS = ""
                        Else
                            lowS = CStr(TmpLowStress)
                        End If
                        If Tmphighstress = 999 Then
                            highS = ""
                        Else
                            highS = CStr(Tmphighstress)
                        End If
                        CardMsg = "     Stroke; " & lowS & "～" & highS
                    End If  'If TmpLowStress > 0 Then
            End Select
            If CardMsg = "" Then
                CardMsg = "   " & allcard
            End If
            lblPageTopMsg.Text = lblPageTopMsg.Text & CardMsg

            ' In all-time mode there is no date term. Otherwise both ends of the picker range are
            ' inclusive.
            If rbtnMeiboDgrdAllTime.Checked = True Then
                MB2 = ""
            Else
                MB2 = "(Date>='" & dtpMeiboDgrdStart.Value & _
                   "') and (Date<='" & dtpMeiboDgrdEnd.Value & "') "
            End If

            ' FindFilter is empty only on the all-cards path, so the four branches combine period,
            ' player and matched-round terms as each one is present.
            If FindFilter = "" Then
                If MB2 = "" Then
                    dvPlayInfo.RowFilter = playinfo
                Else
                    dvPlayInfo.RowFilter = "(" & MB2 & ") AND (" & playinfo & ")"
                End If
            Else
                If MB2 = "" Then
                    dvPlayInfo.RowFilter = "(" & playinfo & ") AND (" & FindFilter & ")"
                Else
                    dvPlayInfo.RowFilter = "(" & MB2 & ") AND (" & playinfo & ") AND (" & FindFilter & ")"
                End If
            End If
            ' Newest first, so Item(0) below is the most recent matching round.
            dvPlayInfo.Sort = "Date DESC"

            If dvPlayInfo.Count = 0 Then
                MsgBox("データがありません。", MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            ' Order matters here: header mask, tab switch and first-row selection come first. The
            ' player combo is filled and set while EnCmbEventFlag is cleared and then restored,
            ' and the name is copied to ScCurrentPlayerName before the first matching round and
            ' its score are read.
            ScorePageFromMeibo = True
            MaskPageHeader(True)
            tabRalvaNia.SelectedTab = tpgScore
            dgrdPlayInfoSelect(0)
            lblPlayInfoRndN.Text = dvPlayInfo.Count
            ScSetPlayerNameCombo()
            EnCmbEventFlag = False
            cmbScPlayerName.SelectedItem = TmpName
            EnCmbEventFlag = True
            ScCurrentPlayerName = cmbScPlayerName.Text

            iPInfoID = dvPlayInfo.Item(0)("ID")
            ScReadPlayInfo(iPInfoID)
            ScReadPlayScore()
            ' Only in UserDataMode 3 does the score page get the extra ScSetCompeCkeckChange step.
            If UserDataMode = 3 Then

                ScSetCompeCkeckChange()


            End If
        Catch ex As Exception
            ' Any failure ends the method with a message box whose title is the error description.
            MsgBox("", _
                MsgBoxStyle.OkOnly, Err.Description())
        End Try

    End Sub
    ''' <summary>
    ''' Recomputes every roster row's statistics for the current period. MbShowScoreCard later
    ''' relies on these cell values and the MbMapName column names.
    ''' </summary>
    Private Sub MbGetPlaySumData()
        Dim iHdcp, iRound, ii, KK, JJ As Integer
        Dim TmpName As String
        Dim AveHdcp As Single
        Dim TmpBest, TmpWorst, TmpWorstAll As Integer
        Dim TmpDelta, TmpHdcp As Integer
        Dim FirstT, LastT As Date
        Dim rows() As DataRow
        Dim SsStep As Integer
        Dim tmp() As Integer
        Dim TmpBestHalf As Integer

        '---------------------------------------------
        Dim TmpPutt, TmpPuttNum As Integer
        Dim AvePutt As Single
        Dim iMapUBound As Integer
        '---------------------------------------------
        ReDim tmp(14)       'スコア分布配列
        ' 999 is the "nothing yet" value for minima. TmpHdcp tracks the lowest best score across
        ' all players.
        SsStep = 999

        Try
            'Datagridの下のSortをキャンセルする．
            dvMeibo.RowFilter = ""
            ' Filter and sort are cleared so that index ii reaches every roster row in a fixed
            ' order while the cells are written.
            dvMeibo.Sort = ""

            FirstT = dtpMeiboDgrdStart.Value
            LastT = dtpMeiboDgrdEnd.Value

            'DataGridのRoww毎名簿表作成用のデータをつくる
            TmpHdcp = SsStep
            TmpWorstAll = 0

            For ii = 0 To dvMeibo.Count - 1
                TmpName = dvMeibo.Item(ii)("Name")

                If rbtnMeiboDgrdAllTime.Checked = True Then
                    ' All-time mode takes every record of the player. Otherwise the Date bounds
                    ' are inclusive.
                    rows = DsRalvaNia1.T_PlayName.Select("(Name = '" & "" & TmpName.Replace("'", "''") & "" & "')")
                Else
                    rows = DsRalvaNia1.T_PlayName.Select _
                   ("(Name = '" & "" & TmpName.Replace("'", "''") & "" & "') AND (Date >= '" & "" & FirstT & "" & "') AND (Date <= '" & "" & LastT & "" & "') ", "")
                End If

                'Score初期化
                iRound = 0
                TmpPuttNum = 0
                TmpDelta = 0
                TmpPutt = 0
                TmpBest = SsStep
                TmpWorst = 0
                TmpBestHalf = SsStep

                ' The histogram counts are reset for each player.
                For KK = 0 To 14
                    tmp(KK) = 0
                Next KK

                For iHdcp = 0 To rows.Length - 1
                    ' In UserDataMode 3, records marked "不参加" in PlyNmOpt5 are skipped entirely.
                    If UserDataMode = 3 Then

                        If IsDBNull(rows(iHdcp).Item("PlyNmOpt5")) = False Then

                            If CStr(rows(iHdcp).Item("PlyNmOpt5")) = "不参加" Then
                                Continue For

                            End If
                        End If
                    End If

                    JJ = rows(iHdcp).Item("ID")

                    '*** OUT IN TOTAL HDcp PUTT を求める ***'
                    If ScGetPlayDataOfEachPlayer(JJ) = True Then

                        Dim ScoreOut As Integer = ScPlayExData(SX("OUT"))
                        Dim ScoreIn As Integer = ScPlayExData(SX("IN"))
                        Dim ScoreTot As Integer = ScPlayExData(SX("TOTAL"))
                        Dim ScoreHdcp As Integer = ScPlayExData(SX("CTOTAL"))
                        Dim ScorePutt As Integer = ScPlayExData(SX("PUTT"))

                        ' Only rounds with a positive total count toward rounds, averages,
                        ' extremes and histogram.
                        If ScoreTot > 0 Then '有効データがある場合
                            iRound = iRound + 1
                            ' CTOTAL values are summed and later divided by the round count and
                            ' 100. For example, 8550 and 9050 over 2 rounds give 17600/2/100 =
                            ' 88.0.
                            TmpDelta = TmpDelta + ScoreHdcp
                            TmpBest = Math.Min(ScoreTot, TmpBest)
                            TmpWorst = Math.Max(ScoreTot, TmpWorst)

                            'HalfBestスコア --------------------- 
                            'BestOutでもBestInのスコアの内，小さい方をHalfスコアとする
                            If ScoreOut > 0 And ScoreIn > 0 Then    'Ho1 - 9とHo10-18のデータがある場合
                                ' Best half needs both halves. A round with out 44 and in 41
                                ' offers 41.
                                TmpBestHalf = Math.Min(Math.Min(ScoreOut, ScoreIn), TmpBestHalf)
                            End If

                            '[60-65]を最初として，スコア分布のMapの位置を決める
                            iMapUBound = Int((ScoreTot - 60) / 5)
                            If iMapUBound < 0 Then  'ScoreTot < 60だった場合
                                iMapUBound = 0
                            End If
                            If iMapUBound > 14 Then
                                iMapUBound = 14
                            End If

                            tmp(iMapUBound) += 1    'スコア分布　インクリメント

                            ' Putts are averaged only over rounds that recorded them.
                            If ScorePutt > 0 Then  'パットスコアがある場合
                                TmpPutt = TmpPutt + ScorePutt    'パット総数
                                TmpPuttNum = TmpPuttNum + 1

                            End If

                        End If

                    End If

                Next iHdcp
                ' AveHdcp and AvePutt are not reset per player. They are written to the row only
                ' when they were recomputed for this player.
                If iRound > 0 Then
                    AveHdcp = CSng(TmpDelta / iRound / 100)
                End If
                If TmpPuttNum > 0 Then
                    AvePutt = CSng(TmpPutt / TmpPuttNum)
                End If

                'DataGridﾃｰﾌﾞﾙ
                dvMeibo.Item(ii)("Round数") = iRound    'ﾗｳﾝﾄﾞ数
                If iRound > 0 Then
                    ' "#.0" keeps one decimal place in the grid.
                    dvMeibo.Item(ii)("平均Strk") = Format(AveHdcp, "#.0")   '平均
                    dvMeibo.Item(ii)("BestStrk") = CStr(TmpBest)    'ﾍﾞｽﾄｽｺｱｰ
                    dvMeibo.Item(ii)("WorstStrk") = CStr(TmpWorst)   'ﾜｰｽﾄｽｺｱｰ
                    ' TmpBestHalf is still 999 when no round had both halves, so the cell is left
                    ' empty.
                    If TmpBestHalf < SsStep Then
                        dvMeibo.Item(ii)("BestHalf") = CStr(TmpBestHalf)
                    Else
                        dvMeibo.Item(ii)("BestHalf") = DBNull.Value
                    End If
                    If TmpPuttNum > 0 Then
                        dvMeibo.Item(ii)("平均Putt") = Format(AvePutt, "#.0") 'ﾊﾟｯﾄの平均
                    Else
                        dvMeibo.Item(ii)("平均Putt") = DBNull.Value 'ﾊﾟｯﾄの平均
                    End If
                    ' Empty histogram buckets become DBNull rather than 0.
                    For KK = 0 To UBound(MbMapName)
                        If tmp(KK) > 0 Then
                            dvMeibo.Item(ii)(MbMapName(KK)) = tmp(KK)
                        Else
                            dvMeibo.Item(ii)(MbMapName(KK)) = DBNull.Value
                        End If
                    Next
                Else
                    dvMeibo.Item(ii)("平均Strk") = DBNull.Value   '平均
                    dvMeibo.Item(ii)("平均Putt") = DBNull.Value 'ﾊﾟｯﾄの平均
                    dvMeibo.Item(ii)("BestStrk") = DBNull.Value    'ﾍﾞｽﾄｽｺｱｰ
                    dvMeibo.Item(ii)("WorstStrk") = DBNull.Value   'ﾜｰｽﾄｽｺｱｰ
                    dvMeibo.Item(ii)("BestHalf") = DBNull.Value

                    For KK = 0 To UBound(MbMapName)
                        dvMeibo.Item(ii)(MbMapName(KK)) = DBNull.Value
                    Next
                End If
                ' A player with no rounds keeps TmpBest 999 and TmpWorst 0, so the overall
                ' extremes are unchanged.
                TmpHdcp = Math.Min(TmpBest, TmpHdcp)
                TmpWorstAll = Math.Max(TmpWorst, TmpWorstAll)

            Next ii

            ' EndEdit commits the cell edits made through the DataRowViews.
            For ii = 0 To dvMeibo.Count - 1
                dvMeibo.Item(ii).EndEdit()
            Next

            ' The grid shows only the buckets between the overall best and worst. For example,
            ' best 72 gives Int(12/5)=2 and worst 101 gives Int(41/5)+1=9, an exclusive upper
            ' bound capped at 15. With no counted rounds at all, the values come out as 14 and 1.
            MbScoreMapMin = Int((TmpHdcp - 60) / 5)
            If MbScoreMapMin < 0 Then   'ScoreTot < 60だった場合
                MbScoreMapMin = 0
            End If
            If MbScoreMapMin > 14 Then
                MbScoreMapMin = 14
            End If

            MbScoreMapMax = Int((TmpWorstAll - 60) / 5)
            If MbScoreMapMax < 0 Then
                MbScoreMapMax = 0
            End If

            MbScoreMapMax += 1
            If MbScoreMapMax > 15 Then
                MbScoreMapMax = 15
            End If

            ' The grid style is set only after the bucket range is known.
            MbSetMeiboDatagridStyle_Score()

        Catch ex As Exception
            MsgBox("", _
                         MsgBoxStyle.OkOnly, Err.Description())
        End Try

    End Sub
    ''' <summary>
    ''' Does nothing in UserDataMode 3. Otherwise it recalculates the grid for the period and then
    ''' the handicaps up to its end date.
    ''' </summary>
    Private Sub btnJGAHdcpUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJGAHdcpUpdate.Click
        If UserDataMode = 3 Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' In year mode the period start is recomputed first, so that MeiboDgrdUpdate uses it.
        If rbtnMbDgrdYear.Checked = True Then
            MbSetDgrdKikanStartValue()
        End If
        MeiboDgrdUpdate()
        MbGetJGAHdcpOfAllPlayer(dtpMeiboDgrdEnd.Value)

        Me.Cursor = Cursors.Default

        ' Finishes by selecting the Round view radio button.
        rbtnMeiboDgrdRound.Checked = True

    End Sub
    ''' <summary>
    ''' Copies the stored JGAHdcp into OldHdcp when the roster's recorded PlayDate is earlier than
    ''' PlayDate.
    ''' </summary>
    Private Sub SetOldHdcpTOCurrentHdcp(ByVal PlayerName As String, ByVal PlayDate As Date)
        Dim mb1 As Integer
        Dim Row1 As DataRow

        Try
            If PlayerName = "" Or IsDate(PlayDate) = False Then
                Exit Sub
            End If

            ' A negative ID means the name is not in the roster.
            mb1 = MbGetIDFromMeiboName(PlayerName)
            If mb1 < 0 Then
                Exit Sub
            End If

            Row1 = DsRalvaNia1.T_Meibo.Rows.Find(mb1)
            If Row1 IsNot Nothing Then
                If IsDBNull(Row1.Item("PlayDate")) = False Then
                    If IsDate(Row1.Item("PlayDate")) = True Then
                        ' Only a strictly earlier stored date triggers the copy. The same or a
                        ' later date leaves OldHdcp as it is.
                        If CDate(Row1.Item("PlayDate")) < PlayDate Then
                            If IsDBNull(Row1.Item("JGAHdcp")) = False Then
                                If IsNumeric(Row1.Item("JGAHdcp")) = True Then
                                    Row1.Item("OldHdcp") = CSng(Row1.Item("JGAHdcp"))
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' The adapter update runs even when nothing was copied, so any other pending T_Meibo
            ' changes are saved too.
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")
            '----------------------------------------------
        Catch ex As Exception
            MsgBox("", _
                         MsgBoxStyle.OkOnly, Err.Description())
        End Try
    End Sub
    ''' <summary>
    ''' Skipped in UserDataMode 3. For each roster name it computes the JGA handicap as of EndDate.
    ''' </summary>
    Private Sub MbGetJGAHdcpOfAllPlayer(ByVal EndDate As Date)
        If UserDataMode = 3 Then
            Exit Sub
        End If

        Dim ii As Integer
        Dim JGAHdcp As Single
        Dim Name As String
        Dim Row1 As DataRow

        Try
            For ii = 0 To dvMeibo.Count - 1
                '----------------------------------------------------------------------------------------------------------------------------------
                '    JGA Hdcp計算   EndDate以前で直近の日付のデータからJGAのハンディを計算する
                '----------------------------------------------------------------------------------------------------------------------------------
                Name = dvMeibo.Item(ii)("Name")
                ' T_Init's first row is read on every pass. IniOpt3 equal to "Y", or "y" under
                ' Option Compare Text, chooses GetJGAHdcp; anything else, including DBNull,
                ' chooses Tmp_GetJGAHdcp.
                Row1 = DsRalvaNia1.T_Init.Rows(0)
                If IsDBNull(Row1.Item("IniOpt3")) = False AndAlso CStr(Row1.Item("IniOpt3")) = "Y" Then    'JGAHDCP
                    JGAHdcp = GetJGAHdcp(Name, "", EndDate)
                Else
                    JGAHdcp = Tmp_GetJGAHdcp(Name, "", EndDate)
                End If
            Next ii


        Catch ex As Exception
            MsgBox("", _
                         MsgBoxStyle.OkOnly, Err.Description())
        End Try

    End Sub
#End Region
End Class
