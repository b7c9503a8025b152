' Loads every table of RalvaNia.mdb into the DsRalvaNia1 dataset, with one OleDbDataAdapter per
' table, and maps table names back to those adapters so edits can be saved. It can also build a
' fresh database by copying a reference file and emptying all tables not named in InitTables or
' CourseTables, and it can add columns found in a temporary database's tables to the dataset. The
' current user comes from the single T_Meibo row flagged MainUser. That row's Name selects the
' data mode (0 to 3), and in mode 3 its MeiboOpt1 holds the competition name. The dataset helpers
' look rows up in DsRalvaNia1, so FillRalvaNia must run before them; DbGetCurrentDataMUN reads the
' file directly instead. The remaining members set the page mask, edit-state labels, help links
' and manual text, mostly branching on UserDataMode, and Option Compare Text makes the = and
' Select Case string tests here case-insensitive.
Option Compare Text

Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    Public Sub FillRalvaNia()
        Try
            ' Clearing first means rows deleted from the file since the last load do not stay in
            ' the dataset, because Fill only adds or refreshes rows.
            DsRalvaNia1.Clear()
            ' The fills run in sequence. If one throws, the tables after it stay empty, because
            ' Clear has already run and the Catch does not retry.
            daInitA.Fill(DsRalvaNia1, "T_Init")
            daCourseInfoA.Fill(DsRalvaNia1, "T_CourseInfo")
            daCourseRateA.Fill(DsRalvaNia1, "T_CourseRate")
            daClubParA.Fill(DsRalvaNia1, "T_ClubPar")
            daClubHDCP.Fill(DsRalvaNia1, "T_ClubHDCP")

            ' The eight yard tables each have their own adapter, and GetDataAdapter must list
            ' exactly the same eight names for their changes to be saved.
            daYardG1T0.Fill(DsRalvaNia1, "T_YardG1T0")
            daYardG1T1.Fill(DsRalvaNia1, "T_YardG1T1")
            daYardG1T2.Fill(DsRalvaNia1, "T_YardG1T2")
            daYardG1T3.Fill(DsRalvaNia1, "T_YardG1T3")
            daYardG2T0.Fill(DsRalvaNia1, "T_YardG2T0")
            daYardG2T1.Fill(DsRalvaNia1, "T_YardG2T1")
            daYardG2T2.Fill(DsRalvaNia1, "T_YardG2T2")
            daYardG2T3.Fill(DsRalvaNia1, "T_YardG2T3")

            daMeiboA.Fill(DsRalvaNia1, "T_Meibo")
            daPlayinfoA.Fill(DsRalvaNia1, "T_PlayInfo")
            daPlayNameA.Fill(DsRalvaNia1, "T_PlayName")
            daPlayScA.Fill(DsRalvaNia1, "T_PlaySc")
            daPlayPatA.Fill(DsRalvaNia1, "T_PlayPat")
            daPlayDetailA.Fill(DsRalvaNia1, "T_PlayDetail")

            daCompeParamA.Fill(DsRalvaNia1, "T_CompeParam")

        Catch ex As Exception
            ' The third MsgBox argument is the title, so the exception text appears in the title
            ' bar. The error is swallowed here, and callers cannot tell that loading failed.
            MsgBox("FillRalvaNia() エラー", , Err.Description)
        End Try

    End Sub

    ' ここからデーター操作のサブルーチン

    ' 引数テーブル名に一致した DataAdapter を返す。
    Private Function GetDataAdapter(ByVal Tablename As String) As OleDbDataAdapter
        ' A name not listed here returns daInitA. A new table needs its own Case here as well as a
        ' Fill in FillRalvaNia.
        Select Case Tablename
            Case "T_Init"
                Return daInitA
            Case "T_CourseInfo"
                Return daCourseInfoA
            Case "T_CourseRate"
                Return daCourseRateA
            Case "T_ClubPar"
                Return daClubParA
            Case "T_ClubHDCP"
                Return daClubHDCP

            Case "T_YardG1T0"
                Return daYardG1T0
            Case "T_YardG1T1"
                Return daYardG1T1
            Case "T_YardG1T2"
                Return daYardG1T2
            Case "T_YardG1T3"
                Return daYardG1T3
            Case "T_YardG2T0"
                Return daYardG2T0
            Case "T_YardG2T1"
                Return daYardG2T1
            Case "T_YardG2T2"
                Return daYardG2T2
            Case "T_YardG2T3"
                Return daYardG2T3

            Case "T_PlayInfo"
                Return daPlayinfoA
            Case "T_PlayName"
                Return daPlayNameA
            Case "T_PlaySc"
                Return daPlayScA
            Case "T_PlayPat"
                Return daPlayPatA
            Case "T_PlayDetail"
                Return daPlayDetailA
            Case "T_Meibo"
                Return daMeiboA
            Case "T_CompeParam"
                Return daCompeParamA
            Case Else
                Return daInitA
        End Select
    End Function

