' Imports golf course update files from the update folder into the in-memory dataset and the
' RalvaNia.mdb database, and compares two folders of such files. Each update file name holds a
' number before "＃" (CourseNo), the course ID between "＃" and "＄", and a two-character prefecture
' prefix right after "＄". Each file's content is recovered by CiRecoverCsvData into a 2048-byte
' buffer, decoded as Shift-JIS (code page 932) and split into 377 comma-separated fields. The
' MouseUp handler copies the database, picks an import mode from the button and modifier key, and
' calls CiImportClubData for one file or for every file, restoring the copy when it returns 10.
' CourseOpt7 stores a number that is compared against CourseNo, and CourseOpt8 = "Y" locks a
' course against import. Because of Option Compare Text, the = and <> string comparisons here
' ignore case.
Option Compare Text
Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' btnImportFromExport and btnImportAllCourse share one MouseUp handler with btnImportClubData,
    ''' which tells them apart by sender.
    ''' </summary>
    Friend WithEvents btnImportFromExport As System.Windows.Forms.Button
    Friend WithEvents btnImportAllCourse As System.Windows.Forms.Button
    ''' <summary>
    ''' The text of txtNewVerNo is the value btnSetNewVerAll writes into every CourseOpt7, and it is
    ''' also the CourseNo filter of import mode 4.
    ''' </summary>
    Friend WithEvents txtNewVerNo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each daYardG{green}T{tee} adapter saves the dataset table of the same name, from T_YardG1T0
    ''' to T_YardG2T3. The green-2 adapters are used only for courses whose 2Green flag is set.
    ''' </summary>
    Friend WithEvents daYardG1T0 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daYardG1T1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daYardG1T2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daYardG1T3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daYardG2T0 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daYardG2T1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daYardG2T2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daYardG2T3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daClubHDCP As System.Data.OleDb.OleDbDataAdapter

    ''' <summary>
    ''' Fills ClubNameArr, indexed by course ID, with the name of each update file. It returns False
    ''' with a message on an empty folder, a file without 377 fields, an ID missing from
    ''' T_CourseInfo, or two files with the same ID. ClubNameArr must start empty and be large
    ''' enough for every ID, otherwise indexing throws and the Catch returns False.
    ''' </summary>
    Private Function GetClubNameVsID(ByRef ClubNameArr() As String) As Boolean
        Dim ID As Integer
        Dim CourseName As String
        Dim Tmp As String = ""
        Dim FName As String = ""
        Dim CurrentDir As String
        Dim CourseLine As String = ""
        Dim CourseDr As DataRow
        Dim Str() As String = New String(376) {}
        CourseName = ""

        Try
            CurrentDir = RalvaNiaStartUpPath & "\" & GolfCourseUpdateFiles & "\"
            Tmp = Dir(CurrentDir)
            If Tmp = "" Then
                MsgBox("更新ファイルがありません。")
                Return False
            End If
            While Tmp <> ""
                FName = CurrentDir & Tmp
                Dim by(2047) As Byte
                Call CiRecoverCsvData(FName, by)
                ' The whole 2048-byte buffer is decoded, so any bytes after the data become part
                ' of the string and the last field.
                CourseLine = System.Text.Encoding.GetEncoding(932).GetString(by)
                If CourseLine.Trim <> "" Then
                    Str = Split(CourseLine, ",")
                End If
                ' A valid update line has exactly 377 fields (indices 0–376), which is the layout
                ' CiImportClubData reads.
                If Str.Length <> 377 Then
                    MsgBox("「" & Tmp & "」の更新データが異常です。")
                    Return False
                End If
                ' Field 16 holds the course ID. A non-numeric value throws on the Integer
                ' conversion and ends in the Catch.
                ID = Str(16)

                CourseDr = DsRalvaNia1.T_CourseInfo.Rows.Find(ID)
                If CourseDr Is Nothing Then
                    MsgBox("「" & Tmp & "」の更新データが異常です。")
                    Return False
                End If
                CourseName = Tmp
                ' A name already stored under this ID means two files describe the same course,
                ' for example an old file and a renamed one.
                If ClubNameArr(ID) <> "" Then
                    MsgBox("「" & CourseName & "」と「" & ClubNameArr(ID) & "」は、同一のゴルフ場です。" & vbCrLf & "旧名称のファイルを削除して下さい。")
                    Return False
                End If
                ClubNameArr(ID) = CourseName
                ' Dir() continues the enumeration started by Dir(CurrentDir). Nothing inside the
                ' loop may start another Dir(path), because that would reset the enumeration.
                Tmp = Dir()
            End While
            Return True
        Catch ex As Exception
            MsgBox("", , Err.Description)
            Return False
        Finally
            FileClose(1)
        End Try
    End Function
    ''' <summary>
    ''' Returns the first update file name whose ID between "＃" and "＄" equals ID. It returns ""
    ''' when the folder is empty, when nothing matches, or after reporting an error.
    ''' </summary>
    Private Function GetExportClubNameByID(ByVal ID As Integer) As String
        Dim CurrentDir As String
        Dim Tmp As String = ""
        Dim cID As Integer
        Dim CourseFName As String
        Try
            CurrentDir = RalvaNiaStartUpPath & "\" & GolfCourseUpdateFiles & "\"
            CourseFName = ""
            Tmp = Dir(CurrentDir)
            If Tmp = "" Then Return ""
            While Tmp <> ""
                Dim s As Integer
                Dim e2 As Integer
                s = Tmp.IndexOf("＃")
                e2 = Tmp.IndexOf("＄")
                ' A file lacking either marker after its first character is skipped, and the
                ' search goes on with the next file.
                If s > 0 And e2 > 0 Then
                    ' s is a 0-based index and Mid is 1-based, so s + 2 is the first character
                    ' after "＃" and e2 - s - 1 is the count up to "＄". For "A3＃57＄X", s = 2 and e2
                    ' = 5, giving Mid(Tmp, 4, 2) = "57". A non-numeric result throws and is
                    ' reported by the Catch.
                    cID = Mid(Tmp, s + 2, e2 - s - 1)
                    If cID <> ID Then
                        Tmp = Dir()
                        Continue While
                    Else
                        CourseFName = Tmp
                        Exit While
                    End If
                Else
                    Tmp = Dir()
                End If
            End While
            Return CourseFName
        Catch ex As Exception
            MsgBox("", , Err.Description)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Writes the text of txtNewVerNo into CourseOpt7 of every T_CourseInfo row and saves the
    ''' table. Import modes 2 and 5 skip a file when this stored value is at least the file's
    ''' CourseNo, so this setting controls which files count as already imported.
    ''' </summary>
    Private Sub btnSetNewVerAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetNewVerAll.Click
        If MsgBox("全コースの ClubVerNo を " & txtNewVerNo.Text & " に変更します。よろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        For cIndex As Integer = 0 To DsRalvaNia1.T_CourseInfo.Rows.Count - 1
            DsRalvaNia1.T_CourseInfo.Rows(cIndex)("CourseOpt7") = txtNewVerNo.Text
        Next
        daCourseInfoA.Update(DsRalvaNia1, "T_CourseInfo")
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' ImportMode depends on the sender and the exact modifier state. btnImportFromExport gives 0.
    ''' btnImportAllCourse gives 2 with Ctrl, otherwise 5. btnImportClubData gives 1 with Shift, 4
    ''' with Alt, 3 with Ctrl, otherwise 0. ModifierKeys is compared for equality, so a combination
    ''' such as Ctrl+Shift falls to the final branch of its button.
    ''' </summary>
    Private Sub btnImportClubData_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnImportClubData.MouseUp, btnImportFromExport.MouseUp, btnImportAllCourse.MouseUp
        Dim SendImp_filename As String = ""
        Dim Msg1 As String = ""
        Dim Dir1 As String
        Dim ClubDetailDataFiles As String
        Dim ImportResult As Integer
        Dim ofdImp As New OpenFileDialog()
        Dim cMsg As String
        Dim TotalCourse As Integer = 0
        Dim LockedCourse As Integer = 0
        Dim DatabasePath As String
        Dim CurrentClubName As String
        Dim GetClubName As String
        DatabasePath = RalvaNiaStartUpPath & "\RalvaNia.mdb"
        Dim DbBackupPath As String = RalvaNiaStartUpPath & "\TmpRalvaNia.mdb"

        Try
            Me.Cursor = Cursors.WaitCursor
            ' The backup is taken before any prompt, so even a cancelled import overwrites the
            ' previous TmpRalvaNia.mdb.
            File.Copy(DatabasePath, DbBackupPath, True)

            ' 更新データ
            Dir1 = RalvaNiaStartUpPath & "\" & GolfCourseUpdateFiles & "\"
            cMsg = "ゴルフ場データを更新します。" & vbCrLf & vbCrLf & "主として更新されるデータは；" & vbCrLf & _
            "　＊ 新ハンディキャップ算出用のＪＧＡコースレート。（古いコースレートは破棄されます。）" & vbCrLf & _
            "　＊ コースのYardage（主にレギュラーティーのみ）。" & vbCrLf & _
            "　＊ 全コースのホームページアドレス。" & vbCrLf & _
            "　＊ 名称変更や閉鎖ゴルフ場の表示。" & vbCrLf & "「Lock」にチェックを入れたコースは上書きされません。" & vbCrLf & vbCrLf & _
            "初めての更新では実行に数１０分かかります。" & vbCrLf & vbCrLf

            Dim StrMode As String
            Dim ImportMode As Integer


            ' Mode 0 imports only the current course; every other mode loops over all update
            ' files.
            If sender Is btnImportFromExport Then
                ImportMode = 0
            ElseIf sender Is btnImportAllCourse Then
                If Control.ModifierKeys = Keys.Control Then
                    StrMode = "「" & cmbClubKensakuKen.Text & "」のゴルフ場データを一括更新します。実行しますか？。"
                    If MsgBox(cMsg & StrMode, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                        Exit Sub
                    End If
                    ImportMode = 2
                Else
                    StrMode = "全ゴルフ場データを一括更新します。実行しますか？。"
                    If MsgBox(cMsg & StrMode, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                        Exit Sub
                    End If
                    ImportMode = 5
                End If
            Else
                If Control.ModifierKeys = Keys.Shift Then
                    If MsgBox("全ゴルフ場のデータを一括更新します。時間がかかります。よろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                        Exit Sub
                    End If
                    ImportMode = 1
                ElseIf Control.ModifierKeys = Keys.Alt Then
                    If MsgBox("指定ExpVerNo=" & txtNewVerNo.Text & " のゴルフ場を一括更新します。よろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                        Exit Sub
                    End If
                    ImportMode = 4
                ElseIf Control.ModifierKeys = Keys.Control Then
                    If MsgBox("「" & cmbClubKensakuKen.Text & "」のゴルフ場のデータを一括更新します。よろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                        Exit Sub
                    End If
                    ImportMode = 3
                Else
                    ImportMode = 0
                End If
            End If

            If ImportMode = 0 Then
                CurrentClubName = txtClubName.Text
                ' DATAMODE=Normalのゴルフ場の更新
                If MsgBox("「" & CurrentClubName & "」 " & "のゴルフ場データを更新し保存します。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                    Exit Sub
                End If

                ' The current course's file is found by CourseInfoCurrentID, not by the name shown
                ' in txtClubName.
                ClubDetailDataFiles = GetExportClubNameByID(CourseInfoCurrentID)
                If ClubDetailDataFiles = "" Then
                    MsgBox("更新ファイルがありません。")
                    Exit Sub
                End If
                SendImp_filename = Dir1 & ClubDetailDataFiles
                Dim s As Integer
                ' The club name is everything after the first "＿". If there is no "＿", IndexOf
                ' returns -1 and the whole file name is used. This name is only compared with
                ' txtClubName to report a rename.
                s = ClubDetailDataFiles.IndexOf("＿")
                GetClubName = ClubDetailDataFiles.Substring(s + 1)

                ImportResult = CiImportClubData(ClubDetailDataFiles, 0)
                ' A result of 10 can come after some tables were already saved, so the database
                ' file is restored from the copy made at the start. In mode 0, execution still
                ' reaches GetCourseVerNo afterwards.
                If ImportResult = 10 Then
                    MsgBox("「" & CurrentClubName & "」 " & "のゴルフ場データの更新に失敗しました。")
                    File.Copy(DbBackupPath, DatabasePath, True)
                ElseIf ImportResult = 1 Then
                    MsgBox("「" & CurrentClubName & "」 " & "は Lock されているため更新できません。。")
                Else
                    If CurrentClubName <> GetClubName Then
                        MsgBox("「" & CurrentClubName & "」 " & "のゴルフ場データを更新、保存しました。" & vbCrLf & _
                               "ゴルフ場名は、「" & GetClubName & "」に変更されました。")
                    Else
                        MsgBox("「" & CurrentClubName & "」 " & "のゴルフ場データを更新、保存しました。")
                    End If
                End If
            Else
                ' 更新ミニサイクル
                Msg1 = Dir(Dir1, FileAttribute.Normal)
                If Msg1 = "" Then
                    MsgBox("更新データがありません。。")
                    Exit Sub
                Else
                    TotalCourse = 0
                    LockedCourse = 0
                    ' A result of 10 aborts the whole run and restores the copy, 1 counts as
                    ' locked, and 0 counts as updated. The filter results 3, 4 and 5 pass without
                    ' being counted.
                    While Msg1 <> ""
                        SendImp_filename = Dir1 & Msg1
                        ImportResult = CiImportClubData(Msg1, ImportMode)
                        If ImportResult = 10 Then
                            MsgBox("「" & Msg1 & "」のデータが異常なため、ゴルフ場データの更新を中止します。")
                            File.Copy(DbBackupPath, DatabasePath, True)
                            ' Exit Sub inside the Try still runs Finally, so the cursor is reset,
                            ' but GetCourseVerNo is skipped.
                            Exit Sub
                        ElseIf ImportResult = 1 Then
                            LockedCourse += 1
                        ElseIf ImportResult = 0 Then
                            TotalCourse += 1
                        End If
                        Msg1 = Dir()
                    End While
                    ' A TotalCourse of 0 is reported as "all updated" even when files were passed
                    ' over only because of locks or filters.
                    If TotalCourse = 0 Then
                        MsgBox("全コースが更新済みです。")
                    ElseIf LockedCourse > 0 Then
                        MsgBox("ロックされた " & LockedCourse & " コースをを除く " & TotalCourse & " コースのデータを更新しました。")
                    Else
                        MsgBox("合計" & TotalCourse & " コースのデータを更新しました。" & vbCrLf)
                    End If
                End If
            End If

            GetCourseVerNo()
            Exit Try
        Catch ex As Exception
            MsgBox("", , Err.Description)
            Exit Try
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Checks run in this order: file-name parsing, the prefecture filter (modes 2 and 3), the
    ''' CourseNo filter (mode 4, which returns 3), the CourseOpt7 check (modes 2 and 5), the lock
    ''' check, and finally a match between the content's ID and the name's ID. Each table is saved
    ''' to the database right after its row is filled. A failure midway therefore leaves earlier
    ''' tables written, which is why callers restore the mdb copy on 10.
    ''' </summary>
    Private Function CiImportClubData(ByVal CsvDataFileName As String, ByVal ImpMode As Integer) As Integer
        ' 0: 正常終了
        ' 1: Locked Course
        ' 4: 指定ゴルフ場名異常
        ' 5: 同一VerNo(データは新しい）
        '10: 更新用データ異常

        Dim DbJgaVerNo As Integer
        Dim FieldName As String
        Dim Dir1 As String ' Course*.csvファイルディレクトリ
        Dim SendImp_filename As String ' 更新インポートのフルパス

        ' Yardage関連
        Dim CourseID As Integer
        Dim CourseNo As Integer
        Dim GreenNo As Integer
        Dim Team As Integer
        ' Yardage関連終
        Dim GetGreen As Integer
        Dim ForCnt1 As Integer
        Dim ForCnt2 As Integer

        '' Yardage関連 ''
        Dim ClubParyDr As DataRow
        Dim ClubHDCPDr As DataRow
        Dim YardDr As DataRow
        Dim CourseRateDr As DataRow

        Dim YardageDataTable As DataTable = New DataTable
        Dim CourseInfoTbl As DataTable = New DataTable
        ' Yardage関連終

        Dim CourseLine As String = ""
        Dim Str(376) As String
        Dim CourseDr As DataRow
        Dim Pos1 As Integer
        Dim Pos2 As Integer


        Try
            '更新ミニサイクル
            Dir1 = RalvaNiaStartUpPath & "\" & GolfCourseUpdateFiles & "\"
            SendImp_filename = Dir1 & CsvDataFileName
            Pos1 = CsvDataFileName.IndexOf("＃")
            Pos2 = CsvDataFileName.IndexOf("＄")
            If Pos1 > 0 And Pos2 > Pos1 Then
                ' This uses the same Mid arithmetic as GetExportClubNameByID: the text strictly
                ' between "＃" and "＄" is the ID.
                CourseID = Mid(CsvDataFileName, Pos1 + 2, Pos2 - Pos1 - 1)
            Else
                MsgBox("更新用データが異常です。")
                Return 10
            End If

            If Pos1 >= 2 Then
                ' CourseNo is the text from the second character up to just before "＃", so the
                ' first character is skipped. For "A3＃57＄X", Pos1 = 2 gives Mid(name, 2, 1) = "3".
                CourseNo = Mid(CsvDataFileName, 2, Pos1 - 1)
            Else
                MsgBox("更新用データが異常です。")
                Return 10
            End If
            ' If fewer than two characters follow "＄", Substring throws. The Catch turns that into
            ' 10, and the batch loop then aborts.
            Dim PrefKen As String = CsvDataFileName.Substring(Pos2 + 1, 2)

            If ImpMode = 3 Or ImpMode = 2 Then
                Dim PrefKen2 As String = cmbClubKensakuKen.Text.Substring(0, 2)
                If PrefKen2 <> PrefKen Then
                    Return 4
                End If
            End If
            If ImpMode = 4 Then
                If IsNumeric(txtNewVerNo.Text) Then
                    If CourseNo <> CInt(txtNewVerNo.Text) Then
                        Return 3
                    End If
                Else
                    Return 3
                End If
            End If
            ' A course missing from T_CourseInfo gets a new row here, before the CourseOpt7 and
            ' lock checks. A new row has a null CourseOpt7, which the check below treats as 0.
            CourseDr = DsRalvaNia1.T_CourseInfo.Rows.Find(CourseID)
            If CourseDr Is Nothing Then
                CourseDr = DsRalvaNia1.T_CourseInfo.NewRow()
                CourseDr("ID") = CourseID
                DsRalvaNia1.T_CourseInfo.Rows.Add(CourseDr)
            End If

            If ImpMode = 5 Or ImpMode = 2 Then
                If IsNumeric(CourseDr("CourseOpt7")) Then
                    DbJgaVerNo = CourseDr("CourseOpt7")
                Else
                    DbJgaVerNo = 0
                End If
                ' For example, a stored CourseOpt7 of 3 with a file CourseNo of 3 returns 5, while
                ' a CourseNo of 4 continues the import.
                If DbJgaVerNo >= CourseNo Then
                    Return 5
                End If
            End If
            If Not (CourseDr Is Nothing) Then
                If Not IsDBNull(CourseDr("CourseOpt8")) Then
                    ' Under Option Compare Text, a lowercase "y" also locks the course.
                    If CStr(CourseDr("CourseOpt8")) = "Y" Then
                        Return 1
                    End If
                End If
            End If

            Dim by(2047) As Byte
            Call CiRecoverCsvData(SendImp_filename, by)
            CourseLine = System.Text.Encoding.GetEncoding(932).GetString(by)


            ' A line with fewer than 377 fields throws on a later index, and the Catch returns 10.
            If CourseLine.Trim <> "" Then
                Str = Split(CourseLine, ",")
            End If
            ' The ID inside the content (field 16) must equal the ID in the file name, so the name
            ' and the data describe the same course.
            If CInt(Str(16)) <> CourseID Then
                MsgBox("更新用データが異常です。")
                Return 10
            End If

            ' Main Tbl
            ''' T_CourseInfo更新作業 '''
            For ForCnt1 = 0 To 34
                ' Fields 0–34 map by position onto the first 35 columns of T_CourseInfo, and blank
                ' fields are written too. CourseOpt6, LastPlayDate and PlayInfoID keep their local
                ' values.
                FieldName = DsRalvaNia1.T_CourseInfo.Columns(ForCnt1).ColumnName
                If FieldName <> "CourseOpt6" And FieldName <> "LastPlayDate" And FieldName <> "PlayInfoID" Then
                    CourseDr(FieldName) = Str(ForCnt1)
                End If
            Next
            CourseDr.EndEdit()
            daCourseInfoA.Update(DsRalvaNia1, "T_CourseInfo")

            ''' T_ClubPar更新作業 '''
            ClubParyDr = DsRalvaNia1.T_ClubPar.Rows.Find(CourseID)
            If ClubParyDr Is Nothing Then
                ClubParyDr = DsRalvaNia1.T_ClubPar.NewRow()
                ClubParyDr("ID") = CourseID
                DsRalvaNia1.T_ClubPar.Rows.Add(ClubParyDr)
            End If

            ' Fields 35–72 fill the 38 T_ClubPar columns by position. A blank field leaves the
            ' existing value unchanged.
            For ForCnt1 = 0 To 37
                FieldName = DsRalvaNia1.T_ClubPar.Columns(ForCnt1).ColumnName
                If Str(ForCnt1 + 35) <> "" Then
                    ClubParyDr(FieldName) = Str(ForCnt1 + 35)
                End If
            Next
            ClubParyDr.EndEdit()
            daClubParA.Update(DsRalvaNia1, "T_ClubPar")

            ''' T_ClubHDCP更新作業 '''
            ClubHDCPDr = DsRalvaNia1.T_ClubHDCP.Rows.Find(CourseID)
            If ClubHDCPDr Is Nothing Then
                ClubHDCPDr = DsRalvaNia1.T_ClubHDCP.NewRow()
                ClubHDCPDr("ID") = CourseID
                DsRalvaNia1.T_ClubHDCP.Rows.Add(ClubHDCPDr)
            End If

            ' Fields 73–100 fill the 28 T_ClubHDCP columns. Here a blank field clears the column
            ' to DBNull, except ID, which stays as the lookup key.
            For ForCnt1 = 0 To 27
                FieldName = DsRalvaNia1.T_ClubHDCP.Columns(ForCnt1).ColumnName
                If Str(ForCnt1 + 73) <> "" Then
                    ClubHDCPDr(FieldName) = Str(ForCnt1 + 73)
                ElseIf FieldName <> "ID" Then
                    ClubHDCPDr(FieldName) = DBNull.Value
                End If
            Next
            ClubHDCPDr.EndEdit()
            daClubHDCP.Update(DsRalvaNia1, "T_ClubHDCP")

            ' Yardage関連なので隔離（苦しいが）
            ''' T_YardG1T◎, T_YardG2T◎更新作業
            If CourseDr("2Green") Then
                GetGreen = 2
            Else
                GetGreen = 1
            End If
            ' ForCnt1 becomes the running offset into yardage fields 101–324 and advances by 28
            ' per table. Green 1 tees 0–3 start at fields 101, 129, 157 and 185; green 2 tees 0–3
            ' start at 213, 241, 269 and 297.
            ForCnt1 = 0
            For GreenNo = 1 To GetGreen
                For Team = 0 To 3
                    Dim TableName As String = "T_YardG" & GreenNo & "T" & Team
                    YardageDataTable = DsRalvaNia1.Tables(TableName)
                    YardDr = YardageDataTable.Rows.Find(CourseID)
                    If YardDr Is Nothing Then
                        YardDr = YardageDataTable.NewRow()
                        YardDr("ID") = CourseID
                        YardageDataTable.Rows.Add(YardDr)
                    End If
                    ' As with the handicap table, a blank field becomes DBNull, except ID.
                    For ForCnt2 = 0 To 27
                        FieldName = DsRalvaNia1.Tables(TableName).Columns(ForCnt2).ColumnName
                        If Str(ForCnt1 + ForCnt2 + 101) <> "" Then
                            YardDr(FieldName) = Str(ForCnt1 + ForCnt2 + 101)
                        ElseIf FieldName <> "ID" Then
                            YardDr(FieldName) = DBNull.Value
                        End If
                    Next
                    YardDr.EndEdit()
                    ForCnt1 = ForCnt1 + 28
                Next
            Next
            daYardG1T0.Update(DsRalvaNia1, "T_YardG1T0")
            daYardG1T1.Update(DsRalvaNia1, "T_YardG1T1")
            daYardG1T2.Update(DsRalvaNia1, "T_YardG1T2")
            daYardG1T3.Update(DsRalvaNia1, "T_YardG1T3")

            ' For a one-green course, fields 213–324 are ignored and the green-2 tables are not
            ' saved.
            If GetGreen = 2 Then
                daYardG2T0.Update(DsRalvaNia1, "T_YardG2T0")
                daYardG2T1.Update(DsRalvaNia1, "T_YardG2T1")
                daYardG2T2.Update(DsRalvaNia1, "T_YardG2T2")
                daYardG2T3.Update(DsRalvaNia1, "T_YardG2T3")
            End If

            ''' T_CourseRate更新作業 '''
            CourseInfoTbl = DsRalvaNia1.Tables("T_CourseRate")
            CourseRateDr = CourseInfoTbl.Rows.Find(CourseID)
            If CourseRateDr Is Nothing Then
                CourseRateDr = CourseInfoTbl.NewRow()
                CourseRateDr("ID") = CourseID
                CourseInfoTbl.Rows.Add(CourseRateDr)
            End If

            ' Fields 325–376 fill the 52 T_CourseRate columns, ending at the last of the 377
            ' fields. Blank fields become DBNull.
            For ForCnt1 = 0 To 51
                FieldName = DsRalvaNia1.T_CourseRate.Columns(ForCnt1).ColumnName
                If Str(ForCnt1 + 325) <> "" Then
                    CourseRateDr(FieldName) = Str(ForCnt1 + 325)
                ElseIf FieldName <> "ID" Then
                    CourseRateDr(FieldName) = DBNull.Value
                End If
            Next
            CourseRateDr.EndEdit()
            daCourseRateA.Update(DsRalvaNia1, "T_CourseRate")

            ' Yardage関連なので隔離（苦しいが）終

            ' ＪＧＡコースマスターcsvデータを読み込み，CourseInfoを更新する
            If ImpMode = 0 Then
                ' Only the single-course import (mode 0) calls CiReadClubData for this ID.
                Call CiReadClubData(CourseID)
            End If
            Return 0 ' 正常終了
        Catch ex As Exception
            MsgBox("", , Err.Description)
            ' Any failure, including a conversion error on a numeric field, returns 10, so batch
            ' callers abort and restore the database.
            Return 10
        Finally     '例外の発生に関わらず処理する部分
            FileClose(1)
        End Try
    End Function

    ''' <summary>
    ''' Compares the fixed reference folder ClubUpDateFiles_Ref with the update-files folder under
    ''' the same fixed base path.
    ''' </summary>
    Private Sub btnCheckImportData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckImportData.Click
        Dim StrFolder As String
        StrFolder = "C:\RalvaNia_Project\ExpImp_Test\"
        CmpStringsOfTwoDir(StrFolder & "ClubUpDateFiles_Ref", StrFolder & GolfCourseUpdateFiles)
    End Sub
    ''' <summary>
    ''' Checks that every file in DirA also exists in DirB with identical decoded content, skipping
    ''' names that contain "％DELETE" or "％CLOSE" after the first character. It stops with a message
    ''' at the first missing or differing file, and otherwise reports how many files matched. Files
    ''' that exist only in DirB are not examined.
    ''' </summary>
    Private Sub CmpStringsOfTwoDir(ByRef DirA As String, ByRef DirB As String)
        Dim S1 As String = ""
        Dim S2 As String = ""
        Dim Str(2047) As Byte
        Dim OStrA As String = ""
        Dim OStrB As String = ""
        Me.Cursor = Cursors.WaitCursor
        If Not IO.Directory.Exists(DirA) Or Not IO.Directory.Exists(DirB) Then
            MsgBox("比較するフォルダがありません。")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' The trailing separator is needed by Dir and by the path concatenations below. Because
        ' the parameters are ByRef, the change would reach a caller's variable, but the caller
        ' shown passes expressions, which VB copies.
        If Not DirA.EndsWith("\") Then
            DirA = DirA & "\"
        End If
        If Not DirB.EndsWith("\") Then
            DirB = DirB & "\"
        End If
        S1 = Dir(DirA, FileAttribute.Normal)
        Dim cnt As Integer = 0
        While S1 <> ""
            If S1.IndexOf("％DELETE") > 0 Or S1.IndexOf("％CLOSE") > 0 Then
                S1 = Dir()
                Continue While
            End If
            If IO.File.Exists(DirB & S1) Then
                ' The shared buffer is decoded into OStrA before the second read overwrites it.
                ' Reversing these two steps would compare DirB's data with itself.
                Call CiRecoverCsvData(DirA & S1, Str)
                OStrA = System.Text.Encoding.GetEncoding(932).GetString(Str)
                Call CiRecoverCsvData(DirB & S1, Str)
                OStrB = System.Text.Encoding.GetEncoding(932).GetString(Str)
                If OStrA.CompareTo(OStrB) = 0 Then
                    cnt += 1
                    ' File.Exists does not disturb the Dir enumeration, so Dir() still continues
                    ' through DirA.
                    S1 = Dir()
                    Continue While
                Else
                    MsgBox(S1 & " のデータが異なります。")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            Else
                MsgBox(DirB & " にファイル「" & S1 & "」がありません。")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        End While
        MsgBox(cnt & " 個のファイルのデータが一致しました。")
        Me.Cursor = Cursors.Default
    End Sub
End Class
