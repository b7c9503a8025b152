' Saves a golfer's round data and the JGA course and slope ratings from the score page into the
' typed dataset DsRalvaNia1. Each changed table is pushed to the database through its own data
' adapter right after it is edited. Ratings go to T_CourseRate under a column name built from the
' green, the lower and higher course numbers, and the tee. A player row goes to T_PlayName, and
' its ID also keys the matching rows in T_PlaySc, T_PlayPat and, optionally, T_PlayDetail.
' Starting a new round runs a club-picker dialog and then ScSetPlayInfoCurrentID, whose -1, -2 or
' positive code drives the club-name colours and the date picker. Moving through dvPlayInfo saves
' pending edits first when PlayDataChangedFlag is set, then loads the chosen round and resets the
' edit flags.
Option Compare Text
Option Strict Off
Option Explicit On
Imports System.Drawing

Partial Public Class frmRalvaNia
	Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Its text is read as the course rate by ScUpDateJGACourcAndSlopeeRate; a numeric value must
    ''' lie between 55 and 89 to be saved.
    ''' </summary>
    Friend WithEvents txtScPlayCourseRate As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Cleared by SetNewPlayInfoData and in the -1 state, and hidden in the -2 and positive states
    ''' of ScSetPlayInfoCurrentID.
    ''' </summary>
    Friend WithEvents lblPlayInfoUpdateState As System.Windows.Forms.Label