#Region " PageHeaderMask "
    ''' <summary>
    ''' True lays the mask panel across the top of the tab control and lines the return button and
    ''' page-move panel up to the right of the message label. False hides the mask and puts only
    ''' pnlPageMove back at OrgPnlPageMoveLeft.
    ''' </summary>
    Private Sub MaskPageHeader(ByVal MaskFlag As Boolean)
        If MaskFlag = True Then
            pnlMask.Top = 0
            pnlMask.Left = tabRalvaNia.Left
            pnlMask.Width = tabRalvaNia.Width
            pnlMask.Visible = True
            ' Each control sits 10 pixels after the previous one. For example, a label at Left 100
            ' with Width 200 puts the button at 310, and if the button is 80 wide the panel goes
            ' to 400.
            btnReturnOrgPage.Left = lblPageTopMsg.Left + lblPageTopMsg.Width + 10
            pnlPageMove.Left = btnReturnOrgPage.Left + btnReturnOrgPage.Width + 10

        Else
            pnlMask.Visible = False
            pnlPageMove.Left = OrgPnlPageMoveLeft
        End If
    End Sub

    ''' <summary>
    ''' Returns to the page the score page was opened from. The flags are tested in this order, so
    ''' if more than one is set the co-player search wins, then Meibo, Course and Statics. With none
    ''' set, only the mask is removed.
    ''' </summary>
    Private Sub btnReturnOrgPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturnOrgPage.Click
        Me.Cursor = Cursors.Default
        If CoPlayerKensakuFromScorePage = True Then
            MbSetCoPlayerOfScoreCard()
        ElseIf ScorePageFromMeibo = True Then
            tabRalvaNia.SelectedTab = tpgMeibo
        ElseIf ScorePageFromCourse = True Then
            tabRalvaNia.SelectedTab = tpgCourse
        ElseIf ScorePageFromStatics = True Then
            tabRalvaNia.SelectedTab = tpgStatics
        End If
        ' Runs on every path, so the header is always unmasked after the click.
        MaskPageHeader(False)
    End Sub
#End Region

