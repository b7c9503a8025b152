' Handles backups, course-data replacement, imports and full-folder export for the application's
' Access database, RalvaNia.mdb, in the startup folder. DbCopyDataToBackup copies that file into
' TmpBkUpFile under a time-stamped name. Course replacement and import both copy the live file to
' OrgRalvaNia.mdb as a restore point, take a backup, bring in another database and copy the
' restore point back if that step fails. Both then reload the DsRalvaNia1 dataset. The export path
' lists drives and copies the startup folder's files, CompeDataFiles and Photo to the chosen one.
' Option Compare Text makes every string comparison here case-insensitive, including the
' drive-name tests.
Option Compare Text

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The twelve course-related tables, in the order in which CiDeleteCourseTables clears them and
    ''' CiRecoverRefCourseData refills them; each name must match both a DsRalvaNia1 table and a
    ''' table in the reference database.
    ''' </summary>
    Private CourseTables() As String = {"T_CourseInfo", "T_CourseRate", "T_ClubPar", "T_ClubHDCP", _
        "T_YardG1T0", "T_YardG1T1", "T_YardG1T2", "T_YardG1T3", "T_YardG2T0", "T_YardG2T1", "T_YardG2T2", "T_YardG2T3"}
    ''' <summary>
    ''' Backup name that DbCopyDataToBackup recognises as a special case: the file is named with
    ''' this text plus the timestamp, and no "_RalvaNia.mdb" suffix is added.
    ''' </summary>
    Private Const EndDataName As String = "終了時データ"
    ''' <summary>
    ''' Flag that tpgDB_Validating reads to decide whether the play-info search data must be rebuilt
    ''' when the database tab loses focus.
    ''' </summary>
    Private DbAnyActionToData As Boolean

#Region " Windows フォーム デザイナで生成されたコード "
    ''' <summary>
    ''' Filled by ShowHdDriveList with "name（type）" entries; btnIniSaveCurData_Click parses the
    ''' selected entry back into a drive name, so the two formats must stay in step.
    ''' </summary>
    Friend WithEvents lstDiskDrives As System.Windows.Forms.ListBox
    Friend WithEvents chkScoreTbls As System.Windows.Forms.CheckBox
    Friend WithEvents chkCourseTbls As System.Windows.Forms.CheckBox
    Friend WithEvents chkMeiboTbls As System.Windows.Forms.CheckBox
    Friend WithEvents chkInitTbls As System.Windows.Forms.CheckBox
    Friend WithEvents chkInitDeleteScoreDB As System.Windows.Forms.CheckBox
    Friend WithEvents pnlDbScoreDelete As System.Windows.Forms.Panel
    Friend WithEvents lblDBWarn2 As System.Windows.Forms.Label
#End Region

#Region "データベース処理関数"
#Region "データベースコピー"
    ''' <summary>
    ''' Copies RalvaNia.mdb into the TmpBkUpFile folder and returns True on success. The name
    ''' depends on BackUpFileName: empty, EndDataName, or any other text followed by the timestamp
    ''' and "_RalvaNia.mdb". Any exception, such as a missing source or a name with invalid path
    ''' characters, shows a message and returns False without rethrowing.
    ''' </summary>
    Public Function DbCopyDataToBackup(ByVal Time As Boolean, ByVal BackUpFileName As String) As Boolean
        '*****************************************************************************
        '機能： データベースコピー
        '   
        '引数： Time: FileNameにTime付加する
        '処理：
        '戻り： 
        '備考： 
        '
        '履歴： 99.08.28 
        '*****************************************************************************
        Dim BackUpFilePath As String, CopyFileName As String
        Dim myDir As IO.DirectoryInfo

        Dim NtTime As DateTime = DateTime.Now
        Dim NtTimeStr As String
        Dim jpCalendar As New System.Globalization.JapaneseCalendar()
        ' The year comes from the current culture's calendar, not from jpCalendar, so the year
        ' number depends on the user's regional settings.
        Dim cal As System.Globalization.Calendar = System.Globalization.CultureInfo.CurrentCulture.Calendar
        Dim NtYear As String, strNtYear As String, ShortNtYear As String

        Try
            NtYear = cal.GetYear(NtTime)
            ' Keeps only the last two characters of the year text, so a four-digit year
            ' contributes just its final two digits to the file name.
            ShortNtYear = NtYear.Substring(NtYear.Length - 2, 2)
            BackUpFilePath = RalvaNiaStartUpPath & "\TmpBkUpFile\"
            'ファイルのパスチェックを行う
            If Directory.Exists(BackUpFilePath) = False Then
                ' The folder is created on first use, so callers need not prepare it.
                myDir = Directory.CreateDirectory(BackUpFilePath)
            End If
            strNtYear = RalvaNiaStartUpPath & "\RalvaNia.mdb"
            If Time = True Then
                ' Format(n, "0#") pads to two digits: month 3, day 9, hour 7, minute 5 and second
                ' 0 give "03月09日07時05分00秒" after the two-digit year. Second-level precision keeps
                ' repeated backups on one day from overwriting each other.
                NtTimeStr = ShortNtYear & "年" & Format(NtTime.Month, "0#") & "月" & Format(NtTime.Day, "0#") & "日" & _
                            Format(NtTime.Hour, "0#") & "時" & Format(NtTime.Minute, "0#") & "分" & Format(NtTime.Second, "0#") & "秒"
            Else
                ' Without Time the name carries only the date, so a second backup with the same
                ' name on the same day replaces the first.
                NtTimeStr = ShortNtYear & "年" & Format(NtTime.Month, "0#") & "月" & Format(NtTime.Day, "0#") & "日"
            End If
            ' Because of Option Compare Text, a BackUpFileName that differs from EndDataName only
            ' in letter case still takes the EndDataName branch.
            Select Case BackUpFileName
                Case ""
                    ' An empty name always writes the same Prior_RalvaNia.mdb, so only the most
                    ' recent such backup is kept.
                    CopyFileName = BackUpFilePath & "Prior_RalvaNia.mdb"
                Case EndDataName
                    CopyFileName = BackUpFilePath & EndDataName & "_" & NtTimeStr
                Case Else
                    CopyFileName = BackUpFilePath & BackUpFileName & "_" & NtTimeStr & "_RalvaNia.mdb"
            End Select

            ' The overwrite flag is True, so an existing backup with the same computed name is
            ' replaced silently.
            File.Copy(strNtYear, CopyFileName, True)
            DbCopyDataToBackup = True
        Catch myException As Exception
            MsgBox("保存名が不適です。", , Err.Description)
            DbCopyDataToBackup = False
        End Try     '**エラー時処理

    End Function
    ''' <summary>
    ''' Runs when focus leaves the database tab. If DbAnyActionToData is set, it rebuilds the
    ''' play-info search data for all courses (argument -1) under a wait cursor.
    ''' </summary>
    Private Sub tpgDB_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpgDB.Validating

        If DbAnyActionToData = True Then    '変更を加えた場合処理
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            AddPlayInfoToCourseInfo(-1)     'All_PlayInfo検索データ作成
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End If

    End Sub
    ''' <summary>
    ''' The score-delete warning panel is shown only while the delete option is ticked.
    ''' </summary>
    Private Sub chkInitDeleteScoreDB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkInitDeleteScoreDB.CheckedChanged
        If chkInitDeleteScoreDB.Checked = True Then
            pnlDbScoreDelete.Visible = True
        Else
            pnlDbScoreDelete.Visible = False
        End If
    End Sub
