' Drives the course-information entry screen: it reacts to edits by setting CourceDataChangedFlag,
' rearranges and resizes the yard, rate and slope panels for the 18-hole or 27-hole and one- or
' two-green choices, and fills the green grass and green name combos from the first T_Init row.
' CiPlaceTxtParHdcp builds the par and handicap box arrays and wires them to the two KeyUp
' handlers, which validate each keystroke and move focus. AddPlayInfoToCourseInfo copies each
' club's latest T_PlayInfo row into the LastPlayDate and PlayInfoID columns, which
' CiAddColumnToCourseInfo must have added to T_CourseInfo first.
Option Compare Text
Option Explicit On


Imports RalvaNia.DataSetRalvaNia
Imports RalvaNia.Module1
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A click alone marks the course data as changed, even if nothing is typed afterwards.
    ''' </summary>
    Private Sub txtClubFurigana_Click(sender As Object, e As System.EventArgs) Handles txtClubFurigana.Click
        CourceDataChangedFlag = True
    End Sub

    ''' <summary>
    ''' Only a Yes answer resets the screen through CiInitGamen and clears the changed flag; No
    ''' leaves both the input and the flag as they were.
    ''' </summary>
    Private Sub btnCourseInfoInputCancel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCourseInfoInputCancel.MouseUp
        If MsgBox("画面で入力中のデータを破棄してもよろしいですか。（登録済みのデータは変更されません。）", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Call CiInitGamen()
            CourceDataChangedFlag = False
        End If
    End Sub

    ''' <summary>
    ''' Shared by the rate, yard and hole/green panels. The changed flag is set before the name
    ''' check, so it stays set even when the user is sent back to an empty club name; Trim makes a
    ''' name of only spaces count as empty.
    ''' </summary>
    Private Sub pnlCi_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlCiRate.Enter, pnlCiYard.Enter, pnlCiHallGreen.Enter
        Dim modLen As String
        CourceDataChangedFlag = True
        modLen = Trim(txtClubName.Text)
        If (modLen = "") Then
            MsgBox("ゴルフ場名を入力して下さい。")
            txtClubName.Select()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The rename warning appears only for a stored course (ID above zero) that is not in
    ''' CiReadNoEdit mode, and it repeats on every mouse-up in the box; the flag is set in every
    ''' case.
    ''' </summary>
    Private Sub txtClubName_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtClubName.MouseUp
        If CourseInfoCurrentID > 0 And CiReadNoEdit = False Then
            MsgBox("ゴルフ場名を変更すると、登録済みのゴルフ場名が変更されます。" & vbCrLf & "登録済みのスコアカードのゴルフ場名も変更されます。。")
        End If
        CourceDataChangedFlag = True
    End Sub
    ''' <summary>
    ''' Visibility and geometry follow from the radio buttons. The hole branch runs first because it
    ''' sets the widths of pnlYardG1/G2 and pnlYard1/2 that the total panels and pnlCiYard use
    ''' below; the green branch runs after it and can hide the G2 course panels that the 27-hole
    ''' branch has just shown.
    ''' </summary>
    Private Sub CiSetControl()

        If rbtn18Hall.Checked = True Then
            txtParTotal.Visible = True
            pnlCiParHdcp2.Visible = False
            pnlHallNo1To9.Visible = False
            pnlHallNo10To18.Visible = True
            pnlCourseNameC1.Visible = False
            pnlCourseNameC2.Visible = False
            ' In 18-hole mode the first green's grid ends where the third course's hole-number
            ' panel begins, e.g. C3HallNo.Left 400, pnlYard1.Left 10 and pnlYardG1.Left 20 give a
            ' width of 370.
            pnlYardG1.Width = pnlYardG1C3HallNo.Left - pnlYard1.Left - pnlYardG1.Left
            pnlYardG2.Width = pnlYardG1.Width
            pnlYardG1C3HallNo.Visible = False
            pnlYardG2C3HallNo.Visible = False
            pnlYrdCourse.Visible = False
            pnlYardG1C2HallNo10To18.Visible = True
            pnlYardG2C2HallNo10To18.Visible = True
            pnlYardG1C2HallNo1To9.Visible = False
            pnlYardG2C2HallNo1To9.Visible = False

            lblYardCourse.Visible = False
            ' The outer yard panels keep a 50-pixel margin past the grid here, against 5 pixels in
            ' 27-hole mode.
            pnlYard1.Width = pnlYardG1.Left + pnlYardG1.Width + 50
            pnlYard2.Width = pnlYardG2.Left + pnlYardG2.Width + 50
            pnlRateG1Course.Visible = False
            pnlRateG2Course.Visible = False
            pnlRateG1C13.Visible = False
            pnlRateG1C23.Visible = False
            pnlRateG2C13.Visible = False
            pnlRateG2C23.Visible = False
            pnlSlpG1Course.Visible = False
            pnlSlpG2Course.Visible = False
            pnlSlpG1C13.Visible = False
            pnlSlpG1C23.Visible = False
            pnlSlpG2C13.Visible = False
            pnlSlpG2C23.Visible = False
        Else
            txtParTotal.Visible = False
            pnlCiParHdcp2.Visible = True
            pnlHallNo1To9.Visible = True
            pnlHallNo10To18.Visible = False
            ' The 1-9 hole-number panel takes the place of the hidden 10-18 panel, so both modes
            ' show the numbers at the same spot.
            pnlHallNo1To9.Location = pnlHallNo10To18.Location
            pnlCourseNameC1.Visible = True
            pnlCourseNameC2.Visible = True
            txtYardCourseNameC3.Visible = True
            ' In 27-hole mode the grid reaches the right edge of the third course's hole panel
            ' plus 40, e.g. Left 400, Width 120, pnlYard1.Left 10 and pnlYardG1.Left 20 give 530.
            pnlYardG1.Width = pnlYardG1C3HallNo.Left + pnlYardG1C3HallNo.Width - pnlYard1.Left - pnlYardG1.Left + 40
            pnlYardG2.Width = pnlYardG1.Width
            pnlYardG1C3HallNo.Visible = True
            pnlYardG2C3HallNo.Visible = True
            pnlYrdCourse.Visible = True
            pnlYardG1C2HallNo10To18.Visible = False
            pnlYardG2C2HallNo10To18.Visible = False
            pnlYardG1C2HallNo1To9.Visible = True
            pnlYardG2C2HallNo1To9.Visible = True

            ' The 1-9 panels of the second course are moved onto the position of the hidden 10-18
            ' panels.
            pnlYardG1C2HallNo1To9.Top = pnlYardG1C2HallNo10To18.Top
            pnlYardG2C2HallNo1To9.Top = pnlYardG2C2HallNo10To18.Top
            pnlYardG1C2HallNo1To9.Left = pnlYardG1C2HallNo10To18.Left
            pnlYardG2C2HallNo1To9.Left = pnlYardG2C2HallNo10To18.Left
            lblYardCourse.Visible = True
            pnlYard1.Width = pnlYardG1.Left + pnlYardG1.Width + 5
            pnlYard2.Width = pnlYardG2.Left + pnlYardG2.Width + 5
            pnlRateG1Course.Visible = True
            pnlRateG2Course.Visible = True
            pnlRateG1C13.Visible = True
            pnlRateG1C23.Visible = True
            pnlRateG2C12.Visible = True
            pnlRateG2C13.Visible = True
            pnlRateG2C23.Visible = True
            pnlSlpG1Course.Visible = True
            pnlSlpG2Course.Visible = True
            pnlSlpG1C13.Visible = True
            pnlSlpG1C23.Visible = True
            pnlSlpG2C12.Visible = True
            pnlSlpG2C13.Visible = True
            pnlSlpG2C23.Visible = True
        End If
        ' The total panels sit 5 pixels right of their grids, so they follow whichever width the
        ' hole branch just set.
        pnlYardTotalG1.Left = pnlYardG1.Left + pnlYardG1.Width + 5
        pnlYardTotalG2.Left = pnlYardG2.Left + pnlYardG2.Width + 5
        ' pnlCiYard is placed below pnlCiParHdcp2 using that panel's position and height, even in
        ' 18-hole mode where it is hidden.
        pnlCiYard.Top = pnlCiParHdcp2.Top + pnlCiParHdcp2.Height + 5
        pnlCiYard.Width = pnlYard1.Left + pnlYard1.Width + 5
        ' With one green the yard panel ends at pnlYard1 and every second-green control is hidden;
        ' the two-green branch does not re-show pnlRateG2Course or pnlSlpG2Course, which depend on
        ' the hole branch above.
        If rbtn1Green.Checked = True Then
            pnlYard2.Visible = False
            pnlCiYard.Height = pnlYard1.Top + pnlYard1.Height + 5
            cmbG1Name.Visible = False
            pnlRateGreen2.Visible = False
            pnlSlpGreen2.Visible = False
            pnlTwoGreenName.Visible = False
            pnlOneGreenName.Visible = False
            pnlRateG2Course.Visible = False
            pnlSlpG2Course.Visible = False
        Else
            pnlYard2.Visible = True
            pnlCiYard.Height = pnlYard2.Top + pnlYard2.Height + 5
            cmbG1Name.Visible = True
            pnlRateGreen2.Visible = True
            pnlSlpGreen2.Visible = True
            pnlTwoGreenName.Visible = True
            pnlOneGreenName.Visible = True
        End If
        If rbtnClubKensakuKenbetu.Checked = True Then
            cmbClubKensakuKen.Visible = True
        Else
            cmbClubKensakuKen.Visible = False
        End If

        ' The search list fills the width of its panel and runs from its own Top down to the
        ' panel's bottom.
        lstCiClubNameKensaku.Left = 0
        lstCiClubNameKensaku.Width = pnlClubKensaku.Width
        lstCiClubNameKensaku.Height = pnlClubKensaku.Height - lstCiClubNameKensaku.Top

        ' The disable-club checkbox is offered only when CourseVerNo is 2 or more.
        If CourseVerNo >= 2 Then
            chkCiDisableClub.Visible = True
        Else
            chkCiDisableClub.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' While the pointer is over a rate panel for a course pair (either green), both course name
    ''' boxes of that pair turn LightCyan; the matching Leave handler below sets them to LightGreen
    ''' whatever colour they had before.
    ''' </summary>
    Private Sub pnlRateC12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlRateG1C12.MouseEnter, pnlRateG2C12.MouseEnter
        txtCourseNameC1.BackColor = Color.LightCyan
        txtCourseNameC2.BackColor = Color.LightCyan
    End Sub

    Private Sub pnlRateC13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlRateG1C13.MouseEnter, pnlRateG2C13.MouseEnter
        txtCourseNameC1.BackColor = Color.LightCyan
        txtCourseNameC3.BackColor = Color.LightCyan
    End Sub
    Private Sub pnlRateC23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlRateG1C23.MouseEnter, pnlRateG2C23.MouseEnter
        txtCourseNameC2.BackColor = Color.LightCyan
        txtCourseNameC3.BackColor = Color.LightCyan
    End Sub

    Private Sub pnlRateC12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlRateG1C12.MouseLeave, pnlRateG2C12.MouseLeave
        txtCourseNameC1.BackColor = Color.LightGreen
        txtCourseNameC2.BackColor = Color.LightGreen
    End Sub
    Private Sub pnlRateC13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlRateG1C13.MouseLeave, pnlRateG2C13.MouseLeave
        txtCourseNameC1.BackColor = Color.LightGreen
        txtCourseNameC3.BackColor = Color.LightGreen
    End Sub
    Private Sub pnlRateC23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlRateG1C23.MouseLeave, pnlRateG2C23.MouseLeave
        txtCourseNameC2.BackColor = Color.LightGreen
        txtCourseNameC3.BackColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' The slope panels use the same highlight rule as the rate panels above, course pair by course
    ''' pair.
    ''' </summary>
    Private Sub pnlSlpC12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlSlpG1C12.MouseEnter, pnlSlpG2C12.MouseEnter
        txtCourseNameC1.BackColor = Color.LightCyan
        txtCourseNameC2.BackColor = Color.LightCyan
    End Sub
    Private Sub pnlSlpC13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlSlpG1C13.MouseEnter, pnlSlpG2C13.MouseEnter
        txtCourseNameC1.BackColor = Color.LightCyan
        txtCourseNameC3.BackColor = Color.LightCyan
    End Sub
    Private Sub pnlSlpC23_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlSlpG1C23.MouseEnter, pnlSlpG2C23.MouseEnter
        txtCourseNameC2.BackColor = Color.LightCyan
        txtCourseNameC3.BackColor = Color.LightCyan
    End Sub

    Private Sub pnlSlpC12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlSlpG1C12.MouseLeave, pnlSlpG2C12.MouseLeave
        txtCourseNameC1.BackColor = Color.LightGreen
        txtCourseNameC2.BackColor = Color.LightGreen
    End Sub
    Private Sub pnlSlpC13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlSlpG1C13.MouseLeave, pnlSlpG2C13.MouseLeave
        txtCourseNameC1.BackColor = Color.LightGreen
        txtCourseNameC3.BackColor = Color.LightGreen
    End Sub
    Private Sub pnlSlpC23_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlSlpG1C23.MouseLeave, pnlSlpG2C23.MouseLeave
        txtCourseNameC2.BackColor = Color.LightGreen
        txtCourseNameC3.BackColor = Color.LightGreen
    End Sub

    ''' <summary>
    ''' Each list is cleared before it is filled, so repeated calls don't pile up items. The empty
    ''' item lets the user pick a blank entry. Defaults come from T_Init row 0, which must exist or
    ''' Rows(0) throws; a DBNull default leaves the combo text empty.
    ''' </summary>
    Private Sub CiSetGreenGrassCombo()
        cmbG1Grass.Items.Clear()
        cmbG1Grass.Text = ""
        cmbG1Grass.Items.Add("Korai")
        cmbG1Grass.Items.Add("Bent")
        cmbG1Grass.Items.Add("")
        cmbG1Grass.Items.Add("その他")
        cmbG2Grass.Items.Clear()
        cmbG2Grass.Text = ""
        cmbG2Grass.Items.Add("Korai")
        cmbG2Grass.Items.Add("Bent")
        cmbG2Grass.Items.Add("")
        cmbG2Grass.Items.Add("その他")
        If Not IsDBNull(DsRalvaNia1.T_Init.Rows(0).Item("GreenGrass1")) Then
            cmbG1Grass.Text = DsRalvaNia1.T_Init.Rows(0).Item("GreenGrass1")
        End If
        If Not IsDBNull(DsRalvaNia1.T_Init.Rows(0).Item("GreenGrass2")) Then
            cmbG2Grass.Text = DsRalvaNia1.T_Init.Rows(0).Item("GreenGrass2")
        End If

        ' The two name lists are the same except for their ninth entry.
        cmbG1Name.Items.Clear()
        cmbG1Name.Text = ""
        cmbG1Name.Items.Add("A")
        cmbG1Name.Items.Add("B")
        cmbG1Name.Items.Add("Korai")
        cmbG1Name.Items.Add("Bent")
        cmbG1Name.Items.Add("コーライ")
        cmbG1Name.Items.Add("ベント")
        cmbG1Name.Items.Add("左")
        cmbG1Name.Items.Add("右")
        cmbG1Name.Items.Add("メイン")
        cmbG1Name.Items.Add("")
        cmbG2Name.Items.Clear()
        cmbG2Name.Text = ""
        cmbG2Name.Items.Add("A")
        cmbG2Name.Items.Add("B")
        cmbG2Name.Items.Add("Korai")
        cmbG2Name.Items.Add("Bent")
        cmbG2Name.Items.Add("コーライ")
        cmbG2Name.Items.Add("ベント")
        cmbG2Name.Items.Add("左")
        cmbG2Name.Items.Add("右")
        cmbG2Name.Items.Add("サブ")
        cmbG2Name.Items.Add("")
        If Not IsDBNull(DsRalvaNia1.T_Init.Rows(0).Item("GreenName1")) Then
            cmbG1Name.Text = DsRalvaNia1.T_Init.Rows(0).Item("GreenName1")
        End If
        If Not IsDBNull(DsRalvaNia1.T_Init.Rows(0).Item("GreenName2")) Then
            cmbG2Name.Text = DsRalvaNia1.T_Init.Rows(0).Item("GreenName2")
        End If
    End Sub

    ''' <summary>
    ''' Any hole-count or green-count click reapplies the whole layout.
    ''' </summary>
    Private Sub rbtnHallGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtn18Hall.Click, rbtn27Hall.Click, rbtn1Green.Click, rbtn2Green.Click
        Call CiSetControl()
    End Sub
    ''' <summary>
    ''' A negative ID rebuilds from every play row; any other value filters to that one row. For
    ''' each club the newest row wins, e.g. rows (club 5, D1, id 10), (club 5, D2, id 12), (club 7,
    ''' D1, id 11) with D1 earlier than D2 yield (5, D2, 12) and (7, D1, 11).
    ''' </summary>
    Private Sub AddPlayInfoToCourseInfo(ByVal UpdatedPlayInfoID As Integer)

        Dim rowsSR() As System.Data.DataRow
        Dim i As Integer, k As Integer, rowCount As Integer
        Dim sqry As String
        Dim ClubID As Integer
        Dim PlayDate As Date
        Dim PlayInfoID As Integer
        Dim found As Boolean
        Dim ClubAndDate() As PlayClubAndDate
        If UpdatedPlayInfoID < 0 Then
            sqry = ""
        Else
            sqry = "(ID = '" & UpdatedPlayInfoID & "')"
        End If
        ' This one-element array holds a default entry with ClubID 0, so ClubAndDate is never
        ' Nothing. The first unmatched row overwrites it, since rowCount starts at 0. If no play
        ' row matches, that default entry is still passed to Rows.Find below.
        ReDim ClubAndDate(0)
        rowsSR = DsRalvaNia1.T_PlayInfo.Select(sqry, "")
        rowCount = 0
        For i = 0 To rowsSR.Length - 1
            ClubID = rowsSR(i).Item("ClubID")
            PlayDate = rowsSR(i).Item("Date")
            PlayInfoID = rowsSR(i).Item("ID")
            found = False
            If Not ClubAndDate Is Nothing Then
                ' Linear search per row. On equal dates the strict comparison keeps the row seen
                ' first.
                For k = 0 To ClubAndDate.Length - 1
                    If ClubAndDate(k).ClubID = ClubID Then
                        If ClubAndDate(k).PlayDate < PlayDate Then
                            ClubAndDate(k).PlayDate = PlayDate
                            ClubAndDate(k).PlayInfoID = PlayInfoID
                        End If
                        found = True
                        Exit For
                    End If
                Next
            End If
            If found = False Then
                ReDim Preserve ClubAndDate(rowCount)
                ClubAndDate(rowCount).ClubID = ClubID
                ClubAndDate(rowCount).PlayDate = PlayDate
                ClubAndDate(rowCount).PlayInfoID = PlayInfoID
                rowCount = rowCount + 1
            End If

        Next
        ' A full rebuild (negative ID) first resets every course to DefltDate and -1, so courses
        ' with no remaining play rows lose their old date. A single-ID update skips this and only
        ' writes the club of that one row when its date is not older than the stored one.
        If UpdatedPlayInfoID < 0 Then
            For i = 0 To DsRalvaNia1.T_CourseInfo.Rows.Count - 1
                DsRalvaNia1.T_CourseInfo.Rows(i)("LastPlayDate") = DefltDate
                DsRalvaNia1.T_CourseInfo.Rows(i)("PlayInfoID") = -1
            Next
        End If
        Dim drs As System.Data.DataRow
        If Not ClubAndDate Is Nothing Then
            For i = 0 To ClubAndDate.Length - 1
                ' Rows.Find looks the club up by T_CourseInfo's primary key. Clubs without a
                ' course row are skipped.
                drs = DsRalvaNia1.T_CourseInfo.Rows.Find(ClubAndDate(i).ClubID)
                If Not drs Is Nothing Then
                    ' A single-row update writes when the stored values are DBNull, when the
                    ' stored PlayInfoID is this same row (even if its date moved earlier), or when
                    ' the stored date is not later. OrElse stops evaluation before CInt or CDate
                    ' can meet DBNull.
                    If UpdatedPlayInfoID < 0 OrElse IsDBNull(drs("LastPlayDate")) OrElse IsDBNull(drs("PlayInfoID")) _
                        OrElse CInt(drs("PlayInfoID")) = ClubAndDate(i).PlayInfoID _
                        OrElse CDate(drs("LastPlayDate")) <= ClubAndDate(i).PlayDate Then
                        drs("LastPlayDate") = ClubAndDate(i).PlayDate
                        drs("PlayInfoID") = ClubAndDate(i).PlayInfoID
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Adds the two nullable columns only when they are missing, so repeated calls are harmless.
    ''' Any error appears in a message box with the description as its title and an empty body.
    ''' </summary>
    Private Sub CiAddColumnToCourseInfo()
        Try
            Dim col As System.Data.DataColumn

            Dim queryColName As String

            queryColName = "LastPlayDate"
            col = New System.Data.DataColumn(queryColName)
            col.DataType = System.Type.GetType("System.DateTime")
            col.AllowDBNull = True
            If Not DsRalvaNia1.T_CourseInfo.Columns.Contains(col.ColumnName) Then
                DsRalvaNia1.T_CourseInfo.Columns.Add(col)
            End If

            queryColName = "PlayInfoID"
            col = New System.Data.DataColumn(queryColName)
            col.DataType = System.Type.GetType("System.Int32")
            col.AllowDBNull = True
            If Not DsRalvaNia1.T_CourseInfo.Columns.Contains(col.ColumnName) Then
                DsRalvaNia1.T_CourseInfo.Columns.Add(col)
            End If
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Builds 54 boxes: a par row and a handicap row of nine each on panels A, B and C. Tags number
    ''' them globally, par 0-26 and handicap 27-53, course by course. Boxes sit at Left i*27 (0 to
    ''' 216), and the handicap row at Top 26, below the 21-pixel par row.
    ''' </summary>
    Private Sub CiPlaceTxtParHdcp()
        Dim i As Integer
        Dim wid1 As Integer
        Dim hi1 As Integer
        Dim hspace As Integer
        Dim vspace As Integer
        Try
            wid1 = 25
            hi1 = 21
            hspace = 2
            vspace = 5

            txtParC1 = New TextBoxArrayOnPanel(pnlParHdcpA)
            txtHdcpC1 = New TextBoxArrayOnPanel(pnlParHdcpA)
            txtParC2 = New TextBoxArrayOnPanel(pnlParHdcpB)
            txtHdcpC2 = New TextBoxArrayOnPanel(pnlParHdcpB)
            txtParC3 = New TextBoxArrayOnPanel(pnlParHdcpC)
            txtHdcpC3 = New TextBoxArrayOnPanel(pnlParHdcpC)

            ' Clears every control already on the three panels before the loop adds the new boxes.
            pnlParHdcpA.Controls.Clear()
            pnlParHdcpB.Controls.Clear()
            pnlParHdcpC.Controls.Clear()

            For i = 0 To 8
                txtParC1.AddNewTextBox()
                AddHandler txtParC1(i).KeyUp, AddressOf txtPar_KeyUpHandler
                AddHandler txtParC1(i).Enter, AddressOf txtParHdcp_EnterHandler
                AddHandler txtParC1(i).MouseUp, AddressOf txtParHdcp_MouseUpHandler
                txtParC1(i).Size = New System.Drawing.Size(wid1, hi1)
                txtParC1(i).Left = (i) * (hspace + txtParC1(i).Width)
                txtParC1(i).Top = 0
                txtParC1(i).TextAlign = HorizontalAlignment.Right
                ' One digit for par and two for handicap; TabStop is off, so the KeyUp handlers
                ' move focus instead of Tab.
                txtParC1(i).MaxLength = 1
                txtParC1(i).ImeMode = Windows.Forms.ImeMode.Off
                txtParC1(i).BackColor = Color.LightGreen
                txtParC1(i).Tag = i
                txtParC1(i).TabStop = False

                txtHdcpC1.AddNewTextBox()
                AddHandler txtHdcpC1(i).KeyUp, AddressOf txtHdcp_KeyUpHandler
                AddHandler txtHdcpC1(i).Enter, AddressOf txtParHdcp_EnterHandler
                AddHandler txtHdcpC1(i).MouseUp, AddressOf txtParHdcp_MouseUpHandler
                txtHdcpC1(i).Size = New System.Drawing.Size(wid1, hi1)
                txtHdcpC1(i).Left = (i) * (hspace + txtHdcpC1(i).Width)
                txtHdcpC1(i).Top = txtHdcpC1(i).Height + vspace
                txtHdcpC1(i).TextAlign = HorizontalAlignment.Right
                txtHdcpC1(i).MaxLength = 2
                txtHdcpC1(i).ImeMode = Windows.Forms.ImeMode.Off
                txtHdcpC1(i).BackColor = Color.White
                txtHdcpC1(i).Tag = i + 27
                txtHdcpC1(i).TabStop = False

                txtParC2.AddNewTextBox()
                AddHandler txtParC2(i).KeyUp, AddressOf txtPar_KeyUpHandler
                AddHandler txtParC2(i).Enter, AddressOf txtParHdcp_EnterHandler
                AddHandler txtParC2(i).MouseUp, AddressOf txtParHdcp_MouseUpHandler
                txtParC2(i).Size = New System.Drawing.Size(wid1, hi1)
                txtParC2(i).Left = (i) * (hspace + txtParC2(i).Width)
                txtParC2(i).Top = 0
                txtParC2(i).TextAlign = HorizontalAlignment.Right
                txtParC2(i).MaxLength = 1
                txtParC2(i).ImeMode = Windows.Forms.ImeMode.Off
                txtParC2(i).BackColor = Color.LightGreen
                txtParC2(i).Tag = i + 9
                txtParC2(i).TabStop = False

                txtHdcpC2.AddNewTextBox()
                AddHandler txtHdcpC2(i).KeyUp, AddressOf txtHdcp_KeyUpHandler
                AddHandler txtHdcpC2(i).Enter, AddressOf txtParHdcp_EnterHandler
                AddHandler txtHdcpC2(i).MouseUp, AddressOf txtParHdcp_MouseUpHandler
                txtHdcpC2(i).Size = New System.Drawing.Size(wid1, hi1)
                txtHdcpC2(i).Left = (i) * (hspace + txtHdcpC2(i).Width)
                txtHdcpC2(i).Top = txtHdcpC2(i).Height + vspace
                txtHdcpC2(i).TextAlign = HorizontalAlignment.Right
                txtHdcpC2(i).MaxLength = 2
                txtHdcpC2(i).ImeMode = Windows.Forms.ImeMode.Off
                txtHdcpC2(i).BackColor = Color.White
                txtHdcpC2(i).Tag = i + 36
                txtHdcpC2(i).TabStop = False

                txtParC3.AddNewTextBox()
                AddHandler txtParC3(i).KeyUp, AddressOf txtPar_KeyUpHandler
                AddHandler txtParC3(i).Enter, AddressOf txtParHdcp_EnterHandler
                AddHandler txtParC3(i).MouseUp, AddressOf txtParHdcp_MouseUpHandler
                txtParC3(i).Size = New System.Drawing.Size(wid1, hi1)
                txtParC3(i).Left = (i) * (hspace + txtParC3(i).Width)
                txtParC3(i).Top = 0
                txtParC3(i).TextAlign = HorizontalAlignment.Right
                txtParC3(i).MaxLength = 1
                txtParC3(i).ImeMode = Windows.Forms.ImeMode.Off
                txtParC3(i).BackColor = Color.LightGreen
                txtParC3(i).Tag = i + 18
                txtParC3(i).TabStop = False

                txtHdcpC3.AddNewTextBox()
                AddHandler txtHdcpC3(i).KeyUp, AddressOf txtHdcp_KeyUpHandler
                AddHandler txtHdcpC3(i).Enter, AddressOf txtParHdcp_EnterHandler
                AddHandler txtHdcpC3(i).MouseUp, AddressOf txtParHdcp_MouseUpHandler
                txtHdcpC3(i).Size = New System.Drawing.Size(wid1, hi1)
                txtHdcpC3(i).Left = (i) * (hspace + txtHdcpC3(i).Width)
                txtHdcpC3(i).Top = txtHdcpC3(i).Height + vspace
                txtHdcpC3(i).TextAlign = HorizontalAlignment.Right
                txtHdcpC3(i).MaxLength = 2
                txtHdcpC3(i).ImeMode = Windows.Forms.ImeMode.Off
                txtHdcpC3(i).BackColor = Color.White
                txtHdcpC3(i).Tag = i + 45
                txtHdcpC3(i).TabStop = False

            Next

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Doubling the apostrophes keeps a name such as O'Hara from breaking the filter. Deleted
    ''' courses are ignored; the function returns the ID of the first matching row, or -1 when none
    ''' matches.
    ''' </summary>
    Private Function CiCheckSameClubName(ByVal ClubName As String) As Integer
        Dim rowsSR() As System.Data.DataRow
        rowsSR = DsRalvaNia1.T_CourseInfo.Select("(ClubName = '" & Replace(ClubName, "'", "''") & "') AND (Deleted = False)", "")
        If rowsSR.Length > 0 Then
            CiCheckSameClubName = rowsSR(0)("ID")
        Else
            CiCheckSameClubName = -1
        End If
    End Function
    ''' <summary>
    ''' The handler does nothing unless chkCiDataAuto is checked. Navigation and clearing keys are
    ''' tested before the value, so Enter or an arrow on an empty box moves on without a beep. A par
    ''' of 0 or 1, or non-numeric text (including an empty box after any other key), is cleared with
    ''' a beep; 2 to 9 advances. Every path that gets past the checkbox refreshes the par total.
    ''' </summary>
    Private Sub txtPar_KeyUpHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim targetTxt As TextBox
        targetTxt = CType(sender, System.Windows.Forms.TextBox)
        Try
            If chkCiDataAuto.Checked = False Then
                Exit Sub
            End If
            If e.KeyCode = Keys.Enter Then
                CiSelectNextKey(targetTxt)
            ElseIf e.KeyCode = Keys.Right Then
                CiSelectNextKey(targetTxt)
            ElseIf e.KeyCode = Keys.Left Then
                CiSelectBackKey(targetTxt)
            ElseIf e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
                targetTxt.Text = ""
                targetTxt.Select()
            ElseIf Not IsNumeric(targetTxt.Text) Then
                Beep()
                targetTxt.Text = ""
                targetTxt.Select()
            ElseIf IsNumeric(targetTxt.Text) Then
                If CInt(targetTxt.Text) = 0 Or CInt(targetTxt.Text) = 1 Then
                    Beep()
                    targetTxt.Text = ""
                    targetTxt.Select()
                Else
                    CiSelectNextKey(targetTxt)
                End If

            End If
            CiGetParTotal()
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try

        Exit Sub
    End Sub
    ''' <summary>
    ''' Unlike the par handler, there is no Try here. Enter moves on only if CiCheckHdcp accepts the
    ''' value; otherwise the box is cleared with a beep.
    ''' </summary>
    Private Sub txtHdcp_KeyUpHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim targetTxt As TextBox
        targetTxt = CType(sender, System.Windows.Forms.TextBox)
        If chkCiDataAuto.Checked = False Then
            Exit Sub
        End If
        If e.KeyCode = Keys.Enter Then
            If CiCheckHdcp(targetTxt) = True Then
                CiSelectNextKey(targetTxt)
            Else
                Beep()
                targetTxt.Text = ""
                targetTxt.Select()
            End If
        ElseIf e.KeyCode = Keys.Right Then
            CiSelectNextKey(targetTxt)
        ElseIf e.KeyCode = Keys.Left Then
            CiSelectBackKey(targetTxt)
        ElseIf e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
            targetTxt.Text = ""
            targetTxt.Select()
        ElseIf Not IsNumeric(targetTxt.Text) Then
            Beep()
            targetTxt.Text = ""
            targetTxt.Select()
        ElseIf IsNumeric(targetTxt.Text) Then
            ' And binds tighter than Or, so this reads (27-hole And n>=1) Or n>=2. In 18-hole mode
            ' a lone "1" or "0" waits for a second digit, e.g. "1" then "7" gives 17, which is
            ' checked. In 27-hole mode "1" and "01" are checked at once, and "01" is left as
            ' typed.
            If rbtn27Hall.Checked And CInt(targetTxt.Text) >= 1 Or CInt(targetTxt.Text) >= 2 Then
                If CiCheckHdcp(targetTxt) = True Then
                    CiSelectNextKey(targetTxt)
                Else
                    Beep()
                    targetTxt.Text = ""
                    targetTxt.Select()
                End If
            ElseIf targetTxt.Text = "01" Then
                targetTxt.Text = "1"
                If CiCheckHdcp(targetTxt) = True Then
                    CiSelectNextKey(targetTxt)
                Else
                    Beep()
                    targetTxt.Text = ""
                    targetTxt.Select()
                End If
            End If
        End If
    End Sub
End Class
