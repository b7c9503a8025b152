' Exports golf-course records as one-line comma-separated text files and manages the Deleted flag
' that lets course IDs be reused. The export button picks a mode from the held modifier key and
' clears the output folder through CiDelExpData. It then calls CiExpClubData for one ID or for
' every ID up to MAXCLUBN and tallies the return codes into a summary. CiExpClubData gathers one
' club's rows from the course-info, par, handicap, yardage and rate tables of DsRalvaNia1 into a
' fixed 377-slot array, then names the file from version, ID, prefecture prefix, club name and
' status. Deleted clubs can later be blanked and reused through CiClearDeletedClubData and
' CiClearAndSetNewClubData; these routines and the lock checkbox share CourseInfoCurrentID and
' save dataset changes through the table adapters. Option Compare Text makes every string = and <>
' here a text comparison rather than a binary one, so "null" also passes the "NULL" check and the
' prefecture match ignores case.
Option Compare Text

Imports System.IO

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highest course ID the batch exports scan; each ID from 1 to 2777 is tried, and an ID with no
    ''' course-info row is counted as a gap rather than treated as a failure.
    ''' </summary>
    Private Const MAXCLUBN As Integer = 2777

    ''' <summary>
    ''' The held modifier key picks the mode: Shift exports all clubs (mode 1), Alt only clubs whose
    ''' CourseOpt7 equals txtNewVerNo (mode 2), Control only clubs whose address starts with the
    ''' first two characters of the selected prefecture (mode 3), and no key exports the current
    ''' club (mode 0).
    ''' </summary>
    Private Sub btnExportClubData_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnExportClubData.MouseUp

        Dim ClubID As Integer
        Dim RtnV As Integer
        Dim TouridCnt, TourakuipCnt, HeisaCnt, VerCnt, KenigaiCnt As Integer
        Dim DelCnt As Integer
        Dim ExpClub As Integer

        ' ModifierKeys is compared for an exact match, so holding Shift together with Control
        ' matches none of the three and falls through to the single-club export.
        If Control.ModifierKeys = Keys.Shift Then
            If MsgBox("全ゴルフ場のデータをエクスポートします。よろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' Emptying the output folder first means it holds only files from this run; a code-10
            ' abort leaves the files written so far in place.
            CiDelExpData()
            ExpClub = 0
            VerCnt = 0
            TouridCnt = 0
            DelCnt = 0
            TourakuipCnt = 0
            HeisaCnt = 0
            ClubID = 1
            ' Return codes: 0 written as active, 1 no course-info row, 2 written as deleted, 5
            ' written as closed, 10 fatal. Mode 1 never produces 3 or 4, so this loop has no
            ' filter tally.
            Do Until ClubID > MAXCLUBN
                RtnV = CiExpClubData(ClubID, 1)
                Select Case RtnV
                    Case 0
                        ExpClub = ExpClub + 1
                    Case 1
                        TouridCnt = TouridCnt + 1
                    Case 2
                        TourakuipCnt = TourakuipCnt + 1
                    Case 5
                        HeisaCnt = HeisaCnt + 1
                    Case 10
                        ' Code 10 ends the whole batch at the first bad ID and skips the summary
                        ' box.
                        Exit Sub
                End Select
                ClubID = ClubID + 1
            Loop
            ' The output total counts only codes that produce a file. For example, 2500 active, 40
            ' deleted and 10 closed clubs give 2550 files, with the remaining 227 of the 2777 IDs
            ' counted as gaps.
            VerCnt = ExpClub + TourakuipCnt + HeisaCnt
            MsgBox("有効コース；" & ExpClub & "　削除済；" & TourakuipCnt & "　閉鎖；" & HeisaCnt & "　ID欠番；" & TouridCnt & "　出力総数；" & VerCnt, MsgBoxStyle.OkOnly)

        ElseIf Control.ModifierKeys = Keys.Alt Then
            If MsgBox("指定したExpVerN=" & txtNewVerNo.Text & " のみエクスポートします。よろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            CiDelExpData()
            ExpClub = 0
            VerCnt = 0
            TouridCnt = 0
            DelCnt = 0
            TourakuipCnt = 0
            KenigaiCnt = 0
            HeisaCnt = 0
            ClubID = 1
            Do Until ClubID > MAXCLUBN
                ' Mode 2 adds code 3 for clubs whose version differs. It also returns 3 when the
                ' version box is not numeric, so then every existing club returns 3 and no file is
                ' written.
                RtnV = CiExpClubData(ClubID, 2)
                Select Case RtnV
                    Case 0
                        ExpClub = ExpClub + 1
                    Case 1
                        TouridCnt = TouridCnt + 1
                    Case 2
                        TourakuipCnt = TourakuipCnt + 1
                    Case 3
                        KenigaiCnt = KenigaiCnt + 1
                    Case 5
                        HeisaCnt = HeisaCnt + 1
                    Case 10
                        Exit Sub
                End Select
                ClubID = ClubID + 1
            Loop
            VerCnt = ExpClub + TourakuipCnt + HeisaCnt
            MsgBox("有効コース；" & ExpClub & "　削除済；" & TourakuipCnt & "　閉鎖；" & HeisaCnt & "　Ver以外；" & KenigaiCnt & "　ID欠番；" & TouridCnt & "　出力総数；" & VerCnt, MsgBoxStyle.OkOnly)

        ElseIf Control.ModifierKeys = Keys.Control Then
            If MsgBox("「" & cmbClubKensakuKen.Text & "」のみエクスポートします。よろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            CiDelExpData()
            ExpClub = 0
            VerCnt = 0
            TouridCnt = 0
            DelCnt = 0
            TourakuipCnt = 0
            KenigaiCnt = 0
            HeisaCnt = 0
            ClubID = 1
            Do Until ClubID > MAXCLUBN
                ' Mode 3 adds code 4, returned both for clubs with no address and for clubs whose
                ' two-character address prefix differs from the selected prefecture.
                RtnV = CiExpClubData(ClubID, 3)
                Select Case RtnV
                    Case 0
                        ExpClub = ExpClub + 1
                    Case 1
                        TouridCnt = TouridCnt + 1
                    Case 2
                        TourakuipCnt = TourakuipCnt + 1
                    Case 4
                        KenigaiCnt = KenigaiCnt + 1
                    Case 5
                        HeisaCnt = HeisaCnt + 1
                    Case 10
                        Exit Sub
                End Select
                ClubID = ClubID + 1
            Loop
            VerCnt = ExpClub + TourakuipCnt + HeisaCnt
            MsgBox("有効コース；" & ExpClub & "　削除済；" & TourakuipCnt & "　閉鎖；" & HeisaCnt & "　県外；" & KenigaiCnt & "　ID欠番；" & TouridCnt & "　出力総数；" & VerCnt, MsgBoxStyle.OkOnly)
        Else
            ' Single mode exports CourseInfoCurrentID; the empty-name check is the only test that
            ' a club is shown.
            If txtClubName.Text.Trim = "" Then
                MsgBox("ゴルフ場を選択してください。")
                Exit Sub
            End If
            If MsgBox("「" & txtClubName.Text & "」 のデータをエクスポートします。よろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            CiDelExpData()
            ' Only code 0 gets a confirmation. A deleted or closed club (code 2 or 5) still gets
            ' its file but no message, and code 10 has already shown its own error.
            RtnV = CiExpClubData(CourseInfoCurrentID, 0)
            If RtnV = 0 Then
                MsgBox("「" & txtClubName.Text & "」 のデータをエクスポートしました。")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the status code the caller tallies. Codes 2 and 5 still write the file, while 1, 3,
    ''' 4 and 10 return before anything is written. Checks run in this order: row exists, prefecture
    ''' filter, version filter, ID consistency. A club filtered out by mode 2 or 3 therefore never
    ''' reaches the consistency check that could abort a batch.
    ''' </summary>
    Private Function CiExpClubData(ByVal ClubID As Integer, ByVal ExpMode As Integer) As Integer

        Dim RetV As Integer
        Dim ColStr, ExpdataFName, KenCode, OutStr As String
        ' Fixed layout of 377 slots: 0-34 course info, 35-72 par, 73-99 handicap with its ID in
        ' 100, 101-324 yardage (2 groups × 4 tees × 28), 325-376 course rate. Slots whose source
        ' row is missing stay Nothing and become empty fields.
        Dim ExpData(376) As Object
        Dim DeleteFileName, DelFileName, DelFileKana As String  ' 削除ファイル名ではVersionNoを無視する
        Dim NewVerColName As String
        Dim FileVerNo As String
        Dim ExpVerNo As Integer
        Dim ClubStatus As String

        'GB対応()*****************************************************************
        Dim CiRow, PaRow, HDcpRow, r6, CrRow, Row As DataRow
        Dim GRowCount, tCount, gCount, ColumnCount, yrcount As Integer
        Dim Col As Integer
        Dim tdtable As System.Data.DataTable
        Dim TableName As String
        'GB対応end********************************************************

        DelFileName = ""


        Dim dt As New DataTable ' 一時保管用バッファ


        Try

            Cursor = Cursors.WaitCursor

            'GB対応()*****************************************************************
            'ゴルフ場データを読み込む。
            'GB対応end)*****************************************************************

            CiRow = DsRalvaNia1.T_CourseInfo.Rows.Find(ClubID)
            If CiRow Is Nothing Then Return 1 'この呼び出し値では使用せず

            ' A null or non-numeric version is overwritten with 0 in the dataset row itself. The
            ' change stays pending and is saved by the next adapter Update on T_CourseInfo.
            If IsDBNull(CiRow.Item("CourseOpt7")) Then
                CiRow.Item("CourseOpt7") = 0
            ElseIf IsNumeric(CiRow.Item("CourseOpt7")) = False Then
                CiRow.Item("CourseOpt7") = 0
            End If
            ExpVerNo = CiRow.Item("CourseOpt7")

            If ExpMode = 3 Then
                If IsDBNull(CiRow.Item("Address")) Then Return 4 'code:4 ｺｰｽ名は入っているが住所のないデータ(未登録データ)
                If CStr(CiRow.Item("Address")) = "" Then Return 4 'code:4 ｺｰｽ名は入っているが住所のないデータ(未登録データ)
            End If
            ' The first two characters of the address serve as the prefecture code for both the
            ' mode 3 filter and the file name; an empty address gives an empty code.
            KenCode = Microsoft.VisualBasic.Left(If(IsDBNull(CiRow.Item("Address")), "", CStr(CiRow.Item("Address"))), 2)

            If ExpMode = 3 Then
                ExpdataFName = Microsoft.VisualBasic.Left(cmbClubKensakuKen.Text, 2)
                If ExpdataFName <> KenCode Then Return 4 '県外データ(but 設定ファイルを持っていた)
            End If

            If ExpMode = 2 Then
                If IsNumeric(txtNewVerNo.Text) Then
                    If ExpVerNo <> CInt(txtNewVerNo.Text) Then Return 3 'Version違いはReturnする(Return3)
                Else
                    Return 3 'バージョン不明
                End If
            End If

            ' Column 16 of the course-info row must hold the same ID the row was found by; a
            ' mismatch or a non-numeric value returns 10, which stops a batch export.
            If IsNumeric(CiRow.Item(16)) = False Then
                MsgBox("CourseInfoID= " & ClubID & " が異常のため終了します。")
                Return 10
            ElseIf CInt(CiRow.Item(16)) <> ClubID Then
                MsgBox("CourseInfoID= " & ClubID & " が異常のため終了します。")
                Return 10
            End If
            ' The club name becomes part of the output file name below.
            ClubStatus = CiRow.Item("ClubName")

            '読み込んだデータを配列にセットする。
            For Col = 0 To 34
                ColStr = DsRalvaNia1.T_CourseInfo.Columns(Col).ColumnName
                ExpData(Col) = CiRow.Item(ColStr)
            Next

            ' A missing par row is not an error; slots 35-72 simply stay empty.
            PaRow = DsRalvaNia1.T_ClubPar.Rows.Find(ClubID)
            If PaRow IsNot Nothing Then

                For Col = 0 To 37
                    ColStr = DsRalvaNia1.T_ClubPar.Columns(Col).ColumnName
                    ExpData(Col + 35) = PaRow.Item(ColStr)
                Next
                ' Slot 62 is par column 27, which must repeat the club ID just as course-info
                ' column 16 does.
                If IsNumeric(ExpData(62)) = False Then
                    MsgBox("ClubParID= " & ClubID & " が異常のため終了します。")
                    Return 10
                ElseIf CInt(ExpData(62)) <> ClubID Then
                    MsgBox("ClubParID= " & ClubID & " が異常のため終了します。")
                    Return 10
                End If
            End If
            'Club HDCP Add co3
            HDcpRow = DsRalvaNia1.T_ClubHDCP.Rows.Find(ClubID)
            ' A missing handicap row likewise leaves slots 73-100 empty.
            If HDcpRow IsNot Nothing Then
                For Col = 0 To 26
                    ColStr = DsRalvaNia1.T_ClubHDCP.Columns(Col).ColumnName
                    ExpData(Col + 73) = HDcpRow.Item(ColStr)
                Next
                ExpData(100) = HDcpRow.Item("ID")
            End If
            'Club HDCP Add co3 End

            'GB対応****************************************************************************
            '１G,2G読み込みはバラせば問題なし)

            If CBool(CiRow("2Green")) Then
                ' With two groups all eight tee tables are copied; with one group, slots 213-324
                ' stay Nothing.
                GRowCount = 2 'ゴルフ場データより
            Else
                GRowCount = 1 'ゴルフ場データより
            End If

            gCount = 0
            For tCount = 1 To GRowCount

                For ColumnCount = 0 To 3

                    TableName = "T_YardG" & tCount & "T" & ColumnCount

                    ' A missing tee row is added to the dataset so that its 28 slots exist. The
                    ' new row stays in DsRalvaNia1 as an added row.
                    r6 = DsRalvaNia1.Tables(TableName).Rows.Find(ClubID)
                    If r6 Is Nothing Then
                        r6 = DsRalvaNia1.Tables(TableName).NewRow
                        r6.Item("ID") = ClubID
                        DsRalvaNia1.Tables(TableName).Rows.Add(r6)
                    End If

                    'GB対応end)*****************************************************************
                    '１G１T
                    If r6 IsNot Nothing Then
                        For Col = 0 To 27
                            ColStr = DsRalvaNia1.Tables(TableName).Columns(Col).ColumnName
                            ' Each tee table fills 28 consecutive slots after 101. For example,
                            ' group 2 tee 1 has gCount = 28 × 5 = 140 and fills slots 241-268.
                            ExpData(gCount + Col + 101) = r6.Item(ColStr)
                        Next
                    End If
                    gCount += 28
                Next

            Next

            '２Gここまで

            'CourseRateはzzzzz15を追加してある
            tdtable = DsRalvaNia1.Tables("T_CourseRate")
            ' A club without a rate row is exported anyway, with slots 325-376 empty.
            r6 = tdtable.Rows.Find(ClubID)
            If r6 IsNot Nothing Then
                For Col = 0 To 51
                    ColStr = tdtable.Columns(Col).ColumnName
                    ExpData(Col + 325) = r6.Item(ColStr)
                Next
            Else
                'ゴルフ場あり料金なしの場合は特にエラーは返さない
            End If

            'Read Data時に数値型はデータがStringで入っている

            Dim ExpStr, ExpDLMTR As String
            Dim IWKI As Integer
            ExpDLMTR = ","
            ExpStr = ""
            ' The first slot has no leading comma and each later slot is prefixed by one, so the
            ' line carries all 377 slots in order. CR and LF are stripped from values so that a
            ' record stays on one line.
            If ExpData(0) Is System.DBNull.Value Then
                ExpStr = ""
            ElseIf CStr(ExpData(0)) = "NULL" Then
                ExpStr = ""
            Else
                ExpStr = CStr(ExpData(0)).Replace(Chr(13), "").Replace(Chr(10), "")
            End If
            ' ExpData.Length is 377, so the loop covers slots 1 to 376.
            IWKI = ExpData.Length
            For Col = 1 To IWKI - 1
                If ExpData(Col) Is Nothing Then
                    ExpStr = ExpStr & ExpDLMTR & ""
                ElseIf ExpData(Col) Is System.DBNull.Value Then
                    ExpStr = ExpStr & ExpDLMTR & ""
                ElseIf CStr(ExpData(Col)) = "NULL" Then
                    ExpStr = ExpStr & ExpDLMTR & ""
                Else
                    ExpStr = ExpStr & ExpDLMTR & CStr(ExpData(Col)).Replace(Chr(13), "").Replace(Chr(10), "")
                End If

            Next
            ' Each record ends with CR LF.
            ExpStr = ExpStr + Chr(13) + Chr(10)

            Dim ExpPath As String
            Dim CurrDirect As DirectoryInfo

            ExpdataFName = ClubStatus

            ' The output folder is recreated here if needed, since CiDelExpData removed it at the
            ' start of the run.
            ExpPath = RalvaNiaStartUpPath & "\" & GolfCourseUpdateFiles & "\"
            If System.IO.Directory.Exists(ExpPath) = False Then
                CurrDirect = System.IO.Directory.CreateDirectory(ExpPath)
            End If

            ' Deleted is checked before CourseOpt5, so a club that is both deleted and closed gets
            ' the DELETE suffix and counts as code 2.
            If CBool(CiRow("Deleted")) Then
                DeleteFileName = "＿％DELETE"
                RetV = 2 '削除済み
            ElseIf IsDBNull(CiRow("CourseOpt5")) = False Then
                If CStr(CiRow("CourseOpt5")) = "Y" Then
                    DeleteFileName = "＿％CLOSE"
                    RetV = 5
                Else
                    DeleteFileName = ""
                    RetV = 0
                End If
            Else
                DeleteFileName = ""
                RetV = 0
            End If

            ' The version is padded to three digits; for example, 7 becomes "007".
            FileVerNo = ExpVerNo.ToString("000")

            Dim ExpFfileName As String

            ' Example: version 7, ID 123 and club name N give V007＃123＄, then the two-character
            ' prefix, then ＿N. ＿％DELETE or ＿％CLOSE is appended for deleted or closed clubs.
            ExpFfileName = ExpPath + "V" + FileVerNo + "＃" + CStr(ClubID) + "＄" + KenCode + "＿" + ExpdataFName + DeleteFileName
            ' CiCnvDataToBS receives the record text and the full target path; writing the file is
            ' left to it.
            Call CiCnvDataToBS(ExpStr, ExpFfileName)
            Return RetV

        Catch ex As Exception
            ' Any exception ends this club with code 10, which the batch loop treats as fatal.
            MsgBox("EROOR ; ID=" & ClubID, , Err.Description)
            Return 10
        Finally
            ' Finally restores the cursor on every return, including the early filter returns.
            Cursor = Cursors.Default
        End Try


    End Function

    ''' <summary>
    ''' Offers to reuse the lowest-numbered deleted club ID for a new course.
    ''' </summary>
    Private Sub btnNewClubReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewClubReplace.Click

        Cursor = Cursors.WaitCursor  'マウスポインタをビジー時に適用されるマウスポインタに設定する。()
        CiClearDeletedClubData()
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Blanks every table row for ClubID and saves each table right after clearing it, so a failure
    ''' partway leaves the earlier tables already cleared in the database. Returns 0 on success and
    ''' -1 after showing the error.
    ''' </summary>
    Private Function CiClearAndSetNewClubData(ByVal ClubID As Integer) As Integer
        Dim PaRow, CiRow, HDcpRow, r6, CrRow, Row As DataRow
        Dim ColStr, TableName As String
        Dim ColCnt, YardCnt, TeeCnt, ColumnCount As Integer
        Dim tdtable, dtable As System.Data.DataTable


        dtable = New DataTable ' 一時保管用バッファ
        tdtable = New DataTable ' 一時保管用バッファ


        Try
            ' The course-info row keeps its ID and is reset to defaults: not deleted, placeholder
            ' name, empty reading and address, both the 27-hole and two-green flags on, PlayInfoID
            ' -1 and version 0. All other columns become null.
            CiRow = DsRalvaNia1.T_CourseInfo.Rows.Find(ClubID)
            For ColCnt = 0 To 34
                ColStr = DsRalvaNia1.T_CourseInfo.Columns(ColCnt).ColumnName
                If ColStr = "Deleted" Then
                    CiRow.Item(ColStr) = False
                ElseIf ColStr = "ClubName" Then
                    CiRow.Item(ColStr) = "新規"
                ElseIf ColStr = "Furigana" Then
                    CiRow.Item(ColStr) = ""
                ElseIf ColStr = "Address" Then
                    CiRow.Item(ColStr) = ""
                ElseIf ColStr = "27Hall" Or ColStr = "2Green" Then
                    CiRow.Item(ColStr) = True
                ElseIf ColStr = "PlayInfoID" Then
                    CiRow.Item(ColStr) = -1
                ElseIf ColStr = "CourseOpt7" Then
                    CiRow.Item(ColStr) = 0
                ElseIf ColStr <> "ID" Then
                    CiRow.Item(ColStr) = System.DBNull.Value
                End If
            Next
            CiRow.EndEdit()
            daCourseInfoA.Update(DsRalvaNia1, "T_CourseInfo")


            ' Missing rows in the dependent tables are created with this ID before being blanked,
            ' so every table ends up with a row for the reused ID.
            PaRow = DsRalvaNia1.T_ClubPar.Rows.Find(ClubID)
            If PaRow Is Nothing Then
                PaRow = DsRalvaNia1.T_ClubPar.NewRow
                PaRow.Item("ID") = ClubID
                DsRalvaNia1.T_ClubPar.Rows.Add(PaRow)
            End If
            For ColCnt = 0 To 37
                ColStr = DsRalvaNia1.T_ClubPar.Columns(ColCnt).ColumnName
                If ColStr <> "ID" Then
                    PaRow.Item(ColStr) = System.DBNull.Value
                End If
            Next

            PaRow.EndEdit()
            daClubParA.Update(DsRalvaNia1, "T_ClubPar")

            'Club HDCP Add co3
            HDcpRow = DsRalvaNia1.T_ClubHDCP.Rows.Find(ClubID)
            If HDcpRow Is Nothing Then
                HDcpRow = DsRalvaNia1.T_ClubHDCP.NewRow
                HDcpRow.Item("ID") = ClubID
                DsRalvaNia1.T_ClubHDCP.Rows.Add(HDcpRow)
            End If
            For ColCnt = 0 To 27
                ColStr = DsRalvaNia1.T_ClubHDCP.Columns(ColCnt).ColumnName
                If ColStr <> "ID" Then
                    HDcpRow.Item(ColStr) = System.DBNull.Value
                End If
            Next

            HDcpRow.EndEdit()
            daClubHDCP.Update(DsRalvaNia1, "T_ClubHDCP")
            'Club HDCP Add co3 End

            'GB対応***************************************************************************************************
            Dim YG1T0r, YG1T1r, YG1T2r, YG1T3r, YG2T0r, YG2T1r, YG2T2r, YG2T3r As DataRow
            Dim YardGCount, tCount, gCount As Integer

            ' 2Green was just set True above, so YardGCount is always 2 here and all eight yardage
            ' tables are cleared and saved.
            If CBool(CiRow("2Green")) Then
                YardGCount = 2 'ゴルフ場データより
            Else
                YardGCount = 1 'ゴルフ場データより
            End If


            gCount = 0

            '２G　ここまでで18T-18Tにも対応（上りは使っていない)
            ColCnt = 0
            For tCount = 1 To YardGCount

                For ColumnCount = 0 To 3 '各Tを上り

                    TableName = "T_YardG" & tCount & "T" & ColumnCount

                    tdtable = DsRalvaNia1.Tables(TableName)

                    Row = tdtable.Rows.Find(ClubID)
                    If Row Is Nothing Then
                        Row = tdtable.NewRow
                        Row.Item("ID") = ClubID
                        tdtable.Rows.Add(Row)
                    End If


                    For YardCnt = 0 To 27
                        ColStr = DsRalvaNia1.Tables(TableName).Columns(YardCnt).ColumnName

                        If ColStr <> "ID" Then
                            Row.Item(ColStr) = System.DBNull.Value
                        End If
                    Next

                    Row.EndEdit()
                Next

            Next


            ' Each adapter Update sends every pending change in its table, including rows that
            ' CiExpClubData added earlier for missing tees.
            daYardG1T0.Update(DsRalvaNia1, "T_YardG1T0")
            daYardG1T1.Update(DsRalvaNia1, "T_YardG1T1")
            daYardG1T2.Update(DsRalvaNia1, "T_YardG1T2")
            daYardG1T3.Update(DsRalvaNia1, "T_YardG1T3")

            If YardGCount = 2 Then
                daYardG2T0.Update(DsRalvaNia1, "T_YardG2T0")
                daYardG2T1.Update(DsRalvaNia1, "T_YardG2T1")
                daYardG2T2.Update(DsRalvaNia1, "T_YardG2T2")
                daYardG2T3.Update(DsRalvaNia1, "T_YardG2T3")
            End If

            'GB対応end************************************************************************************************

            'CourseRateはzzzzz15を追加してある
            tdtable = DsRalvaNia1.Tables("T_CourseRate")
            CrRow = tdtable.Rows.Find(ClubID)
            If CrRow Is Nothing Then
                CrRow = tdtable.NewRow
                CrRow.Item("ID") = ClubID
                tdtable.Rows.Add(CrRow)
            End If
            For ColCnt = 0 To 51
                ColStr = DsRalvaNia1.T_CourseRate.Columns(ColCnt).ColumnName
                If ColStr <> "ID" Then
                    CrRow.Item(ColStr) = System.DBNull.Value
                End If
            Next
            CrRow.EndEdit()
            daCourseRateA.Update(DsRalvaNia1, "T_CourseRate")
            'Read Data時に数値型はデータがStringで入っている


            rbtnClubKensakuGojyuu.Checked = True
            'rbtnClubKensakuGojyuu_Click(sender, e)も有効だが、結局DB参照する
            'ゴルフ場選択できないのでCourseInfoCurrentIDが誤っている可能性あり

            For ColCnt = 0 To dvCourseInfo.Count - 1
                ' After switching the search option, the loop finds the reused ID in dvCourseInfo
                ' and selects it in the list. CiReadClubData then loads the club whether or not a
                ' list match was found.
                If CInt(dvCourseInfo(ColCnt).Item("ID")) = ClubID Then
                    lstCiClubNameKensaku.SelectedIndex = ColCnt
                    txtClubName.Select()
                    Exit For
                End If
            Next
            Call CiReadClubData(ClubID)
            Return 0
        Catch ex As Exception
            MsgBox("", , Err.Description)
            Return (-1)
        Finally

        End Try

    End Function


    ''' <summary>
    ''' Picks the lowest ID among deleted clubs, makes it current and asks whether to reuse it.
    ''' Answering No writes Deleted as True again and saves, which leaves the flag unchanged but
    ''' also saves any other pending course-info changes.
    ''' </summary>
    Private Sub CiClearDeletedClubData()

        Try
            Dim ClubID As Integer
            Dim DsClubRow As DataRow

            ' If no club is deleted, Min has no value, the conversion to Integer fails, and only
            ' the error message is shown.
            ClubID = DsRalvaNia1.T_CourseInfo.Compute("Min(ID)", "Deleted = True")
            DsClubRow = DsRalvaNia1.T_CourseInfo.Rows.Find(ClubID)


            ' The current ID is set before the question, so it changes even if the user declines.
            Call CiSetCourseInfoCurrentID(ClubID)

            If MsgBox("使用していない「" & CStr(DsClubRow.Item("ClubName")) & "」の代わりに新規コースを登録しますか？。", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Call CiClearAndSetNewClubData(ClubID)
            Else
                DsClubRow.Item("Deleted") = True
                DsClubRow.EndEdit()
                daCourseInfoA.Update(DsRalvaNia1, "T_CourseInfo")
            End If

        Catch ex As Exception
            MsgBox("", , Err.Description)
        Finally

        End Try

    End Sub



    ''' <summary>
    ''' Marks the current club as deleted without removing its row. The row then exports with the
    ''' DELETE suffix and becomes a candidate for reuse by CiClearDeletedClubData.
    ''' </summary>
    Private Sub btnSetClubDataDeleted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetClubDataDeleted.Click

        Try
            If txtClubName.Text.Trim = "" Then
                MsgBox("ゴルフ場を選択してください。")
                Exit Sub
            End If
            If MsgBox("新設ゴルフ場「" & txtClubName.Text & "」 を削除します。よろしいですか。", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
            Dim ClubStatus, ClubDelete As Object
            Dim CourseInfoRows As DataRow

            CourseInfoRows = DsRalvaNia1.T_CourseInfo.Rows.Find(CourseInfoCurrentID)
            CourseInfoRows.Item("Deleted") = True
            CourseInfoRows.EndEdit()
            daCourseInfoA.Update(DsRalvaNia1, "T_CourseInfo")

            MsgBox("「" & txtClubName.Text & "」 を削除しました。")

        Catch ex As Exception
            MsgBox("", , Err.Description)
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the whole export folder and its contents before each export. Failures are only
    ''' reported, and the export continues.
    ''' </summary>
    Private Sub CiDelExpData()

        Try

            Dim ExpPath As String

            ExpPath = RalvaNiaStartUpPath & "\" & GolfCourseUpdateFiles

            ' An empty folder name would make the path the start-up folder itself; the length
            ' check keeps the recursive delete away from it.
            If GolfCourseUpdateFiles.Length > 3 Then '先頭に削除
                If System.IO.Directory.Exists(ExpPath) = True Then
                    System.IO.Directory.Delete(ExpPath, True)
                End If
            End If
        Catch ex As Exception
            MsgBox("", , Err.Description)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Stores Y when the box is checked and N when it is not in CourseOpt8 of the current club.
    ''' </summary>
    Private Sub chkCourseDataLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCourseDataLock.Click
        Dim LockStr As String
        Dim DsClubRow As DataRow

        DsClubRow = DsRalvaNia1.T_CourseInfo.Rows.Find(CourseInfoCurrentID)
        'ロックを行う前にDsRalvaNia1データは更新している。

        If chkCourseDataLock.Checked Then
            'ロックする
            LockStr = "Y"
        Else
            LockStr = "N"
        End If
        DsClubRow.Item("CourseOpt8") = LockStr

        ' Update writes every pending change in T_CourseInfo, not just this flag; for example,
        ' versions set to 0 during an export are saved here too.
        daCourseInfoA.Update(DsRalvaNia1, "T_CourseInfo")
    End Sub

End Class