#End Region

    ''' <summary>
    ''' Eight slots (0 to 7) of detail checkboxes, indexed first by detail item and then by hole;
    ''' the checked state of item J on a hole becomes bit J of that hole's T_PlayDetail byte.
    ''' </summary>
    Dim chkDt(7) As CheckBoxArrayOnPanel
    ''' <summary>
    ''' The score textbox treated as current; it is reset to the first hole's box whenever a round
    ''' is started or loaded.
    ''' </summary>
    Dim CurScTxt As TextBox
    ''' <summary>
    ''' When True at the moment a positive ID is set, ScSetPlayInfoCurrentID shows the read-only
    ''' warning; both new-round setup and round loading reset it to False.
    ''' </summary>
    Private ScReadNoEdit As Boolean
    ''' <summary>
    ''' Held True only for the duration of the programmatic focus move to the first score box in
    ''' SetNewPlayInfoData.
    ''' </summary>
    Private InhPlayDataChangedFlag As Boolean
    '----------------------------------------
    Private PlayDataChangedFlag As Boolean
    ''' <summary>
    ''' Records the PlayInfoCurrentID in effect at the end of SetNewPlayInfoData.
    ''' </summary>
    Private NewMemberSetFlag As Integer
    ''' <summary>
    ''' False right after a new round is set up, True after an existing round is loaded.
    ''' </summary>
    Private EnSameDateEntry As Boolean
    ''' <summary>
    ''' Date picker value captured when a round is loaded, so a later change of date can be compared
    ''' against it.
    ''' </summary>
    Private PlayDateBeforeChange As Date

    ''' <summary>
    ''' Builds the two rating column names and validates the course rate and slope rate before
    ''' storing each through ScSaveJGARate; a non-numeric entry stores NULL, and an out-of-range
    ''' entry only shows a message.
    ''' </summary>
    Private Sub ScUpDateJGACourcAndSlopeeRate()

        ' A negative club ID means no valid club is loaded, so nothing can be keyed in
        ' T_CourseRate.
        If ScCurrentClubID < 0 Then
            MsgBox("ゴルフ場名が無効なため登録できません。")
            Exit Sub
        End If


        Dim ScImRate As String

        Dim Tte As Integer = cmbSc_PlayTee.SelectedIndex() '0-2
        Dim Grn As Integer = cmbScGreen.SelectedIndex() + 1  ' 1 - 2
        Dim OutC As Integer
        Dim InC As Integer
        Dim ConNstr As DataRow
        ' For a 27-hole club, the front and back courses come from the combos (1-based); otherwise
        ' they are fixed at 1 and 2. If the club row is missing, both stay 0, so the equal-course
        ' check below blocks both saves.
        ConNstr = DsRalvaNia1.T_CourseInfo.Rows.Find(ScCurrentClubID)
        If Not ConNstr Is Nothing Then
            If ConNstr.Item("27Hall") Then
                OutC = cmbScFrontCourse.SelectedIndex + 1
                InC = cmbScBackCourse.SelectedIndex + 1
            Else
                OutC = 1
                InC = 2
            End If
        Else
            MsgBox("ScCurrentClubID エラー")
        End If


        ScImRate = ""
        Select Case Grn
            Case 1
                ScImRate = "G1C"
            Case 2
                ScImRate = "G2C"
            Case Else
                ScImRate = "G1C"
        End Select
        ' Min and Max make the name independent of play order. For example, green index 0, front
        ' course 3, back course 1 and tee 0 give "G1C13T0", the same name as front 1 and back 3.
        ScImRate += CStr(Math.Min(OutC, InC)) + CStr(Math.Max(OutC, InC)) + "T"
        ScImRate += CStr(Tte)

        Dim CourseRate As String = txtScPlayCourseRate.Text

        If OutC = InC Then
            MsgBox("OUT と IN が同じコースのため、コースレートは設定できません。")
        ElseIf IsNumeric(CourseRate) AndAlso ((CSng(CourseRate) < 55) Or (CSng(CourseRate) > 89)) Then
            MsgBox("コースレートの値が異常です。")
        ElseIf Not IsNumeric(CourseRate) Then
            ScSaveJGARate(ScCurrentClubID, ScImRate, -1)
        Else
            ' Course rates are stored as integers times 100, so 72.5 becomes 7250.
            ScSaveJGARate(ScCurrentClubID, ScImRate, CInt(CSng(CourseRate) * 100)) '整数で保存

        End If
        ' ------------------------------------------------------
        ScImRate = ""
        Select Case Grn
            Case 1
                ScImRate = "S1C"
            Case 2
                ScImRate = "S2C"
            Case Else
                ScImRate = "S1C"
        End Select
        ' Same naming scheme as above, with the S prefix used for the slope-rate column.
        ScImRate += CStr(Math.Min(OutC, InC)) + CStr(Math.Max(OutC, InC)) + "T"
        ScImRate += CStr(Tte)

        Dim SlopeRate As String = txtPlaySlopeRate.Text

        If OutC = InC Then
            MsgBox("OUT と IN が同じコースのため、スロープレートは設定できません。")
        ElseIf IsNumeric(SlopeRate) AndAlso ((CInt(SlopeRate) < 55) Or (CInt(SlopeRate) > MaxSlopeRate)) Then
            MsgBox("スロープレートの値が範囲外です。")
        ElseIf Not IsNumeric(SlopeRate) Then
            ScSaveJGARate(ScCurrentClubID, ScImRate, -1) 'データベース上には ”NULL” を保存（DBnullを set とした）
        Else
            ScSaveJGARate(ScCurrentClubID, ScImRate, CInt(SlopeRate))
        End If

    End Sub


    ''' <summary>
    ''' Upserts one rating column on the club's T_CourseRate row, creating the row keyed by ClubID
    ''' if it is absent, then saves the table. A RateValue of 0 or less is written as DBNull, which
    ''' is how callers pass -1 to clear a value.
    ''' </summary>
    Private Sub ScSaveJGARate(ByVal ClubID As Integer, ByVal ColName As String, ByVal RateValue As Integer)
        ' コース、スロープレート保存　
        Dim CourseRateTb As DataTable = New DataTable
        Dim CRrow As DataRow
        Dim addFlag As Boolean

        Try
            CourseRateTb = DsRalvaNia1.Tables("T_CourseRate")
            CRrow = CourseRateTb.Rows.Find(ClubID)
            If CRrow Is Nothing Then   ' JGAコースレート　保存用エリア作成
                CRrow = CourseRateTb.NewRow
                CRrow.Item("ID") = ClubID
                addFlag = True
            Else
                addFlag = False
            End If
            If RateValue > 0 Then
                CRrow.Item(ColName) = RateValue
            Else
                CRrow.Item(ColName) = DBNull.Value
            End If
            ' The row is added only after its values are set, so a new row reaches the table
            ' complete.
            If addFlag Then
                CourseRateTb.Rows.Add(CRrow)
            End If

            daCourseRateA.Update(DsRalvaNia1, "T_CourseRate")

        Catch ex As Exception
            ' Any failure (missing column, adapter error) is reported with the error text as the
            ' message box title and is not rethrown.
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the club name to the clipboard and opens the rating search page in the default
    ''' browser, so the user can paste the name there.
    ''' </summary>
    Private Sub btnScJGA_HP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScJGA_HP.Click
        Dim ClubName As String = Trim(txtScClubName.Text)
        Dim CourseName As String
        Dim URLStr As String
        Dim Idx As Integer

        Try
            ' Cuts the name at the first full-width open parenthesis; for example, "ABC（East）"
            ' becomes "ABC", and a name without one is used whole.
            Idx = ClubName.IndexOf("（", 0)
            If Idx = -1 Then
                CourseName = ClubName
            Else
                CourseName = ClubName.Substring(0, Idx)
            End If
            ' True keeps the text on the clipboard after the application exits.
            System.Windows.Forms.Clipboard.SetDataObject(CourseName, True)

            URLStr = "https://hcp.jga.or.jp/ratings/search"
            Process.Start(URLStr)

        Catch ex As Exception
            MsgBox("", , Err.Description)

        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation first; answering No leaves the ratings untouched.
    ''' </summary>
    Private Sub btnScSaveJGARate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScSaveJGARate.Click
        If MsgBox("上記の値で、JGA コースレート、スロープレートを保存し、コース情報に登録します。", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        ScUpDateJGACourcAndSlopeeRate()
    End Sub


    Private Sub btnCmpJyusyou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCmpJyusyou.Click

    End Sub
    ' プレイデータ　詳細データなどの登録　　　プレイデータの新規追加、同日付のデータがある場合を含む
    ' 新規の場合の   ID   は　Nに決定する
    Private Function ScPlayerDataUpdate(ByVal PlayerNameBeforeFlag As Boolean) As Boolean
        Dim PeName As String
        Dim ID As Integer
        Dim MaxID As Integer
        Dim HColName As String
        Dim NewName As Boolean
        Dim PlyNameRow As DataRow
        Dim PlayNameRows() As DataRow
        Dim I As Integer
        Dim AddSc As Boolean
        Dim AddPt As Boolean
        Dim AddDt As Boolean
        Dim PlScRow As DataRow
        Dim PlPtRow As DataRow
        Dim PlDtRow As DataRow
        Dim tbPlSc As DataTable
        Dim tbPlPt As DataTable
        Dim tbPlDt As DataTable
        Dim BitAdd As Byte
        Dim J As Integer

        ScPlayerDataUpdate = True

        Try
            If ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics Then
                Exit Function
            End If
            ' PlayNameテーブルに登録
            If PlayerNameBeforeFlag Then
                PeName = ScCurrentPlayerName
            Else
                PeName = cmbScPlayerName.Text
            End If
            If PeName = "" Then
                ScPlayerDataUpdate = False
                Exit Function
            End If

            ' Player rows are unique per round and name; single quotes are doubled so the name is
            ' safe inside the filter string.
            PlayNameRows = DsRalvaNia1.T_PlayName.Select( _
                    "(PlayInfoID = '" + CStr(PlayInfoCurrentID) + "') And (Name = '" + PeName.Replace("'", "''") + "') " _
                    , "")
            If PlayNameRows.Length > 0 Then
                NewName = False
                ID = PlayNameRows(0).Item("ID")
            Else
                NewName = True
            End If

            If NewName Then
                If DsRalvaNia1.T_PlayName.Count > 0 Then
                    ' New IDs are the table maximum plus one, so the first row in an empty table
                    ' gets ID 1.
                    MaxID = DsRalvaNia1.T_PlayName.Compute("Max(ID)", "")
                Else
                    MaxID = 0
                End If
                PlyNameRow = DsRalvaNia1.T_PlayName.NewRow
                PlyNameRow.Item("ID") = MaxID + 1
                PlyNameRow.Item("PlayInfoID") = PlayInfoCurrentID
                PlyNameRow.Item("Name") = PeName
            Else
                PlyNameRow = DsRalvaNia1.T_PlayName.Rows.Find(ID)
            End If
            ' From here on, MaxID holds this player row's ID and serves as the shared key for the
            ' score, putt and detail rows.
            MaxID = PlyNameRow.Item("ID")

            PlyNameRow.Item("TeeN") = CByte(cmbSc_PlayTee.SelectedIndex())
            PlyNameRow.Item("Memo") = txtScMemo.Text
            If NewName = True Then
                ' Unbound meanwhile: Mono's DataGrid fails when its empty view gets a row.
                Dim GridView As Object = dgrdPlayName.DataSource
                dgrdPlayName.DataSource = Nothing
                DsRalvaNia1.T_PlayName.Rows.Add(PlyNameRow)
                dgrdPlayName.DataSource = GridView
            End If
            daPlayNameA.Update(DsRalvaNia1, "T_PlayName")
            '-------------------------------------------------
            '---- Players score
            '-------------------------------------------------
            tbPlSc = New DataTable
            tbPlSc = DsRalvaNia1.Tables("T_PlaySc")
            PlScRow = tbPlSc.Rows.Find(MaxID)
            If PlScRow Is Nothing Then
                PlScRow = tbPlSc.NewRow
                PlScRow.Item("ID") = MaxID
                AddSc = True
            Else
                AddSc = False
            End If
            ' Columns H1 to H18 take the 18 hole boxes, and H19 to H21 take txtScSum 0 to 2.
            ' Non-numeric text becomes DBNull, and a value above 255 makes CByte throw, which ends
            ' in the catch block.
            For I = 0 To 20
                HColName = "H" + CStr(I + 1)
                If I <= 17 Then
                    If IsNumeric(txtSc(I).Text) Then
                        PlScRow.Item(HColName) = CByte(txtSc(I).Text)
                    Else
                        PlScRow.Item(HColName) = DBNull.Value
                    End If
                Else
                    If IsNumeric(txtScSum(I - 18).Text) Then
                        PlScRow.Item(HColName) = CByte(txtScSum(I - 18).Text)
                    Else
                        PlScRow.Item(HColName) = DBNull.Value
                    End If
                End If
            Next
            If AddSc = True Then
                tbPlSc.Rows.Add(PlScRow)
            End If
            daPlayScA.Update(DsRalvaNia1, "T_PlaySc")
            '-------------------------------------------------
            '---- Players Putt
            '-------------------------------------------------
            tbPlPt = New DataTable
            tbPlPt = DsRalvaNia1.Tables("T_PlayPat")
            PlPtRow = tbPlPt.Rows.Find(MaxID)
            If PlPtRow Is Nothing Then
                PlPtRow = tbPlPt.NewRow
                PlPtRow.Item("ID") = MaxID
                AddPt = True
            Else
                AddPt = False
            End If
            ' Same layout as the scores, except that H19 to H21 take txtScSum 3 to 5, the putt
            ' totals.
            For I = 0 To 20
                HColName = "H" + CStr(I + 1)
                If I <= 17 Then
                    If IsNumeric(txtPt(I).Text) Then
                        PlPtRow.Item(HColName) = CByte(txtPt(I).Text)
                    Else
                        PlPtRow.Item(HColName) = DBNull.Value
                    End If
                Else
                    If IsNumeric(txtScSum(I - 15).Text) Then
                        PlPtRow.Item(HColName) = CByte(txtScSum(I - 15).Text)
                    Else
                        PlPtRow.Item(HColName) = DBNull.Value
                    End If
                End If
            Next
            If AddPt = True Then
                tbPlPt.Rows.Add(PlPtRow)
            End If
            daPlayPatA.Update(DsRalvaNia1, "T_PlayPat")     '   -------

            '-------------------------------------------------
            '------  Players detail data
            '-------------------------------------------------
            tbPlDt = New DataTable
            ' Detail rows are written only when the T_Init flag enables them.
            If DsRalvaNia1.T_Init.Rows(0).Item("PlayDetail") Then
                tbPlDt = DsRalvaNia1.Tables("T_PlayDetail")
                PlDtRow = tbPlDt.Rows.Find(MaxID)
                If PlDtRow Is Nothing Then
                    PlDtRow = tbPlDt.NewRow
                    PlDtRow.Item("ID") = MaxID
                    AddDt = True
                Else
                    AddDt = False
                End If
                ' Covers H1 to H19. Each hole's byte sums 2^J over the checked items; for example,
                ' items 0 and 2 checked give 1 + 4 = 5.
                For I = 0 To 18
                    HColName = "H" + CStr(I + 1)
                    BitAdd = 0
                    For J = 0 To ScDetailSuu - 1
                        If chkDt(J)(I).Checked Then
                            BitAdd += CByte(Math.Pow(2, J))
                        End If
                    Next J
                    PlDtRow.Item(HColName) = BitAdd
                Next
                If AddDt = True Then
                    tbPlDt.Rows.Add(PlDtRow)
                End If
                daPlayDetailA.Update(DsRalvaNia1, "T_PlayDetail")     '   -------

            End If


            ScSetDataToPlayNameExtColumn(MaxID)

            Exit Function

        Catch ex As Exception
            MsgBox("スコアの登録が正常に終了しませんでした。", , Err.Description)
            ScPlayerDataUpdate = False
        End Try
    End Function


    ''' <summary>
    ''' Upserts the T_CompeParam row keyed by the current round ID from the in-memory PeriaParam
    ''' settings and saves it. It returns False only when an exception occurs.
    ''' </summary>
    Private Function ScCompeParamUpdate() As Boolean
        Dim HColName As String
        Dim BoolRet As Boolean = True
        Dim I As Integer
        ' daCompeParamA
        Dim paramRow As DataRow
        Dim AddFlag As Boolean
        ScCompeParamUpdate = True
        Try
            paramRow = DsRalvaNia1.T_CompeParam.Rows.Find(PlayInfoCurrentID)
            If paramRow Is Nothing Then
                BoolRet = True
            Else ' データが既に存在した場合の処理
                BoolRet = False
            End If
            If BoolRet Then ' データがない場合
                paramRow = DsRalvaNia1.T_CompeParam.NewRow
                paramRow.Item("ID") = PlayInfoCurrentID
            End If
            ' 現在のパラメータを吸い上げる
            For I = 0 To 17
                ' This table's hole columns are zero-based (H0 to H17), unlike the H1-based play
                ' tables.
                HColName = "H" + CStr(I)
                paramRow.Item(HColName) = PeriaParam.HdcpHall(I)
            Next
            paramRow.Item("HdcpMode") = PeriaParam.HdcpMode
            paramRow.Item("MaxHdcp") = PeriaParam.MaxHdcp
            paramRow.Item("Priority") = PeriaParam.Priority
            paramRow.Item("PeriPar") = PeriaParam.PeriPar
            paramRow.Item("CompeName") = PeriaParam.CompeName
            paramRow.Item("StrkLimit") = PeriaParam.StrkLimit
            ' The generic option columns carry, in order: out start time, start-time step, tee
            ' handicap adjustment, in start time, group mode and priority order name.
            paramRow.Item("CompeOpt1") = PeriaParam.OutStartTime
            paramRow.Item("CompeOpt2") = PeriaParam.StartTimeStep
            paramRow.Item("CompeOpt3") = PeriaParam.AdjustTeeHDCP
            paramRow.Item("CompeOpt4") = PeriaParam.InStartTime
            paramRow.Item("CompeOpt5") = PeriaParam.GrpMode
            paramRow.Item("CompeOpt6") = PeriaParam.PriOrderName

            If BoolRet Then
                DsRalvaNia1.T_CompeParam.Rows.Add(paramRow)
            End If
            AddFlag = daCompeParamA.Update(DsRalvaNia1, "T_CompeParam")
            ScCompeParamUpdate = True

        Catch ex As Exception
            MsgBox("登録が正常に終了しませんでした。", , Err.Description)
            ScCompeParamUpdate = False
        End Try
    End Function

    '   スコア、またはパットが入力されていないかを調べる
    Private Function ScCheckScPtInput() As Boolean
        Dim I As Integer

        ScCheckScPtInput = False
        For I = 0 To 17
            If IsNumeric(txtSc(I).Text) Or IsNumeric(txtPt(I).Text) Then
                ScCheckScPtInput = True
            End If
        Next I
        For I = 0 To 5
            If IsNumeric(txtScSum(I).Text) Then
                ScCheckScPtInput = True
            End If
        Next I
    End Function

    ''' <summary>
    ''' Clicking an empty club name starts a new round; a filled name cannot be edited here. The
    ''' message names the new-round button, with wording that depends on whether a saved round is
    ''' loaded.
    ''' </summary>
    Private Sub txtScClubName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtScClubName.Click
        If txtScClubName.Text = "" Then
            SetNewPlayInfoData()
        Else
            If PlayInfoCurrentID > 0 Then
                MsgBox("ゴルフ場名の変更はできません。" + Chr(13) + Chr(10) + _
                        "「" + CourseInputBtnName + "」ボタンで新規入力ができます。")
            Else
                MsgBox("ゴルフ場名の変更はできません。" + Chr(13) + Chr(10) + _
                        "「" + CourseInputBtnName + "」ボタンを押して下さい。")

            End If


        End If

    End Sub

    ''' <summary>
    ''' Only a player whose T_Meibo row has MainUser set may start a new round. In mode 3 the user
    ''' also confirms the competition name before starting.
    ''' </summary>
    Private Sub btnNewPlayInfoData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewPlayInfoData.Click
        Dim MbName() As DataRow
        Dim Buf As String
        Dim MsgStr As String

        MbName = DsRalvaNia1.T_Meibo.Select( _
            "(Name = '" + cmbScPlayerName.Text.Replace("'", "''") + "')" _
            , "")
        If MbName.Length <= 0 OrElse Not CBool(MbName(0).Item("MainUser")) Then
            If UserDataMode = 3 Then
                MsgStr = "ゴルフ場、プレイ日などの変更は、プレイヤ名が [COMPE] の時のみ有効です。"
            Else
                MsgStr = "ゴルフ場、同伴者などの変更は、プレイヤ名が" + GetCurMbUserName() + "の時のみ有効です。"
            End If

            MsgBox(MsgStr)
            Exit Sub
        End If

        '   uDataMode = 3 Compe で、ラウンド名からキャンセルされ他場合の処理
        If UserDataMode = 3 Then

            Buf = GetCurMbCompeName()
            If MsgBox("「" + Buf + "」 の新しいラウンドです。", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
        End If
        '-----------
        SetNewPlayInfoData()
        ' Set after SetNewPlayInfoData, which clears the flag itself, so the new round is saved
        ' when the user moves to another round.
        PlayDataChangedFlag = True

    End Sub
    ''' <summary>
    ''' Runs the club-picker dialog and, if the chosen club resolves to a name, resets the score
    ''' screen for that club in the -2 new-round state. Cancel clears the warning and returns with
    ''' the change flag still False.
    ''' </summary>
    Private Sub SetNewPlayInfoData()

        Dim Furigana As String
        Dim ClubName As String
        Dim diaClubName As frmClubNameDia
        Dim PlyInfoRow As DataRow

        diaClubName = New frmClubNameDia
        ClubName = ""
        Furigana = ""
        ScPlayInfoUpdate(0)
        PlayDataChangedFlag = False

        PlyInfoRow = DsRalvaNia1.T_Init.Rows.Item(0)
        ' Seeds HomeCourseId from IniOpt16 only when the stored value is numeric and not negative.
        If IsNumeric(PlyInfoRow.Item("IniOpt16")) AndAlso CInt(PlyInfoRow.Item("IniOpt16")) >= 0 Then
            HomeCourseId = PlyInfoRow.Item("IniOpt16")
        End If
        ' The dialog reads the course list through this shared module field.
        Module1.dvPub = dvCourseInfo
        diaClubName.ShowDialog()
        If diaClubName.DialogResult = Windows.Forms.DialogResult.Cancel Then
            lblScWarning.Text = ""
            diaClubName.Dispose()
            Exit Sub
        End If
        ' Writes HomeCourseId back to T_Init after the dialog closes, before the chosen club is
        ' applied.
        If IsNumeric(HomeCourseId) AndAlso (HomeCourseId >= 0) Then
            PlyInfoRow = DsRalvaNia1.T_Init.Rows.Item(0)
            PlyInfoRow.Item("IniOpt16") = CStr(HomeCourseId)
            daInitA.Update(DsRalvaNia1, "T_Init")
        End If

        If ScGetClubNameANDFuriganaFromClubID(ClubName, Furigana, diaClubName.DiaCurrentClubID) Then
            ScInitGamen()
            ScCurrentClubID = diaClubName.DiaCurrentClubID
            txtScClubName.Text = ClubName
            ScSetGreenTeeCourseName()
            ScSetCourseData(-1)
            ' The -2 new-round state is entered only for a positive club ID.
            If ScCurrentClubID > 0 Then
                ScSetPlayInfoCurrentID(-2)
                ScReadNoEdit = False
            End If
            InitCompeParam()

        End If
        diaClubName.Dispose()
        If Trim(txtScClubName.Text) <> "" Then
            lblScWarning.Text = "新規のプレイデータの入力ができます。"
        End If
        If UserDataMode = 3 Then
            chkScSetCompe.Checked = True
        Else
            chkScSetCompe.Checked = False

        End If
        ' Applies the competition checkbox state set just above.
        ScSetCompeCkeckChange()

        EnSameDateEntry = False
        lblPlayInfoUpdateState.Text = ""
        '----------------
        InhPlayDataChangedFlag = True
        txtSc(0).Select()
        InhPlayDataChangedFlag = False
        '----------------
        CurScTxt = txtSc(0)
        ScPlayInfoUpdate(0)

        NewMemberSetFlag = PlayInfoCurrentID
    End Sub
    ''' <summary>
    ''' Stores the ID and adjusts the screen for it. Values other than -1, -2 or a positive number
    ''' (for example 0) only store the ID.
    ''' </summary>
    Private Sub ScSetPlayInfoCurrentID(ByVal CurrentID As Integer)
        '  -1 のとき、新規 今から入力　の場合
        '  -2 のとき、新規 指定したゴルフ場の新規入力の場合
        '  +数 のとき、入力済みのIDを表わす
        PlayInfoCurrentID = CurrentID
        If CurrentID = -1 Then
            lblPlayInfoUpdateState.Text = ""
            dtpScDate.Enabled = False
            ChangeClubNameColor(False)
        ElseIf CurrentID = -2 Then
            lblPlayInfoUpdateState.Visible = False
            dtpScDate.Enabled = True
            ChangeClubNameColor(True)
        ElseIf CurrentID > 0 Then
            If ScReadNoEdit Then
                lblScWarning.Text = "データの変更はできません。"
            End If
            lblPlayInfoUpdateState.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Light green marks a new round whose club was just chosen; grey marks the idle, disabled
    ''' state.
    ''' </summary>
    Private Sub ChangeClubNameColor(ByVal NewRoundFlag As Boolean)

        If NewRoundFlag Then
            txtScClubName.BackColor = Color.LightGreen
            txtScClubName.ForeColor = Color.Black
        Else
            txtScClubName.BackColor = Color.LightGray
            txtScClubName.ForeColor = Color.Gray
        End If

    End Sub
    ''' <summary>
    ''' Loads the clicked round. In mode 3 the competition box is checked before reading; the row
    ''' label shows the 1-based row.
    ''' </summary>
    Private Sub dgrdPlayInfo_MouseUP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgrdPlayInfo.MouseUp
        Dim Row As Integer

        Row = dgrdPlayInfo.CurrentCell.RowNumber

        Me.Cursor = Cursors.WaitCursor
        If UserDataMode = 3 Then
            '   'Compe データは、保存して他ラウンドへできないようにしておく
            chkScSetCompe.Checked = True
        End If
        ScReadDgrdPlayInfo(Row)
        lblPlayInfoCurRow.Text = Row + 1
        ScSetPlayerNameCombo()
        Me.Cursor = Cursors.Default

    End Sub

    Public Sub btnMovePlayBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMovePlayBack.Click
        MoveToNextRound()
    End Sub
    ''' <summary>
    ''' Steps one row back in dvPlayInfo. CurRow is also the 1-based number of the new row, so from
    ''' row 3 it loads row 2 and shows "3". At the first row it only refreshes the player combo.
    ''' </summary>
    Public Sub MoveToNextRound()
        Dim CurRow As Integer
        CurRow = dgrdPlayInfo.CurrentCell.RowNumber
        If CurRow > 0 Then
            ScReadDgrdPlayInfo(CurRow - 1)
            lblPlayInfoCurRow.Text = CurRow
        End If
        ScSetPlayerNameCombo()
    End Sub

    Private Sub btnMovePlayNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMovePlayNext.Click
        MoveToLastRound()
    End Sub
    ''' <summary>
    ''' Steps one row forward; from row 3 it loads row 4 and shows "5" (1-based). At the last row it
    ''' only refreshes the player combo.
    ''' </summary>
    Public Sub MoveToLastRound()
        Dim CurRow As Integer
        CurRow = dgrdPlayInfo.CurrentCell.RowNumber
        If CurRow < dvPlayInfo.Count - 1 Then
            ScReadDgrdPlayInfo(CurRow + 1)
            lblPlayInfoCurRow.Text = CurRow + 2
        End If
        ScSetPlayerNameCombo()
    End Sub

    '   dvPlayInfo　のデータをスコア画面に表示する
    Private Sub ScReadDgrdPlayInfo(ByVal CurRowN As Integer)
        Dim I As Integer
        Dim CurrentID As Integer


        Try
            If Not (ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics) Then
                lblScWarning.Text = "入力データの変更や追加ができます。"
            End If

            If dvPlayInfo.Count = 0 Then Exit Sub

            If CurRowN < 0 Then
                Beep()
                Exit Sub
            End If

            dgrdPlayInfoSelect(CurRowN)

            CurrentID = dvPlayInfo(CurRowN)("ID") ' CurrentID 現在のゴルフ場のID　ただし新規は -1

            If PlayDataChangedFlag AndAlso Not (ScorePageFromMeibo Or ScorePageFromCourse Or ScorePageFromStatics) Then
                ScPlayInfoUpdate(False)
            End If

            dgrdPlayInfo.Select()
            PlayDataChangedFlag = False
            ScReadNoEdit = False
            ScReadPlayInfo(CurrentID)

            For I = 0 To dvPlayInfo.Count - 1
                If CInt(dvPlayInfo(I).Item("ID")) = CurrentID Then Exit For
            Next I
            dgrdPlayInfoSelect(I)


            ' Outside mode 3, a checked competition box is cleared and the private grid style is
            ' restored.
            If UserDataMode <> 3 AndAlso chkScSetCompe.Checked = True Then

                chkScSetCompe.Checked = False
                ScSetPrivateDatagridStyle()
            End If

            ScSetCompeCkeckChange()
            PlayDateBeforeChange = dtpScDate.Value
            EnSameDateEntry = True

            '----------------------------------------------------
            CurScTxt = txtSc(0)
            Call SetSoftKbCurValue()

        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Passes every round ID of dvPlayInfo in view order, plus the current row index, to the photo
    ''' dialog through shared fields, then shows the dialog modally. An empty view opens nothing.
    ''' </summary>
    Private Sub btnShowPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowPhoto.Click
        Dim newFrm As frmShowPhoto
        Dim CurRow As Integer
        Dim I As Integer

        CurRow = dgrdPlayInfo.CurrentCell.RowNumber
        If dvPlayInfo.Count < 1 Then Exit Sub
        ReDim PlayInfoIDArr(dvPlayInfo.Count - 1)
        For I = 0 To dvPlayInfo.Count - 1
            PlayInfoIDArr(I) = dvPlayInfo(I).Item("ID")
        Next I
        CurPhotoN = dgrdPlayInfo.CurrentCell.RowNumber
        newFrm = New frmShowPhoto
        newFrm.ShowDialog()
        newFrm.Dispose()

    End Sub


End Class
