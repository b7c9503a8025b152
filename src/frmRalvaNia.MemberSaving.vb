' Holds the data-entry and list-view logic for the T_Meibo records shown in the shared dvMeibo
' view. The form's text boxes are copied into a DataRow of DsRalvaNia1, daMeiboA writes it back,
' and then the start times in MeiboOpt4 are recomputed from PeriaParam for every row the view
' currently shows. The radio-button handlers rebuild dvMeibo's RowFilter and Sort, and set the
' date window the grid is built from. UserDataMode 3 switches the sort keys, the button labels and
' the entry count. The postal-code boxes fill the address from a CSV file, and the score-grid
' column settings are built into DgrdColParam.
Option Compare Text

Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts the rows in dvMeibo whose MeiboOpt6 is an empty string; rows where it is DBNull are
    ''' not counted. MbMeiboUpdate writes "不参加" there for Temp rows and "" otherwise, so only
    ''' non-Temp rows it has saved count.
    ''' </summary>
    Private Sub ShowTotalEntryN()
        Dim i As Integer
        Dim EntryN As Integer = 0

        ' The count covers only rows that pass dvMeibo's current RowFilter, so it changes with
        ' whichever filter was applied last.
        For i = 0 To dvMeibo.Count - 1
            If IsDBNull(dvMeibo(i).Item("MeiboOpt6")) Then
            ElseIf dvMeibo(i).Item("MeiboOpt6") = "" Then
                EntryN = EntryN + 1
            End If
        Next
        lblMbPlayerEntryN.Text = EntryN

    End Sub
    ''' <summary>
    ''' Reapplies the filter and sort when the name-order option changes. In UserDataMode 3 it
    ''' repeats the entry count that ShowTotalEntryN performs.
    ''' </summary>
    Private Sub rbtnMeiboDgrdAIUEO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnMeiboDgrdAIUEO.CheckedChanged
        Dim i As Integer
        Dim EntryN As Integer = 0

        Try
            If FormLoadCompleted Then
                ' The score filter is used only when both the Round and Score buttons are checked;
                ' every other combination gets the ordinary filter.
                If rbtnMeiboDgrdRound.Checked And rbtnMeiboDgrdScore.Checked Then
                    MbSetMeiboScoreFilter()
                Else
                    MbSetMeiboFilter()
                End If
            End If
            ' The count runs even before FormLoadCompleted, so the label stays current during
            ' loading.
            If UserDataMode = 3 Then
                For i = 0 To dvMeibo.Count - 1
                    If IsDBNull(dvMeibo(i).Item("MeiboOpt6")) Then
                    ElseIf dvMeibo(i).Item("MeiboOpt6") = "" Then
                        EntryN = EntryN + 1
                    End If
                Next
                lblMbPlayerEntryN.Text = EntryN
            End If
        Catch ex As Exception
            MsgBox("rbtnMeiboDgrd-ERROR", , Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' CheckedChanged fires both on the button being checked and on it being unchecked, so this
    ''' runs when entering and when leaving the score view. Nothing happens until FormLoadCompleted
    ''' is set.
    ''' </summary>
    Private Sub rbtnMeiboDgrdScore_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnMeiboDgrdScore.CheckedChanged

        If FormLoadCompleted Then
            Me.Cursor = Cursors.WaitCursor  '砂時計ポインタを表示
            If UserDataMode = 3 Then
                ' The Round button's caption follows the view: "スコア順" in the score view, otherwise
                ' "組合わせ順" in UserDataMode 3 and "ラウンド順" in any other mode.
                If rbtnMeiboDgrdScore.Checked Then
                    rbtnMeiboDgrdRound.Text = "スコア順"
                Else
                    rbtnMeiboDgrdRound.Text = "組合わせ順"
                End If
            Else
                If rbtnMeiboDgrdScore.Checked Then
                    rbtnMeiboDgrdRound.Text = "スコア順"
                Else
                    rbtnMeiboDgrdRound.Text = "ラウンド順"
                End If
            End If

            If rbtnMeiboDgrdJyuusyoroku.Checked Then
            Else
            End If
            ' Entering the score view first saves the entry being edited through MbMeiboUpdate and
            ' then resets the screen, before the grid contents are swapped.
            If rbtnMeiboDgrdScore.Checked Then
                MbMeiboUpdate()
                MbInitGamen()
            Else
            End If
            MbChangeDgrdContents()
            ' Applied after MbChangeDgrdContents so the filter and sort act on the contents just
            ' chosen.
            If rbtnMeiboDgrdRound.Checked And rbtnMeiboDgrdScore.Checked Then
                MbSetMeiboScoreFilter()
            Else
                MbSetMeiboFilter()
            End If
            Me.Cursor = Cursors.Default

        Else
        End If

    End Sub
    ''' <summary>
    ''' Builds the normal list view. The first matching branch decides the sort, so the
    ''' CoPlayerKensakuFromScorePage case outside mode 3 wins over the name-order button.
    ''' </summary>
    Private Sub MbSetMeiboFilter()

        ' Rows named '[COMPE]' are hidden in every branch below.
        dvMeibo.RowFilter = "(NOT(Name='[COMPE]'))"
        If UserDataMode <> 3 And CoPlayerKensakuFromScorePage Then
            dvMeibo.Sort = "Temp ASC,Furigana ASC"
        ElseIf rbtnMeiboDgrdAIUEO.Checked Then
            dvMeibo.Sort = "MainUser DESC,Furigana ASC"
        Else
            ' In mode 3, non-Temp rows come first, then rows are grouped by MeiboOpt3 descending
            ' and MeiboOpt2 ascending, then MeiboOpt5, birth date and furigana.
            If UserDataMode = 3 Then
                dvMeibo.Sort = "Temp ASC,MeiboOpt3 DESC,MeiboOpt2 ASC,MeiboOpt5 ASC,BirthDate ASC,Furigana ASC"
            Else
                dvMeibo.Sort = "MainUser DESC, Temp ASC,PlayDate DESC, Furigana ASC"

            End If
        End If

    End Sub
    ''' <summary>
    ''' Used for the score ranking: rows with no rounds are dropped, and the lowest 平均Strk comes
    ''' first, with more rounds breaking ties.
    ''' </summary>
    Private Sub MbSetMeiboScoreFilter()

        dvMeibo.RowFilter = "(NOT(Name='[COMPE]')) AND (Round数 > 0)"
        dvMeibo.Sort = "平均Strk ASC,Round数 DESC"

    End Sub

    ''' <summary>
    ''' The all-time option fixes the end date at LastDate(), rebuilds the grid, and locks both date
    ''' pickers and the year box.
    ''' </summary>
    Private Sub rbtnMeiboDgrdAllTime_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rbtnMeiboDgrdAllTime.MouseUp

        dtpMeiboDgrdEnd.Value = LastDate()
        MeiboDgrdUpdate()
        nudMbDgrdYear.Enabled = False
        dtpMeiboDgrdStart.Enabled = False
        dtpMeiboDgrdEnd.Enabled = False
        btnMeiboDgrdUpdate.Visible = False
        ' Forcing the Round button back on means each period change returns the grid to the
        ' non-score ordering.
        rbtnMeiboDgrdRound.Checked = True

    End Sub

    ''' <summary>
    ''' The explicit-period option unlocks both date pickers and shows the update button so the user
    ''' can apply a custom range.
    ''' </summary>
    Private Sub rbtnMeiboDgrdKikan_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rbtnMeiboDgrdKikan.MouseUp
        MeiboDgrdUpdate()
        dtpMeiboDgrdStart.Enabled = True
        dtpMeiboDgrdEnd.Enabled = True
        nudMbDgrdYear.Enabled = False
        btnMeiboDgrdUpdate.Visible = True
        rbtnMeiboDgrdRound.Checked = True
    End Sub

    ''' <summary>
    ''' The start date is computed before MeiboDgrdUpdate runs, so the grid is built with the new
    ''' year window.
    ''' </summary>
    Private Sub rbtnMbDgrdYear_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rbtnMbDgrdYear.MouseUp

        MbSetDgrdKikanStartValue()

        MeiboDgrdUpdate()
        dtpMeiboDgrdStart.Enabled = False
        dtpMeiboDgrdEnd.Enabled = False
        nudMbDgrdYear.Enabled = True
        btnMeiboDgrdUpdate.Visible = True
        rbtnMeiboDgrdRound.Checked = True
    End Sub

    Private Sub nudMbDgrdYear_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles nudMbDgrdYear.MouseUp
        MbSetDgrdKikanStartValue()
    End Sub
    ''' <summary>
    ''' Sets a window that ends on LastDate() and spans nudMbDgrdYear whole years.
    ''' </summary>
    Private Sub MbSetDgrdKikanStartValue()
        Dim DgrdYear As Integer

        dtpMeiboDgrdEnd.Value = LastDate()
        DgrdYear = nudMbDgrdYear.Value()
        ' With a year value of 1, the start is one year before LastDate plus one day, so the
        ' window covers exactly one year, both ends included.
        dtpMeiboDgrdStart.Value = LastDate.AddYears(-DgrdYear).AddDays(1)

    End Sub


    ''' <summary>
    ''' メイボのチェック及び登録
    ''' </summary>
    Private Function MbMeiboUpdate() As Boolean
        Dim OldName As String = ""
        Dim MbUserID As Integer
        Dim InsertRowFlag As Boolean = True
        Dim updrow As DataRow
        Dim dr() As DataRow
        Dim TargetName As String = ""
        Dim SearchID As Integer
        Dim i As Integer

        ' Returns True on success and also on every early exit where nothing is saved. False comes
        ' only from an exception. Callers therefore cannot tell a skipped save from a completed
        ' one.
        Try
            ' An existing record opened in read-only mode is left untouched.
            If MeiboCurrentID > 0 And MbReadNoEdit = True Then
                MbMeiboUpdate = True
                Exit Function
            End If

            ' The trimmed name is what gets stored and compared. Names longer than 10 characters
            ' are refused before any ID checks.
            OldName = Trim(txtMeiboName.Text)
            If Len(OldName) > 10 Then
                MsgBox("「氏名」および「ﾌﾘｶﾞﾅ」は１０字以内にして下さい。")
                MbMeiboUpdate = True
                Exit Function
            End If

            ' MeiboCurrentID -1 means nothing to save, -2 means a new record, and a positive value
            ' is the ID of the record being edited.
            If MeiboCurrentID = -1 Then
                MbMeiboUpdate = True
                Exit Function
            ElseIf MeiboCurrentID = -2 Then
                InsertRowFlag = True
            ElseIf MeiboCurrentID > 0 Then
                InsertRowFlag = False
            End If

            If OldName = "" Then
                MbMeiboUpdate = True
                Exit Function
            End If

            ' MbGetIDFromMeiboName returns -1 when the name is not found, so any result of 0 or
            ' more is a clash. Keeping the name on the record that already owns it is the one case
            ' allowed.
            SearchID = MbGetIDFromMeiboName(OldName)
            If SearchID >= 0 Then
                If InsertRowFlag = True Or SearchID <> MeiboCurrentID Then
                    MsgBox(OldName + " は登録済みのため、登録はできません。")
                    txtMeiboName.Text = ""
                    MbMeiboUpdate = True
                    Exit Function
                End If
            End If

            If InsertRowFlag = True Then '新人
                ' The new ID is one more than the largest ID in the table: with IDs 3 and 7 it
                ' becomes 8, and with an empty table it becomes 1.
                If DsRalvaNia1.T_Meibo.Count > 0 Then
                    MbUserID = DsRalvaNia1.T_Meibo.Compute("Max(ID)", "")
                Else
                    MbUserID = 0
                End If
                ' The current ID is switched to the new ID before the row is added, so later calls
                ' in this session treat the record as existing.
                MbSetMeiboCurrentID(MbUserID + 1)
                updrow = DsRalvaNia1.T_Meibo.NewRow
                updrow.Item("ID") = MbUserID + 1
                updrow.Item("PlayDate") = System.DBNull.Value

                If IsNumeric(txtMeiboJGAHdcp.Text) Then
                    updrow.Item("JGAHdcp") = CSng(GetPointRound(CDbl(txtMeiboJGAHdcp.Text), 2))
                    updrow.Item("OldHdcp") = updrow.Item("JGAHdcp")
                Else    'Nothing
                    updrow.Item("JGAHdcp") = System.DBNull.Value
                    updrow.Item("OldHdcp") = System.DBNull.Value
                End If
            Else ' 既存者   
                ' Rows.Find looks up by the table's primary key. A record deleted meanwhile ends
                ' the save without error.
                updrow = DsRalvaNia1.T_Meibo.Rows.Find(MeiboCurrentID)
                If updrow Is Nothing Then
                    MbMeiboUpdate = True
                    Exit Function
                Else
                    ' The stored name is kept so that T_PlayName rows can be renamed after the
                    ' save.
                    TargetName = updrow.Item("Name")

                End If
            End If
            ' A MainUser record cannot be renamed. The check runs before any field is written, so
            ' the refused edit leaves the row unchanged.
            If Not IsDBNull(updrow.Item("MainUser")) Then
                If CBool(updrow.Item("MainUser")) = True Then
                    If updrow.Item("Name") <> OldName Then
                        MsgBox("主たる使用者の名前は変更できません。")
                        MbMeiboUpdate = True
                        Exit Function
                    End If
                End If
            End If

            ' A MainUser record is never saved as Temp, so it always counts as an entry.
            If Not IsDBNull(updrow.Item("MainUser")) Then
                If CBool(updrow.Item("MainUser")) = True Then
                    chkMeiboTemp.Checked = False
                End If
            End If

            updrow.Item("Name") = OldName
            updrow.Item("FuriGana") = txtMeiboFurigana.Text
            updrow.Item("YuubinNo") = txtMeiboYuubinNo.Text
            updrow.Item("Address") = txtMeiboAddress.Text
            updrow.Item("MobTel") = txtMeiboMobTel.Text
            updrow.Item("HomeTel") = txtMeiboHomeTel.Text
            updrow.Item("WorkTel") = txtMeiboWorkTel.Text
            updrow.Item("Fax") = txtMeiboFax.Text
            updrow.Item("MobMail") = txtMeiboMobMail.Text
            updrow.Item("WebMail") = txtMeiboWebMail.Text
            updrow.Item("Company") = txtMeiboCompany.Text
            updrow.Item("Note") = txtMeiboNote.Text
            updrow.Item("Male") = rbtnMeiboMale.Checked()
            updrow.Item("Temp") = chkMeiboTemp.Checked()

            ' A positive group number is stored as two digits: "3" becomes "03". A zero, negative
            ' or non-numeric value is stored as "".
            If IsNumeric(txtCompeGrpNo.Text.Trim) AndAlso CInt(txtCompeGrpNo.Text) > 0 Then
                updrow.Item("MeiboOpt2") = Format(CInt(txtCompeGrpNo.Text.Trim), "00")
            Else
                updrow.Item("MeiboOpt2") = ""
            End If
            updrow.Item("MeiboOpt3") = cmbCompeStartCourse.Text.Trim
            If IsDBNull(updrow.Item("MainUser")) Then
                updrow.Item("MainUser") = False '新規に空登録すると、出場名簿登録時にエラーになる
            End If
            If IsDate(dtpMeiboBirthDate.Value) Then
                updrow.Item("BirthDate") = dtpMeiboBirthDate.Value
            Else
                updrow.Item("BirthDate") = Today
            End If

            If IsNumeric(txtMeiboCmpHdcp.Text) Then
                updrow.Item("CmpHdcp") = CSng(GetPointRound(CDbl(txtMeiboCmpHdcp.Text), 2))
            Else    'Nothing
                updrow.Item("CmpHdcp") = System.DBNull.Value
            End If


            ' Outside mode 3, JGAHdcp is set only when a record is created. In mode 3 it is
            ' rewritten on every save, and OldHdcp always gets the same value.
            If UserDataMode = 3 Then
                If IsNumeric(txtMeiboJGAHdcp.Text) Then
                    updrow.Item("JGAHdcp") = CSng(GetPointRound(CDbl(txtMeiboJGAHdcp.Text), 2))
                    updrow.Item("OldHdcp") = updrow.Item("JGAHdcp")
                Else    'Nothing
                    updrow.Item("JGAHdcp") = System.DBNull.Value
                    updrow.Item("OldHdcp") = System.DBNull.Value
                End If

            End If
            If (CBool(updrow.Item("Male"))) = False Then
                updrow.Item("MeiboOpt5") = "女"
            Else
                updrow.Item("MeiboOpt5") = "男"
            End If

            ' MeiboOpt5 and MeiboOpt6 are derived from Male and Temp, so the grid's sort and the
            ' entry count read them without extra logic.
            If (CBool(updrow.Item("temp"))) = True Then
                updrow.Item("MeiboOpt6") = "不参加"
            Else
                updrow.Item("MeiboOpt6") = ""
            End If
            updrow.Item("MeiboOpt4") = txtCompeStartTime.Text

            If chkMemberLeader.Checked = True Then
                updrow.Item("MeiboOpt7") = "Y"
            Else
                updrow.Item("MeiboOpt7") = ""
            End If

            ' Only a new row needs adding; an existing row is already in the table. Both kinds are
            ' then written by the same adapter Update.
            If InsertRowFlag = True Then
                DsRalvaNia1.T_Meibo.Rows.Add(updrow)
            End If

            updrow.EndEdit()
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")

            ' On a rename, every T_PlayName row that has the old name is moved to the new one,
            ' keeping played rounds attached to the record.
            If InsertRowFlag = False AndAlso TargetName <> OldName Then
                ' Single quotes are doubled so a name such as O'Neil becomes O''Neil and is valid
                ' inside the filter expression.
                dr = DsRalvaNia1.T_PlayName.Select("Name = '" & Replace(TargetName, "'", "''") & "' ", "")
                For i = 0 To dr.Length - 1 Step 1
                    dr(i).Item("Name") = OldName
                Next
                daPlayNameA.Update(DsRalvaNia1, "T_PlayName")
            End If

            ' The sort is cleared for the loop and restored afterward, so the loop walks the view
            ' in a fixed order while it writes into rows. Only rows passing the current RowFilter
            ' are visited.
            OldDvMeiboSort = dvMeibo.Sort
            dvMeibo.Sort = ""
            For i = 0 To dvMeibo.Count - 1 Step 1
                ' A row needs a numeric group number and a non-null start course to get a time.
                ' When GetNewStartTime returns "", the existing MeiboOpt4 is kept.
                If IsNumeric(dvMeibo(i).Item("MeiboOpt2")) And Not IsDBNull(dvMeibo(i).Item("MeiboOpt3")) Then
                    If GetNewStartTime(dvMeibo(i).Item("MeiboOpt2"), dvMeibo(i).Item("MeiboOpt3")) <> "" Then
                        dvMeibo(i).Item("MeiboOpt4") = GetNewStartTime(dvMeibo(i).Item("MeiboOpt2"), dvMeibo(i).Item("MeiboOpt3"))
                    End If
                End If
            Next
            dvMeibo.Sort = OldDvMeiboSort
            ' A second Update writes the recomputed start times, which can touch rows other than
            ' the one just edited.
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")

            MbMeiboUpdate = True
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            MbMeiboUpdate = False
        End Try

    End Function

    Private Sub txtCompeStartTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompeStartTime.Click
        ' The message shows only when automatic timing is active, that is, when StartTimeStep is
        ' numeric and positive.
        If IsNumeric(PeriaParam.StartTimeStep) AndAlso PeriaParam.StartTimeStep > 0 Then
            MsgBox("スタート時刻は自動的に算出されます。" & vbCrLf & "手動で設定する場合は、「競技方式設定」の「スタート間隔」を 0 または空白に設定して下さい。")
        End If
    End Sub
    ''' <summary>
    ''' Computes the start time of group StartN as the base time plus (StartN - 1) steps. It returns
    ''' "" whenever times are entered by hand or the base time is not a valid time.
    ''' </summary>
    Private Function GetNewStartTime(ByVal StartN As Integer, ByVal StartCourse As String) As String
        Dim StartTimeStr As String
        Dim BaseStartTime As String

        Try
            ' A step of 0, blank or non-numeric turns automatic timing off, so the caller keeps
            ' any time typed by hand.
            If IsNumeric(PeriaParam.StartTimeStep) AndAlso PeriaParam.StartTimeStep > 0 Then
            Else
                GetNewStartTime = ""
                Exit Function
            End If
            ' A course equal to the front course chosen on the score page, or "OUT", uses
            ' OutStartTime. Any other value uses InStartTime.
            If StartCourse = cmbScFrontCourse.Text Or StartCourse = "OUT" Then
                BaseStartTime = PeriaParam.OutStartTime
            Else
                BaseStartTime = PeriaParam.InStartTime
            End If
            If IsDate(BaseStartTime) Then
                ' With a base of 8:00, a step of 7 and group 3: 8:00 + 7 × 2 = 8:14. The text
                ' format follows the current culture's short time pattern.
                StartTimeStr = CDate(BaseStartTime).AddMinutes(PeriaParam.StartTimeStep * (StartN - 1))
                GetNewStartTime = CDate(StartTimeStr).ToShortTimeString()
            Else
                GetNewStartTime = ""
            End If
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            GetNewStartTime = ""
        End Try

    End Function

    ''' <summary>
    ''' Returns the ID of the first T_Meibo row with this exact name, or -1 if there is none. Only
    ''' the first row is looked at, so duplicates after it are ignored.
    ''' </summary>
    Private Function MbGetIDFromMeiboName(ByVal MeiboName As String) As Integer

        Dim sel() As DataRow

        sel = DsRalvaNia1.T_Meibo.Select("(Name = '" & Replace(MeiboName, "'", "''") & "')", "")
        If sel.Length > 0 Then
            MbGetIDFromMeiboName = sel(0).Item("ID")
        Else
            MbGetIDFromMeiboName = -1
        End If

    End Function

    Private Sub txtMeiboName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMeiboName.TextChanged
        Dim Furigana As String = ""
        ' KeyDown sets the flag for ordinary keys only. Each such keystroke appends its converted
        ' reading once, and the flag is then cleared so that later text changes append nothing.
        If FuriganaCnvFlag = True Then
            Furigana = ConvToFurigana(txtMeiboName)
            txtMeiboFurigana.Text = txtMeiboFurigana.Text & Furigana
            FuriganaCnvFlag = False
        End If

    End Sub
    ''' <summary>
    ''' Space, Backspace, Delete and Enter do not append a reading. Any other key allows the next
    ''' text change to append one.
    ''' </summary>
    Private Sub txtMeiboName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMeiboName.KeyDown
        If e.KeyCode = Keys.Space Or e.KeyCode = Keys.Back _
        Or e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Enter Then
            FuriganaCnvFlag = False
        Else
            FuriganaCnvFlag = True
        End If
    End Sub
    ''' <summary>
    ''' Searches the CSV line by line for the first line whose third field, without quotes, equals
    ''' PostNum, and joins its seventh to ninth fields. It returns "" when the file is missing,
    ''' nothing matches, or an error occurs.
    ''' </summary>
    Private Function CnvPostNumToAdx(ByVal PostNum As String) As String
        Dim tmpArr() As String
        Dim LineString As String
        Dim found As Boolean
        Dim WorkPosNum As String
        Dim Reader As System.IO.StreamReader = Nothing

        CnvPostNumToAdx = ""
        Try
            Dim InputFileName As String = RalvaNiaStartUpPath & "\KEN_ALL.CSV"
            ' A missing file returns "" with no message, so the address simply stays empty.
            If Dir(InputFileName) = "" Then
                CnvPostNumToAdx = ""
                Exit Function
            End If
            Me.Cursor = Cursors.WaitCursor
            found = False

            ' KEN_ALL.CSV is Shift_JIS (code page 932), as FileOpen reads it on Japanese Windows;
            ' Mono's FileOpen reads UTF-8, so the code page is named here.
            Reader = New System.IO.StreamReader(InputFileName, System.Text.Encoding.GetEncoding(932))
            Do Until Reader.EndOfStream
                LineString = Reader.ReadLine()
                ' Fields are split on every comma, and the matched fields have their quotes
                ' removed afterward.
                tmpArr = Split(LineString, ",")
                WorkPosNum = Replace(tmpArr(2), """", "")
                If PostNum = WorkPosNum Then
                    CnvPostNumToAdx = tmpArr(6) & tmpArr(7) & tmpArr(8) '県名+市区町村名+町域名
                    CnvPostNumToAdx = Replace(CnvPostNumToAdx, """", "")
                    found = True
                    Exit Do
                End If
            Loop
            Me.Cursor = Cursors.Default
            If found = False Then
                MsgBox("一致する郵便番号が見つかりませんでした。")
                CnvPostNumToAdx = ""
            End If
        Catch ex As Exception
            MsgBox("住所変換エラー", , Err.Description)
            CnvPostNumToAdx = ""
        Finally
            ' The reader is closed and the cursor reset here, so both happen even when an
            ' exception leaves the loop early.
            If Reader IsNot Nothing Then Reader.Close()
            Me.Cursor = Cursors.Default

        End Try

    End Function

    Private Sub txtMeiboAddress_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtMeiboAddress.MouseUp
        CnvYubinToMeiboAdx()

    End Sub

    ''' <summary>
    ''' Runs a lookup only when the address box is empty. A filled address is selected as a whole
    ''' instead, so clicking never overwrites it.
    ''' </summary>
    Private Sub CnvYubinToMeiboAdx()
        Dim WorkPostNum As String
        Dim Len As Integer
        Dim PostNum As String

        If txtMeiboAddress.Text <> "" Then
            txtMeiboAddress.SelectionStart = 0 ' 住所全体を選択状態に
            txtMeiboAddress.SelectionLength = txtMeiboAddress.TextLength
            Exit Sub
        End If
        WorkPostNum = txtMeiboYuubinNo.Text
        Len = VB.Len(WorkPostNum)
        ' Only 7 characters (digits only) or 8 characters (with a separator) are accepted. Any
        ' other length leaves the address untouched.
        If Len < 7 Or Len > 8 Then
            Exit Sub
        End If
        ' The character at index 3 is dropped: "123-4567" becomes "1234567".
        If Len = 8 Then
            PostNum = WorkPostNum.Remove(3, 1)
        Else
            PostNum = WorkPostNum
        End If
        If IsNumeric(PostNum) Then
            txtMeiboAddress.Text = CnvPostNumToAdx(PostNum)
            ' The caret is placed at the end so that the user can go on typing after the looked-up
            ' address.
            txtMeiboAddress.SelectionStart = txtMeiboAddress.TextLength

        End If

    End Sub

    ''' <summary>
    ''' After hyphens are removed, a 7-character numeric code is rewritten in the form "123-4567"
    ''' and the address lookup is run.
    ''' </summary>
    Private Sub txtMeiboYuubinNo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMeiboYuubinNo.KeyUp
        Dim WorkPostNum As String
        Dim PostNum As String

        WorkPostNum = txtMeiboYuubinNo.Text
        WorkPostNum = WorkPostNum.Replace("-", "")
        ' Shorter or partial input returns quietly, so typing is not interrupted until seven
        ' characters are present.
        If WorkPostNum.Length <> 7 Then
            Exit Sub
        End If
        If Not IsNumeric(WorkPostNum) Then
            MsgBox("郵便番号が不正です。")
            Exit Sub
        Else
            PostNum = WorkPostNum.Insert(3, "-")
            txtMeiboYuubinNo.Text = PostNum
            CnvYubinToMeiboAdx()
        End If
    End Sub
    ''' <summary>
    ''' Picks the saved column layout that the settings dialog edits from the current view and mode.
    ''' When no listed view is checked, the previous ListTitle is kept.
    ''' </summary>
    Private Sub btnMeiboSetColParam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMeiboSetColParam.Click
        If UserDataMode = 3 And rbtnMeiboDgrdJyuusyoroku.Checked Then
            DgrdColParam(0).ListTitle = "CompeMembersStyle"
        ElseIf rbtnMeiboDgrdJyuusyoroku.Checked Then
            DgrdColParam(0).ListTitle = "MembersAdxStyle"
        ElseIf rbtnMeiboDgrdScore.Checked Then
            DgrdColParam(0).ListTitle = "MembersScoreStyle"
        Else
        End If

        ' After the modal dialog closes, the grid style is reapplied so that the new settings take
        ' effect.
        frmSetDgrdParam.ShowDialog()

        If rbtnMeiboDgrdJyuusyoroku.Checked Then
            MbSetMeiboDatagridStyle_Adx()
        ElseIf rbtnMeiboDgrdScore.Checked Then
            MbSetMeiboDatagridStyle_Score()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds DgrdColParam as ten score-grid columns, indexes 0 to 9. The JGAHdcp header and
    ''' width depend on IniOpt7 in the first T_Init row.
    ''' </summary>
    Private Sub MbInitDgrdScoreParam()
        Dim i As Integer
        Dim ColN As Integer = 9

        Try
            ' ReDim without Preserve drops any earlier column settings.
            ReDim DgrdColParam(ColN)

            Dim dr As DataRow
            dr = DsRalvaNia1.T_Init.Rows(0)

            For i = 0 To ColN
                Select Case i
                    Case 0 : DgrdColParam(i).ColName = "Name" : DgrdColParam(i).HeaderText = "プレイヤ名" : DgrdColParam(i).Width = 100
                    Case 1
                        ' When IniOpt7 is "Y", the header is marked with "*" and the column is
                        ' widened to 70. A null value or any other value gives the plain header at
                        ' width 50.
                        If Not IsDBNull(dr.Item("IniOpt7")) Then
                            If dr.Item("IniOpt7") = "Y" Then

                                DgrdColParam(i).ColName = "JGAHdcp" : DgrdColParam(i).HeaderText = "*JGAHdcp" : DgrdColParam(i).Width = 70
                            Else
                                DgrdColParam(i).ColName = "JGAHdcp" : DgrdColParam(i).HeaderText = "JGAHdcp" : DgrdColParam(i).Width = 50
                            End If
                        Else
                            DgrdColParam(i).ColName = "JGAHdcp" : DgrdColParam(i).HeaderText = "JGAHdcp" : DgrdColParam(i).Width = 50
                        End If
                    Case 2 : DgrdColParam(i).ColName = "Round数" : DgrdColParam(i).HeaderText = "Round" : DgrdColParam(i).Width = 40
                    Case 3 : DgrdColParam(i).ColName = "平均Strk" : DgrdColParam(i).HeaderText = "平均Scr" : DgrdColParam(i).Width = 55
                    Case 4 : DgrdColParam(i).ColName = "BestStrk" : DgrdColParam(i).HeaderText = "BestScr" : DgrdColParam(i).Width = 55
                    Case 5 : DgrdColParam(i).ColName = "WorstStrk" : DgrdColParam(i).HeaderText = "WorstScr" : DgrdColParam(i).Width = 55
                    Case 6 : DgrdColParam(i).ColName = "BestHalf" : DgrdColParam(i).HeaderText = "BstHalf" : DgrdColParam(i).Width = 55
                    Case 7 : DgrdColParam(i).ColName = "平均Putt" : DgrdColParam(i).HeaderText = "平均Put" : DgrdColParam(i).Width = 55
                    ' This column has no ColName, so it has no data column behind it.
                    Case 8 : DgrdColParam(i).ColName = "" : DgrdColParam(i).HeaderText = "スコア分布" : DgrdColParam(i).Width = 45
                    Case 9 : DgrdColParam(i).ColName = "PlayDate" : DgrdColParam(i).HeaderText = "直近Play日" : DgrdColParam(i).Width = 80

                End Select
            Next

            ' Every column first gets the defaults: no format, right-aligned and printable. The
            ' lines that follow override only columns 0, 1, 3 and 7.
            For i = 0 To ColN
                DgrdColParam(i).Format = ""
                DgrdColParam(i).Alignment = "Right"
                DgrdColParam(i).EnPrint = True
            Next
            ' The columns for JGAHdcp, average score and average putts show one decimal place.
            DgrdColParam(1).Format = "0.0"
            DgrdColParam(3).Format = "0.0"
            DgrdColParam(7).Format = "0.0"

            DgrdColParam(0).Alignment = "LEFT"

            DgrdColParam(8).Alignment = "Right"

        Catch ex As Exception
            MsgBox("ScPrivateInitDgrdAdxParam() Error", , Err.Description)
        End Try

    End Sub

End Class
