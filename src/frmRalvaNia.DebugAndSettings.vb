' Loads the help text into the form, runs a hidden table viewer for the dataset's tables, and
' handles the settings tab, where edits are confirmed, saved, cancelled or seeded with defaults.
' The viewer opens only after an Alt-click and a typed entry string. After that, the table list,
' the columns-per-page combo and five page buttons all feed dbgSetDebugDatagridStyle, and each of
' those handlers is gated by DbgContValid. Settings edits are tracked by IniAnyActionToInit:
' validating the settings page runs InitSetteiEnd to write them, and the cancel button reloads the
' settings and clears the flag. IniCheckInitTableExist makes sure row 0 of T_Init exists before
' IniGetDetailSuu reads it to derive the detail count and combo mapping.
Option Compare Text
Option Strict Off
Option Explicit On
Partial Public Class frmRalvaNia
	Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Written into the JGAHP column only when IniCheckInitTableExist has to build a fresh settings
    ''' row.
    ''' </summary>
    Private Const JGAHPAdx As String = "http://www.jga.or.jp/rate/exec/public.jsv?cid=PB001"
    ''' <summary>
    ''' Written into the CourseHP column of a freshly built settings row, alongside JGAHPAdx.
    ''' </summary>
    Private Const CourseHPAdx As String = "http://www.golfdigest.co.jp/gstart/reserve/guide/default.asp"

    ''' <summary>
    ''' btnIniSettei_Click switches this control's selected tab to move the user off the settings
    ''' page.
    ''' </summary>
    Friend WithEvents tabRalvaNia As System.Windows.Forms.TabControl

    ''' <summary>
    ''' Receives the whole help file as one string from hpReadHelp.
    ''' </summary>
    Friend WithEvents txtReadMe As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Enabled together with pnlDB2 only after the debug entry check in btnDbg_Click passes.
    ''' </summary>
    Friend WithEvents pnlDB1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDB2 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Eight entries, indexes 0 to 7, one per DetailName0 to DetailName7 column. IniGetDetailSuu
    ''' resets every entry and then fills the used ones with a short name and a combo index, where
    ''' -1 means the detail has no combo.
    ''' </summary>
    Private DtlCmbAndName(7) As DetailCmbAndName
    ''' <summary>
    ''' The count of detail slots in use, from 0 to 8. It is read from IniOpt20 when that holds a
    ''' number, or else taken as the highest non-empty DetailName index plus one.
    ''' </summary>
    Private ScDetailSuu As Byte
    ''' <summary>
    ''' Every debug-viewer handler checks this flag before restyling the grid, so control events
    ''' fired while the viewer is not ready cause no redraw.
    ''' </summary>
    Private DbgContValid As Boolean
    ''' <summary>
    ''' Doubles as the For Each loop variable in dbgSetDebugDatagridStyle. After a search it
    ''' therefore refers to the table being displayed, or to the last table in the dataset when no
    ''' name matched.
    ''' </summary>
    Private tblDebug As DataTable       'debug 作業
    ''' <summary>
    ''' Marks unsaved edits on the settings tab. InitSetteiEnd clears it only after a successful
    ''' save, and btnIniCancel_Click clears it after a reload.
    ''' </summary>
    Private IniAnyActionToInit As Boolean

    '******************************************************************************************
    '*	名　称：	hpReadHelp
    '*	内　容：	ヘルプファイルを読み込み、画面に表示する
    '*	備　考：
    '*	制定履歴：	2003/01/02	新規制定　
    '******************************************************************************************
    Private Sub hpReadHelp()
        Dim fBnr As String
        Dim s As String = ""
        Dim w As String = ""

        ' The help file is expected beside the program, in the folder held by RalvaNiaStartUpPath.
        fBnr = RalvaNiaStartUpPath & "\RalvaNia_Help.txt"

        Try
            ' A missing help file returns without a message and leaves txtReadMe unchanged.
            If System.IO.File.Exists(fBnr) = False Then Exit Sub

            ' Uses legacy file number 1, so no other file may be open under that number while this
            ' runs.
            FileOpen(1, fBnr, OpenMode.Input)

            Do Until EOF(1)
                w = LineInput(1)
                ' LineInput strips each line ending, so CRLF is appended again to keep the lines
                ' separate in the TextBox. The final line also ends with CRLF.
                s = s & w & vbCrLf
            Loop
            txtReadMe.Text = s
            Exit Sub

        Catch ex As Exception
            ' Any read error shows the error description as the caption of an empty message box,
            ' and the method then returns without filling the TextBox.
            MsgBox("", vbOKOnly, Err.Description)
            Exit Sub
        Finally
            ' The Finally block closes file number 1 on every exit path, including the Exit Sub
            ' calls inside the Try.
            FileClose(1)
        End Try
    End Sub

    '******************************************************************************************
    '*	名　称：	btnDbg_Click
    '*	内　容：	デバックボタンクリック
    '*	備　考：
    '*	制定履歴：	2003/01/02	新規制定　
    '******************************************************************************************
    Private Sub btnDbg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDbg.Click

        ' Equality rather than a bit test means Alt must be the only modifier held. Alt+Shift or
        ' Ctrl+Alt does nothing.
        If Control.ModifierKeys = Keys.Alt Then
            Dim wPass As String = InputBox("")
            ' Under Option Compare Text this comparison ignores case. A wrong entry closes
            ' silently with the debug panel still hidden.
            If wPass = "belvoro" Then
                pnlDebug.Visible = True
                pnlDB1.Enabled = True
                pnlDB2.Enabled = True
                DbListUpBackUpFile()
            End If

        End If
    End Sub

    '******************************************************************************************
    '*	名　称：	lstdbgDataTable_SelectedIndexChanged
    '*	内　容：	lstDbgDataTableグリッド内のアイテム(ページ)をクリック時。clicked時のイベント
    '*	備　考：
    '*	制定履歴：	2003/01/02	新規制定　
    '******************************************************************************************
    Private Sub lstdbgDataTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstDbgDataTable.SelectedIndexChanged
        ' Choosing a new table always restarts at the first column page, so a page number left
        ' over from a wider table cannot point past this table's columns.
        If DbgContValid = True Then
            ' If P1 was not already checked, this also raises CheckedChanged, which restyles the
            ' grid once before the explicit call below does it again.
            rbtnDbgP1.Checked = True         ' 最初のページに表示変更
            dbgSetDebugDatagridStyle()
        End If
    End Sub

    '******************************************************************************************
    '*	名　称：	DbgListUpDatatable
    '*	内　容：	lstDbgDataTableグリッドに画面表示内容をセット
    '*	備　考：
    '*	制定履歴：	2003/01/02	新規制定　
    '******************************************************************************************
    Private Sub DbgListUpDatatable()
        Dim wTbl As DataTable

        ' Rebuilds the list from scratch so that tables added to or removed from DsRalvaNia1
        ' appear correctly.
        lstDbgDataTable.Items.Clear()
        For Each wTbl In DsRalvaNia1.Tables
            lstDbgDataTable.Items.Add(wTbl.TableName)
        Next
        ' Leaves nothing selected, so no grid style is built until the user picks a table.
        lstDbgDataTable.SelectedIndex = -1
    End Sub

    '******************************************************************************************
    '*	名　称：	dbgSetDebugDatagridStyle
    '*	内　容：	DataGridの表示スタイルをセットする。
    '*	備　考：
    '*	制定履歴：	2003/01/02	新規制定　
    '******************************************************************************************
    Private Sub dbgSetDebugDatagridStyle()
        Dim idxA As Int32
        Dim nCol As Int32
        Dim endCol, colWdt As Int32
        Dim colPerPage, maxCol As Int32
        Dim findTbl As Boolean
        Dim colStyA As New DataGridTableStyle()
        Dim colStylA1, colStylA2, colStylA3, colStylA4, colStylA5, colStylA6, colStylA7, colStylA8, _
        colStylA9, colStylA10, colStylA11, colStylA12, colStylA13, colStylA14, colStylA15, colStylA16, _
            colStylA17, colStylA18, colStylA19, colStylA20, colStylA21, colStylA22, colStylA23, colStylA24, _
            colStylA25, colStylA26, colStylA27, colStylA28, colStylA29, colStylA30, colStylA31 As New DataGridTextBoxColumn()
        Dim nowSelected As String

        Try
            ' SelectedItem is Nothing when no row is selected, and then no table name matches in
            ' the search below.
            nowSelected = lstDbgDataTable.SelectedItem

            findTbl = False
            ' Finds the table by name, comparing without regard to case, and leaves the match in
            ' the shared tblDebug field.
            For Each tblDebug In DsRalvaNia1.Tables
                If tblDebug.TableName = nowSelected Then
                    findTbl = True
                    Exit For
                End If
            Next

            If findTbl = False Then
                MsgBox("テーブル名を選択してください。")
                Exit Sub
            End If

            ' The column count limits both the page start and the last column shown below.
            maxCol = tblDebug.Columns.Count     ' このテーブルの列数
            ' A non-numeric combo text makes CInt throw, and the Catch block then reports it in a
            ' message box.
            colPerPage = CInt(cmbColPerPage.Text)

            ' 一覧表示開始の列番号
            If rbtnDbgP1.Checked = True Then
                ' Each page starts colPerPage columns after the previous one. If no page button is
                ' checked, nCol keeps its default of 0 and the first page is shown.
                nCol = 0
            ElseIf rbtnDbgP2.Checked = True Then
                ' Example: with 10 columns per page and a 15-column table, page 2 starts at column
                ' 10. Page 3 would start at 20, which exceeds 15, so the grid keeps its previous
                ' style.
                nCol = colPerPage
                If nCol > maxCol Then Exit Sub
            ElseIf rbtnDbgP3.Checked = True Then
                nCol = colPerPage * 2
                If nCol > maxCol Then Exit Sub
            ElseIf rbtnDbgP4.Checked = True Then
                nCol = colPerPage * 3
                If nCol > maxCol Then Exit Sub
            ElseIf rbtnDbgP5.Checked = True Then
                nCol = colPerPage * 4
                If nCol > maxCol Then Exit Sub
            End If

            ' Clamps the last index to the table. Example: maxCol 25, colPerPage 10, page 3 gives
            ' nCol 20, and because 30 >= 25, endCol becomes 24, so columns 20 to 24 are shown.
            If nCol + colPerPage >= maxCol Then
                endCol = maxCol - 1
            Else
                endCol = nCol + colPerPage - 1
            End If

            ' The grid is bound to the table first, and the table style added below is then
            ' matched to it by name.
            dgrdDebug.DataSource = tblDebug

            ' A DataGridTableStyle applies only to the bound table whose name equals its
            ' MappingName, so it takes the selected table name.
            colStyA.MappingName = nowSelected

            ' Loop position k = idxA - nCol picks the (k+1)th prepared column style. Only the
            ' columns added here become visible, and the table's other columns stay hidden.
            For idxA = nCol To endCol
                Dim wColName As String = tblDebug.Columns(idxA).ColumnName
                ' Columns share the grid width minus 50 pixels evenly. Example: a 550-pixel grid
                ' with 10 columns per page gives (550-50)/10 = 50 pixels each.
                colWdt = CType(((dgrdDebug.Width - 50) / colPerPage), Int32)
                ' Only 31 column-style objects exist, so at most 31 columns are mapped on one page
                ' even if the combo asks for more.
                If idxA = nCol Then
                    colStylA1.MappingName = wColName
                    colStylA1.HeaderText = wColName
                    colStylA1.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA1)
                End If
                If idxA = nCol + 1 Then
                    colStylA2.MappingName = wColName
                    colStylA2.HeaderText = wColName
                    colStylA2.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA2)
                End If
                If idxA = nCol + 2 Then
                    colStylA3.MappingName = wColName
                    colStylA3.HeaderText = wColName
                    colStylA3.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA3)
                End If
                If idxA = nCol + 3 Then
                    colStylA4.MappingName = wColName
                    colStylA4.HeaderText = wColName
                    colStylA4.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA4)
                End If
                If idxA = nCol + 4 Then
                    colStylA5.MappingName = wColName
                    colStylA5.HeaderText = wColName
                    colStylA5.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA5)
                End If
                If idxA = nCol + 5 Then
                    colStylA6.MappingName = wColName
                    colStylA6.HeaderText = wColName
                    colStylA6.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA6)
                End If
                If idxA = nCol + 6 Then
                    colStylA7.MappingName = wColName
                    colStylA7.HeaderText = wColName
                    colStylA7.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA7)
                End If
                If idxA = nCol + 7 Then
                    colStylA8.MappingName = wColName
                    colStylA8.HeaderText = wColName
                    colStylA8.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA8)
                End If
                If idxA = nCol + 8 Then
                    colStylA9.MappingName = wColName
                    colStylA9.HeaderText = wColName
                    colStylA9.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA9)
                End If
                If idxA = nCol + 9 Then
                    colStylA10.MappingName = wColName
                    colStylA10.HeaderText = wColName
                    colStylA10.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA10)
                End If
                If idxA = nCol + 10 Then
                    colStylA11.MappingName = wColName
                    colStylA11.HeaderText = wColName
                    colStylA11.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA11)
                End If
                If idxA = nCol + 11 Then
                    colStylA12.MappingName = wColName
                    colStylA12.HeaderText = wColName
                    colStylA12.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA12)
                End If
                If idxA = nCol + 12 Then
                    colStylA13.MappingName = wColName
                    colStylA13.HeaderText = wColName
                    colStylA13.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA13)
                End If
                If idxA = nCol + 13 Then
                    colStylA14.MappingName = wColName
                    colStylA14.HeaderText = wColName
                    colStylA14.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA14)
                End If
                If idxA = nCol + 14 Then
                    colStylA15.MappingName = wColName
                    colStylA15.HeaderText = wColName
                    colStylA15.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA15)
                End If
                If idxA = nCol + 15 Then
                    colStylA16.MappingName = wColName
                    colStylA16.HeaderText = wColName
                    colStylA16.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA16)
                End If
                If idxA = nCol + 16 Then
                    colStylA17.MappingName = wColName
                    colStylA17.HeaderText = wColName
                    colStylA17.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA17)
                End If
                If idxA = nCol + 17 Then
                    colStylA18.MappingName = wColName
                    colStylA18.HeaderText = wColName
                    colStylA18.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA18)
                End If
                If idxA = nCol + 18 Then
                    colStylA19.MappingName = wColName
                    colStylA19.HeaderText = wColName
                    colStylA19.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA19)
                End If
                If idxA = nCol + 19 Then
                    colStylA20.MappingName = wColName
                    colStylA20.HeaderText = wColName
                    colStylA20.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA20)
                End If
                If idxA = nCol + 20 Then
                    colStylA21.MappingName = wColName
                    colStylA21.HeaderText = wColName
                    colStylA21.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA21)
                End If
                If idxA = nCol + 21 Then
                    colStylA22.MappingName = wColName
                    colStylA22.HeaderText = wColName
                    colStylA22.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA22)
                End If
                If idxA = nCol + 22 Then
                    colStylA23.MappingName = wColName
                    colStylA23.HeaderText = wColName
                    colStylA23.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA23)
                End If
                If idxA = nCol + 23 Then
                    colStylA24.MappingName = wColName
                    colStylA24.HeaderText = wColName
                    colStylA24.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA24)
                End If
                If idxA = nCol + 24 Then
                    colStylA25.MappingName = wColName
                    colStylA25.HeaderText = wColName
                    colStylA25.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA25)
                End If
                If idxA = nCol + 25 Then
                    colStylA26.MappingName = wColName
                    colStylA26.HeaderText = wColName
                    colStylA26.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA26)
                End If
                If idxA = nCol + 26 Then
                    colStylA27.MappingName = wColName
                    colStylA27.HeaderText = wColName
                    colStylA27.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA27)
                End If
                If idxA = nCol + 27 Then
                    colStylA28.MappingName = wColName
                    colStylA28.HeaderText = wColName
                    colStylA28.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA28)
                End If
                If idxA = nCol + 28 Then
                    colStylA29.MappingName = wColName
                    colStylA29.HeaderText = wColName
                    colStylA29.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA29)
                End If
                If idxA = nCol + 29 Then
                    colStylA30.MappingName = wColName
                    colStylA30.HeaderText = wColName
                    colStylA30.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA30)
                End If
                If idxA = nCol + 30 Then
                    colStylA31.MappingName = wColName
                    colStylA31.HeaderText = wColName
                    colStylA31.Width = colWdt
                    colStyA.GridColumnStyles.Add(colStylA31)
                End If
            Next
            ' Clearing first replaces the previous page's style, because a grid can hold only one
            ' table style per MappingName.
            dgrdDebug.TableStyles.Clear()
            dgrdDebug.TableStyles.Add(colStyA)

        Catch exp As Exception
            MsgBox("", vbOKOnly, Err.Description)
        End Try
    End Sub

    '******************************************************************************************
    '*	名　称：	rbtnDbgPn_CheckedChanged
    '*	内　容：	データグリッド表示 トグルボタンクリック時イベント
    '*	備　考：
    '*	制定履歴：	2003/01/02	新規制定　
    '******************************************************************************************
    Private Sub rbtnDbgPn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbtnDbgP5.CheckedChanged, rbtnDbgP4.CheckedChanged, rbtnDbgP3.CheckedChanged, rbtnDbgP2.CheckedChanged, rbtnDbgP1.CheckedChanged
        ' All five page buttons share this handler. Unchecking one button and checking another
        ' raises two events, so the grid may be restyled twice.
        If DbgContValid = True Then
            ' ラジオボタン状態に対して、指示した表示
            dbgSetDebugDatagridStyle()
        End If
    End Sub

    '******************************************************************************************
    '*	名　称：	cmbColPerPage_SelectedIndexChanged
    '*	内　容：	一画面に表示させる列数の変更
    '*	備　考：
    '*	制定履歴：	2003/01/02	新規制定　
    '******************************************************************************************
    Private Sub cmbColPerPage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbColPerPage.SelectedIndexChanged
        ' A new columns-per-page value keeps the current page button, so the page start is
        ' recomputed as colPerPage times the page offset.
        If DbgContValid = True Then
            ' ラジオボタン状態に対して、指示した表示
            dbgSetDebugDatagridStyle()
        End If
    End Sub

    '******************************************************************************************
    '*	名　称：	InitSetteiEnd
    '*	内　容：	初期設定画面が閉じられる時に、その時点で画面の全入力を終了する
    '*	　　　　　	初期設定値の画面に更新された部分を書き込む
    '*	備　考：	コメント	20030127　追加　タブバーの場所が移動された為
    '*	制定履歴：	2003/01/02	新規制定　
    '******************************************************************************************
    Private Sub InitSetteiEnd()
        ' 入力初期化完了の処理
        If IniAnyActionToInit = True Then
            ' Cancelling leaves IniAnyActionToInit set, so the same prompt appears again the next
            ' time the settings page is validated.
            If MsgBox("設定を変更します。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' If IniUpdateInit returns False, none of the follow-up steps run and the
            ' unsaved-edits flag stays set.
            If IniUpdateInit() = True Then
                ' Refreshes the prefecture combo so any renamed Kenmei entries take effect
                ' straight away.
                CiSetKensakuKenMeiCombo()

                ' Added 2003/02/02
                If chkIniCompactSC.Checked = True Then
                    ' The compact setting hides the page-move panel, and the panel is shown
                    ' otherwise.
                    pnlPageMove.Visible = False
                Else
                    pnlPageMove.Visible = True
                End If

                ' The wait cursor covers the AddPlayInfoToCourseInfo(-1) call. Because there is no
                ' Try block, an exception there would leave the wait cursor on and the flag set.
                Me.Cursor = Cursors.WaitCursor
                AddPlayInfoToCourseInfo(-1)
                Me.Cursor = Cursors.Default
                ' The flag is cleared only after every step succeeds, which stops the prompt from
                ' repeating.
                IniAnyActionToInit = False
            End If
        End If
    End Sub

    '******************************************************************************************
    '*	名　称：	tpgIni_Validating
    '*	内　容：	初期設定タブ部
    '*	備　考：
    '*	制定履歴：	2003/01/02	新規制定　
    '******************************************************************************************
    Private Sub tpgIni_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tpgInit.Validating
        ' 初期設定画面が閉じられる時に、その時点で画面の全入力を終了する
        ' 初期設定値の画面に更新された部分を書き込む
        InitSetteiEnd()

    End Sub

    '******************************************************************************************
    '*	名　称：	btnIniSettei_Click
    '*	内　容：　	clickされた時に、その時点で画面の全入力を終了する
    '*	　　　　　	初期設定値の画面に更新された部分を書き込む
    '*	　　　　　	スコア入力タブへ移動
    '*	備　考：	コメント	20030127　追加　タブバーの場所が移動された為
    '*	制定履歴：	2003/01/27
    '******************************************************************************************
    Private Sub btnIniSettei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIniSettei.Click

        ' Only switches tabs. Changes are saved through tpgIni_Validating, which calls
        ' InitSetteiEnd when the settings page is validated.
        tabRalvaNia.SelectedTab = Me.tpgScore

    End Sub

    '******************************************************************************************
    '*	名　称：	btnIniCancel_Click
    '*	内　容：　	clickされた時に、その時点で画面の入力を終了する
    '*	　　　　　	初期設定値の画面に更新された部分を書き込まない
    '*	　　　　　	初期設定画面をReLoadする
    '*	　　　　　	（Read Initial Table to DatSet to form)
    '*	備　考：
    '*	制定履歴：	2003/02/10
    '******************************************************************************************
    Private Sub btnIniCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIniCancel.Click

        ' Cancelling this prompt keeps the edits on screen, and the flag stays set.
        If MsgBox("画面で変更した設定を元に戻します。" & vbCrLf, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        ' IniReadInitData reloads the stored settings into the screen, discarding the on-screen
        ' edits.
        IniReadInitData()
        ' Clearing the flag stops leaving the page from offering to save the discarded edits.
        IniAnyActionToInit = False

    End Sub

    '******************************************************************************************
    '*	名　称：	IniGetDetailSuu
    '*	内　容：	DBより、使用されているディテールの数を求める。
    '*	　　　　　	
    '*	備　考：
    '*	制定履歴：	2003/07/05
    '******************************************************************************************
    Private Sub IniGetDetailSuu()
        Dim i As Int32
        Dim wName As String
        Dim myRowA As DataRow


        ' Row 0 must exist, which IniCheckInitTableExist ensures before it calls this method.
        myRowA = DsRalvaNia1.T_Init.Rows(0)
        ' A numeric IniOpt20 is taken as the cached count. It must lie between 0 and 8, because
        ' the count drives loops over the eight array entries and the DetailName0 to DetailName7
        ' columns.
        If IsDBNull(myRowA("IniOpt20")) = False AndAlso IsNumeric(CStr(myRowA("IniOpt20"))) Then
            ScDetailSuu = CByte(myRowA("IniOpt20"))
        Else
            ScDetailSuu = 0
            ' Scans from slot 7 down to slot 0, and the first non-empty name sets the count.
            ' Example: with the default names, slots 5 to 7 are empty and slot 4 holds a name, so
            ' the count is 5.
            For i = 7 To 0 Step -1
                wName = "DetailName" & i
                If IsDBNull(myRowA(wName)) = False Then
                    If CStr(myRowA(wName)) <> "" Then
                        ScDetailSuu = CByte(i + 1)
                        Exit For
                    End If
                End If
            Next

            ' スコア記録時のディテールのコンボ番号、ディテール名称の配列を作る
            myRowA("IniOpt20") = ScDetailSuu
        End If

        ' ディテールコンボボックスとディテール名称の配列の初期化
        For i = 0 To 7
            ' Every entry is reset first, so slots beyond the count keep an empty name and combo
            ' index -1.
            DtlCmbAndName(i).ShortName = ""
            DtlCmbAndName(i).StCmbIndex = -1
        Next

        ' ディテールコンボボックスとディテール名称の配列に設定されているディテールをを入れる
        ' 但し、Break 番号、FWキープは入れない
        For i = 0 To ScDetailSuu - 1
            ' With a count of 0 the loop bound is -1, so nothing is filled.
            wName = "DetailName" & i
            If IsDBNull(myRowA(wName)) = False Then DtlCmbAndName(i).ShortName = CStr(myRowA(wName))
            ' Slots 1 and 2 map to combos 0 and 1, and slots 4 to 7 map to combos 2 to 5. Slots 0
            ' and 3 keep -1. With the defaults, OB maps to 0, GBnkr to 1 and Trble to 2.
            Select Case i
                Case 1, 2
                    DtlCmbAndName(i).StCmbIndex = i - 1
                Case Is >= 4
                    DtlCmbAndName(i).StCmbIndex = i - 2
            End Select
        Next

        ' Added refle 2004/10/01-----------------------
        ' ディテールを常に書く
        ' "DetailName0"がNULLであり、"PlayDetail"がFalseだった場合のバグの修正
        If IsNumeric(ScDetailSuu) AndAlso ScDetailSuu > 0 Then
            ' PlayDetail follows the count, True when at least one slot is in use and False when
            ' none are.
            myRowA("PlayDetail") = True
        Else
            myRowA("PlayDetail") = False
        End If
        '-----------------------------------------------

    End Sub

    '******************************************************************************************
    '*	名　称：	IniCheckInitTableExist
    '*	内　容：	Init table 存在確認とない時の挿入
    '*	　　　　　	DB構造修正時、要注意！  項目、データが対になっていない時、フォームロード時にエラー
    '*	　　　　　	
    '*	備　考：
    '*	制定履歴：	2003/05/14
    '******************************************************************************************
    Private Sub IniCheckInitTableExist()
        Dim myRowA As DataRow

        ' An existing row is never overwritten. The method only derives the detail data from it
        ' and returns.
        If DsRalvaNia1.T_Init.Count >= 1 Then

            ' スコア記録時のディテールのコンボ番号、ディテール名称の配列を作る
            ' ディテールのコンボ番号、ディテール名称の配列はディテール名称よりスコア記録時の並び
            ' へとコンバートされる
            Call IniGetDetailSuu()
            Exit Sub
        End If

        ' The new row follows T_Init's schema, so every column filled below must exist in the
        ' table, or the assignment throws.
        myRowA = DsRalvaNia1.T_Init.NewRow()

        ' The table holds a single settings row, and this row always has ID 1.
        myRowA("ID") = 1                'table id (1 : 1 record table )
        myRowA("MUN") = ""
        myRowA("DetailName0") = "FwyKp"
        myRowA("DetailName1") = "OB"
        myRowA("DetailName2") = "GBnkr"
        myRowA("DetailName3") = "Pnlty"
        myRowA("DetailName4") = "Trble"
        myRowA("DetailName5") = ""
        myRowA("DetailName6") = ""
        myRowA("DetailName7") = ""

        myRowA("DetailExp0") = "フェアウェイキープ"
        myRowA("DetailExp1") = "ＯＢ"
        myRowA("DetailExp2") = "ガードバンカー"
        myRowA("DetailExp3") = "ペナルティー"
        myRowA("DetailExp4") = "トラブル"
        myRowA("DetailExp5") = ""
        myRowA("DetailExp6") = ""
        myRowA("DetailExp7") = ""

        myRowA("GreenName1") = "A"
        myRowA("GreenName2") = "B"
        myRowA("GreenGrass1") = "Korai"
        myRowA("GreenGrass2") = "Bent"

        myRowA("TeeName0") = "Back"
        myRowA("TeeName1") = "Regular"
        myRowA("TeeName2") = "Front"
        myRowA("TeeName3") = "Ladies"

        myRowA("DefltRate0") = 71
        myRowA("DefltRate1") = 70
        myRowA("DefltRate2") = 69
        myRowA("DefltRate3") = 68

        myRowA("Kenmei0") = "神奈川県"
        myRowA("Kenmei1") = "東京都"
        myRowA("Kenmei2") = "千葉県"
        myRowA("Kenmei3") = "静岡県"
        myRowA("Kenmei4") = "茨城県"
        myRowA("Kenmei5") = "埼玉県"
        myRowA("Kenmei6") = "栃木県"
        myRowA("Kenmei7") = "山梨県"
        myRowA("Kenmei8") = "群馬県"
        myRowA("Kenmei9") = "長野県"


        ' Colors are stored as ARGB integers and can be rebuilt with Color.FromArgb.
        myRowA("ColorAlbtrs") = System.Drawing.Color.Yellow.ToArgb()
        myRowA("ColorEagle") = System.Drawing.Color.Pink.ToArgb()
        myRowA("ColorBirdie") = System.Drawing.Color.Red.ToArgb()
        myRowA("ColorPar") = System.Drawing.Color.Orange.ToArgb()
        myRowA("ColorBogey") = System.Drawing.Color.LightGray.ToArgb()
        myRowA("ColorDblBgy") = System.Drawing.Color.Blue.ToArgb()
        myRowA("ColorTrplBgy") = System.Drawing.Color.Purple.ToArgb()
        myRowA("ColorOthers") = System.Drawing.Color.Black.ToArgb()

        ' The two address constants become the editable default links.
        myRowA("JGAHP") = JGAHPAdx
        myRowA("CourseHP") = CourseHPAdx

        ' The new row starts with detail recording on, which matches the five named default slots.
        myRowA("PlayDetail") = True

        ' Version 7.1.0 =　10
        ' ver 7.9.1 = 14
        myRowA("DbVerNo") = 14

        ' The row is added to the dataset and then pushed through daInitA at once, so the database
        ' holds it before IniGetDetailSuu runs.
        DsRalvaNia1.T_Init.Rows.Add(myRowA)
        daInitA.Update(DsRalvaNia1, "T_Init")

        ' スコア記録時のディテールのコンボ番号、ディテール名称の配列を作る
        ' ディテールのコンボ番号、ディテール名称の配列はディテール名称よりスコア記録時の並び
        ' へとコンバートされる
        Call IniGetDetailSuu()

    End Sub

    '******************************************************************************************
    '*	名　称：	chkIniNewJgaHDCP_MouseUp
    '*	内　容：	JGAマイナス方式　選択時に、下の方式選択を許容
    '*	　　　　　	
    '*	備　考：
    '*	制定履歴：	2003/02/04
    '******************************************************************************************
    Private Sub chkIniNewJgaHDCP_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkIniNewJgaHDCP.MouseUp
        ' The rounding option can be changed only while this checkbox is checked. Because the
        ' handler runs on MouseUp, toggling with the keyboard does not update it.
        If chkIniNewJgaHDCP.Checked = True Then
            chkIniHdcpRound.Enabled = True
        Else
            chkIniHdcpRound.Enabled = False
        End If
        ' Every mouse-up clears the rounding option, whichever state the checkbox ends in.
        chkIniHdcpRound.Checked = False
    End Sub

End Class
