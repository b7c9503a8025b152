' Adds per-round statistic columns to the T_PlayName table, fills them for one round, builds an
' averages row with ID 0, and lays out two statistics DataGrids: one row per round, and one of
' period averages. ScAddExtColumnToPlayName has to run first. It renames the first eight entries
' of ScPlayExName from the T_Init settings and creates one nullable column per name, and every
' later step addresses those columns by the same names. The Init...DgrdParam methods fill the
' shared DgrdColParam array with a built-in layout. The Set...DatagridStyle methods reload that
' array through GetDgrdColParam and turn each entry into a DataGridTextBoxColumn; the parameter
' button lets the user edit the entries and then rebuilds the grid. Option Compare Text makes
' every string comparison in this file case-insensitive, so "LEFT" matches "Left".
Option Compare Text

Imports System.Data.OleDb

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid that shows the rows of dvPlayName, including the ID 0 averages row, with the column
    ''' style built in StSetAnalizeDatagridStyle.
    ''' </summary>
    Friend WithEvents dgrdStatics As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' Its current text becomes the header of the "Option" column in StAvrgInitDgrdParam.
    ''' </summary>
    Friend WithEvents cmbAvgDetail As System.Windows.Forms.ComboBox

#Region " Module Level Area "

    ''' <summary>
    ''' Marker that ScSetDataToPlayNameExtColumn turns into DBNull, so StAddNewRowToPlayNameTbl
    ''' neither sums nor counts that value.
    ''' </summary>
    Private Const NG As Int32 = -999 '集計から除外するためのデータ
    ''' <summary>
    ''' Column names for the extension data, indexed in step with ScPlayExData. Indices 0 to 7 can
    ''' be renamed from T_Init, and indices 34 to 51 ("1" to "18") hold the per-hole scores.
    ''' StSetAnalizeDatagridStyle relies on that fixed layout through ScPlayExName(i + 9).
    ''' </summary>
    Private ScPlayExName() As String = {"FwyKp", "OB", "GBnkr", "SndSv", "Pnlty", "Trble", "Dtl6", "Dtl7", _
        "Out", "In", "Total", "CTotal", "ParOn", "BogOn", "Recvr", "Albts", "Eagle", "Birdy", "Par", "Bogey", _
        "DblBg", "Tripl", ">+3", "Par3H", "Par4H", "Par5H", "Putt", "Pt_Out", "Pt_In", "ChipIn", "1_Pt", "2_Pt", _
        "=>3Pt", cPEX_HDCP, "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", _
        "16", "17", "18"}
    ''' <summary>
    ''' Column names of T_AvrgScore, in the same order as StAvrgInitDgrdParam; its upper bound of 13
    ''' sizes the Dgc array in StSetAvrgDatagridStyle.
    ''' </summary>
    Dim StAvgScrClmName() As String = {"Play期間", "ﾗｳﾝﾄﾞ数", "平均ｽﾄﾛｰｸ", "平均ﾊﾟｯﾄ", "Parｵﾝ", "Bogyｵﾝ", "Parｷｰﾌﾟ", _
        "ﾘｶﾊﾞﾘ", "Fwyｷｰﾌﾟ", "Sandｾｰﾌﾞ", "Option", "打数-Par3", "打数-Par4", "打数-Par5"}
    ''' <summary>
    ''' With k = 2, for example, a value of 3 puts the threshold at 6, so the leading data columns
    ''' below it are left out of both grids.
    ''' </summary>
    Private StColStrt As Int32 '*2で列のオフセットは決定する

#End Region

