' Builds and shows a golf-competition group sheet from the member list, and arranges the
' member-list page's panels, grids and buttons. MbShowCompeGrpList reads group numbers
' (MeiboOpt2), start courses (MeiboOpt3) and start times (MeiboOpt4) through dvMeibo, checks them,
' and fills T_CompeGrp with one row per group for up to two start courses.
' MbSetCompeGrpDatagridStyle then binds dgrdCompeGrpList to that table. The button handlers swap
' pnlCompeGrpList with pnlMeiboDgrd. MbSetControl sets visibility and stacking from the user mode,
' the co-player search flag and the radio buttons. Option Compare Text makes the = and <> string
' tests below case-insensitive, so "in" matches "IN".
Option Compare Text

Imports System.Data.OleDb
Imports System.Math

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls with Handles clauses; MbSetControl
    ''' toggles most of them.
    ''' </summary>
    Friend WithEvents btnMbNoEntry As System.Windows.Forms.Button
    Friend WithEvents btnMbAllEntry As System.Windows.Forms.Button
    Friend WithEvents btnUnDoGrpEntry As System.Windows.Forms.Button
    Friend WithEvents btnJGAHdcpUpdate As System.Windows.Forms.Button
    Friend WithEvents pnlMeiboSyousai As System.Windows.Forms.Panel
    Friend WithEvents pnlMeiboName As System.Windows.Forms.Panel
    Friend WithEvents btnMeiboDelete As System.Windows.Forms.Button
    Friend WithEvents lblMeiboUpdateState As System.Windows.Forms.Label
    Friend WithEvents pnlMeiboDgrd As System.Windows.Forms.Panel
    Friend WithEvents btnMeiboCancel As System.Windows.Forms.Button
    Friend WithEvents pnlMeiboDgrdControl As System.Windows.Forms.Panel
    Friend WithEvents rbtnMeiboDgrdJyuusyoroku As System.Windows.Forms.RadioButton
    Friend WithEvents pnlMeiboDgrdOrder As System.Windows.Forms.Panel

    ''' <summary>
    ''' Returns True only when every group passes the checks and the grid is styled. On any False
    ''' return, rows already added to T_CompeGrp stay in the table.
    ''' </summary>
    Private Function MbShowCompeGrpList() As Boolean
        ' Column names of T_CompeGrp in sheet order: indexes 2-5 hold player names and 6-9 the
        ' matching furigana, so a member at position n in a group writes to n+2 and n+6.
        Dim ColName(10) As String
        ' Entry k holds k+1 spaces; it pads the course label in GrpNo so course names of different
        ' lengths line up.
        Dim JunjyoFrm(9) As String
        ColName(0) = "GrpNo"
        ColName(1) = "StartTime"
        ColName(2) = "PlayerA"
        ColName(3) = "PlayerB"
        ColName(4) = "PlayerC"
        ColName(5) = "PlayerD"
        ColName(6) = "FuriganaA"
        ColName(7) = "FuriganaB"
        ColName(8) = "FuriganaC"
        ColName(9) = "FuriganaD"
        ColName(10) = "TotalHDCP"
        JunjyoFrm(0) = " "
        JunjyoFrm(1) = "  "
        JunjyoFrm(2) = "   "
        JunjyoFrm(3) = "    "
        JunjyoFrm(4) = "     "
        JunjyoFrm(5) = "      "
        JunjyoFrm(6) = "       "
        JunjyoFrm(7) = "        "
        JunjyoFrm(8) = "         "
        JunjyoFrm(9) = "          "

        Dim drN As DataRow
        Dim drs() As DataRow
        Dim i, j, ColItem, KumiAiSu, Ninzu, NinzuNum, Pt1, Pt2 As Integer
        Dim NdlrName, StTstr As String
        Dim Kumi As Integer
        Dim JunjyoFrmInt As Integer
        Dim JunjyoFrmStr As String
        Dim StartTime As String
        Dim StTm As String
        Dim Hdcp As Single
        Dim Hdcp1 As Single
        Dim CompeStTime1, CompeStTime2 As String
        Dim HdcpAll As Boolean

        Try
            ' Cleared first so each run rebuilds the sheet from scratch.
            Me.DsRalvaNia1.Tables("T_CompeGrp").Clear()

            For i = 0 To DsRalvaNia1.T_Meibo.Count - 1
                ' Rows named "[COMPE]" get their group and course fields blanked and written back
                ' through daMeiboA, so they are never picked up as players by the Select calls
                ' below.
                If CStr(DsRalvaNia1.T_Meibo(i).Item("Name")) = "[COMPE]" Then
                    DsRalvaNia1.T_Meibo(i).Item("MeiboOpt2") = ""
                    DsRalvaNia1.T_Meibo(i).Item("MeiboOpt3") = ""
                    daMeiboA.Update(DsRalvaNia1, "T_Meibo")
                End If
            Next i

            CompeStTime1 = ""  'スタート時間１（スタートコース）
            CompeStTime2 = ""  'スタート時間２（スタートコース）
            ' Collects at most two distinct non-blank start courses in the order met; a third
            ' distinct value stops the build.
            For i = 0 To dvMeibo.Count - 1
                If Not IsDBNull(dvMeibo(i).Item("MeiboOpt3")) Then
                    StTstr = CStr(dvMeibo(i).Item("MeiboOpt3")).Trim
                Else
                    StTstr = ""
                End If
                If StTstr <> "" Then
                    If CompeStTime1 = "" Then
                        CompeStTime1 = StTstr
                    Else
                        If StTstr <> CompeStTime1 Then
                            If CompeStTime2 = "" Then
                                CompeStTime2 = StTstr
                            Else
                                If StTstr <> CompeStTime2 Then
                                    MsgBox("スタートコースが２コース以上あるため、処理を中止します。")
                                    Return False
                                End If
                            End If
                        End If
                    End If
                End If
            Next i
            'スタートコースが IN と OUT になっている場合、スタートコースを前半側に設定する
            '前半側にスタートコース設定するのは、アウトの組が、インからスタートの場合があるため
            If CompeStTime1 = "IN" And CompeStTime2 = "OUT" Then
                CompeStTime1 = "OUT"
                CompeStTime2 = "IN"
            ElseIf CompeStTime1 = Me.cmbScBackCourse.Text And CompeStTime2 = Me.cmbScFrontCourse.Text Then
                CompeStTime1 = Me.cmbScFrontCourse.Text
                CompeStTime2 = Me.cmbScBackCourse.Text
            End If


            ' A member with a positive group number but no course is given "OUT" through the view
            ' only when no member has any course; once any course exists, every grouped member
            ' must have one.
            For i = 0 To dvMeibo.Count - 1
                If IsNumeric(dvMeibo(i).Item("MeiboOpt2")) AndAlso CInt(dvMeibo(i).Item("MeiboOpt2")) > 0 Then
                    Kumi = CInt(dvMeibo(i).Item("MeiboOpt2"))
                Else
                    Kumi = -1
                End If
                If Not IsDBNull(dvMeibo(i).Item("MeiboOpt3")) Then
                    StTstr = CStr(dvMeibo(i).Item("MeiboOpt3")).Trim
                Else
                    StTstr = ""
                End If
                If Kumi > 0 And StTstr = "" Then
                    If CompeStTime1 = "" Then
                        dvMeibo(i).Item("MeiboOpt3") = "OUT"
                    Else
                        MsgBox(CStr(dvMeibo(i).Item("Name")) + " のスタートコースを設定して下さい。")
                        Return False
                    End If
                End If
            Next i

            ' With no course set anywhere, every grouped member was set to "OUT" above, so the
            ' first course defaults to match.
            If CompeStTime1 = "" Then
                CompeStTime1 = "OUT"
            End If
            ' Pt1 and Pt2 become the highest group number on each course. Non-numeric or
            ' non-positive numbers become -1 and never raise them.
            Pt1 = 0 : Pt2 = 0
            For i = 0 To dvMeibo.Count - 1
                If IsNumeric(dvMeibo(i).Item("MeiboOpt2")) AndAlso CInt(dvMeibo(i).Item("MeiboOpt2")) > 0 Then
                    Kumi = CInt(dvMeibo(i).Item("MeiboOpt2"))
                Else
                    Kumi = -1
                End If
                If Not IsDBNull(dvMeibo(i).Item("MeiboOpt3")) Then
                    StTstr = CStr(dvMeibo(i).Item("MeiboOpt3")).Trim
                Else
                    StTstr = ""
                End If
                If StTstr = CompeStTime1 And Kumi > Pt1 Then
                    Pt1 = Kumi
                End If
                If StTstr = CompeStTime2 And Kumi > Pt2 Then
                    Pt2 = Kumi
                End If
            Next i

            ' Nothing to list when the first course has no positive group; Pt2 may be 0, and then
            ' only one course is listed.
            If Pt1 <= 0 Then
                MsgBox("コンペ参加者の組合わせを作成してください。")
                Return False
            End If
            ' Pass 0 lists the first course and pass 1 the second. Every number from 1 to the
            ' maximum gets a row, so a gap (groups 1 and 3 only) yields an empty row for group 2.
            For KumiAiSu = 0 To 1
                If KumiAiSu = 0 Then
                    j = Pt1
                Else
                    j = Pt2
                End If
                For i = 1 To j
                    Kumi = i
                    If KumiAiSu = 0 Then
                        ' The filter compares MeiboOpt2 with a two-digit text such as "03", so
                        ' only group numbers stored zero-padded are found. A stored "3" still
                        ' counts toward Pt1 above but gives an empty row here.
                        drs = Me.DsRalvaNia1.T_Meibo.Select(" (MeiboOpt3 = '" & CompeStTime1 & "') AND (MeiboOpt2 = '" & Format(Kumi, "00") & "') ", "")
                    Else
                        drs = Me.DsRalvaNia1.T_Meibo.Select(" (MeiboOpt3 = '" & CompeStTime2 & "') AND (MeiboOpt2 = '" & Format(Kumi, "00") & "') ", "")
                    End If
                    ' Five or more members stop the build; exactly four is accepted, which also
                    ' keeps the column indexes n+2 and n+6 inside the array.
                    If drs.Length > 4 Then
                        MsgBox(CStr(Kumi) + " 組のプレイヤが４人以上です。組合わせ表の作成を中止します。")
                        Return False
                    End If
                    ' Longer course names get less padding. With "OUT" and "IN" the longest is 3,
                    ' so 10 - 6 = 4 and JunjyoFrm(4) adds five spaces, giving "OUT     1" and "IN
                    ' 1". A name of five or more characters clamps to index 0, one space.
                    ' CompeStTime1 is never blank here, so the index never exceeds 8.
                    JunjyoFrmInt = 10 - 2 * Max(CompeStTime1.Length, CompeStTime2.Length)
                    If JunjyoFrmInt < 0 Then
                        JunjyoFrmInt = 0
                    End If
                    JunjyoFrmStr = JunjyoFrm(JunjyoFrmInt)
                    drN = Me.DsRalvaNia1.Tables("T_CompeGrp").NewRow
                    If KumiAiSu = 0 Then
                        drN.Item(ColName(0)) = CompeStTime1 + JunjyoFrmStr + CStr(Kumi)
                    Else
                        drN.Item(ColName(0)) = CompeStTime2 + JunjyoFrmStr + CStr(Kumi)
                    End If

                    ' Per-group accumulators: the shared start time, the handicap sum, whether
                    ' every member had a numeric handicap, and how many members are marked in
                    ' MeiboOpt7.
                    StTm = ""
                    Hdcp1 = 0.0
                    HdcpAll = True
                    NinzuNum = 0
                    For Ninzu = 0 To drs.Length - 1
                        If Ninzu < drs.Length Then
                            NdlrName = CStr(drs(Ninzu).Item("Name"))
                            ' A non-blank MeiboOpt7 adds a ◎ before the name. Each marked member
                            ' after the first in a group asks Yes/No, and No stops the build.
                            If Not IsDBNull(drs(Ninzu).Item("MeiboOpt7")) Then
                                If CStr(drs(Ninzu).Item("MeiboOpt7")) <> "" Then
                                    NdlrName = "◎" + NdlrName
                                    NinzuNum = NinzuNum + 1
                                    If NinzuNum > 1 Then
                                        If KumiAiSu = 0 Then
                                            If (MsgBox(CompeStTime1 + "  " + CStr(Kumi) + " 組のエチケットリーダーが複数います。続けますか？", MsgBoxStyle.YesNo)) = MsgBoxResult.No Then
                                                Return False
                                            End If
                                        Else
                                            If (MsgBox(CompeStTime2 + "  " + CStr(Kumi) + " 組のエチケットリーダーが複数います。続けますか？", MsgBoxStyle.YesNo)) = MsgBoxResult.No Then
                                                Return False
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                            ' A numeric CmpHdcp is added to the sum and shown in full-width
                            ' parentheses after the name; "##" drops decimals with rounding, so
                            ' 8.6 shows as 9, and 0 shows as empty parentheses. One non-numeric
                            ' handicap in a group blanks that group's total.
                            If IsNumeric(drs(Ninzu).Item("CmpHdcp")) Then
                                Hdcp1 = Hdcp1 + CSng(drs(Ninzu).Item("CmpHdcp"))
                                Hdcp = CSng(CStr(drs(Ninzu).Item("CmpHdcp")))
                                drN.Item(ColName(Ninzu + 2)) = NdlrName + "（" + Format(Hdcp, "##") + "）"
                            Else
                                drN.Item(ColName(Ninzu + 2)) = NdlrName
                                HdcpAll = False
                            End If
                            ' Furigana is copied as stored, including DBNull.
                            drN.Item(ColName(Ninzu + 6)) = drs(Ninzu).Item("Furigana")

                            ' Members with a blank start time are ignored, and all non-blank times
                            ' in a group must be equal. For example "8:30", "" and "8:30" give
                            ' 8:30, while "8:30" and "8:40" stop the build.
                            If Not IsDBNull(drs(Ninzu).Item("MeiboOpt4")) Then
                                StartTime = CStr(drs(Ninzu).Item("MeiboOpt4"))
                                If StartTime <> "" Then
                                    If StTm <> "" And StTm <> StartTime Then
                                        If KumiAiSu = 0 Then
                                            MsgBox(CompeStTime1 + " ー " + CStr(Kumi) + " のスタート時刻が違います。")
                                        Else
                                            MsgBox(CompeStTime2 + " ー " + CStr(Kumi) + " のスタート時刻が違います。")
                                        End If
                                        Return False
                                    Else
                                        StTm = StartTime
                                    End If
                                End If
                            End If
                        Else
                            drN.Item(ColName(Ninzu + 2)) = ""
                            drN.Item(ColName(Ninzu + 6)) = ""
                        End If
                    Next Ninzu
                    ' The sum is passed to GetPointRound with 1, and CInt then makes it a whole
                    ' number, rounding halves to even. An empty group keeps HdcpAll True and so
                    ' rounds a zero sum.
                    If HdcpAll Then
                        drN.Item(ColName(10)) = CInt(GetPointRound(Hdcp1, 1))
                    Else
                        drN.Item(ColName(10)) = ""
                    End If
                    drN.Item(ColName(1)) = StTm
                    Me.DsRalvaNia1.Tables("T_CompeGrp").Rows.Add(drN)
                Next i

                ' An all-blank row separates the two courses' groups, and is added only when the
                ' second course has groups.
                If KumiAiSu = 0 And Pt2 > 0 Then
                    'スタートの異なる組を分ける行を挿入
                    drN = Me.DsRalvaNia1.Tables("T_CompeGrp").NewRow
                    For ColItem = 0 To 10
                        drN.Item(ColName(ColItem)) = ""
                    Next ColItem
                    Me.DsRalvaNia1.Tables("T_CompeGrp").Rows.Add(drN)
                End If
            Next KumiAiSu

            ' Styled after filling so the grid binds to the finished table.
            Call MbSetCompeGrpDatagridStyle()

            Return True
        Catch ex As Exception
            ' Any exception shows its description as the message-box title, with an empty message,
            ' and reports failure.
            MsgBox("", , Err.Description)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Binds dgrdCompeGrpList to T_CompeGrp and replaces its table style. Columns run GrpNo, start,
    ''' players A-D, then the handicap total, with the four furigana columns appended only when
    ''' chkCompeGrpListFurigana is checked. Call it again after toggling that box.
    ''' </summary>
    Private Sub MbSetCompeGrpDatagridStyle()
        Dim dateCol(10) As DataGridTextBoxColumn
        Dim dateColHdStr As ColumnHeader
        Dim ts1 As New DataGridTableStyle ' Declare a TableStyle.
        Dim DgrdStl As DataGridColumnStyle ' Declare an object for column style.
        Dim ColNum As Integer

        Try
            dateColHdStr = New ColumnHeader()
            Me.dgrdCompeGrpList.ReadOnly = True

            dgrdCompeGrpList.DataSource = Me.DsRalvaNia1.Tables("T_CompeGrp")

            ts1.MappingName = "T_CompeGrp"  'This must match the DataMember property

            For ColNum = 0 To 10
                dateCol(ColNum) = New DataGridTextBoxColumn()  ' Define the columns.
            Next ColNum

            dateCol(0).MappingName = "GrpNo"    ' Set the MappingName.
            dateCol(0).HeaderText = "Course  GrpNo"        ' Set the column header.
            dateCol(0).Width = 100     ' Set the column width.

            dateCol(1).MappingName = "StartTime"    ' Set the MappingName.
            dateCol(1).HeaderText = "Start"        ' Set the column header.
            dateCol(1).Width = 50     ' Set the column width.

            dateCol(2).MappingName = "PlayerA"    ' Set the MappingName.
            dateCol(2).HeaderText = "氏名Ａ"        ' Set the column header.
            dateCol(2).Width = 120     ' Set the column width.

            dateCol(3).MappingName = "PlayerB"    ' Set the MappingName.
            dateCol(3).HeaderText = "氏名Ｂ"        ' Set the column header.
            dateCol(3).Width = 120     ' Set the column width.

            dateCol(4).MappingName = "PlayerC"    ' Set the MappingName.
            dateCol(4).HeaderText = "氏名Ｃ"        ' Set the column header.
            dateCol(4).Width = 120     ' Set the column width.

            dateCol(5).MappingName = "PlayerD"    ' Set the MappingName.
            dateCol(5).HeaderText = "氏名Ｄ"        ' Set the column header.
            dateCol(5).Width = 120     ' Set the column width.

            dateCol(6).MappingName = "FuriganaA"    ' Set the MappingName.
            dateCol(6).HeaderText = "フリガナＡ"        ' Set the column header.
            dateCol(6).Width = 100     ' Set the column width.

            dateCol(7).MappingName = "FuriganaB"    ' Set the MappingName.
            dateCol(7).HeaderText = "フリガナＢ"        ' Set the column header.
            dateCol(7).Width = 100     ' Set the column width.

            dateCol(8).MappingName = "FuriganaC"    ' Set the MappingName.
            dateCol(8).HeaderText = "フリガナＣ"        ' Set the column header.
            dateCol(8).Width = 100     ' Set the column width.

            dateCol(9).MappingName = "FuriganaD"    ' Set the MappingName.
            dateCol(9).HeaderText = "フリガナＤ"        ' Set the column header.
            dateCol(9).Width = 100     ' Set the column width.

            dateCol(10).MappingName = "TotalHDCP"    ' Set the MappingName.
            dateCol(10).HeaderText = "HD合計"        ' Set the column header.
            dateCol(10).Width = 50     ' Set the column width.

            ts1.GridLineColor = Color.Gray
            ts1.AlternatingBackColor = Color.LightCyan
            ts1.AllowSorting = True

            ts1.RowHeadersVisible = False

            'Grid 上でソートを行うと、これ以降の行を追加した時、ソートした状態で追加される。
            '末尾ソートの場合でも、ソートした状態のまま、追加されるので、注意

            For ColNum = 0 To 5
                ' Columns 0-5 go in first and TotalHDCP next, so the total sits before the
                ' optional furigana columns.
                ts1.GridColumnStyles.Add(dateCol(ColNum))
            Next ColNum

            ts1.GridColumnStyles.Add(dateCol(10))
            '合 計
            If chkCompeGrpListFurigana.Checked Then
                For ColNum = 6 To 9
                    ts1.GridColumnStyles.Add(dateCol(ColNum))
                Next ColNum
            End If

            ' Remove any existing table styles.
            dgrdCompeGrpList.TableStyles.Clear()
            ' Add the new table style.
            dgrdCompeGrpList.TableStyles.Add(ts1)

            ' Alignment is set on the same column objects already in the style, so it still takes
            ' effect: numbers and names right-aligned, the course/group label left-aligned.
            For ColNum = 0 To 10
                dateCol(ColNum).Alignment = HorizontalAlignment.Right
            Next ColNum
            dateCol(0).Alignment = HorizontalAlignment.Left

            dateColHdStr.TextAlign = HorizontalAlignment.Center

            For Each DgrdStl In ts1.GridColumnStyles
                DgrdStl.NullText = ""  'Setting NULL values for all columns to an empty string
            Next

        Catch ex As Exception
            MsgBox("MbSetMemberListDatagridStyle() Error", , Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' On failure the panels are left as they were; the list panel is shown only after a full build
    ''' and ShowTotalEntryN.
    ''' </summary>
    Private Sub btnGetCompeGrpList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCompeGrpList.Click
        Dim ok As Boolean

        ok = MbShowCompeGrpList() 'コンペ組合せ表表示

        If Not ok Then
            Return
        End If

        Call ShowTotalEntryN()

        Me.pnlCompeGrpList.Visible = True   'コンペ組み合わせ表示パネル
        Me.pnlMeiboDgrd.Visible = False    '名簿DataGid表示パネル
        ' The list panel takes the name panel's place and fills the rest of tpgMeibo, with a
        ' 5-pixel margin on the right and bottom; the grid then fills the panel the same way.
        Me.pnlCompeGrpList.Top = Me.pnlMeiboName.Top
        Me.pnlCompeGrpList.Left = Me.pnlMeiboName.Left
        Me.pnlCompeGrpList.Height = Me.tpgMeibo.Height - pnlCompeGrpList.Top - 5
        Me.pnlCompeGrpList.Width = Me.tpgMeibo.Width - pnlCompeGrpList.Left - 5
        Me.dgrdCompeGrpList.Height = Me.pnlCompeGrpList.Height - Me.dgrdCompeGrpList.Top - 5
        Me.dgrdCompeGrpList.Width = Me.pnlCompeGrpList.Width - 5
    End Sub

    ''' <summary>
    ''' Reverses the panel swap; T_CompeGrp keeps its rows until the next build.
    ''' </summary>
    Private Sub btnCloseCompeGrpList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseCompeGrpList.Click
        Me.pnlCompeGrpList.Visible = False   'コンペ組み合わせ表示パネル
        Me.pnlMeiboDgrd.Visible = True    '名簿DataGid表示パネル
    End Sub


    ''' <summary>
    ''' Binds dgrdMeibo to dvMeibo with a single left-aligned, unsortable name column. Row positions
    ''' therefore follow the view's order, which MbUnselectMeiboDgrd depends on.
    ''' </summary>
    Private Sub MbSetMeiboDatagridStyle_Name()
        Dim dateColName As DataGridTextBoxColumn
        Dim dateColHdStr As ColumnHeader
        Dim ts1 As New DataGridTableStyle ' Declare a TableStyle.
        Dim DgrdStl As DataGridColumnStyle ' Declare an object for column style.

        Try
            dateColHdStr = New ColumnHeader()
            Me.dgrdMeibo.ReadOnly = True

            dateColName = New DataGridTextBoxColumn()  ' Define a column.
            dgrdMeibo.DataSource = dvMeibo

            ts1.MappingName = "T_Meibo"  'This must match the DataMember property

            dateColName.MappingName = "Name"    ' Set the MappingName.
            dateColName.HeaderText = "氏名"        ' Set the column header.
            dateColName.Width = 100     ' Set the column width.

            ts1.AlternatingBackColor = Color.LightCyan
            ts1.AllowSorting = False

            ts1.RowHeadersVisible = False
            ts1.GridColumnStyles.Add(dateColName)

            ' Remove any existing table styles.
            dgrdMeibo.TableStyles.Clear()
            ' Add the new table style.
            dgrdMeibo.TableStyles.Add(ts1)

            For Each DgrdStl In ts1.GridColumnStyles
                DgrdStl.Alignment = HorizontalAlignment.Right
            Next
            dateColName.Alignment = HorizontalAlignment.Left

            dateColHdStr.TextAlign = HorizontalAlignment.Center

            For Each DgrdStl In ts1.GridColumnStyles
                DgrdStl.NullText = ""  'Setting NULL values for all columns to an empty string
            Next

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Fills cmbCompeStartCourse for the current club. A club found in T_CourseInfo gets a blank
    ''' first choice, then either the front and back combo texts (when its "27Hall" flag is set) or
    ''' OUT and IN. With no club or no match the list is just OUT and IN. Index 0 is selected, so
    ''' the blank entry is the default in the found case and OUT in the fallback. The combo texts
    ''' are copied at call time and do not follow later changes to those combos.
    ''' </summary>
    Private Sub mbSetCompeStartComb()
        Dim drN As DataRow
        If Me.ScCurrentClubID >= 0 Then
            ' Find looks up T_CourseInfo by its primary key, so the club ID must be that key.
            drN = Me.DsRalvaNia1.T_CourseInfo.Rows.Find(ScCurrentClubID)
            If drN IsNot Nothing Then
                If CBool(drN.Item("27Hall")) Then
                    Me.cmbCompeStartCourse.Items.Clear()
                    Me.cmbCompeStartCourse.Text = ""
                    Me.cmbCompeStartCourse.Items.Add("")
                    Me.cmbCompeStartCourse.Items.Add(Me.cmbScFrontCourse.Text) '前半
                    Me.cmbCompeStartCourse.Items.Add(Me.cmbScBackCourse.Text) '後半
                Else
                    Me.cmbCompeStartCourse.Items.Clear()
                    Me.cmbCompeStartCourse.Text = ""
                    Me.cmbCompeStartCourse.Items.Add("")
                    Me.cmbCompeStartCourse.Items.Add("OUT") '前半
                    Me.cmbCompeStartCourse.Items.Add("IN") '後半
                End If
                Me.cmbCompeStartCourse.SelectedIndex = 0
                Exit Sub
            End If
        End If
        Me.cmbCompeStartCourse.Items.Clear()
        Me.cmbCompeStartCourse.Text = ""
        Me.cmbCompeStartCourse.Items.Add("OUT") '前半
        Me.cmbCompeStartCourse.Items.Add("IN") '後半
        Me.cmbCompeStartCourse.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Sets visibility, stacking and sizes on the member page. The final Top of pnlMeiboDgrd must
    ''' be settled before the sizing lines at the end, since the heights are computed from it.
    ''' </summary>
    Private Sub MbSetControl()
        Me.pnlPageMoveUpDown.Visible = False    '前ページ、次ページ ボタン
        If Module1.UserDataMode = Module1.UserMode.GOLFCOMPE Then
            Me.pnlCompeGrp.Visible = True 'コンペの組み合わせ表 パネル
            Me.btnJGAHdcpUpdate.Visible = False    'JGA HDCP 取込み
            Me.btnMbAllEntry.Visible = True    '全員 指定  追加
            Me.btnMbNoEntry.Visible = True     '全員 指定  削除
        Else
            Me.pnlCompeGrp.Visible = False 'コンペの組み合わせ表 パネル
            Me.btnJGAHdcpUpdate.Visible = True    'JGA HDCP 取込み
            Me.btnMbAllEntry.Visible = False    '全員 指定  追加
            Me.btnMbNoEntry.Visible = False     '全員 指定  削除
        End If

        ' Panels stack top to bottom: pnlCompeGrp (competition mode only), the optional detail
        ' panel, then the member grid. Outside competition mode the next panel takes pnlCompeGrp's
        ' Top.
        If Me.chkMeiboSyousai.Checked Then
            pnlMeiboSyousai.Visible = True 'チェックボックスのチェック状態でパネル表示
            If Module1.UserDataMode = Module1.UserMode.GOLFCOMPE Then
                pnlMeiboSyousai.Top = pnlCompeGrp.Top + pnlCompeGrp.Height + 3 'コンペの組み合わせ表 パネルの下に配置
            Else
                pnlMeiboSyousai.Top = pnlCompeGrp.Top
            End If
            pnlMeiboDgrd.Top = pnlMeiboSyousai.Top + pnlMeiboSyousai.Height + 5
        Else
            pnlMeiboSyousai.Visible = False 'チェックボックスのチェック状態でパネル表示
            If Module1.UserDataMode = Module1.UserMode.GOLFCOMPE Then
                pnlMeiboDgrd.Top = pnlCompeGrp.Top + pnlCompeGrp.Height + 5
            Else
                pnlMeiboDgrd.Top = pnlCompeGrp.Top
            End If
        End If

        ' In co-player search from the score page, the page is cut down to picking a name or
        ' adding one, and editing, deletion and group panels are hidden.
        If Me.CoPlayerKensakuFromScorePage Then
            btnMeiboUpdate.Text = "リストに追加"   '名簿データ 登録、保存ボタン
            lblPageTopMsg.Text = "同伴者名を選択してください。（リストに無い場合は、「リストに追加」）"
            MaskPageHeader(True)
            btnMeiboCancel.Visible = False  '名簿データ中止ボタン
            btnCnvCsvToMember.Visible = False '参加者に仮登録
            chkMeiboTemp.Visible = False    'チェックボックス　仮登録されている場合、最初の接続には、チェックが入っている
            btnMeiboDelete.Visible = False '名簿　削除ボタン
            chkMeiboSyousai.Visible = False '詳細設定を表示する場合チェック　表示パネルスイッチ
            pnlMeiboSexHdcp.Visible = False
            pnlCompeGrp.Visible = False

            pnlMeiboDgrdControl.Visible = False
            pnlMeiboDgrdOrder.Visible = False

            pnlPageMoveLeftRight.Visible = False

            lblMeiboUpdateState.Visible = False
        Else
            btnMeiboUpdate.Text = "登録、保存" '名簿データ 登録、保存ボタン
            pnlMeiboSexHdcp.Visible = True
            If Module1.UserDataMode = Module1.UserMode.GOLFCOMPE Then
                pnlCompeGrp.Visible = True 'コンペの組み合わせ表 パネル
                btnJGAHdcpUpdate.Visible = False    'JGA HDCP 取込み
            Else
                pnlCompeGrp.Visible = False 'コンペの組み合わせ表 パネル
                btnJGAHdcpUpdate.Visible = True    'JGA HDCP 取込み
            End If
            btnMeiboCancel.Visible = True   '名簿データ中止ボタン
            chkMeiboTemp.Visible = True    'チェックボックス　仮登録されている場合、最初の接続には、チェックが入っている
            btnMeiboDelete.Visible = True   '名簿　削除ボタン
            pnlMeiboDgrdControl.Visible = True
            pnlMeiboDgrdOrder.Visible = True
            pnlPageMoveLeftRight.Visible = True '▲前ページ、▼次ページ ボタン

            lblMeiboUpdateState.Visible = False
            ' The address-list view exposes deletion, group undo and the detail checkbox. The
            ' score view hides them, shows the period panel and moves the grid up to the name
            ' panel, overriding the Top set earlier.
            If rbtnMeiboDgrdJyuusyoroku.Checked Then
                btnMeiboDelete.Visible = True    '名簿　削除ボタン
                btnUnDoGrpEntry.Visible = True
                pnlKikan.Visible = False
                chkMeiboSyousai.Visible = True '詳細設定を表示する場合チェック　表示パネルスイッチ
                btnCnvCsvToMember.Visible = True '参加者に仮登録
                If Module1.UserDataMode = Module1.UserMode.GOLFCOMPE Then
                    pnlTourokuMemberN.Visible = True  'メンバー 全員指定 登録取消ボタン '130609 Add
                Else
                    pnlTourokuMemberN.Visible = False  'メンバー 全員指定 登録取消ボタン '130609 Add
                End If
            ElseIf rbtnMeiboDgrdScore.Checked Then 'スコア成績表リストから起動
                btnMeiboDelete.Visible = False '名簿　削除ボタン
                btnUnDoGrpEntry.Visible = False
                pnlKikan.Visible = True
                chkMeiboSyousai.Visible = False '詳細設定を表示する場合チェック　表示パネルスイッチ

                pnlMeiboDgrd.Top = pnlMeiboName.Top - 1
                pnlTourokuMemberN.Visible = False  'メンバー 全員指定 登録取消ボタン '130609 Add
            End If
            ' Outside competition mode the group-undo button stays hidden whichever view is
            ' chosen.
            If Module1.UserDataMode <> Module1.UserMode.GOLFCOMPE Then btnUnDoGrpEntry.Visible = False
        End If
        Me.pnlMeiboDgrd.Height = Me.tpgMeibo.Height - pnlMeiboDgrd.Top - 5
        Me.pnlMeiboDgrd.Width = Me.tpgMeibo.Width - pnlMeiboDgrd.Left - 5
        Me.dgrdMeibo.Height = Me.pnlMeiboDgrd.Height - Me.dgrdMeibo.Top - 5
        Me.dgrdMeibo.Width = Me.pnlMeiboDgrd.Width - 5
        Me.pnlMeiboDgrdControl.Width = Me.pnlMeiboDgrd.Width - Me.pnlMeiboDgrdControl.Left

        ' The group-list panel is resized here as well, from its current Top and Left, so it fits
        ' when shown again after the page changes size.
        Me.pnlCompeGrpList.Height = Me.tpgMeibo.Height - pnlCompeGrpList.Top - 5
        Me.pnlCompeGrpList.Width = Me.tpgMeibo.Width - pnlCompeGrpList.Left - 5
        Me.dgrdCompeGrpList.Height = Me.pnlCompeGrpList.Height - Me.dgrdCompeGrpList.Top - 5
        Me.dgrdCompeGrpList.Width = Me.pnlCompeGrpList.Width - 5

    End Sub

    ''' <summary>
    ''' Layout runs before the content refresh so the grid's size is settled; MbColStrt is reset to
    ''' 0 on every switch. With neither radio button checked only the layout changes.
    ''' </summary>
    Private Sub MbChangeDgrdContents()
        Call MbSetControl()
        MbColStrt = 0
        If rbtnMeiboDgrdJyuusyoroku.Checked Then
            Call MbSetMeiboDatagridStyle_Adx()
        ElseIf rbtnMeiboDgrdScore.Checked Then
            Call MbGetPlaySumData() 'プレイ期間（抽出期間）データを取得
        End If

    End Sub

    ''' <summary>
    ''' The address-list view is selected first, because MbSetControl shows the detail checkbox and
    ''' its panel only in that view.
    ''' </summary>
    Private Sub chkMeiboSyousai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMeiboSyousai.Click
        rbtnMeiboDgrdJyuusyoroku.Checked = True
        Call MbSetControl()
    End Sub

    ''' <summary>
    ''' Clears the selection on every grid row by index; the count comes from dvMeibo because
    ''' dgrdMeibo is bound to that view.
    ''' </summary>
    Private Sub MbUnselectMeiboDgrd()
        Dim i As Integer
        Try
            For i = 0 To dvMeibo.Count - 1
                Me.dgrdMeibo.UnSelect(i)
            Next i
        Catch ex As Exception
            MsgBox("", , Err.Description)

        End Try
    End Sub



End Class
