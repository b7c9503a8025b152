Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.dgrdPlayName.HeaderFont = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.dgrdPlayName.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgrdPlayName.Location = New System.Drawing.Point(0, 40)
        Me.dgrdPlayName.Name = "dgrdPlayName"
        Me.dgrdPlayName.Size = New System.Drawing.Size(890, 32)
        Me.dgrdPlayName.TabIndex = 0
        Me.dgrdPlayName.TabStop = False
        '
        'btnPlayDataUpdate
        '
        Me.btnPlayDataUpdate.BackColor = System.Drawing.Color.DarkGreen
        Me.btnPlayDataUpdate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnPlayDataUpdate.ForeColor = System.Drawing.Color.White
        Me.btnPlayDataUpdate.Location = New System.Drawing.Point(217, 3)
        Me.btnPlayDataUpdate.Name = "btnPlayDataUpdate"
        Me.btnPlayDataUpdate.Size = New System.Drawing.Size(98, 23)
        Me.btnPlayDataUpdate.TabIndex = 11
        Me.btnPlayDataUpdate.TabStop = False
        Me.btnPlayDataUpdate.Text = "表示更新"
        Me.btnPlayDataUpdate.UseVisualStyleBackColor = False
        '
        'btnScDgrdShiftR
        '
        Me.btnScDgrdShiftR.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnScDgrdShiftR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnScDgrdShiftR.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScDgrdShiftR.Location = New System.Drawing.Point(932, 1)
        Me.btnScDgrdShiftR.Name = "btnScDgrdShiftR"
        Me.btnScDgrdShiftR.Size = New System.Drawing.Size(25, 23)
        Me.btnScDgrdShiftR.TabIndex = 14
        Me.btnScDgrdShiftR.TabStop = False
        Me.btnScDgrdShiftR.Text = "→"
        Me.btnScDgrdShiftR.UseVisualStyleBackColor = False
        Me.btnScDgrdShiftR.Visible = False
        '
        'btnScDgrdShiftL
        '
        Me.btnScDgrdShiftL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnScDgrdShiftL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnScDgrdShiftL.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScDgrdShiftL.Location = New System.Drawing.Point(957, 1)
        Me.btnScDgrdShiftL.Name = "btnScDgrdShiftL"
        Me.btnScDgrdShiftL.Size = New System.Drawing.Size(25, 23)
        Me.btnScDgrdShiftL.TabIndex = 15
        Me.btnScDgrdShiftL.TabStop = False
        Me.btnScDgrdShiftL.Text = "←"
        Me.btnScDgrdShiftL.UseVisualStyleBackColor = False
        Me.btnScDgrdShiftL.Visible = False
        '
        'lblScPageTitle
        '
        Me.lblScPageTitle.AutoSize = True
        Me.lblScPageTitle.BackColor = System.Drawing.Color.LightCyan
        Me.lblScPageTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScPageTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScPageTitle.Location = New System.Drawing.Point(16, 2)
        Me.lblScPageTitle.Name = "lblScPageTitle"
        Me.lblScPageTitle.Size = New System.Drawing.Size(15, 14)
        Me.lblScPageTitle.TabIndex = 290
        Me.lblScPageTitle.Text = " "
        Me.lblScPageTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblScPageTitle.Visible = False
        '
        'pnlScMemo
        '
        Me.pnlScMemo.BackColor = System.Drawing.Color.Silver
        Me.pnlScMemo.Controls.Add(Me.txtScMemo)
        Me.pnlScMemo.Location = New System.Drawing.Point(761, 232)
        Me.pnlScMemo.Name = "pnlScMemo"
        Me.pnlScMemo.Size = New System.Drawing.Size(360, 69)
        Me.pnlScMemo.TabIndex = 289
        '
        'txtScMemo
        '
        Me.txtScMemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtScMemo.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtScMemo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtScMemo.Location = New System.Drawing.Point(2, 3)
        Me.txtScMemo.Multiline = True
        Me.txtScMemo.Name = "txtScMemo"
        Me.txtScMemo.Size = New System.Drawing.Size(352, 19)
        Me.txtScMemo.TabIndex = 7
        Me.txtScMemo.TabStop = False
        '
        'pnlScPlayerCmb
        '
        Me.pnlScPlayerCmb.BackColor = System.Drawing.Color.Honeydew
        Me.pnlScPlayerCmb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScPlayerCmb.Controls.Add(Me.chkScPlayerAiueo)
        Me.pnlScPlayerCmb.Controls.Add(Me.lblScPlayerName)
        Me.pnlScPlayerCmb.Controls.Add(Me.cmbScPlayerName)
        Me.pnlScPlayerCmb.Location = New System.Drawing.Point(3, 208)
        Me.pnlScPlayerCmb.Name = "pnlScPlayerCmb"
        Me.pnlScPlayerCmb.Size = New System.Drawing.Size(163, 43)
        Me.pnlScPlayerCmb.TabIndex = 287
        '
        'chkScPlayerAiueo
        '
        Me.chkScPlayerAiueo.BackColor = System.Drawing.Color.Honeydew
        Me.chkScPlayerAiueo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkScPlayerAiueo.ForeColor = System.Drawing.Color.Black
        Me.chkScPlayerAiueo.Location = New System.Drawing.Point(90, 2)
        Me.chkScPlayerAiueo.Name = "chkScPlayerAiueo"
        Me.chkScPlayerAiueo.Size = New System.Drawing.Size(64, 16)
        Me.chkScPlayerAiueo.TabIndex = 284
        Me.chkScPlayerAiueo.TabStop = False
        Me.chkScPlayerAiueo.Text = "50音順"
        Me.chkScPlayerAiueo.UseVisualStyleBackColor = False
        '
        'lblScPlayerName
        '
        Me.lblScPlayerName.BackColor = System.Drawing.Color.Transparent
        Me.lblScPlayerName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblScPlayerName.ForeColor = System.Drawing.Color.Black
        Me.lblScPlayerName.Location = New System.Drawing.Point(5, 1)
        Me.lblScPlayerName.Name = "lblScPlayerName"
        Me.lblScPlayerName.Size = New System.Drawing.Size(73, 16)
        Me.lblScPlayerName.TabIndex = 283
        Me.lblScPlayerName.Text = "プレイヤ名"
        Me.lblScPlayerName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbScPlayerName
        '
        Me.cmbScPlayerName.BackColor = System.Drawing.Color.LightGreen
        Me.cmbScPlayerName.DropDownHeight = 500
        Me.cmbScPlayerName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScPlayerName.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbScPlayerName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmbScPlayerName.FormattingEnabled = True
        Me.cmbScPlayerName.IntegralHeight = False
        Me.cmbScPlayerName.Location = New System.Drawing.Point(3, 19)
        Me.cmbScPlayerName.Name = "cmbScPlayerName"
        Me.cmbScPlayerName.Size = New System.Drawing.Size(151, 21)
        Me.cmbScPlayerName.TabIndex = 282
        Me.cmbScPlayerName.TabStop = False
        '
        'pnlScHead
        '
        Me.pnlScHead.Controls.Add(Me.btnNewPlayInfoData)
        Me.pnlScHead.Location = New System.Drawing.Point(1, 23)
        Me.pnlScHead.Name = "pnlScHead"
        Me.pnlScHead.Size = New System.Drawing.Size(117, 20)
        Me.pnlScHead.TabIndex = 12
        '
        'btnNewPlayInfoData
        '
        Me.btnNewPlayInfoData.BackColor = System.Drawing.Color.DarkGreen
        Me.btnNewPlayInfoData.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNewPlayInfoData.ForeColor = System.Drawing.Color.White
        Me.btnNewPlayInfoData.Location = New System.Drawing.Point(3, 0)
        Me.btnNewPlayInfoData.Name = "btnNewPlayInfoData"
        Me.btnNewPlayInfoData.Size = New System.Drawing.Size(110, 23)
        Me.btnNewPlayInfoData.TabIndex = 4
        Me.btnNewPlayInfoData.TabStop = False
        Me.btnNewPlayInfoData.Text = "新規スコア入力"
        Me.btnNewPlayInfoData.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.Controls.Add(Me.lblPlayInfoRndN)
        Me.Panel18.Controls.Add(Me.Label353)
        Me.Panel18.Controls.Add(Me.lblPlayInfoCurRow)
        Me.Panel18.Location = New System.Drawing.Point(510, 5)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(96, 19)
        Me.Panel18.TabIndex = 286
        '
        'lblPlayInfoRndN
        '
        Me.lblPlayInfoRndN.BackColor = System.Drawing.Color.Transparent
        Me.lblPlayInfoRndN.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayInfoRndN.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblPlayInfoRndN.Location = New System.Drawing.Point(58, 2)
        Me.lblPlayInfoRndN.Name = "lblPlayInfoRndN"
        Me.lblPlayInfoRndN.Size = New System.Drawing.Size(39, 20)
        Me.lblPlayInfoRndN.TabIndex = 282
        Me.lblPlayInfoRndN.Text = "1234"
        Me.lblPlayInfoRndN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.BackColor = System.Drawing.Color.Transparent
        Me.Label353.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label353.Location = New System.Drawing.Point(42, 3)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(17, 16)
        Me.Label353.TabIndex = 278
        Me.Label353.Text = "/"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPlayInfoCurRow
        '
        Me.lblPlayInfoCurRow.BackColor = System.Drawing.Color.Transparent
        Me.lblPlayInfoCurRow.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayInfoCurRow.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblPlayInfoCurRow.Location = New System.Drawing.Point(2, 2)
        Me.lblPlayInfoCurRow.Name = "lblPlayInfoCurRow"
        Me.lblPlayInfoCurRow.Size = New System.Drawing.Size(40, 20)
        Me.lblPlayInfoCurRow.TabIndex = 281
        Me.lblPlayInfoCurRow.Text = "1234"
        Me.lblPlayInfoCurRow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlMovePlayInfo
        '
        Me.pnlMovePlayInfo.BackColor = System.Drawing.Color.White
        Me.pnlMovePlayInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMovePlayInfo.Controls.Add(Me.btnMovePlayNext)
        Me.pnlMovePlayInfo.Controls.Add(Me.btnMovePlayBack)
        Me.pnlMovePlayInfo.Controls.Add(Me.Label289)
        Me.pnlMovePlayInfo.Location = New System.Drawing.Point(725, 32)
        Me.pnlMovePlayInfo.Name = "pnlMovePlayInfo"
        Me.pnlMovePlayInfo.Size = New System.Drawing.Size(29, 188)
        Me.pnlMovePlayInfo.TabIndex = 285
        '
        'btnMovePlayNext
        '
        Me.btnMovePlayNext.BackColor = System.Drawing.Color.LightCyan
        Me.btnMovePlayNext.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMovePlayNext.ForeColor = System.Drawing.Color.Black
        Me.btnMovePlayNext.Location = New System.Drawing.Point(1, 140)
        Me.btnMovePlayNext.Name = "btnMovePlayNext"
        Me.btnMovePlayNext.Size = New System.Drawing.Size(25, 38)
        Me.btnMovePlayNext.TabIndex = 13
        Me.btnMovePlayNext.TabStop = False
        Me.btnMovePlayNext.Text = "↓"
        Me.btnMovePlayNext.UseVisualStyleBackColor = False
        '
        'btnMovePlayBack
        '
        Me.btnMovePlayBack.BackColor = System.Drawing.Color.LightCyan
        Me.btnMovePlayBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMovePlayBack.ForeColor = System.Drawing.Color.Black
        Me.btnMovePlayBack.Location = New System.Drawing.Point(1, 84)
        Me.btnMovePlayBack.Name = "btnMovePlayBack"
        Me.btnMovePlayBack.Size = New System.Drawing.Size(25, 38)
        Me.btnMovePlayBack.TabIndex = 12
        Me.btnMovePlayBack.TabStop = False
        Me.btnMovePlayBack.Text = "↑"
        Me.btnMovePlayBack.UseVisualStyleBackColor = False
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.Transparent
        Me.Label289.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label289.ForeColor = System.Drawing.Color.Black
        Me.Label289.Location = New System.Drawing.Point(-1, 5)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(27, 76)
        Me.Label289.TabIndex = 281
        Me.Label289.Text = "次のカ｜ド"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label289.Visible = False
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.btnPlayInfoOrMemo)
        Me.Panel13.Location = New System.Drawing.Point(365, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(142, 24)
        Me.Panel13.TabIndex = 10
        '
        'btnPlayInfoOrMemo
        '
        Me.btnPlayInfoOrMemo.BackColor = System.Drawing.Color.LightCyan
        Me.btnPlayInfoOrMemo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnPlayInfoOrMemo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnPlayInfoOrMemo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnPlayInfoOrMemo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPlayInfoOrMemo.ForeColor = System.Drawing.Color.Black
        Me.btnPlayInfoOrMemo.Location = New System.Drawing.Point(3, 0)
        Me.btnPlayInfoOrMemo.Name = "btnPlayInfoOrMemo"
        Me.btnPlayInfoOrMemo.Size = New System.Drawing.Size(136, 23)
        Me.btnPlayInfoOrMemo.TabIndex = 285
        Me.btnPlayInfoOrMemo.TabStop = False
        Me.btnPlayInfoOrMemo.Text = "プレイ履歴 / メモ"
        Me.btnPlayInfoOrMemo.UseVisualStyleBackColor = False
        '
        'pnlScData
        '
        Me.pnlScData.BackColor = System.Drawing.Color.Transparent
        Me.pnlScData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlScData.Controls.Add(Me.pnlScPt0)
        Me.pnlScData.Controls.Add(Me.pnlScDetail)
        Me.pnlScData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.pnlScData.Location = New System.Drawing.Point(3, 250)
        Me.pnlScData.Name = "pnlScData"
        Me.pnlScData.Size = New System.Drawing.Size(755, 347)
        Me.pnlScData.TabIndex = 0
        '
        'pnlScPt0
        '
        Me.pnlScPt0.BackColor = System.Drawing.Color.White
        Me.pnlScPt0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScPt0.Controls.Add(Me.Label280)
        Me.pnlScPt0.Controls.Add(Me.Label279)
        Me.pnlScPt0.Controls.Add(Me.lblScCourseYards)
        Me.pnlScPt0.Controls.Add(Me.pnlClubYard)
        Me.pnlScPt0.Controls.Add(Me.lblScCoursePar)
        Me.pnlScPt0.Controls.Add(Me.pnlClubPar)
        Me.pnlScPt0.Controls.Add(Me.pnlScPt)
        Me.pnlScPt0.Controls.Add(Me.Label89)
        Me.pnlScPt0.Controls.Add(Me.lblScPatSuu)
        Me.pnlScPt0.Controls.Add(Me.Label81)
        Me.pnlScPt0.Controls.Add(Me.pnlHallNo10)
        Me.pnlScPt0.Controls.Add(Me.Label82)
        Me.pnlScPt0.Controls.Add(Me.Label88)
        Me.pnlScPt0.Controls.Add(Me.Label86)
        Me.pnlScPt0.Controls.Add(Me.Label87)
        Me.pnlScPt0.Controls.Add(Me.Label93)
        Me.pnlScPt0.Controls.Add(Me.Label83)
        Me.pnlScPt0.Controls.Add(Me.Label84)
        Me.pnlScPt0.Controls.Add(Me.lblScDasuu)
        Me.pnlScPt0.Controls.Add(Me.Label85)
        Me.pnlScPt0.Controls.Add(Me.pnlHallNo1)
        Me.pnlScPt0.Location = New System.Drawing.Point(0, 2)
        Me.pnlScPt0.Name = "pnlScPt0"
        Me.pnlScPt0.Size = New System.Drawing.Size(747, 127)
        Me.pnlScPt0.TabIndex = 277
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Location = New System.Drawing.Point(664, 6)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(25, 15)
        Me.Label280.TabIndex = 280
        Me.Label280.Text = "IN"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.Transparent
        Me.Label279.Location = New System.Drawing.Point(344, 6)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(30, 15)
        Me.Label279.TabIndex = 279
        Me.Label279.Text = "OUT"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblScCourseYards
        '
        Me.lblScCourseYards.AutoSize = True
        Me.lblScCourseYards.Location = New System.Drawing.Point(5, 26)
        Me.lblScCourseYards.Name = "lblScCourseYards"
        Me.lblScCourseYards.Size = New System.Drawing.Size(47, 14)
        Me.lblScCourseYards.TabIndex = 278
        Me.lblScCourseYards.Text = "YARDS"
        '
        'pnlClubYard
        '
        Me.pnlClubYard.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!)
        Me.pnlClubYard.Location = New System.Drawing.Point(64, 21)
        Me.pnlClubYard.Name = "pnlClubYard"
        Me.pnlClubYard.Size = New System.Drawing.Size(675, 25)
        Me.pnlClubYard.TabIndex = 277
        '
        'lblScCoursePar
        '
        Me.lblScCoursePar.AutoSize = True
        Me.lblScCoursePar.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScCoursePar.Location = New System.Drawing.Point(15, 51)
        Me.lblScCoursePar.Name = "lblScCoursePar"
        Me.lblScCoursePar.Size = New System.Drawing.Size(34, 15)
        Me.lblScCoursePar.TabIndex = 276
        Me.lblScCoursePar.Text = "PAR"
        '
        'pnlClubPar
        '
        Me.pnlClubPar.Location = New System.Drawing.Point(64, 46)
        Me.pnlClubPar.Name = "pnlClubPar"
        Me.pnlClubPar.Size = New System.Drawing.Size(675, 25)
        Me.pnlClubPar.TabIndex = 275
        '
        'pnlScPt
        '
        Me.pnlScPt.BackColor = System.Drawing.Color.White
        Me.pnlScPt.Location = New System.Drawing.Point(64, 76)
        Me.pnlScPt.Name = "pnlScPt"
        Me.pnlScPt.Size = New System.Drawing.Size(675, 45)
        Me.pnlScPt.TabIndex = 270
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(69, 6)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(20, 15)
        Me.Label89.TabIndex = 108
        Me.Label89.Text = "1"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblScPatSuu
        '
        Me.lblScPatSuu.AutoSize = True
        Me.lblScPatSuu.BackColor = System.Drawing.Color.Transparent
        Me.lblScPatSuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblScPatSuu.ForeColor = System.Drawing.Color.Black
        Me.lblScPatSuu.Location = New System.Drawing.Point(5, 102)
        Me.lblScPatSuu.Name = "lblScPatSuu"
        Me.lblScPatSuu.Size = New System.Drawing.Size(52, 14)
        Me.lblScPatSuu.TabIndex = 105
        Me.lblScPatSuu.Text = "パット"
        Me.lblScPatSuu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(317, 6)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(20, 15)
        Me.Label81.TabIndex = 116
        Me.Label81.Text = "9"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlHallNo10
        '
        Me.pnlHallNo10.Controls.Add(Me.Label210)
        Me.pnlHallNo10.Controls.Add(Me.Label211)
        Me.pnlHallNo10.Controls.Add(Me.Label212)
        Me.pnlHallNo10.Controls.Add(Me.Label213)
        Me.pnlHallNo10.Controls.Add(Me.Label214)
        Me.pnlHallNo10.Controls.Add(Me.Label215)
        Me.pnlHallNo10.Controls.Add(Me.Label216)
        Me.pnlHallNo10.Controls.Add(Me.Label217)
        Me.pnlHallNo10.Controls.Add(Me.Label218)
        Me.pnlHallNo10.Location = New System.Drawing.Point(384, 1)
        Me.pnlHallNo10.Name = "pnlHallNo10"
        Me.pnlHallNo10.Size = New System.Drawing.Size(280, 20)
        Me.pnlHallNo10.TabIndex = 274
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.Location = New System.Drawing.Point(248, 5)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(25, 15)
        Me.Label210.TabIndex = 158
        Me.Label210.Text = "18"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.Location = New System.Drawing.Point(217, 5)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(25, 15)
        Me.Label211.TabIndex = 157
        Me.Label211.Text = "17"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.Location = New System.Drawing.Point(186, 5)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(25, 15)
        Me.Label212.TabIndex = 156
        Me.Label212.Text = "16"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.Location = New System.Drawing.Point(155, 5)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(25, 15)
        Me.Label213.TabIndex = 155
        Me.Label213.Text = "15"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Location = New System.Drawing.Point(124, 5)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(25, 15)
        Me.Label214.TabIndex = 154
        Me.Label214.Text = "14"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Location = New System.Drawing.Point(93, 5)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(25, 15)
        Me.Label215.TabIndex = 153
        Me.Label215.Text = "13"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.Location = New System.Drawing.Point(62, 5)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(25, 15)
        Me.Label216.TabIndex = 152
        Me.Label216.Text = "12"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.Location = New System.Drawing.Point(31, 5)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(25, 15)
        Me.Label217.TabIndex = 151
        Me.Label217.Text = "11"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Location = New System.Drawing.Point(0, 5)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(25, 15)
        Me.Label218.TabIndex = 150
        Me.Label218.Text = "10"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(286, 6)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(20, 15)
        Me.Label82.TabIndex = 115
        Me.Label82.Text = "8"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(100, 6)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(20, 15)
        Me.Label88.TabIndex = 109
        Me.Label88.Text = "2"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(162, 6)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(20, 15)
        Me.Label86.TabIndex = 111
        Me.Label86.Text = "4"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(131, 6)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(20, 15)
        Me.Label87.TabIndex = 110
        Me.Label87.Text = "3"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(699, 6)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(40, 15)
        Me.Label93.TabIndex = 151
        Me.Label93.Text = "TOTAL"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Location = New System.Drawing.Point(255, 6)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(20, 15)
        Me.Label83.TabIndex = 114
        Me.Label83.Text = "7"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(224, 6)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(20, 15)
        Me.Label84.TabIndex = 113
        Me.Label84.Text = "6"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblScDasuu
        '
        Me.lblScDasuu.BackColor = System.Drawing.Color.White
        Me.lblScDasuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblScDasuu.ForeColor = System.Drawing.Color.Black
        Me.lblScDasuu.Location = New System.Drawing.Point(10, 79)
        Me.lblScDasuu.Name = "lblScDasuu"
        Me.lblScDasuu.Size = New System.Drawing.Size(42, 17)
        Me.lblScDasuu.TabIndex = 104
        Me.lblScDasuu.Text = "打数"
        Me.lblScDasuu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(193, 6)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(20, 15)
        Me.Label85.TabIndex = 112
        Me.Label85.Text = "5"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlHallNo1
        '
        Me.pnlHallNo1.Controls.Add(Me.Label80)
        Me.pnlHallNo1.Controls.Add(Me.Label94)
        Me.pnlHallNo1.Controls.Add(Me.Label201)
        Me.pnlHallNo1.Controls.Add(Me.Label204)
        Me.pnlHallNo1.Controls.Add(Me.Label205)
        Me.pnlHallNo1.Controls.Add(Me.Label206)
        Me.pnlHallNo1.Controls.Add(Me.Label207)
        Me.pnlHallNo1.Controls.Add(Me.Label208)
        Me.pnlHallNo1.Controls.Add(Me.Label209)
        Me.pnlHallNo1.Location = New System.Drawing.Point(730, 3)
        Me.pnlHallNo1.Name = "pnlHallNo1"
        Me.pnlHallNo1.Size = New System.Drawing.Size(275, 25)
        Me.pnlHallNo1.TabIndex = 273
        Me.pnlHallNo1.Visible = False
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(253, 5)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(20, 15)
        Me.Label80.TabIndex = 125
        Me.Label80.Text = "9"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Location = New System.Drawing.Point(222, 5)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(20, 15)
        Me.Label94.TabIndex = 124
        Me.Label94.Text = "8"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Location = New System.Drawing.Point(191, 5)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(20, 15)
        Me.Label201.TabIndex = 123
        Me.Label201.Text = "7"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Location = New System.Drawing.Point(160, 5)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(20, 15)
        Me.Label204.TabIndex = 122
        Me.Label204.Text = "6"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Location = New System.Drawing.Point(129, 5)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(20, 15)
        Me.Label205.TabIndex = 121
        Me.Label205.Text = "5"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Location = New System.Drawing.Point(98, 5)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(20, 15)
        Me.Label206.TabIndex = 120
        Me.Label206.Text = "4"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Location = New System.Drawing.Point(67, 5)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(20, 15)
        Me.Label207.TabIndex = 119
        Me.Label207.Text = "3"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Location = New System.Drawing.Point(36, 5)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(20, 15)
        Me.Label208.TabIndex = 118
        Me.Label208.Text = "2"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Location = New System.Drawing.Point(3, 5)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(20, 15)
        Me.Label209.TabIndex = 117
        Me.Label209.Text = "1"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlScDetail
        '
        Me.pnlScDetail.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlScDetail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlScDetail.Controls.Add(Me.lblDetalOption)
        Me.pnlScDetail.Controls.Add(Me.Label316)
        Me.pnlScDetail.Controls.Add(Me.pnlDtNo1)
        Me.pnlScDetail.Controls.Add(Me.pnlDtNo10)
        Me.pnlScDetail.Controls.Add(Me.Label228)
        Me.pnlScDetail.Controls.Add(Me.Label250)
        Me.pnlScDetail.Controls.Add(Me.Label251)
        Me.pnlScDetail.Controls.Add(Me.Label252)
        Me.pnlScDetail.Controls.Add(Me.Label253)
        Me.pnlScDetail.Controls.Add(Me.Label254)
        Me.pnlScDetail.Controls.Add(Me.Label255)
        Me.pnlScDetail.Controls.Add(Me.Label256)
        Me.pnlScDetail.Controls.Add(Me.Label257)
        Me.pnlScDetail.Controls.Add(Me.pnlDt7)
        Me.pnlScDetail.Controls.Add(Me.pnlDt6)
        Me.pnlScDetail.Controls.Add(Me.pnlDt5)
        Me.pnlScDetail.Controls.Add(Me.pnlDt4)
        Me.pnlScDetail.Controls.Add(Me.pnlDt3)
        Me.pnlScDetail.Controls.Add(Me.pnlDt2)
        Me.pnlScDetail.Controls.Add(Me.pnlDt1)
        Me.pnlScDetail.Controls.Add(Me.pnlDt0)
        Me.pnlScDetail.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.pnlScDetail.Location = New System.Drawing.Point(0, 133)
        Me.pnlScDetail.Name = "pnlScDetail"
        Me.pnlScDetail.Size = New System.Drawing.Size(747, 210)
        Me.pnlScDetail.TabIndex = 269
        '
        'lblDetalOption
        '
        Me.lblDetalOption.AutoSize = True
        Me.lblDetalOption.BackColor = System.Drawing.Color.Transparent
        Me.lblDetalOption.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDetalOption.ForeColor = System.Drawing.Color.Black
        Me.lblDetalOption.Location = New System.Drawing.Point(1, 2)
        Me.lblDetalOption.Name = "lblDetalOption"
        Me.lblDetalOption.Size = New System.Drawing.Size(70, 12)
        Me.lblDetalOption.TabIndex = 276
        Me.lblDetalOption.Text = "オプション"
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.Location = New System.Drawing.Point(701, 5)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(40, 15)
        Me.Label316.TabIndex = 298
        Me.Label316.Text = "TOTAL"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlDtNo1
        '
        Me.pnlDtNo1.Controls.Add(Me.Label268)
        Me.pnlDtNo1.Controls.Add(Me.Label269)
        Me.pnlDtNo1.Controls.Add(Me.Label270)
        Me.pnlDtNo1.Controls.Add(Me.Label271)
        Me.pnlDtNo1.Controls.Add(Me.Label272)
        Me.pnlDtNo1.Controls.Add(Me.Label273)
        Me.pnlDtNo1.Controls.Add(Me.Label274)
        Me.pnlDtNo1.Controls.Add(Me.Label275)
        Me.pnlDtNo1.Controls.Add(Me.Label276)
        Me.pnlDtNo1.Location = New System.Drawing.Point(456, 185)
        Me.pnlDtNo1.Name = "pnlDtNo1"
        Me.pnlDtNo1.Size = New System.Drawing.Size(270, 15)
        Me.pnlDtNo1.TabIndex = 297
        Me.pnlDtNo1.Visible = False
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.Transparent
        Me.Label268.Location = New System.Drawing.Point(251, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(20, 15)
        Me.Label268.TabIndex = 125
        Me.Label268.Text = "9"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.Transparent
        Me.Label269.Location = New System.Drawing.Point(220, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(20, 15)
        Me.Label269.TabIndex = 124
        Me.Label269.Text = "8"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.Transparent
        Me.Label270.Location = New System.Drawing.Point(189, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(20, 15)
        Me.Label270.TabIndex = 123
        Me.Label270.Text = "7"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Location = New System.Drawing.Point(158, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(20, 15)
        Me.Label271.TabIndex = 122
        Me.Label271.Text = "6"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Location = New System.Drawing.Point(127, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(20, 15)
        Me.Label272.TabIndex = 121
        Me.Label272.Text = "5"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Location = New System.Drawing.Point(96, 0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(20, 15)
        Me.Label273.TabIndex = 120
        Me.Label273.Text = "4"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Location = New System.Drawing.Point(65, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(20, 15)
        Me.Label274.TabIndex = 119
        Me.Label274.Text = "3"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Location = New System.Drawing.Point(34, 0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(20, 15)
        Me.Label275.TabIndex = 118
        Me.Label275.Text = "2"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.Transparent
        Me.Label276.Location = New System.Drawing.Point(3, 0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(20, 15)
        Me.Label276.TabIndex = 117
        Me.Label276.Text = "1"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlDtNo10
        '
        Me.pnlDtNo10.Controls.Add(Me.Label258)
        Me.pnlDtNo10.Controls.Add(Me.Label259)
        Me.pnlDtNo10.Controls.Add(Me.Label260)
        Me.pnlDtNo10.Controls.Add(Me.Label261)
        Me.pnlDtNo10.Controls.Add(Me.Label262)
        Me.pnlDtNo10.Controls.Add(Me.Label263)
        Me.pnlDtNo10.Controls.Add(Me.Label264)
        Me.pnlDtNo10.Controls.Add(Me.Label265)
        Me.pnlDtNo10.Controls.Add(Me.Label266)
        Me.pnlDtNo10.Location = New System.Drawing.Point(386, 3)
        Me.pnlDtNo10.Name = "pnlDtNo10"
        Me.pnlDtNo10.Size = New System.Drawing.Size(275, 15)
        Me.pnlDtNo10.TabIndex = 296
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.Transparent
        Me.Label258.Location = New System.Drawing.Point(248, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(25, 15)
        Me.Label258.TabIndex = 158
        Me.Label258.Text = "18"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.Transparent
        Me.Label259.Location = New System.Drawing.Point(217, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(25, 15)
        Me.Label259.TabIndex = 157
        Me.Label259.Text = "17"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.Transparent
        Me.Label260.Location = New System.Drawing.Point(186, 0)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(25, 15)
        Me.Label260.TabIndex = 156
        Me.Label260.Text = "16"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.Transparent
        Me.Label261.Location = New System.Drawing.Point(155, 0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(25, 15)
        Me.Label261.TabIndex = 155
        Me.Label261.Text = "15"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.Transparent
        Me.Label262.Location = New System.Drawing.Point(124, 0)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(25, 15)
        Me.Label262.TabIndex = 154
        Me.Label262.Text = "14"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.Transparent
        Me.Label263.Location = New System.Drawing.Point(93, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(25, 15)
        Me.Label263.TabIndex = 153
        Me.Label263.Text = "13"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Location = New System.Drawing.Point(62, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(25, 15)
        Me.Label264.TabIndex = 152
        Me.Label264.Text = "12"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.Transparent
        Me.Label265.Location = New System.Drawing.Point(31, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(25, 15)
        Me.Label265.TabIndex = 151
        Me.Label265.Text = "11"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.Transparent
        Me.Label266.Location = New System.Drawing.Point(0, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(25, 15)
        Me.Label266.TabIndex = 150
        Me.Label266.Text = "10"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Location = New System.Drawing.Point(71, 3)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(20, 15)
        Me.Label228.TabIndex = 277
        Me.Label228.Text = "1"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.Transparent
        Me.Label250.Location = New System.Drawing.Point(319, 3)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(20, 15)
        Me.Label250.TabIndex = 285
        Me.Label250.Text = "9"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Location = New System.Drawing.Point(288, 3)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(20, 15)
        Me.Label251.TabIndex = 284
        Me.Label251.Text = "8"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Location = New System.Drawing.Point(102, 3)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(20, 15)
        Me.Label252.TabIndex = 278
        Me.Label252.Text = "2"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Location = New System.Drawing.Point(164, 3)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(20, 15)
        Me.Label253.TabIndex = 280
        Me.Label253.Text = "4"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Location = New System.Drawing.Point(133, 3)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(20, 15)
        Me.Label254.TabIndex = 279
        Me.Label254.Text = "3"
    End Sub

End Class