#Region " プレイデータ拡張処理 "

    ''' <summary>
    ''' Renames the detail entries from settings, then adds any missing Single columns for every
    ''' ScPlayExName entry, plus three fixed columns. Because every add is guarded by Contains,
    ''' calling it again does no harm.
    ''' </summary>
    Private Sub ScAddExtColumnToPlayName()
        Dim Clm As DataColumn
        Dim TempClmName As String
        Dim i As Int32
        Const MaxExColmNum As Int32 = 7 'DsRalvaNia.T_PlayName.xsdに追加した拡張コラム数

        Try
            ' Reads DetailName0 to DetailName7 from the first T_Init row, so T_Init must hold at
            ' least one row or the Catch fires.
            For i = 0 To MaxExColmNum
                ' A null or empty setting keeps the built-in name at that index.
                If Not IsDBNull(DsRalvaNia1.T_Init.Rows(0).Item("DetailName" & i)) Then
                    If CStr(DsRalvaNia1.T_Init.Rows(0).Item("DetailName" & i)) <> "" Then
                        ScPlayExName(i) = CStr(DsRalvaNia1.T_Init.Rows(0).Item("DetailName" & i))
                    End If
                End If
            Next

            'ScPlayExtName()の内容をClmNameに代入しながら追加していく
            '同じ列名があるとエラー
            For i = 0 To UBound(ScPlayExName)
                TempClmName = ScPlayExName(i)
                Clm = New DataColumn(TempClmName)
                Clm.ColumnName = TempClmName
                ' Par3H to Par5H hold values divided by 100, so they need a fractional type; the
                ' other names get Single as well.
                If TempClmName = "Par3H" Or TempClmName = "Par4H" Or TempClmName = "Par5H" Then
                    Clm.DataType = System.Type.GetType("System.Single")
                Else
                    Clm.DataType = System.Type.GetType("System.Single")
                End If
                Clm.AllowDBNull = True
                ' If a renamed detail name equals another entry, for example "OB", no second
                ' column is added and both indices share one column.
                If Not DsRalvaNia1.T_PlayName.Columns.Contains(TempClmName) Then
                    DsRalvaNia1.T_PlayName.Columns.Add(Clm)
                End If
            Next

            'CSVファイル取り込み時のエラー対策
            TempClmName = "PlayClubName"
            Clm = New DataColumn(TempClmName)
            Clm.DataType = System.Type.GetType("System.String")
            Clm.AllowDBNull = True
            If Not DsRalvaNia1.T_PlayName.Columns.Contains(TempClmName) Then
                DsRalvaNia1.T_PlayName.Columns.Add(Clm)
            End If

            'CSVファイル取り込み時のエラー対策
            TempClmName = "PlayClubFurigana"
            Clm = New DataColumn(TempClmName)
            Clm.DataType = System.Type.GetType("System.String")
            Clm.AllowDBNull = True
            If Not DsRalvaNia1.T_PlayName.Columns.Contains(TempClmName) Then
                DsRalvaNia1.T_PlayName.Columns.Add(Clm)
            End If

            ' Unlike the extension columns, this one holds whole numbers.
            TempClmName = "Par3Suu"
            Clm = New DataColumn(TempClmName)
            Clm.DataType = System.Type.GetType("System.Int32")
            Clm.AllowDBNull = True
            If Not DsRalvaNia1.T_PlayName.Columns.Contains(TempClmName) Then
                DsRalvaNia1.T_PlayName.Columns.Add(Clm)
            End If

        Catch ex As System.Exception
            ' The error text appears as the dialog title and the message body stays blank.
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the values that ScGetPlayDataOfEachPlayer loads for one round into that round's
    ''' T_PlayName row, column by column, in ScPlayExName order.
    ''' </summary>
    Private Sub ScSetDataToPlayNameExtColumn(ByVal PlayNameID As Int32)

        Dim TmpStr As String
        Dim i As Int32
        Dim TempRow As DataRow

        Try
            ' When the round's data cannot be loaded, the row is left unchanged.
            If Not ScGetPlayDataOfEachPlayer(PlayNameID) Then Exit Sub

            ' Rows.Find looks the round up by primary key; an ID with no row is silently skipped.
            TempRow = DsRalvaNia1.T_PlayName.Rows.Find(PlayNameID)
            If TempRow Is Nothing Then
                Exit Sub
            End If
            For i = 0 To UBound(ScPlayExName)
                TmpStr = ScPlayExName(i)
                If DsRalvaNia1.T_PlayName.Columns.Contains(TmpStr) Then
                    ' Storing NG as DBNull keeps the value out of the averages, because
                    ' StAddNewRowToPlayNameTbl skips DBNull cells.
                    If ScPlayExData(i) = NG Then
                        TempRow.Item(TmpStr) = DBNull.Value
                    Else
                        If TmpStr = "Par3H" Or TmpStr = "Par4H" Or TmpStr = "Par5H" Then
                            ' These three are kept as hundredths; a stored 412, for example, is
                            ' written as 4.12.
                            TempRow.Item(TmpStr) = ScPlayExData(i) / 100
                        Else
                            TempRow.Item(TmpStr) = ScPlayExData(i)
                        End If
                    End If
                End If
            Next

        Catch ex As System.Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub

#End Region

#Region " 統計 "

#Region " 統計テーブル "

#End Region


#Region " イベント処理 "

#End Region

#Region " 統計カレントレコードパラメータ設定 "


    ''' <summary>
    ''' Stores the style name of the checked mode in the first parameter entry, lets the user edit
    ''' the parameters, then rebuilds that grid. DgrdColParam must already hold at least one entry.
    ''' </summary>
    Private Sub btnStAnalizeSetColParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStAnalizeSetColParam.Click

        ' The titles match the names the rebuild methods pass to GetDgrdColParam. With neither
        ' option button checked, nothing happens.
        If rbtnStScore.Checked Then
            DgrdColParam(0).ListTitle = "AnalizeScoreStyle"
        ElseIf rbtnStAvrg.Checked Then
            DgrdColParam(0).ListTitle = "AvrgScoreStyle"
        Else
            Exit Sub
        End If

        ' The dialog is modal, so the rebuild below runs only after the user has closed it.
        frmSetDgrdParam.ShowDialog()

        If rbtnStScore.Checked Then
            Call StSetAnalizeDatagridStyle()
        ElseIf rbtnStAvrg.Checked Then
            Call StSetAvrgDatagridStyle()
        End If

    End Sub
#End Region

#Region " 平均スコアー印刷パラメータ設定 "

    Private Sub StAvrgInitDgrdParam()

        Dim i, MaxClm As Int32
        MaxClm = 13  'Column数-1

        Try
            ' ReDim without Preserve drops all earlier entries, including any ListTitle set by the
            ' button handler.
            ReDim DgrdColParam(MaxClm)
            For i = 0 To MaxClm
                Select Case i
                    Case 0
                        DgrdColParam(i).ColName = "Play期間"
                        DgrdColParam(i).HeaderText = "Play期間"
                        DgrdColParam(i).Width = 100
                    Case 1
                        DgrdColParam(i).ColName = "ﾗｳﾝﾄﾞ数"
                        DgrdColParam(i).HeaderText = "ﾗｳﾝﾄﾞ数"
                        DgrdColParam(i).Width = 60
                    Case 2
                        DgrdColParam(i).ColName = "平均ｽﾄﾛｰｸ"
                        DgrdColParam(i).HeaderText = "平均打数"
                        DgrdColParam(i).Width = 70
                    Case 3
                        DgrdColParam(i).ColName = "平均ﾊﾟｯﾄ"
                        DgrdColParam(i).HeaderText = "平均ﾊﾟｯﾄ"
                        DgrdColParam(i).Width = 70
                    Case 4
                        DgrdColParam(i).ColName = "Parｵﾝ"
                        DgrdColParam(i).HeaderText = "Parｵﾝ"
                        DgrdColParam(i).Width = 60
                    Case 5
                        DgrdColParam(i).ColName = "Bogyｵﾝ"
                        DgrdColParam(i).HeaderText = "Bogyｵﾝ"
                        DgrdColParam(i).Width = 60
                    Case 6
                        DgrdColParam(i).ColName = "Parｷｰﾌﾟ"
                        DgrdColParam(i).HeaderText = "Parｷｰﾌﾟ"
                        DgrdColParam(i).Width = 60
                    Case 7
                        DgrdColParam(i).ColName = "ﾘｶﾊﾞﾘ"
                        DgrdColParam(i).HeaderText = "ﾘｶﾊﾞﾘ"
                        DgrdColParam(i).Width = 60
                    Case 8
                        DgrdColParam(i).ColName = "Fwyｷｰﾌﾟ"
                        DgrdColParam(i).HeaderText = "Fwyｷｰﾌﾟ"
                        DgrdColParam(i).Width = 60
                    Case 9
                        DgrdColParam(i).ColName = "Sandｾｰﾌﾞ"
                        DgrdColParam(i).HeaderText = "Sandｾｰﾌﾞ"
                        DgrdColParam(i).Width = 60
                    Case 10
                        DgrdColParam(i).ColName = "Option"
                        ' The header follows whatever is chosen in cmbAvgDetail at the time this
                        ' runs.
                        DgrdColParam(i).HeaderText = cmbAvgDetail.Text
                        DgrdColParam(i).Width = 60
                    Case 11
                        DgrdColParam(i).ColName = "打数-Par3"
                        DgrdColParam(i).HeaderText = "Par3"
                        DgrdColParam(i).Width = 60
                    Case 12
                        DgrdColParam(i).ColName = "打数-Par4"
                        DgrdColParam(i).HeaderText = "Par4"
                        DgrdColParam(i).Width = 60
                    Case 13
                        DgrdColParam(i).ColName = "打数-Par5"
                        DgrdColParam(i).HeaderText = "Par5"
                        DgrdColParam(i).Width = 60
                End Select
            Next

            ' Every column is set right-aligned and printable, and only the first is then switched
            ' to left.
            For i = 0 To MaxClm
                DgrdColParam(i).Alignment = "Right"
                DgrdColParam(i).EnPrint = True
            Next
            ' Upper case still matches the "Left" test in StSetAvrgDatagridStyle because of Option
            ' Compare Text.
            DgrdColParam(0).Alignment = "LEFT"

        Catch ex As System.Exception
            MsgBox("StAvrgInitDgrdParam()", , Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the table style for the averages grid from the stored "AvrgScoreStyle" parameters and
    ''' binds the grid to T_AvrgScore.
    ''' </summary>
    Private Sub StSetAvrgDatagridStyle()

        Dim tsPlayName As DataGridTableStyle = New DataGridTableStyle
        Dim ChkClmt As ColumnHeader = New ColumnHeader
        Dim j As Int32 = UBound(StAvgScrClmName)
        ' Sized from StAvgScrClmName, so DgrdColParam may hold at most 14 entries here; more would
        ' raise an index error, which the Catch reports.
        Dim Dgc(j) As DataGridTextBoxColumn
        Dim i As Int32
        Dim k As Int32
        Dim MaxClmNo As Int32
        Dim StyleSt As String
        Dim ColumnStyleValue As DataGridColumnStyle

        Try
            Call GetDgrdColParam("AvrgScoreStyle")
            dgrdStAvrgScore.ReadOnly = True
            dgrdStAvrgScore.DataSource = DsRalvaNia1.Tables("T_AvrgScore")

            tsPlayName.MappingName = "T_AvrgScore"
            tsPlayName.GridLineColor = System.Drawing.Color.Gray
            tsPlayName.AlternatingBackColor = Color.LightCyan
            tsPlayName.AllowSorting = False
            tsPlayName.RowHeadersVisible = False

            ' One text column is created per parameter entry, whether or not it is shown.
            MaxClmNo = UBound(DgrdColParam)
            For i = 0 To MaxClmNo
                Dgc(i) = New DataGridTextBoxColumn()
                Dgc(i).MappingName = DgrdColParam(i).ColName
                Dgc(i).HeaderText = DgrdColParam(i).HeaderText
                Dgc(i).Width = DgrdColParam(i).Width
            Next
            tsPlayName.GridLineColor = System.Drawing.Color.Gray
            tsPlayName.AlternatingBackColor = Color.LightCyan
            tsPlayName.AllowSorting = True
            tsPlayName.RowHeadersVisible = False
            ' The first column, the play period, is always shown.
            tsPlayName.GridColumnStyles.Add(Dgc(0))
            k = 2
            For i = 1 To MaxClmNo
                ' A column is shown only when its index is strictly greater than StColStrt * 2.
                ' For example, StColStrt = 0 shows every printable column, while StColStrt = 2
                ' hides columns 1 to 4.
                If i > StColStrt * k Then
                    If DgrdColParam(i).EnPrint Then
                        tsPlayName.GridColumnStyles.Add(Dgc(i))
                    End If
                End If
            Next
            ' Clearing first keeps a single style mapped to T_AvrgScore when the grid is rebuilt.
            dgrdStAvrgScore.TableStyles.Clear()
            dgrdStAvrgScore.TableStyles.Add(tsPlayName)
            ' Alignment is set on the same column objects after the style is attached, so the grid
            ' still picks it up. An unrecognised alignment string leaves the default unchanged.
            For i = 0 To MaxClmNo
                StyleSt = DgrdColParam(i).Alignment
                If StyleSt = "Left" Then
                    Dgc(i).Alignment = HorizontalAlignment.Left
                ElseIf StyleSt = "Right" Then
                    Dgc(i).Alignment = HorizontalAlignment.Right
                ElseIf StyleSt = "Center" Then
                    Dgc(i).Alignment = HorizontalAlignment.Center
                End If
            Next

            ' DBNull cells display as blank instead of the grid's default null text.
            For Each ColumnStyleValue In tsPlayName.GridColumnStyles
                ColumnStyleValue.NullText = ""
            Next
        Catch ex As System.Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

#End Region

#Region "プレイ統計"

    ''' <summary>
    ''' Fills DgrdColParam with the built-in per-round analysis layout: 25 data columns plus one
    ''' settings-only entry for the hole scores.
    ''' </summary>
    Private Sub StAnalizeInitDgrdAdxParam()

        Dim i, MaxClm As Int32

        Try
            MaxClm = 25  'Column数-1
            ReDim DgrdColParam(MaxClm)

            For i = 0 To MaxClm
                Select Case i
                    Case 0
                        DgrdColParam(i).ColName = "PlayClubName"
                        DgrdColParam(i).HeaderText = "ゴルフ場名"
                        DgrdColParam(i).Width = 200
                    Case 1
                        DgrdColParam(i).ColName = "OUT"
                        DgrdColParam(i).HeaderText = "OUT"
                        DgrdColParam(i).Width = 45
                    Case 2
                        DgrdColParam(i).ColName = "IN"
                        DgrdColParam(i).HeaderText = "IN"
                        DgrdColParam(i).Width = 45
                    Case 3
                        DgrdColParam(i).ColName = "TOTAL"
                        DgrdColParam(i).HeaderText = "TOTAL"
                        DgrdColParam(i).Width = 45
                    Case 4
                        DgrdColParam(i).ColName = "ParOn"
                        DgrdColParam(i).HeaderText = "ParOn"
                        DgrdColParam(i).Width = 45
                    Case 5
                        DgrdColParam(i).ColName = "BogOn"
                        DgrdColParam(i).HeaderText = "BogOn"
                        DgrdColParam(i).Width = 45
                    Case 6
                        DgrdColParam(i).ColName = "Eagle"
                        DgrdColParam(i).HeaderText = "Eagle"
                        DgrdColParam(i).Width = 45
                    Case 7
                        DgrdColParam(i).ColName = "Birdy"
                        DgrdColParam(i).HeaderText = "Birdy"
                        DgrdColParam(i).Width = 45
                    Case 8
                        DgrdColParam(i).ColName = "Par"
                        DgrdColParam(i).HeaderText = "Par"
                        DgrdColParam(i).Width = 45
                    Case 9
                        DgrdColParam(i).ColName = "Bogey"
                        DgrdColParam(i).HeaderText = "Bogey"
                        DgrdColParam(i).Width = 45
                    Case 10
                        DgrdColParam(i).ColName = "DblBg"
                        DgrdColParam(i).HeaderText = "DblBg"
                        DgrdColParam(i).Width = 45
                    Case 11
                        DgrdColParam(i).ColName = "Tripl"
                        DgrdColParam(i).HeaderText = "Tripl"
                        DgrdColParam(i).Width = 45
                    Case 12
                        DgrdColParam(i).ColName = ">+3"
                        DgrdColParam(i).HeaderText = ">+3"
                        DgrdColParam(i).Width = 45
                    Case 13
                        DgrdColParam(i).ColName = "Par3H"
                        DgrdColParam(i).HeaderText = "Par3H"
                        DgrdColParam(i).Width = 45
                    Case 14
                        DgrdColParam(i).ColName = "Par4H"
                        DgrdColParam(i).HeaderText = "Par4H"
                        DgrdColParam(i).Width = 45
                    Case 15
                        DgrdColParam(i).ColName = "Par5H"
                        DgrdColParam(i).HeaderText = "Par5H"
                        DgrdColParam(i).Width = 45
                    Case 16
                        DgrdColParam(i).ColName = "PUTT"
                        DgrdColParam(i).HeaderText = "PUTT"
                        DgrdColParam(i).Width = 45
                    Case 17
                        DgrdColParam(i).ColName = "ChipIn"
                        DgrdColParam(i).HeaderText = "ChipIn"
                        DgrdColParam(i).Width = 45
                    Case 18
                        DgrdColParam(i).ColName = "1_Pt"
                        DgrdColParam(i).HeaderText = "1_Pt"
                        DgrdColParam(i).Width = 45
                    Case 19
                        DgrdColParam(i).ColName = "2_Pt"
                        DgrdColParam(i).HeaderText = "2_Pt"
                        DgrdColParam(i).Width = 45
                    Case 20
                        DgrdColParam(i).ColName = "=>3Pt"
                        DgrdColParam(i).HeaderText = "=>3Pt"
                        DgrdColParam(i).Width = 45
                    Case 21
                        DgrdColParam(i).ColName = "FwyKp"
                        DgrdColParam(i).HeaderText = "FwyKp"
                        DgrdColParam(i).Width = 45
                    Case 22
                        DgrdColParam(i).ColName = "OB"
                        DgrdColParam(i).HeaderText = "OB"
                        DgrdColParam(i).Width = 45
                    Case 23
                        DgrdColParam(i).ColName = "GBnkr"
                        DgrdColParam(i).HeaderText = "GBnkr"
                        DgrdColParam(i).Width = 45
                    Case 24
                        DgrdColParam(i).ColName = "SndSv"
                        DgrdColParam(i).HeaderText = "SndSv"
                        DgrdColParam(i).Width = 45
                    Case 25
                        ' Entry 25 maps to no column of its own; its Width, Format and EnPrint are
                        ' applied to all 18 hole columns in StSetAnalizeDatagridStyle.
                        DgrdColParam(i).ColName = "" 'Param設定とDataGridTextBoxColumnとの対応を取るためのもち足りないコラム
                        DgrdColParam(i).HeaderText = "Hall打数"
                        DgrdColParam(i).Width = 35
                End Select
            Next

            For i = 0 To MaxClm
                ' With "0.#", a value of 4 shows as "4" and 4.5 shows as "4.5".
                DgrdColParam(i).Format = "0.#"
                DgrdColParam(i).Alignment = "Right"
                DgrdColParam(i).EnPrint = True
            Next
            ' The hole columns therefore start hidden until the user switches entry 25 on.
            DgrdColParam(MaxClm).EnPrint = False
            ' Indices 13 to 15 are Par3H to Par5H, so these always show one decimal; a value of 4,
            ' for example, appears as "4.0".
            DgrdColParam(13).Format = "0.0"
            DgrdColParam(14).Format = "0.0"
            DgrdColParam(15).Format = "0.0"

        Catch ex As System.Exception
            MsgBox("StAnalizeInitDgrdAdxParam() Error", , Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the averages row, reloads the "AnalizeScoreStyle" parameters and builds the
    ''' per-round grid. The columns go in this order: date, course name, 18 hole scores, then the
    ''' remaining statistics.
    ''' </summary>
    Private Sub StSetAnalizeDatagridStyle()

        Dim tsPlayName As DataGridTableStyle = New DataGridTableStyle
        Dim ChkClmt As ColumnHeader = New ColumnHeader
        Dim MaxExClm As Int32 = UBound(ScPlayExName)
        Dim Dgc(MaxExClm) As DataGridTextBoxColumn
        Dim cl0 As DataGridTextBoxColumn = New DataGridTextBoxColumn()
        Dim cl1 As DataGridTextBoxColumn = New DataGridTextBoxColumn()
        Dim i, MaxClmNo, k As Int32

        '内部ＧＯＬファイルの拡張フィールド名
        Dim StAnalizeName() As String = {"OUT", "IN", "TOTAL", "ParOn", "BogOn", _
            "Eagle", "Birdy", "Par", "Bogey", "DblBg", "Tripl", ">+3", _
            "Par3H", "Par4H", "Par5H", "PUTT", "ChipIn", "1_Pt", "2_Pt", "=>3Pt"}
        Dim StyleSt As String
        Dim ColumnStyleValue As DataGridColumnStyle

        Try

            ' Runs first so that the ID 0 row exists and holds current averages before the grid is
            ' bound.
            Call StAddNewRowToPlayNameTbl()

            Call GetDgrdColParam("AnalizeScoreStyle")

            dgrdStatics.ReadOnly = True
            ' Binding goes through dvPlayName, whose table is T_PlayName, which is why the style
            ' is mapped to that name.
            dgrdStatics.DataSource = dvPlayName

            tsPlayName.MappingName = "T_PlayName"
            cl0.MappingName = "Date"
            cl0.HeaderText = "プレイ日"
            cl0.Width = 100
            ' The quoted slashes are literal, so the separator stays "/" whatever the culture's
            ' date separator.
            cl0.Format = "yyyy'/'MM'/'dd"

            ' Subtracting one leaves out the last entry, the hole-score settings entry 25, so only
            ' entries 0 to 24 become data columns here.
            MaxClmNo = UBound(Module1.DgrdColParam) - 1  'Column数-1
            For i = 0 To MaxClmNo
                Dgc(i) = New DataGridTextBoxColumn()
                Dgc(i).MappingName = Module1.DgrdColParam(i).ColName
                Dgc(i).HeaderText = Module1.DgrdColParam(i).HeaderText
                Dgc(i).Width = Module1.DgrdColParam(i).Width
                Dgc(i).Format = Module1.DgrdColParam(i).Format
            Next

            'Hole別の点数を設定
            For i = 25 To 42
                ' Hole i - 24 maps to ScPlayExName(i + 9). For i = 25 that is index 34, named "1",
                ' and i = 42 reaches index 51, named "18".
                Dgc(i) = New DataGridTextBoxColumn()
                Dgc(i).MappingName = ScPlayExName(i + 9)
                Dgc(i).HeaderText = CStr(i - 24)
                Dgc(i).Width = Module1.DgrdColParam(25).Width
                Dgc(i).Format = Module1.DgrdColParam(25).Format
            Next

            tsPlayName.GridLineColor = System.Drawing.Color.Gray
            tsPlayName.AlternatingBackColor = Color.LightCyan
            tsPlayName.AllowSorting = True
            tsPlayName.RowHeadersVisible = False
            tsPlayName.GridColumnStyles.Add(cl0)
            ' Column 0, the course name, depends only on its EnPrint flag and is not subject to
            ' the StColStrt threshold.
            If DgrdColParam(0).EnPrint Then
                tsPlayName.GridColumnStyles.Add(Dgc(0))
            End If

            ' A single flag, on entry 25, shows or hides all 18 hole columns together.
            If DgrdColParam(25).EnPrint Then
                For i = 25 To 42
                    tsPlayName.GridColumnStyles.Add(Dgc(i))
                Next
            End If

            k = 2
            For i = 1 To MaxClmNo
                ' This test uses >=, unlike the averages grid. With StColStrt = 2, for example,
                ' columns 1 to 3 (OUT, IN, TOTAL) are hidden and column 4 is the first candidate.
                If i >= (StColStrt * k) Then
                    If DgrdColParam(i).EnPrint Then
                        tsPlayName.GridColumnStyles.Add(Dgc(i))
                    End If
                End If
            Next

            dgrdStatics.TableStyles.Clear()
            dgrdStatics.TableStyles.Add(tsPlayName)

            ' Stored alignments apply to entries 0 to 24. The fixed settings below then override
            ' the hole columns, the date and the course name whatever the parameters say.
            For i = 0 To MaxClmNo
                StyleSt = DgrdColParam(i).Alignment
                If StyleSt = "Left" Then
                    Dgc(i).Alignment = HorizontalAlignment.Left
                ElseIf StyleSt = "Right" Then
                    Dgc(i).Alignment = HorizontalAlignment.Right
                ElseIf StyleSt = "Center" Then
                    Dgc(i).Alignment = HorizontalAlignment.Center
                End If
            Next
            For i = 25 To 42
                Dgc(i).Alignment = HorizontalAlignment.Right
            Next

            cl0.Alignment = HorizontalAlignment.Left
            Dgc(0).Alignment = HorizontalAlignment.Left

            ' Empty cells, including the DBNull values written for NG, display as blank.
            For Each ColumnStyleValue In tsPlayName.GridColumnStyles
                ColumnStyleValue.NullText = ""
            Next
        Catch ex As System.Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Creates or reuses the T_PlayName row with ID 0 and fills every extension column with the
    ''' mean of the non-null numeric values across the rows of dvPlayName. Every ScPlayExName column
    ''' must already exist, because the final loop writes to them without a Contains check.
    ''' </summary>
    Private Sub StAddNewRowToPlayNameTbl()
        Dim Fld As String
        Dim Col As Int32
        Dim NoData() As Int32
        Dim SumData() As Single
        Dim i, j, MaxCol As Int32
        Dim AddNew As Boolean
        Dim TempRow, TempRowPlayName As DataRow

        Dim FindedData() As DataRow

        Try

            '他の統計項目でＩＤ＝0（平均値集計用）IDが作られていることもあり、
            '平均値集計作業をする前に無ければ作成することにした。
            FindedData = DsRalvaNia1.T_PlayName.Select("ID=0")

            ' Because the ID 0 row may already have been created for another statistic, it is
            ' reused instead of being added a second time.
            If FindedData.Length = 1 Then
                AddNew = False
                TempRowPlayName = DsRalvaNia1.T_PlayName.Rows.Find(0)
            Else
                AddNew = True
                TempRowPlayName = DsRalvaNia1.T_PlayName.NewRow
                TempRowPlayName.Item("ID") = 0
            End If

            TempRowPlayName.Item("Date") = Today()
            TempRowPlayName.Item("Name") = cmbStName.Text
            ' The leading full-width spaces are part of the label shown in the course-name column.
            TempRowPlayName.Item("PlayClubName") = "　　　平均値"
            TempRowPlayName.Item("PlayInfoID") = 0
            TempRowPlayName.Item("TeeN") = 1
            TempRowPlayName.Item("Memo") = ""

            If AddNew Then
                DsRalvaNia1.T_PlayName.Rows.Add(TempRowPlayName)
            End If

            ' The update runs before the averages are written, so those values stay only in the
            ' in-memory row, which is left modified.
            daPlayNameA.Update(DsRalvaNia1, "T_PlayName")

            MaxCol = UBound(ScPlayExName)
            ReDim NoData(MaxCol)
            ReDim SumData(MaxCol)
            For j = 0 To MaxCol
                NoData(j) = 0
                SumData(j) = 0
            Next

            ' The average covers only the rows visible through dvPlayName, not the whole table.
            For i = 0 To dvPlayName.Count - 1
                Col = CInt(dvPlayName.Item(i).Item("ID"))
                ' Rows whose round data cannot be loaded are left out of both the sum and the
                ' count.
                If Not ScGetPlayDataOfEachPlayer(Col) Then Continue For
                TempRow = DsRalvaNia1.T_PlayName.Rows.Find(Col)
                If TempRow Is Nothing Then Continue For
                For j = 0 To MaxCol
                    Fld = ScPlayExName(j)
                    If DsRalvaNia1.T_PlayName.Columns.Contains(Fld) Then
                        ' DBNull cells, such as NG values, are skipped. For example, FwyKp values
                        ' of 5, 7 and null give a sum of 12 over a count of 2.
                        If TempRow.Item(Fld) Is DBNull.Value Then
                        ElseIf IsNumeric(TempRow.Item(Fld)) Then
                            SumData(j) += CSng(TempRow.Item(Fld))
                            NoData(j) += 1
                        End If
                    End If
                Next
            Next
            For j = 0 To MaxCol
                Fld = ScPlayExName(j)
                If NoData(j) > 0 Then
                    ' The mean is Single, so in the example above FwyKp gets 12 / 2 = 6.
                    TempRowPlayName.Item(Fld) = SumData(j) / NoData(j)
                Else
                    ' A column with no usable values gets 0 rather than DBNull, so it shows as 0
                    ' and not blank.
                    TempRowPlayName.Item(Fld) = 0
                End If

            Next
        Catch ex As System.Exception
            MsgBox("StAddNewRowToPlayNameTbl()ERROR", , Err.Description)
        End Try

    End Sub

#End Region

#End Region

#Region "他"

#End Region

End Class
