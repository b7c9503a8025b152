' Builds and fills the in-memory tables behind the score-entry tab and the statistics views. The
' entry tab switches between a per-player view and a competition view, and it saves play data
' through ScPlayInfoUpdate before it restyles the grid. The statistics routines share dvPlayName,
' StScoreStartDate/StScoreEndDate and the ScPlayExName column list. StSetScoreKikan sets the date
' range and StSetPlayNameFilter sets the view's filter and sort. StGetAnlzScr, StGetBWAvrg and
' StGetShowAvrgScore then read that view to fill T_AnlzScr, T_BwAvrg and T_AvrgScore. StGetAnlzScr
' depends on the ascending Total sort that the filter routine applies in analysis mode.
Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.Win32

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region "成績入力タブ関連"


    '成績入力タブ
    '----------------------------------------
    '競技方式変更画面のOKからの呼び出し
    Private Sub ScSetCompeCkeckChange()
        ' The memo box's line mode is set before the view branch, so it holds in both the
        ' per-player and the competition view.
        If UserDataMode = 3 Then
            txtScMemo.Multiline = False
        Else
            txtScMemo.Multiline = True
        End If

        ' Unchecked means the per-player view. The checkbox caption is then set to the name of the
        ' view a click would switch to.
        If Me.chkScSetCompe.Checked = False Then
            Me.pnlScCompe.Visible = False
            btnCnvCsvToScore.Visible = False
            If UserDataMode = 3 Then
                txtScMemo.Visible = False
                lblJyusyouMei.Visible = False
            End If
            ScSetPrivateDatagridStyle()

            chkScSetCompe.Text = "コンペ設定"
            ToolTipS.SetToolTip(chkScSetCompe, "クリックすると、コンペの「競技方式設定」ボタンが表示されます。コンペ成績表が表示されます。")
            ToolTipS.SetToolTip(txtScMemo, "各プレイヤごとに記入できるプレイメモです。")
        Else
            Me.pnlScCompe.Visible = True
            If UserDataMode = 3 Then
                btnCnvCsvToScore.Visible = True
                lblJyusyouMei.Visible = True
            End If
            txtScMemo.Visible = True

            chkScSetCompe.Text = "個人成績"

            ' Competition handicaps and the competition grid style are only rebuilt when a club
            ' name is entered; otherwise the grid keeps its previous style.
            If txtScClubName.Text.Trim <> "" Then
                ScSetCompeHdcp(False)
                ScSetPeriaDatagridStyle()
            End If

            ToolTipS.SetToolTip(chkScSetCompe, "クリックすると、全プレイヤのスコアの詳細が表示されます。")
            If UserDataMode = 3 Then
                ToolTipS.SetToolTip(txtScMemo, "コンペ成績表の氏名を選択して、" & vbCrLf & "受賞欄に表示する内容を記入します。" & vbCrLf & "全終了後に「表示更新」ボタンを押します。")
            Else
                ToolTipS.SetToolTip(txtScMemo, "１行目に受賞内容を記入します。")

            End If
        End If

    End Sub

    Private Sub btnPlayDataUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlayDataUpdateMain.Click, btnPlayDataUpdate.Click
        Try
            ' A blank or whitespace-only club name stops the save before anything is written, with
            ' the warning shown in the label.
            If Trim(txtScClubName.Text) = "" Then
                lblScWarning.Text = "ゴルフ場名が入力されていません。"
                Exit Sub
            End If

            ' In UserDataMode 3, stops when T_PlayName has rows but the current view filter shows
            ' none of them.
            If UserDataMode = 3 And DsRalvaNia1.T_PlayName.Rows.Count > 0 And dvPlayName.Count = 0 Then
                MsgBox("「メンバー登録」をして下さい。")
                Exit Sub
            End If
            ' The flag is set True before the call, and the result message reads it afterwards. A
            ' failed save that left the flag True is reported as aborted; one that cleared it is
            ' reported as having no changes.
            PlayDataChangedFlag = True
            Dim saved As Boolean = ScPlayInfoUpdate(False)
            If saved = False Then
                If PlayDataChangedFlag = False Then
                    lblPlayInfoUpdateState.Text = "データの入力、変更がありません。"
                Else
                    lblPlayInfoUpdateState.Text = "保存を中止します。"
                End If
            Else
                lblPlayInfoUpdateState.Text = "入力されたデータを保存しました。"
            End If
            ' CompeResultUpdateFlag is raised only for the tab's own button and only around the
            ' ScSetCompeHdcp call, then lowered again.
            If chkScSetCompe.Checked = True Then
                If sender Is btnPlayDataUpdate Then
                    CompeResultUpdateFlag = True
                End If
                ScSetCompeHdcp(False)
                CompeResultUpdateFlag = False
            End If
            If chkScSetCompe.Checked Then
                ScSetPeriaDatagridStyle()
            Else
                ScSetPrivateDatagridStyle()
            End If
            SetDgrdPlayNamePos()

            ' Only the main button shows the confirmation box, and only after a completed save.
            If sender Is btnPlayDataUpdateMain AndAlso saved Then
                MsgBox("入力されたデータを保存しました。")
            End If
        Catch ex As Exception
            ' MsgBox's third argument is the title, so the error text appears in the title bar
            ' over an empty message.
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Creates T_PeriaScore with one column per ScPeriaClmName index 0 to 34, plus 36; index 35 is
    ''' not added. If the table already exists, Tables.Add throws, the message is shown and no
    ''' columns are added.
    ''' </summary>
    Private Sub ScAddPeriaTable()
        Try
            DsRalvaNia1.Tables.Add("T_PeriaScore")
            Dim clm As DataColumn
            Dim clmName As String
            Dim i As Integer

            For i = 0 To 11
                clmName = ScPeriaClmName(i)
                clm = New DataColumn(clmName)
                clm.ColumnName = clmName
                ' Index mapping: 2–4 Int32; 5, 6, 9 and 11 Single; 8 DateTime; 10 Boolean; 0, 1
                ' and 7 String.
                If i = 2 Or i = 3 Or i = 4 Then
                    clm.DataType = System.Type.GetType("System.Int32")
                ElseIf i = 5 Or i = 6 Or i = 9 Or i = 11 Then
                    clm.DataType = System.Type.GetType("System.Single")
                ElseIf i = 8 Then
                    clm.DataType = System.Type.GetType("System.DateTime")
                ElseIf i = 10 Then
                    clm.DataType = System.Type.GetType("System.Boolean")
                Else
                    clm.DataType = System.Type.GetType("System.String")
                End If
                clm.AllowDBNull = True
                DsRalvaNia1.Tables("T_PeriaScore").Columns.Add(clm)
            Next

            ' Indexes 12 to 29 are eighteen Int32 columns.
            For i = 12 To 29
                clmName = ScPeriaClmName(i)
                clm = New DataColumn(clmName)
                clm.ColumnName = clmName
                clm.DataType = System.Type.GetType("System.Int32")
                clm.AllowDBNull = True
                DsRalvaNia1.Tables("T_PeriaScore").Columns.Add(clm)
            Next

            For i = 30 To 33
                clmName = ScPeriaClmName(i)
                clm = New DataColumn(clmName)
                clm.ColumnName = clmName
                clm.DataType = System.Type.GetType("System.Int32")
                clm.AllowDBNull = True
                DsRalvaNia1.Tables("T_PeriaScore").Columns.Add(clm)
            Next
            ' Index 34 is a String column and index 36 an Int32 column; both are added outside the
            ' loops.
            clmName = ScPeriaClmName(34)
            clm = New DataColumn(clmName)
            clm.ColumnName = clmName
            clm.DataType = System.Type.GetType("System.String")
            clm.AllowDBNull = True
            DsRalvaNia1.Tables("T_PeriaScore").Columns.Add(clm)
            clmName = ScPeriaClmName(36)
            clm = New DataColumn(clmName)
            clm.ColumnName = clmName
            clm.DataType = System.Type.GetType("System.Int32")
            clm.AllowDBNull = True
            DsRalvaNia1.Tables("T_PeriaScore").Columns.Add(clm)


        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

#End Region

#Region "成績表関連"


    ''' <summary>
    ''' Every column is String, so StSetAvrgScoreData can store pre-formatted text and empty strings
    ''' for missing averages.
    ''' </summary>
    Private Sub StAddAvrgTable()
        Try

            DsRalvaNia1.Tables.Add("T_AvrgScore")
            Dim clm As DataColumn
            Dim clmName As String
            Dim i As Integer

            For i = 0 To UBound(StAvgScrClmName)
                clmName = StAvgScrClmName(i)
                clm = New DataColumn(clmName)
                clm.ColumnName = clmName
                clm.DataType = System.Type.GetType("System.String")
                clm.AllowDBNull = True
                DsRalvaNia1.Tables("T_AvrgScore").Columns.Add(clm)
            Next
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Adds columns to the existing T_AnlzScr and skips any name already present, so repeated calls
    ''' do not throw. On a table with no columns yet, Stroke and RoundN become columns 0 and 1,
    ''' which StGetAnlzScr writes by position.
    ''' </summary>
    Private Sub StAddAnlzScrTable()
        Try


            Dim clm As DataColumn
            Dim clmName As String
            Dim i As Integer

            clmName = "Stroke"
            clm = New DataColumn(clmName)
            clm.ColumnName = clmName
            clm.DataType = System.Type.GetType("System.Int32")
            clm.AllowDBNull = True
            If DsRalvaNia1.Tables("T_AnlzScr").Columns.Contains(clmName) = False Then
                DsRalvaNia1.Tables("T_AnlzScr").Columns.Add(clm)
            End If

            clmName = "RoundN"
            clm = New DataColumn(clmName)
            clm.ColumnName = clmName
            clm.DataType = System.Type.GetType("System.Int32")
            clm.AllowDBNull = True
            If DsRalvaNia1.Tables("T_AnlzScr").Columns.Contains(clmName) = False Then
                DsRalvaNia1.Tables("T_AnlzScr").Columns.Add(clm)
            End If

            clmName = "DBogOn"
            clm = New DataColumn(clmName)
            clm.ColumnName = clmName
            clm.DataType = System.Type.GetType("System.Single")
            clm.AllowDBNull = True
            If DsRalvaNia1.Tables("T_AnlzScr").Columns.Contains(clmName) = False Then
                DsRalvaNia1.Tables("T_AnlzScr").Columns.Add(clm)
            End If

            ' DetailName0–7 from the first T_Init row replace ScPlayExName(0..7) only when the
            ' cell is non-null and non-empty; otherwise the existing name stays. The loop needs
            ' T_Init to have a row.
            For i = 0 To 7
                If IsDBNull(DsRalvaNia1.T_Init.Rows(0)("DetailName" & i)) = False AndAlso CStr(DsRalvaNia1.T_Init.Rows(0)("DetailName" & i)) <> "" Then
                    ScPlayExName(i) = DsRalvaNia1.T_Init.Rows(0)("DetailName" & i)
                End If
            Next
            ' Each detail name gets a Single column. A renamed detail adds a new column without
            ' removing the old one.
            For i = 0 To UBound(ScPlayExName)
                clmName = ScPlayExName(i)
                clm = New DataColumn(clmName)
                clm.ColumnName = clmName
                clm.DataType = System.Type.GetType("System.Single")
                clm.AllowDBNull = True
                If DsRalvaNia1.Tables("T_AnlzScr").Columns.Contains(clmName) = False Then
                    DsRalvaNia1.Tables("T_AnlzScr").Columns.Add(clm)
                End If
            Next

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a histogram of rounds by total strokes. It takes the range from the first and last
    ''' rows of dvPlayName and walks the rows in order, so the view must be sorted by Total
    ''' ascending.
    ''' </summary>
    Private Sub StGetAnlzScr()
        Dim i, j, k As Integer

        Dim strKmk As String
        Dim cntNoNull As Integer, cnt As Integer
        Dim rowAS As DataRow
        Dim RoundCnt As Integer
        Dim minScr, maxScr, scrAbs, stp As Integer
        Dim avg As Single
        Dim int As Integer


        Dim cnt_ropr As Integer
        cnt_ropr = dvPlayName.Count

        k = UBound(ScPlayExName)
        stp = CInt(cmbStAsgStrkStep.Text) 'StrokeGenreStep

        Try
            DsRalvaNia1.Tables("T_AnlzScr").Clear()
            ' The table is cleared before the empty check, so an empty view leaves T_AnlzScr
            ' empty.
            If cnt_ropr < 1 Then Exit Sub

            minScr = dvPlayName(0)("Total")

            maxScr = dvPlayName(cnt_ropr - 1)("Total")
            scrAbs = maxScr - minScr
            ' A step below 1 is raised to 1.
            If stp < 1 Then stp = 1
            j = 0
            ' Each bucket covers totals from i up to i+stp−1. j marks the first row not yet
            ' counted. Example: minScr 85, maxScr 97, stp 5 gives buckets 85–89, 90–94 and 95–99,
            ' and 97 falls in the last.
            For i = minScr To maxScr Step stp
                rowAS = DsRalvaNia1.Tables("T_AnlzScr").NewRow
                rowAS(0) = i
                cnt = 0
                ' Counting stops at the first row outside the bucket, which relies on the
                ' ascending sort.
                For RoundCnt = j To cnt_ropr - 1

                    If IsNumeric(dvPlayName(RoundCnt).Item("Total")) AndAlso CInt(dvPlayName(RoundCnt).Item("Total")) < i + stp Then
                        cnt += 1
                    Else
                        Exit For
                    End If
                Next
                rowAS(1) = cnt
                ' An empty bucket gets null for every detail column.
                If cnt = 0 Then '該当打数のデータが無い時
                    For int = 0 To k
                        strKmk = ScPlayExName(int)
                        rowAS(strKmk) = System.DBNull.Value
                    Next
                Else
                    For int = 0 To k
                        strKmk = ScPlayExName(int)
                        avg = 0
                        cntNoNull = 0
                        ' Averages each detail over the bucket's rows j to j+cnt−1, skipping
                        ' non-numeric cells; the result is null if none are numeric.
                        For RoundCnt = j To j + cnt - 1
                            If IsNumeric(dvPlayName(RoundCnt).Item(strKmk)) Then
                                avg = avg + CSng(dvPlayName(RoundCnt).Item(strKmk))
                                cntNoNull += 1
                            End If
                        Next
                        If cntNoNull > 0 Then
                            rowAS(strKmk) = avg / cntNoNull
                        Else
                            rowAS(strKmk) = System.DBNull.Value
                        End If
                    Next
                    ' Turns per-category averages into running totals, each line reading the one
                    ' just updated. Example: Albts 0, Eagle 0.1, Birdy 1.2, Par 8 become Eagle
                    ' 0.1, Birdy 1.3, Par 9.3. From the other end, Tripl adds >+3, DblBg adds
                    ' Tripl and Bogey adds DblBg. If any of the eight is null, all eight are
                    ' nulled, so no partial totals remain.
                    If IsDBNull(rowAS("Albts")) Or IsDBNull(rowAS("Eagle")) Or IsDBNull(rowAS("Birdy")) Or IsDBNull(rowAS("Par")) Or IsDBNull(rowAS("Bogey")) Or IsDBNull(rowAS("DblBg")) Or IsDBNull(rowAS("Tripl")) Or IsDBNull(rowAS(">+3")) Then
                        rowAS("Albts") = System.DBNull.Value
                        rowAS("Eagle") = System.DBNull.Value
                        rowAS("Birdy") = System.DBNull.Value
                        rowAS("Par") = System.DBNull.Value
                        rowAS("Tripl") = System.DBNull.Value
                        rowAS("DblBg") = System.DBNull.Value
                        rowAS("Bogey") = System.DBNull.Value
                        rowAS(">+3") = System.DBNull.Value
                    Else
                        rowAS("Eagle") = CSng(rowAS("Eagle")) + CSng(rowAS("Albts"))
                        rowAS("Birdy") = CSng(rowAS("Birdy")) + CSng(rowAS("Eagle"))
                        rowAS("Par") = CSng(rowAS("Par")) + CSng(rowAS("Birdy"))
                        rowAS("Tripl") = CSng(rowAS("Tripl")) + CSng(rowAS(">+3"))
                        rowAS("DblBg") = CSng(rowAS("DblBg")) + CSng(rowAS("Tripl"))
                        rowAS("Bogey") = CSng(rowAS("Bogey")) + CSng(rowAS("DblBg"))
                    End If
                    ' The same running-total rule applies: 1_Pt adds ChipIn, then 2_Pt adds the
                    ' new 1_Pt; all three are nulled if any is null.
                    If IsDBNull(rowAS("ChipIn")) Or IsDBNull(rowAS("1_Pt")) Or IsDBNull(rowAS("2_Pt")) Then
                        rowAS("ChipIn") = System.DBNull.Value
                        rowAS("1_Pt") = System.DBNull.Value
                        rowAS("2_Pt") = System.DBNull.Value
                    Else
                        rowAS("1_Pt") = CSng(rowAS("1_Pt")) + CSng(rowAS("ChipIn"))
                        rowAS("2_Pt") = CSng(rowAS("2_Pt")) + CSng(rowAS("1_Pt"))
                    End If
                    If IsDBNull(rowAS("ParOn")) Or IsDBNull(rowAS("BogOn")) Then
                        rowAS("ParOn") = System.DBNull.Value
                        rowAS("BogOn") = System.DBNull.Value
                        rowAS("DBogOn") = System.DBNull.Value
                    Else
                        ' Example: a BogOn average of 11.5 gives DBogOn 6.5. ParOn must also be
                        ' non-null for the value to be set.
                        rowAS("DBogOn") = 18 - CSng(rowAS("BogOn"))
                    End If
                End If
                DsRalvaNia1.Tables("T_AnlzScr").Rows.Add(rowAS)
                ' j moves past the rows just counted, so the next bucket starts where this one
                ' ended.
                j += cnt
            Next
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Writes three rows to T_BwAvrg: the averages over the whole view, over its first three rows
    ''' and over its last three. Which rounds these are depends on the view's current sort. Example:
    ''' with 10 rows, the rows cover indexes 0–9, 0–2 and 7–9. With fewer than 3 rows, the table is
    ''' left empty.
    ''' </summary>
    Private Sub StGetBWAvrg()
        Dim i, j, k As Integer
        Dim gndn, gupn As Integer
        Dim strKmk As String
        Dim rop, ropr_cnt As Integer
        Dim rowBA As DataRow
        Dim avg As Single
        Dim max_cnt_ropr As Integer

        k = UBound(ScPlayExName)
        max_cnt_ropr = 3

        Dim first_round_cnt As Integer = 3
        DsRalvaNia1.Tables("T_BwAvrg").Clear()
        If dvPlayName.Count < max_cnt_ropr Then
            Exit Sub
        End If
        If dvPlayName.Count < first_round_cnt Then Exit Sub

        For i = 0 To 2
            Select Case i
                Case 0
                    gndn = 0
                    gupn = dvPlayName.Count - 1

                Case 1
                    gndn = 0
                    gupn = max_cnt_ropr - 1

                Case 2
                    gndn = dvPlayName.Count - first_round_cnt
                    gupn = dvPlayName.Count - 1
            End Select
            rowBA = DsRalvaNia1.Tables("T_BwAvrg").NewRow
            For j = 0 To k
                strKmk = ScPlayExName(j)
                ropr_cnt = 0
                avg = 0
                ' Non-numeric cells are skipped, and a detail with no numeric cell in the range is
                ' stored as null.
                For rop = gndn To gupn
                    If IsNumeric(dvPlayName(rop).Item(strKmk)) Then
                        avg = avg + CSng(dvPlayName(rop).Item(strKmk))
                        ropr_cnt = ropr_cnt + 1
                    End If
                Next
                If ropr_cnt > 0 Then
                    rowBA(strKmk) = avg / ropr_cnt
                Else
                    rowBA(strKmk) = System.DBNull.Value
                End If
            Next
            DsRalvaNia1.Tables("T_BwAvrg").Rows.Add(rowBA)
        Next

    End Sub

    ''' <summary>
    ''' 表示する期間を決める
    ''' </summary>
    Private Sub StSetPlayNameFilter()
        ' Builds dvPlayName's RowFilter and Sort from the player and club combos, the current date
        ' range and the radio buttons. Single quotes are doubled so names stay valid filter
        ' literals.
        Dim ClubSearchStr, PlyrSearchStr, Str As String
        Dim Search_rowA() As DataRow
        Dim period_str As String

        ''対象ゴルフ場の関連ゴルフ場を得る
        Search_rowA = DsRalvaNia1.T_CourseInfo.Select("(ClubName = '" & cmbStClubName.Text.Replace("'", "''") & "') ", "")
        Dim i As Integer
        Dim ClubNameC As String = "" '関連ゴルフ場
        Dim row As DataRow
        ' If the first matching course has CourseOpt5 set to "N" and a non-blank CourseOpt2, that
        ' value is added as a second club name joined by OR. Rows.Find requires a primary key on
        ' T_CourseInfo.
        If Search_rowA.Length > 0 Then
            i = Search_rowA(0).Item("ID")
            row = DsRalvaNia1.T_CourseInfo.Rows.Find(i)
            If IsDBNull(row("CourseOpt5")) = False AndAlso CStr(row("CourseOpt5")) = "N" Then
                If IsDBNull(row("CourseOpt2")) = False AndAlso Trim(CStr(row("CourseOpt2"))) <> "" Then
                    ClubNameC = CStr(row("CourseOpt2")).Trim
                End If
            End If
        End If
        If ClubNameC = "" Then
            ClubSearchStr = "PlayClubName='" & cmbStClubName.Text.Replace("'", "''") & "'"
        Else
            ClubSearchStr = "(PlayClubName='" & cmbStClubName.Text.Replace("'", "''") & "' OR PlayClubName='" & ClubNameC.Replace("'", "''") & "')"
        End If

        ' Only rounds with a total above 9 pass the filter.
        Str = "total>9"
        PlyrSearchStr = Str & " And (Name='" & cmbStName.Text.Replace("'", "''") & "')"
        ' Both date bounds are inclusive and are inserted as the dates' string form.
        period_str = "(Date>='" & StScoreStartDate & "') and (Date<='" & StScoreEndDate & "') "

        ' AND binds tighter than OR, so "ID=0 OR A AND B AND C" always keeps the ID=0 row
        ' regardless of player, period or club. The other branch excludes that row with ID>0.
        If rbtnStScore.Checked = True And rbtnStHyou.Checked = True Then 'ラウンド表示

            If cmbStClubName.Text = AllCourseStr Then
                dvPlayName.RowFilter = "ID=0 OR " & PlyrSearchStr & " AND " & period_str
            Else
                dvPlayName.RowFilter = "ID=0 OR " & PlyrSearchStr & " AND " & period_str & " AND " & ClubSearchStr
            End If
        Else
            If cmbStClubName.Text = AllCourseStr Then
                dvPlayName.RowFilter = "ID>0 AND " & PlyrSearchStr & " AND " & period_str
            Else
                dvPlayName.RowFilter = "ID>0 AND " & PlyrSearchStr & " AND " & period_str & " AND " & ClubSearchStr
            End If
        End If
        If UserDataMode = 3 Then '非表示
            ' Because of the same precedence, the hidden-row condition applies only to the AND
            ' chain; the ID=0 row is still kept.
            dvPlayName.RowFilter = dvPlayName.RowFilter & " AND ((PlyNmOpt5 is NULL) OR PlyNmOpt5='') "
        End If


        ' Analysis mode sorts by Total ascending, as StGetAnlzScr requires. Table mode shows the
        ' newest first, and other modes use date order per the checkbox.
        If rbtnStAnalize.Checked = True Then
            dvPlayName.Sort = "Total ASC,Date ASC"

        ElseIf rbtnStHyou.Checked = True Then
            dvPlayName.Sort = "Date DESC,ID ASC,PlayClubFurigana ASC"
        Else
            If chkReverseDateOrder.Checked Then
                dvPlayName.Sort = "Date desc,PlayClubFurigana ASC"
            Else
                dvPlayName.Sort = "Date ASC,PlayClubFurigana ASC"
            End If
        End If

    End Sub

    Private Sub StSetScoreKikan()
        If rbtnStKikan.Checked Then
            ' Example with N years: start is LastDate minus N years. The end is start plus one
            ' year, or LastDate, and is computed before start moves forward a day, so the window
            ' runs from the day after LastDate−N years.
            StScoreStartDate = LastDate.AddYears(-CInt(nudStFromYear.Value))
            If rbtnStOneYear.Checked Then
                StScoreEndDate = StScoreStartDate.AddYears(1)
            Else
                StScoreEndDate = LastDate
            End If
            StScoreStartDate = StScoreStartDate.AddDays(1)
            dtpStStart.Value = StScoreStartDate
            dtpStEnd.Value = StScoreEndDate
        Else
            ' In custom mode the range comes straight from the date pickers.
            StScoreStartDate = dtpStStart.Value
            StScoreEndDate = dtpStEnd.Value
        End If
        StSetJGAHDCP()

    End Sub

    Private Sub btnUpdateStDgrd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnUpdateStDgrd.Click, rbtnStToday.Click, rbtnStOneYear.Click
        ' The graph position is reset before the handicap and the score display are refreshed.
        StGraphCurrentJx = -1000
        StSetJGAHDCP()
        StShowScore()
    End Sub

    ''' <summary>
    ''' Appends one row to T_AvrgScore from the average text boxes, labeled with the start year and
    ''' month followed by "～".
    ''' </summary>
    Private Sub StSetAvrgScoreData()
        Dim row As DataRow
        row = DsRalvaNia1.Tables("T_AvrgScore").NewRow
        row.Item(StAvgScrClmName(0)) = StScoreStartDate.ToString("yyyy年MM月") & "～"

        row.Item(StAvgScrClmName(1)) = txtAvgRound.Text
        If IsNumeric(txtAvgTotal.Text) Then
            ' Total and putts are reformatted with "#.0", so 0.5 shows as ".5"; non-numeric text
            ' becomes an empty string.
            row.Item(StAvgScrClmName(2)) = CSng(txtAvgTotal.Text).ToString("#.0")
        Else
            row.Item(StAvgScrClmName(2)) = ""
        End If
        If IsNumeric(txtAvgPutt.Text) Then
            row.Item(StAvgScrClmName(3)) = CSng(txtAvgPutt.Text).ToString("#.0") '2014/5/4
        Else
            row.Item(StAvgScrClmName(3)) = ""
        End If
        row.Item(StAvgScrClmName(4)) = txtAvgParOn.Text
        row.Item(StAvgScrClmName(5)) = txtAvgBogOn.Text
        row.Item(StAvgScrClmName(6)) = txtAvgPar.Text
        row.Item(StAvgScrClmName(7)) = txtAvgRecvr.Text
        row.Item(StAvgScrClmName(8)) = txtAvgFwykp.Text
        row.Item(StAvgScrClmName(9)) = txtAvgSndSv.Text
        row.Item(StAvgScrClmName(10)) = txtAvgDetail.Text
        row.Item(StAvgScrClmName(11)) = StPar3Avg
        row.Item(StAvgScrClmName(12)) = StPar4Avg
        row.Item(StAvgScrClmName(13)) = StPar5Avg

        DsRalvaNia1.Tables("T_AvrgScore").Rows.Add(row)

    End Sub

    ''' <summary>
    ''' Splits the range into slices of 1, 3, 6 or 12 months (3 by default), starting from January 1
    ''' of the start year. For each slice it sets the shared start and end dates, calls
    ''' StGetShowData and appends a row.
    ''' </summary>
    Private Sub StGetShowAvrgScore()
        Dim TargetYear As String, DateForYear As Date, LastDate_org As Date
        Dim span As Integer
        Dim info As Globalization.DateTimeFormatInfo

        TargetYear = StScoreStartDate.Year
        LastDate_org = StScoreEndDate
        span = 3

        Try
            If rbtnStAvrgMonth1.Checked Then
                span = 1
            ElseIf rbtnStAvrgMonth3.Checked Then
                span = 3
            ElseIf rbtnStAvrgMonth6.Checked Then
                span = 6
            ElseIf rbtnStAvrgMonth12.Checked Then
                span = 12
            End If

            info = Globalization.DateTimeFormatInfo.CurrentInfo
            DateForYear = Date.Parse(TargetYear & "/1/1", info)
            DsRalvaNia1.Tables("T_AvrgScore").Clear()

            StScoreStartDate = DateForYear
            ' Example with span 3: slices run January 1–March 31, April 1–June 30 and so on, until
            ' a slice would start on or after the original end date. The last slice may extend
            ' past that end, and an end on or before January 1 yields no rows.
            Do Until StScoreStartDate >= LastDate_org
                StScoreEndDate = (StScoreStartDate.AddMonths(span)).AddDays(-1)
                StGetShowData()
                StSetAvrgScoreData()
                StScoreStartDate = (StScoreStartDate.AddMonths(span))
            Loop
            ' The loop leaves the shared dates on the last slice. StSetScoreKikan rebuilds them
            ' from the controls, and StGetShowData reloads the data for that range.
            StSetScoreKikan()
            StGetShowData() '取得データを戻す
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub


#End Region
End Class
