' Backs the settings tab of the main form and the database upkeep around it. Settings controls are
' written into the single T_Init row of DsRalvaNia1 and saved through daInitA, and IniClearGamen
' resets those controls. Backup files in the TmpBkUpFile folder under RalvaNiaStartUpPath are
' listed and deleted here. DbVersionUpDB copies tables from a second database reached through
' cnTmp into the current one reached through cnRalvaNia, and DbCheckDbVersion reads that second
' database's version number. Closing the form writes an exit backup, keeps only the two newest
' dated ones, and can also copy all data to the Documents folder.
Option Compare Text
Option Explicit On 
Option Strict On

Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO

Imports Microsoft.VisualBasic
Imports System
Imports RalvaNia.Cls
Imports RalvaNia.Com
Imports RalvaNia.Module1

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region "コースデータ等初期値設定                                     "

    ''' <summary>
    ''' Copies every settings control into the first T_Init row, normalising values on the way, then
    ''' saves the row with daInitA. It then refreshes the module state that depends on those
    ''' columns. Returns True on success; any exception shows a fixed message and returns False.
    ''' </summary>
    Private Function IniUpdateInit() As Boolean
        '想定外のエラーの場合 ⇒ バックアップファイル復帰、終了
        Dim i As Integer
        Dim KenMei As String

        ' Set only when the row is built here, so the new row gets added to the table just before
        ' the save.
        Dim IsDRInit As Boolean = False '挿入か否か

        Try
            ' The settings live in one row; all option, name, colour and version columns below are
            ' written into it.
            Dim InitDR As DataRow = DsRalvaNia1.T_Init.Rows(0)
            If InitDR Is Nothing Then
                '新規追加（通常あり得ない）
                InitDR = DsRalvaNia1.T_Init.NewRow
                IsDRInit = True
            End If

			'◆データ登録／更新 (T_Init)　-----------------------------------
			'スコアカードタブ
			If chkIniScSwitchPlayInfoMemo.Checked = True Then
				' Each checkbox is stored as the string "Y" or "N" in its IniOpt column, not as a
				' Boolean.
				InitDR("IniOpt1") = "Y"
			Else
				InitDR("IniOpt1") = "N"
			End If
			If chkIniScoreSaveMsg.Checked = True Then
				InitDR("IniOpt2") = "Y"
			Else
				InitDR("IniOpt2") = "N"
			End If
			If chkIniNewJgaHDCP.Checked = True Then
				InitDR("IniOpt3") = "Y"
			Else
				InitDR("IniOpt3") = "N"
			End If
            'スコア簡易入力項目追加
            If chkIniShowSoftKB.Checked = True Then
                InitDR("IniOpt4") = "Y"
            Else
                InitDR("IniOpt4") = "N"
            End If
            'メモの行数
            If IsNumeric(cmbIniMemoSize.Text) Then
                ' A numeric entry below 1 is raised to 1 in the combo itself before saving, so "0"
                ' is stored as "1". Non-numeric text such as "abc" stores "1" but leaves the combo
                ' text unchanged.
                If CInt(cmbIniMemoSize.Text) < 1 Then
                    cmbIniMemoSize.Text = "1"
                End If
                InitDR("IniOpt5") = cmbIniMemoSize.Text
            Else
                InitDR("IniOpt5") = "1"
            End If
			'詳細画面の表示
			If chkIniCompactSC.Checked = True Then
				InitDR("IniOpt6") = "Y"
			Else
				InitDR("IniOpt6") = "N"
			End If

			'HDCPの 計算方法 【 四捨五入 ｜ 切上げ】の選択  'NewiniV11.4追加
			If chkIniHdcpRound.Checked = True Then
				InitDR("IniOpt7") = "Y"
			Else
				InitDR("IniOpt7") = "N"
			End If
            'Z8     'NewiniV11.4追加
            If chkIniZ8.Checked = True Then
                InitDR("IniOpt8") = "Y"
            Else
                InitDR("IniOpt8") = "N"
            End If
            'Z9     'NewiniV11.8追加
            If chkIniZ9.Checked = True Then
                InitDR("IniOpt9") = "Y"
            Else
                InitDR("IniOpt9") = "N"
            End If
            '詳細データの打数選択
            InitDR("IniOpt20") = cmbIniDetailN.Text
			'詳細データの名称
			InitDR("DetailName0") = Trim(txtIniDetailName0.Text)
            ' Detail names are trimmed before storing, while the explanation texts below are
            ' stored exactly as typed.
            InitDR("DetailName1") = Trim(txtIniDetailName1.Text)
            InitDR("DetailName2") = Trim(txtIniDetailName2.Text)
            InitDR("DetailName3") = Trim(txtIniDetailName3.Text)
            InitDR("DetailName4") = Trim(txtIniDetailName4.Text)
            InitDR("DetailName5") = Trim(txtIniDetailName5.Text)
            InitDR("DetailName6") = Trim(txtIniDetailName6.Text)
            InitDR("DetailName7") = Trim(txtIniDetailName7.Text)
            ' Keeps slot 2 from being blank while slot 3 is named. For example, names "", "" for
            ' slots 2 and 3 stay empty, but "" and "Sand" store "GBnkr" in slot 2.
            If CStr(InitDR("DetailName2")) = "" And CStr(InitDR("DetailName3")) <> "" Then
                InitDR("DetailName2") = "GBnkr"
            End If
			'詳細データの説明
			InitDR("DetailExp0") = txtIniDetailExp0.Text
            InitDR("DetailExp1") = txtIniDetailExp1.Text
            InitDR("DetailExp2") = txtIniDetailExp2.Text
            InitDR("DetailExp3") = txtIniDetailExp3.Text
            InitDR("DetailExp4") = txtIniDetailExp4.Text
            InitDR("DetailExp5") = txtIniDetailExp5.Text
            InitDR("DetailExp6") = txtIniDetailExp6.Text
            InitDR("DetailExp7") = txtIniDetailExp7.Text
			'グリーンの名称
			InitDR("GreenName1") = txtIniGreenName1.Text
			InitDR("GreenName2") = txtIniGreenName2.Text
			'グリーンの芝
			InitDR("GreenGrass1") = txtIniGreenGrass1.Text
			InitDR("GreenGrass2") = txtIniGreenGrass2.Text
			'ティの名称
			InitDR("TeeName0") = txtIniTeeName0.Text
			InitDR("TeeName1") = txtIniTeeName1.Text
			InitDR("TeeName2") = txtIniTeeName2.Text
			InitDR("TeeName3") = txtIniTeeName3.Text
            '                                                     NewiniV11.4追加
			'基準打数
			If IsNumeric(txtIniDefltRate0.Text) = True Then
				' The rate is stored as an integer in hundredths, so "72.5" becomes 7250. A
				' non-numeric or empty box leaves the column's previous value untouched.
				InitDR("DefltRate0") = CInt(CDbl(txtIniDefltRate0.Text) * 100)
			End If
			If IsNumeric(txtIniDefltRate1.Text) = True Then
				InitDR("DefltRate1") = CInt(CDbl(txtIniDefltRate1.Text) * 100)
			End If
			If IsNumeric(txtIniDefltRate2.Text) = True Then
				InitDR("DefltRate2") = CInt(CDbl(txtIniDefltRate2.Text) * 100)
			End If
			If IsNumeric(txtIniDefltRate3.Text) = True Then
				InitDR("DefltRate3") = CInt(CDbl(txtIniDefltRate3.Text) * 100)
			End If
			'券種
			InitDR("Kenmei0") = txtIniKenmei0.Text
			InitDR("Kenmei1") = txtIniKenmei1.Text
			InitDR("Kenmei2") = txtIniKenmei2.Text
			InitDR("Kenmei3") = txtIniKenmei3.Text
			InitDR("Kenmei4") = txtIniKenmei4.Text
			InitDR("Kenmei5") = txtIniKenmei5.Text
			InitDR("Kenmei6") = txtIniKenmei6.Text
			InitDR("Kenmei7") = txtIniKenmei7.Text
			InitDR("Kenmei8") = txtIniKenmei8.Text
			InitDR("Kenmei9") = txtIniKenmei9.Text
			' Any ticket-type column left DBNull, empty or all blanks is filled with "その他", so all
			' ten columns always hold a usable label after saving.
			For i = 0 To 9
				KenMei = "KenMei" & i.ToString
				If IsDBNull(InitDR(KenMei)) = True Then
					InitDR(KenMei) = "その他"
                Else
                    If Trim(CStr(InitDR(KenMei))) = "" Then
                        InitDR(KenMei) = "その他"
                    End If
                End If
			Next

			'スコアカード（ゲームシート）の背景色
			InitDR("ColorAlbtrs") = lblAlbtrs.BackColor.ToArgb
			InitDR("ColorEagle") = lblEagle.BackColor.ToArgb
			InitDR("ColorBirdie") = lblBirdie.BackColor.ToArgb
			InitDR("ColorPar") = lblPar.BackColor.ToArgb
			InitDR("ColorBogey") = lblBogey.BackColor.ToArgb
			InitDR("ColorDblBgy") = lblDblBgy.BackColor.ToArgb
			InitDR("ColorTrplBgy") = lblTrplBgy.BackColor.ToArgb
			InitDR("ColorOthers") = lblOthers.BackColor.ToArgb
			'詳細データの入力
			InitDR("PlayDetail") = chkInitPlayDetail.Checked

			'DBバージョン番号
			InitDR("DbVerNo") = 14

			' An existing row is edited in place, so the adapter issues an UPDATE for it; only a
			' newly built row needs adding first so that it is INSERTed.
			If IsDRInit = True Then
				DsRalvaNia1.T_Init.Rows.Add(InitDR)
			End If
			daInitA.Update(DsRalvaNia1, "T_Init")
            'モジュール変数の更新
            IniGetDetailSuu()
            ' Runs after the save so that it, and IniGetDetailSuu before it, see the values just
            ' written.
            ScPlaceDetailChk()

            Return True

        Catch ex As Exception
            MsgBox("IniUpdataIni Error")
            Return False
        End Try
    End Function

	'************************************************************************
	'   画面クリア
	'************************************************************************
	Private Sub IniClearGamen()
		' Puts every settings control back to its default state before values are loaded or
		' entered.
		Dim i As Integer

		'スコアカードタブグリッドブラス表示
		chkIniScSwitchPlayInfoMemo.Checked = False
		'スコア記録確認メッセージ
		chkIniScoreSaveMsg.Checked = False
		'新JGA-HDCP・・原則打数 - 1÷2 　（Default 四捨五入）
		chkIniNewJgaHDCP.Checked = False
		'スコア簡易入力キーボード表示
		chkIniShowSoftKB.Checked = False
		'メモの行数
		pnlIniMemoSize.Enabled = True
		'詳細表示
		chkIniCompactSC.Checked = True
        'HDCPの 計算方法 【 四捨五入 ｜ 切上げ】の選択  'NewiniV11.4追加
        chkIniHdcpRound.Checked = False
        'Z8     'NewiniV11.4追加
        chkIniZ8.Checked = False
        'Z9     'NewiniV11.8追加
        chkIniZ9.Checked = False
        '詳細データの名称
        txtIniDetailName0.Text = ""
		txtIniDetailName1.Text = ""
		txtIniDetailName2.Text = ""
		txtIniDetailName3.Text = ""
		txtIniDetailName4.Text = ""
		txtIniDetailName5.Text = ""
		txtIniDetailName6.Text = ""
        txtIniDetailName7.Text = ""
        '詳細データの説明
        txtIniDetailExp0.Text = ""
        txtIniDetailExp1.Text = ""
        txtIniDetailExp2.Text = ""
        txtIniDetailExp3.Text = ""
        txtIniDetailExp4.Text = ""
        txtIniDetailExp5.Text = ""
        txtIniDetailExp6.Text = ""
        txtIniDetailExp7.Text = ""
		'グリーンの名称
		txtIniGreenName1.Text = ""
		txtIniGreenName2.Text = ""
		'グリーンの芝
		txtIniGreenGrass1.Text = ""
		txtIniGreenGrass2.Text = ""
		'ティの名称
		txtIniTeeName0.Text = ""
		txtIniTeeName1.Text = ""
		txtIniTeeName2.Text = ""
        txtIniTeeName3.Text = ""
        '基準打数
        txtIniDefltRate0.Text = ""
        txtIniDefltRate1.Text = ""
        txtIniDefltRate2.Text = ""
        txtIniDefltRate3.Text = ""
        '券種
        txtIniKenmei0.Text = ""
		txtIniKenmei1.Text = ""
		txtIniKenmei2.Text = ""
		txtIniKenmei3.Text = ""
		txtIniKenmei4.Text = ""
		txtIniKenmei5.Text = ""
		txtIniKenmei6.Text = ""
		txtIniKenmei7.Text = ""
		txtIniKenmei8.Text = ""
		txtIniKenmei9.Text = ""

		'詳細データの入力
		chkInitPlayDetail.Checked = True

		'コンボボックスの初期化
		cmbIniDetailN.Items.Clear()
		cmbIniDetailN.Text = ""
		' The detail-count combo gets the values 0 to 8, so index 6 selects the value 6.
		For i = 0 To 8
			cmbIniDetailN.Items.Add(i)
		Next
		cmbIniDetailN.SelectedIndex = 6

		cmbIniMemoSize.Items.Clear()
		cmbIniMemoSize.Text = ""
		For i = 1 To 8
			' The memo-size combo gets the values 1 to 8, so index 1 selects the value 2, not 1.
			cmbIniMemoSize.Items.Add(i)
		Next
		cmbIniMemoSize.SelectedIndex = 1
	End Sub

    ''' <summary>
    ''' Shared by both checkboxes and reads both states, so the memo-size panel is disabled while
    ''' either box is ticked and enabled only when both are clear, whichever box was clicked.
    ''' </summary>
    Private Sub chkIniScSwitchPlayInfoMemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIniScSwitchPlayInfoMemo.Click, _
    chkIniCompactSC.Click
        If chkIniScSwitchPlayInfoMemo.Checked = True Or chkIniCompactSC.Checked Then
            pnlIniMemoSize.Enabled = False
        Else
            pnlIniMemoSize.Enabled = True
        End If
    End Sub

	'************************************************************************
	'   色設定（新）
	'************************************************************************
	Private Sub lblAlbtrs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAlbtrs.Click, lblEagle.Click, lblBirdie.Click, lblPar.Click, lblBogey.Click, lblDblBgy.Click, lblTrplBgy.Click, lblOthers.Click
		' One handler for all eight score-colour labels; the clicked label comes from sender, and
		' the dialog opens on that label's current colour.
		Dim lbl As Label
		Dim ColorDialog1 As ColorDialog

		lbl = CType(sender, Label)

		ColorDialog1 = New ColorDialog
		ColorDialog1.AllowFullOpen = True
		ColorDialog1.Color = lbl.BackColor

		If ColorDialog1.ShowDialog() = DialogResult.OK Then
			' Only OK changes the colour; the new colour is persisted later when IniUpdateInit
			' reads the label's BackColor.
			lbl.BackColor = ColorDialog1.Color
		End If

		' The flag is raised even when the dialog is cancelled.
		IniAnyActionToInit = True

	End Sub

	'************************************************************************
	'   初期設定項目入力
	'************************************************************************
    Private Sub pnlInit_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlInitPage.Enter
        ' Entering the settings page alone marks the settings as touched, whether or not anything
        ' is changed.
        IniAnyActionToInit = True
    End Sub

    '*************************************************************************************************
    '  データオプション　展開（クリックでDBパスワード変更画面を表示、Shift+クリックでデータ消去画面表示）
    '*************************************************************************************************
    Private Sub btnDataOption_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnDataOption.MouseUp

        ' Each release of the mouse toggles the database option panel.
        If pnlDB2.Visible = False Then
            pnlDB2.Visible = True
        Else
            pnlDB2.Visible = False
        End If
        ' The data panel is shown only if Shift is held at the moment of release; any plain click
        ' hides it again.
        If Control.ModifierKeys = Keys.Shift Then
            pnlDbScCiData.Visible = True
        Else
            pnlDbScCiData.Visible = False
        End If
    End Sub


    '*************************
    'バックアップファイル削除
    '*************************
    Private Sub btnIniDeleteBackUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIniDeleteBackUp.Click
        Dim ssPath_Del As String
        Dim i As Integer
        Dim tmpStr As String
        Try
            ' Nothing selected gives an empty string here, so the user is told to pick an entry
            ' and nothing is deleted.
            If CStr(lstIniBackUpName.SelectedItem) = "" Then
                MsgBox("削除するデータをリストから選択してください。")
                Exit Sub
            End If
            If MsgBox("選択されたデータを削除します。よろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If

            ' Walks every entry and deletes each selected one, so several backups can go in one
            ' confirmation.
            For i = 0 To lstIniBackUpName.Items.Count - 1
                If lstIniBackUpName.GetSelected(i) = True Then
                    tmpStr = CStr(lstIniBackUpName.Items.Item(i))
                    ' Digit-leading entries were shortened when listed, so the suffix is put back.
                    ' For example "1234" becomes TmpBkUpFile\1234_RalvaNia.mdb; other entries
                    ' already hold the full file name.
                    If IsNumeric(tmpStr.Substring(0, 1)) Then
                        ssPath_Del = RalvaNiaStartUpPath + "\TmpBkUpFile\" & tmpStr & "_RalvaNia.mdb"
                    Else
                        ssPath_Del = RalvaNiaStartUpPath + "\TmpBkUpFile\" & tmpStr
                    End If
                    File.Delete(ssPath_Del)
                End If
            Next

            ' Rebuilds the list so deleted files disappear and the buttons are hidden if the
            ' folder is now empty.
            DbListUpBackUpFile()
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    '********************************
    'バックアップファイルリストアップ
    '********************************
    Private Sub DbListUpBackUpFile()
        Dim ssPath_BkUp As String
        Dim tmp_key As String
        Dim tmp_Int As Integer
        Dim i As Integer, j As Integer
        Dim UpFile(), UpFile2() As String
        Dim cnt_up As Integer
        Dim cnt_up2 As Integer


        Try
            '「TmpBkUpFile」フォルダー内のファイルをリストアップ
            ssPath_BkUp = RalvaNiaStartUpPath + "\TmpBkUpFile\"
            ' Dir returns the first matching file name, or an empty string when the folder holds
            ' none; in that case both backup buttons are hidden and the list is left as it was.
            tmp_key = Dir(ssPath_BkUp, FileAttribute.Normal)
            If tmp_key = "" Then
                btnIniReadBackUp.Visible = False
                btnIniDeleteBackUp.Visible = False
                Exit Sub
            Else
                btnIniReadBackUp.Visible = True
                btnIniDeleteBackUp.Visible = True
            End If
            ReDim UpFile(0)
            ReDim UpFile2(0)
            cnt_up = 0
            cnt_up2 = 0
            Do Until tmp_key = ""
                ' A digit-leading name is cut at its first underscore, so "1234_RalvaNia.mdb" is
                ' listed as "1234". A leading underscore gives index 0, and the whole name is
                ' kept.
                tmp_Int = tmp_key.IndexOf("_")
                Dim tmp_str As String
                If tmp_Int > 0 Then
                    tmp_str = tmp_key.Substring(0, tmp_Int)
                Else
                    tmp_str = tmp_key
                End If
                ' Digit-leading names go into UpFile in their shortened form; all other files go
                ' into UpFile2 with their full name.
                If IsNumeric(tmp_str.Substring(0, 1)) Then
                    ReDim Preserve UpFile(cnt_up)
                    UpFile(cnt_up) = tmp_str
                    cnt_up = cnt_up + 1
                Else
                    ReDim Preserve UpFile2(cnt_up2)
                    UpFile2(cnt_up2) = tmp_key
                    cnt_up2 = cnt_up2 + 1
                End If
                ' Calling Dir with no argument continues the same enumeration and returns "" after
                ' the last file, which ends the loop.
                tmp_key = Dir()
            Loop
            '日付順ソート
            If UpFile IsNot Nothing Then Array.Sort(UpFile) '20050423追加
            lstIniBackUpName.Items.Clear()
            ' Non-digit files are listed first, in the order Dir returned them.
            For j = 0 To cnt_up2 - 1
                lstIniBackUpName.Items.Add(UpFile2(j))
            Next
            ' Digit prefixes are added from the end of the sorted array, so the list runs from the
            ' largest string down; with equal-length prefixes "20050423" appears above "20050101".
            For j = cnt_up - 1 To 0 Step -1
                lstIniBackUpName.Items.Add(UpFile(j))
            Next
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try

    End Sub

    'データベースアップデーター
    Private Function DbVersionUpDB(ByVal InitTbls As Boolean, ByVal CourseTbls As Boolean, ByVal MeiboTbls As Boolean, ByVal ScoreTbls As Boolean) As Boolean
        ' Reads from the database behind cnTmp and writes into the one behind cnRalvaNia. Each
        ' flag set to False protects its table group from being emptied or refilled. Returns True
        ' after copying and stamping version 14, and False when no table qualified or on error.
        Dim cmdTmp As OleDbCommand = cnTmp.CreateCommand
        Dim cmdCnRalvaNia As OleDbCommand = cnRalvaNia.CreateCommand
        Dim da As OleDbDataAdapter = New OleDbDataAdapter

        Dim dt As DataTable = New DataTable
        Dim columnName As String
        Dim dr As System.Data.DataRow
        Dim DataFound As Boolean = False

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim dbPass As String = RalvaNiaStartUpPath + "\RalvaNia.mdb"
            Dim dbPassTmp As String = RalvaNiaStartUpPath + "\TmpRalvaNia.mdb"

            cmdTmp.Connection = cnTmp
            ' Both connections are opened here and closed in Finally; DbCheckTableExistAtTmp below
            ' relies on cnTmp already being open.
            cmdTmp.Connection.Open()
            cmdCnRalvaNia.Connection = cnRalvaNia
            cmdCnRalvaNia.Connection.Open()

            '空にしておくべきテーブルの削除 ******************************************************
            For Each dt In DsRalvaNia1.Tables

                '### 処理対象のテーブルが、「インポート元DB」に存在しない ###
                If DbCheckTableExistAtTmp(dt.TableName) = False Then
                    ' Tables that are absent from the source database are neither emptied nor
                    ' refilled, so their current rows survive.
                    Continue For
                End If

                '###########################################################################################
                '引数で操作対象外と指定されたテーブルを指定
                If InitTbls = False Then   '引数で初期設定グループを操作対象とするか否か設定されている場合に有効
                    ' A table belonging to an excluded group jumps past the delete to the end of
                    ' this loop body, leaving its rows as they are.
                    For i As Integer = 0 To InitTables.Length - 1
                        If dt.TableName = InitTables(i) Then
                            GoTo IsNotUp
                        End If
                    Next
                End If
                If CourseTbls = False Then '引数でコース設定グループを操作対象とするか否か設定されている場合に有効
                    For i As Integer = 0 To CourseTables.Length - 1
                        If dt.TableName = CourseTables(i) Then
                            GoTo IsNotUp
                        End If
                    Next
                End If
                If MeiboTbls = False Then '引数で名簿設定グループを操作対象とするか否か設定されている場合に有効
                    For i As Integer = 0 To MeiboTables.Length - 1
                        If dt.TableName = MeiboTables(i) Then
                            GoTo IsNotUp
                        End If
                    Next
                End If
                If ScoreTbls = False Then '引数でスコア集計グループを操作対象とするか否か設定されている場合に有効
                    For i As Integer = 0 To ScoreTables.Length - 1
                        If dt.TableName = ScoreTables(i) Then
                            GoTo IsNotUp
                        End If
                    Next
                End If
                '###########################################################################################

                'Deleteコマンド発行
                cmdCnRalvaNia.CommandText = "DELETE FROM " & dt.TableName
                ' First pass: every eligible table in the target database is emptied before any
                ' rows are copied in.
                cmdCnRalvaNia.ExecuteNonQuery()

                ' Clearing the in-memory table drops its rows without marking them deleted, so the
                ' later adapter Update only sees the rows added by the copy.
                dt.Clear()
IsNotUp:

            Next

            ' Second pass: uses the same eligibility tests as the first pass, so exactly the
            ' emptied tables are refilled.
            For Each dt In DsRalvaNia1.Tables

                '### 処理対象のテーブルが、「インポート元DB」に存在しない ###
                If DbCheckTableExistAtTmp(dt.TableName) = False Then
                    Continue For
                End If

                '###########################################################################################
                '引数で操作対象外と指定されたテーブルを指定
                If InitTbls = False Then   '引数で初期設定グループを操作対象とするか否か設定されている場合に有効
                    For i As Integer = 0 To InitTables.Length - 1
                        If dt.TableName = InitTables(i) Then
                            GoTo GetDt_IsNotUp
                        End If
                    Next
                End If
                If CourseTbls = False Then '引数でコース設定グループを操作対象とするか否か設定されている場合に有効
                    For i As Integer = 0 To CourseTables.Length - 1
                        If dt.TableName = CourseTables(i) Then
                            GoTo GetDt_IsNotUp
                        End If
                    Next
                End If
                If MeiboTbls = False Then '引数で名簿設定グループを操作対象とするか否か設定されている場合に有効
                    For i As Integer = 0 To MeiboTables.Length - 1
                        If dt.TableName = MeiboTables(i) Then
                            GoTo GetDt_IsNotUp
                        End If
                    Next
                End If
                If ScoreTbls = False Then '引数でスコア集計グループを操作対象とするか否か設定されている場合に有効
                    For i As Integer = 0 To ScoreTables.Length - 1
                        If dt.TableName = ScoreTables(i) Then
                            GoTo GetDt_IsNotUp
                        End If
                    Next
                End If
                '###########################################################################################

                DataFound = True
                'Selectコマンド発行
                cmdTmp.CommandText = "SELECT * FROM [" & dt.TableName & "]"
                ' A table that exists in the source but holds no rows still counts as found and is
                ' left empty in the target.
                Dim drTmp As OleDbDataReader = cmdTmp.ExecuteReader()
                If drTmp.HasRows() = True Then
                    Do While drTmp.Read
                        'コピー先テーブルの行を新規作成
                        dr = dt.NewRow
                        'データをコピー（SELECTした行のデータをコピー先テーブルの行の該当列に設定）
                        For i As Integer = 0 To drTmp.FieldCount - 1
                            ' Columns are matched by name, so source columns missing from the
                            ' target are dropped. Target columns absent from the source, or whose
                            ' source value is DBNull, keep the new row's default.
                            columnName = drTmp.GetName(i)
                            'コピー先テーブルに同名のカラムがある場合、かつSELECTした行のフィールド値がNULLでない場合にコピー
                            If IsDBNull(drTmp.Item(columnName)) = False AndAlso dt.Columns.Contains(columnName) = True Then
                                dr.Item(columnName) = drTmp.Item(columnName)
                            End If
                        Next
                        'コピー先行インスタンスをテーブルに追加
                        dt.Rows.Add(dr)
                    Loop
                End If
                drTmp.Close()

                'コピー先テーブルへ全行をコミット
                da = GetDataAdapter(dt.TableName)
                ' Each table's rows are committed through its own adapter from GetDataAdapter,
                ' table by table, so an error midway leaves the earlier tables already copied.
                da.Update(DsRalvaNia1, dt.TableName)
GetDt_IsNotUp:

            Next
            ' Only reached when every table was skipped; the version number is then not written.
            If DataFound = False Then
                MsgBox("データがありません。")
                DbVersionUpDB = False
                Exit Function
            End If

            'Version No書き込み
            '各Table ManuAdapterへ反映 ****************************************************************
            DsRalvaNia1.T_Init.Rows(0)("DbVerNo") = 14
            ' Stamps the version into the target's settings row after the copy, even when the
            ' settings group itself was excluded from copying.
            daInitA.Update(DsRalvaNia1, "T_Init")

            Return True

        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            Me.Cursor = Cursors.Default
            DbVersionUpDB = False
        Finally
            cmdTmp.Connection.Close()
            cmdCnRalvaNia.Connection.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Function

    '***************************************
    '       インポート元DBのテーブル存在確認
    '***************************************
    Private Function DbCheckTableExistAtTmp(ByVal TableName As String) As Boolean
        ' Needs cnTmp to be open already; this function does not open or close it.
        Dim cn As OleDbConnection = cnTmp
        Dim oleguid As Guid = OleDbSchemaGuid.Tables
        Dim schemaname(3) As Object
        ' The restriction array follows the OLE DB TABLES schema order (catalog, schema, table
        ' name, table type), so only entries of type "Table" are returned.
        schemaname(3) = "Table"

        Dim dtb As DataTable = cn.GetOleDbSchemaTable(oleguid, schemaname)

        For Each drrow As DataRow In dtb.Rows
            '対象テーブルが見つかった
            If TableName = CStr(drrow.Item(2)) Then
                Return True
            End If
        Next

        '対象テーブルが見つからなかった
        Return False
    End Function

    ''' <summary>
    ''' Returns the DbVerNo value from the source database's T_Init, or -1 when the table has no
    ''' rows, the column is missing, the value is DBNull or non-numeric, or any error occurs.
    ''' </summary>
    Private Function DbCheckDbVersion() As Integer
        Dim cmdTmp As OleDbCommand = cnTmp.CreateCommand()
        Dim ColumnName As String

        Dim drTmp As OleDbDataReader = Nothing
        Try
            cmdTmp.Connection = cnTmp
            ' Opens cnTmp only if it is closed; the connection is closed again on every exit path.
            If cmdTmp.Connection.State = ConnectionState.Closed Then
                cmdTmp.Connection.Open()
            End If

            cmdTmp.CommandText = "SELECT * FROM [T_Init]"
            drTmp = cmdTmp.ExecuteReader()
            Dim DbVerNo As Integer = -1
            If drTmp.HasRows = True Then
                While drTmp.Read
                    For i As Integer = 0 To drTmp.FieldCount - 1
                        ColumnName = drTmp.GetName(i)
                        'VersionNo
                        If ColumnName = "DbVerNo" Then
                            If IsDBNull(drTmp.Item(ColumnName)) = True Then
                                DbVerNo = -1
                                Exit While
                            Else
                                If IsNumeric(drTmp.Item(ColumnName)) = True Then
                                    DbVerNo = CInt(drTmp.Item(ColumnName))
                                    Exit While
                                Else
                                    DbVerNo = -1
                                    Exit While
                                End If
                            End If
                        End If
                    Next
                End While
            End If
            drTmp.Close()
            cmdTmp.Connection.Close()
            Return DbVerNo
        Catch ex As Exception
            If drTmp IsNot Nothing Then
                drTmp.Close()
            End If
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
            Return -1
        Finally
            cmdTmp.Connection.Close()
        End Try
    End Function


    '#############################################################################################
    'フォームクロージング
    '#############################################################################################

    Private Sub frmRalvaNia_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Dim IsOldFileNo As Boolean
        Dim ssPathData As String
        Dim ssPathBackUp As String

        Dim BackUpPath As String
        Dim ssPath As String = RalvaNiaStartUpPath + "\RalvaNia.mdb"
        ssPathBackUp = RalvaNiaStartUpPath + "\TmpBkUpFile\"
        ' The wildcard limits the cleanup below to exit backups; other files in the folder are
        ' never touched.
        Dim ssPathBackUpData As String = ssPathBackUp & "終了時データ_*"


        Try

            Me.Cursor = Cursors.WaitCursor
            '終了タグで終了しているか否か
            If EndByEndTag = False Then
                ' When the form is closed some other way than the end tab, the user must confirm;
                ' Cancel keeps the form open.
                If MsgBox("タブの「終了」ボタンで終了して下さい。" & vbCrLf & _
                    "データが正しく処理されない可能性があります。" & vbCrLf & _
                    "終了してよろしいですか。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                    e.Cancel = True
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If
            'バックアップスピース　***************************************************************************
            DbCopyDataToBackup(True, EndDataName)
            'バックアップデータファイルフォルダー内のファイルをリストアップ

            Dim UpFile() As String
            Dim UpDate() As Date
            ReDim UpFile(0)
            ReDim UpDate(0)
            ssPathData = Dir(ssPathBackUpData, FileAttribute.Normal)
            Dim loopSuu As Integer
            Dim j As Integer
            Dim tmpStr As String
            Dim tmpInt As Integer
            Dim tmpDate As Date
            Dim cnt_UpDate As Integer = 0
            Do Until ssPathData = ""
                ' Only files whose text after the first underscore passes IsDate are counted, and
                ' the parsed date becomes the sort key.
                tmpInt = ssPathData.IndexOf("_")
                If tmpInt > 0 Then
                    tmpStr = ssPathData.Substring(tmpInt + 1)
                    If IsDate(tmpStr) = True Then
                        ReDim Preserve UpFile(cnt_UpDate)
                        ReDim Preserve UpDate(cnt_UpDate)
                        UpDate(cnt_UpDate) = CDate(tmpStr)
                        UpFile(cnt_UpDate) = ssPathData
                        cnt_UpDate = cnt_UpDate + 1
                    End If
                End If
                ssPathData = Dir()
            Loop
            If UpFile IsNot Nothing Then
                ' Sorts the file names by their parsed dates, oldest first.
                Array.Sort(UpDate, UpFile) '20050423追加
                Dim UpFileLoop As Integer = UpFile.Length '(2005/8/13)
                ' Deletes all but the last two entries. With five dated files, indices 0 to 2 are
                ' removed and the two newest are kept; one or two files are left alone.
                If UpFileLoop >= 3 Then
                    For j = 0 To UpFileLoop - 3
                        tmpStr = ssPathBackUp & UpFile(j)
                        File.Delete(tmpStr)
                    Next
                End If
            End If

            ' The extra copy to the Documents\RalvaNia folder is made only when the user ticked
            ' the option.
            If chkSaveDataToDocument.Checked = True Then
                Dim MydocumentPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) '追加(2005/8/14)
                BackUpPath = MydocumentPath & "\RalvaNia\"
                BackUpAllData(BackUpPath)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Errors are only reported; e.Cancel stays False, so the form still closes.
            MsgBox("[frmRalvaNia_Closing] Error", MsgBoxStyle.OkOnly, Err.Description)
        End Try

    End Sub

#End Region

End Class
