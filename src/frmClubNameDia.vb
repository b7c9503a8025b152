' A modal dialog for choosing a golf course from the shared view dvPub, which is filtered by play
' history, by prefecture or in kana order, and then sorted by Furigana. Two list boxes are bound
' to the same view, one showing ClubName and one CourseOpt2, and their scroll positions are kept
' in step. The chosen ID is returned through DiaCurrentClubID with DialogResult OK. The saved sort
' mode, the prefecture index and HomeCourseId live outside the form and carry over between
' openings. Option Compare Text makes the string comparisons here ignore case.
Option Compare Text

Public Class frmClubNameDia
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set only at the end of Load. Until then the CheckedChanged and SelectedIndexChanged handlers
    ''' skip their filtering, because Load itself checks radio buttons and sets the combo index.
    ''' </summary>
    Private FormDiaLoadCompleted As Boolean = False
    ''' <summary>
    ''' This instance is used only for its data adapters, which fill DsRalvaNia1.
    ''' </summary>
    Private frmGf As New frmRalvaNia
    ''' <summary>
    ''' Stays -1 unless an OK path stores a course ID.
    ''' </summary>
    Private CurrentClubID As Integer = -1

    Private Sub frmClubNameDia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '画面定義
        'Form設定
        Me.Top = 1

        'アダプター設定
        frmGf.daInitA.Fill(DsRalvaNia1, "T_Init")
        ' T_CourseInfo is loaded so that the right-click handler can look up a course's HomePage
        ' by ID.
        frmGf.daCourseInfoA.Fill(DsRalvaNia1, "T_CourseInfo")


        ' The order matters. The first filter, applied inside SetClubKensakuControl, sees an empty
        ' combo text, so prefecture mode falls back to all rows. It is reapplied once the combo is
        ' filled, and only then are the lists bound.
        SetClubKensakuControl()
        CiSetKensakuKenMeiCombo()
        ChangeClubKensakuCondition()
        CiSetClubKensakuList()
        lblTotalKennsakuClubName.Text = lstClubNameDiaList.Items.Count
        lblTotalOldClubName.Text = GetOldClubTotalN()

        '-2006.07.08 ---------------
        If CourseVerNo = 0 Then
            btnShowOldClubList.Visible = False
            chkClosedCourseVis.Visible = False
            lblHPNotice.Visible = False
        ElseIf CourseVerNo = 1 Then
            btnShowOldClubList.Visible = True
            chkClosedCourseVis.Visible = False
            lblHPNotice.Visible = False
        Else
            btnShowOldClubList.Visible = True
            chkClosedCourseVis.Visible = True
            lblHPNotice.Visible = True
        End If
        '--------------------------

        Me.Height = MyScreenH - Me.Top - 100
        pnlClubKensaku.Height = Me.Height - pnlClubKensaku.Top - 10
        lstClubNameDiaList.Height = pnlClubKensaku.Height - lstClubNameDiaList.Top - 10
        lstOldClubDiaList.Height = pnlClubKensaku.Height - lstOldClubDiaList.Top - 10
        ' Both lists start at the same top, so row i of each sits level with the other.
        lstOldClubDiaList.Top = lstClubNameDiaList.Top

        FormDiaLoadCompleted = True

        'Tooltip Ext 2007.12.31
        ToolTipClub.SetToolTip(rbtnClubKensakuRireki, "過去にプレイしたゴルフ場を表示します。")
        ToolTipClub.SetToolTip(btnSetClubHomeCourse, "最もよく利用するゴルフ場を選択して、このボタンをクリックします。")
        ToolTipClub.SetToolTip(btnClubHomeCourseOK, "「ホームコースに設定」で設定したゴルフ場が選択されます。")
        ToolTipClub.SetToolTip(btnShowOldClubList, "古い名称との対比表を表示します。")

    End Sub

    Public Property DiaCurrentClubID() As Integer
        Get
            Return CurrentClubID
        End Get
        Set(ByVal Value As Integer)
        End Set
    End Property

    Private Sub rbtnClubKensakuKenbetu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnClubKensakuKenbetu.CheckedChanged
        If FormDiaLoadCompleted Then
            '県別コンボボックスの表示をON/OFF
            If rbtnClubKensakuKenbetu.Checked Then
                cmbClubKensakuKen.Visible = True
            Else
                cmbClubKensakuKen.Visible = False
            End If
            Call ChangeClubKensakuCondition()
        End If
    End Sub

    ''' <summary>
    ''' Maps the saved ClubKensakuSortMode to a radio button (1 history, 2 prefecture, 3 kana
    ''' order). Any other value leaves the radio buttons as they are.
    ''' </summary>
    Private Sub SetClubKensakuControl()
        Select Case ClubKensakuSortMode
            Case 1      '履歴
                rbtnClubKensakuRireki.Checked = True

            Case 2      '県別
                rbtnClubKensakuKenbetu.Checked = True

            Case 3      'あ行順
                rbtnClubKensakuGojyuu.Checked = True

        End Select

        If rbtnClubKensakuKenbetu.Checked Then
            cmbClubKensakuKen.Visible = True
        Else
            cmbClubKensakuKen.Visible = False
        End If
        Call ChangeClubKensakuCondition()

    End Sub

    Private Sub rbtnClubKensaku_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnClubKensakuRireki.CheckedChanged, rbtnClubKensakuGojyuu.CheckedChanged
        If FormDiaLoadCompleted Then
            Call ChangeClubKensakuCondition()
            lblTotalKennsakuClubName.Text = lstClubNameDiaList.Items.Count
        End If
    End Sub

    Private Sub cmbClubKensakuKen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbClubKensakuKen.SelectedIndexChanged
        If FormDiaLoadCompleted Then
            Call ChangeClubKensakuCondition()
            ' Remembered so that CiSetKensakuKenMeiCombo can restore the same position next time.
            ClubKensakuKenSelectedIndex = cmbClubKensakuKen.SelectedIndex
        End If
        lblTotalKennsakuClubName.Focus()

    End Sub

    ''' <summary>
    ''' A mode of 3 is chosen whenever neither the history nor the prefecture button is checked. The
    ''' mode is saved for the next opening.
    ''' </summary>
    Private Sub ChangeClubKensakuCondition()

        Dim KensakuMode As Byte

        '検索モード
        If rbtnClubKensakuRireki.Checked Then
            KensakuMode = 1
        ElseIf rbtnClubKensakuKenbetu.Checked Then
            KensakuMode = 2
        Else
            KensakuMode = 3
        End If

        '検索条件変更
        Call SetClubKensakuFilter(KensakuMode, cmbClubKensakuKen.Text)

        'ゴルフ場の件数をセット
        lblTotalKennsakuClubName.Text = lstClubNameDiaList.Items.Count
        lblTotalOldClubName.Text = GetOldClubTotalN()

        '検索モードを保存
        ClubKensakuSortMode = KensakuMode

    End Sub

    '=================================================
    '関 数 名：GetOldClubTotalN()
    '機    能：旧名称のコース件数を返す。
    '=================================================
    Private Function GetOldClubTotalN() As String
        Dim i As Integer
        Dim n As Integer = 0
        ' Indexes dvPub by list position, which works because the list is bound to dvPub. Before
        ' binding the count is 0, so this returns 0.
        For i = 0 To lstClubNameDiaList.Items.Count - 1
            If IsDBNull(dvPub(i)("CourseOpt2")) = False Then
                If Trim(dvPub(i)("CourseOpt2")) <> "" Then
                    n = n + 1
                End If
            End If
        Next
        Return n
    End Function


    ''' <summary>
    ''' Click is not guarded by FormDiaLoadCompleted.
    ''' </summary>
    Private Sub chkClosedCourseVis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkClosedCourseVis.Click
        Call ChangeClubKensakuCondition()
    End Sub

    Private Sub SetClubKensakuFilter( _
            ByVal Mode As Byte, _
            ByVal KenMei As String)

        Dim Filter As String
        Dim i As Integer
        Dim ShortedKenMei As String

        ' Every branch assigns RowFilter afresh before the CourseOpt clauses are appended, so
        ' clauses never pile up across calls.
        Try
            If Mode = 1 Then
                dvPub.RowFilter = "(PlayInfoID>0) AND (Deleted = False)"
                dvPub.Sort = "Furigana"

            ElseIf Mode = 2 AndAlso KenMei.Length >= 2 Then
                If KenMei <> "その他" Then
                    ShortedKenMei = KenMei.Substring(0, 2)
                    dvPub.RowFilter = "(Address like '" & ShortedKenMei & "%') AND (Deleted = False)"
                    dvPub.Sort = "Furigana"
                Else
                    Filter = "(Deleted = False)"
                    ' For the "other" entry, every prefix in KenList is excluded; the filter built
                    ' by the last pass holds all the exclusions.
                    For i = 0 To KenList.Length - 1
                        ShortedKenMei = KenList(i).Substring(0, 2)
                        Filter = Filter & " AND NOT(Address like '" & ShortedKenMei & "%')"
                        dvPub.RowFilter = Filter
                        dvPub.Sort = "Furigana"
                    Next
                End If
            Else
                dvPub.RowFilter = "Deleted = False"
                dvPub.Sort = "Furigana"
            End If
            'Opt4の条件追加
            dvPub.RowFilter = dvPub.RowFilter & " And (NOT(CourseOpt4='0') OR (CourseOpt4 is NULL))"
            If chkClosedCourseVis.Checked = False Then
                dvPub.RowFilter = dvPub.RowFilter & " And (NOT(CourseOpt5='Y') OR (CourseOpt5 is NULL))"
            End If
            ' Selection is cleared after refiltering, so OK requires an explicit pick.
            lstClubNameDiaList.SelectedIndex = -1
            lstClubNameDiaList.SelectedItem = Nothing
            lstOldClubDiaList.SelectedIndex = -1
            lstOldClubDiaList.SelectedItem = Nothing

        Catch ex As Exception
            ' Shows the error text as the box's title with an empty prompt.
            MsgBox("", , Err.Description)
        End Try

    End Sub

    Private Sub lstClubNameKensaku_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstClubNameDiaList.MouseEnter
        ' Both lists show rows of the same view, so copying TopIndex keeps each ClubName beside
        ' its CourseOpt2.
        lstOldClubDiaList.TopIndex = lstClubNameDiaList.TopIndex
    End Sub

    Private Sub lstOldClubNameKensaku_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstOldClubDiaList.MouseEnter
        lstClubNameDiaList.TopIndex = lstOldClubDiaList.TopIndex
    End Sub

    'ゴルフ場をホームコースに設定
    Private Sub btnSetClubHomeCourse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetClubHomeCourse.Click
        Dim Index As Integer


        '選択されたゴルフ場をホームコースに設定
        If lstClubNameDiaList.SelectedIndex >= 0 Then
            ' The list index equals the dvPub row index because the list is bound to dvPub.
            Index = lstClubNameDiaList.SelectedIndex
            HomeCourseId = dvPub(Index)("ID")
        Else
            MsgBox("ホームコースとするゴルフ場名を選択して下さい。")
            Exit Sub
        End If
    End Sub

    Private Sub btnClubHomeCourseOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClubHomeCourseOK.Click
        ' ID 0 is accepted; only a negative or non-numeric HomeCourseId is refused.
        If IsNumeric(HomeCourseId) AndAlso HomeCourseId >= 0 Then
            CurrentClubID = HomeCourseId
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            MsgBox("ホームコースとするゴルフ場が設定されていません。")
            Exit Sub
        End If
    End Sub

    Private Sub btnClubNameKensakuOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClubNameKensakuOK.Click
        Dim Index As Integer

        '選択されたゴルフ場を取得
        If lstClubNameDiaList.Items.Count <= 0 Then
            MsgBox("「五十音」または、「県別」を選択して下さい。")
            Exit Sub
        End If
        If lstClubNameDiaList.SelectedIndex < 0 Then
            MsgBox("ゴルフ場を選択して下さい。")
            Exit Sub
        End If

        If lstClubNameDiaList.SelectedIndex >= 0 Then
            Index = lstClubNameDiaList.SelectedIndex
            CurrentClubID = dvPub(Index)("ID")
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = DialogResult.Cancel
        End If
        Me.Close()
    End Sub


    '-------------------------------------------------------------------------------
    '機能：ゴルフ場検索リストをセット
    '-------------------------------------------------------------------------------
    Private Sub CiSetClubKensakuList()

        Try
            ' Row i of each list is the same dvPub row, which the index lookups elsewhere rely on.
            lstClubNameDiaList.DataSource = dvPub
            lstClubNameDiaList.DisplayMember = "ClubName"
            If lstClubNameDiaList.Items.Count <= 0 Then
            End If
            lstClubNameDiaList.SelectedIndex = -1
            lstClubNameDiaList.SelectedItem = Nothing

            lstOldClubDiaList.DataSource = dvPub
            lstOldClubDiaList.DisplayMember = "CourseOpt2"
            lstOldClubDiaList.SelectedIndex = -1
            lstOldClubDiaList.SelectedItem = Nothing

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub

    '検索県名コンボの設定
    Private Sub CiSetKensakuKenMeiCombo()
        Dim fld As String
        Dim i As Integer
        Dim dr As DataRow

        Try
            cmbClubKensakuKen.Items.Clear()
            cmbClubKensakuKen.Text = ""

            '過去に検索した県名をコンボに追加
            dr = DsRalvaNia1.T_Init.Rows(0)

            If Not dr Is Nothing Then
                ' Fields Kenmei0 to Kenmei9 give at most ten recent names; null or blank fields
                ' are skipped.
                For i = 0 To 9 'i<10ならmaxは10個表示
                    fld = "Kenmei" & CStr(i)
                    If IsDBNull(dr(fld)) = False Then
                        '空白でなければ、古い順につめてゆく。
                        If CStr(dr(fld)) <> "" Then
                            cmbClubKensakuKen.Items.Add(dr(fld))
                        End If
                    End If
                Next
            End If

            '全県リストつくる
            cmbClubKensakuKen.Items.Add("") '空白
            For i = 0 To KenList.Length - 1
                cmbClubKensakuKen.Items.Add(KenList(i))
            Next
            ' The saved index is a position in this layout, so a change in the number of recent
            ' names shifts what it points to. An out-of-range value throws and goes to the Catch.
            cmbClubKensakuKen.SelectedIndex = ClubKensakuKenSelectedIndex

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub

    Private Sub btnCancelKensaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelKensaku.Click
        ' Setting DialogResult closes the modal dialog, and CurrentClubID keeps its value.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnShowOldClubList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowOldClubList.Click
        ' Widens the panel to the old-name list's right edge plus 7, and the form to the panel
        ' plus 10. The close button below narrows both back to the first list.
        pnlClubKensaku.Width = lstOldClubDiaList.Left + lstOldClubDiaList.Width + 7
        Me.Width = pnlClubKensaku.Width + 10
    End Sub

    Private Sub btnCloseOldClubList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseOldClubList.Click
        pnlClubKensaku.Width = lstClubNameDiaList.Left + lstClubNameDiaList.Width + 7
        Me.Width = pnlClubKensaku.Width + 10
    End Sub

    'Added 2006.05.18
    Private Sub lstClubNameDiaList_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstClubNameDiaList.MouseUp
        If CourseVerNo < 2 Then
            Exit Sub
        End If

        If e.Button = MouseButtons.Right Then
            Dim CourseId As Integer
            Dim Drv As DataRowView
            Dim Dr As DataRow
            Dim Url As String

            ' A right click does not change a ListBox's selection by itself, so the item under the
            ' pointer is selected first. Off the items, IndexFromPoint returns -1 and the existing
            ' selection is used.
            If lstClubNameDiaList.IndexFromPoint(e.Location) <> -1 Then
                'Changed 2008.01.08
                lstClubNameDiaList.SelectedItem = lstClubNameDiaList.Items(lstClubNameDiaList.IndexFromPoint(e.Location))
            End If

            If lstClubNameDiaList.SelectedIndex >= 0 Then
                Drv = dvPub(lstClubNameDiaList.SelectedIndex)
                CourseId = Drv("ID")
                ' Rows.Find searches by the table's primary key, here the course ID taken from
                ' dvPub.
                Dr = DsRalvaNia1.T_CourseInfo.Rows.Find(CourseId)

                If IsDBNull(Dr("HomePage")) = False Then
                    Url = Dr("HomePage")
                Else
                    Url = ""
                End If
                If Url <> "" Then
                    ' Hands the stored HomePage string to the system, which opens it with its
                    ' default handler.
                    System.Diagnostics.Process.Start(Url)
                Else
                    MsgBox("このコースのホームページは登録されていません。")
                End If

            End If
        End If
    End Sub

End Class