#Region " 新規DB "
    ' データベースファイル［RalvaNia.mdb］を新規作成する
    '  初期化専用・廃止項目対応
    Private Function LastDate() As DateTime
        ' DateTime.Today carries no time part, so every call on the same day returns the same
        ' value.
        Return DateTime.Today
    End Function

    ''' <summary>
    ''' Overwrites RalvaNia.mdb with a copy of RefRalvaNia.mdb, then empties every table except those
    ''' named in InitTables and CourseTables. Returns False on any error after the copy, so the file
    ''' may be left copied but only partly emptied.
    ''' </summary>
    Private Function CreateNewDB() As Boolean
        Dim RalvaNiaDbPath As String = RalvaNiaStartUpPath & "\RalvaNia.mdb"
        Dim RefRalvaNiaDbPath As String = RalvaNiaStartUpPath & "\RefRalvaNia.mdb"

        ' The command is bound to cnRalvaNia from the start, so the Finally block always has a
        ' connection to close. Close on an already closed connection does nothing, so that holds
        ' even if the copy fails.
        Dim cmd As OleDbCommand = cnRalvaNia.CreateCommand

        Dim DbTable As New DataTable
        Dim Cnt As Integer

        Try
            '   ファイル ［ RefRalvaNia.mdb ］ は以下の処理で一度開かれている。
            '
            '   実体がある場合は、実行ファイルのある［RalvaNia\］ディレクトリにある 
            '   存在しなければエラーとなる。
            If File.Exists(RefRalvaNiaDbPath) = False Then
                ' End stops the whole application at once, so the function never returns in this
                ' case.
                MsgBox("必要なファイル(RefRalvaNia.mdb)がありません。インストールをやり直して下さい。")
                End      ' ***
            End If

            ' The True argument overwrites an existing RalvaNia.mdb, so any data already in it is
            ' lost.
            File.Copy(RefRalvaNiaDbPath, RalvaNiaDbPath, True)  ' ［ RefRalvaNia.mdb ］を［ RalvaNia.mdb ］にコピーする
            '   ここで上記ファイル[RalvaNia.mdb]が完成
            FillRalvaNia()  ' 以下のデータ削除のために[RalvaNia.mdb]に接続する (初期化時のみの処理
            ' 以下の処理で初期テーブルと後にユーザーがデータ記述する部分を削除して空にする
            cmd.Connection = cnRalvaNia
            ' The explicit Open keeps one connection open for all the DELETE commands in the loop.
            cmd.Connection.Open()

            ' The loop goes by the dataset's table names, so a table that exists in the database
            ' but not in DsRalvaNia1 is never emptied.
            For Each DbTable In DsRalvaNia1.Tables
                '   以下テーブルのデータは初期化ツールにて更新する
                '
                '   削除対象外の初期テーブル
                For Cnt = 0 To InitTables.Length - 1
                    ' Under Option Compare Text the names match regardless of case.
                    If DbTable.TableName = InitTables(Cnt) Then
                        GoTo ContLoop
                    End If
                Next
                '   削除対象外の常時更新テーブル
                For Cnt = 0 To CourseTables.Length - 1
                    If DbTable.TableName = CourseTables(Cnt) Then
                        GoTo ContLoop
                    End If
                Next
                '   ここで それ以外のテーブルの全データを削除
                cmd.CommandText = "DELETE FROM " & DbTable.TableName
                cmd.ExecuteNonQuery()
' The label sits just before Next, so each GoTo acts as a continue and skips only the DELETE for
' that table.
ContLoop:
            Next

            ' Returning inside Try still runs the Finally block, so the connection is closed on
            ' success as well.
            Return True     ' ***

        Catch ex As Exception
            MsgBox("CreateNewDB　エラー", , Err.Description)
            Return False
        Finally
            cmd.Connection.Close()
        End Try
    End Function
#End Region

#Region " DbAddNewVerCol "
    ''' <summary>
    ''' Reads each dataset table's rows from the temporary database through cnTmp and adds to the
    ''' dataset table any field that has a value in at least one row. It then saves each table
    ''' through its adapter and writes 14 into T_Init's DbVerNo. Returns False when no table is
    ''' found or on any error.
    ''' </summary>
    Private Function DbAddNewVerCol(ByVal InitTbls As Boolean, _
                                    ByVal CourseTbls As Boolean, _
                                    ByVal MeiboTbls As Boolean, _
                                    ByVal ScoreTbls As Boolean) As Boolean
        ' テーブル内項目(フィールド)が不足している項目(フィールド)を追加する。
        Dim FldName As String
        Dim TblName As String
        Dim DbTable As New DataTable
        Dim DataAdapter As New OleDbDataAdapter
        Dim cmd As OleDbCommand = cnTmp.CreateCommand
        Dim dr As OleDbDataReader
        Dim Cnt As Integer
        Dim dr2 As DataRow
        Dim CheckFlag As Boolean = False
        Dim Str As String

        Try

            Me.Cursor = Cursors.WaitCursor

            TblName = RalvaNiaStartUpPath & "\RalvaNia.mdb"

            Str = RalvaNiaStartUpPath & "\TmpRalvaNia.mdb"

            cmd.Connection = cnTmp
            cmd.Connection.Open()

            For Each DbTable In DsRalvaNia1.Tables

                ' DbCheckTableExistAtTmp decides which tables are processed, and CheckFlag records
                ' that at least one was found.
                If DbCheckTableExistAtTmp(DbTable.TableName) = False Then
                    Continue For
                Else
                    CheckFlag = True
                End If

                ' チェック対象テーブルの全データをコピーする(更新を行う)
                cmd.CommandText = "SELECT * FROM [" & DbTable.TableName & "]"

                dr = cmd.ExecuteReader

                ' A column is added only when some row has a non-null value in that field. A field
                ' that is null in every row, or that belongs to a table with no rows, adds no
                ' column. For example, a field that is empty in all rows of the old table is not
                ' carried over.
                If dr.HasRows Then
                    '   古いデータの項目(フィールド)数
                    While dr.Read()  ' １行ずつ処理

                        dr2 = DbTable.NewRow()

                        For Cnt = 0 To dr.FieldCount - 1

                            FldName = dr.GetName(Cnt)

                            If Not IsDBNull(dr(FldName)) Then

                                '  不足フィールドを追加する。
                                If DbTable.Columns.Contains(FldName) = False Then
                                    ' Columns.Add with only a name creates a String column.
                                    DbTable.Columns.Add(FldName)
                                End If
                            End If

                        Next
                    End While

                End If

                ' The reader must be closed before the next ExecuteReader on the same connection
                ' in the next pass of the loop.
                dr.Close()

                ' データベースを更新する（追加する分で増えるのは項目なので、追加レコードは無い）

                DataAdapter = GetDataAdapter(DbTable.TableName)

                ' Update sends only the table's pending row changes through the adapter chosen by
                ' table name.
                DataAdapter.Update(DsRalvaNia1, DbTable.TableName)
            Next

            If CheckFlag = False Then
                MsgBox("データがありません。")

                ' Assigning to the function name and then using Exit Function returns False. The
                ' Finally block still closes the connection and restores the cursor.
                DbAddNewVerCol = False     '  ***

                Exit Function
            End If

            ' 画面表示用データテーブルのDbVerNoを直接書き換え、保存する方法にした
            DsRalvaNia1.T_Init.Rows(0).Item("DbVerNo") = 14

            daInitA.Update(DsRalvaNia1, "T_Init")

            Return True     '  ***

        Catch ex As Exception
            ' The prompt is empty, so only the exception text shows, and it appears as the title.
            MsgBox("", , Err.Description)
            Me.Cursor = Cursors.Default
            Return False
        Finally
            cmd.Connection.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Function
#End Region

#Region " GetUserDataMode() "
    Private Function GetUserDataMode() As Integer

        ' このメソッドはデータの動作モードを返す    
        ' データの動作モードは 「メインメンバー」 の「ユーザー名」 による
        '   0 → 開梱直後の「参加者登録なし」状態
        '   1 → 「小原庄助」さんモード
        '   2 → 「参加者登録」は一度でもされている
        '   3 → コンペモード
        Dim UserName As String = ""

        Try
            ' GetCurMbUserName returns "" on any failure, so an error there reads as mode 0 here.
            UserName = GetCurMbUserName()

            ' The fixed full-width-bracket name gives 1. "[COMPE]", matched case-insensitively,
            ' gives 3. Any other non-empty name gives 2.
            If UserName = "＜小原庄助＞" Then
                Return 1    ' *
            ElseIf UserName = "[COMPE]" Then
                Return 3    ' *
            ElseIf UserName <> "" Then
                Return 2    ' *
            End If

            Return 0        ' ***

        Catch ex As Exception
            MsgBox("データが異常です。　GetUserDataMode() でエラーが発生しました。", , Err.Description)
            GetUserDataMode = 0 ' ***
        End Try

    End Function
#End Region

#Region " GetCurMbUserData() "

    ''' <summary>
    ''' Stores the competition name in MeiboOpt1 of the main user's row and saves T_Meibo at once.
    ''' Rows.Find searches by T_Meibo's primary key, and if no row is found, dr is Nothing and the
    ''' assignment lands in the Catch.
    ''' </summary>
    Private Sub PutCurMbCompeName(ByVal CompeName As String)
        Dim RalvaNiaDbPath As String = RalvaNiaStartUpPath & "\RalvaNia.mdb"
        Dim MainUserID As Integer
        Dim dr As DataRow

        Try
            MainUserID = GetMbMainUserID()
            dr = DsRalvaNia1.T_Meibo.Rows.Find(MainUserID)
            dr("MeiboOpt1") = CompeName
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")
        Catch ex As Exception
            MsgBox("データが異常です。　PutCurMbCompeName() でエラーが発生しました。", , Err.Description)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Returns MeiboOpt1 only when the main user's name is "[COMPE]" (mode 3) and the field is not
    ''' null. Every other case, including errors, returns "".
    ''' </summary>
    Private Function GetCurMbCompeName() As String
        Dim RalvaNiaDbPath As String = RalvaNiaStartUpPath & "\RalvaNia.mdb"
        Dim MainUserID As Integer
        Dim dr As DataRow
        Dim TmpStr As String = ""

        Try
            MainUserID = GetMbMainUserID()
            dr = DsRalvaNia1.T_Meibo.Rows.Find(MainUserID)
            TmpStr = GetCurMbUserName()
            If TmpStr = "[COMPE]" And IsDBNull(dr("MeiboOpt1")) = False Then
                Return dr("MeiboOpt1")
            End If
            Return ""
        Catch ex As Exception
            MsgBox("データが異常です。　GetCurMbCompeName() でエラーが発生しました。", , Err.Description)
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Name is always overwritten, but an empty furigana leaves the stored one unchanged. For
    ''' example, passing ("[COMPE]", "") switches the next GetUserDataMode result to 3 and keeps the
    ''' old furigana.
    ''' </summary>
    Private Sub PutCurMbUserName(ByVal MainUserName As String, _
                              ByVal MainUserFurigana As String)
        Dim MainUserID As Integer
        Dim dr As DataRow

        Try
            MainUserID = GetMbMainUserID()
            dr = DsRalvaNia1.T_Meibo.Rows.Find(MainUserID)
            dr("Name") = MainUserName
            If MainUserFurigana <> "" Then
                dr("Furigana") = MainUserFurigana
            End If
            daMeiboA.Update(DsRalvaNia1, "T_Meibo")
        Catch ex As Exception
            MsgBox("データが異常です。　PutCurMbUserName() でエラーが発生しました。", , Err.Description)
            Return
        End Try

    End Sub
    ''' <summary>
    ''' A null Name gives "", which GetUserDataMode treats as mode 0.
    ''' </summary>
    Private Function GetCurMbUserName() As String
        Dim MainUserID As Integer
        Dim dr As DataRow
        Dim TmpStr As String = ""

        Try
            MainUserID = GetMbMainUserID()
            dr = DsRalvaNia1.T_Meibo.Rows.Find(MainUserID)
            If IsDBNull(dr("Name")) = False Then
                Return dr("Name")
            End If
            Return ""
        Catch ex As Exception
            MsgBox("データが異常です。　GetCurMbUserName() でエラーが発生しました。", , Err.Description)
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Scans T_Meibo in row order, and the first row with MainUser set wins, so if several are
    ''' flagged the earliest one is used. An ID of 0 counts as not found and ends the application,
    ''' and so does a null MainUser, because CBool throws and the Catch also calls End.
    ''' </summary>
    Private Function GetMbMainUserID() As Integer
        '   メンバー名簿テーブルから「メインメンバー」であるメンバーのユーザーIDを返します
        Dim TgtID As Integer = 0
        Dim iii As Integer

        Try

            For iii = 0 To DsRalvaNia1.T_Meibo.Rows.Count - 1
                If CBool(DsRalvaNia1.T_Meibo.Rows(iii)("MainUser")) Then
                    TgtID = CInt(DsRalvaNia1.T_Meibo.Rows(iii)("ID"))
                    Exit For
                End If
            Next

            If TgtID = 0 Then
                MsgBox("データ（RalvaNia.mdb ）が異常なため終了します。バックアップデータから正常なデータに戻して下さい。" & vbCrLf & _
                       "バックアップデータが無い場合は、データを削除し、全データ再入力して下さい。")
                End
            End If

            Return TgtID    ' ***

        Catch ex As Exception
            MsgBox("GetMbMainUserID() でエラーが発生しました。", , Err.Description)
            MsgBox("データが異常なため終了します。")
            End
        End Try

    End Function
    ''' <summary>
    ''' Does the same lookup through DataTable.Select, but it requires exactly one match. Zero or
    ''' several flagged rows end the application.
    ''' </summary>
    Private Function ZGetMbMainUserID() As Integer
        '   メンバー名簿テーブルから「メインメンバー」であるメンバーのユーザーIDを返します
        Dim TgtID As Integer = 0
        Dim dr() As DataRow


        Try

            ' The filter leaves out rows whose MainUser is null or false, and the empty sort
            ' string keeps the table's default order.
            dr = DsRalvaNia1.T_Meibo.Select("(MainUser = true)", "")
            '   メインユーザーは一人しか設定されないはずなので、複数のレコードが該当することはないはずだが処理しておく

            If dr.Length = 1 Then
                TgtID = CInt(dr(0).Item("ID"))
            Else
                ' エラー処理　ただし、必ずしもエラーとしなくてもよい。
                MsgBox("データが異常なため終了します。")
                End
            End If

            Return TgtID    ' ***

        Catch ex As Exception
            MsgBox("GetMbMainUserID() でエラーが発生しました。", , Err.Description)
            MsgBox("データが異常なため終了します。")
            End
        End Try

    End Function
#End Region

#Region " 表示用カレントユーザー  <<<"

    ''' <summary>
    ''' Reads T_Meibo straight from the file rather than from DsRalvaNia1, so it works before
    ''' FillRalvaNia has run. Returns "" when the file is missing.
    ''' </summary>
    Public Function DbGetCurrentDataMUN() As String
        '   データベースに登録されているメインメンバーの名前を返す
        Dim RalvaNiaDbPath As String = RalvaNiaStartUpPath & "\RalvaNia.mdb"
        Dim cmd As OleDbCommand = cnRalvaNia.CreateCommand
        Dim dr As OleDbDataReader = Nothing
        Dim CurrUserName As String

        Try

            ' Dir with FileAttribute.Normal returns "" when the file does not exist, so the
            ' database is never opened in that case.
            If Dir(RalvaNiaDbPath, FileAttribute.Normal) = "" Then
                Return ""   ' ***
            End If

            cmd.Connection = cnRalvaNia
            ' The connection is opened only if it is closed, but the Finally block always closes
            ' it, including when a caller had opened it before.
            If cmd.Connection.State = ConnectionState.Closed Then
                cmd.Connection.Open()
            End If

            cmd.CommandText = "SELECT * FROM [T_Meibo]"

            dr = cmd.ExecuteReader

            CurrUserName = ""

            If dr.HasRows Then
                While dr.Read()  ' １行ずつ処理
                    ' Rows with a null MainUser are skipped here instead of raising an error, and
                    ' the first flagged row ends the scan.
                    If Not IsDBNull(dr("MainUser")) Then
                        If CBool(dr("MainUser")) = True Then
                            ' A null Name cannot be converted to String and throws, so the Catch
                            ' returns "".
                            CurrUserName = dr("Name")
                            Exit While
                        End If
                    End If

                End While
            End If

            Return CurrUserName     ' ***

        Catch ex As Exception
            If dr IsNot Nothing Then
                dr.Close()
            End If
            MsgBox("DbGetCurrentDataMUN() エラー", , Err.Description)
            Return ""
        Finally
            cmd.Connection.Close()
        End Try

    End Function

#End Region

#Region " JGAHDCP入力欄表示<<<             "

    ''' <summary>
    ''' The help text appears every time the box gains focus, except in mode 3.
    ''' </summary>
    Private Sub txtMeiboJGAHdcp_Enter(sender As Object, e As System.EventArgs) Handles txtMeiboJGAHdcp.Enter
        ' JGAHdcp入力時


        If UserDataMode <> 3 Then
            Dim Mesage As String = "スコアが規定数以上に達すると、自動的に算出されます。" & vbCrLf & _
                                    "JGAHDCPを既に取得している場合、メンバー新規登録時にのみ入力ができます。" & vbCrLf & _
                                    "入力された値は、JGAHdcp 算出の初期値として使用されます。" & vbCrLf & _
                                    "空白の場合は初期値として 36.4 が使用されます。"
            MsgBox(Mesage)
        End If

    End Sub

