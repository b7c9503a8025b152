' Startup code prepares the competition, backup and database files, fixes UserDataMode and sizes
' the form to the primary screen's working area. It then initialises every tab's controls and
' opens on the Score tab. UserDataMode is -1 when RalvaNia.mdb is missing and otherwise comes from
' GetUserDataMode; it then decides the window title, which buttons show and whether the Statics
' tab stays. Each later tab switch goes through SetPageChange, which resizes the form per page and
' clears the one-trip ScorePageFrom* and CoPlayerKensakuFromScorePage flags. FormLoadCompleted
' keeps that from running before Load is done. Option Compare Text makes all string tests here,
' such as the "Y" option checks, case-insensitive.
Option Compare Text

Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Win32

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of steps matters: FillRalvaNia must load data before GetUserDataMode refines the
    ''' mode and before T_Init is read. The whole body sits in one Try, and Finally always sets
    ''' FormLoadCompleted, so tab switching works afterwards even if a step failed.
    ''' </summary>
    Private Sub frmRalvaNia_Load(ByVal sender As System.Object, _
                     ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MbMdbPath As String
        Dim TmpMdbPath As String
        Dim CompeDir As IO.DirectoryInfo
        Dim frmTitle As New frmTitle
        Dim frmCompeName As New frmCompeName
        Dim CompeSampleMdbStartup As String

        CompeSampleMdbStartup = RalvaNiaStartUpPath & "\CompeSample.mdb"

        Try

            AddHandler SystemEvents.DisplaySettingsChanged, _
                AddressOf SystemEvents_DisplaySettingsChanged

            'タイトルを表示する
            frmTitle.Show()
            frmTitle.Cursor = Cursors.WaitCursor

            ' The sample competition database is copied only when the competition folder does not
            ' exist yet, so an existing folder, even an empty one, gets no copy. CompeDirPath is
            ' joined straight to a file name, so it is expected to end with a path separator.
            If Not IO.Directory.Exists(CompeDirPath) Then
                CompeDir = IO.Directory.CreateDirectory(CompeDirPath)
                If IO.File.Exists(CompeSampleMdbStartup) Then
                    IO.File.Copy(CompeSampleMdbStartup, CompeDirPath & "小原商事-月例コンペ（サンプル）.mdb", True)
                End If
            End If
            ' Unlike the other paths built here, this one keeps a trailing backslash.
            BackUpDirName = RalvaNiaStartUpPath & "\TmpBkUpFile\"
            If Not IO.Directory.Exists(BackUpDirName) Then
                IO.Directory.CreateDirectory(BackUpDirName)
            End If

            MbMdbPath = RalvaNiaStartUpPath & "\RalvaNia.mdb"
            TmpMdbPath = RalvaNiaStartUpPath & "\LastRalvaNia.mdb"
            ' Mode 0 when RalvaNia.mdb exists. Otherwise -1, and any LastRalvaNia.mdb is removed so
            ' it cannot be mistaken for current data.
            If IO.File.Exists(MbMdbPath) Then
                UserDataMode = 0
            Else
                UserDataMode = -1
                If IO.File.Exists(TmpMdbPath) Then
                    IO.File.Delete(TmpMdbPath)
                End If
            End If

            ' With mode -1 nothing is filled here. OldCurCompeName is captured before the
            ' competition dialog can change the current competition, so it can be compared with
            ' NewCurCompeName read afterwards.
            If UserDataMode >= 0 Then
                FillRalvaNia()
                UserDataMode = GetUserDataMode()
                OldCurCompeName = GetCurMbCompeName()
            End If

            ' With OpenCompeFormFlag set, the competition-name dialog is modal and SetNewCompeData
            ' runs only after it closes. Otherwise CheckAndMakeUserData must return True, or a
            ' message is shown and the program ends at once.
            If OpenCompeFormFlag Then
                frmCompeName.ShowDialog()
                Call SetNewCompeData()
            ElseIf Not CheckAndMakeUserData() Then
                MsgBox("データが正常でないため、終了します。" & vbCrLf)
                End
            End If

            NewCurCompeName = GetCurMbCompeName()

            ' Values 0 to 3 each choose a title: blank, the sample name, the user name or the
            ' competition name. Any other value leaves HyousiTitle unchanged.
            If UserDataMode = 0 Then
                HyousiTitle = ""
            ElseIf UserDataMode = 1 Then
                HyousiTitle = SAMPLE_DATA_NAME
            ElseIf UserDataMode = 2 Then
                HyousiTitle = GetCurMbUserName()
            ElseIf UserDataMode = 3 Then
                HyousiTitle = NewCurCompeName
            End If

            ' For modes 2 and 3, an empty T_Meibo is given a new member table built from the
            ' current user name.
            If UserDataMode > 1 Then
                Dim UserName As String
                UserName = GetCurMbUserName()
                If DsRalvaNia1.T_Meibo.Rows.Count = 0 Then
                    MbSetNewMeiboTbl(UserName)
                End If
            End If

            frmTitle.ShowTitleCover()
            Application.DoEvents()
            frmTitle.Cursor = Cursors.Default
            Me.Cursor = Cursors.WaitCursor

            ' While this is False, tabRalvaNia_SelectedIndexChanged returns early. This covers the
            ' SelectedTab change below, which is why SetPageChange is called explicitly after it.
            FormLoadCompleted = False
            ' The form starts at (5,5) and fills the rest of the working area, so a 1920x1040 area
            ' gives 1915x1035. FormTitleHeight and FormWidthOfst hold the frame overhead (outer
            ' size minus client size), which SetFormAndTabSize and CheckSoftKeyEnMode use later.
            MyScreenW = Screen.PrimaryScreen.WorkingArea.Width
            MyScreenH = Screen.PrimaryScreen.WorkingArea.Height
            Me.Top = 5
            Me.Left = 5
            Me.Width = MyScreenW - Me.Left
            Me.Height = MyScreenH - Me.Top
            FormTitleHeight = Me.Height - Me.ClientSize.Height
            FormWidthOfst = Me.Width - Me.ClientSize.Width + SystemInformation.FrameBorderSize.Height

            ' T_Init must exist and be read before Rows(0) is taken below; an empty T_Init makes
            ' that access throw into the Catch.
            IniCheckInitTableExist()
            IniReadInitData()

            Dim InitRow As DataRow = DsRalvaNia1.T_Init.Rows(0)

            MbCurFormW = 1050
            MbCurFormH = MyScreenH - Me.Top
            ' A null or non-numeric saved IniOpt19 falls back to 3 years.
            If IsDBNull(InitRow("IniOpt19")) = False AndAlso IsNumeric(CStr(InitRow("IniOpt19"))) Then
                nudMbDgrdYear.Value = CInt(InitRow("IniOpt19"))
            Else
                nudMbDgrdYear.Value = 3
            End If
            ' The range covers exactly N years ending on LastDate, inclusive: the start is
            ' LastDate minus N years plus one day.
            dtpMeiboDgrdStart.Value = LastDate.AddYears(-Convert.ToInt32(nudMbDgrdYear.Value)).AddDays(1)
            dtpMeiboDgrdEnd.Value = LastDate()
            dtpCompeGrpDate.Value = #1/1/2017#
            txtCompeGrpMeetTime.Text = "　集合時間；7:30    ◎；エチケットリーダー"
            rbtnMeiboDgrdJyuusyoroku.Checked = True
            rbtnMeiboDgrdAIUEO.Checked = True
            MbSetMeiboFilter()

            StCurFormW = 1650
            StCurFormH = MyScreenH - Me.Top
            StSetYearDate()

            Call StSetRoundAvrgComb()
            StSetAsgStepComb()
            If IsDBNull(InitRow("IniOpt17")) = False AndAlso IsNumeric(CStr(InitRow("IniOpt17"))) Then
                nudStFromYear.Value = CInt(InitRow("IniOpt17"))
            Else
                nudStFromYear.Value = 3
            End If
            If UserDataMode = 1 Then
                ' In sample mode the saved setting is overridden by a value that grows each year:
                ' eight years after 2017 it is 10.
                nudStFromYear.Value = DateTime.Today.Year - 2017 + 2
            End If

            ' Only "Y" turns reverse order on; null or any other text turns it off.
            If IsDBNull(InitRow("IniOpt15")) = False AndAlso CStr(InitRow("IniOpt15")) = "Y" Then
                chkReverseDateOrder.Checked = True
            Else
                chkReverseDateOrder.Checked = False
            End If
            Call StAddAvrgTable()

            ' DataTableCollection.Add throws if a table of this name already exists, so this step
            ' can run only once for this dataset.
            DsRalvaNia1.Tables.Add("T_AnlzScr")
            Call MbCreateCompeGrpTable()

            Call ScCreateBlankCardTable()

            If DevelopVer Then
                pnlCiClubDataXport.Visible = True
                gbxDevelopComon.Visible = True
                gbxYardShift.Visible = True
                gbxRateShift.Visible = True
            Else
                pnlCiClubDataXport.Visible = False
                gbxDevelopComon.Visible = False
                gbxYardShift.Visible = False
                gbxRateShift.Visible = False
            End If
            GolfCourseUpdateFiles = "GolfCourseUpdate_V" & CStr(5)

            Call GetCourseVerNo()

            ' The import-all button and the lock checkbox appear only in mode 2 with the update
            ' folder present; btnImportFromExport is hidden in both branches.
            If (UserDataMode = 2) And Directory.Exists(RalvaNiaStartUpPath & "\" & GolfCourseUpdateFiles & "\") Then
                btnImportFromExport.Visible = False
                btnImportAllCourse.Visible = True
                chkCourseDataLock.Visible = True

            Else
                btnImportFromExport.Visible = False
                btnImportAllCourse.Visible = False
                chkCourseDataLock.Visible = False

            End If

            txtNewVerNo.Text = CStr(5)

            ' The course panel's size is recorded here; SetPageChange uses it to size the form for
            ' the Course tab.
            CiCurFormW = pnlCourcePage.Width
            CiCurFormH = pnlCourcePage.Height

            CiSetKensakuKenMeiCombo()
            CiPlaceTxtParHdcp()
            CiPlaceTxtYard()
            CiPlaceTxtRate()
            CiAddColumnToCourseInfo()

            AddPlayInfoToCourseInfo(-1)
            CiSetClubKensakuList()
            Call ShowUserManual()

            lblCurVerNo.Text = "Ver 9.2.0"


            ' A null or non-numeric IniOpt18 falls back to 5.
            If IsDBNull(InitRow("IniOpt18")) = False AndAlso IsNumeric(CStr(InitRow("IniOpt18"))) Then
                nudShowClubYear.Value = CInt(InitRow("IniOpt18"))
            Else
                nudShowClubYear.Value = 5
            End If
            ' Mono raises no MouseUp for the arrows: their change refilters, once Load has set the value.
            AddHandler nudShowClubYear.ValueChanged, AddressOf nudShowClubYear_MouseUp

            ' In competition mode every null PlyNmOpt5 becomes an empty string, so no row keeps a
            ' DBNull there.
            If UserDataMode = 3 Then
                Dim i As Integer

                For i = 0 To DsRalvaNia1.T_PlayName.Count - 1
                    If IsDBNull(DsRalvaNia1.T_PlayName.Rows(i)("PlyNmOpt5")) = True Then
                        DsRalvaNia1.T_PlayName.Rows(i)("PlyNmOpt5") = ""
                    End If
                Next
            End If


            ScPlaceTxtParPt()
            ScPlaceDetailChk()

            ScSetScSortClubCombo()
            ScSetPlayInfoDatagridStyle()

            Call ScAddPeriaTable()
            dvPeriaScore.Table = DsRalvaNia1.Tables("T_PeriaScore")
            Call InitCompeParam()

            ' These are the preferred Score-page sizes; SetPageChange clamps them to the screen,
            ' e.g. 800 against a 1040 working area stays 800.
            If UserDataMode = 3 Then
                ScCurFormH = Me.Height
            Else
                ScCurFormH = 800
            End If

            ScCurFormW = 1100
            tabRalvaNia.SelectedTab = tpgScore
            SetPageChange()

            ' The left position is saved only after the first Score-page layout has run.
            OrgPnlPageMoveLeft = pnlPageMove.Left
            pnlBlankCard.Visible = False
            pnlSwingMemo.Visible = False
            pnlPageMove.Visible = True

            If UserDataMode = 2 Then
                btnShowPhoto.Visible = True
                btnSwingMemo.Visible = True
                lblScMemoTitle.Text = "メモ"
            ElseIf UserDataMode = 3 Then
                btnShowPhoto.Visible = False
                btnSwingMemo.Visible = False
                lblScMemoTitle.Text = "コンペメモ"
                ' With Statics removed in mode 3, the tpgStatics branch of SetPageChange cannot be
                ' reached by picking a tab.
                tabRalvaNia.TabPages.Remove(tpgStatics)
            Else
                btnShowPhoto.Visible = False
                btnSwingMemo.Visible = False
                lblScMemoTitle.Text = "メモ"
            End If

            If UserDataMode = 3 Then
                chkScSetCompe.Checked = True
                chkScSetCompe.Visible = False
            End If

            frmTitle.Close()
            Me.Text = "RalvaNia Ver9.2.0　　　　　  「" & HyousiTitle & "」"

            lblDBWarn4.Text = vbCrLf & _
                "* 保存先ドライブを選択してから、上記ボタンをクリックして下さい。" & vbCrLf & vbCrLf & _
                "* 保存先ドライブは、USB メモリなどの外部の記憶装置を選択します。" & vbCrLf & vbCrLf & _
                "* 同一バージョンのデータは上書き保存されます。"

            lblDBWarn3.Text = "パソコンが故障した時に備え、RalvaNia の全ファイルを定期的にバックアップ保存することを推奨します。"

            Call SetToolTip_G()

        Catch ex As Exception
            ' The prompt is fixed, and Err.Description goes into the caption.
            MsgBox("FormLoad() エラー", , Err.Description)
        Finally
            FormLoadCompleted = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' Every real tab change puts the show-all checkbox back to its unchecked look before relaying
    ''' out the page.
    ''' </summary>
    Private Sub tabRalvaNia_SelectedIndexChanged(ByVal sender As Object, _
                                                ByVal e As System.EventArgs) Handles tabRalvaNia.SelectedIndexChanged
        If FormLoadCompleted = False Then
            Exit Sub
        End If
        chkShowAllScore.Checked = False
        chkShowAllScore.Text = "全データ表示"
        chkShowAllScore.BackColor = Color.LightCyan
        SetPageChange()

    End Sub
    ''' <summary>
    ''' The form is first stretched to the working area and the tab control to the client area. Each
    ''' page's branch then shrinks the form with Math.Min clamps, and some branches call
    ''' SetMaxTabSize again. The ScorePageFrom* flags are read by the branches before they are
    ''' cleared at the end. So a trip from Meibo, Course or Statics to Score and back keeps the
    ''' shift offsets and skips the combo and grid rebuilds.
    ''' </summary>
    Private Sub SetPageChange()
        Dim InitRow As DataRow = DsRalvaNia1.T_Init.Rows(0)
        Me.Cursor = Cursors.WaitCursor
        Try
            If ScorePageFromMeibo = False And _
                ScorePageFromCourse = False And _
                ScorePageFromStatics = False Then
                PageShiftRightLeftI = 0
                PageShiftUPDwnI = 0
            End If
            Me.Top = 5
            Me.Left = 5
            Me.Width = MyScreenW - Me.Left
            Me.Height = MyScreenH - Me.Top

            SetMaxTabSize()

            pnlPageMoveLeftRight.Visible = True
            pnlPageMoveUpDown.Visible = True
            ' The Score page uses the same labels in both modes; the mode switches member wording,
            ' competition checking and which input buttons show.
            If tabRalvaNia.SelectedTab Is tpgScore Then
                Me.Height = Math.Min(ScCurFormH, MyScreenH - Me.Top)
                Me.Width = Math.Min(ScCurFormW, MyScreenW - Me.Left)
                SetScorePage()
                If UserDataMode = 3 Then
                    lblScWarning.Visible = True
                    lblScPageTitle.Visible = False
                    chkScPlayerAiueo.Visible = True
                    lblScPlayerName.Top = 2
                    lblScPageTitle.Left = lblScWarning.Left
                    lblScPageTitle.Text = HyousiTitle
                    lblPlayInfoUpdateState.Visible = False
                    lblScCompeWarning.Visible = True
                    pnlScCoPlayer.Visible = False
                    tpgMeibo.Text = "メンバ登録"
                    CourseInputBtnName = "新規ラウンド"
                    chkScSetCompe.Checked = True
                    ScSetCompeCkeckChange()
                    btnCnvCsvToScore.Visible = True
                    btnOpenBlankCard.Visible = False

                Else
                    lblScWarning.Visible = True
                    lblScPageTitle.Visible = False
                    lblPlayInfoUpdateState.Visible = False
                    lblScCompeWarning.Visible = True
                    chkScPlayerAiueo.Visible = False
                    lblScPlayerName.Top = 2
                    pnlScCoPlayer.Visible = True
                    tpgMeibo.Text = "ゴルフ仲間"
                    CourseInputBtnName = "新規スコア入力"
                    chkScSetCompe.Checked = False
                    ScSetCompeCkeckChange()
                    btnCnvCsvToScore.Visible = False
                    btnOpenBlankCard.Visible = True

                End If
                btnNewPlayInfoData.Text = CourseInputBtnName

                If UserDataMode = 3 Then
                    ' In competition mode the name list drops down over the panel height below the
                    ' combo, less 50 pixels.
                    cmbScPlayerName.DropDownHeight = pnlScorePage.Height - pnlScPlayerCmb.Top - 50
                Else
                    cmbScPlayerName.DropDownHeight = 300
                End If

            ElseIf tabRalvaNia.SelectedTab Is tpgStatics Then
                ' Coming back from a Statics-triggered trip keeps the current combo selections
                ' instead of rebuilding them.
                If ScorePageFromStatics = False Then
                    StSetNameCombo()
                    StSetClubCombo()
                    StSetAvgDetailCombo()
                End If
                SetStaticPage()
            ElseIf tabRalvaNia.SelectedTab Is tpgMeibo Then
                Me.Height = Math.Min(MbCurFormH, MyScreenH - Me.Top)
                Me.Width = Math.Min(MbCurFormW, MyScreenW - Me.Left)

                SetMaxTabSize()

                pnlCompeGrpList.Visible = False
                pnlMeiboDgrd.Visible = True

                If ScorePageFromMeibo = False Then

                    ' A co-player search started from the Score page shows a narrower, name-only
                    ' list with the print button hidden. The normal setup below is skipped.
                    If CoPlayerKensakuFromScorePage = True Then
                        MbSetMeiboDatagridStyle_Name()
                        MbInitGamen()
                        btnMbInsatuMenber.Visible = False
                        Me.Width = 900
                        Me.Height = MyScreenH - Me.Top - 20
                        SetMaxTabSize()
                        MbSetControl()
                        rbtnMeiboDgrdAIUEO.Checked = True
                        rbtnMeiboDgrdJyuusyoroku.Checked = True
                        MbSetMeiboFilter()
                    Else
                        If UserDataMode = 3 Then
                            MbReadPlayerGrp(True)
                        End If
                        MbSetLatestPlayDate()
                        MbColStrt = 0
                        MbSetMeiboDatagridStyle_Adx()
                        MbInitGamen()
                        MbChangeDgrdContents()
                        MbAddExtColumnToMeibo()
                        btnMbInsatuMenber.Visible = True
                        pnlCompeGrp.Visible = True
                        If UserDataMode = 3 Then
                            If rbtnMeiboDgrdScore.Checked Then
                                rbtnMeiboDgrdRound.Text = "スコア順"
                            Else
                                rbtnMeiboDgrdRound.Text = "組合わせ順"
                            End If

                            rbtnMeiboDgrdJyuusyoroku.Text = "メンバー登録"
                            chkMeiboTemp.Text = "不参加"
                            chkMemberLeader.Visible = True
                            btnMbAllEntry.Visible = True
                            btnMbNoEntry.Visible = True
                        Else
                            If rbtnMeiboDgrdScore.Checked Then
                                rbtnMeiboDgrdRound.Text = "スコア順"
                            Else
                                rbtnMeiboDgrdRound.Text = "ラウンド順"
                            End If

                            rbtnMeiboDgrdJyuusyoroku.Text = "仲間登録"
                            chkMeiboTemp.Text = "一時登録"
                            chkMemberLeader.Visible = False

                            btnMbAllEntry.Visible = False
                            btnMbNoEntry.Visible = False
                        End If
                        If rbtnMeiboDgrdRound.Checked And rbtnMeiboDgrdScore.Checked Then
                            MbSetMeiboScoreFilter()
                        Else
                            MbSetMeiboFilter()
                        End If
                        MbChangeDgrdContents()
                        mbSetCompeStartComb()
                        NewMemberSetFlag = -10
                    End If

                    tpgMeibo.Select()
                End If

            ElseIf tabRalvaNia.SelectedTab Is tpgCourse Then

                ' For example, a 1000x700 panel with a 20-pixel tab header and a 30-pixel title
                ' overhead gives 1020x760, each clamped to the screen.
                Dim TmpW As Integer = CiCurFormW + 20
                Dim TmpH As Integer = CiCurFormH + tabRalvaNia.ItemSize.Height + FormTitleHeight + 10
                Me.Width = Math.Min(TmpW, MyScreenW - Me.Left)
                Me.Height = Math.Min(TmpH, MyScreenH - Me.Top)

                SetMaxTabSize()

                If ScorePageFromCourse = False Then

                    CiInitGamen()
                    CiSetGreenGrassCombo()
                    CiSetClubKensakuFilter()
                    tpgCourse.Select()
                End If

            ElseIf tabRalvaNia.SelectedTab Is tpgInit Then
                ' Init, DB, Help and End pages size the form around their content through
                ' SetFormAndTabSize instead of clamping preferred sizes.
                SetFormAndTabSize(pnlInitPage.Width, pnlInitPage.Height)
                IniReadInitData()
                IniAnyActionToInit = False
                tpgInit.Select()
                If UserDataMode = 3 Then
                    pnlInitScoreCard.Visible = False
                    pnlInitOption.Visible = False
                    chkIniNewJgaHDCP.Visible = False
                    lblIniOptNewJGA.Visible = False
                    chkIniHdcpRound.Visible = False
                Else
                    pnlInitScoreCard.Visible = True
                    pnlInitOption.Visible = True
                    chkIniNewJgaHDCP.Visible = True
                    lblIniOptNewJGA.Visible = True
                    chkIniHdcpRound.Visible = True
                End If

            ElseIf tabRalvaNia.SelectedTab Is tpgDB Then
                SetFormAndTabSize(pnlDBPage.Width, pnlDBPage.Height)
                pnlPageMoveUpDown.Visible = False
                pnlPageMoveLeftRight.Visible = False
                DbAnyActionToData = False
                tpgDB.Select()
                ShowHdDriveList()
            ElseIf tabRalvaNia.SelectedTab Is tpgHelp Then
                ' The Help page width reaches the readme box's right edge, and its height ends 20
                ' pixels below btnGFHP.
                SetFormAndTabSize(txtReadMe.Width + txtReadMe.Left, btnGFHP.Top + btnGFHP.Height + 20)
                pnlPageMoveUpDown.Visible = False
                pnlPageMoveLeftRight.Visible = False
            ElseIf tabRalvaNia.SelectedTab Is tpgEnd Then
                SetFormAndTabSize(pnlEnd.Width, pnlEnd.Height)
                pnlPageMoveUpDown.Visible = False
                pnlPageMoveLeftRight.Visible = False
                btnUndoAllData.Visible = False
                lblEndNote.Visible = False
            End If

            ' The search-from-Score flag lasts only while Meibo stays selected, and the
            ' ScorePageFrom* flags only while Score stays selected.
            If tabRalvaNia.SelectedTab IsNot tpgMeibo Then
                CoPlayerKensakuFromScorePage = False
            End If

            If tabRalvaNia.SelectedTab IsNot tpgScore Then
                ScorePageFromMeibo = False
                ScorePageFromCourse = False
                ScorePageFromStatics = False
            End If
            ' Page offsets are reapplied only on ordinary navigation, and never for Statics or
            ' Meibo. Together with the reset at the top, this returns other pages to their origin.
            If ScorePageFromMeibo = False And _
                ScorePageFromCourse = False And _
                ScorePageFromStatics = False And _
                tabRalvaNia.SelectedTab IsNot tpgStatics And _
                tabRalvaNia.SelectedTab IsNot tpgMeibo Then
                MovePageRightLeft()
                MovePageUpDown(0)
            End If
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' The prompt is empty, so the error text appears only in the caption.
            MsgBox("", , Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' The style-specific init first resets DgrdColParam to its defaults, and a style title not
    ''' listed leaves the array as it was. If a saved CSV exists, only its last line is used. Field
    ''' 0 is the list title, the next UB+1 fields are EnPrint flags and the next UB+1 are widths.
    ''' With UB = 2, the flags are fields 1 to 3 and the widths are fields 4 to 6 (UB + i + 2).
    ''' Every path returns True.
    ''' </summary>
    Private Function GetDgrdColParam(StyleTitle As String) As Boolean
        Dim i, UB As Integer
        Dim InputLine As String = ""
        Dim TmpBuf() As String
        Dim FileName As String

        On Error GoTo ErrorHandler

        Select Case StyleTitle
            Case "CompeMembersStyle"
                MbInitDgrdCompeParam()
            Case "MembersAdxStyle"
                MbInitDgrdAdxParam()
            Case "MembersScoreStyle"
                MbInitDgrdScoreParam()
            Case "CompeScoreStyle"
                ScPeriaInitDgrdAdxParam()
            Case "PrivateScoreStyle"
                ScPrivateInitDgrdAdxParam()
            Case "AnalizeScoreStyle"
                StAnalizeInitDgrdAdxParam()
            Case "AvrgScoreStyle"
                StAvrgInitDgrdParam()
        End Select

        FileName = OutputStylePath & StyleTitle & ".csv"

        If File.Exists(FileName) = False Then
            Return True
        End If

        ' The loop keeps overwriting InputLine, so only the file's last line survives.
        FileOpen(1, FileName, OpenMode.Input)
        Do Until EOF(1)
            InputLine = LineInput(1)
        Loop

        TmpBuf = Split(InputLine, ",")
        DgrdColParam(0).ListTitle = TmpBuf(0)
        UB = UBound(DgrdColParam)

        ' A line with too few fields raises inside these loops and jumps to ErrorHandler, keeping
        ' the entries already set.
        For i = 0 To UB
            DgrdColParam(i).EnPrint = TmpBuf(i + 1)
        Next
        For i = 0 To UB
            DgrdColParam(i).Width = TmpBuf(UB + i + 2)
        Next

        FileClose(1)

        ' For the competition score style, column 11 is never printable and column 10 is printable
        ' only in mode 3, whatever the file says.
        If StyleTitle = "CompeScoreStyle" Then
            If UserDataMode <> 3 Then
                DgrdColParam(10).EnPrint = False
            End If
            DgrdColParam(11).EnPrint = False
        End If
        Return True

ErrorHandler:
        FileClose(1)
        Return True


    End Function
    ''' <summary>
    ''' Twelve buttons share one MouseUp handler, and each call adds another handler to every
    ''' button. The panel starts hidden, placed 2 pixels above pnlScOutInName.
    ''' </summary>
    Private Sub MakeSoftKB()

        Dim i As Integer

        btnSoftKB = New System.Windows.Forms.Button() {Me.btnSoftKB0, Me.btnSoftKB1, Me.btnSoftKB2, Me.btnSoftKB3, Me.btnSoftKB4, Me.btnSoftKB5, Me.btnSoftKB6, Me.btnSoftKB7, Me.btnSoftKB8, Me.btnSoftKB9, Me.btnSoftKB10, Me.btnSoftKB11}
        For i = 0 To btnSoftKB.Length - 1
            AddHandler btnSoftKB(i).MouseUp, AddressOf btnSoftKB_MouseUpHandler
        Next
        pnlScSoftKB.Visible = False
        pnlScSoftKB.Top = pnlScOutInName.Top - pnlScSoftKB.Height - 2

    End Sub
    ''' <summary>
    ''' The mode is recomputed first, then all three side panels are made visible and selectively
    ''' hidden. Showing does nothing when IniOpt4 is "Y" or the keyboard is already up. In mode 1
    ''' the keyboard replaces the play-info panel, and also condition and memo unless
    ''' ScRirekiMemoBothFlag is set. Hiding keeps all three when that flag is set, hides play-info
    ''' when ScCurConditionVisible is True, and otherwise hides condition and memo.
    ''' </summary>
    Private Sub SetScSoftKB_Visible(Vsbl As Boolean)
        Dim InitRow As DataRow = DsRalvaNia1.T_Init.Rows(0)

        CheckSoftKeyEnMode()
        pnlPlayInfoRead.Visible = True
        pnlScCondition.Visible = True
        pnlScMemo.Visible = True
        If Vsbl Then
            If (IsDBNull(InitRow("IniOpt4"))) OrElse (CStr(InitRow("IniOpt4")) <> "Y") Then
                If pnlScSoftKB.Visible = False Then
                    pnlScSoftKB.Visible = True
                    ScCurConditionVisible = pnlScCondition.Visible
                    If SoftKeyEnMode = 1 Then
                        pnlPlayInfoRead.Visible = False
                        If ScRirekiMemoBothFlag = False Then
                            pnlScCondition.Visible = False
                            pnlScMemo.Visible = False
                        End If
                    End If
                End If
            End If
        Else
            pnlScSoftKB.Visible = False
            If ScRirekiMemoBothFlag = True Then

            ElseIf ScCurConditionVisible = True Then
                pnlPlayInfoRead.Visible = False
            Else
                pnlScCondition.Visible = False
                pnlScMemo.Visible = False
            End If
        End If

        ' Mode 1 places the keyboard right of the green/course panel and mode 2 right of the
        ' condition panel; mode 0 leaves its position as it is.
        If SoftKeyEnMode = 1 Then
            pnlScSoftKB.Left = pnlScGreenAndCourse.Left + pnlScGreenAndCourse.Width + 5

        ElseIf SoftKeyEnMode = 2 Then
            pnlScSoftKB.Left = pnlScCondition.Left + pnlScCondition.Width + 5

        End If


    End Sub
    ''' <summary>
    ''' Play info is saved before the keyboard is hidden.
    ''' </summary>
    Private Sub btnScCloseKB_Click(sender As System.Object,
                  e As System.EventArgs) Handles btnScCloseKB.Click
        ScPlayInfoUpdate(False)
        SetScSoftKB_Visible(False)
    End Sub

    ''' <summary>
    ''' The button cycles the panels: an open keyboard is closed and play info saved. Otherwise it
    ''' toggles between the play-info panel and the condition and memo pair.
    ''' </summary>
    Private Sub btnShowSoftKB_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles btnPlayInfoOrMemo.Click

        If pnlScSoftKB.Visible = True Then
            SetScSoftKB_Visible(False)
            ScPlayInfoUpdate(False)
        ElseIf pnlPlayInfoRead.Visible = True Then
            pnlPlayInfoRead.Visible = False
            pnlScCondition.Visible = True
            pnlScMemo.Visible = True
        Else
            pnlPlayInfoRead.Visible = True
            pnlScCondition.Visible = False
            pnlScMemo.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' IniOpt4 "Y" gives mode 0, and otherwise IniOpt6 "Y" gives mode 1. Otherwise mode 2 needs a
    ''' form wider than 1054 + 2 * FormWidthOfst and ScRirekiMemoBothFlag; with an offset of 20 that
    ''' is more than 1094 pixels. Every mode except 2 hides the panel.
    ''' </summary>
    Private Sub CheckSoftKeyEnMode()

        Dim InitRow As DataRow = DsRalvaNia1.T_Init.Rows(0)

        If (IsDBNull(InitRow("IniOpt4"))) OrElse (CStr(InitRow("IniOpt4")) <> "Y") Then
            If (IsDBNull(InitRow("IniOpt6")) = False) AndAlso (CStr(InitRow("IniOpt6")) = "Y") Then
                SoftKeyEnMode = 1
                pnlScSoftKB.Visible = False
            Else
                If Me.Width > (1054 + 2 * FormWidthOfst) AndAlso ScRirekiMemoBothFlag = True Then
                    SoftKeyEnMode = 2
                Else
                    SoftKeyEnMode = 1
                    pnlScSoftKB.Visible = False
                End If
            End If
        Else
            SoftKeyEnMode = 0
            pnlScSoftKB.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' For example, W 800 and H 600 with a 22-pixel header, FormWidthOfst 20 and FormTitleHeight 40
    ''' give a 805x627 tab and a 830x672 form.
    ''' </summary>
    Private Sub SetFormAndTabSize(W As Integer, H As Integer)

        tabRalvaNia.Width = W + 5
        tabRalvaNia.Height = H + tabRalvaNia.ItemSize.Height + 5 'form Border 
        Me.Width = tabRalvaNia.Width + FormWidthOfst + 5
        Me.Height = tabRalvaNia.Height + FormTitleHeight + 5

    End Sub
    ''' <summary>
    ''' The tab control is pinned to the client origin and fills the client area, so it must be
    ''' called after each form resize for the tabs to follow.
    ''' </summary>
    Private Sub SetMaxTabSize()
        Dim Bdr As Integer = 0

        tabRalvaNia.Left = Bdr
        tabRalvaNia.Top = Bdr
        tabRalvaNia.Width = Me.ClientSize.Width - tabRalvaNia.Left - Bdr
        tabRalvaNia.Height = Me.ClientSize.Height - tabRalvaNia.Top - Bdr

    End Sub

End Class
