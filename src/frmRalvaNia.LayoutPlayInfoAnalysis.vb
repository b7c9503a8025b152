Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()

        'btnPlayDataUpdateMain
        Me.btnPlayDataUpdateMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPlayDataUpdateMain.ForeColor = System.Drawing.Color.Black
        Me.btnPlayDataUpdateMain.Location = New System.Drawing.Point(651, 4)
        Me.btnPlayDataUpdateMain.Name = "btnPlayDataUpdateMain"
        Me.btnPlayDataUpdateMain.Size = New System.Drawing.Size(60, 22)
        Me.btnPlayDataUpdateMain.TabIndex = 11
        Me.btnPlayDataUpdateMain.TabStop = False
        Me.btnPlayDataUpdateMain.Text = "保 存"
        Me.btnPlayDataUpdateMain.UseVisualStyleBackColor = False
        'pnlPlayInfoRead
        Me.pnlPlayInfoRead.BackColor = System.Drawing.Color.White
        Me.pnlPlayInfoRead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlPlayInfoRead.Controls.Add(Me.pnlScSortClub)
        Me.pnlPlayInfoRead.Controls.Add(Me.dgrdPlayInfo)
        Me.pnlPlayInfoRead.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlPlayInfoRead.Location = New System.Drawing.Point(365, 27)
        Me.pnlPlayInfoRead.Name = "pnlPlayInfoRead"
        Me.pnlPlayInfoRead.Size = New System.Drawing.Size(360, 194)
        Me.pnlPlayInfoRead.TabIndex = 6
        'pnlScSortClub
        Me.pnlScSortClub.Controls.Add(Me.btnScShowAllCoursePlay)
        Me.pnlScSortClub.Controls.Add(Me.lblPlayRireki)
        Me.pnlScSortClub.Controls.Add(Me.btnPlayInfoDelete)
        Me.pnlScSortClub.Controls.Add(Me.nudShowClubYear)
        Me.pnlScSortClub.Controls.Add(Me.rbtnPlayInfoKikan)
        Me.pnlScSortClub.Controls.Add(Me.Label97)
        Me.pnlScSortClub.Controls.Add(Me.cmbScSortClub)
        Me.pnlScSortClub.Controls.Add(Me.rbtnPlayinfoAllTime)
        Me.pnlScSortClub.Location = New System.Drawing.Point(0, 0)
        Me.pnlScSortClub.Name = "pnlScSortClub"
        Me.pnlScSortClub.Size = New System.Drawing.Size(360, 46)
        Me.pnlScSortClub.TabIndex = 281
        'btnScShowAllCoursePlay
        Me.btnScShowAllCoursePlay.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnScShowAllCoursePlay.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScShowAllCoursePlay.Location = New System.Drawing.Point(239, 2)
        Me.btnScShowAllCoursePlay.Name = "btnScShowAllCoursePlay"
        Me.btnScShowAllCoursePlay.Size = New System.Drawing.Size(65, 20)
        Me.btnScShowAllCoursePlay.TabIndex = 281
        Me.btnScShowAllCoursePlay.TabStop = False
        Me.btnScShowAllCoursePlay.Text = "全コース"
        Me.btnScShowAllCoursePlay.UseVisualStyleBackColor = False
        'lblPlayRireki
        Me.lblPlayRireki.BackColor = System.Drawing.Color.Honeydew
        Me.lblPlayRireki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayRireki.ForeColor = System.Drawing.Color.Black
        Me.lblPlayRireki.Location = New System.Drawing.Point(3, 6)
        Me.lblPlayRireki.Name = "lblPlayRireki"
        Me.lblPlayRireki.Size = New System.Drawing.Size(82, 15)
        Me.lblPlayRireki.TabIndex = 11
        Me.lblPlayRireki.Text = "プレイ履歴"
        Me.lblPlayRireki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'btnPlayInfoDelete
        Me.btnPlayInfoDelete.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPlayInfoDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPlayInfoDelete.Location = New System.Drawing.Point(312, 4)
        Me.btnPlayInfoDelete.Name = "btnPlayInfoDelete"
        Me.btnPlayInfoDelete.Size = New System.Drawing.Size(40, 18)
        Me.btnPlayInfoDelete.TabIndex = 8
        Me.btnPlayInfoDelete.TabStop = False
        Me.btnPlayInfoDelete.Text = "削除"
        Me.btnPlayInfoDelete.UseVisualStyleBackColor = False
        'nudShowClubYear
        Me.nudShowClubYear.Enabled = False
        Me.nudShowClubYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudShowClubYear.Location = New System.Drawing.Point(166, 2)
        Me.nudShowClubYear.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudShowClubYear.Name = "nudShowClubYear"
        Me.nudShowClubYear.Size = New System.Drawing.Size(39, 20)
        Me.nudShowClubYear.TabIndex = 10
        Me.nudShowClubYear.TabStop = False
        Me.nudShowClubYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudShowClubYear.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.nudShowClubYear.Value = New Decimal(New Integer() {3, 0, 0, 0})
        'rbtnPlayInfoKikan
        Me.rbtnPlayInfoKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnPlayInfoKikan.Location = New System.Drawing.Point(152, 6)
        Me.rbtnPlayInfoKikan.Name = "rbtnPlayInfoKikan"
        Me.rbtnPlayInfoKikan.Size = New System.Drawing.Size(15, 15)
        Me.rbtnPlayInfoKikan.TabIndex = 280
        'Label97
        Me.Label97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(204, 7)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(33, 12)
        Me.Label97.TabIndex = 3
        Me.Label97.Text = "年間"
        'cmbScSortClub
        Me.cmbScSortClub.BackColor = System.Drawing.Color.Gainsboro
        Me.cmbScSortClub.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScSortClub.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbScSortClub.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbScSortClub.ForeColor = System.Drawing.Color.Black
        Me.cmbScSortClub.Location = New System.Drawing.Point(4, 23)
        Me.cmbScSortClub.MaxDropDownItems = 20
        Me.cmbScSortClub.Name = "cmbScSortClub"
        Me.cmbScSortClub.Size = New System.Drawing.Size(348, 20)
        Me.cmbScSortClub.TabIndex = 12
        Me.cmbScSortClub.TabStop = False
        'rbtnPlayinfoAllTime
        Me.rbtnPlayinfoAllTime.Checked = True
        Me.rbtnPlayinfoAllTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnPlayinfoAllTime.Location = New System.Drawing.Point(87, 4)
        Me.rbtnPlayinfoAllTime.Name = "rbtnPlayinfoAllTime"
        Me.rbtnPlayinfoAllTime.Size = New System.Drawing.Size(62, 17)
        Me.rbtnPlayinfoAllTime.TabIndex = 279
        Me.rbtnPlayinfoAllTime.TabStop = True
        Me.rbtnPlayinfoAllTime.Text = AllTimeStr
        'dgrdPlayInfo
        Me.dgrdPlayInfo.AllowNavigation = False
        Me.dgrdPlayInfo.AllowSorting = False
        Me.dgrdPlayInfo.CaptionVisible = False
        Me.dgrdPlayInfo.ColumnHeadersVisible = False
        Me.dgrdPlayInfo.DataMember = ""
        Me.dgrdPlayInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdPlayInfo.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgrdPlayInfo.Location = New System.Drawing.Point(1, 45)
        Me.dgrdPlayInfo.Name = "dgrdPlayInfo"
        Me.dgrdPlayInfo.Size = New System.Drawing.Size(355, 140)
        Me.dgrdPlayInfo.TabIndex = 3
        Me.dgrdPlayInfo.TabStop = False
        'pnlJGARate
        Me.pnlJGARate.BackColor = System.Drawing.Color.Transparent
        Me.pnlJGARate.Controls.Add(Me.btnScJGA_HP)
        Me.pnlJGARate.Controls.Add(Me.btnScCancelJGARate)
        Me.pnlJGARate.Controls.Add(Me.lblJGARateMemo)
        Me.pnlJGARate.Controls.Add(Me.btnScSaveJGARate)
        Me.pnlJGARate.Controls.Add(Me.txtScPlayCourseRate)
        Me.pnlJGARate.Controls.Add(Me.Label321)
        Me.pnlJGARate.Controls.Add(Me.Label249)
        Me.pnlJGARate.Controls.Add(Me.txtPlaySlopeRate)
        Me.pnlJGARate.Location = New System.Drawing.Point(3, 158)
        Me.pnlJGARate.Name = "pnlJGARate"
        Me.pnlJGARate.Size = New System.Drawing.Size(358, 47)
        Me.pnlJGARate.TabIndex = 278
        'btnScJGA_HP
        Me.btnScJGA_HP.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnScJGA_HP.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScJGA_HP.Location = New System.Drawing.Point(124, 23)
        Me.btnScJGA_HP.Name = "btnScJGA_HP"
        Me.btnScJGA_HP.Size = New System.Drawing.Size(101, 21)
        Me.btnScJGA_HP.TabIndex = 290
        Me.btnScJGA_HP.TabStop = False
        Me.btnScJGA_HP.Text = "JGAレート検索"
        Me.btnScJGA_HP.UseVisualStyleBackColor = False
        Me.btnScJGA_HP.Visible = False
        'btnScCancelJGARate
        Me.btnScCancelJGARate.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnScCancelJGARate.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScCancelJGARate.Location = New System.Drawing.Point(337, 5)
        Me.btnScCancelJGARate.Name = "btnScCancelJGARate"
        Me.btnScCancelJGARate.Size = New System.Drawing.Size(66, 18)
        Me.btnScCancelJGARate.TabIndex = 289
        Me.btnScCancelJGARate.TabStop = False
        Me.btnScCancelJGARate.Text = "Cancel"
        Me.btnScCancelJGARate.UseVisualStyleBackColor = False
        Me.btnScCancelJGARate.Visible = False
        'lblJGARateMemo
        Me.lblJGARateMemo.BackColor = System.Drawing.Color.White
        Me.lblJGARateMemo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblJGARateMemo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJGARateMemo.ForeColor = System.Drawing.Color.Black
        Me.lblJGARateMemo.Location = New System.Drawing.Point(3, 24)
        Me.lblJGARateMemo.Name = "lblJGARateMemo"
        Me.lblJGARateMemo.Size = New System.Drawing.Size(116, 16)
        Me.lblJGARateMemo.TabIndex = 288
        Me.lblJGARateMemo.Text = "JGA_HDCPレート"
        Me.lblJGARateMemo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblJGARateMemo.Visible = False
        'btnScSaveJGARate
        Me.btnScSaveJGARate.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnScSaveJGARate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScSaveJGARate.ForeColor = System.Drawing.Color.Black
        Me.btnScSaveJGARate.Location = New System.Drawing.Point(233, 23)
        Me.btnScSaveJGARate.Name = "btnScSaveJGARate"
        Me.btnScSaveJGARate.Size = New System.Drawing.Size(118, 21)
        Me.btnScSaveJGARate.TabIndex = 285
        Me.btnScSaveJGARate.TabStop = False
        Me.btnScSaveJGARate.Text = "上記レートを保存"
        Me.btnScSaveJGARate.UseVisualStyleBackColor = False
        Me.btnScSaveJGARate.Visible = False
        'txtScPlayCourseRate
        Me.txtScPlayCourseRate.BackColor = System.Drawing.Color.Gainsboro
        Me.txtScPlayCourseRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtScPlayCourseRate.Font = New System.Drawing.Font("ＭＳ 明朝", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtScPlayCourseRate.Location = New System.Drawing.Point(90, 1)
        Me.txtScPlayCourseRate.Name = "txtScPlayCourseRate"
        Me.txtScPlayCourseRate.ReadOnly = True
        Me.txtScPlayCourseRate.Size = New System.Drawing.Size(40, 20)
        Me.txtScPlayCourseRate.TabIndex = 279
        Me.txtScPlayCourseRate.TabStop = False
        Me.txtScPlayCourseRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label321
        Me.Label321.BackColor = System.Drawing.Color.Transparent
        Me.Label321.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.Black
        Me.Label321.Location = New System.Drawing.Point(213, 5)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(97, 13)
        Me.Label321.TabIndex = 283
        Me.Label321.Text = "スロープレート"
        Me.Label321.Visible = False
        'Label249
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.Black
        Me.Label249.Location = New System.Drawing.Point(8, 4)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(79, 13)
        Me.Label249.TabIndex = 280
        Me.Label249.Text = "CourseRate"
        'txtPlaySlopeRate
        Me.txtPlaySlopeRate.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPlaySlopeRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlaySlopeRate.Font = New System.Drawing.Font("ＭＳ 明朝", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPlaySlopeRate.Location = New System.Drawing.Point(145, 1)
        Me.txtPlaySlopeRate.Name = "txtPlaySlopeRate"
        Me.txtPlaySlopeRate.ReadOnly = True
        Me.txtPlaySlopeRate.Size = New System.Drawing.Size(40, 20)
        Me.txtPlaySlopeRate.TabIndex = 282
        Me.txtPlaySlopeRate.TabStop = False
        Me.txtPlaySlopeRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'pnlScClubName
        Me.pnlScClubName.BackColor = System.Drawing.Color.Honeydew
        Me.pnlScClubName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScClubName.Controls.Add(Me.txtScClubName)
        Me.pnlScClubName.Location = New System.Drawing.Point(1, 46)
        Me.pnlScClubName.Name = "pnlScClubName"
        Me.pnlScClubName.Size = New System.Drawing.Size(362, 25)
        Me.pnlScClubName.TabIndex = 13
        'txtScClubName
        Me.txtScClubName.BackColor = System.Drawing.Color.LightGreen
        Me.txtScClubName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtScClubName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtScClubName.ForeColor = System.Drawing.Color.Black
        Me.txtScClubName.Location = New System.Drawing.Point(1, 1)
        Me.txtScClubName.Name = "txtScClubName"
        Me.txtScClubName.ReadOnly = True
        Me.txtScClubName.Size = New System.Drawing.Size(358, 21)
        Me.txtScClubName.TabIndex = 30
        Me.txtScClubName.TabStop = False
        Me.txtScClubName.WordWrap = False
        'lblScWarning
        Me.lblScWarning.AutoSize = True
        Me.lblScWarning.BackColor = System.Drawing.Color.White
        Me.lblScWarning.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScWarning.Location = New System.Drawing.Point(5, 4)
        Me.lblScWarning.Name = "lblScWarning"
        Me.lblScWarning.Size = New System.Drawing.Size(12, 12)
        Me.lblScWarning.TabIndex = 276
        Me.lblScWarning.Text = " "
        Me.lblScWarning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnlScOutInName
        Me.pnlScOutInName.BackColor = System.Drawing.Color.Honeydew
        Me.pnlScOutInName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScOutInName.Controls.Add(Me.lbl27HCourse)
        Me.pnlScOutInName.Controls.Add(Me.btnScoreInput)
        Me.pnlScOutInName.Controls.Add(Me.cmbScFrontCourse)
        Me.pnlScOutInName.Controls.Add(Me.cmbScBackCourse)
        Me.pnlScOutInName.Controls.Add(Me.lblScBackCourse)
        Me.pnlScOutInName.Controls.Add(Me.lblScFrontCourse)
        Me.pnlScOutInName.Location = New System.Drawing.Point(174, 225)
        Me.pnlScOutInName.Name = "pnlScOutInName"
        Me.pnlScOutInName.Size = New System.Drawing.Size(579, 26)
        Me.pnlScOutInName.TabIndex = 278
        'lbl27HCourse
        Me.lbl27HCourse.BackColor = System.Drawing.Color.Honeydew
        Me.lbl27HCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lbl27HCourse.ForeColor = System.Drawing.Color.Black
        Me.lbl27HCourse.Location = New System.Drawing.Point(529, 5)
        Me.lbl27HCourse.Name = "lbl27HCourse"
        Me.lbl27HCourse.Size = New System.Drawing.Size(37, 16)
        Me.lbl27HCourse.TabIndex = 286
        Me.lbl27HCourse.Text = "27H"
        Me.lbl27HCourse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'btnScoreInput
        Me.btnScoreInput.BackColor = System.Drawing.Color.DarkGreen
        Me.btnScoreInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScoreInput.ForeColor = System.Drawing.Color.White
        Me.btnScoreInput.Location = New System.Drawing.Point(216, 1)
        Me.btnScoreInput.Name = "btnScoreInput"
        Me.btnScoreInput.Size = New System.Drawing.Size(92, 23)
        Me.btnScoreInput.TabIndex = 274
        Me.btnScoreInput.TabStop = False
        Me.btnScoreInput.Text = "スコア入力"
        Me.btnScoreInput.UseVisualStyleBackColor = False
        'cmbScFrontCourse
        Me.cmbScFrontCourse.BackColor = System.Drawing.Color.LightGreen
        Me.cmbScFrontCourse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScFrontCourse.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbScFrontCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmbScFrontCourse.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbScFrontCourse.Location = New System.Drawing.Point(66, 3)
        Me.cmbScFrontCourse.MaxDropDownItems = 4
        Me.cmbScFrontCourse.Name = "cmbScFrontCourse"
        Me.cmbScFrontCourse.Size = New System.Drawing.Size(110, 21)
        Me.cmbScFrontCourse.TabIndex = 0
        Me.cmbScFrontCourse.TabStop = False
        'cmbScBackCourse
        Me.cmbScBackCourse.BackColor = System.Drawing.Color.LightGreen
        Me.cmbScBackCourse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScBackCourse.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbScBackCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmbScBackCourse.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbScBackCourse.Location = New System.Drawing.Point(378, 3)
        Me.cmbScBackCourse.MaxDropDownItems = 4
        Me.cmbScBackCourse.Name = "cmbScBackCourse"
        Me.cmbScBackCourse.Size = New System.Drawing.Size(110, 21)
        Me.cmbScBackCourse.TabIndex = 1
        Me.cmbScBackCourse.TabStop = False
        'lblScBackCourse
        Me.lblScBackCourse.BackColor = System.Drawing.Color.White
        Me.lblScBackCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblScBackCourse.ForeColor = System.Drawing.Color.Black
        Me.lblScBackCourse.Location = New System.Drawing.Point(340, 5)
        Me.lblScBackCourse.Name = "lblScBackCourse"
        Me.lblScBackCourse.Size = New System.Drawing.Size(37, 16)
        Me.lblScBackCourse.TabIndex = 285
        Me.lblScBackCourse.Text = "I N"
        Me.lblScBackCourse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblScFrontCourse
        Me.lblScFrontCourse.BackColor = System.Drawing.Color.White
        Me.lblScFrontCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblScFrontCourse.ForeColor = System.Drawing.Color.Black
        Me.lblScFrontCourse.Location = New System.Drawing.Point(26, 6)
        Me.lblScFrontCourse.Name = "lblScFrontCourse"
        Me.lblScFrontCourse.Size = New System.Drawing.Size(37, 16)
        Me.lblScFrontCourse.TabIndex = 284
        Me.lblScFrontCourse.Text = "OUT"
        Me.lblScFrontCourse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'pnlScPlayDate
        Me.pnlScPlayDate.BackColor = System.Drawing.Color.Honeydew
        Me.pnlScPlayDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScPlayDate.Controls.Add(Me.btnScChangePlayDate)
        Me.pnlScPlayDate.Controls.Add(Me.lblScPlyDate)
        Me.pnlScPlayDate.Controls.Add(Me.dtpScDate)
        Me.pnlScPlayDate.Location = New System.Drawing.Point(2, 73)
        Me.pnlScPlayDate.Name = "pnlScPlayDate"
        Me.pnlScPlayDate.Size = New System.Drawing.Size(353, 23)
        Me.pnlScPlayDate.TabIndex = 277
        'btnScChangePlayDate
        Me.btnScChangePlayDate.BackColor = System.Drawing.Color.White
        Me.btnScChangePlayDate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnScChangePlayDate.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScChangePlayDate.Location = New System.Drawing.Point(201, 1)
        Me.btnScChangePlayDate.Name = "btnScChangePlayDate"
        Me.btnScChangePlayDate.Size = New System.Drawing.Size(46, 20)
        Me.btnScChangePlayDate.TabIndex = 30
        Me.btnScChangePlayDate.TabStop = False
        Me.btnScChangePlayDate.Text = "変更"
        Me.btnScChangePlayDate.UseVisualStyleBackColor = False
        'lblScPlyDate
        Me.lblScPlyDate.BackColor = System.Drawing.Color.Transparent
        Me.lblScPlyDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScPlyDate.ForeColor = System.Drawing.Color.Black
        Me.lblScPlyDate.Location = New System.Drawing.Point(2, 1)
        Me.lblScPlyDate.Name = "lblScPlyDate"
        Me.lblScPlyDate.Size = New System.Drawing.Size(72, 20)
        Me.lblScPlyDate.TabIndex = 29
        Me.lblScPlyDate.Text = "プレイ日"
        Me.lblScPlyDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'dtpScDate
        Me.dtpScDate.CalendarFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpScDate.CalendarForeColor = System.Drawing.Color.Black
        Me.dtpScDate.CalendarMonthBackground = System.Drawing.Color.White
        Me.dtpScDate.CustomFormat = "yyyy'/'M'/'d"
        Me.dtpScDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpScDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpScDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dtpScDate.Location = New System.Drawing.Point(73, 1)
        Me.dtpScDate.Name = "dtpScDate"
        Me.dtpScDate.Size = New System.Drawing.Size(124, 20)
        Me.dtpScDate.TabIndex = 0
        Me.dtpScDate.TabStop = False
        Me.dtpScDate.Value = New Date(2007, 2, 8, 0, 0, 0, 0)
        'btnScOldClubNameToNewName
        Me.btnScOldClubNameToNewName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnScOldClubNameToNewName.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnScOldClubNameToNewName.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScOldClubNameToNewName.Location = New System.Drawing.Point(615, 8)
        Me.btnScOldClubNameToNewName.Name = "btnScOldClubNameToNewName"
        Me.btnScOldClubNameToNewName.Size = New System.Drawing.Size(105, 18)
        Me.btnScOldClubNameToNewName.TabIndex = 288
        Me.btnScOldClubNameToNewName.TabStop = False
        Me.btnScOldClubNameToNewName.Text = "旧名称→新名称"
        Me.btnScOldClubNameToNewName.UseVisualStyleBackColor = False
        Me.btnScOldClubNameToNewName.Visible = False
        'lblPlayInfoUpdateState
        Me.lblPlayInfoUpdateState.AutoSize = True
        Me.lblPlayInfoUpdateState.BackColor = System.Drawing.Color.White
        Me.lblPlayInfoUpdateState.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayInfoUpdateState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPlayInfoUpdateState.Location = New System.Drawing.Point(181, 28)
        Me.lblPlayInfoUpdateState.Name = "lblPlayInfoUpdateState"
        Me.lblPlayInfoUpdateState.Size = New System.Drawing.Size(15, 13)
        Me.lblPlayInfoUpdateState.TabIndex = 9
        Me.lblPlayInfoUpdateState.Text = " "
        Me.lblPlayInfoUpdateState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPlayInfoUpdateState.Visible = False
        'lblScCompeWarning
        Me.lblScCompeWarning.AutoSize = True
        Me.lblScCompeWarning.BackColor = System.Drawing.Color.White
        Me.lblScCompeWarning.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScCompeWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblScCompeWarning.Location = New System.Drawing.Point(119, 27)
        Me.lblScCompeWarning.Name = "lblScCompeWarning"
        Me.lblScCompeWarning.Size = New System.Drawing.Size(10, 12)
        Me.lblScCompeWarning.TabIndex = 10
        Me.lblScCompeWarning.Text = " "
        Me.lblScCompeWarning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'tpgStatics
        Me.tpgStatics.BackColor = System.Drawing.Color.Silver
        Me.tpgStatics.Controls.Add(Me.pnlStAnalize)
        Me.tpgStatics.Controls.Add(Me.pnlStAvrgGraph)
        Me.tpgStatics.Controls.Add(Me.pnlStAvrgKikan)
        Me.tpgStatics.Controls.Add(Me.dgrdStAvrgScore)
        Me.tpgStatics.Controls.Add(Me.pnlStAvrg)
        Me.tpgStatics.Controls.Add(Me.pnlStGraph)
        Me.tpgStatics.Controls.Add(Me.dgrdStatics)
        Me.tpgStatics.Controls.Add(Me.pnlStHeader)
        Me.tpgStatics.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tpgStatics.ForeColor = System.Drawing.Color.Black
        Me.tpgStatics.Location = New System.Drawing.Point(4, 29)
        Me.tpgStatics.Name = "tpgStatics"
        Me.tpgStatics.Size = New System.Drawing.Size(1173, 820)
        Me.tpgStatics.TabIndex = 6
        Me.tpgStatics.Text = "スコア分析"
        'pnlStAnalize
        Me.pnlStAnalize.BackColor = System.Drawing.Color.White
        Me.pnlStAnalize.Controls.Add(Me.lblAsgDummy)
        Me.pnlStAnalize.Controls.Add(Me.pnlStAsgRoundN)
        Me.pnlStAnalize.Controls.Add(Me.pnlStAsgPar345)
        Me.pnlStAnalize.Controls.Add(Me.pnlStAsgPutt)
        Me.pnlStAnalize.Controls.Add(Me.pnlStAsgFwyKp)
        Me.pnlStAnalize.Controls.Add(Me.pnlStAsg2Putt)
        Me.pnlStAnalize.Controls.Add(Me.pnlStAsgParOn)
        Me.pnlStAnalize.Controls.Add(Me.pnlStAsgBirdy)
        Me.pnlStAnalize.Controls.Add(Me.lblStAnlzTopTitle)
        Me.pnlStAnalize.Controls.Add(Me.Panel6)
        Me.pnlStAnalize.Controls.Add(Me.lblStAnlzNodataMsg)
        Me.pnlStAnalize.Controls.Add(Me.pnlAnlzZoom)
        Me.pnlStAnalize.Controls.Add(Me.vscrStAsg)
        Me.pnlStAnalize.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAnalize.Location = New System.Drawing.Point(260, 125)
        Me.pnlStAnalize.Name = "pnlStAnalize"
        Me.pnlStAnalize.Size = New System.Drawing.Size(565, 565)
        Me.pnlStAnalize.TabIndex = 58
        'lblAsgDummy
        Me.lblAsgDummy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgDummy.Location = New System.Drawing.Point(25, 550)
        Me.lblAsgDummy.Name = "lblAsgDummy"
        Me.lblAsgDummy.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgDummy.TabIndex = 33
        Me.lblAsgDummy.Visible = False
        'pnlStAsgRoundN
        Me.pnlStAsgRoundN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStAsgRoundN.Controls.Add(Me.Label364)
        Me.pnlStAsgRoundN.Controls.Add(Me.lblAsgRoundN)
        Me.pnlStAsgRoundN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAsgRoundN.Location = New System.Drawing.Point(5, 470)
        Me.pnlStAsgRoundN.Name = "pnlStAsgRoundN"
        Me.pnlStAsgRoundN.Size = New System.Drawing.Size(100, 65)
        Me.pnlStAsgRoundN.TabIndex = 32
        'Label364
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(35, 25)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(65, 12)
        Me.Label364.TabIndex = 7
        Me.Label364.Text = "ラウンド数"
        'lblAsgRoundN
        Me.lblAsgRoundN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgRoundN.Location = New System.Drawing.Point(0, 25)
        Me.lblAsgRoundN.Name = "lblAsgRoundN"
        Me.lblAsgRoundN.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgRoundN.TabIndex = 6
        'pnlStAsgPar345
        Me.pnlStAsgPar345.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStAsgPar345.Controls.Add(Me.Label356)
        Me.pnlStAsgPar345.Controls.Add(Me.lblAsgPar5)
        Me.pnlStAsgPar345.Controls.Add(Me.Label360)
        Me.pnlStAsgPar345.Controls.Add(Me.lblAsgPar4)
        Me.pnlStAsgPar345.Controls.Add(Me.Label362)
        Me.pnlStAsgPar345.Controls.Add(Me.lblAsgPar3)
        Me.pnlStAsgPar345.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAsgPar345.Location = New System.Drawing.Point(5, 400)
        Me.pnlStAsgPar345.Name = "pnlStAsgPar345"
        Me.pnlStAsgPar345.Size = New System.Drawing.Size(100, 65)
        Me.pnlStAsgPar345.TabIndex = 31
        'Label356
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(35, 45)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(53, 12)
        Me.Label356.TabIndex = 11
        Me.Label356.Text = "Par5 ﾎｰﾙ"
        'lblAsgPar5
        Me.lblAsgPar5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgPar5.Location = New System.Drawing.Point(0, 50)
        Me.lblAsgPar5.Name = "lblAsgPar5"
        Me.lblAsgPar5.Size = New System.Drawing.Size(35, 3)
        Me.lblAsgPar5.TabIndex = 10
        'Label360
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(35, 25)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(53, 12)
        Me.Label360.TabIndex = 7
        Me.Label360.Text = "Par4 ﾎｰﾙ"
        'lblAsgPar4
        Me.lblAsgPar4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgPar4.Location = New System.Drawing.Point(0, 30)
        Me.lblAsgPar4.Name = "lblAsgPar4"
        Me.lblAsgPar4.Size = New System.Drawing.Size(35, 3)
        Me.lblAsgPar4.TabIndex = 6
        'Label362
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(35, 5)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(53, 12)
        Me.Label362.TabIndex = 3
        Me.Label362.Text = "Par3 ﾎｰﾙ"
        'lblAsgPar3
        Me.lblAsgPar3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgPar3.Location = New System.Drawing.Point(0, 10)
        Me.lblAsgPar3.Name = "lblAsgPar3"
        Me.lblAsgPar3.Size = New System.Drawing.Size(35, 3)
        Me.lblAsgPar3.TabIndex = 2
        'pnlStAsgPutt
        Me.pnlStAsgPutt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStAsgPutt.Controls.Add(Me.Label358)
        Me.pnlStAsgPutt.Controls.Add(Me.lblAsgPutt)
        Me.pnlStAsgPutt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAsgPutt.Location = New System.Drawing.Point(5, 330)
        Me.pnlStAsgPutt.Name = "pnlStAsgPutt"
        Me.pnlStAsgPutt.Size = New System.Drawing.Size(100, 65)
        Me.pnlStAsgPutt.TabIndex = 30
        'Label358
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(35, 25)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(53, 12)
        Me.Label358.TabIndex = 7
        Me.Label358.Text = "パット数"
        'lblAsgPutt
        Me.lblAsgPutt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgPutt.Location = New System.Drawing.Point(0, 25)
        Me.lblAsgPutt.Name = "lblAsgPutt"
        Me.lblAsgPutt.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgPutt.TabIndex = 6
        'pnlStAsgFwyKp
        Me.pnlStAsgFwyKp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStAsgFwyKp.Controls.Add(Me.lblStAsgDtlName)
        Me.pnlStAsgFwyKp.Controls.Add(Me.btnStAsgDtl)
        Me.pnlStAsgFwyKp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAsgFwyKp.Location = New System.Drawing.Point(5, 260)
        Me.pnlStAsgFwyKp.Name = "pnlStAsgFwyKp"
        Me.pnlStAsgFwyKp.Size = New System.Drawing.Size(100, 65)
        Me.pnlStAsgFwyKp.TabIndex = 29
        'lblStAsgDtlName
        Me.lblStAsgDtlName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStAsgDtlName.Location = New System.Drawing.Point(15, 15)
        Me.lblStAsgDtlName.Name = "lblStAsgDtlName"
        Me.lblStAsgDtlName.Size = New System.Drawing.Size(50, 15)
        Me.lblStAsgDtlName.TabIndex = 8
        'btnStAsgDtl
        Me.btnStAsgDtl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStAsgDtl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStAsgDtl.Location = New System.Drawing.Point(15, 30)
        Me.btnStAsgDtl.Name = "btnStAsgDtl"
        Me.btnStAsgDtl.Size = New System.Drawing.Size(45, 20)
        Me.btnStAsgDtl.TabIndex = 9
        Me.btnStAsgDtl.Text = "選択"
        Me.btnStAsgDtl.UseVisualStyleBackColor = False
        'pnlStAsg2Putt
        Me.pnlStAsg2Putt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStAsg2Putt.Controls.Add(Me.Label366)
        Me.pnlStAsg2Putt.Controls.Add(Me.lblAsg3Putt)
        Me.pnlStAsg2Putt.Controls.Add(Me.Label346)
        Me.pnlStAsg2Putt.Controls.Add(Me.lblAsg2Putt)
        Me.pnlStAsg2Putt.Controls.Add(Me.Label350)
        Me.pnlStAsg2Putt.Controls.Add(Me.lblAsg1Putt)
        Me.pnlStAsg2Putt.Controls.Add(Me.Label354)
        Me.pnlStAsg2Putt.Controls.Add(Me.lblAsgChipIn)
        Me.pnlStAsg2Putt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAsg2Putt.Location = New System.Drawing.Point(5, 190)
        Me.pnlStAsg2Putt.Name = "pnlStAsg2Putt"
        Me.pnlStAsg2Putt.Size = New System.Drawing.Size(100, 65)
        Me.pnlStAsg2Putt.TabIndex = 28
        'Label366
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(35, 50)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(53, 12)
        Me.Label366.TabIndex = 13
        Me.Label366.Text = ">=3_putt"
        'lblAsg3Putt
        Me.lblAsg3Putt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsg3Putt.Location = New System.Drawing.Point(0, 50)
        Me.lblAsg3Putt.Name = "lblAsg3Putt"
        Me.lblAsg3Putt.Size = New System.Drawing.Size(35, 10)
        Me.lblAsg3Putt.TabIndex = 12
        'Label346
        Me.Label346.AutoSize = True
        Me.Label346.Location = New System.Drawing.Point(35, 35)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(41, 12)
        Me.Label346.TabIndex = 11
        Me.Label346.Text = "2_putt"
        'lblAsg2Putt
        Me.lblAsg2Putt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsg2Putt.Location = New System.Drawing.Point(0, 35)
        Me.lblAsg2Putt.Name = "lblAsg2Putt"
        Me.lblAsg2Putt.Size = New System.Drawing.Size(35, 10)
        Me.lblAsg2Putt.TabIndex = 10
        'Label350
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(35, 20)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(41, 12)
        Me.Label350.TabIndex = 7
        Me.Label350.Text = "1_Putt"
        'lblAsg1Putt
        Me.lblAsg1Putt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsg1Putt.Location = New System.Drawing.Point(0, 20)
        Me.lblAsg1Putt.Name = "lblAsg1Putt"
        Me.lblAsg1Putt.Size = New System.Drawing.Size(35, 10)
        Me.lblAsg1Putt.TabIndex = 6
        'Label354
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(35, 5)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(41, 12)
        Me.Label354.TabIndex = 3
        Me.Label354.Text = "ChipIn"
        'lblAsgChipIn
        Me.lblAsgChipIn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgChipIn.Location = New System.Drawing.Point(0, 5)
        Me.lblAsgChipIn.Name = "lblAsgChipIn"
        Me.lblAsgChipIn.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgChipIn.TabIndex = 2
        'pnlStAsgParOn
        Me.pnlStAsgParOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStAsgParOn.Controls.Add(Me.Label344)
        Me.pnlStAsgParOn.Controls.Add(Me.lblAsgOverBogyOn)
        Me.pnlStAsgParOn.Controls.Add(Me.Label348)
        Me.pnlStAsgParOn.Controls.Add(Me.lblAsgBogyOn)
        Me.pnlStAsgParOn.Controls.Add(Me.Label352)
        Me.pnlStAsgParOn.Controls.Add(Me.lblAsgParOn)
        Me.pnlStAsgParOn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAsgParOn.Location = New System.Drawing.Point(5, 115)
        Me.pnlStAsgParOn.Name = "pnlStAsgParOn"
        Me.pnlStAsgParOn.Size = New System.Drawing.Size(100, 65)
        Me.pnlStAsgParOn.TabIndex = 27
        'Label344
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(35, 40)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(47, 12)
        Me.Label344.TabIndex = 11
        Me.Label344.Text = ">BogyOn"
        'lblAsgOverBogyOn
        Me.lblAsgOverBogyOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgOverBogyOn.Location = New System.Drawing.Point(0, 40)
        Me.lblAsgOverBogyOn.Name = "lblAsgOverBogyOn"
        Me.lblAsgOverBogyOn.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgOverBogyOn.TabIndex = 10
        'Label348
        Me.Label348.AutoSize = True
        Me.Label348.Location = New System.Drawing.Point(35, 25)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(41, 12)
        Me.Label348.TabIndex = 7
        Me.Label348.Text = "BogyOn"
        'lblAsgBogyOn
        Me.lblAsgBogyOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgBogyOn.Location = New System.Drawing.Point(0, 25)
        Me.lblAsgBogyOn.Name = "lblAsgBogyOn"
        Me.lblAsgBogyOn.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgBogyOn.TabIndex = 6
        'Label352
        Me.Label352.AutoSize = True
        Me.Label352.Location = New System.Drawing.Point(35, 10)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(35, 12)
        Me.Label352.TabIndex = 3
        Me.Label352.Text = "ParOn"
        'lblAsgParOn
        Me.lblAsgParOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgParOn.Location = New System.Drawing.Point(0, 10)
        Me.lblAsgParOn.Name = "lblAsgParOn"
        Me.lblAsgParOn.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgParOn.TabIndex = 2
        'pnlStAsgBirdy
        Me.pnlStAsgBirdy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStAsgBirdy.Controls.Add(Me.Label342)
        Me.pnlStAsgBirdy.Controls.Add(Me.lblAsgOverTripl)
        Me.pnlStAsgBirdy.Controls.Add(Me.Label340)
        Me.pnlStAsgBirdy.Controls.Add(Me.lblAsgTriplBgy)
        Me.pnlStAsgBirdy.Controls.Add(Me.Label338)
        Me.pnlStAsgBirdy.Controls.Add(Me.lblAsgDblBogey)
        Me.pnlStAsgBirdy.Controls.Add(Me.Label336)
        Me.pnlStAsgBirdy.Controls.Add(Me.lblAsgBogey)
        Me.pnlStAsgBirdy.Controls.Add(Me.Label334)
        Me.pnlStAsgBirdy.Controls.Add(Me.lblAsgPar)
        Me.pnlStAsgBirdy.Controls.Add(Me.Label331)
        Me.pnlStAsgBirdy.Controls.Add(Me.lblAsgBirdie)
        Me.pnlStAsgBirdy.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAsgBirdy.Location = New System.Drawing.Point(5, 20)
        Me.pnlStAsgBirdy.Name = "pnlStAsgBirdy"
        Me.pnlStAsgBirdy.Size = New System.Drawing.Size(100, 87)
        Me.pnlStAsgBirdy.TabIndex = 26
        'Label342
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(35, 71)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(23, 12)
        Me.Label342.TabIndex = 11
        Me.Label342.Text = ">+3"
        'lblAsgOverTripl
        Me.lblAsgOverTripl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgOverTripl.Location = New System.Drawing.Point(0, 71)
        Me.lblAsgOverTripl.Name = "lblAsgOverTripl"
        Me.lblAsgOverTripl.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgOverTripl.TabIndex = 10
        'Label340
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(35, 57)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(53, 12)
        Me.Label340.TabIndex = 9
        Me.Label340.Text = "TriplBgy"
        'lblAsgTriplBgy
        Me.lblAsgTriplBgy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgTriplBgy.Location = New System.Drawing.Point(0, 57)
        Me.lblAsgTriplBgy.Name = "lblAsgTriplBgy"
        Me.lblAsgTriplBgy.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgTriplBgy.TabIndex = 8
        'Label338
        Me.Label338.AutoSize = True
        Me.Label338.Location = New System.Drawing.Point(35, 43)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(53, 12)
        Me.Label338.TabIndex = 7
        Me.Label338.Text = "DblBogey"
        'lblAsgDblBogey
        Me.lblAsgDblBogey.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgDblBogey.Location = New System.Drawing.Point(0, 43)
        Me.lblAsgDblBogey.Name = "lblAsgDblBogey"
        Me.lblAsgDblBogey.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgDblBogey.TabIndex = 6
        'Label336
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(35, 29)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(35, 12)
        Me.Label336.TabIndex = 5
        Me.Label336.Text = "Bogey"
        'lblAsgBogey
        Me.lblAsgBogey.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgBogey.Location = New System.Drawing.Point(0, 29)
        Me.lblAsgBogey.Name = "lblAsgBogey"
        Me.lblAsgBogey.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgBogey.TabIndex = 4
        'Label334
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(35, 15)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(23, 12)
        Me.Label334.TabIndex = 3
        Me.Label334.Text = "Par"
        'lblAsgPar
        Me.lblAsgPar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgPar.Location = New System.Drawing.Point(0, 15)
        Me.lblAsgPar.Name = "lblAsgPar"
        Me.lblAsgPar.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgPar.TabIndex = 2
        'Label331
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(35, 2)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(41, 12)
        Me.Label331.TabIndex = 1
        Me.Label331.Text = "Birdie"
        'lblAsgBirdie
        Me.lblAsgBirdie.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAsgBirdie.Location = New System.Drawing.Point(0, 2)
        Me.lblAsgBirdie.Name = "lblAsgBirdie"
        Me.lblAsgBirdie.Size = New System.Drawing.Size(35, 10)
        Me.lblAsgBirdie.TabIndex = 0
        'lblStAnlzTopTitle
        Me.lblStAnlzTopTitle.AutoSize = True
        Me.lblStAnlzTopTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStAnlzTopTitle.Location = New System.Drawing.Point(122, 17)
        Me.lblStAnlzTopTitle.Name = "lblStAnlzTopTitle"
        Me.lblStAnlzTopTitle.Size = New System.Drawing.Size(37, 14)
        Me.lblStAnlzTopTitle.TabIndex = 24
    End Sub

#End Region
End Class
