' Lays out the main form's tab pages and handles paging, the full-view toggle and the two ways of
' leaving the program. SetScorePage reads options from row 0 of T_Init, sizes the score data
' panels and then calls SetScCntrlDfltPos and SetDgrdPlayNamePos; the latter ends in
' SetScControlSizeAndPos. ResizeEnd reruns the matching layout for the selected tab and saves the
' form size per tab. The counters PageShiftUPDwnI and PageShiftRightLeftI are stepped by click
' handlers and applied as multiples of 100 pixels. Option Compare Text makes the "Y" option tests
' here case-insensitive, so "y" also matches.
Option Compare Text
Imports System.Data.OleDb
Imports System.IO
Imports RalvaNia.F3Etc
Imports RalvaNia.F3Score
Imports RalvaNia.F4Init
Imports RalvaNia.F5Course
Imports RalvaNia.F6Help
Imports RalvaNia.F7Statics
Imports RalvaNia.F8Meibo
Imports Microsoft.Win32

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pins the form at (5,5) and puts pnlScDgrdCtrl 5 px below pnlScData, then recomputes every
    ''' score-page size. If chkShowAllScore is checked, SetScControlSizeAndPos moves pnlScDgrdCtrl
    ''' back to the top.
    ''' </summary>
    Private Sub SetDgrdPlayNamePos()
        Left = 5
        Top = 5
        pnlScDgrdCtrl.Top = pnlScData.Top + pnlScData.Height + 5
        SetScControlSizeAndPos()

    End Sub
    '--- S/C画面のコントロールのサイズ調整　(2003.4.19)
    Private Sub SetScControlSizeAndPos()
        ' Sizes the tab control and the nested score panels so each fills its container, less one
        ' frame-border thickness per level. All margins are zero, so layout starts at the
        ' container edges. Needs at least one row in T_Init, because Rows(0) is read.
        Dim ClpRightX As Integer

        Dim MgnTopY As Integer
        Dim MgnBtmY As Integer
        Dim MgnLeftX As Integer
        Dim ScorePageFrm As frmRalvaNia = New frmRalvaNia
        Dim InitDR As DataRow

        MgnTopY = 0           '高さ
        MgnBtmY = 0
        MgnLeftX = 0          '幅
        ClpRightX = 0
        InitDR = DsRalvaNia1.T_Init.Rows(0)
        '---select item
        tabRalvaNia.Left = MgnLeftX
        ' Example: with a ClientSize.Width of 1000 and a border of 4, the tab is 996 wide.
        tabRalvaNia.Width = ClientSize.Width - tabRalvaNia.Left - SystemInformation.FrameBorderSize.Height
        pnlScorePage.Left = MgnLeftX
        ' IniOpt6 "Y" is the compact mode. The page is only as wide as pnlScData reaches, and the
        ' form itself shrinks to that width plus 30. A null or any other value makes the page fill
        ' the tab.
        If Not IsDBNull(InitDR.Item("IniOpt6")) Then
            If CStr(InitDR.Item("IniOpt6")) = "Y" Then
                pnlScorePage.Width = pnlScData.Left + pnlScData.Width
                Me.Width = pnlScorePage.Left + pnlScorePage.Width + 30
            Else : pnlScorePage.Width = tabRalvaNia.Width - pnlScorePage.Left - ClpRightX - SystemInformation.FrameBorderSize.Height
            End If
        Else : pnlScorePage.Width = tabRalvaNia.Width - pnlScorePage.Left - ClpRightX - SystemInformation.FrameBorderSize.Height
        End If
        '--------pnlScDgrdCtrl
        pnlScDgrdCtrl.Left = MgnLeftX
        ' Each nested level loses one more border width. Example: a 992-wide page with border 4
        ' gives pnlScDgrdCtrl 988 and dgrdPlayName 984.
        pnlScDgrdCtrl.Width = pnlScorePage.Width - pnlScDgrdCtrl.Left - ClpRightX - SystemInformation.FrameBorderSize.Height
        dgrdPlayName.Left = MgnLeftX
        dgrdPlayName.Width = pnlScDgrdCtrl.Width - dgrdPlayName.Left - ClpRightX - SystemInformation.FrameBorderSize.Height
        tabRalvaNia.Top = MgnTopY
        tabRalvaNia.Height = ClientSize.Height - tabRalvaNia.Top - MgnBtmY
        pnlScorePage.Top = MgnTopY

        ' Height follows the same IniOpt6 test as width. In compact mode the form height is
        ' derived from the page, not the other way round.
        If Not IsDBNull(InitDR.Item("IniOpt6")) Then
            If CStr(InitDR.Item("IniOpt6")) = "Y" Then
                ' UserDataMode 1 in compact mode hides pnlScDetail and shows a message label where
                ' the detail would start. The page height then ends at the label's bottom.
                If UserDataMode = 1 Then
                    lblCompactSampleMsg.Visible = True
                    pnlScDetail.Visible = False
                    lblCompactSampleMsg.Top = pnlScData.Top + pnlScDetail.Top + 10
                    lblCompactSampleMsg.Left = pnlScData.Left + 10
                    lblCompactSampleMsg.Text = "オプション入力などの詳細画面を見るには、「設定」で 'スコアカードをコンパクトにする' のチェックをはずして下さい。"
                    pnlScorePage.Height = lblCompactSampleMsg.Top + lblCompactSampleMsg.Height
                Else
                    lblCompactSampleMsg.Visible = False
                    pnlScDetail.Visible = True
                    ' The page is cut off exactly where pnlScDetail begins inside pnlScData.
                    pnlScorePage.Height = pnlScData.Top + pnlScDetail.Top
                End If
                ' Adds the tab strip height, FormTitleHeight and 20 so the page still fits below
                ' the title bar and tabs.
                Me.Height = pnlScorePage.Top + pnlScorePage.Height + tabRalvaNia.ItemSize.Height + FormTitleHeight + 20
            Else
                lblCompactSampleMsg.Visible = False
                pnlScDetail.Visible = True
                ' In the normal layout the page fills the tab height, less the tab strip and one
                ' border.
                pnlScorePage.Height = tabRalvaNia.Height - pnlScorePage.Top - tabRalvaNia.ItemSize.Height - MgnBtmY - SystemInformation.FrameBorderSize.Width
            End If
        Else
            lblCompactSampleMsg.Visible = False
            pnlScDetail.Visible = True
            pnlScorePage.Height = tabRalvaNia.Height - pnlScorePage.Top - tabRalvaNia.ItemSize.Height - MgnBtmY - SystemInformation.FrameBorderSize.Width
        End If
        ' In full-score view the grid panel moves to the page top and in front of pnlScData.
        ' Otherwise it keeps the Top that SetDgrdPlayNamePos gave it.
        If chkShowAllScore.Checked = True Then
            pnlScDgrdCtrl.BringToFront()
            pnlScDgrdCtrl.Top = MgnTopY
        End If
        ' Height uses whichever Top applies. Example: a page height of 600 with Top 0 and border 4
        ' gives 596, but with Top 300 it gives 296.
        pnlScDgrdCtrl.Height = pnlScorePage.Height - pnlScDgrdCtrl.Top - MgnBtmY - SystemInformation.FrameBorderSize.Width

        ' The grid starts 30 px below its panel's top, leaving a band for the controls above it.
        dgrdPlayName.Top = 30
        dgrdPlayName.Height = pnlScDgrdCtrl.Height - dgrdPlayName.Top - MgnBtmY - SystemInformation.FrameBorderSize.Width

    End Sub
    ''' <summary>
    ''' Positions the condition and memo panels in one of two layouts chosen by
    ''' ScRirekiMemoBothFlag. It also sets ScPageLimitRight and the memo text box size. It reads
    ''' pnlScData and pnlPlayInfoRead sizes, so those must already be set.
    ''' </summary>
    Private Sub SetScCntrlDfltPos(ByVal SoftKeyEnMode As Integer)
        Dim memoFrmNo As Integer
        Dim InitDR As DataRow

        '--------------------------------------------------------------------------
        'フォームの幅、高さに応じた表示
        '   画面の左上隅(0,0) がフォームの左上隅座標(0,0)に
        '--------------------------------------------------------------------------
        InitDR = DsRalvaNia1.T_Init.Rows(0)

        ' Stacked layout. pnlSelfHalf, pnlWether and pnlMoney form one column under the memo
        ' title, 2 px apart.
        If ScRirekiMemoBothFlag = True Then
            lblScMemoTitle.Visible = True
            lblScMemoTitle.Left = 20
            pnlSelfHalf.Left = 1
            pnlSelfHalf.Top = lblScMemoTitle.Top + lblScMemoTitle.Height + 2
            ' Widths are copied from pnlMoney so all three panels line up in one column.
            pnlSelfHalf.Width = pnlMoney.Width
            pnlWether.Left = pnlSelfHalf.Left
            pnlWether.Top = pnlSelfHalf.Top + pnlSelfHalf.Height + 2
            pnlWether.Width = pnlMoney.Width
            pnlMoney.Left = pnlSelfHalf.Left
            pnlMoney.Top = pnlWether.Top + pnlWether.Height + 2

            ' memoFrmNo multiplies the memo panel width. "Y" gives 2, another numeric value is
            ' used as is, and null or non-numeric gives 1. "Y" is tested before IsNumeric.
            ' Example: IniOpt5 "3" with a 200-wide condition panel makes pnlScMemo 600 wide.
            If Not IsDBNull(InitDR.Item("IniOpt5")) Then
                If CStr(InitDR.Item("IniOpt5")) = "Y" Then
                    memoFrmNo = 2
                Else
                    If IsNumeric(InitDR.Item("IniOpt5")) Then
                        memoFrmNo = InitDR.Item("IniOpt5")
                    Else
                        memoFrmNo = 1
                    End If
                End If
            Else
                memoFrmNo = 1
            End If
            txtScConditionMemo.Left = pnlSelfHalf.Left
            ' The memo text box sits directly under pnlMoney and spans to pnlMoney's right edge.
            txtScConditionMemo.Top = pnlMoney.Top + pnlMoney.Height
            txtScConditionMemo.Width = pnlMoney.Left + pnlMoney.Width - txtScConditionMemo.Left

            pnlScCondition.Top = pnlPlayInfoRead.Top
            pnlScCondition.Left = pnlMovePlayInfo.Left + pnlMovePlayInfo.Width + 3
            ' The condition panel sits right of pnlMovePlayInfo. Its width is the column width
            ' plus pnlSelfHalf's left offset and 5 px.
            pnlScCondition.Width = pnlSelfHalf.Left + pnlMoney.Width + 5
            pnlScCondition.Height = txtScConditionMemo.Top + txtScConditionMemo.Height
            ' The memo panel starts 2 px below the condition panel, which ends at the memo text
            ' box bottom.
            pnlScMemo.Top = pnlScCondition.Top + pnlScCondition.Height + 2
            ' Only UserDataMode 3 shows lblJyusyouMei. It is placed one txtScMemo height below the
            ' memo panel top.
            If UserDataMode = 3 Then
                lblJyusyouMei.Left = pnlMovePlayInfo.Left + pnlMovePlayInfo.Width + 15
                lblJyusyouMei.Top = pnlScMemo.Top + txtScMemo.Height
                lblJyusyouMei.Visible = True
            Else
                lblJyusyouMei.Visible = False
            End If

            ' The memo panel stretches down to the bottom edge of pnlScData.
            pnlScMemo.Height = pnlScData.Top + pnlScData.Height - pnlScMemo.Top

            pnlScMemo.Width = pnlScCondition.Width * memoFrmNo
            txtScMemo.Top = 0
            txtScMemo.Left = 0
            ' The right limit is four condition-panel widths to the right of the condition panel's
            ' left edge.
            ScPageLimitRight = pnlScCondition.Left + (pnlScCondition.Width * 4)

        Else
            ' Side-by-side layout. pnlWether takes what remains of pnlPlayInfoRead after the other
            ' two panels and 12 px. Example: widths of 600 and 150 give 288, lefts of 1, 153 and
            ' 443, and a right edge at 593.
            pnlSelfHalf.Width = pnlMoney.Width
            pnlWether.Width = pnlPlayInfoRead.Width - pnlSelfHalf.Width - pnlMoney.Width - 12
            pnlSelfHalf.Left = 1
            pnlSelfHalf.Top = 2
            pnlWether.Left = pnlSelfHalf.Left + pnlSelfHalf.Width + 2
            pnlWether.Top = 2
            pnlMoney.Left = pnlWether.Left + pnlWether.Width + 2
            pnlMoney.Top = 2
            txtScConditionMemo.Top = pnlMoney.Top + pnlMoney.Height + 1
            lblScMemoTitle.Visible = False
            pnlScCondition.Left = pnlPlayInfoRead.Left
            pnlScCondition.Width = pnlPlayInfoRead.Width
            pnlScCondition.Height = txtScConditionMemo.Top + txtScConditionMemo.Height
            txtScConditionMemo.Width = pnlScCondition.Width
            ' In this layout the right limit is simply pnlScData's right edge.
            ScPageLimitRight = pnlScData.Left + pnlScData.Width
            pnlScMemo.Top = pnlScCondition.Top + pnlScCondition.Height + 3
            ' Same UserDataMode 3 rule as the stacked layout, but aligned with pnlPlayInfoRead.
            If UserDataMode = 3 Then
                lblJyusyouMei.Left = pnlPlayInfoRead.Left
                lblJyusyouMei.Top = pnlScMemo.Top + txtScMemo.Height + 1
                lblJyusyouMei.Visible = True
            Else
                lblJyusyouMei.Visible = False
            End If

            ' The memo panel fills down to the bottom of pnlPlayInfoRead.
            pnlScMemo.Height = pnlPlayInfoRead.Top + pnlPlayInfoRead.Height - pnlScMemo.Top
            pnlScMemo.Width = pnlScCondition.Width
            txtScMemo.Top = 1

            txtScMemo.Left = 1
            txtScMemo.Width = pnlScMemo.Width - txtScMemo.Left
        End If
        ' Both layouts align the memo panel's left edge with the condition panel.
        pnlScMemo.Left = pnlScCondition.Left


        If SoftKeyEnMode = 2 Then
        End If
        ' In the stacked layout this is where txtScMemo first gets its size. Example: a 400×300
        ' panel with a text box at offset 1 gives 399×299.
        txtScMemo.Width = pnlScMemo.Width - txtScMemo.Left
        txtScMemo.Height = pnlScMemo.Height - txtScMemo.Top

    End Sub
    ''' <summary>
    ''' Builds the score tab. It returns at once while CoPlayerKensakuFromScorePage is set.
    ''' pnlScData is sized before the positioning calls, because those read its Top and Height.
    ''' </summary>
    Private Sub SetScorePage()
        Dim PlayDetail As Boolean
        Dim SelectedPnCode As Integer
        Dim InitDR As DataRow

        InitDR = DsRalvaNia1.T_Init.Rows(0)

        Try
            If CoPlayerKensakuFromScorePage = True Then
                Exit Sub
            End If

            pnlScHead.Select()
            ' Only an IniOpt1 of "Y" turns the stacked layout off. Null or any other value turns
            ' it on.
            If IsDBNull(InitDR.Item("IniOpt1")) Then
                ScRirekiMemoBothFlag = True
            ElseIf CStr(InitDR.Item("IniOpt1")) <> "Y" Then
                ScRirekiMemoBothFlag = True
            Else
                ScRirekiMemoBothFlag = False
            End If

            CheckSoftKeyEnMode()

            ScInitGamen()
            ScAddExtColumnToPlayName()

            ' The play-info filter is applied only when the page is not opened from the roster,
            ' course or statistics pages.
            If ScorePageFromMeibo = False And ScorePageFromCourse = False And ScorePageFromStatics = False Then
                ScSetPlayInfoFilter()
            End If
            If ScorePageFromStatics = True Then
                ' Opened from statistics, the label shows the row count of the already filtered
                ' dvPlayInfo.
                lblPlayInfoRndN.Text = dvPlayInfo.Count
            End If
            IniGetDetailSuu()
            ' Outside UserDataMode 3, the competition option is cleared and its change handler is
            ' called explicitly. The private grid style is then applied and pnlScCompe hidden.
            If UserDataMode <> 3 Then
                chkScSetCompe.Checked = False
                ScSetCompeCkeckChange()
                ScSetPrivateDatagridStyle()
                pnlScCompe.Visible = False
            End If

            pnlScData.Width = pnlScPt0.Width + 5

            ' Example: pnlDt0 at Top 20 with Height 25 and ScDetailSuu 4 gives 20 + 100 + 5 = 125.
            ' ScDetailSuu comes from IniGetDetailSuu just above.
            pnlScDetail.Height = pnlDt0.Top + (pnlDt0.Height * ScDetailSuu) + 5

            dgrdPlayInfo.Height = pnlPlayInfoRead.Height - dgrdPlayInfo.Top - 1
            dgrdPlayInfo.Width = pnlPlayInfoRead.Width

            ' If PlayDetail is True, pnlScDetail goes under pnlScPt0 and pnlScData grows to hold
            ' it. False or null ends pnlScData 5 px below pnlScPt0.
            If Not IsDBNull(InitDR.Item("PlayDetail")) Then
                PlayDetail = InitDR.Item("PlayDetail")
                If PlayDetail = True Then
                    pnlScDetail.Visible = True
                    pnlScDetail.Top = pnlScPt0.Top + pnlScPt0.Height + 5
                    pnlScData.Height = pnlScDetail.Top + pnlScDetail.Height + 5
                Else
                    pnlScDetail.Visible = False
                    pnlScData.Height = pnlScPt0.Top + pnlScPt0.Height + 5
                End If
            Else
                pnlScDetail.Visible = False
                pnlScData.Height = pnlScPt0.Top + pnlScPt0.Height + 5
            End If

            ' Must follow the pnlScData sizing above, since memo height and grid-panel Top are
            ' derived from it.
            SetScCntrlDfltPos(SoftKeyEnMode)
            SetDgrdPlayNamePos()


            ' When opened from another page the score is view-only. Edit, delete and co-player
            ' controls are hidden or disabled, and the cursor becomes a cross.
            If ScorePageFromMeibo = True Or ScorePageFromCourse = True Or ScorePageFromStatics = True Then
                btnPlayDataUpdateMain.Visible = False
                btnPlayInfoInputCancel.Visible = False
                pnlScHead.Visible = False
                btnPlayDataUpdate.Visible = False
                pnlScCoPlayer.Enabled = False
                pnlScSortClub.Visible = False
                Me.Cursor = Cursors.Cross
                lblScWarning.Text = "スコア参照中のためデータの変更登録は無効です。"
                lblPlayInfoUpdateState.Text = ""
                lblPlayInfoUpdateState.Visible = False
                btnScDeleteScore.Visible = False
            Else
                btnPlayDataUpdateMain.Visible = True
                pnlScHead.Visible = True
                btnPlayDataUpdate.Visible = True
                pnlScCoPlayer.Enabled = True
                pnlScSortClub.Visible = True
                Me.Cursor = Cursors.Default
                btnScDeleteScore.Visible = True
                lblPlayInfoUpdateState.Visible = False
                ' A blank club name means no record is loaded, so the warning prompts for new
                ' input instead.
                If Trim(txtScClubName.Text) = "" Then
                    lblScWarning.Text = "新規データの入力は「" & CourseInputBtnName & "」ボタンを押して下さい。"
                End If
                ScReadDgrdPlayInfo(ScCurDgrdPlayN)
                ' In UserDataMode 1 the first listed row is selected and its record loaded by ID.
                ' This happens only when the view has rows.
                If UserDataMode = 1 Then
                    If dvPlayInfo.Count > 0 Then
                        dgrdPlayInfoSelect(0)
                        SelectedPnCode = dvPlayInfo.Item(0).Item("ID")
                        ScReadPlayInfo(SelectedPnCode)
                    End If
                End If
            End If

            ' The soft keyboard goes right of the green/course panel in mode 1 and right of the
            ' condition panel in mode 2. Other modes leave it where it is.
            If SoftKeyEnMode = 1 Then
                pnlScSoftKB.Left = pnlScGreenAndCourse.Left + pnlScGreenAndCourse.Width + 5
            ElseIf SoftKeyEnMode = 2 Then
                pnlScSoftKB.Left = pnlScCondition.Left + pnlScCondition.Width + 5
            End If

            ' With the stacked layout all three panels show and the toggle button is hidden.
            ' Otherwise the button is shown, and ScCurConditionVisible picks either condition and
            ' memo or the play-info list.
            If ScRirekiMemoBothFlag = True Then
                pnlScCondition.Visible = True
                pnlScMemo.Visible = True
                pnlPlayInfoRead.Visible = True
                btnPlayInfoOrMemo.Visible = False
            Else
                btnPlayInfoOrMemo.Visible = True
                If ScCurConditionVisible = True Then
                    pnlScCondition.Visible = True
                    pnlScMemo.Visible = True
                    pnlPlayInfoRead.Visible = False
                Else
                    pnlScCondition.Visible = False
                    pnlScMemo.Visible = False
                    pnlPlayInfoRead.Visible = True
                End If
            End If



            tpgScore.Select()

            ' InhPlayDataChangedFlag is True only while the first score box takes focus. CurScTxt
            ' then records that box.
            InhPlayDataChangedFlag = True
            txtSc(0).Select()
            InhPlayDataChangedFlag = False
            CurScTxt = txtSc(0)

            pnlScHead.Select()
        Catch exp As Exception
            ' Errors show an empty message with Err.Description as the box title.
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Checked: the form grows to the screen's right and bottom edges from its current position.
    ''' Unchecked: the form returns to ScCurFormW and ScCurFormH, which ResizeEnd saves only outside
    ''' full view.
    ''' </summary>
    Private Sub chkShowAllScore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowAllScore.Click
        If chkShowAllScore.Checked = True Then
            Me.Width = MyScreenW - Me.Left
            Me.Height = MyScreenH - Me.Top
            chkShowAllScore.BackColor = Color.DarkOrange
            chkShowAllScore.Text = "戻　る"
            MaskPageHeader(True)
            btnReturnOrgPage.Visible = False
            lblPageTopMsg.Text = ""
            ToolTipS.SetToolTip(chkShowAllScore, "通常表示に戻ります。")
        Else
            Me.Width = ScCurFormW
            Me.Height = ScCurFormH
            chkShowAllScore.BackColor = Color.LightCyan
            chkShowAllScore.Text = "全データ表示"
            MaskPageHeader(False)
            btnReturnOrgPage.Visible = True
            ToolTipS.SetToolTip(chkShowAllScore, "成績表が画面全体に表示されます。")
        End If
        ' The horizontal shift returns to 0 before the grid style is rebuilt, so paging restarts
        ' from the first position.
        PageShiftRightLeftI = 0
        If chkScSetCompe.Checked = True Then
            ScSetPeriaDatagridStyle()

        Else
            ScSetPrivateDatagridStyle()
        End If
        ' Relays out the score page so pnlScDgrdCtrl is moved to or from the top for the new
        ' state.
        SetDgrdPlayNamePos()
    End Sub

    ''' <summary>
    ''' Reapplies the layout of the selected tab and stores that tab's form size for its own use.
    ''' </summary>
    Private Sub frmRalvaNia_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ResizeEnd
        If tabRalvaNia.SelectedTab Is tpgScore Then
            ' Saving the size only outside full view keeps the screen-sized form from replacing
            ' the normal size that the toggle restores.
            If chkShowAllScore.Checked = False Then
                ScCurFormH = Me.Height
                ScCurFormW = Me.Width
            End If
            SetScCntrlDfltPos(SoftKeyEnMode)
            SetScControlSizeAndPos()
        ElseIf tabRalvaNia.SelectedTab Is tpgStatics Then
            StCurFormH = Me.Height
            StCurFormW = Me.Width
            SetStaticPage()
        ElseIf tabRalvaNia.SelectedTab Is tpgMeibo Then
            ' Skipped while the roster is being searched from the score page.
            If CoPlayerKensakuFromScorePage = False Then
                MbCurFormH = Me.Height
                MbCurFormW = Me.Width
                SetMaxTabSize()
                MbSetControl()
            End If
        ElseIf tabRalvaNia.SelectedTab Is tpgCourse Then
            CiCurFormH = Me.Height
            CiCurFormW = Me.Width
            SetMaxTabSize()
        ElseIf tabRalvaNia.SelectedTab Is tpgHelp Then
            SetMaxTabSize()
            txtReadMe.Width = tabRalvaNia.Width - 20
        End If


    End Sub
    ''' <summary>
    ''' Screens shorter than 850 px use smaller graph spacing and move the form to the top. Example:
    ''' MyScreenH 768 gives 10, 20 and 20 and sets SmallScreenFlag.
    ''' </summary>
    Private Sub SetStaticPage()
        Dim Scrn1Hight As Integer = 840


        If MyScreenH < Scrn1Hight + 10 Then
            SmallScreenFlag = True
            StGraphDtx = 10
            StGraphAvrgDtx = 20
            StAsgDtx = 20
            Me.Top = 0
        Else
            SmallScreenFlag = False
            StGraphDtx = 12
            StGraphAvrgDtx = 25
            StAsgDtx = 25
        End If

        ' The saved size is clamped to the screen space right of and below the form. Example:
        ' StCurFormH 900, MyScreenH 768 and Top 0 give 768.
        Me.Height = Math.Min(StCurFormH, MyScreenH - Me.Top)
        Me.Width = Math.Min(StCurFormW, MyScreenW - Me.Left)
        SetMaxTabSize()
        ' With ScorePageFromStatics set, controls and tables are not rebuilt. Only the view-mode
        ' buttons and the score display are refreshed.
        If ScorePageFromStatics = False Then
            StAddAnlzScrTable()
            ScAddExtColumnToPlayName()
            StSetGraphDetail()
            StSetAsgDetail()
            StInitControlAndData()


            ' The graph panel sits 5 px under the averages panel and fills the rest of the tab.
            ' The other views below take the same rectangle.
            pnlStGraph.Left = 0
            pnlStGraph.Top = pnlStAvrg.Top + pnlStAvrg.Height + 5
            pnlStGraph.Width = tpgStatics.Width - pnlStGraph.Left
            pnlStGraph.Height = tpgStatics.Height - pnlStGraph.Top

            pnlStHeader.Left = 0
            pnlStAvrg.Left = 0
            ' Header and averages panels are only widened, never narrowed, so each is at least as
            ' wide as the form.
            If pnlStHeader.Width < Me.Width Then
                pnlStHeader.Width = Me.Width
            End If
            If pnlStAvrg.Width < Me.Width Then
                pnlStAvrg.Width = Me.Width
            End If

            pnlStAvrgGraph.Left = pnlStGraph.Left
            pnlStAvrgGraph.Top = pnlStGraph.Top
            pnlStAvrgGraph.Width = pnlStGraph.Width
            pnlStAvrgGraph.Height = pnlStGraph.Height


            pnlStAnalize.Left = pnlStGraph.Left
            pnlStAnalize.Top = pnlStGraph.Top
            pnlStAnalize.Width = pnlStGraph.Width
            pnlStAnalize.Height = pnlStGraph.Height

            dgrdStatics.Left = pnlStGraph.Left
            dgrdStatics.Top = pnlStGraph.Top
            dgrdStatics.Width = pnlStGraph.Width
            dgrdStatics.Height = pnlStGraph.Height

            dgrdStAvrgScore.Left = dgrdStatics.Left
            dgrdStAvrgScore.Top = dgrdStatics.Top
            dgrdStAvrgScore.Width = dgrdStatics.Width
            dgrdStAvrgScore.Height = dgrdStatics.Height


            pnlStZoom.Left = pnlPageMoveLeftRight.Left
            pnlStZoom.Top = 2
            ' Zoom panels are right-aligned, just left of each view's vertical scroll bar.
            pnlStAvrgZoom.Left = pnlStAvrgGraph.Width - pnlStAvrgZoom.Width - vscrStAvrgGrph.Width
            pnlStAvrgZoom.Top = 2

            pnlAnlzZoom.Left = pnlStAnalize.Width - pnlAnlzZoom.Width - vscrStAsg.Width
            pnlAnlzZoom.Top = 2

            StGetExtraDataForPlayName()


        End If
        ' Table view shows the print-all button and hides vertical paging. The graph views show
        ' paging instead.
        If rbtnStHyou.Checked = True Then
            btnStInsatuAll.Visible = True
            pnlPageMoveUpDown.Visible = False
        Else
            btnStInsatuAll.Visible = False
            pnlPageMoveUpDown.Visible = True
        End If
        StShowScore()
        StSetJGAHDCP()


    End Sub

    ''' <summary>
    ''' Down decrements. Up increments only while the counter is negative, so it stays at 0 or
    ''' below. Example: two down clicks give -2 and an offset of -200.
    ''' </summary>
    Private Sub MovePageUpDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMovePageUp.Click, btnMovePageDown.Click
        If sender Is btnMovePageDown Then
            PageShiftUPDwnI = PageShiftUPDwnI - 1
        ElseIf sender Is btnMovePageUp And PageShiftUPDwnI < 0 Then
            PageShiftUPDwnI = PageShiftUPDwnI + 1
        End If
        MovePageUpDown(PageShiftUPDwnI * 100)

    End Sub
    ''' <summary>
    ''' The statistics tab ignores Delt and only redraws the active graph. The course and init tabs
    ''' read the counter directly.
    ''' </summary>
    Private Sub MovePageUpDown(ByVal Delt As Integer)
        If tabRalvaNia.SelectedTab Is tpgStatics Then
            If rbtnStScore.Checked = True Then
                StDrawScoreGraph()
            ElseIf rbtnStAvrg.Checked = True Then
                StDrawAvrgGraph()
            ElseIf rbtnStAnalize.Checked = True Then
                StDrawAnlzScrGraph()
            End If
        ElseIf tabRalvaNia.SelectedTab Is tpgScore Then
            ' Delt is zero or negative, so the page moves up and the three heights grow by this
            ' click's step to keep filling the tab.
            pnlScorePage.Height -= Delt - pnlScorePage.Top
            pnlScDgrdCtrl.Height -= Delt - pnlScorePage.Top
            dgrdPlayName.Height -= Delt - pnlScorePage.Top
            ' Top is assigned last because the three adjustments above use its old value as the
            ' previous offset. Example: Top 0 to -100 adds 100 to each height, and then -100 to
            ' -200 adds 100 again.
            pnlScorePage.Top = Delt
        ElseIf tabRalvaNia.SelectedTab Is tpgCourse Then
            pnlCourcePage.Top = PageShiftUPDwnI * 100
        ElseIf tabRalvaNia.SelectedTab Is tpgInit Then
            pnlInitPage.Top = PageShiftUPDwnI * 100
        End If
    End Sub
    ''' <summary>
    ''' Same counter rule as vertical paging. The statistics and roster tabs also step a
    ''' starting-column index that never goes below 0.
    ''' </summary>
    Private Sub MovePageRightLeft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMovePageRight.Click, btnMovePageLeft.Click
        If sender Is btnMovePageRight Then
            PageShiftRightLeftI = PageShiftRightLeftI - 1
        ElseIf sender Is btnMovePageLeft And PageShiftRightLeftI < 0 Then
            PageShiftRightLeftI = PageShiftRightLeftI + 1
        End If

        If tabRalvaNia.SelectedTab Is tpgStatics Then
            If sender Is btnMovePageRight Then
                StColStrt = StColStrt + 1
            Else
                If StColStrt > 0 Then StColStrt = StColStrt - 1
            End If
        ElseIf tabRalvaNia.SelectedTab Is tpgMeibo Then
            If sender Is btnMovePageRight Then
                MbColStrt = MbColStrt + 1
            Else
                If MbColStrt > 0 Then MbColStrt = MbColStrt - 1
            End If
        End If
        MovePageRightLeft()
    End Sub
    ''' <summary>
    ''' Applies the horizontal counter to the selected tab, as 100 px steps or by rebuilding a grid
    ''' or graph.
    ''' </summary>
    Private Sub MovePageRightLeft()
        Dim Delt As Integer

        Delt = PageShiftRightLeftI * 100
        If tabRalvaNia.SelectedTab Is tpgStatics Then
            ' Statistics headers shift 45 px per step, not 100.
            pnlStHeader.Left = PageShiftRightLeftI * 45
            pnlStAvrg.Left = PageShiftRightLeftI * 45
            If rbtnStScore.Checked = True Then
                If rbtnStHyou.Checked = True Then
                    StSetAnalizeDatagridStyle()
                Else
                    StDrawScoreGraph()
                End If
            ElseIf rbtnStAvrg.Checked = True Then
                If rbtnStHyou.Checked = True Then
                    StSetAvrgDatagridStyle()
                Else
                    StDrawAvrgGraph()
                End If
            ElseIf rbtnStAnalize.Checked = True Then
                StDrawAnlzScrGraph()
            End If
        ElseIf tabRalvaNia.SelectedTab Is tpgMeibo Then
            If rbtnMeiboDgrdJyuusyoroku.Checked = True Then
                MbSetMeiboDatagridStyle_Adx()
            ElseIf rbtnMeiboDgrdScore.Checked = True Then
                MbSetMeiboDatagridStyle_Score()
            End If
        ElseIf tabRalvaNia.SelectedTab Is tpgScore Then
            ' In full-score view the grid style is rebuilt instead of moving the page.
            If chkShowAllScore.Checked = True Then
                If chkScSetCompe.Checked = True Then
                    ScSetPeriaDatagridStyle()
                Else
                    ScSetPrivateDatagridStyle()
                End If
            Else
                ' Widths grow by each step as the page moves left. Example: Left 0 and Delt -100
                ' add 100 to each width and set Left to -100.
                pnlScorePage.Width -= Delt - pnlScorePage.Left
                pnlScDgrdCtrl.Width -= Delt - pnlScorePage.Left
                dgrdPlayName.Width -= Delt - pnlScorePage.Left
                pnlScorePage.Left = Delt
            End If
        ElseIf tabRalvaNia.SelectedTab Is tpgCourse Then
            pnlCourcePage.Left = PageShiftRightLeftI * 100
        ElseIf tabRalvaNia.SelectedTab Is tpgInit Then
            pnlInitPage.Left = PageShiftRightLeftI * 100
        End If
    End Sub
    ''' <summary>
    ''' Leaves the exit page by returning to the score tab.
    ''' </summary>
    Private Sub btnEndCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEndCancel.Click
        tabRalvaNia.SelectedTab = tpgScore

    End Sub

    ''' <summary>
    ''' Deletes the temporary database if present, sets EndByEndTag and closes the form. Errors are
    ''' reported, and the form is not closed on error.
    ''' </summary>
    Private Sub btnSaveAndEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveAndEnd.Click
        Try
            Dim UnDoFileName As String = RalvaNiaStartUpPath & "\TmpRalvaNia.mdb"
            If UnDoFileName <> "" Then
                ' Dir returns an empty string when the file is absent, so Delete runs only for an
                ' existing file.
                If Dir(UnDoFileName) <> "" Then
                    File.Delete(UnDoFileName)
                End If
            End If
            EndByEndTag = True
            Me.Close()
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Discards this session's changes by restoring LastRalvaNia.mdb over RalvaNia.mdb, then exits
    ''' like save-and-end. Two Yes/No prompts guard it.
    ''' </summary>
    Private Sub btnUndoAllData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUndoAllData.Click
        Dim MsRes As MsgBoxResult
        Dim frmRalvaNiaFullN As String
        Dim backupPelnevikDBName As String
        Dim DBFileLastWriteTime As DateTime

        Try
            MsRes = MsgBox("今回入力または変更したデータは破棄されます。よろしいですか。", MsgBoxStyle.YesNo)
            If MsRes = MsgBoxResult.No Then Exit Sub
            frmRalvaNiaFullN = RalvaNiaStartUpPath & "\RalvaNia.mdb"
            backupPelnevikDBName = RalvaNiaStartUpPath & "\LastRalvaNia.mdb"
            ' Without the backup file nothing can be restored, so the method stops after a
            ' message.
            If Dir(backupPelnevikDBName) = "" Then
                MsgBox("ファイルが削除されているため、元のデータに戻せません。")
                Exit Sub
            End If
            DBFileLastWriteTime = File.GetLastWriteTime(backupPelnevikDBName)
            ' The second prompt shows the backup's last write time, so the user sees which state
            ' will come back.
            MsRes = MsgBox(DBFileLastWriteTime.ToString & "に更新されたデータに戻します。よろしいですか？", MsgBoxStyle.YesNo)
            If MsRes = MsgBoxResult.No Then Exit Sub

            ' This runs while RalvaNia.mdb still holds this session's data, because the copy below
            ' overwrites it.
            DbCopyDataToBackup(True, "UnDoFile")
            ' The existence check is repeated after DbCopyDataToBackup and before the copy.
            If Dir(backupPelnevikDBName) <> "" Then
                ' The backup replaces the database, then the backup itself is deleted. A second
                ' undo therefore finds no LastRalvaNia.mdb and stops at the existence check with a
                ' message.
                File.Copy(backupPelnevikDBName, frmRalvaNiaFullN, True)
                File.Delete(backupPelnevikDBName)
            End If

            ' As in save-and-end, the temporary database is removed before closing.
            Dim UnDoFileName As String = RalvaNiaStartUpPath & "\TmpRalvaNia.mdb"
            If UnDoFileName <> "" Then
                If Dir(UnDoFileName) <> "" Then
                    File.Delete(UnDoFileName)
                End If
            End If
            EndByEndTag = True
            Me.Close()
        Catch ex As Exception
            MsgBox("", MsgBoxStyle.OkOnly, Err.Description)
        End Try
    End Sub

End Class
