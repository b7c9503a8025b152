' Keeps the working database RalvaNia.mdb in step with the user's data by copying whole .mdb files
' and then reloading the dataset with FillRalvaNia after each copy. At startup,
' CheckAndMakeUserData installs sample data on first run, rebuilds older data through
' RefRalvaNia.mdb, and moves a competition session back to private data. SetNewCompeData switches
' to a competition: it saves the working file back to the data set being left, then loads the
' chosen file or builds a new one from the CompeInit.mdb template. UpdateCompeInitFile regenerates
' that template from a temporary copy with the member and score tables emptied. UserDataMode (1
' sample, 2 private, 3 competition) is the shared state that picks every branch, so it is read
' before the copies and set only after they succeed.
Option Compare Text

Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.IO
Imports RalvaNia.Module1

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set together with MyScreenH from the primary screen's working area, which excludes the
    ''' taskbar, before SetPageChange is called.
    ''' </summary>
    Private MyScreenW As Integer    'Screen 幅

    ''' <summary>
    ''' UpdateCompeInitFile empties every table named in these two arrays. The names are
    ''' concatenated straight into DELETE statements, so each entry must be a bare table name that
    ''' exists in the database. Tables in neither list keep their rows in the template.
    ''' </summary>
    Private MeiboTables() As String = {"T_Meibo"} '名簿 TableName
    Private ScoreTables() As String = {"T_PlayInfo", "T_PlayName", "T_PlaySc", "T_PlayPat", "T_PlayDetail", "T_CompeParam"} 'Score tblName

    ''' <summary>
    ''' DsRalvaNia1 is the dataset that FillRalvaNia reloads after each file copy. cnTmp is the
    ''' connection on which UpdateCompeInitFile runs its DELETE statements after copying the working
    ''' file to TmpRalvaNia.mdb.
    ''' </summary>
    Friend WithEvents DsRalvaNia1 As dsRalvaNia
    Friend WithEvents cnTmp As System.Data.OleDb.OleDbConnection

    '''========================================================
    ''' <summary>スクリーンの情報を取得 </summary>
    ''' <remarks></remarks>
    '''========================================================
    Private Sub SystemEvents_DisplaySettingsChanged(ByVal sender As Object, e As System.EventArgs)

        '作業領域
        MyScreenW = Screen.PrimaryScreen.WorkingArea.Width      '画面幅(ﾀｽｸﾊﾞｰ抜き) 
        MyScreenH = Screen.PrimaryScreen.WorkingArea.Height     '画面高(ﾀｽｸﾊﾞｰ抜き)

        'フォームサイズを再設定する
        SetPageChange()

    End Sub

    '•••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••
    '   設定
    '•••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••

    '''========================================================
    ''' <summary>名簿マスタデータセット</summary>
    ''' <remarks></remarks>
    '''========================================================
    Private Sub MbSetNewMeiboTbl(ByVal MainUserName As String)
        ' Builds the single placeholder member row. ID is fixed at 1, which is only reached when
        ' T_Meibo is empty, so the ID cannot collide on that path. Text columns get "" rather than
        ' null, handicap and play-date columns get DBNull, and BirthDate gets today.
        ' daMeiboA.Update then writes the row out, and the caller copies the working file right
        ' after, so the write must finish first.
        Try
            Dim row1 As DataRow
            row1 = DsRalvaNia1.T_Meibo.NewRow
            '新規追加

            row1.Item("ID") = 1
            row1.Item("Name") = MainUserName

            row1.Item("MainUser") = True
            row1.Item("PlayDate") = DBNull.Value

            row1.Item("JGAHdcp") = DBNull.Value
            '20150513
            row1.Item("OldHdcp") = DBNull.Value


            row1.Item("BirthDate") = Today  'Nullでも作成時登録
            row1.Item("FuriGana") = ""

            '20150527
            row1.Item("YuubinNo") = ""
            row1.Item("Address") = ""
            row1.Item("MobTel") = ""
            row1.Item("HomeTel") = ""
            row1.Item("WorkTel") = ""
            row1.Item("Fax") = ""
            row1.Item("MobMail") = ""
            row1.Item("WebMail") = ""
            row1.Item("Company") = ""
            row1.Item("Note") = ""
            row1.Item("Male") = True

            '20150608
            row1.Item("MeiboOpt1") = ""
            row1.Item("MeiboOpt2") = ""
            row1.Item("MeiboOpt3") = ""
            row1.Item("MeiboOpt4") = ""
            '20150517
            row1.Item("MeiboOpt5") = "男"
            row1.Item("MeiboOpt6") = ""
            '追加----------------------------------------
            row1.Item("MeiboOpt7") = ""

            DsRalvaNia1.T_Meibo.Rows.Add(row1)   'データセットに追加

            '処理の確定
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")

        Catch ex As Exception
            ' Errors are only reported. The caller carries on and copies the working file either
            ' way.
            MsgBox("MbSetNewMUN() エラー", MsgBoxStyle.OkOnly, Err.Description)

        End Try

    End Sub

    '''=========================================================================
    ''' <summary>コンペデータを設定して表示する</summary>
    ''' リストボックスでコンペ名がダブルクリックされた場合はPrivateModeで起動
    ''' メニューから選択された場合は以前の otherMode を引き継ぐ
    ''' <remarks>AfterUpdate処理</remarks>
    '''=========================================================================
    Private Sub SetNewCompeData()
        '   NewCompeInputStr：   新しいコンペ名
        '   OldCurCompeName:    現在のコンペ名
        '   OtherMode:          False ユーザーモード True プライベートモード

        Dim UsrDataPath As String = ""
        ' Starts as the chosen competition's file. If a duplicate name is given, it is redirected
        ' to the copy.
        Dim NewUsrDataPath As String
        Dim UsrBackupPath As String = ""
        Dim Temp As String = ""
        Dim InitFN As String = ""
        Dim CompeInitFN As String = ""
        Dim RefFN As String = ""
        ' Becomes True once the working file has been saved back. The Catch block uses it to
        ' decide whether private data can be put back into the working file.
        Dim WorkSaved As Boolean = False

        '初期化ファイル
        InitFN = RalvaNiaStartUpPath & "\RalvaNia.mdb"
        CompeInitFN = RalvaNiaStartUpPath & "\CompeInit.mdb"
        RefFN = RalvaNiaStartUpPath & "\RefRalvaNia.mdb"

        ' End terminates the whole application, so none of the file steps below run without the
        ' reference database.
        Try
            If Not File.Exists(RefFN) Then
                MsgBox("必要なファイル(RefRalvaNia.mdb)がありません。インストールをやり直して下さい。")
                End
            End If

            ' Under Option Compare Text this also catches a name that is only "".
            If NewCompeInputStr = "" Then
                MsgBox("コンペ名が設定されていません。終了します。")
                End
            End If

            ' CompeDirPath is concatenated without a separator, so it must end with one. For a
            ' name "Cup", the file is CompeDirPath & "Cup.mdb".
            UsrBackupPath = CompeDirPath & "プライベートデータ.mdb"
            UsrDataPath = CompeDirPath & OldCurCompeName & ".mdb"
            NewUsrDataPath = CompeDirPath & NewCompeInputStr & ".mdb"

            ' Save the working file back to the data set being left before RalvaNia.mdb is
            ' overwritten below, or unsaved edits are lost. Private data (mode 2) goes to
            ' プライベートデータ.mdb and a competition (mode 3) to its own file. Demo data (mode 1) is
            ' not saved back.
            If UserDataMode = 2 Then
                'プライベートモードだったとき
                File.Copy(InitFN, UsrBackupPath, True)

            ElseIf UserDataMode = 3 Then
                File.Copy(InitFN, UsrDataPath, True)    'コンペモードのときはデータを退避

            End If  'UsrDataMode
            ' Mode 1 reaches this point without saving anything, yet still counts as saved.
            WorkSaved = True

            '複製を作成：選んだコンペのデータを新しい名称のファイルにコピーして、それを開く
            If CompeDuplicateName <> "" Then
                ' File.Copy without overwrite throws if the duplicate name already exists, or if
                ' the source file is missing. Either error lands in the Catch block before the
                ' working file has been replaced.
                File.Copy(NewUsrDataPath, CompeDirPath & CompeDuplicateName & ".mdb")
                NewCompeInputStr = CompeDuplicateName
                NewUsrDataPath = CompeDirPath & NewCompeInputStr & ".mdb"
            End If

            ' When the file exists, it is loaded as is and no template is involved.
            If File.Exists(NewUsrDataPath) Then
                '新しいコンペデータがあればそれをloadする
                File.Copy(NewUsrDataPath, InitFN, True)
                FillRalvaNia()
                ' The stored competition name is written only when it differs, and the comparison
                ' ignores case under Option Compare Text.
                If GetCurMbCompeName() <> NewCompeInputStr Then PutCurMbCompeName(NewCompeInputStr)

            Else    '新しいコンペデータがない場合の処理
                ' If the template is missing, it is made from RefRalvaNia.mdb. When leaving a
                ' competition other than the sample one, the template is instead rebuilt from
                ' the working file, which at this point still holds the old competition copied
                ' back above.
                If Not File.Exists(CompeInitFN) Then
                    ' After this copy, the ElseIf below is skipped, so a freshly created template
                    ' is never rebuilt in the same call.
                    File.Copy(RefFN, CompeInitFN, True)

                    'TmpRalvaNia作成
                ElseIf UserDataMode = 3 And OldCurCompeName <> "小原商事-月例コンペ（サンプル）" Then
                    ' The sample competition is excluded, so its data never becomes the template.
                    ' In modes 1 and 2 the existing template is used unchanged.
                    UpdateCompeInitFile()
                End If

                '空のコンペデータ雛形（CompeInit.mdb）から作る
                File.Copy(CompeInitFN, InitFN, True)
                'テーブル全てのレコードをロードする
                FillRalvaNia()

                ' A template built by UpdateCompeInitFile has T_Meibo emptied, so a new
                ' competition normally takes this branch and gets the "[COMPE]" member.
                If DsRalvaNia1.T_Meibo.Rows.Count = 0 Then
                    'Newのときは作成する必要あり
                    MbSetNewMeiboTbl("[COMPE]")
                End If

                ' Runs after the placeholder member is written, so the new competition file
                ' already contains it.
                Call File.Copy(InitFN, NewUsrDataPath, True)

                'コンペ情報を 更新 →プライベートデータ情報で上書き
                Call PutCurMbCompeName(NewCompeInputStr)        'NewCompeInputStr=コンペ名を保存
                ' Stores the same "[COMPE]" placeholder that was used for the member row, with an
                ' empty furigana.
                Call PutCurMbUserName("[COMPE]", "")
            End If

            ' The mode is set only after every copy succeeded. On failure it keeps the previous
            ' value, which the Catch block tests.
            UserDataMode = 3

        Catch ex As Exception
            MsgBox("データ処理でエラーが発生しました。SetNewCompeData() ERROR", MsgBoxStyle.OkOnly, Err.Description)
            ' Private data is restored only when the save-back completed and the previous mode was
            ' 2. Otherwise the working file stays as the failure left it.
            If WorkSaved And UserDataMode = 2 Then
                'プライベートデータを作業ファイルに戻す
                File.Copy(UsrBackupPath, InitFN, True)
                FillRalvaNia()
            End If

        End Try

    End Sub

    '''=========================================================================
    ''' <summary>NEW時に、ユーザデータを除いたコンペ雛形作成</summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Sub UpdateCompeInitFile()

        ' Works on a copy, so the working file itself is never emptied. CompeInit.mdb is replaced
        ' only after every DELETE succeeds, and on error the old template stays.
        Dim InitFN As String = ""
        Dim NewInitFN As String = ""
        Dim TmpRalvaNiaFN As String = ""
        Dim I As Integer
        Dim SQL As String = ""

        Dim cmdCreate As OleDb.OleDbCommand

        InitFN = RalvaNiaStartUpPath & "\RalvaNia.mdb"
        NewInitFN = RalvaNiaStartUpPath & "\CompeInit.mdb"
        TmpRalvaNiaFN = RalvaNiaStartUpPath & "\TmpRalvaNia.mdb"

        ' Created outside the Try so that Finally can reach it. Closing a connection that was
        ' never opened, as happens when the first File.Copy fails, does not throw.
        cmdCreate = cnTmp.CreateCommand

        Try

            'TmpRalvaNia.mdbにMeiboTablesのレコードを全削除する
            File.Copy(InitFN, TmpRalvaNiaFN, True)

            cmdCreate.Connection = cnTmp
            cmdCreate.Connection.Open()

            For I = 0 To MeiboTables.Length - 1
                SQL = "DELETE FROM " & MeiboTables(I)
                cmdCreate.CommandText = SQL
                cmdCreate.ExecuteNonQuery()
            Next

            For I = 0 To ScoreTables.Length - 1
                SQL = "DELETE FROM " & ScoreTables(I)
                cmdCreate.CommandText = SQL
                cmdCreate.ExecuteNonQuery()
            Next

            ' The temporary file keeps every table outside the two lists, such as settings, which
            ' therefore carry over into new competitions.
            File.Copy(TmpRalvaNiaFN, NewInitFN, True)

        Catch ex As Exception
            MsgBox("UpdateCompeInitFile() ERROR", MsgBoxStyle.OkOnly, Err.Description)

        Finally
            cmdCreate.Connection.Close()

        End Try

    End Sub

    '''=========================================================================
    ''' <summary>データの作成と更新</summary>
    ''' <remarks></remarks>
    '''=========================================================================
    Private Function CheckAndMakeUserData() As Boolean
        'コンペデータベース構成を確認して更新する
        Dim InitFN As String = ""
        ' These existence flags are taken once. The reference-file flag is reused in the upgrade
        ' and the "start real data" branches.
        Dim IsFile01 As Boolean = False
        Dim Temp As String = ""

        Dim SampleGolfFile01 As Boolean = False
        Dim RefRalvaNiaFN01 As Boolean = False
        Dim TmpDBFN As String = ""
        Dim RefFN As String = RalvaNiaStartUpPath & "\RefRalvaNia.mdb"
        Dim SampleFN As String = RalvaNiaStartUpPath & "\SampleRalvaNia.mdb"
        Dim Upgrading As Boolean = False


        Try
            ' Every path that returns resets the cursor. The End statements exit the application
            ' without doing so.
            Cursor = Cursors.WaitCursor

            '初期化ファイル
            InitFN = RalvaNiaStartUpPath & "\RalvaNia.mdb"
            IsFile01 = File.Exists(InitFN)
            RefRalvaNiaFN01 = File.Exists(RefFN)
            SampleGolfFile01 = File.Exists(SampleFN)

            ' First run: with no working file, demo data from SampleRalvaNia.mdb is installed
            ' and mode 1 is set.
            If Not IsFile01 Then
                If Not RefRalvaNiaFN01 Then      'エラーの処理
                    MsgBox("必要なファイル(RefRalvaNia.mdb)がありません。インストールをやり直して下さい。")
                    End
                End If

                If Not SampleGolfFile01 Then
                    MsgBox("必要なファイル(SampleRalvaNia.mdb)がありません。インストールをやり直して下さい。")
                    End
                End If

                ' First run skips the version check and starts in mode 1 with the sample database.
                MsgBox("操作法を理解するために、デモ用のサンプルデータが入力されています。" & vbNewLine & vbNewLine _
                    & "次回の立ち上げから、実際のデータ入力が出来ます。")
                'InitFN = サンプルデータ; （SampleRalvaNia.mdb) をコピー
                File.Copy(SampleFN, InitFN, True)
                ' Mode 1 makes every later start ask whether real data entry should begin.
                UserDataMode = 1
                'サンプルデータを読み込む
                FillRalvaNia()

            Else
                '''=======================================================
                '''RalvaNia.mdb ⇒ TmpRalvaNia.mdb
                '''=======================================================
                TmpDBFN = RalvaNiaStartUpPath & "\TmpRalvaNia.mdb"
                ' Taken before any upgrade step. It is the rollback source when DbVersionUpDB
                ' fails or an exception occurs while Upgrading is True.
                File.Copy(InitFN, TmpDBFN, True)

                ' 14 is the version this code expects. For example, 15 means the data is newer and
                ' the application ends, 12 rebuilds the data, and 14 goes straight to the mode
                ' handling.
                Dim Version As Integer = DbCheckDbVersion()
                If Version > 14 Then
                    'AccessDB.vb DbCheckDbVersion()内で14を設定
                    MsgBox("プログラムのバージョンがデータより古いため使用できません。")
                    End
                ElseIf Version < 14 Then
                    If Not RefRalvaNiaFN01 Then
                        MsgBox("RefRalvaNia.mdb が無いため、データをバージョンアップ出来ません。" _
                                  & vbNewLine & "インストールをやり直して下さい。")
                        End
                    Else
                        If MsgBox("現在のデータは古いバージョンで作成されたため、" & vbNewLine _
                                  & "データを再構築します。実行には多少時間がかかります。" & vbNewLine & vbNewLine _
                                  & "実行しますか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                            End
                        End If   'MsgBox("実行しますか")

                        ' A backup is taken before the working file is overwritten with the
                        ' reference structure.
                        DbCopyDataToBackup(True, "OldVersion")

                        ' Upgrading marks the span in which the working file holds unfinished
                        ' data, so the Catch block knows to put the temporary copy back.
                        Upgrading = True
                        File.Copy(RefFN, InitFN, True)
                        FillRalvaNia()

                        ' A False result restores the pre-upgrade copy and ends the application.
                        If Not DbVersionUpDB(True, True, True, True) Then    'Clear=True
                            File.Copy(TmpDBFN, InitFN, True)
                            MsgBox("データが新しいバージョンでは使用できません。" _
                                  & "（データの再構築ができませんでした。）")
                            End
                        End If

                        ' Reloads so the dataset matches the rebuilt file before mode handling
                        ' continues.
                        FillRalvaNia()
                        Upgrading = False

                    End If   '=RefRalvaNiaFN
                    '------------------------

                End If   '=Version<14

                '次に行われる処理
                If UserDataMode = 1 Then    'デモデータのときはデモデータを読み込む
                    ' Only Yes, followed by a dialog that is not cancelled, leaves mode 1.
                    ' Otherwise the question repeats at the next start.
                    If MsgBox("実際のデータ入力を開始しますか。" & vbNewLine & vbNewLine _
                            & "このまま、サンプルデータを使用する場合は「いいえ」を押して下さい。" _
                            & vbNewLine & vbNewLine _
                            & "（「いいえ」の場合、ソフト立ち上げ毎にこのメッセージが表示されます。）", _
                            MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ''基本データの取得
                        If Not RefRalvaNiaFN01 Then
                            MsgBox("必要なファイル(RefRalvaNia.mdb)がありません。インストールをやり直して下さい。")
                            End
                        End If

                        '   MainUserName:       データの持ち主
                        '   　　　　　　　　　　（初回起動のみ。後はダイヤログを表示しない）
                        Dim FrmName As frmUserNameDia = New frmUserNameDia
                        Dim MainUserName As String
                        Dim MainUserFurigana As String

                        FrmName.ShowDialog()
                        MainUserName = FrmName.UserNameInput
                        MainUserFurigana = FrmName.UserNameFurigana
                        ' On Cancel, nothing is copied and the mode stays 1.
                        If FrmName.DialogResult <> Windows.Forms.DialogResult.Cancel Then
                            'RefRalvaNia.mdb コピー
                            File.Copy(RefFN, InitFN, True)
                            'テーブル全てのレコードをロードする
                            FillRalvaNia()
                            ' The working file is now the empty reference database. Storing the
                            ' owner's name and switching to mode 2 turns it into private data.
                            PutCurMbUserName(MainUserName, MainUserFurigana)
                            UserDataMode = 2
                        End If
                    End If

                ElseIf UserDataMode = 3 Then
                    'custom mode 
                    If Not OpenCompeFormFlag Then
                        'フォームから来ていないとき
                        If OldCurCompeName <> "" Then
                            ' A competition session left open at the last exit is saved back under
                            ' its own name before private data replaces the working file.
                            Dim tmpStr As String = CompeDirPath & OldCurCompeName & ".mdb"
                            File.Copy(InitFN, tmpStr, True)
                        Else
                            ' With no current name, the data is kept under this fixed file name
                            ' instead of being lost.
                            Dim ErrorCompeFileName As String = CompeDirPath & "ErrorCompeData.mdb"

                            File.Copy(InitFN, ErrorCompeFileName, True)
                            MsgBox("コンペデータが異常です。")

                        End If

                        '起動時、最初にユーザーが新規コンペ名を入力し、既存のコンペデータを上書きすると
                        '以後、プライベートモードで起動するとそのコンペデータで起動してしまう.
                        'プライベートデータはコンペデータとは別の名前で保存することにした 2011/12/27
                        Dim PrivateDataPath As String = ""
                        PrivateDataPath = CompeDirPath & "プライベートデータ.mdb"
                        ' Dir returns "" when no matching file exists.
                        If Dir(PrivateDataPath, FileAttribute.Normal) <> "" Then
                            File.Copy(PrivateDataPath, InitFN, True)
                            'テーブル全てのレコードをロードする
                            FillRalvaNia()
                            UserDataMode = 2
                        Else
                            MsgBox("初めてのプライベートモードでの起動のため、ユーザ名が設定されていません。終了しますので再度起動して下さい。")
                            ' Without a working file, the next start takes the first-run branch
                            ' and installs the sample data again.
                            File.Delete(InitFN)
                            End
                        End If

                    End If '=NoFrmFlag
                End If   '=UsrDataMode

            End If   '=File01

            Cursor = Cursors.Default
            ' Returned on every path that neither ends the application nor throws.
            Return True

        Catch ex As Exception
            MsgBox("データ処理でエラーが発生しました。　CheckAndMakeUserData() エラー", MsgBoxStyle.OkOnly, Err.Description)
            ' The pre-upgrade copy is restored only if the failure happened between overwriting
            ' the working file and finishing the rebuild.
            If Upgrading Then
                File.Copy(TmpDBFN, InitFN, True)
            End If
            Cursor = Cursors.Default
            Return False

        End Try

    End Function

End Class
