' Backs up and restores the application's Access database file, and also runs bulk maintenance on
' its play data and drives the club-search filter controls. Backup copies the live RalvaNia.mdb in
' RalvaNiaStartUpPath to a .mdb file the user picks. Restore first keeps a rollback copy
' (OrgRalvaNia.mdb) and a DbCopyDataToBackup copy. It then puts the chosen file, or a rebuilt
' template when the data is old, over the live file, reloads with FillRalvaNia, and checks that
' the data mode and user or compe name match the ones read before the swap, copying the rollback
' back otherwise. The deletion and date-shift handlers either edit DsRalvaNia1 tables and push
' them through the data adapters or send DELETE statements on cnRalvaNia. The club-search handlers
' all end in CiSetClubKensakuFilter, and most do so only once FormLoadCompleted is True. Option
' Compare Text makes the string comparisons here case-insensitive, so ".MDB" passes the extension
' checks and name matches ignore case.
Option Compare Text

Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region " 変数定義 "
    ''' <summary>
    ''' While this is False, the club-search event handlers below skip CiSetClubKensakuFilter, so
    ''' events raised while controls are filled do not apply a filter.
    ''' </summary>
    Dim FormLoadCompleted As Boolean
#End Region

    Friend WithEvents txtDelAllPlayDataForSmpTo As System.Windows.Forms.TextBox
    Friend WithEvents txtDelAllPlayDataForSmpFrom As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Opened only by btnInitDeleteDB_Click for its DELETE statements and closed again in that
    ''' method's Finally.
    ''' </summary>
    Friend WithEvents cnRalvaNia As System.Data.OleDb.OleDbConnection
    Friend WithEvents rbtnClubKensakuRireki As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnClubKensakuKenbetu As System.Windows.Forms.RadioButton
    Friend WithEvents cmbClubKensakuKen As System.Windows.Forms.ComboBox
    Friend WithEvents dtpInitDateToDelete As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbtnInitDeleteByDate As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnInitDeleteAll As System.Windows.Forms.RadioButton
    Friend WithEvents chkInitDeleteMeiboDB As System.Windows.Forms.CheckBox
    Friend WithEvents chkInitDeleteCourseDB As System.Windows.Forms.CheckBox
    Friend WithEvents btnShowLastScore As System.Windows.Forms.Button
    Friend WithEvents tpgEnd As System.Windows.Forms.TabPage

