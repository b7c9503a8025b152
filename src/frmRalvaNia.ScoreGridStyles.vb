' Builds the DataGridTableStyle shown in dgrdPlayName for two views: a private per-player
' statistics list bound to dvPlayName and a competition result list bound to dvPeriaScore. Each
' view has an init routine and a style routine. The init routine fills the shared DgrdColParam
' array with default column names, headers, widths, formats, alignment and print flags. The style
' routine calls GetDgrdColParam, turns each entry into a DataGridTextBoxColumn and adds the
' printable ones, optionally paged by PageShiftRightLeftI. The settings button opens
' frmSetDgrdParam and then rebuilds whichever view chkScSetCompe selects, and a separate function
' averages putts on qualifying holes. Option Compare Text makes every string comparison here
' case-insensitive, so "LEFT" matches "Left".
Option Compare Text

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mapping names for the competition grid; UBound is 36, which sizes CmbColumn in
    ''' ScSetPeriaDatagridStyle. Indices 12 to 29 hold hole columns "1" to "18", so hole n sits at
    ''' index n + 11 and its HdcpHall flag at n - 1.
    ''' </summary>
    Dim ScPeriaClmName() As String = {"順位", "氏名", "OUT", "IN", "GROSS", "HDCP", "NET", "メモ", _
        "BirthDate", "JGAHdcp", "Male", "CmpHdcp", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", _
        "13", "14", "15", "16", "17", "18", "TOTAL9", "TOTAL6", "TOTAL3", "OutInDif", "GrpNo", "", "PreOrderNo"}
    ''' <summary>
    ''' View the competition grid is bound to; the style built for it uses MappingName T_PeriaScore,
    ''' and a DataGrid only applies a table style whose MappingName matches the bound table's name.
    ''' </summary>
    Private dvPeriaScore As New DataView

    ''' <summary>
    ''' Paging start for the private grid, set to -PageShiftRightLeftI; while chkShowAllScore is
    ''' checked, only columns whose index exceeds twice this value are shown.
    ''' </summary>
    Dim ScColStrt As Integer                  'Dgrd表示開始番号

    ''' <summary>
    ''' Horizontal page shift shared by both style builders, negated and doubled into an index
    ''' threshold: -3 gives a start of 3, so columns 1 to 6 are skipped and 7 onward appear. A
    ''' positive value gives a negative threshold and hides nothing; a threshold past the last
    ''' column resets it to 0.
    ''' </summary>
    Dim PageShiftRightLeftI As Integer

    Friend WithEvents lblCompeOICourse As System.Windows.Forms.Label

    ''' <summary>
    ''' Opens the column settings dialog for the current view and rebuilds the grid style
    ''' afterwards. A club name is required first; without one the user is pointed to the course
    ''' input button and nothing opens.
    ''' </summary>
    Private Sub btnScPeriaSetColParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScPeriaSetColParam.Click
        If txtScClubName.Text = "" Then
            MsgBox("「" & CourseInputBtnName & "」を押して、ゴルフ場名を入力して下さい。")
            lblScWarning.Text = "新規入力ができます。"
            Exit Sub
        End If

        If chkScSetCompe.Checked = True Then
            ' The title goes into the first parameter entry before the dialog opens; the two
            ' values are the same keys the style builders pass to GetDgrdColParam.
            DgrdColParam(0).ListTitle = "CompeScoreStyle"
        Else
            DgrdColParam(0).ListTitle = "PrivateScoreStyle"
        End If
        frmSetDgrdParam.ShowDialog()

        If chkScSetCompe.Checked = True Then
            ' In competition mode the style is built, ScSetCompeHdcp(False) runs, and the style is
            ' built again, so the hole headers, marks and order read PeriaParam as it stands after
            ' that call.
            ScSetPeriaDatagridStyle()

            Call ScSetCompeHdcp(False)
            ScSetPeriaDatagridStyle()
        Else
            Call ScSetPrivateDatagridStyle()
        End If

    End Sub


    ''' <summary>
    ''' Fills DgrdColParam with the default layout of the private statistics grid: 21 fixed columns
    ''' at indices 0 to 20, then ScDetailSuu option columns named from the first T_Init row.
    ''' Example: ScDetailSuu = 3 resizes the array to 0..23 and places DetailName0, DetailName1 and
    ''' DetailName2 at 21, 22 and 23.
    ''' </summary>
    Private Sub ScPrivateInitDgrdAdxParam()
        ' Swing設定
        Dim I0 As Integer, OptionName As String
        Dim c As Integer
        Dim CellMax As Integer        '表示項目数
        Try
            CellMax = 20 + ScDetailSuu
            ReDim DgrdColParam(CellMax)             'ダイアログボックス表示

            For I0 = 0 To 20
                Select Case I0
                    Case 0
                        DgrdColParam(I0).ColName = "Name"
                        DgrdColParam(I0).HeaderText = "プレイヤ名"
                        DgrdColParam(I0).Width = 120
                    Case 1
                        DgrdColParam(I0).ColName = "OUT"
                        DgrdColParam(I0).HeaderText = "OUT"
                        DgrdColParam(I0).Width = 45
                    Case 2
                        DgrdColParam(I0).ColName = "IN"
                        DgrdColParam(I0).HeaderText = "IN"
                        DgrdColParam(I0).Width = 45
                    Case 3
                        DgrdColParam(I0).ColName = "TOTAL"
                        DgrdColParam(I0).HeaderText = "TOTAL"
                        DgrdColParam(I0).Width = 55
                    Case 4
                        DgrdColParam(I0).ColName = "ParOn"
                        DgrdColParam(I0).HeaderText = "ParOn"
                        DgrdColParam(I0).Width = 55
                    Case 5
                        DgrdColParam(I0).ColName = "BogOn"
                        DgrdColParam(I0).HeaderText = "BogOn"
                        DgrdColParam(I0).Width = 55
                    Case 6
                        DgrdColParam(I0).ColName = "Eagle"
                        DgrdColParam(I0).HeaderText = "Eagle"
                        DgrdColParam(I0).Width = 45
                    Case 7
                        DgrdColParam(I0).ColName = "Birdy"
                        DgrdColParam(I0).HeaderText = "Birdy"
                        DgrdColParam(I0).Width = 45
                    Case 8
                        DgrdColParam(I0).ColName = "Par"
                        DgrdColParam(I0).HeaderText = "Par"
                        DgrdColParam(I0).Width = 45
                    Case 9
                        DgrdColParam(I0).ColName = "Bogey"
                        DgrdColParam(I0).HeaderText = "Bogey"
                        DgrdColParam(I0).Width = 45
                    Case 10
                        DgrdColParam(I0).ColName = "DblBg"
                        DgrdColParam(I0).HeaderText = "DblBg"
                        DgrdColParam(I0).Width = 45
                    Case 11
                        DgrdColParam(I0).ColName = "Tripl"
                        DgrdColParam(I0).HeaderText = "Tripl"
                        DgrdColParam(I0).Width = 45
                    Case 12
                        DgrdColParam(I0).ColName = ">+3"
                        DgrdColParam(I0).HeaderText = ">+3"
                        DgrdColParam(I0).Width = 45
                    Case 13
                        DgrdColParam(I0).ColName = "Par3H"
                        DgrdColParam(I0).HeaderText = "Par3H"
                        DgrdColParam(I0).Width = 45
                    Case 14
                        DgrdColParam(I0).ColName = "Par4H"
                        DgrdColParam(I0).HeaderText = "Par4H"
                        DgrdColParam(I0).Width = 45
                    Case 15
                        DgrdColParam(I0).ColName = "Par5H"
                        DgrdColParam(I0).HeaderText = "Par5H"
                        DgrdColParam(I0).Width = 45
                    Case 16
                        DgrdColParam(I0).ColName = "PUTT"
                        DgrdColParam(I0).HeaderText = "PUTT"
                        DgrdColParam(I0).Width = 45
                    Case 17
                        DgrdColParam(I0).ColName = "ChipIn"
                        DgrdColParam(I0).HeaderText = "ChipIn"
                        DgrdColParam(I0).Width = 45
                    Case 18
                        DgrdColParam(I0).ColName = "1_Pt"
                        DgrdColParam(I0).HeaderText = "1_Pt"
                        DgrdColParam(I0).Width = 45
                    Case 19
                        DgrdColParam(I0).ColName = "2_Pt"
                        DgrdColParam(I0).HeaderText = "2_Pt"
                        DgrdColParam(I0).Width = 45
                    Case 20
                        DgrdColParam(I0).ColName = "=>3Pt"
                        DgrdColParam(I0).HeaderText = "=>3Pt"
                        DgrdColParam(I0).Width = 45
                End Select
            Next

            '項目名の設定とチェック
            For I0 = 0 To ScDetailSuu - 1
                ' Option names must differ from every fixed column name and from each later option
                ' name, compared without regard to case. On a clash the user is told and the
                ' routine returns at once, before the format, alignment and print defaults below
                ' are applied.
                OptionName = DsRalvaNia1.T_Init.Rows.Item(0)("DetailName" & CStr(I0))
                DgrdColParam(21 + I0).ColName = OptionName
                DgrdColParam(21 + I0).HeaderText = OptionName
                DgrdColParam(21 + I0).Width = 45

                For c = 0 To 20
                    If OptionName = DgrdColParam(c).ColName Then
                        MsgBox("設定のオプションの略号 " & OptionName & " は使用できません。略号を変更して下さい。")
                        Exit Sub
                    End If
                Next
                For c = I0 + 1 To ScDetailSuu - 1
                    ' Blank option names are exempt from the duplicate test, so several unused
                    ' option slots may all be empty.
                    If OptionName.Trim <> "" Then
                        If OptionName = CStr(DsRalvaNia1.T_Init.Rows.Item(0)("DetailName" & CStr(c))) Then
                            MsgBox("設定のオプションの略号 " & OptionName & " は重複しています。略号を変更して下さい。")
                            Exit Sub
                        End If
                    End If

                Next

            Next

            ' Every column starts centred, unformatted and printable; the per-par averages then
            ' get one decimal and the name column is left aligned.
            For c = 0 To CellMax
                DgrdColParam(c).Format = ""
                DgrdColParam(c).Alignment = "Center"
                DgrdColParam(c).EnPrint = True
            Next

            DgrdColParam(13).Format = "0.0" 'PAR3H
            DgrdColParam(14).Format = "0.0" 'PAR4H
            DgrdColParam(15).Format = "0.0" 'PAR5H

            ' "LEFT" still matches the "Left" test in the style builders because string comparison
            ' ignores case here.
            DgrdColParam(0).Alignment = "LEFT"

        Catch ex As Exception
            ' The description is passed as the MsgBox title argument, so the method name is the
            ' prompt and the error text the caption.
            MsgBox("ScPrivateInitDgrdAdxParam() Error", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the private statistics table style from DgrdColParam and applies it to dgrdPlayName,
    ''' which shows dvPlayName sorted by Total ascending. The name column at index 0 is always
    ''' shown; every other column needs EnPrint, and with chkShowAllScore checked also an index
    ''' above ScColStrt * 2. Alignment is set after the style is attached, which works because the
    ''' style holds these same column objects.
    ''' </summary>
    Private Sub ScSetPrivateDatagridStyle()

        Dim i, CellMaX, ColMax As Integer

        Dim mygrid As New DataGridTableStyle
        Dim CmbColumn As DataGridTextBoxColumn()
        Dim ColCaption As System.Windows.Forms.ColumnHeader
        ColCaption = New System.Windows.Forms.ColumnHeader

        Dim Rslt As String
        Dim ColNamp() As String = {"OUT", "IN", "TOTAL", "ParOn", "BogOn", "Eagle", "Birdy", "Par", "Bogey", "DblBg", "Tripl", ">+3", "Par3H", "Par4H", "Par5H", "PUTT", "ChipIn", "1_Pt", "2_Pt", "=>3Pt"}

        Dim parent As Integer = UBound(ScPlayExName)
        ReDim CmbColumn(parent)
        Dim modelPlayName As New DataGridTextBoxColumn

        Try
            ' Called with the same key the settings button stores as ListTitle for the private
            ' view; every column below is built from DgrdColParam after this call.
            Call GetDgrdColParam("PrivateScoreStyle")
            dgrdPlayName.ReadOnly = True

            dvPlayName.Sort = "Total ASC"

            dgrdPlayName.DataSource = dvPlayName

            mygrid.MappingName = "T_PlayName"

            ColMax = UBound(DgrdColParam)   '表示項目数

            For i = 0 To ColMax
                CmbColumn(i) = New DataGridTextBoxColumn
                CmbColumn(i).MappingName = (DgrdColParam(i).ColName)
                CmbColumn(i).HeaderText = DgrdColParam(i).HeaderText
                CmbColumn(i).Width = DgrdColParam(i).Width
                CmbColumn(i).Format = (DgrdColParam(i).Format)     '小数点1桁
            Next

            'データ グリッドテーブルのスタイルの他のプロパティも設定する。
            mygrid.GridLineColor = Color.Gray    '罫線の色
            mygrid.AlternatingBackColor = Color.LightCyan
            mygrid.AllowSorting = True
            mygrid.RowHeadersVisible = False
            mygrid.GridColumnStyles.Add(CmbColumn(0))

            If chkShowAllScore.Checked = True Then
                ' Worked case: PageShiftRightLeftI = -4 gives ScColStrt = 4 and threshold 8, so
                ' columns 1 to 8 are skipped. If the threshold passes ColMax the shift is reset to
                ' 0 and every printable column is shown.
                ScColStrt = -PageShiftRightLeftI
                CellMaX = 2
                If ScColStrt * CellMaX > ColMax Then
                    PageShiftRightLeftI = 0
                    ScColStrt = 0
                End If

                For i = 1 To ColMax
                    If (i > (ScColStrt * CellMaX) AndAlso DgrdColParam(i).EnPrint = True) Then
                        mygrid.GridColumnStyles.Add(CmbColumn(i))
                    End If
                Next
            Else
                For i = 1 To ColMax
                    If DgrdColParam(i).EnPrint = True Then
                        mygrid.GridColumnStyles.Add(CmbColumn(i))
                    End If
                Next
            End If

            dgrdPlayName.TableStyles.Clear()
            dgrdPlayName.TableStyles.Add(mygrid)

            For i = 0 To ColMax
                Rslt = DgrdColParam(i).Alignment
                ' Matching ignores case, so "LEFT" counts as Left; any other string leaves the
                ' column's default alignment.
                If Rslt = "Left" Then
                    CmbColumn(i).Alignment = HorizontalAlignment.Left
                ElseIf Rslt = "Right" Then
                    CmbColumn(i).Alignment = HorizontalAlignment.Right
                ElseIf Rslt = "Center" Then
                    CmbColumn(i).Alignment = HorizontalAlignment.Center
                End If
            Next

            ' The name column is forced left whatever its stored alignment.
            CmbColumn(0).Alignment = HorizontalAlignment.Left
            Dim column As DataGridColumnStyle
            ' Blank NullText makes DBNull cells show empty instead of the DataGrid's default
            ' "(null)" text.
            For Each column In mygrid.GridColumnStyles
                column.NullText = ""
            Next column

            ' The front/back course label belongs to the competition view only.
            Me.lblCompeOICourse.Visible = False

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Fills DgrdColParam with the default 12-entry layout of the competition grid. Entry 8 has no
    ''' mapping name: ScSetPeriaDatagridStyle uses its EnPrint as the switch for all 18 hole columns
    ''' and its Width as their width. Entries 9 to 11 are added after the holes, so the fixed
    ''' columns between name and holes are 2 to 7.
    ''' </summary>
    Private Sub ScPeriaInitDgrdAdxParam()
        ' Swing設定
        Dim i As Integer
        Dim ListCols As Integer
        ListCols = 11

        Try
            ReDim DgrdColParam(ListCols)      ' 表示項目数

            For i = 0 To ListCols
                Select Case i
                    Case 0
                        DgrdColParam(i).ColName = "順位"
                        DgrdColParam(i).HeaderText = "順位"
                        DgrdColParam(i).Width = 60
                    Case 1
                        DgrdColParam(i).ColName = "氏名"
                        DgrdColParam(i).HeaderText = "氏名"
                        DgrdColParam(i).Width = 120
                    Case 2
                        DgrdColParam(i).ColName = "OUT"
                        DgrdColParam(i).HeaderText = "OUT"
                        DgrdColParam(i).Width = 50
                    Case 3
                        DgrdColParam(i).ColName = "IN"
                        DgrdColParam(i).HeaderText = "IN"
                        DgrdColParam(i).Width = 50
                    Case 4
                        DgrdColParam(i).ColName = "GROSS"
                        DgrdColParam(i).HeaderText = "GROSS"
                        DgrdColParam(i).Width = 60
                    Case 5
                        DgrdColParam(i).ColName = "HDCP"
                        DgrdColParam(i).HeaderText = "HDCP"
                        DgrdColParam(i).Width = 60
                    Case 6
                        DgrdColParam(i).ColName = "NET"
                        DgrdColParam(i).HeaderText = "NET"
                        DgrdColParam(i).Width = 60
                    Case 7
                        DgrdColParam(i).ColName = "メモ"
                        DgrdColParam(i).HeaderText = "受賞"
                        DgrdColParam(i).Width = 120
                    Case 8
                        DgrdColParam(i).ColName = ""
                        DgrdColParam(i).HeaderText = "全18H打数"
                        DgrdColParam(i).Width = 50
                    Case 9
                        DgrdColParam(i).ColName = "OutInDif"
                        DgrdColParam(i).HeaderText = "波"
                        DgrdColParam(i).Width = 40
                    Case 10
                        DgrdColParam(i).ColName = "GrpNo"
                        DgrdColParam(i).HeaderText = "組合せ"
                        DgrdColParam(i).Width = 100
                    Case 11
                        DgrdColParam(i).ColName = "CmpHdcp"
                        DgrdColParam(i).HeaderText = "内HDCP"
                        DgrdColParam(i).Width = 80
                End Select
            Next

            For i = 0 To ListCols
                DgrdColParam(i).Format = ""
                DgrdColParam(i).Alignment = "Right"
                DgrdColParam(i).EnPrint = True
            Next

            ' Group number and inner handicap start hidden; their headers are blanked too, the
            ' group header unless UserDataMode is 3.
            DgrdColParam(10).EnPrint = False
            DgrdColParam(11).EnPrint = False

            ' HDCP, NET and CmpHdcp show one decimal; rank, name and the award memo are left
            ' aligned, every other entry right.
            DgrdColParam(5).Format = "0.0"
            DgrdColParam(6).Format = "0.0"

            DgrdColParam(11).Format = "0.0"

            DgrdColParam(0).Alignment = "LEFT"
            DgrdColParam(1).Alignment = "LEFT"
            DgrdColParam(7).Alignment = "LEFT"

            If UserDataMode <> 3 Then
                DgrdColParam(10).HeaderText = ""
            End If
            DgrdColParam(11).HeaderText = ""


        Catch ex As Exception
            MsgBox("ScPeriaInitDgrdAdxParam() Error", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the competition result table style over dvPeriaScore. Rank and name always come
    ''' first, then printable entries 2 to Parent - 4 (2 to 7 with the default 12 entries) under the
    ''' same paging rule as the private grid, then the 18 hole columns, then entries 9, 10 and 11
    ''' each if printable. Hole headers depend on the club's 27Hall flag and on PeriaParam's
    ''' handicap mode and hole flags.
    ''' </summary>
    Private Sub ScSetPeriaDatagridStyle()
        Dim i As Integer
        Dim ColStrt As Integer, CellMaX As Integer, mojisuu As Integer
        Dim ClubInfoRow As DataRow

        Dim Test As Boolean
        Dim mygrid As New DataGridTableStyle
        Dim CmbColumn() As DataGridTextBoxColumn
        Dim ColCaption As System.Windows.Forms.ColumnHeader
        ColCaption = New System.Windows.Forms.ColumnHeader

        Dim Rslt As String
        ' CmbColumn is sized by ScPeriaClmName (0..36), not by DgrdColParam, so hole indices 12 to
        ' 29 exist even when only 12 parameter entries do.
        CellMaX = UBound(ScPeriaClmName)
        ReDim CmbColumn(CellMaX)

        Dim ColHoleNo() As String, prefix As String

        Dim Parent As Integer

        Try
            If txtScClubName.Text.Trim = "" Then
                MsgBox("ゴルフ場名を入力して下さい。")
                Exit Sub
            End If

            Call GetDgrdColParam("CompeScoreStyle")
            dgrdPlayName.ReadOnly = True

            dgrdPlayName.DataSource = dvPeriaScore

            mygrid.MappingName = "T_PeriaScore"

            Parent = UBound(DgrdColParam)   '表示項目数

            'コードで列を作る
            For i = 0 To Parent
                CmbColumn(i) = New DataGridTextBoxColumn
                CmbColumn(i).MappingName = DgrdColParam(i).ColName
                CmbColumn(i).HeaderText = DgrdColParam(i).HeaderText
                CmbColumn(i).Width = DgrdColParam(i).Width
                CmbColumn(i).Format = DgrdColParam(i).Format     '小数点1桁
            Next
            'データ グリッドテーブルのスタイルの他のプロパティも設定する。
            mygrid.GridLineColor = Color.Gray    '罫線の色
            mygrid.AlternatingBackColor = Color.LightCyan
            mygrid.AllowSorting = True
            mygrid.RowHeadersVisible = False

            ' The club's T_CourseInfo row is found by the key ScCurrentClubID; its 27Hall flag
            ' picks the hole header style.
            ClubInfoRow = DsRalvaNia1.T_CourseInfo.Rows.Find(ScCurrentClubID)

            ReDim ColHoleNo(UBound(ScPeriaClmName))

            For i = 0 To UBound(ScPeriaClmName)
                ColHoleNo(i) = ScPeriaClmName(i)
            Next
            ' For a 27-hole club the headers become " 1" to " 9" for the out nine and "I_1" to
            ' "I_9" for the in nine, and the label names the chosen front and back courses;
            ' otherwise headers stay "1" to "18".
            If CBool(ClubInfoRow("27Hall")) = True Then
                For i = 12 To 20
                    ColHoleNo(i) = " " & CStr(i - 11)
                Next
                For i = 21 To 29
                    ColHoleNo(i) = "I_" & CStr(i - 20)
                Next
                Me.lblCompeOICourse.Visible = True
                Me.lblCompeOICourse.Text = "Out；" & Me.cmbScFrontCourse.Text & "   IN；" & Me.cmbScBackCourse.Text
            Else
                Me.lblCompeOICourse.Visible = False
            End If

            ' Handicap modes 0, 1 and 2 show no hole marks and keep the original hole order; any
            ' other mode marks holes whose HdcpHall flag is set.
            If PeriaParam.HdcpMode = 0 Or PeriaParam.HdcpMode = 1 Or PeriaParam.HdcpMode = 2 Then
                Test = True
            Else
                Test = False
            End If

            ' Hole columns replace any built from DgrdColParam at the same index and map to
            ' ScPeriaClmName. The mark's spacing differs so headers line up: an 18-hole club's
            ' hole 5 reads "* " & "5" = "* 5", a 27-hole club's reads "*" & " 5" = "* 5", and its
            ' in-nine hole 1 reads "*I_1".
            For i = 12 To 29
                If Test = True Then
                    prefix = ""
                ElseIf (PeriaParam.HdcpHall(i - 12) = True) Then
                    If CBool(ClubInfoRow("27Hall")) = True Then
                        prefix = "*"
                    Else
                        prefix = "* "
                    End If
                Else
                    prefix = ""
                End If
                CmbColumn(i) = New DataGridTextBoxColumn
                CmbColumn(i).MappingName = ScPeriaClmName(i)
                CmbColumn(i).HeaderText = prefix & ColHoleNo(i)
                ' All hole columns take the width stored for entry 8.
                CmbColumn(i).Width = (DgrdColParam(8).Width)
            Next

            mygrid.GridColumnStyles.Add(CmbColumn(0))
            mygrid.GridColumnStyles.Add(CmbColumn(1))

            If chkShowAllScore.Checked = True Then
                ColStrt = -PageShiftRightLeftI
                mojisuu = 2

                ' Same paging as the private grid: a threshold of ColStrt * 2 beyond Parent resets
                ' the shift to 0.
                If ColStrt * mojisuu > Parent Then
                    PageShiftRightLeftI = 0
                    ColStrt = 0
                End If
                For i = 2 To Parent - 4
                    If (i > (ColStrt * mojisuu) AndAlso DgrdColParam(i).EnPrint = True) Then
                        mygrid.GridColumnStyles.Add(CmbColumn(i))
                    End If
                Next
            Else
                For i = 2 To Parent - 4
                    If DgrdColParam(i).EnPrint = True Then
                        mygrid.GridColumnStyles.Add(CmbColumn(i))
                    End If
                Next
            End If
            'ホール数分
            If DgrdColParam(8).EnPrint = True Then
                ' With ReOrderHideHall set outside modes 0 to 2, flagged holes are listed first
                ' and unflagged ones after, each group in hole order; flags on holes 2 and 5 give
                ' 2, 5, 1, 3, 4, 6 and so on to 18.
                If (Test = True Or PeriaParam.ReOrderHideHall = False) Then   'オリジナル順
                    For i = 12 To 29
                        mygrid.GridColumnStyles.Add(CmbColumn(i))
                    Next
                Else                                                          'ホール廃止で移動
                    For i = 12 To 29
                        If PeriaParam.HdcpHall(i - 12) = True Then
                            mygrid.GridColumnStyles.Add(CmbColumn(i))
                        End If
                    Next
                    For i = 12 To 29
                        If PeriaParam.HdcpHall(i - 12) = False Then
                            mygrid.GridColumnStyles.Add(CmbColumn(i))
                        End If
                    Next
                End If
            End If

            If DgrdColParam(9).EnPrint = True Then mygrid.GridColumnStyles.Add(CmbColumn(9))
            If DgrdColParam(10).EnPrint = True Then mygrid.GridColumnStyles.Add(CmbColumn(10))
            If DgrdColParam(11).EnPrint = True Then mygrid.GridColumnStyles.Add(CmbColumn(11))

            dgrdPlayName.TableStyles.Clear()
            dgrdPlayName.TableStyles.Add(mygrid)

            ' Stored alignment applies to entries 0..Parent, matched case-insensitively; the loop
            ' after it then forces every hole column right.
            For i = 0 To Parent
                Rslt = DgrdColParam(i).Alignment
                If Rslt = "Left" Then
                    CmbColumn(i).Alignment = HorizontalAlignment.Left
                ElseIf Rslt = "Right" Then
                    CmbColumn(i).Alignment = HorizontalAlignment.Right
                ElseIf Rslt = "Center" Then
                    CmbColumn(i).Alignment = HorizontalAlignment.Center
                End If
            Next

            For i = 12 To 29
                CmbColumn(i).Alignment = HorizontalAlignment.Right
            Next

            Dim column As DataGridColumnStyle
            For Each column In mygrid.GridColumnStyles
                column.NullText = ""
            Next column

        Catch ex As Exception
            MsgBox("ScSetPeriaDatagridStyle() Error", , Err.Description)

        End Try
    End Sub

    Private Sub ScDrowColorRecToPeriaDgrd()

    End Sub

    ''' <summary>
    ''' Returns the index of the first ScPlayExName entry equal to ColName, compared without regard
    ''' to case, or -1 when none matches.
    ''' </summary>
    Private Function SX(ByVal ColName As String) As Integer
        Dim I As Integer
        For I = 0 To UBound(ScPlayExName)
            If ScPlayExName(I) = ColName Then
                SX = I
                Exit Function
            End If
        Next
        SX = -1
    End Function

    ''' <summary>
    ''' Averages the T_PlayPat values, summed as putts, on holes where the T_PlaySc value minus that
    ''' count is at most par minus 2. It covers each dvPlayName row left after StSetPlayNameFilter
    ''' whose PlayInfoID is set and non-zero, and writes the result to txtAvgParonPutt. It returns
    ''' False with the box cleared when a player's T_PlayName or T_PlaySc row is missing or an
    ''' exception occurs, and True otherwise.
    ''' </summary>
    Private Function StGetParOnPut() As Boolean
        Dim ParCount As Integer = 0, On_Put As Integer = 0
        Dim PUT(20) As Integer, PAR(20) As Integer
        Dim AvePut As Single
        Dim RowNo As Integer, i As Integer, H As Integer
        Dim PlayInfoRow As DataRow, PeriaScoreRow As DataRow
        Dim UserPlayExRow As DataRow
        Dim ColName As String
        Dim GiveUpPut() As Integer = New Integer(20) {}

        Try
            Call StSetPlayNameFilter()

            ParCount = 0 : On_Put = 0
            For i = 0 To dvPlayName.Count - 1
                If IsDBNull(dvPlayName(i).Item("PlayInfoID")) = False Then
                    If CInt(dvPlayName(i).Item("PlayInfoID")) <> 0 Then
                        RowNo = dvPlayName(i).Item("ID")
                        ' ScGetCourseData fills PAR for this player's ID; holes whose par equals
                        ' NG are skipped below.
                        Call ScGetCourseData(RowNo, PAR, PUT, GiveUpPut, False)
                        PlayInfoRow = DsRalvaNia1.T_PlayName.Rows.Find(RowNo)
                        If PlayInfoRow Is Nothing Then
                            txtAvgParonPutt.Text = ""
                            StGetParOnPut = False
                            Exit Function
                        End If
                        PeriaScoreRow = DsRalvaNia1.T_PlaySc.Rows.Find(RowNo)
                        If PeriaScoreRow Is Nothing Then
                            txtAvgParonPutt.Text = ""
                            StGetParOnPut = False
                            Exit Function
                        End If

                        UserPlayExRow = DsRalvaNia1.T_PlayPat.Rows.Find(RowNo)

                        ' Hole columns are named H1 to H18. Example: par 4, T_PlaySc value 5 and
                        ' T_PlayPat value 3 gives 5 - 3 = 2 <= 4 - 2, so the hole counts and adds
                        ' 3 putts; a T_PlayPat value of 0 never counts.
                        For H = 0 To 17
                            ColName = "H" & CStr(H + 1)
                            If IsNumeric(PeriaScoreRow.Item(ColName)) And IsNumeric(UserPlayExRow.Item(ColName)) And (PAR(H) <> NG) Then
                                If CInt(PeriaScoreRow.Item(ColName)) - CInt(UserPlayExRow.Item(ColName)) <= PAR(H) - 2 Then
                                    If CInt(UserPlayExRow.Item(ColName)) > 0 Then
                                        ParCount = ParCount + 1
                                        On_Put = On_Put + CInt(UserPlayExRow.Item(ColName))
                                    End If
                                End If
                            End If
                        Next H
                    End If
                End If
            Next
            ' Example: 7 putts over 4 qualifying holes gives 1.75, shown as "(1.75)"; with no
            ' qualifying hole the box is left blank rather than dividing by zero.
            If ParCount > 0 Then
                AvePut = CSng(On_Put / ParCount)
                Me.txtAvgParonPutt.Text = "(" & Format(AvePut, "#.00") & ")"
            Else
                Me.txtAvgParonPutt.Text = ""
            End If
            StGetParOnPut = True

        Catch ex As Exception
            txtAvgParonPutt.Text = ""
            StGetParOnPut = False
        Finally

        End Try
    End Function


End Class
