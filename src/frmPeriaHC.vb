' A dialog for editing the shared PeriaParam settings of a competition: handicap mode, hidden
' holes, maximum handicap, per-hole stroke limit, tie-break priority and start-time grouping. Load
' builds 18 read-only par boxes and 18 hole check boxes at run time, then copies PeriaParam into
' the controls. The set button validates the controls, writes them back into PeriaParam and closes
' with OK; cancel writes nothing. The mode radio handlers enable or hide dependent panels, and the
' auto-set button picks hidden holes at random by par and half. Throughout, hole index 0–8 is the
' front nine and 9–17 the back nine, and each par is read from PeriaParam.CourseInfo at that
' index.
Option Compare Text

Public Class frmPeriaHC

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the 18 par boxes built in Load; box h shows PeriaParam.CourseInfo(h).
    ''' </summary>
    Private txtCoursePar As TextBoxArrayOnPanel
    ''' <summary>
    ''' Check box h marks hole index h as hidden; it is loaded from and saved to
    ''' PeriaParam.HdcpHall(h) and is read by both the set and auto-set handlers.
    ''' </summary>
    Private chkPeriaHall As CheckBoxArrayOnPanel

    Private frmG As New frmRalvaNia

    ''' <summary>
    ''' Runs on every close, including after set and cancel, and reminds the user to refresh the
    ''' score table unless the global CurHdcpMode holds 10, the same code this form stores for
    ''' rbtnPeModeNone.
    ''' </summary>
    Private Sub frmPeriaHC_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If CurHdcpMode <> 10 Then
            MsgBox("設定を終了します。コンペ成績表は「表示更新」ボタンで再表示して下さい。")
        End If
    End Sub

    ''' <summary>
    ''' Builds the hole rows, then copies each PeriaParam value into its control; any exception is
    ''' shown and the form stays open with whatever was filled so far.
    ''' </summary>
    Private Sub frmPeriaHC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim PeParprm_max_wd As Integer = 30 '- 表のＰ！Ｒ値セルの幅（ピクセル) -
        Dim PeParpwrm_higt As Integer = 20 '- Ｐ！ｒ値のセルの高さ（ピクセル) -
        Dim mergin As Integer = 5 '- Ｐ！Ｒ値のセル同士の隙間 -
        Dim space_Ltwd As Integer = 10 '- 表のホール数字とＰ！Ｒ値の間の隙間）-
        Dim chkbx_wd As Integer = 15
        Dim chkbx_higt As Integer = 15
        ' The check-box pitch equals the par-box pitch (30 + 5 = 35 px), so each box lines up
        ' under its par. The half width is 7.5, which the Integer assignment rounds to 8, centring
        ' the 15 px box within the 30 px par box.
        Dim ChkBxGap As Integer = PeParprm_max_wd + mergin
        Dim chkbx_Gap_harf As Integer = chkbx_wd / 2
        Dim h As Integer
        Try
            txtCoursePar = New TextBoxArrayOnPanel(pnlPar)
            ' The panel is emptied before the loop below creates the boxes through the array.
            pnlPar.Controls.Clear()
            chkPeriaHall = New CheckBoxArrayOnPanel(pnlPeriaHall)
            pnlPeriaHall.Controls.Clear()

            For h = 0 To 17
                txtCoursePar.AddNewTextBox()
                txtCoursePar(h).Size = New Size(PeParprm_max_wd, PeParpwrm_higt)
                ' The front nine sit at x = h*35. The back nine get an extra 10 px gap, so h=8 is
                ' at 280 and h=9 at 325 rather than 315.
                If h <= 8 Then
                    txtCoursePar(h).Left = h * (mergin + PeParprm_max_wd)
                Else
                    txtCoursePar(h).Left = h * (mergin + PeParprm_max_wd) + space_Ltwd
                End If
                txtCoursePar(h).Top = 0
                txtCoursePar(h).TextAlign = HorizontalAlignment.Center
                txtCoursePar(h).MaxLength = 2
                txtCoursePar(h).ReadOnly = True
                txtCoursePar(h).BackColor = Color.LightGray
                txtCoursePar(h).TabStop = False
                txtCoursePar(h).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)

                txtCoursePar(h).Text = PeriaParam.CourseInfo(h)

                chkPeriaHall.AddNewCheckBox()
                chkPeriaHall(h).Size = New Size(chkbx_wd, chkbx_higt)
                ' Same pitch plus the 8 px centring offset: h=0 is at 8, and h=9 is at 9*35+10+8 =
                ' 333.
                If h <= 8 Then
                    chkPeriaHall(h).Left = h * ChkBxGap + chkbx_Gap_harf
                Else
                    chkPeriaHall(h).Left = h * ChkBxGap + space_Ltwd + chkbx_Gap_harf
                End If
                chkPeriaHall(h).Top = 0
                chkPeriaHall(h).BackColor = Color.LightGray
                chkPeriaHall(h).TabStop = False
            Next h

            dtpTopStartTime.ShowUpDown = True       '時間設定のUPDOWN表示
            dtpTopStartTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
            dtpTopStartTime.CustomFormat = "HH:mm"                  '時刻表示の書式を設定
            dtpInTopStartTime.ShowUpDown = True     '時間設定のUPDOWN表示
            dtpInTopStartTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
            dtpInTopStartTime.CustomFormat = "HH:mm"                '時刻表示の書式を設定

            txtCompeName.Text = PeriaParam.CompeName
            ' CourseInfo entries 19 and 20 hold the front and back course names; 0–17 are the hole
            ' pars.
            txtPe_FrontCourse.Text = PeriaParam.CourseInfo(19)
            txtPe_BackCourse.Text = PeriaParam.CourseInfo(20)

            ' Option Compare Text makes this match "in" in any case. The other layout moves
            ' pnlPeHall1 onto pnlPeHall10's position, so either panel appears in the same spot.
            If txtPe_BackCourse.Text = "IN" Then
                pnlPeHall1.Visible = False
                pnlPeHall10.Visible = True

            Else
                pnlPeHall1.Visible = True
                pnlPeHall10.Visible = False
                pnlPeHall1.Left = pnlPeHall10.Left
                pnlPeHall1.Top = pnlPeHall10.Top
            End If

            ' Codes 0–6 and 10 each select one radio; any other stored value leaves the mode
            ' radios as designed.
            If PeriaParam.HdcpMode = 0 Then
                rbtnPeMode0.Checked = True
            ElseIf PeriaParam.HdcpMode = 1 Then
                rbtnPeMode1.Checked = True
            ElseIf PeriaParam.HdcpMode = 2 Then
                rbtnPeMode2.Checked = True
            ElseIf PeriaParam.HdcpMode = 3 Then
                rbtnPeMode3.Checked = True
            ElseIf PeriaParam.HdcpMode = 4 Then
                rbtnPeMode4.Checked = True
            ElseIf PeriaParam.HdcpMode = 5 Then
                rbtnPeMode5.Checked = True
            ElseIf PeriaParam.HdcpMode = 6 Then
                rbtnPeMode6.Checked = True
            ElseIf PeriaParam.HdcpMode = 10 Then
                rbtnPeModeNone.Checked = True
            End If
            ' Checked is set in code here, which raises no Click, so rbtnPeMode_Click does not run
            ' and its enable rule is repeated. For mode 10 neither branch runs and the panel keeps
            ' its designer state.
            If rbtnPeMode0.Checked Or rbtnPeMode1.Checked Or rbtnPeMode2.Checked Then
                pnlPeHdcpHall.Enabled = False
            ElseIf rbtnPeMode3.Checked Or rbtnPeMode4.Checked Or rbtnPeMode5.Checked Or rbtnPeMode6.Checked Then
                pnlPeHdcpHall.Enabled = True
            End If

            For h = 0 To 17
                If PeriaParam.HdcpHall(h) Then
                    chkPeriaHall(h).Checked = True
                Else
                    chkPeriaHall(h).Checked = False
                End If
            Next h

            txtPeMaxHc.Text = PeriaParam.MaxHdcp

            ' This is the same visibility rule rbtnPeMode_Click applies on user clicks.
            If UserDataMode = 3 And (rbtnPeMode1.Checked Or rbtnPeMode2.Checked) Then
                pnlAdjustHdcp.Visible = True
            Else
                pnlAdjustHdcp.Visible = False
            End If
            chkAdjustTeeHdcp.Checked = PeriaParam.AdjustTeeHDCP
            chkCompeShowScrParDif.Checked = PeriaParam.ShowScrParDif
            chkReOrderHideHall.Checked = PeriaParam.ReOrderHideHall

            ' StrkLimit packs three choices into one number. A value above -10 is "double par
            ' plus" that value (2 gives 2). Exactly -30 means triple. Below -31 is "par plus n"
            ' stored as -(n+40), so -43 gives n = 3. Anything else, such as the -20 saved by
            ' default, is plain double par.
            Dim lmt As Integer = PeriaParam.StrkLimit
            If lmt > -10 Then
                rbtnPeDblPlusCut.Checked = True
                txtPeDblParPlusCut.Text = lmt
            ElseIf lmt = -30 Then
                rbtnPeTriplCut.Checked = True
            ElseIf lmt < -31 Then
                rbtnPeParPlusCut.Checked = True
                txtPeParPlusCut.Text = -(lmt + 40)
            Else
                rbtnPeDblParCut.Checked = True
            End If

            ' If mode 0 was loaded, rbtnPeMode0_CheckedChanged has already checked
            ' rbtnPeMatchPrior and hidden the three gross options; the stored priority is then
            ' applied over that.
            If PeriaParam.Priority = 0 Then
                rbtnPeAgePrior.Checked = True
            ElseIf PeriaParam.Priority = 1 Then
                rbtnPeGrossPrior.Checked = True
            ElseIf PeriaParam.Priority = 2 Then
                rbtnPeFemailPrior.Checked = True
            ElseIf PeriaParam.Priority = 3 Then
                rbtnPeMatchPrior.Checked = True
            ElseIf PeriaParam.Priority = 4 Then
                rbtnPeGrossFemailPrior.Checked = True
            ElseIf PeriaParam.Priority = 5 Then
                rbtnPeGrossMatchPrior.Checked = True
            End If

            txtPriOrderName.Text = PeriaParam.PriOrderName

            If UserDataMode = 3 Then
                pnlCompeStartTime.Visible = True
            Else
                pnlCompeStartTime.Visible = False
            End If
            dtpTopStartTime.Text = PeriaParam.OutStartTime
            dtpInTopStartTime.Text = PeriaParam.InStartTime
            txtStartTimeStep.Text = PeriaParam.StartTimeStep
            ' Values other than 1–3 fall back to group mode 1, matching the save rule.
            If PeriaParam.GrpMode = 1 Then
                rbtnGrpMode1.Checked = True
            ElseIf PeriaParam.GrpMode = 2 Then
                rbtnGrpMode2.Checked = True
            ElseIf PeriaParam.GrpMode = 3 Then
                rbtnGrpMode3.Checked = True
            Else
                rbtnGrpMode1.Checked = True
            End If

            ToolTipPeria.SetToolTip(lblCompePeriaTitle, "コンペ成績表の印刷のタイトルを入力します。")
            ToolTipPeria.SetToolTip(chkAdjustTeeHdcp, "「JGAHDCP」、「仲間内HDCP」の競技方式では、HDCP値が使用ティー、スロープレートで調整されますが、ここにチェックを入れると、調整されません。")
            ToolTipPeria.SetToolTip(rbtnPeMode6, "新ペリア方式などで、PAR4ホールの数が足りない場合などに使用します。" & ControlChars.CrLf & _
                                "隠しホールは手動で設定します。")
            ToolTipPeria.SetToolTip(btnPeriaAutoSet, "隠しホールが乱数で設定されます。手動で設定することもできます。")
            ToolTipPeria.SetToolTip(btnPeriaChkReset, "隠しホールの設定をリセットします。")
            ToolTipPeria.SetToolTip(lblPeriaCoursePar, "プレイするコースのPAR値です。")
            ToolTipPeria.SetToolTip(lblPeriaMaxCut, "１ホールの打数を制限します。")
            ToolTipPeria.SetToolTip(lblPeMaxHc, "隠しホール方式で算出される HDCP値の最大値を設定します。")
            ToolTipPeria.SetToolTip(lblPeriaSameNetPrior, "NET値が同じ場合に順位を決める方法を設定します。")
            ToolTipPeria.SetToolTip(rbtnPeMatchPrior, "「マッチング」；後半９ホールの打数が少ない方を上位とする。" & ControlChars.CrLf & _
                                    "「カウントバック」；１８ホールからさかのぼり打数が少ない方を上位とする。")
            ToolTipPeria.SetToolTip(txtPriOrderName, "複数名の場合、上位とする順番に記入します。")
            ToolTipPeria.SetToolTip(lblCompeStartTime, "「メンバ登録」で、組合わせを自動作成する場合、スタート時刻を算出するための設定です。")

        Catch ex As Exception
            ' The empty first argument leaves the message body blank; the error description
            ' appears as the box title.
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' All checks run first: a mode must be chosen, the maximum handicap must be valid, the hidden
    ''' holes must match the mode, and the stroke-limit text must be numeric. PeriaParam is written
    ''' only after every check passes, and then the form closes with OK.
    ''' </summary>
    Private Sub btnPeriaSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPeriaSet.Click
        Dim h As Integer
        Dim sum_par3 As Integer = 0
        Dim sum_par4 As Integer = 0
        Dim sum_par5 As Integer = 0
        Dim sum_parall As Integer = 0
        Dim front_par3 As Integer = 0
        Dim front_par4 As Integer = 0
        Dim front_par5 As Integer = 0

        Try
            If rbtnPeModeNone.Checked Then
                MsgBox("競技方式を設定して下さい。")
                Exit Sub
            End If

            ' OrElse keeps CInt from running on non-numeric text. A value such as "3.6" passes and
            ' is stored as typed.
            If Not IsNumeric(txtPeMaxHc.Text) OrElse CInt(txtPeMaxHc.Text) < 0 Then
                MsgBox("最大HDCPの値が異常です。")
                Exit Sub
            End If

            ' Only checked holes are counted. The three counters take pars 3, 4 and 5 only, while
            ' sum_parall adds any par value. A non-numeric par makes CInt throw, and the Catch
            ' handles it.
            For h = 0 To 17
                If chkPeriaHall(h).Checked Then
                    Select Case CInt(PeriaParam.CourseInfo(h))
                        Case 3
                            sum_par3 = sum_par3 + 1
                            If h <= 8 Then front_par3 = front_par3 + 1
                        Case 4
                            sum_par4 = sum_par4 + 1
                            If h <= 8 Then front_par4 = front_par4 + 1
                        Case 5
                            sum_par5 = sum_par5 + 1
                            If h <= 8 Then front_par5 = front_par5 + 1
                    End Select
                    sum_parall = sum_parall + CInt(PeriaParam.CourseInfo(h))
                End If
            Next h
            ' Modes 3–6 need at least one hidden hole; a zero par total means none is checked.
            ' Modes 0–2 skip every composition check.
            If (rbtnPeMode3.Checked Or rbtnPeMode4.Checked Or rbtnPeMode5.Checked Or rbtnPeMode6.Checked) AndAlso sum_parall = 0 Then
                MsgBox("隠しホールを設定して下さい。（「隠しホールの自動設定」ボタンで設定できます。")
                Exit Sub
            End If
            If rbtnPeMode3.Checked Then
                ' Mode 3 needs one par 3, one par 4 and one par 5 in each half: two of each, with
                ' exactly one in the front. The total 3*2+4*2+5*2 = 24 also rejects extra checked
                ' holes of another par, which the counters ignore.
                If sum_par3 = 2 AndAlso sum_par4 = 2 AndAlso sum_par5 = 2 AndAlso front_par3 = 1 AndAlso front_par4 = 1 AndAlso front_par5 = 1 Then
                    If sum_parall = 24 Then
                    Else
                        GoTo SKIPError
                    End If
                Else
                    GoTo SKIPError
                End If
            ElseIf rbtnPeMode4.Checked Then
                ' Mode 4 needs 2 par 3s, 8 par 4s and 2 par 5s anywhere, totalling 6+32+10 = 48;
                ' no per-half split is checked.
                If sum_par3 = 2 AndAlso sum_par4 = 8 AndAlso sum_par5 = 2 Then
                    If sum_parall = 48 Then
                    Else
                        GoTo SKIPError
                    End If
                Else
                    GoTo SKIPError
                End If
            ElseIf rbtnPeMode5.Checked Then
                ' Mode 5 needs 2 par 3s, 5 par 4s and 2 par 5s, totalling 6+20+10 = 36. Mode 6
                ' passes with any non-empty set.
                If sum_par3 = 2 AndAlso sum_par4 = 5 AndAlso sum_par5 = 2 Then
                    If sum_parall = 36 Then
                    Else
                        GoTo SKIPError
                    End If
                Else
                    GoTo SKIPError
                End If
            ElseIf rbtnPeMode6.Checked Then
            End If

            ' Only the text box of the selected stroke-limit option is checked.
            If (rbtnPeDblPlusCut.Checked AndAlso Not IsNumeric(txtPeDblParPlusCut.Text)) OrElse (rbtnPeParPlusCut.Checked AndAlso Not IsNumeric(txtPeParPlusCut.Text)) Then
                MsgBox("打数制限の値が異常です。")
                Exit Sub
            End If

            If rbtnPeMode0.Checked Then
                PeriaParam.HdcpMode = 0
            ElseIf rbtnPeMode1.Checked Then
                PeriaParam.HdcpMode = 1
            ElseIf rbtnPeMode2.Checked Then
                PeriaParam.HdcpMode = 2
            ElseIf rbtnPeMode3.Checked Then
                PeriaParam.HdcpMode = 3
            ElseIf rbtnPeMode4.Checked Then
                PeriaParam.HdcpMode = 4
            ElseIf rbtnPeMode5.Checked Then
                PeriaParam.HdcpMode = 5
            ElseIf rbtnPeMode6.Checked Then
                PeriaParam.HdcpMode = 6
            ElseIf rbtnPeModeNone.Checked Then
                PeriaParam.HdcpMode = 10
            End If

            ' Hidden holes are saved for every mode, including 0–2, whose hole panel is disabled.
            For h = 0 To 17
                If chkPeriaHall(h).Checked Then
                    PeriaParam.HdcpHall(h) = True
                Else
                    PeriaParam.HdcpHall(h) = False
                End If

            Next h
            PeriaParam.MaxHdcp = txtPeMaxHc.Text
            PeriaParam.ShowScrParDif = chkCompeShowScrParDif.Checked
            PeriaParam.ReOrderHideHall = chkReOrderHideHall.Checked
            PeriaParam.AdjustTeeHDCP = chkAdjustTeeHdcp.Checked
            ' PeriPar is the par total of the checked holes, for example 24 for a valid mode-3
            ' set.
            PeriaParam.PeriPar = sum_parall

            PeriaParam.CompeName = txtCompeName.Text

            ' This is the inverse of the Load encoding. "Par plus 3" is stored as -(3+40) = -43,
            ' which Load turns back into 3. The round trip holds only while the stored value stays
            ' below -31, i.e. for n of -8 or more; a "double par plus" value must stay above -10
            ' to reload as that option.
            If rbtnPeDblPlusCut.Checked Then
                PeriaParam.StrkLimit = txtPeDblParPlusCut.Text
            ElseIf rbtnPeTriplCut.Checked Then
                PeriaParam.StrkLimit = -30
            ElseIf rbtnPeParPlusCut.Checked Then
                PeriaParam.StrkLimit = -(CInt(txtPeParPlusCut.Text) + 40)
            Else
                PeriaParam.StrkLimit = -20
            End If

            If rbtnPeAgePrior.Checked Then
                PeriaParam.Priority = 0
            ElseIf rbtnPeGrossPrior.Checked Then
                PeriaParam.Priority = 1
            ElseIf rbtnPeFemailPrior.Checked Then
                PeriaParam.Priority = 2
            ElseIf rbtnPeMatchPrior.Checked Then
                PeriaParam.Priority = 3
            ElseIf rbtnPeGrossFemailPrior.Checked Then
                PeriaParam.Priority = 4
            ElseIf rbtnPeGrossMatchPrior.Checked Then
                PeriaParam.Priority = 5
            End If

            If txtPriOrderName.Text.Trim <> "" Then
                ' Japanese commas become ASCII commas and ASCII spaces are removed, so "A、 B" is
                ' stored as "A,B".
                PeriaParam.PriOrderName = Replace(txtPriOrderName.Text.Trim, "、", ",")
                PeriaParam.PriOrderName = Replace(PeriaParam.PriOrderName.Trim, " ", "")
            Else
                PeriaParam.PriOrderName = ""
            End If

            PeriaParam.OutStartTime = dtpTopStartTime.Text
            PeriaParam.InStartTime = dtpInTopStartTime.Text
            ' A non-numeric step is stored as 0; CInt rounds fractional input.
            If IsNumeric(txtStartTimeStep.Text) Then
                PeriaParam.StartTimeStep = CInt(txtStartTimeStep.Text)
            Else
                PeriaParam.StartTimeStep = 0
            End If
            If rbtnGrpMode1.Checked Then
                PeriaParam.GrpMode = 1
            ElseIf rbtnGrpMode2.Checked Then
                PeriaParam.GrpMode = 2
            ElseIf rbtnGrpMode3.Checked Then
                PeriaParam.GrpMode = 3
            Else
                PeriaParam.GrpMode = 1
            End If

            ' DialogResult is set before Close so the caller sees OK; FormClosing still runs
            ' afterwards.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
            Exit Sub
' This label is reached only by GoTo from the hidden-hole checks; the success path leaves at the
' Exit Sub above.
SKIPError:
            MsgBox("隠しホールの設定が正しくありません。")
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' On a form shown with ShowDialog, setting DialogResult closes it; nothing is written to
    ''' PeriaParam.
    ''' </summary>
    Private Sub btnPeriaCansel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPeriaCansel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Handles Click only, so it fires on user clicks and not when Load sets Checked.
    ''' rbtnPeModeNone is not wired here, so choosing it leaves both panels as they were.
    ''' </summary>
    Private Sub rbtnPeMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPeMode0.Click, rbtnPeMode1.Click, rbtnPeMode2.Click, rbtnPeMode3.Click, rbtnPeMode4.Click, rbtnPeMode5.Click, rbtnPeMode6.Click
        If rbtnPeMode0.Checked Or rbtnPeMode1.Checked Or rbtnPeMode2.Checked Then
            pnlPeHdcpHall.Enabled = False
        ElseIf rbtnPeMode3.Checked Or rbtnPeMode4.Checked Or rbtnPeMode5.Checked Or rbtnPeMode6.Checked Then
            pnlPeHdcpHall.Enabled = True
        End If
        If UserDataMode = 3 And (rbtnPeMode1.Checked Or rbtnPeMode2.Checked) Then
            pnlAdjustHdcp.Visible = True
        Else
            pnlAdjustHdcp.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Clears all 18 hidden-hole marks on screen; PeriaParam changes only if the set button is
    ''' pressed.
    ''' </summary>
    Private Sub btnPeriaChkReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPeriaChkReset.Click
        Dim h As Integer
        Try
            For h = 0 To 17
                chkPeriaHall(h).Checked = False
            Next h
        Catch ex As Exception
            MsgBox("", , Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, including when Load sets the radio. Entering
    ''' mode 0 hides the gross-based tie-breaks and forces match priority. Leaving it shows them
    ''' again but keeps the current priority.
    ''' </summary>
    Private Sub rbtnPeMode0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPeMode0.CheckedChanged
        If rbtnPeMode0.Checked Then
            rbtnPeGrossPrior.Visible = False
            rbtnPeGrossMatchPrior.Visible = False
            rbtnPeGrossFemailPrior.Visible = False
            rbtnPeMatchPrior.Checked = True
        Else
            rbtnPeGrossPrior.Visible = True
            rbtnPeGrossMatchPrior.Visible = True
            rbtnPeGrossFemailPrior.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Chooses hidden holes at random to satisfy the par mix the set button demands for modes 3–5,
    ''' and replaces every check box with the result.
    ''' </summary>
    Private Sub btnPeriaAutoSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPeriaAutoSet.Click
        Dim h As Integer
        Dim cnt As Integer
        Dim par3arr() As Integer
        Dim par3cnt As Integer
        Dim par4arr() As Integer
        Dim par4cnt As Integer
        Dim par5arr() As Integer
        Dim par5cnt As Integer
        Dim par4arr2() As Integer
        Dim Par4arr2cnt As Integer
        Dim par1arr() As Integer
        Dim par1cnt As Integer
        Dim par9arr() As Integer
        Dim par9cnt As Integer
        Dim par4allarr() As Integer
        Dim par4allcnt As Integer
        ' Masking to 31 bits keeps the Long tick count non-negative and within Integer range, so
        ' the assignment cannot overflow.
        Dim seed As Integer = Date.Now.Ticks And &H7FFFFFFFL
        Dim rnd As New Random(seed)
        Dim bAutoHdcp(17) As Boolean
        Dim HallNum As Integer

        Try
            If rbtnPeMode6.Checked Then
                MsgBox("この競技方式は自動ではで設定できません。")
                Exit Sub
            End If
            ' PAR3 ホールテーブル化 --------------------------------------------
            ReDim par3arr(0)
            ReDim par4arr(0)
            ReDim par5arr(0)
            par3cnt = 0
            par4cnt = 0
            par5cnt = 0
            ' Sorts the front nine by par. ReDim (0) leaves one slot even when nothing matches, so
            ' the count, not the array length, tells how many entries are real.
            For h = 0 To 8
                Select Case CInt(PeriaParam.CourseInfo(h))
                    Case 3
                        ReDim Preserve par3arr(par3cnt)
                        par3arr(par3cnt) = h
                        par3cnt = par3cnt + 1
                    Case 4
                        ReDim Preserve par4arr(par4cnt)
                        par4arr(par4cnt) = h
                        par4cnt = par4cnt + 1
                    Case 5
                        ReDim Preserve par5arr(par5cnt)
                        par5arr(par5cnt) = h
                        par5cnt = par5cnt + 1
                End Select
            Next h
            ReDim par1arr(0)
            ReDim par9arr(0)
            ReDim par4arr2(0)
            par1cnt = 0
            par9cnt = 0
            Par4arr2cnt = 0
            ' For the back nine, par1arr collects the par-3 holes, par9arr the par-4 holes and
            ' par4arr2 the par-5 holes.
            For h = 9 To 17
                Select Case CInt(PeriaParam.CourseInfo(h))
                    Case 3
                        ReDim Preserve par1arr(par1cnt)
                        par1arr(par1cnt) = h
                        par1cnt = par1cnt + 1
                    Case 4
                        ReDim Preserve par9arr(par9cnt)
                        par9arr(par9cnt) = h
                        par9cnt = par9cnt + 1
                    Case 5
                        ReDim Preserve par4arr2(Par4arr2cnt)
                        par4arr2(Par4arr2cnt) = h
                        Par4arr2cnt = Par4arr2cnt + 1
                End Select
            Next h


            ReDim par4allarr(0)
            par4allcnt = 0
            ' Collects the par-4 holes of all 18 holes for mode 5, which draws without regard to
            ' half.
            For h = 0 To 17
                If CInt(PeriaParam.CourseInfo(h)) = 4 Then
                    ReDim Preserve par4allarr(par4allcnt)
                    par4allarr(par4allcnt) = h
                    par4allcnt = par4allcnt + 1
                End If
            Next h

            ' These minimums mirror the set-button rules and keep every rnd.Next range below
            ' non-empty, so each draw lands on a real hole.
            If rbtnPeMode3.Checked Or rbtnPeMode4.Checked Or rbtnPeMode5.Checked Then
                If par3cnt < 1 Or par1cnt < 1 Or par5cnt < 1 Or Par4arr2cnt < 1 Then
                    MsgBox("この競技方式ではパー３とパー５のホールが、各ハーフに最低１ホールは必要です。")
                    Exit Sub
                End If
            End If
            If rbtnPeMode3.Checked Then
                If par4cnt < 1 Or par9cnt < 1 Then
                    MsgBox("この競技方式ではパー４のホールが、各ハーフに最低１ホールは必要です。")
                    Exit Sub
                End If
            End If
            If rbtnPeMode4.Checked Then
                If par4cnt < 4 Or par9cnt < 4 Then
                    MsgBox("この競技方式ではパー４のホールが、各ハーフに最低４ホールは必要です。")
                    Exit Sub
                End If
            End If
            If rbtnPeMode5.Checked Then
                If par4allcnt < 5 Then
                    MsgBox("この競技方式ではパー４のホールが、最低５ホールは必要です。")
                    Exit Sub
                End If
            End If

            For h = 0 To 17
                bAutoHdcp(h) = False
            Next h
            ' Next(0, n) returns 0 to n-1; with two par 3s, index 0 or 1 is picked. These four
            ' picks give one par 3 and one par 5 in each half.
            cnt = rnd.Next(0, par3cnt)
            bAutoHdcp(par3arr(cnt)) = True
            cnt = rnd.Next(0, par1cnt)
            bAutoHdcp(par1arr(cnt)) = True
            cnt = rnd.Next(0, par5cnt)
            bAutoHdcp(par5arr(cnt)) = True
            cnt = rnd.Next(0, Par4arr2cnt)
            bAutoHdcp(par4arr2(cnt)) = True

            ' Mode 3 adds one par 4 per half, giving the 2/2/2 mix with one of each in front.
            If rbtnPeMode3.Checked Then
                cnt = rnd.Next(0, par4cnt)
                bAutoHdcp(par4arr(cnt)) = True
                cnt = rnd.Next(0, par9cnt)
                bAutoHdcp(par9arr(cnt)) = True
            ElseIf rbtnPeMode4.Checked Then
                HallNum = 0
                ' Repeats draws until four distinct par 4s are marked in this half; this ends
                ' because at least four exist. The result is eight par 4s in total.
                Do While HallNum < 4
                    cnt = rnd.Next(0, par4cnt)
                    If Not bAutoHdcp(par4arr(cnt)) Then
                        bAutoHdcp(par4arr(cnt)) = True
                        HallNum = HallNum + 1
                    End If
                Loop
                HallNum = 0
                Do While HallNum < 4
                    cnt = rnd.Next(0, par9cnt)
                    If Not bAutoHdcp(par9arr(cnt)) Then
                        bAutoHdcp(par9arr(cnt)) = True
                        HallNum = HallNum + 1
                    End If
                Loop
            ElseIf rbtnPeMode5.Checked Then
                HallNum = 0
                ' Five distinct par 4s are drawn from the whole course, so they may fall unevenly
                ' between the halves.
                Do While HallNum < 5
                    cnt = rnd.Next(0, par4allcnt)
                    If Not bAutoHdcp(par4allarr(cnt)) Then
                        bAutoHdcp(par4allarr(cnt)) = True
                        HallNum = HallNum + 1
                    End If
                Loop
            End If

            ' Every box is overwritten, so any manual choices are discarded.
            For h = 0 To 17
                If bAutoHdcp(h) Then
                    chkPeriaHall(h).Checked = True
                Else
                    chkPeriaHall(h).Checked = False
                End If
            Next h
        Catch ex As Exception
            MsgBox("", , Err.Description)

        End Try
    End Sub

End Class