#End Region

#Region " 編集区分スイッチ "
#Region "【編集区分スイッチ】"
    ''' <summary>
    ''' Only -1, -2 and positive IDs change the label and the JGAHDCP box. For 0 or any other
    ''' negative value, only MeiboCurrentID is stored and the controls keep their previous state.
    ''' </summary>
    Private Sub MbSetMeiboCurrentID(ByVal CurrentID As Integer)
        '   CurrentID =  0 → 通常モード（新規入力有り）
        '   CurrentID = -1 → 記入中止対応
        '   CurrentID = -2 → 新規会員登録対応
        '   CurrentID > 0  → 選択されたメンバーの情報を登録または更新する
        '                     この状態の時の表示は「メンバー情報更新中」とする

        MeiboCurrentID = CurrentID

        If CurrentID = -1 Then

            lblMeiboUpdateState.Text = ""
            lblMeiboUpdateState.Visible = False

            '   ＪＧＡＨＤＣＰ対応
            txtMeiboJGAHdcp.ReadOnly = True
            txtMeiboJGAHdcp.BackColor = Color.White

        ElseIf CurrentID = -2 Then

            lblMeiboUpdateState.Text = "新規登録中"
            ' The text is set even though the label stays hidden, so it is ready if the label is
            ' shown elsewhere.
            lblMeiboUpdateState.Visible = False

            '   ＪＧＡＨＤＣＰ対応
            txtMeiboJGAHdcp.ReadOnly = False             '2011.03/20
            txtMeiboJGAHdcp.BackColor = Color.White      '2011.03/20

        ElseIf CurrentID > 0 Then

            ' MbReadNoEdit only chooses between the read-only and overwrite wording, and the box
            ' stays read-only either way.
            If MbReadNoEdit = True Then
                lblMeiboUpdateState.Text = "読出のみ"
            Else
                lblMeiboUpdateState.Text = "上書き変更中"
            End If
            '  上書き変更中と書かれている事で、上書きの危険性がなくなるので 非表示にした
            lblMeiboUpdateState.Visible = False

            '   ＪＧＡＨＤＣＰ対応
            txtMeiboJGAHdcp.ReadOnly = True             '2011.03/20
            txtMeiboJGAHdcp.BackColor = Color.White      '2011.03/20

        End If

        ' This runs after the branches, so in mode 3 the box is editable whatever the ID,
        ' overriding the ReadOnly = True set above.
        If UserDataMode = 3 Then
            txtMeiboJGAHdcp.ReadOnly = False
        End If

    End Sub