#End Region
#End Region

#Region "ゴルフ場データ更新"
#Region "コースデータ入れ替え"
    ''' <summary>
    ''' Runs CourseInfoRecover under a wait cursor. CourseInfoRecover handles its own errors, so the
    ''' cursor is reset afterwards unless the application ends inside it.
    ''' </summary>
    Private Sub btnCourseInfoRecover_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles btnCourseInfoRecover.Click
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        CourseInfoRecover()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Marks every row of each course table as deleted in DsRalvaNia1, then pushes the deletions to
    ''' the database through that table's adapter from GetDataAdapter. Tables are processed one at a
    ''' time in CourseTables order, so a failure part-way leaves earlier tables already emptied. The
    ''' error is shown and then rethrown so that CiRecoverRefCourseData stops.
    ''' </summary>
    Private Sub CiDeleteCourseTables()
        ' コース関連テーブルの全行を削除する
        Dim MyDataAdapter As OleDbDataAdapter
        Dim MyRowIndex As Integer, TblIndex As Integer
        Dim MyTable As New DataTable()
        MyDataAdapter = New OleDbDataAdapter()
        Dim TableName As String

        Try
            For TblIndex = 0 To CourseTables.Length - 1
                TableName = CourseTables(TblIndex)
                MyTable = DsRalvaNia1.Tables(TableName)
                ' Delete on a row loaded from the database only marks it as deleted and keeps it
                ' in the collection, which keeps the ascending index valid while looping.
                For MyRowIndex = 0 To MyTable.Rows.Count - 1
                    MyTable.Rows(MyRowIndex).Delete()
                Next
                MyDataAdapter = GetDataAdapter(TableName)
                MyDataAdapter.Update(DsRalvaNia1, TableName)
            Next

        Catch myException As Exception
            MsgBox("", , Err.Description)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the course tables with the contents of the same tables read through cnTmp. It opens
    ''' the connection, clears the live tables, then streams each reference table row by row into
    ''' DsRalvaNia1 and saves it with that table's adapter. It returns False on any error, and the
    ''' caller restores RalvaNia.mdb from OrgRalvaNia.mdb. The connection is closed in Finally on
    ''' every path.
    ''' </summary>
    Private Function CiRecoverRefCourseData() As Boolean
        ' 参照用データベースのコース関連テーブルを現データベースに取り込む
        Dim MyCommand As OleDbCommand
        Dim ColumnName As String
        Dim MyDataAdapter As OleDbDataAdapter
        Dim MyReader As OleDbDataReader
        Dim FieldIndex As Integer
        Dim MyRow As DataRow
        Dim TblIndex As Integer
        Dim MyTable As New DataTable()
        MyDataAdapter = New OleDbDataAdapter()
        MyCommand = cnTmp.CreateCommand()
        Dim TableName As String

        Try
            MyCommand.Connection = cnTmp
            MyCommand.Connection.Open()
            ' All course rows are cleared before any reference row is read. CiDeleteCourseTables
            ' reports its own errors and passes them on, so a failed delete stops the import.
            CiDeleteCourseTables()
            For TblIndex = 0 To CourseTables.Length - 1
                TableName = CourseTables(TblIndex)
                MyTable = DsRalvaNia1.Tables(TableName)
                ' Brackets let table names be used as written, even if they contain characters an
                ' unquoted identifier could not.
                MyCommand.CommandText = "SELECT * FROM [" & MyTable.TableName & "]"
                MyReader = MyCommand.ExecuteReader()
                If MyReader.HasRows Then
                    Do While MyReader.Read()
                        MyRow = MyTable.NewRow()
                        For FieldIndex = 0 To MyReader.FieldCount - 1
                            ColumnName = MyReader.GetName(FieldIndex)
                            ' Only columns present in both the reader and the DataTable, and only
                            ' non-null values, are copied. Columns the reference lacks, or that
                            ' hold null, keep the DataTable's default for a new row.
                            If Not IsDBNull(MyReader(ColumnName)) AndAlso MyTable.Columns.Contains(ColumnName) Then
                                MyRow(ColumnName) = MyReader(ColumnName)
                            End If
                        Next
                        MyTable.Rows.Add(MyRow)
                    Loop
                End If
                ' The reader must be closed before the next table's ExecuteReader, because an
                ' OleDb connection allows one open reader at a time.
                MyReader.Close()
                MyDataAdapter = GetDataAdapter(MyTable.TableName)
                ' Update inserts the rows just added, since they are in the Added state.
                MyDataAdapter.Update(DsRalvaNia1, MyTable.TableName)
            Next
            CiRecoverRefCourseData = True

        Catch myException As Exception
            MsgBox("", , Err.Description)
            CiRecoverRefCourseData = False
        Finally
            MyCommand.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Swaps in the course data from RefRalvaNia.mdb. The steps run in this order: version check
    ''' via GetCourseVerNo (3 means already current), user confirmation, existence check on the
    ''' reference file, restore-point copy, time-stamped backup named "CourseData", copy of the
    ''' reference to TmpRalvaNia.mdb, version check of the database (must be 14), table swap, then
    ''' reload and refresh of names and lists. Any step that fails before the swap leaves
    ''' RalvaNia.mdb unchanged.
    ''' </summary>
    Private Sub CourseInfoRecover()
        Dim CourseDataFile As String = ""      ' 現在使用中のDB名
        Dim BkupQuestion As String
        Dim OrgDataDbMdb As String = ""
        Dim RefDataDbMdb As String = ""
        Dim TmpDataDbMdb As String = ""
        Dim Ans As Integer
        Dim MyOpenFileDialog As New OpenFileDialog()
        Try
            GetCourseVerNo()
            If CourseVerNo = 3 Then
                MsgBox("最新のコースデータがインストールされています。データを有効にするため、RalvaNia を一旦終了し、再度立ち上げて下さい。")
                Exit Sub
            End If
            BkupQuestion = "Ver7.7 で、コースデータが２０１８年の最新データに更新されましたが、新規インストールの場合以外、コースデータには反映されません。" & vbCrLf & vbCrLf
            BkupQuestion = BkupQuestion & "現在、古いコースデータがインストールされていますが、実行すると新しいコースデータに入れ替える事ができます。" & vbCrLf & vbCrLf
            BkupQuestion = BkupQuestion & "新しいコースデータで登録されているのは、「ゴルフ場名」、「住所」、「HP-URL」、「PAR］などで、" & vbCrLf
            BkupQuestion = BkupQuestion & "「HDCP」、「Yardage」、「JGAレート」は空白または古いデータのままです。" & vbCrLf & vbCrLf
            BkupQuestion = BkupQuestion & "従って、この入れ替え操作を実行すると、ユーザーが独自に入力した" & vbCrLf
            BkupQuestion = BkupQuestion & "「PAR］、「HDCP」、「Yardage」、「JGAレート」などのデータは再入力する必要があります。" & vbCrLf & vbCrLf
            BkupQuestion = BkupQuestion & "名称が変更されたゴルフ場のプレイ履歴や分析は新しいゴルフ場名で表示されます。" & vbCrLf & vbCrLf
            BkupQuestion = BkupQuestion & "この操作は任意です。実行する場合は、必ずバックアップを取ってから実行して下さい。" & vbCrLf & vbCrLf
            BkupQuestion = BkupQuestion & "実行しますか？"
            Ans = MsgBox(BkupQuestion, MsgBoxStyle.OkCancel, "ゴルフ場データを更新します。")
            If Ans = MsgBoxResult.Cancel Then   'キャンセル
                Exit Sub
            End If

            CourseDataFile = RalvaNiaStartUpPath & "\RalvaNia.mdb"
            OrgDataDbMdb = RalvaNiaStartUpPath & "\OrgRalvaNia.mdb"
            TmpDataDbMdb = RalvaNiaStartUpPath & "\TmpRalvaNia.mdb"
            RefDataDbMdb = RalvaNiaStartUpPath & "\RefRalvaNia.mdb"
            '選択された関連ファイル名
            If Dir(RefDataDbMdb) = "" Then '対応ファイルが存在しないとき
                MsgBox("「RefRalvaNia.mdb」が無いため実行できません。")
                Exit Sub
            End If

            ' OrgRalvaNia.mdb is the restore point used if the course swap fails. The Finally block
            ' deletes it on every path, so it exists only for the length of this call.
            File.Copy(CourseDataFile, OrgDataDbMdb, True)  '選択されたファイル名を対応名に変更してコピー
            If DbCopyDataToBackup(True, "CourseData") = False Then
                MsgBox("現データのバックアップが正常に出来なかった為、中止します。")
                Exit Sub
            End If
            '古いデータベースでデータを交換
            File.Copy(RefDataDbMdb, TmpDataDbMdb, True)
            Directory.SetCurrentDirectory(RalvaNiaStartUpPath)     '現在のディレクトリを格納したファイルのディレクトリに設定
            Directory.SetCurrentDirectory(RalvaNiaStartUpPath)     '２００９年バージョンから追加で
            ' The reference copy must pass this version check before any table is touched; if it
            ' fails, RalvaNia.mdb has not yet been changed.
            Ans = DbCheckDbVersion()
            If Ans <> 14 Then
                MsgBox("「RefRalvaNia.mdb」が異なるため実行できません。")
                Exit Sub
            Else
                ' On a failed swap, the pre-swap copy is written back over RalvaNia.mdb and the
                ' application ends immediately, so that no form state built from the partly
                ' changed tables is used.
                If CiRecoverRefCourseData() = False Then    'コースデータの入れ替え
                    File.Copy(OrgDataDbMdb, CourseDataFile, True)
                    MsgBox("コースデータの入れ替えが正常に処理できませんでした。" & vbCrLf & "データを元に戻し RalvaNia を終了します。")
                    End
                End If
            End If
            ' The dataset is reloaded first so that T_CourseInfo holds the new rows before play
            ' records are matched to it and the search lists are rebuilt.
            FillRalvaNia()               'ＤＢデータを表示クラスにセット
            AddPlayInfoToCourseInfo(-1)     'All_PlayInfo検索データ作成
            GetNewPlayClubNameByCourseId()
            CiSetKensakuKenMeiCombo()     ' コース情報コード順用の県名コンボボックスセット
            CiSetClubKensakuList()          ' コース名順用の県名コンボボックスセット
            MsgBox("コースデータを新しいデータに入れ替えました。" & vbCrLf & "データを有効にするため、RalvaNia を一旦終了し、再度立ち上げて下さい。")
            Exit Sub

        Catch myException As Exception
            MsgBox("エラーが発生し正常に処理できませんでした。", , Err.Description)
        Finally
            If OrgDataDbMdb <> "" Then
                If Dir(OrgDataDbMdb) <> "" Then File.Delete(OrgDataDbMdb)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' For each T_PlayInfo row, looks up its ClubID in T_CourseInfo with Rows.Find, which requires
    ''' a primary key on T_CourseInfo. On a match it copies ClubName and Furigana into the play
    ''' row's ClubName and ClubFurigana. Rows with no match keep their old names and raise one
    ''' message box each. All changes are saved in a single daPlayinfoA.Update after the loop, and
    ''' errors are shown but not rethrown.
    ''' </summary>
    Private Sub GetNewPlayClubNameByCourseId()
        ' 新しいコースデータ使用したプレイ履歴のゴルフ場名をコースデータから取得し
        ' プレイ履歴情報のゴルフ場名、フリガナに転記する
        Dim ClubID As Integer
        Dim MyRowIndex As Integer
        Dim MyRowCount As Integer
        Dim MyDrCourse As DataRow
        Dim ClubName As String
        Dim ClubFurigana As String
        Dim strErr As String = ""

        Try
            MyRowCount = DsRalvaNia1.T_PlayInfo.Rows.Count
            For MyRowIndex = 0 To MyRowCount - 1
                ClubID = DsRalvaNia1.T_PlayInfo.Rows(MyRowIndex)("ClubID")
                strErr = DsRalvaNia1.T_PlayInfo.Rows(MyRowIndex)("Clubname")
                MyDrCourse = DsRalvaNia1.T_CourseInfo.Rows.Find(ClubID)
                If MyDrCourse IsNot Nothing Then        'コースデータにある場合
                    ClubName = MyDrCourse("ClubName")
                    ClubFurigana = MyDrCourse("Furigana")
                    DsRalvaNia1.T_PlayInfo.Rows(MyRowIndex)("ClubName") = ClubName
                    DsRalvaNia1.T_PlayInfo.Rows(MyRowIndex)("ClubFurigana") = ClubFurigana
                Else        'コースデータにない場合
                    MsgBox("該当するゴルフ場名がありません。")
                End If
            Next

            daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")

        Catch myException As Exception
            MsgBox("GetNewPlayClubNameByCourseId() エラー", , Err.Description)
        Finally
        End Try

    End Sub
