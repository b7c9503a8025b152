' Sets up how the member grid dgrdMeibo shows its rows through a DataGridTableStyle mapped to
' T_Meibo, built from the per-column settings in DgrdColParam. Two builders exist: the score
' layout applies a row filter and adds a band of score-range columns, and the Adx layout first
' rewrites MeiboOpt4 in each row. Each builder loads DgrdColParam by a style name, creates a
' column style for every entry, adds only the visible ones, and then swaps the grid's table style.
' Two init methods fill DgrdColParam with fixed widths, formats, alignments and print flags for a
' 20-column and a 15-column set. Option Compare Text makes the "Left"/"Right"/"Center" alignment
' tests case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On 

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Friend WithEvents rbtnMeiboDgrdRound As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Fifteen score-band labels, each used as both the mapping name and the header of one extra
    ''' column; band k sits at index iColEnd + 1 + k of the score layout's column array.
    ''' </summary>
    Private MbMapName() As String = {"<65", "65～", "70～", "75～", "80～", "85～", "90～", "95～", _
        "100～", "105～", "110～", "115～", "120～", "125～", "130～"}
    ''' <summary>
    ''' Filled by the score builder with the mapping names of the columns actually shown, in display
    ''' order, so a grid position maps back to a column name.
    ''' </summary>
    Private MbDgrdColumnName() As String
    ''' <summary>
    ''' With MbScoreMapMax this selects bands MbScoreMapMin through MbScoreMapMax - 1; for example 0
    ''' and 3 show "&lt;65", "65～" and "70～".
    ''' </summary>
    Private MbScoreMapMin As Integer
    Private MbScoreMapMax As Integer

    Private Sub MbSetMeiboDatagridStyle_Score()
        Dim iScoreMapCol As Integer = UBound(MbMapName)
        Dim iColEnd As Integer
        Dim i As Integer
        Dim dgts As New DataGridTableStyle
        Dim dgcsMeibo() As DataGridTextBoxColumn
        Dim tsColumn As New ColumnHeader
        Dim dgcsMeiboStyle As DataGridColumnStyle
        Dim sAlignment As String
        Dim sFooter() As String = {"平均ｽｺｱ", "平均ﾊﾟｯﾄ", _
                                "ﾌﾟﾚｲ数", "Bestｽｺｱ", _
                                "Worstｽｺｱ", "Bestﾊｰﾌ"}

        Try

            ' The score filter applies only when both radio buttons are checked; any other
            ' combination uses the general filter.
            If rbtnMeiboDgrdRound.Checked And rbtnMeiboDgrdScore.Checked Then
                MbSetMeiboScoreFilter()
            Else
                MbSetMeiboFilter()
            End If

            ' Everything after this call reads DgrdColParam and sizes its arrays from its UBound.
            GetDgrdColParam("MembersScoreStyle")

            dgrdMeibo.ReadOnly = True
            dgrdMeibo.DataSource = dvMeibo

            dgts.MappingName = "T_Meibo"

            dgts.GridLineColor = Drawing.Color.Gray
            dgts.AlternatingBackColor = Drawing.Color.LightCyan
            dgts.AllowSorting = True
            dgts.RowHeadersVisible = False

            iColEnd = UBound(DgrdColParam)
            ' ReDim takes an upper bound, so iColEnd + 14 + 1 gives one slot per settings column
            ' (0..iColEnd) plus one per band (iColEnd+1..iColEnd+15).
            ReDim dgcsMeibo(iColEnd + iScoreMapCol + 1)

            For i = 0 To iColEnd
                dgcsMeibo(i) = New DataGridTextBoxColumn
                dgcsMeibo(i).MappingName = DgrdColParam(i).ColName
                dgcsMeibo(i).HeaderText = DgrdColParam(i).HeaderText
                dgcsMeibo(i).Width = DgrdColParam(i).Width
                dgcsMeibo(i).Format = DgrdColParam(i).Format
            Next

            For i = 0 To iScoreMapCol
                dgcsMeibo(iColEnd + i + 1) = New DataGridTextBoxColumn
                dgcsMeibo(iColEnd + i + 1).MappingName = MbMapName(i)
                dgcsMeibo(iColEnd + i + 1).HeaderText = MbMapName(i)
                ' Bands borrow the width of settings column 8, and column 9 is read below, so
                ' DgrdColParam needs at least ten entries.
                dgcsMeibo(iColEnd + i + 1).Width = DgrdColParam(8).Width
            Next

            ' Column 0 is always shown first; MbColStrt is clamped into 0..iColEnd, and settings
            ' columns 1 through MbColStrt are then hidden.
            dgts.GridColumnStyles.Add(dgcsMeibo(0))
            If MbColStrt > iColEnd Then
                MbColStrt = iColEnd
            ElseIf MbColStrt < 0 Then
                MbColStrt = 0
            End If
            ' The loop stops at iColEnd - 2, so it never adds the last two settings columns.
            For i = MbColStrt + 1 To iColEnd - 2
                If DgrdColParam(i).EnPrint Then
                    dgts.GridColumnStyles.Add(dgcsMeibo(i))
                End If
            Next i

            ' Example: iColEnd 19, Min 2, Max 5 adds indices 22..24, the bands "70～", "75～" and
            ' "80～". Column 8's EnPrint shows or hides all bands together.
            For i = iColEnd + MbScoreMapMin + 1 To iColEnd + MbScoreMapMax
                If DgrdColParam(8).EnPrint Then
                    dgts.GridColumnStyles.Add(dgcsMeibo(i))
                End If
            Next i


            ' Settings column 9 is appended after the bands, so it appears to their right.
            If DgrdColParam(9).EnPrint Then
                dgts.GridColumnStyles.Add(dgcsMeibo(9))
            End If

            ' Clearing first keeps a single style for T_Meibo; the grid rejects a second table
            ' style with the same mapping name.
            dgrdMeibo.TableStyles.Clear()

            dgrdMeibo.TableStyles.Add(dgts)

            ' Starting at index 0, ReDim Preserve resizes the array to the new column count, so
            ' names from an earlier layout do not linger.
            i = 0
            For Each dgcsMeiboStyle In dgts.GridColumnStyles
                ReDim Preserve MbDgrdColumnName(i)
                MbDgrdColumnName(i) = dgcsMeiboStyle.MappingName
                i = i + 1
            Next

            ' Alignment is set after the styles joined the grid; they are the same column objects,
            ' so the change still reaches the display. An unrecognised string leaves the default
            ' alignment.
            For i = 0 To iColEnd
                sAlignment = DgrdColParam(i).Alignment

                If sAlignment = "Left" Then
                    dgcsMeibo(i).Alignment = HorizontalAlignment.Left
                ElseIf sAlignment = "Right" Then
                    dgcsMeibo(i).Alignment = HorizontalAlignment.Right
                ElseIf sAlignment = "Center" Then
                    dgcsMeibo(i).Alignment = HorizontalAlignment.Center
                End If
            Next i

            'for only score fields
            For i = iColEnd + 1 To iColEnd + iScoreMapCol + 1
                dgcsMeibo(i).Alignment = HorizontalAlignment.Right
            Next i

            ' A blank NullText makes DBNull cells show empty rather than the grid's default null
            ' text.
            For Each dgcsMeiboStyle In dgts.GridColumnStyles
                dgcsMeiboStyle.NullText = ""
            Next

        Catch ex As Exception
            ' Err.Description is passed as the MsgBox title, so the error detail shows in the
            ' title bar and the method name in the body; the grid keeps whatever was set before
            ' the failing step.
            MsgBox("MbSetMeiboDatagridStyle_Score() ERROR", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Builds settings for the 20-column set, taking names and headers by index from
    ''' CompeMembersColName and CompeMembersHeaderName, which must hold at least 20 entries. Columns
    ''' 0–8, 18 and 19 print and 9–17 stay hidden.
    ''' </summary>
    Private Sub MbInitDgrdCompeParam()
        Dim i As Integer

        Dim imemberEnd As Integer = 19

        Try

            ' ReDim without Preserve discards whatever GetDgrdColParam or an earlier init stored.
            ReDim DgrdColParam(imemberEnd)

            For i = 0 To imemberEnd
                DgrdColParam(i).ColName = CompeMembersColName(i)
                DgrdColParam(i).HeaderText = CompeMembersHeaderName(i)
            Next

            For i = 0 To imemberEnd
                Select Case i
                    Case 0
                        DgrdColParam(i).Width = 120
                    Case 1
                        DgrdColParam(i).Width = 80
                    Case 2
                        DgrdColParam(i).Width = 50
                    Case 3
                        DgrdColParam(i).Width = 65
                    Case 4
                        DgrdColParam(i).Width = 70
                    Case 5
                        DgrdColParam(i).Width = 50
                    Case 6
                        DgrdColParam(i).Width = 80
                    Case 7
                        DgrdColParam(i).Width = 50
                    Case 8
                        DgrdColParam(i).Width = 50
                    Case 9
                        DgrdColParam(i).Width = 100
                    Case 10
                        DgrdColParam(i).Width = 100
                    Case 11
                        DgrdColParam(i).Width = 100
                    Case 12
                        DgrdColParam(i).Width = 220
                    Case 13
                        DgrdColParam(i).Width = 70
                    Case 14
                        DgrdColParam(i).Width = 400
                    Case 15
                        DgrdColParam(i).Width = 150
                    Case 16
                        DgrdColParam(i).Width = 100
                    Case 17
                        DgrdColParam(i).Width = 200
                    Case 18
                        DgrdColParam(i).Width = 50
                    Case 19
                        DgrdColParam(i).Width = 60
                End Select
            Next

            ' Defaults are written for every column first, and the overrides follow; reversing the
            ' order would let this loop wipe them.
            For i = 0 To imemberEnd
                DgrdColParam(i).Format = ""
                DgrdColParam(i).Alignment = "Left"
                DgrdColParam(i).EnPrint = False
            Next
            DgrdColParam(7).Format = "0.0"
            DgrdColParam(8).Format = "0.0"
            DgrdColParam(2).Alignment = "Right"
            DgrdColParam(3).Alignment = "Right"
            DgrdColParam(4).Alignment = "Right"
            DgrdColParam(5).Alignment = "Right"
            DgrdColParam(6).Alignment = "Right"
            DgrdColParam(7).Alignment = "Right"
            DgrdColParam(8).Alignment = "Right"
            DgrdColParam(18).Alignment = "Right"
            DgrdColParam(19).Alignment = "Center"

            DgrdColParam(0).EnPrint = True
            DgrdColParam(1).EnPrint = True
            DgrdColParam(2).EnPrint = True
            DgrdColParam(3).EnPrint = True
            DgrdColParam(4).EnPrint = True
            DgrdColParam(5).EnPrint = True
            DgrdColParam(6).EnPrint = True
            DgrdColParam(7).EnPrint = True
            DgrdColParam(8).EnPrint = True
            DgrdColParam(18).EnPrint = True
            DgrdColParam(19).EnPrint = True

        Catch ex As Exception
            MsgBox("MbInitDgrdCompeParam() Error", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same scheme to the 15-column set from MbAdxColName and MbAdxHeaderName: columns
    ''' 0–5 print, 4 and 5 use one decimal, and 2–5 are right aligned.
    ''' </summary>
    Private Sub MbInitDgrdAdxParam()
        Dim i As Integer

        Dim imemberEnd As Integer = 14

        Try
            ReDim DgrdColParam(imemberEnd)

            For i = 0 To imemberEnd
                DgrdColParam(i).ColName = MbAdxColName(i)
                DgrdColParam(i).HeaderText = MbAdxHeaderName(i)
            Next

            For i = 0 To imemberEnd
                Select Case i
                    Case 0
                        DgrdColParam(i).Width = 120

                    Case 1
                        DgrdColParam(i).Width = 80

                    Case 2
                        DgrdColParam(i).Width = 50

                    Case 3
                        DgrdColParam(i).Width = 80

                    Case 4
                        DgrdColParam(i).Width = 50

                    Case 5
                        DgrdColParam(i).Width = 50

                    Case 6
                        DgrdColParam(i).Width = 100

                    Case 7
                        DgrdColParam(i).Width = 100

                    Case 8
                        DgrdColParam(i).Width = 100

                    Case 9
                        DgrdColParam(i).Width = 200

                    Case 10
                        DgrdColParam(i).Width = 70

                    Case 11
                        DgrdColParam(i).Width = 300

                    Case 12
                        DgrdColParam(i).Width = 150

                    Case 13
                        DgrdColParam(i).Width = 100

                    Case 14
                        DgrdColParam(i).Width = 200

                End Select
            Next

            ' This reset leaves EnPrint alone, so columns 6–14 keep the value the fresh ReDim gave
            ' them.
            For i = 0 To imemberEnd
                DgrdColParam(i).Format = ""
                DgrdColParam(i).Alignment = "Left"
            Next

            For i = 0 To 5
                DgrdColParam(i).EnPrint = True
            Next i

            DgrdColParam(4).Format = "0.0"
            DgrdColParam(5).Format = "0.0"
            DgrdColParam(2).Alignment = "Right"
            DgrdColParam(3).Alignment = "Right"
            DgrdColParam(4).Alignment = "Right"
            DgrdColParam(5).Alignment = "Right"

        Catch ex As Exception
            MsgBox("MbInitDgrdAdxParam() Error", , Err.Description)
        End Try
    End Sub

    Private Sub MbSetMeiboDatagridStyle_Adx()
        Dim dgcs() As DataGridTextBoxColumn
        Dim dgcsMeibo As DataGridColumnStyle
        Dim tsColumn As New ColumnHeader
        Dim iColEnd As Integer
        Dim i As Integer
        Dim sAlignment As String
        Dim dgts As New DataGridTableStyle
        Dim iFieldCount As Integer

        Try
            ' For each row with a numeric MeiboOpt2 and a non-null MeiboOpt3, MeiboOpt4 is
            ' overwritten with GetNewStartTime's result unless it is empty; writing through
            ' dvMeibo changes the underlying rows. Rows failing either test keep their MeiboOpt4.
            For i = 0 To dvMeibo.Count - 1
                If IsNumeric(dvMeibo(i).Item("MeiboOpt2")) And _
                  Not IsDBNull(dvMeibo(i).Item("MeiboOpt3")) Then

                    ' GetNewStartTime is called twice with the same arguments, once to test the
                    ' result and once to store it.
                    If GetNewStartTime(CInt(dvMeibo(i).Item("MeiboOpt2")), CStr(dvMeibo(i).Item("MeiboOpt3"))) <> "" Then
                        dvMeibo(i).Item("MeiboOpt4") = GetNewStartTime(CInt(dvMeibo(i).Item("MeiboOpt2")), CStr(dvMeibo(i).Item("MeiboOpt3")))
                    End If
                End If
            Next i

            ' UserDataMode 3 reads the "CompeMembersStyle" settings and any other mode reads
            ' "MembersAdxStyle".
            If UserDataMode = 3 Then
                GetDgrdColParam("CompeMembersStyle")
            Else
                GetDgrdColParam("MembersAdxStyle")
            End If
            dgrdMeibo.ReadOnly = True
            dgrdMeibo.DataSource = dvMeibo

            dgts.MappingName = "T_Meibo"

            iColEnd = UBound(DgrdColParam)
            ReDim dgcs(iColEnd)

            For i = 0 To iColEnd
                dgcs(i) = New DataGridTextBoxColumn
                dgcs(i).MappingName = DgrdColParam(i).ColName
                dgcs(i).HeaderText = DgrdColParam(i).HeaderText
                dgcs(i).Width = DgrdColParam(i).Width
                dgcs(i).Format = DgrdColParam(i).Format
            Next

            dgts.GridLineColor = Drawing.Color.Gray
            dgts.AlternatingBackColor = Drawing.Color.LightCyan
            ' Sorting is off in this layout, unlike the score layout.
            dgts.AllowSorting = False
            dgts.RowHeadersVisible = False

            dgts.GridColumnStyles.Add(dgcs(0))
            ' MbColStrt counts groups of four columns, and columns 1 to MbColStrt*4 are skipped.
            ' With iColEnd 14, MbColStrt 2 shows from column 9, while MbColStrt 4 gives 16 > 14
            ' and resets to 0. A negative MbColStrt skips nothing.
            iFieldCount = 4
            If MbColStrt * iFieldCount > iColEnd Then
                MbColStrt = 0
            End If

            For i = 1 To iColEnd
                If i > MbColStrt * iFieldCount Then
                    If DgrdColParam(i).EnPrint Then
                        dgts.GridColumnStyles.Add(dgcs(i))
                    End If
                End If
            Next i

            dgrdMeibo.TableStyles.Clear()
            dgrdMeibo.TableStyles.Add(dgts)

            For i = 0 To iColEnd
                sAlignment = DgrdColParam(i).Alignment

                If sAlignment = "Left" Then
                    dgcs(i).Alignment = HorizontalAlignment.Left
                ElseIf sAlignment = "Right" Then
                    dgcs(i).Alignment = HorizontalAlignment.Right
                ElseIf sAlignment = "Center" Then
                    dgcs(i).Alignment = HorizontalAlignment.Center
                End If
            Next i

            For Each dgcsMeibo In dgts.GridColumnStyles
                dgcsMeibo.NullText = ""
            Next
            ' Option Strict Off lets the integer count go straight into Text; the count follows
            ' the view's current filter.
            lblMbPlayerCount.Text = dvMeibo.Count
        Catch ex As Exception
            MsgBox("MbSetMeiboDatagridStyle_Adx() Error", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Each click re-runs MbShowCompeGrpList; no state is kept here.
    ''' </summary>
    Private Sub chkCompeGrpListFurigana_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCompeGrpListFurigana.Click
        Call MbShowCompeGrpList()
    End Sub

	''' <summary>
	''' Adds T_CompeGrp with eleven nullable columns: GrpNo, StartTime, PlayerA–D, FuriganaA–D and
	''' TotalHDCP. It is not in a Try, and DataTableCollection.Add throws if the name already
	''' exists, so this must run once per DsRalvaNia1.
	''' </summary>
	Private Sub MbCreateCompeGrpTable()
        Dim col As DataColumn
		Dim sColName As String
		Dim i As Integer
		Dim sGrpMeiboColumn() As String = {"GrpNo", _
		"StartTime", "PlayerA", _
		"PlayerB", "PlayerC", _
		"PlayerD", "FuriganaA", _
		"FuriganaB", "FuriganaC", _
        "FuriganaD", "TotalHDCP"}

        ' table 定義 

		DsRalvaNia1.Tables.Add("T_CompeGrp")

		For i = 0 To UBound(sGrpMeiboColumn)
			sColName = sGrpMeiboColumn(i)
			col = New DataColumn(sColName)
			col.ColumnName = sColName
			' Every column is typed String, including GrpNo and TotalHDCP, so sorting on them is
			' textual ("10" before "9").
			col.DataType = System.Type.GetType("System.String")
			col.AllowDBNull = True
            DsRalvaNia1.Tables("T_CompeGrp").Columns.Add(col)
		Next
	End Sub
End Class