#End Region
#End Region

#Region "ｺﾝﾍﾟﾓｰﾄﾞマニュアル　インターネットで検索　新規"
    ''' <summary>
    ''' Process.Start with an address hands it to the shell, which opens it in the default browser
    ''' or viewer. Mode 3 gets the competition manual and other modes get the standard one.
    ''' </summary>
    Private Sub btnGFHP_Click(sender As Object, e As EventArgs) Handles btnGFHP.Click
        'コンペモードならコンペ用HPに飛ばす
        If UserDataMode = 3 Then
            System.Diagnostics.Process.Start("https://support.example/doc/compe_manual.pdf")
        Else
            System.Diagnostics.Process.Start("https://support.example/doc/manual.pdf")
        End If
    End Sub
#End Region

#Region "RalvaNiaの動画マニュアル"
    ''' <summary>
    ''' Uses the same mode test to choose between the competition video and the basic video.
    ''' </summary>
    Private Sub btnMovieManual_Click(sender As Object, e As EventArgs) Handles btnMovieManual.Click
        'コンペモードならコンペ用HPに飛ばす
        If UserDataMode = 3 Then
            System.Diagnostics.Process.Start("https://videos.example/watch?v=compe")
        Else
            System.Diagnostics.Process.Start("https://videos.example/watch?v=basic")
        End If
    End Sub
#End Region

#Region "お問い合わせバーでＨＰ　検索"
    ''' <summary>
    ''' Opens the support page the same way, whatever the mode.
    ''' </summary>
    Private Sub btnGFToiawase_Click(sender As Object, e As EventArgs) Handles btnGFToiawase.Click
        System.Diagnostics.Process.Start("https://support.example/")
    End Sub