#End Region
#Region "第２版データのインポート"
    ''' <summary>
    ''' Imports tables from a user-chosen .mdb file. At least one of the course and score boxes must
    ''' be ticked, and each ticked box needs its own Yes. The live file is copied to
    ''' OrgRalvaNia.mdb, a backup is taken, the chosen file is copied to TmpRalvaNia.mdb, and
    ''' DbVersionUpDB receives all four checkbox states. When DbVersionUpDB returns False, the
    ''' restore point is copied back and no reload is done.
    ''' </summary>
    Private Sub btnIniImportTables_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles btnIniImportTables.Click
        Dim CourseDataFile As String = ""      ' 現在使用中のDB名
        Dim BkupQuestion As String
        Dim OrgDataDbMdb As String = ""
        Dim RefDataDbMdb As String = ""
        Dim TmpDataDbMdb As String = ""
        Dim Path As String
        Dim Ans As Integer
        Dim MyOpenFileDialog As New OpenFileDialog()
        Try
            If chkCourseTbls.Checked = False And chkScoreTbls.Checked = False Then
                MsgBox("インポートするデータにチェックマークを入れて下さい。")
                Exit Sub
            End If
            If chkCourseTbls.Checked = True Then
                BkupQuestion = "現在のコース情報データが、新しいデータで置き換えられます。" & vbCrLf & _
                               "実行には数分かかることがあります。　よろしいですか。"
                Ans = MsgBox(BkupQuestion, MsgBoxStyle.YesNo)
                If Ans = MsgBoxResult.No Then   'キャンセル
                    Exit Sub
                End If
            End If
            If chkScoreTbls.Checked = True Then
                BkupQuestion = "現在のスコアデータが、新しいデータで置き換えられます。" & vbCrLf & _
                               "実行には数分かかることがあります。　よろしいですか。"
                Ans = MsgBox(BkupQuestion, MsgBoxStyle.YesNo)
                If Ans = MsgBoxResult.No Then   'キャンセル
                    Exit Sub
                End If
            End If
            CourseDataFile = RalvaNiaStartUpPath & "\RalvaNia.mdb"
            OrgDataDbMdb = RalvaNiaStartUpPath & "\OrgRalvaNia.mdb"
            TmpDataDbMdb = RalvaNiaStartUpPath & "\TmpRalvaNia.mdb"

            Path = RalvaNiaStartUpPath
            MyOpenFileDialog.InitialDirectory = Path
            MyOpenFileDialog.Filter = "(*.mdb)|*.mdb"

            ' RefDataDbMdb stays empty unless the dialog is confirmed, and the existence check
            ' below decides whether to go on.
            If MyOpenFileDialog.ShowDialog() = DialogResult.OK Then
                RefDataDbMdb = MyOpenFileDialog.FileName
            End If
            '選択された関連ファイル名
            If Dir(RefDataDbMdb) = "" Then '対応ファイルが存在しないとき
                MsgBox("このデータは読出しができません。")
                Exit Sub
            End If

            ' The wait cursor set here is reset in Finally, so every early exit below restores the
            ' default cursor.
            Me.Cursor = Cursors.WaitCursor
            File.Copy(CourseDataFile, OrgDataDbMdb, True)  '選択されたファイル名を対応名に変更してコピー
            ' The empty name stores this backup as Prior_RalvaNia.mdb, overwriting the previous
            ' one.
            If DbCopyDataToBackup(True, "") = False Then
                MsgBox("現データのバックアップが正常に出来なかった為、中止します。")
                Exit Sub
            End If
            '古いデータベースでデータを交換
            File.Copy(RefDataDbMdb, TmpDataDbMdb, True)
            Directory.SetCurrentDirectory(RalvaNiaStartUpPath)     '現在のディレクトリを格納したファイルのディレクトリに設定
            If DbVersionUpDB(chkInitTbls.Checked, chkCourseTbls.Checked, chkMeiboTbls.Checked, chkScoreTbls.Checked) = True Then
                MsgBox("データがインポートされました。" & vbCrLf & "前のデータは本日の日付でバックアップしました。")
            Else
                File.Copy(OrgDataDbMdb, CourseDataFile, True)
                MsgBox("データのインポートが正常に処理できませんでした。")
                Exit Sub
            End If
            FillRalvaNia()               'ＤＢデータを表示クラスにセット
            DbListUpBackUpFile()        ' バックアップテーブルのリストアップ

            ' A successful import that included the initial-settings tables switches to the
            ' settings tab so the user can check the changed values.
            If chkInitTbls.Checked = True Then
                tabRalvaNia.SelectedTab = tpgInit
                MsgBox("データが変更されました。「設定」を確認してください。")
            End If
            Exit Sub

        Catch myException As Exception
            MsgBox("処理できませんでした。", , Err.Description)
        Finally
            If OrgDataDbMdb <> "" Then
                If Dir(OrgDataDbMdb) <> "" Then File.Delete(OrgDataDbMdb)
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
#End Region

#Region "外部メモリへ全データをコピー（アップグレード機能）"
    ''' <summary>
    ''' Clicking this label refreshes the list of target drives.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        ShowHdDriveList()
    End Sub
    ''' <summary>
    ''' Rebuilds lstDiskDrives from the drives that are ready. It skips CD-ROM, no-root-directory
    ''' and unknown types, and it skips "c:\" in any letter case because of Option Compare Text.
    ''' Each entry is the drive name plus its type in full-width parentheses, for example
    ''' "E:\（USBリムーバブルデバイス）". The warning label is set only when nothing is listed.
    ''' </summary>
    Private Sub ShowHdDriveList()
        '*****************************************************************************
        '機能： アクティブなディスクドライブ(CD-ROM以外)を見つけてリストアップ
        '   
        '引数：
        '処理：
        '戻り： 
        '備考： 
        '
        '履歴： 11.03.25 
        '*****************************************************************************
        Dim allDrives() As IO.DriveInfo = IO.DriveInfo.GetDrives()
        Dim DriveName As String
        Dim ColonNo As Integer
        Dim d As IO.DriveInfo
        Dim strDriveName As String = ""
        Dim DriveName2 As String = ""
        Dim DriveType2 As String = ""

        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            lstDiskDrives.Items.Clear()
            For Each d In allDrives
                ' ドライブの種類を調べる
                Select Case d.DriveType
                    Case IO.DriveType.CDRom
                        DriveType2 = "光ディスクドライブ(CD-ROM,DVD-ROMなど)"
                    Case IO.DriveType.Fixed
                        DriveType2 = "固定ディスク"
                    Case IO.DriveType.Network
                        DriveType2 = "ネットワークドライブ"
                    Case IO.DriveType.NoRootDirectory
                        DriveType2 = "ルートディレクトリではない"
                    Case IO.DriveType.Ram
                        DriveType2 = "RAMディスク"
                    Case IO.DriveType.Removable
                        DriveType2 = "USBリムーバブルデバイス"
                    Case IO.DriveType.Unknown
                        DriveType2 = "不明"
                End Select

                If d.IsReady = True And (d.DriveType = IO.DriveType.CDRom Or d.DriveType = IO.DriveType.NoRootDirectory _
                            Or d.DriveType = IO.DriveType.Unknown) = False Then
                    ColonNo = d.Name.IndexOf(":")
                    ' Mono lists mount points ("/", "/media/usb") in place of drive letters.
                    If ColonNo > 0 Or d.Name.StartsWith("/") Then
                        DriveName = d.Name
                        If DriveName <> "c:\" Then
                            lstDiskDrives.Items.Add(DriveName & "（" & DriveType2 & "）")    '保存先のディスクドライブをリストアップ
                        End If
                    End If

                End If
            Next d
            If lstDiskDrives.Items.Count = 0 Then
                lblDBWarn2.Text = "バックアップ保存する外部メモリ又はディスクが接続されていません。"
            Else
                lblDBWarn2.Text = ""
            End If

        Catch myException As Exception
            MsgBox("ShowHdDriveList()エラー", , Err.Description)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Copies all program data to the drive selected in lstDiskDrives, except in sample-data mode
    ''' (UserDataMode 1). It recovers the drive name from the list text, confirms with the user,
    ''' builds the destination folder name and hands it to BackUpAllData. Errors are shown, and
    ''' Finally resets the cursor on every exit.
    ''' </summary>
    Private Sub btnIniSaveCurData_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles btnIniSaveCurData.Click
        '*****************************************************************************
        '機能： 現在のデータベースの全データ保存
        '   
        '引数：
        '処理：
        '戻り： 
        '備考： RalvaNia.exe
        '       *.mdb
        '       photo
        '
        '履歴： 11.03.21 
        '*****************************************************************************
        Dim DriveName As String = ""
        Dim ColonNo As Integer
        Dim strDriveName As String = ""
        Dim DestFolder As String
        Dim StartFolder As String

        Try
            If UserDataMode = 1 Then  'サンプルデータのとき処理しない
                MsgBox("サンプルデータでは実行できません。")
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            strDriveName = lstDiskDrives.SelectedItem
            If strDriveName = Nothing Then
                MsgBox("保存先のドライブを選択してください。")
                Exit Sub
            End If
            ' For "E:\（固定ディスク）" the colon is at index 1, so DriveName becomes "E". For
            ' "/media/usb（...）" the full-width parenthesis index is used instead, giving
            ' "/media/usb".
            ColonNo = strDriveName.IndexOf(":")
            ' A mount point (Mono) is the text before "（".
            If strDriveName.StartsWith("/") Then ColonNo = strDriveName.IndexOf("（")
            If ColonNo > 0 Then
                DriveName = strDriveName.Substring(0, ColonNo)      '保存先のドライブ
            Else
                MsgBox("保存先のドライブ名が不正です。")
                Exit Sub
            End If

            If DriveName = "" Then
                MsgBox("保存先のドライブを選択してください。")
                Exit Sub
            End If

            ' Under Option Compare Text this also matches "D", so any D drive asks for an extra
            ' confirmation, because an external disk is the recommended target.
            If DriveName = "d" Then
                If MsgBox("保存先は外部ディスクが推奨です。D:ドライブに保存しますか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                    Exit Sub
                End If
            Else
                If MsgBox("RalvaNia の全データを、" & DriveName & ":ドライブに保存します。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                    Exit Sub
                End If
            End If

            ' StartFolder is the last path segment after either separator, for example "RalvaNia"
            ' from "C:\RalvaNia".
            Dim sIndex As Integer = RalvaNiaStartUpPath.LastIndexOfAny("\/".ToCharArray)
            StartFolder = RalvaNiaStartUpPath.Substring(1 + sIndex)
            ' Example: with RalvaNiaStartUpPath "C:\RalvaNia" and drive "E", the target is
            ' "E:\RalvaNia_V920\". The trailing backslash is required because BackUpAllData appends
            ' file names directly.
            DestFolder = If(DriveName.StartsWith("/"), DriveName.TrimEnd("/"c) & "/", DriveName & ":\") & StartFolder & "_V" & "9.2.0".Replace(".", "") & "\"

            BackUpAllData(DestFolder)
            Exit Sub

        Catch myException As Exception
            MsgBox("バックアップ保存中にエラーが発生しました。", , Err.Description)

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Copies the top-level files of the startup folder to DestPath, then everything in
    ''' CompeDataFiles, then Photo if that folder exists. It creates each destination folder as
    ''' needed and overwrites existing files. Subfolders other than these two are not copied. An
    ''' error stops the copy where it occurred, leaving earlier files in place, and shows a message
    ''' instead of the success notice.
    ''' </summary>
    Private Sub BackUpAllData(ByVal DestPath As String)
        Dim filepath() As String
        Dim Path2 As String
        Dim myDir As IO.DirectoryInfo
        Dim myFile As String = ""
        Dim DestPhoto As String

        Try
            'ファイルのパスチェックを行う
            If Directory.Exists(DestPath) = False Then
                myDir = Directory.CreateDirectory(DestPath)
            End If
            filepath = IO.Directory.GetFiles(RalvaNiaStartUpPath)      '* ディレクトリのファイル名を取得  

            For Each myFile In filepath
                File.Copy(myFile, DestPath & System.IO.Path.GetFileName(myFile), True)
            Next

            Path2 = DestPath & "CompeDataFiles\"
            If Directory.Exists(Path2) = False Then
                myDir = Directory.CreateDirectory(Path2)
            End If

            ' GetFiles throws if CompeDataFiles is missing in the startup folder. The Catch then
            ' ends the backup after the top-level files have already been copied.
            filepath = IO.Directory.GetFiles(RalvaNiaStartUpPath & "\CompeDataFiles")      '* ディレクトリのファイル名を取得  

            For Each myFile In filepath
                File.Copy(myFile, Path2 & System.IO.Path.GetFileName(myFile), True)
            Next

            ' Photo is optional: when it is absent, the jump skips only the photo copy and still
            ' shows the success message.
            If Directory.Exists(RalvaNiaStartUpPath & "\Photo") = False Then
                GoTo L_NoPhoto
            End If

            DestPhoto = DestPath & "Photo\"
            If Directory.Exists(DestPhoto) = False Then
                myDir = Directory.CreateDirectory(DestPhoto)
            End If

            filepath = IO.Directory.GetFiles(RalvaNiaStartUpPath & "\Photo")      '* ディレクトリのファイル名を取得  

            For Each myFile In filepath
                File.Copy(myFile, DestPhoto & System.IO.Path.GetFileName(myFile), True)
            Next
L_NoPhoto:      ' Photoを更新しないとき

            MsgBox("全データを、" & DestPath & " に保存しました。")

        Catch myException As Exception
            MsgBox("バックアップ保存中にエラーが発生しました。", , Err.Description)
        End Try

    End Sub
#End Region

End Class