#Region " 今年度追加データのバックアップ "
    ''' <summary>
    ''' Copies RalvaNia.mdb to a file the user picks, forcing the .mdb extension and asking before
    ''' overwriting.
    ''' </summary>
    Private Sub CopyMdbDataFile()
        'Mdbファイルのバックアップを行う
        '
        Dim StartUpPath As String = ""
        Dim BkUpFileName As String = ""
        Dim OrgCompeName, CompeOfName As String
        Dim NewBkUpFileName As String = ""
        Dim CommpeNameLen As Integer
        Dim FileExpansion As String

        ' An open dialog is used as the save picker; CheckFileExists is turned off below so a new
        ' file name can be typed.
        Dim FDlg As OpenFileDialog = New OpenFileDialog()

        '------------------------------------------
        OrgCompeName = ""
        CompeOfName = ""

        Try
            Cursor = System.Windows.Forms.Cursors.WaitCursor

            'ファイル保存ダイヤログを表示
            BkUpFileName = ""

            MsgBox("バックアップ先のドライブとフオルダを選択し、ファイル名を入力して下さい。" & vbCrLf & _
                   "バックアップ先のドライブには、外部の記憶装置を指定することをお薦めします。")

            FDlg.FileName = ""                  'ファイル名を取得
            ' In mode 3, which the restore checks treat as competition data, the current compe
            ' name plus "_BkUp" is offered as the default name, e.g. a compe named Spring gives
            ' Spring_BkUp.
            If UserDataMode = 3 Then
                '現在のコンペを取得しファイル名に既定値として入れる
                CompeOfName = GetCurMbCompeName()
                If CompeOfName <> "" Then
                    OrgCompeName = CompeOfName & "_BkUp"
                    FDlg.FileName = OrgCompeName
                End If
            End If
            FDlg.CheckFileExists = False
            If FDlg.ShowDialog() = DialogResult.OK Then
                BkUpFileName = FDlg.FileName
            End If
            ' Cancelling the dialog leaves BkUpFileName empty, which ends the backup here.
            If BkUpFileName = "" Then
                MsgBox("バックアップを中止します。")
                Exit Sub
            End If

            '拡張子がない時、'mdb'を設定する
            If BkUpFileName <> "" Then
                CommpeNameLen = BkUpFileName.LastIndexOf(".")  '拡張子の'.'位置を求める
                ' A dot only counts as an extension dot when it comes after the last backslash.
                ' C:\bk\golf.txt has its dot at 10 and its last backslash at 5, so it becomes
                ' C:\bk\golf.mdb. In C:\bk.2\golf the only dot is in the folder name, so .mdb is
                ' appended.
                If CommpeNameLen > 0 AndAlso CommpeNameLen > BkUpFileName.LastIndexOf("\") Then
                    FileExpansion = BkUpFileName.Substring(CommpeNameLen) '拡張子取得
                    ' Under Option Compare Text ".MDB" equals ".mdb", so an upper-case extension
                    ' is kept without the message.
                    If FileExpansion <> ".mdb" Then
                        MsgBox("拡張子は自動的に 'mdb' が付けられます。")
                        BkUpFileName = BkUpFileName.Substring(0, CommpeNameLen) & ".mdb"
                    End If
                Else
                    ' With no dot in the file name the extension is appended: C:\bk\golf becomes
                    ' C:\bk\golf.mdb.
                    BkUpFileName = BkUpFileName & ".mdb"
                End If
            End If
            '______________________________________
            Dim Path2name As Integer
            Dim MainSrcFilePath As String
            '"\"位置取得
            Path2name = BkUpFileName.LastIndexOf("\")
            ' Path2name is the last backslash. The folder part keeps its trailing backslash and
            ' the bare file name is split off, e.g. C:\bk\golf.mdb gives C:\bk\ and golf.mdb for
            ' CheckSameFileName.
            StartUpPath = BkUpFileName.Substring(0, Path2name) & "\"
            NewBkUpFileName = BkUpFileName.Substring(Path2name + 1)

            '同名ファイルの有無の検査
            If CheckSameFileName(NewBkUpFileName, StartUpPath) Then
                ' When a file of that name already exists, Cancel stops here. OK goes on to
                ' File.Copy, which overwrites because it is called with overwrite True.
                If MsgBox("同名のバックアップファイルがあります。上書きしますか？", MsgBoxStyle.OkCancel) = vbCancel Then
                    Exit Sub
                End If
            End If
            ' The source is always the live RalvaNia.mdb in RalvaNiaStartUpPath, whatever name the
            ' backup receives.
            MainSrcFilePath = RalvaNiaStartUpPath & "\" & "RalvaNia.mdb"
            '.......................................................................
            System.IO.File.Copy(MainSrcFilePath, BkUpFileName, True)

            '.......................................................................
            MsgBox("RalvaNia のデータを「" & BkUpFileName & "」に保存しました。")

        Catch ex As Exception
            ' Err.Description is shown as the message box title, not in the message body.
            MsgBox("データのバックアップ中にエラーが発生しました。", MsgBoxStyle.OkOnly, Err.Description)

        Finally
            ' Finally also runs on the early Exit Sub paths, so the wait cursor is reset on every
            ' exit.
            Cursor = System.Windows.Forms.Cursors.Default

            FileClose(1)
        End Try
    End Sub

    ''' <summary>
    ''' Reads LastBkUpPath.txt line by line and returns the lines joined, each followed by vbCrLf.
    ''' It returns "" when the file is missing or reading fails, after showing the error. The caller
    ''' trims the trailing CR/LF, so a one-line file holding E:\backup yields E:\backup.
    ''' </summary>
    Private Function GetLastBkUpPath() As String
        Dim Pathxt As String = ""
        Dim PathLine As String = ""
        Dim PathFilename As String = RalvaNiaStartUpPath & "\" & "LastBkUpPath.txt"

        Try
            If Not File.Exists(PathFilename) Then
                Return ""
            End If

            ' Uses file number 1, which the Finally closes on both the normal and the error path.
            FileOpen(1, PathFilename, OpenMode.Input)
            Do Until EOF(1)
                PathLine = LineInput(1)
                Pathxt = Pathxt & PathLine & vbCrLf
            Loop

            Return Pathxt

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            Return ""
        Finally
            FileClose(1)
        End Try

    End Function

    ''' <summary>
    ''' Restores the live RalvaNia.mdb from a chosen backup; every path that rejects the data after
    ''' the live file was replaced copies OrgRalvaNia.mdb back.
    ''' </summary>
    Private Sub btnReadBackUpData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadBackUpData.Click
        Dim FDlg As OpenFileDialog = New OpenFileDialog()
        Dim FileExpansion As String
        Dim BkUpPath As String = ""
        Dim CommpeNameLen As Integer
        Dim LastBkUpPath As String
        Dim CurMbUserName, MbUserName As String
        Dim CurCompeName, CompeName As String
        Dim dtFile As DateTime
        Dim compRes As Integer
        Dim OrgRalvaNiaDB As String = ""
        Dim BackUpFileDB As String = ""
        Dim OrgRalvaNia As String = ""
        Dim RefRalvaNia As String
        ' Set just before RalvaNia.mdb is overwritten. The Catch copies OrgRalvaNia.mdb back only
        ' when it is True, so errors before that point leave the live file alone.
        Dim LiveReplaced As Boolean = False

        '------------------------------------------
        Try
            ' RefRalvaNia.mdb is the template used to rebuild old data, OrgRalvaNia.mdb is the
            ' rollback copy of the live file, and TmpRalvaNia.mdb receives the chosen backup.
            RefRalvaNia = RalvaNiaStartUpPath & "\" & "RefRalvaNia.mdb"
            OrgRalvaNiaDB = RalvaNiaStartUpPath & "\" & "RalvaNia.mdb"
            OrgRalvaNia = RalvaNiaStartUpPath & "\" & "OrgRalvaNia.mdb"
            BackUpFileDB = RalvaNiaStartUpPath & "\" & "TmpRalvaNia.mdb"  'BackUp File

            BkUpPath = ""
            FDlg.CheckFileExists = False

            ' Trims the CR/LF that GetLastBkUpPath appends to each line, so Directory.Exists gets
            ' a bare path.
            LastBkUpPath = GetLastBkUpPath().TrimEnd(ControlChars.Cr, ControlChars.Lf)    '前回のバックアップ先を取得
            If LastBkUpPath <> "" Then
                ' If the saved folder is gone, for example on a detached drive, the user may
                ' continue; the dialog then opens without a preset folder.
                If IO.Directory.Exists(LastBkUpPath) Then
                    FDlg.InitialDirectory = LastBkUpPath
                Else
                    If MsgBox("前回バックアップ保存したディスク又はパスがありません。続けますか？", MsgBoxStyle.YesNo) = vbNo Then
                        Exit Sub
                    End If
                End If
            End If

            If FDlg.ShowDialog() = DialogResult.OK Then
                BkUpPath = FDlg.FileName
            End If

            If BkUpPath = "" Then
                MsgBox("読出しを中止します。")
                Exit Sub
            End If

            If MsgBox("バックアップデータで上書き変更されます。よろしいですか。", MsgBoxStyle.YesNo) = vbNo Then
                Exit Sub
            End If

            ' CheckFileExists is off, so a typed name that does not exist can reach here; Dir
            ' returns "" for it.
            If Dir(BkUpPath) = "" Then
                MsgBox("このバックアップデータは読出しができません。")
                Exit Sub
            End If
            CommpeNameLen = BkUpPath.LastIndexOf(".")  '拡張子の'.'位置を求める
            ' A name with no dot skips this check; any other extension than .mdb
            ' (case-insensitive) is rejected.
            If CommpeNameLen > 0 Then
                FileExpansion = BkUpPath.Substring(CommpeNameLen) '拡張子取得
                If FileExpansion <> ".mdb" Then
                    MsgBox("このバックアップデータはRalvaNia のデータではありません。")
                    Exit Sub
                End If
            End If

            dtFile = File.GetLastWriteTime(BkUpPath)

            '__________________________________

            '現在のコンペ情報のチェック
            CurMbUserName = GetCurMbUserName()
            ' The user and compe names of the data loaded before the swap are captured here and
            ' compared with the restored data after FillRalvaNia.
            CurCompeName = GetCurMbCompeName()

            '現データをコピーする　
            System.IO.File.Copy(OrgRalvaNiaDB, OrgRalvaNia, True)

            '........................................
            If Not DbCopyDataToBackup(True, "") Then
                ' Failing here stops before the live file is touched; Finally still deletes the
                ' OrgRalvaNia.mdb copy made just above.
                MsgBox("現データのバックアップが正常に出来なかった為、中止します。")
                Exit Sub
            End If
            '--------------------------------------
            System.IO.File.Copy(BkUpPath, BackUpFileDB, True)
            '---------------------------------------------
            Directory.SetCurrentDirectory(RalvaNiaStartUpPath)

            'バージョンチェック
            compRes = DbCheckDbVersion()
            ' DbCheckDbVersion's result picks the path: below 0 rejects the file; 0 to 13 takes
            ' the rebuild path (e.g. 9); 14 or more copies the backup straight over the live file
            ' (e.g. 14).
            If compRes < 0 Then
                'DBのバージョンが新しすぎる時、Error
                MsgBox("このバックアップデータは、新しいバージョンでは使用できません。")
                Exit Sub

            Else
                Cursor = System.Windows.Forms.Cursors.WaitCursor

                ' Rebuild path: the user must agree, the template RefRalvaNia.mdb must exist, and
                ' DbVersionUpDB must succeed.
                If compRes < 14 Then
                    'DBのバージョンが古い時、バージョンアップする

                    If MsgBox("古いバージョンで作成されたデータのため、" & vbCrLf & _
                              "データをバージョンアップ（再構築）して読出します。" & vbCrLf & _
                              "多少時間がかかります。よろしいですか。", MsgBoxStyle.OkCancel) = vbCancel Then
                        Cursor = System.Windows.Forms.Cursors.Default
                        Exit Sub
                    End If

                    If Not File.Exists(RefRalvaNia) Then
                        'ファイルがない時は終了
                        MsgBox("必要なファイル(RefRalvaNia.mdb)がないためバージョンアップできません。")
                        ' Exits before the template copy, so RalvaNia.mdb is still the original.
                        Exit Sub
                    End If
                    ' Set before the copy, so an exception raised by the copy itself also triggers
                    ' the rollback in Catch.
                    LiveReplaced = True
                    ' The live file becomes the template and is loaded with FillRalvaNia before
                    ' DbVersionUpDB runs.
                    System.IO.File.Copy(RefRalvaNia, OrgRalvaNiaDB, True)
                    '
                    FillRalvaNia()
                    If Not DbVersionUpDB(True, True, True, True) Then
                        ' When DbVersionUpDB returns False, the saved original is copied back and
                        ' reloaded before exiting.
                        System.IO.File.Copy(OrgRalvaNia, OrgRalvaNiaDB, True)
                        FillRalvaNia()
                        MsgBox("データのバージョンアップが正常に処理できませんでした。")
                        Cursor = System.Windows.Forms.Cursors.Default
                        Exit Sub
                    End If
                Else
                    LiveReplaced = True
                    ' Version 14 or newer needs no rebuild, so the chosen backup file replaces the
                    ' live file directly.
                    System.IO.File.Copy(BkUpPath, OrgRalvaNiaDB, True)
                    Directory.SetCurrentDirectory(RalvaNiaStartUpPath)
                End If
            End If
            ' The reload makes GetCurMbUserName, GetCurMbCompeName and GetUserDataMode report on
            ' the restored data.
            FillRalvaNia()

            '__________________________________________________
            MbUserName = GetCurMbUserName()
            CompeName = GetCurMbCompeName()
            '------------------------------------------
            If GetUserDataMode() = 2 Then
                ' Mode-2 restored data is rejected while UserDataMode is 3, and otherwise accepted
                ' only if its user name equals the one captured before the swap. Mode-3 data needs
                ' UserDataMode 3 and a matching compe name. Any other mode is rejected.
                If UserDataMode = 3 Then
                    MsgBox("読出されたデータはコンペデータではありません。　読出しを中止します。")
                    GoTo ErrBkUp
                End If

                If MbUserName = CurMbUserName Then
                    GoTo OkBkUp
                Else
                    MsgBox("他のユーザーデータです。" & "読出しを中止します。")
                    GoTo ErrBkUp
                End If
            ElseIf GetUserDataMode() = 3 Then
                If UserDataMode = 3 Then
                    If CompeName = CurCompeName Then
                        GoTo OkBkUp
                    Else
                        MsgBox("読出されたデータは異なるコンペデータです。　読出しを中止します。")
                        GoTo ErrBkUp
                    End If
                Else
                    MsgBox("読出されたデータはコンペデータです。　読出しを中止します。")
                    GoTo ErrBkUp
                End If
                '.........................................................................................................
            Else    '不明データ

                MsgBox("読出しを中止します。")
                GoTo ErrBkUp
            End If

' On success the restored file stays live. The user is told to restart, the end tab is shown, and
' Exit Sub skips the rollback under ErrBkUp.
OkBkUp:
            MsgBox("現在のデータをバックアップデータで置換しました。" & vbCrLf & _
                  "RalvaNia を一旦終了し、再起動してください。")
            tabRalvaNia.SelectedTab = tpgEnd
            Exit Sub

ErrBkUp:
            ' Every rejection jumps here: the pre-restore copy replaces the live file and the
            ' dataset is reloaded from it.
            System.IO.File.Copy(OrgRalvaNia, OrgRalvaNiaDB, True)
            FillRalvaNia()

            '................................................................................
        Catch ex As Exception
            Cursor = System.Windows.Forms.Cursors.Default
            MsgBox("データが異常なため、正常に処理できませんでした。")
            ' Rollback happens only once the live file was overwritten. Earlier failures, such as
            ' a bad dialog path, leave RalvaNia.mdb untouched.
            If LiveReplaced Then
                System.IO.File.Copy(OrgRalvaNia, OrgRalvaNiaDB, True)
                FillRalvaNia()
            End If
        Finally
            ' The rollback copy is removed on every exit, success included, so it never outlives a
            ' single restore.
            If Dir(OrgRalvaNia) <> "" Then
                File.Delete(OrgRalvaNia)
            End If
            Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Scans RalvaNiaStartUpPath\TmpBkUpFile\ for a file named InputName, case-insensitively under
    ''' Option Compare Text. Any error returns True, so a failed scan reads as "name already used".
    ''' </summary>
    Private Function CheckSameBackUpName(ByVal InputName As String) As Boolean
        Dim StartUpPath As String
        Dim Files As String = ""

        Try
            StartUpPath = RalvaNiaStartUpPath & "\" & "TmpBkUpFile\"
            '..........................................
            Files = Dir(StartUpPath, FileAttribute.Normal)
            Do While Files <> ""
                If InputName = Files Then
                    Return True
                End If
                Files = Dir()

            Loop
            Return False

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Leaves the database page by switching the main tab to the score page.
    ''' </summary>
    Private Sub btnDbEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDbEnd.Click
        Me.tabRalvaNia.SelectedTab = Me.tpgScore
    End Sub

    Private Sub btnInitDeleteDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInitDeleteDB.Click
        '選択された指定データを削除する
        Dim Cmd As OleDbCommand = cnRalvaNia.CreateCommand()
        Dim DelLimit As Date
        Dim i, RowCount As Integer

        Try
            ' At least one of the three data kinds must be ticked before anything is deleted.
            If chkInitDeleteCourseDB.Checked = False And chkInitDeleteMeiboDB.Checked = False And chkInitDeleteScoreDB.Checked = False Then
                MsgBox("削除するデータにチェックマークを入れて下さい。")
                Exit Sub
            End If

            If chkInitDeleteCourseDB.Checked = True Then
                If MsgBox("コース情報データを全て削除します。よろしいですか。", MsgBoxStyle.OkCancel) = vbCancel Then
                    Exit Sub
                End If
            End If
            If chkInitDeleteScoreDB.Checked = True Then
                If MsgBox("スコアデータを削除します。よろしいですか。", MsgBoxStyle.OkCancel) = vbCancel Then
                    Exit Sub
                End If
            End If
            Cursor = System.Windows.Forms.Cursors.WaitCursor

            'バックアップを作る
            If Not DbCopyDataToBackup(True, "") Then
                ' A backup of the current data is made before any deletion; if it fails, nothing
                ' is deleted.
                MsgBox("現データのバックアップが正常に出来なかった為、中止します。")
                Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If

            Cmd.Connection = cnRalvaNia
            ' One open connection serves every DELETE below; Finally closes it, and Close on a
            ' connection that was never opened does nothing.
            Cmd.Connection.Open()

            'コースDB削除
            If chkInitDeleteCourseDB.Checked = True Then

                ' Each table named in CourseTables is emptied completely, with no WHERE clause.
                For i = 0 To CourseTables.Length - 1
                    Cmd.CommandText = "DELETE FROM " & CourseTables(i)
                    Cmd.ExecuteNonQuery()
                Next i
            End If

            '名簿DB削除
            If chkInitDeleteMeiboDB.Checked = True Then

                For i = 0 To MeiboTables.Length - 1
                    Cmd.CommandText = "DELETE FROM " & MeiboTables(i)
                    Cmd.ExecuteNonQuery()
                Next i
            End If

            'スコアDB削除
            If chkInitDeleteScoreDB.Checked = True Then
                ' Score data is deleted either in full, table by table, or by date through the
                ' dataset when rbtnInitDeleteByDate is chosen.
                If rbtnInitDeleteAll.Checked Then

                    For i = 0 To ScoreTables.Length - 1
                        Cmd.CommandText = "DELETE FROM " & ScoreTables(i)
                        Cmd.ExecuteNonQuery()
                    Next i

                ElseIf rbtnInitDeleteByDate.Checked = True Then
                    'スコアデータの内指定日を削除する　
                    DelLimit = dtpInitDateToDelete.Value  '「　まで削除」

                    ' Rows whose Date is strictly earlier than the picker's full Value, time of
                    ' day included, are marked deleted; rows with a null Date are kept. Delete
                    ' only marks rows that were loaded from the database, so the indexes stay
                    ' valid during the loop. daPlayinfoA.Update then sends the deletions before
                    ' ScCleanGarbageFromPlayTables runs.
                    RowCount = DsRalvaNia1.T_PlayInfo.Rows.Count

                    For i = 0 To RowCount - 1
                        If IsDBNull(DsRalvaNia1.T_PlayInfo.Rows(i)("Date")) Then
                            Continue For
                        End If
                        If CType(DsRalvaNia1.T_PlayInfo.Rows(i)("Date"), Date) < DelLimit Then
                            DsRalvaNia1.T_PlayInfo.Rows(i).Delete()
                        End If
                    Next i
                    daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")
                    ScCleanGarbageFromPlayTables()

                End If
            End If

            ' The dataset is reloaded after the direct SQL deletes, then DbListUpBackUpFile
            ' refreshes the backup list.
            FillRalvaNia()

            DbListUpBackUpFile()
            MsgBox("データの削除が正常に終了しました。")

        Catch ex As Exception
            MsgBox("データの削除中にエラーが発生しました。。")
        Finally
            Cmd.Connection.Close()

            Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Entering the panel sets DbAnyActionToData to True.
    ''' </summary>
    Private Sub pnlDB2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlDB2.Enter
        DbAnyActionToData = True
    End Sub

    ''' <summary>
    ''' Shifts every non-null Date in T_PlayInfo and T_PlayName by the whole number of years in
    ''' txtAddYearToAll. An entry of 2 turns 2019-05-03 into 2021-05-03, and -1 moves dates back a
    ''' year. AddYears turns Feb 29 into Feb 28 in a non-leap target year. Non-numeric text throws
    ''' in CType and is only reported. Each table is saved through its own adapter before
    ''' FillRalvaNia reloads.
    ''' </summary>
    Private Sub btnAddYearToAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddYearToAll.Click
        Dim aYear, i, RowCount As Integer
        Dim DateWk As Date

        Try
            Cursor = System.Windows.Forms.Cursors.WaitCursor

            aYear = CType(Me.txtAddYearToAll.Text, Integer)
            RowCount = DsRalvaNia1.T_PlayInfo.Rows.Count
            For i = 0 To RowCount - 1
                If IsDBNull(DsRalvaNia1.T_PlayInfo.Rows(i)("Date")) Then
                    Continue For
                End If
                DateWk = (CType(DsRalvaNia1.T_PlayInfo.Rows(i)("Date"), Date)).AddYears(aYear)
                DsRalvaNia1.T_PlayInfo.Rows(i)("Date") = DateWk
            Next i
            Me.daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")

            RowCount = DsRalvaNia1.T_PlayName.Rows.Count
            For i = 0 To RowCount - 1
                If IsDBNull(DsRalvaNia1.T_PlayName.Rows(i)("Date")) Then
                    Continue For
                End If
                DateWk = (CType(DsRalvaNia1.T_PlayName.Rows(i)("Date"), Date)).AddYears(aYear)
                DsRalvaNia1.T_PlayName.Rows(i)("Date") = DateWk
            Next i
            Me.daPlayNameA.Update(DsRalvaNia1, "T_PlayName")
            FillRalvaNia()
            MsgBox("全データの日付を変更しました。")

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Deletes T_PlayInfo rows whose Date year lies in the inclusive From..To range, e.g. From 2015
    ''' To 2017 removes a round dated 2016-08-01. The year string is converted to Integer for the
    ''' comparison. A null Date makes CDate throw, which ends the loop before daPlayinfoA.Update, so
    ''' nothing is written to the database.
    ''' </summary>
    Private Sub btnDelAllPlayDataForSmp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelAllPlayDataForSmp.Click
        Dim CurClubName As String
        Dim CurID, CurYear, RowCount, i As Integer

        Try
            Cursor = System.Windows.Forms.Cursors.WaitCursor

            If MsgBox("指定期間の全プレイデータを削除します。" & vbCrLf & _
                      "   よろしいですか", MsgBoxStyle.OkCancel) = vbCancel Then
                Exit Sub
            End If

            RowCount = DsRalvaNia1.T_PlayInfo.Rows.Count
            For i = 0 To RowCount - 1
                CurClubName = DsRalvaNia1.T_PlayInfo.Rows(i)("ClubName")

                CurID = DsRalvaNia1.T_PlayInfo.Rows(i)("ID")
                CurYear = CDate(DsRalvaNia1.T_PlayInfo.Rows(i)("Date")).ToString("yyyy")
                If CurYear >= CInt(Me.txtDelAllPlayDataForSmpFrom.Text) And _
                   CurYear <= CInt(Me.txtDelAllPlayDataForSmpTo.Text) Then
                    ' ID is set to -1 just before the row is marked deleted, and the deletion is
                    ' then sent with daPlayinfoA.Update after the loop.
                    DsRalvaNia1.T_PlayInfo.Rows(i)("ID") = -1
                    DsRalvaNia1.T_PlayInfo.Rows(i).Delete()
                End If
            Next i

            Me.daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")

            ScCleanGarbageFromPlayTables()

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Does the same year-range deletion through dvPlayInfo instead of the table rows. After each
    ''' match it saves with ScPlayInfoUpdate(False), resets the screen, shows the remaining count,
    ''' and reselects the first row, or shows 0 when none remain.
    ''' </summary>
    Private Sub ZZZZZZ()
        Dim CurClubName As String
        Dim CurID, CurYear, dvCount, i As Integer

        Try
            Cursor = System.Windows.Forms.Cursors.WaitCursor

            If MsgBox("指定期間の全プレイデータを削除します。" & vbCrLf & _
                      "   よろしいですか", MsgBoxStyle.OkCancel) = vbCancel Then
                Exit Sub
            End If

            dvCount = dvPlayInfo.Count
            For i = 0 To dvCount - 1
                CurClubName = dvPlayInfo.Item(i)("ClubName")

                CurID = dvPlayInfo.Item(i)("ID")
                CurYear = CDate(dvPlayInfo.Item(i)("Date")).ToString("yyyy")
                If CurYear >= CInt(Me.txtDelAllPlayDataForSmpFrom.Text) And _
                   CurYear <= CInt(Me.txtDelAllPlayDataForSmpTo.Text) Then

                    dvPlayInfo.Item(i).Delete()

                    ScPlayInfoUpdate(False)
                    ScInitGamen()
                    Me.lblPlayInfoRndN.Text = dvPlayInfo.Count
                    If dvPlayInfo.Count > 0 Then
                        dgrdPlayInfoSelect(0)
                        CurID = dvPlayInfo.Item(0)("ID")
                        ScReadPlayInfo(CurID)
                    Else
                        ScInitGamen()
                        Me.lblPlayInfoCurRow.Text = "0"
                    End If
                End If
            Next i

            Me.daPlayinfoA.Update(DsRalvaNia1, "T_PlayInfo")

            ScCleanGarbageFromPlayTables()

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' cmbClubKensakuKen is visible only while rbtnClubKensakuKenbetu is checked, and the filter is
    ''' reapplied on every change after loading.
    ''' </summary>
    Private Sub rbtnClubKensakuKenbetu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnClubKensakuKenbetu.CheckedChanged
        If FormLoadCompleted Then
            If rbtnClubKensakuKenbetu.Checked Then
                cmbClubKensakuKen.Visible = True
            Else
                cmbClubKensakuKen.Visible = False
            End If
            CiSetClubKensakuFilter()
        End If
    End Sub


    ''' <summary>
    ''' btnShowLastScore is disabled on every change of this radio button, even before
    ''' FormLoadCompleted is set; only the filter call waits for loading.
    ''' </summary>
    Private Sub rbtnClubKensaku_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnClubKensakuGojyuu.CheckedChanged
        Me.btnShowLastScore.Enabled = False
        If FormLoadCompleted Then
            CiSetClubKensakuFilter()
        End If
    End Sub

    ''' <summary>
    ''' Fills the combo in order: the non-empty values of fields Kenmei0 to Kenmei9 in the first
    ''' T_Init row, then a blank entry, then every KenList item. With only Kenmei0 and Kenmei3 set,
    ''' the items are those two, the blank, then KenList. With none set, index 0 is the blank entry.
    ''' </summary>
    Private Sub CiSetKensakuKenMeiCombo()
        Dim i As Integer
        Dim KenmeiList As DataRow
        Dim fldName As String
        Me.cmbClubKensakuKen.Items.Clear()
        'DB
        Me.cmbClubKensakuKen.Text = ""

        KenmeiList = DsRalvaNia1.T_Init.Rows(0)
        If KenmeiList Is Nothing Then

        Else
            For i = 0 To 9
                fldName = "Kenmei" & i
                If Not IsDBNull(KenmeiList.Item(fldName)) Then
                    If CType(KenmeiList.Item(fldName), String) <> "" Then
                        Me.cmbClubKensakuKen.Items.Add(KenmeiList.Item(fldName))
                    End If
                End If
            Next i
        End If

        Me.cmbClubKensakuKen.Items.Add("")
        For i = 0 To KenList.Length - 1
            Me.cmbClubKensakuKen.Items.Add(KenList(i))
        Next
        Me.cmbClubKensakuKen.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Focus moves back to the club name list after each selection, whether or not a filter was
    ''' applied.
    ''' </summary>
    Private Sub cmbClubKensakuKen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbClubKensakuKen.SelectedIndexChanged
        If FormLoadCompleted Then
            CiSetClubKensakuFilter()
        End If

        Me.lstCiClubNameKensaku.Focus()
    End Sub

    ''' <summary>
    ''' Turns the radio selection into a code: 1 for rbtnClubKensakuRireki, 2 for
    ''' rbtnClubKensakuKenbetu, and 3 when neither is checked. The combo's current text is passed
    ''' along with it.
    ''' </summary>
    Private Sub CiSetClubKensakuFilter()
        Dim KensakuHow As Byte

        If Me.rbtnClubKensakuRireki.Checked Then
            KensakuHow = 1           'SEARCH_RIREKI
        ElseIf Me.rbtnClubKensakuKenbetu.Checked Then
            KensakuHow = 2           'SEARCH_KENBETU
        Else
            KensakuHow = 3           'SEARCH_GOJYUONN
        End If

        SetClubKensakuFilter(KensakuHow, Me.cmbClubKensakuKen.Text)

    End Sub
#End Region

End Class