#End Region

#Region "マニュアル分をコピーしました"
    ''' <summary>
    ''' Replaces txtReadMe with one of two fixed texts: competition steps in mode 3, score-entry
    ''' steps otherwise. It has to be called again after the mode changes for the text to follow.
    ''' </summary>
    Private Sub ShowUserManual()

        If UserDataMode = 3 Then
            txtReadMe.Text = _
            vbCrLf & _
            "　　　　　　　　「コンペモードの基本操作」" & vbCrLf & _
            vbCrLf & _
            "　　（１）「コンペモード」で起動すると「コンペ名称」入力欄が表示されます。" & vbCrLf & _
            "　　　　　　新規のコンペは、「コンペ名称」欄にコンペ名を入力します。" & vbCrLf & _
            "　　　　　 「既存コンペ名」のリストから選択すれば、前回の参加者名簿を利用できます。" & vbCrLf & _
            vbCrLf & _
            "　　（２）「ＯＫ］ボタンをクリックすると、「スコアカード」画面が表示されます。" & vbCrLf & _
            "　　　　　　「新規ラウンド」ボタンをクリックし、ゴルフ場を選択します。" & vbCrLf & _
            vbCrLf & _
            "　　（３）「競技方式設定」ボタンをクリックし、競技方式を設定します。" & vbCrLf & _
            vbCrLf & _
            "　　（４）「メンバ登録」タグをクリックして、「メンバ登録」画面を開きます。" & vbCrLf & _
            "           メンバー全員の「氏名」などを入力または編集し、「スコアカード」画面に戻ります。" & vbCrLf & _
            vbCrLf & _
            "　　（５）「プレイヤ名」のリストからプレイヤを選択し、「打数」を入力します。" & vbCrLf & _
            "　　　　　　参加者全員の入力が終わったら、「表示更新」ボタンをクリックします。" & vbCrLf & _
            vbCrLf & _
            "　　（６）「表示項目設定」ボタンをクリックし、成績表の出力項目の設定をします。" & vbCrLf & _
            vbCrLf & _
            "　　（７）「印刷/CSV」ボタンで印刷します。" & vbCrLf & _
            vbCrLf & _
            vbCrLf & _
            vbCrLf & _
            "　　詳細は下記のボタンをクリックして下さい。" & vbCrLf

        Else
            txtReadMe.Text = _
            vbCrLf & _
            "             「スコア入力の基本操作」" & vbCrLf & _
            vbCrLf & _
            "　　（１）画面最上部の「スコアカード」タブをクリックします。" & vbCrLf & _
            vbCrLf & _
            "　　（２）画面左上の 「新規スコア入力」 ボタンをクリックすると 「ゴルフ場検索」 画面が表示されます。" & vbCrLf & _
            "            目的のゴルフ場名が出ない場合は、「県別」 ボタンを押し、県名を選択します。" & vbCrLf & _
            vbCrLf & _
            "　　（３）目的のゴルフ場名を選択し、「ＯＫ」をクリックすると《スコアカード》 画面に戻ります。" & vbCrLf & _
            vbCrLf & _
            "　　（４）プレイした日と入力日が異なる場合は、「プレイ日」を変更します。" & vbCrLf & _
            vbCrLf & _
            "　　（５）画面中央にある「スコア入力」ボタンを押し、キーボード、又は表示される数字キーでスコアを入力します。" & vbCrLf & _
            "           「打数」だけでなく「パット数」も入力するとより詳細な分析結果が得られます。" & vbCrLf & _
            vbCrLf & _
            "　　必要な基本操作は以上です。他の項目の操作は任意です。" & vbCrLf & _
            vbCrLf & _
            vbCrLf & _
            "　　分析方法など詳細は下記のボタンをクリックして下さい。" & vbCrLf
        End If


    End Sub
#End Region

End Class
