Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'btnStAnalizeSetColParam
        '
        Me.btnStAnalizeSetColParam.Size = New System.Drawing.Size(111, 23)
        Me.btnStAnalizeSetColParam.TabIndex = 60
        Me.btnStAnalizeSetColParam.TabStop = False
        Me.btnStAnalizeSetColParam.Text = "表示項目設定"
        Me.btnStAnalizeSetColParam.UseVisualStyleBackColor = False
        '
        'rbtnStKikan
        '
        Me.rbtnStKikan.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbtnStKikan.Checked = True
        Me.rbtnStKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStKikan.ForeColor = System.Drawing.Color.White
        Me.rbtnStKikan.Location = New System.Drawing.Point(139, 5)
        Me.rbtnStKikan.Name = "rbtnStKikan"
        Me.rbtnStKikan.Size = New System.Drawing.Size(17, 20)
        Me.rbtnStKikan.TabIndex = 0
        Me.rbtnStKikan.TabStop = True
        Me.rbtnStKikan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnStKikan.UseVisualStyleBackColor = False
        '
        'rbtnStKijitu
        '
        Me.rbtnStKijitu.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbtnStKijitu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStKijitu.ForeColor = System.Drawing.Color.White
        Me.rbtnStKijitu.Location = New System.Drawing.Point(395, 5)
        Me.rbtnStKijitu.Name = "rbtnStKijitu"
        Me.rbtnStKijitu.Size = New System.Drawing.Size(17, 20)
        Me.rbtnStKijitu.TabIndex = 1
        Me.rbtnStKijitu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnStKijitu.UseVisualStyleBackColor = False
        '
        'btnStInsatuAll
        '
        Me.btnStInsatuAll.BackColor = System.Drawing.Color.Blue
        Me.btnStInsatuAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStInsatuAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStInsatuAll.ForeColor = System.Drawing.Color.White
        Me.btnStInsatuAll.Location = New System.Drawing.Point(688, 30)
        Me.btnStInsatuAll.Name = "btnStInsatuAll"
        Me.btnStInsatuAll.Size = New System.Drawing.Size(110, 23)
        Me.btnStInsatuAll.TabIndex = 59
        Me.btnStInsatuAll.TabStop = False
        Me.btnStInsatuAll.Text = "印刷 / CSV"
        Me.btnStInsatuAll.UseVisualStyleBackColor = False
        '
        'lblStPlayerName
        '
        Me.lblStPlayerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStPlayerName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStPlayerName.ForeColor = System.Drawing.Color.White
        Me.lblStPlayerName.Location = New System.Drawing.Point(138, 34)
        Me.lblStPlayerName.Name = "lblStPlayerName"
        Me.lblStPlayerName.Size = New System.Drawing.Size(31, 17)
        Me.lblStPlayerName.TabIndex = 58
        Me.lblStPlayerName.Text = "氏名"
        Me.lblStPlayerName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStJGAHCP
        '
        Me.txtStJGAHCP.BackColor = System.Drawing.Color.White
        Me.txtStJGAHCP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStJGAHCP.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtStJGAHCP.ForeColor = System.Drawing.Color.Black
        Me.txtStJGAHCP.Location = New System.Drawing.Point(627, 34)
        Me.txtStJGAHCP.Name = "txtStJGAHCP"
        Me.txtStJGAHCP.ReadOnly = True
        Me.txtStJGAHCP.Size = New System.Drawing.Size(46, 13)
        Me.txtStJGAHCP.TabIndex = 57
        Me.txtStJGAHCP.TabStop = False
        Me.txtStJGAHCP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblStJGAHDCP
        '
        Me.lblStJGAHDCP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStJGAHDCP.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStJGAHDCP.ForeColor = System.Drawing.Color.White
        Me.lblStJGAHDCP.Location = New System.Drawing.Point(567, 32)
        Me.lblStJGAHDCP.Name = "lblStJGAHDCP"
        Me.lblStJGAHDCP.Size = New System.Drawing.Size(58, 17)
        Me.lblStJGAHDCP.TabIndex = 56
        Me.lblStJGAHDCP.Text = "JGAHDCP"
        Me.lblStJGAHDCP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlStScrAvrg
        '
        Me.pnlStScrAvrg.BackColor = System.Drawing.Color.LightCyan
        Me.pnlStScrAvrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStScrAvrg.Controls.Add(Me.rbtnStAnalize)
        Me.pnlStScrAvrg.Controls.Add(Me.rbtnStAvrg)
        Me.pnlStScrAvrg.Controls.Add(Me.rbtnStScore)
        Me.pnlStScrAvrg.Location = New System.Drawing.Point(55, 0)
        Me.pnlStScrAvrg.Name = "pnlStScrAvrg"
        Me.pnlStScrAvrg.Size = New System.Drawing.Size(81, 57)
        Me.pnlStScrAvrg.TabIndex = 55
        '
        'rbtnStAnalize
        '
        Me.rbtnStAnalize.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStAnalize.Location = New System.Drawing.Point(3, 37)
        Me.rbtnStAnalize.Name = "rbtnStAnalize"
        Me.rbtnStAnalize.Size = New System.Drawing.Size(75, 16)
        Me.rbtnStAnalize.TabIndex = 2
        Me.rbtnStAnalize.Text = "打数分析"
        '
        'rbtnStAvrg
        '
        Me.rbtnStAvrg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStAvrg.Location = New System.Drawing.Point(3, 19)
        Me.rbtnStAvrg.Name = "rbtnStAvrg"
        Me.rbtnStAvrg.Size = New System.Drawing.Size(75, 16)
        Me.rbtnStAvrg.TabIndex = 1
        Me.rbtnStAvrg.Text = "期間平均"
        '
        'rbtnStScore
        '
        Me.rbtnStScore.Checked = True
        Me.rbtnStScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStScore.Location = New System.Drawing.Point(3, 1)
        Me.rbtnStScore.Name = "rbtnStScore"
        Me.rbtnStScore.Size = New System.Drawing.Size(75, 16)
        Me.rbtnStScore.TabIndex = 0
        Me.rbtnStScore.TabStop = True
        Me.rbtnStScore.Text = "全ｽｺｱ"
        '
        'pnlStKikan
        '
        Me.pnlStKikan.BackColor = System.Drawing.Color.White
        Me.pnlStKikan.Controls.Add(Me.nudStFromYear)
        Me.pnlStKikan.Controls.Add(Me.rbtnStToday)
        Me.pnlStKikan.Controls.Add(Me.rbtnStOneYear)
        Me.pnlStKikan.Controls.Add(Me.Label298)
        Me.pnlStKikan.Location = New System.Drawing.Point(157, 3)
        Me.pnlStKikan.Name = "pnlStKikan"
        Me.pnlStKikan.Size = New System.Drawing.Size(230, 22)
        Me.pnlStKikan.TabIndex = 51
        '
        'nudStFromYear
        '
        Me.nudStFromYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudStFromYear.Location = New System.Drawing.Point(0, 2)
        Me.nudStFromYear.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudStFromYear.Name = "nudStFromYear"
        Me.nudStFromYear.Size = New System.Drawing.Size(45, 19)
        Me.nudStFromYear.TabIndex = 4
        Me.nudStFromYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudStFromYear.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.nudStFromYear.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'rbtnStToday
        '
        Me.rbtnStToday.Checked = True
        Me.rbtnStToday.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStToday.Location = New System.Drawing.Point(153, 2)
        Me.rbtnStToday.Name = "rbtnStToday"
        Me.rbtnStToday.Size = New System.Drawing.Size(75, 19)
        Me.rbtnStToday.TabIndex = 3
        Me.rbtnStToday.TabStop = True
        Me.rbtnStToday.Text = "本日まで"
        '
        'rbtnStOneYear
        '
        Me.rbtnStOneYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStOneYear.Location = New System.Drawing.Point(85, 3)
        Me.rbtnStOneYear.Name = "rbtnStOneYear"
        Me.rbtnStOneYear.Size = New System.Drawing.Size(62, 19)
        Me.rbtnStOneYear.TabIndex = 2
        Me.rbtnStOneYear.Text = "１年間"
        '
        'Label298
        '
        Me.Label298.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label298.Location = New System.Drawing.Point(47, 7)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(32, 19)
        Me.Label298.TabIndex = 1
        Me.Label298.Text = "年前"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlStKijitu
        '
        Me.pnlStKijitu.BackColor = System.Drawing.Color.White
        Me.pnlStKijitu.Controls.Add(Me.dtpStEnd)
        Me.pnlStKijitu.Controls.Add(Me.dtpStStart)
        Me.pnlStKijitu.Controls.Add(Me.Label296)
        Me.pnlStKijitu.Controls.Add(Me.btnUpdateStDgrd)
        Me.pnlStKijitu.Enabled = False
        Me.pnlStKijitu.Location = New System.Drawing.Point(413, 3)
        Me.pnlStKijitu.Name = "pnlStKijitu"
        Me.pnlStKijitu.Size = New System.Drawing.Size(263, 22)
        Me.pnlStKijitu.TabIndex = 49
        '
        'dtpStEnd
        '
        Me.dtpStEnd.CustomFormat = "yyyy'/'M'/'d"
        Me.dtpStEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpStEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStEnd.Location = New System.Drawing.Point(118, 2)
        Me.dtpStEnd.Name = "dtpStEnd"
        Me.dtpStEnd.ShowUpDown = True
        Me.dtpStEnd.Size = New System.Drawing.Size(97, 19)
        Me.dtpStEnd.TabIndex = 42
        Me.dtpStEnd.TabStop = False
        Me.dtpStEnd.Value = New Date(2006, 10, 31, 0, 0, 0, 0)
        '
        'dtpStStart
        '
        Me.dtpStStart.CustomFormat = "yyyy'/'M'/'d"
        Me.dtpStStart.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpStStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStStart.Location = New System.Drawing.Point(0, 2)
        Me.dtpStStart.MaxDate = New Date(2068, 12, 31, 0, 0, 0, 0)
        Me.dtpStStart.Name = "dtpStStart"
        Me.dtpStStart.ShowUpDown = True
        Me.dtpStStart.Size = New System.Drawing.Size(97, 19)
        Me.dtpStStart.TabIndex = 41
        Me.dtpStStart.TabStop = False
        Me.dtpStStart.Value = New Date(2006, 10, 31, 0, 0, 0, 0)
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label296.Location = New System.Drawing.Point(98, 5)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(22, 13)
        Me.Label296.TabIndex = 40
        Me.Label296.Text = "～"
        '
        'btnUpdateStDgrd
        '
        Me.btnUpdateStDgrd.BackColor = System.Drawing.Color.Blue
        Me.btnUpdateStDgrd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUpdateStDgrd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUpdateStDgrd.ForeColor = System.Drawing.Color.White
        Me.btnUpdateStDgrd.Location = New System.Drawing.Point(219, 1)
        Me.btnUpdateStDgrd.Name = "btnUpdateStDgrd"
        Me.btnUpdateStDgrd.Size = New System.Drawing.Size(43, 21)
        Me.btnUpdateStDgrd.TabIndex = 43
        Me.btnUpdateStDgrd.TabStop = False
        Me.btnUpdateStDgrd.Text = "更新"
        Me.btnUpdateStDgrd.UseVisualStyleBackColor = False
        '
        'cmbStClubName
        '
        Me.cmbStClubName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStClubName.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbStClubName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbStClubName.Location = New System.Drawing.Point(282, 31)
        Me.cmbStClubName.MaxDropDownItems = 20
        Me.cmbStClubName.Name = "cmbStClubName"
        Me.cmbStClubName.Size = New System.Drawing.Size(279, 20)
        Me.cmbStClubName.TabIndex = 2
        Me.cmbStClubName.TabStop = False
        '
        'cmbStName
        '
        Me.cmbStName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStName.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbStName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbStName.Location = New System.Drawing.Point(169, 31)
        Me.cmbStName.MaxDropDownItems = 20
        Me.cmbStName.Name = "cmbStName"
        Me.cmbStName.Size = New System.Drawing.Size(111, 20)
        Me.cmbStName.TabIndex = 0
        Me.cmbStName.TabStop = False
        '
        'pnlStHyouGraph
        '
        Me.pnlStHyouGraph.BackColor = System.Drawing.Color.White
        Me.pnlStHyouGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStHyouGraph.Controls.Add(Me.rbtnStGraph)
        Me.pnlStHyouGraph.Controls.Add(Me.rbtnStHyou)
        Me.pnlStHyouGraph.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStHyouGraph.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlStHyouGraph.Location = New System.Drawing.Point(-1, 1)
        Me.pnlStHyouGraph.Name = "pnlStHyouGraph"
        Me.pnlStHyouGraph.Size = New System.Drawing.Size(56, 56)
        Me.pnlStHyouGraph.TabIndex = 52
        '
        'rbtnStGraph
        '
        Me.rbtnStGraph.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbtnStGraph.Checked = True
        Me.rbtnStGraph.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStGraph.ForeColor = System.Drawing.Color.White
        Me.rbtnStGraph.Location = New System.Drawing.Point(1, 28)
        Me.rbtnStGraph.Name = "rbtnStGraph"
        Me.rbtnStGraph.Size = New System.Drawing.Size(52, 20)
        Me.rbtnStGraph.TabIndex = 1
        Me.rbtnStGraph.TabStop = True
        Me.rbtnStGraph.Text = "ｸﾞﾗﾌ"
        Me.rbtnStGraph.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnStGraph.UseVisualStyleBackColor = False
        '
        'rbtnStHyou
        '
        Me.rbtnStHyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbtnStHyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStHyou.ForeColor = System.Drawing.Color.White
        Me.rbtnStHyou.Location = New System.Drawing.Point(1, 3)
        Me.rbtnStHyou.Name = "rbtnStHyou"
        Me.rbtnStHyou.Size = New System.Drawing.Size(52, 21)
        Me.rbtnStHyou.TabIndex = 0
        Me.rbtnStHyou.Text = "表"
        Me.rbtnStHyou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnStHyou.UseVisualStyleBackColor = False
        '
        'tpgMeibo
        '
        Me.tpgMeibo.BackColor = System.Drawing.Color.Silver
        Me.tpgMeibo.Controls.Add(Me.Label78)
        Me.tpgMeibo.Controls.Add(Me.btnUnDoGrpEntry)
        Me.tpgMeibo.Controls.Add(Me.pnlCompeGrpList)
        Me.tpgMeibo.Controls.Add(Me.pnlMeiboDgrd)
        Me.tpgMeibo.Controls.Add(Me.pnlCompeGrp)
        Me.tpgMeibo.Controls.Add(Me.pnlMeiboName)
        Me.tpgMeibo.Controls.Add(Me.pnlMeiboSyousai)
        Me.tpgMeibo.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tpgMeibo.ForeColor = System.Drawing.Color.Black
        Me.tpgMeibo.Location = New System.Drawing.Point(4, 29)
        Me.tpgMeibo.Name = "tpgMeibo"
        Me.tpgMeibo.Size = New System.Drawing.Size(1173, 820)
        Me.tpgMeibo.TabIndex = 2
        Me.tpgMeibo.Text = "ゴルフ仲間"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.White
        Me.Label78.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label78.Location = New System.Drawing.Point(796, 194)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(98, 18)
        Me.Label78.TabIndex = 19
        Me.Label78.Text = "コンペ組合せ"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.Visible = False
        '
        'btnUnDoGrpEntry
        '
        Me.btnUnDoGrpEntry.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnUnDoGrpEntry.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUnDoGrpEntry.ForeColor = System.Drawing.Color.Black
        Me.btnUnDoGrpEntry.Location = New System.Drawing.Point(921, 191)
        Me.btnUnDoGrpEntry.Name = "btnUnDoGrpEntry"
        Me.btnUnDoGrpEntry.Size = New System.Drawing.Size(67, 21)
        Me.btnUnDoGrpEntry.TabIndex = 47
        Me.btnUnDoGrpEntry.TabStop = False
        Me.btnUnDoGrpEntry.Text = "元に戻す"
        Me.btnUnDoGrpEntry.UseVisualStyleBackColor = False
        Me.btnUnDoGrpEntry.Visible = False
        '
        'pnlCompeGrpList
        '
        Me.pnlCompeGrpList.BackColor = System.Drawing.Color.White
        Me.pnlCompeGrpList.Controls.Add(Me.Label286)
        Me.pnlCompeGrpList.Controls.Add(Me.dtpCompeGrpDate)
        Me.pnlCompeGrpList.Controls.Add(Me.txtCompeGrpMeetTime)
        Me.pnlCompeGrpList.Controls.Add(Me.Label186)
        Me.pnlCompeGrpList.Controls.Add(Me.txtCompeGrpDate)
        Me.pnlCompeGrpList.Controls.Add(Me.Label108)
        Me.pnlCompeGrpList.Controls.Add(Me.chkCompeGrpListFurigana)
        Me.pnlCompeGrpList.Controls.Add(Me.btnCloseCompeGrpList)
        Me.pnlCompeGrpList.Controls.Add(Me.btnInsatuCompeGrpList)
        Me.pnlCompeGrpList.Controls.Add(Me.dgrdCompeGrpList)
        Me.pnlCompeGrpList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCompeGrpList.Location = New System.Drawing.Point(13, 487)
        Me.pnlCompeGrpList.Name = "pnlCompeGrpList"
        Me.pnlCompeGrpList.Size = New System.Drawing.Size(1139, 128)
        Me.pnlCompeGrpList.TabIndex = 24
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label286.Location = New System.Drawing.Point(36, 9)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(126, 15)
        Me.Label286.TabIndex = 55
        Me.Label286.Text = "「組合わせ表」"
        '
        'dtpCompeGrpDate
        '
        Me.dtpCompeGrpDate.CalendarFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpCompeGrpDate.CustomFormat = "yyyy'/'M'/'d"
        Me.dtpCompeGrpDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpCompeGrpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCompeGrpDate.Location = New System.Drawing.Point(56, 37)
        Me.dtpCompeGrpDate.MaxDate = New Date(2068, 12, 31, 0, 0, 0, 0)
        Me.dtpCompeGrpDate.Name = "dtpCompeGrpDate"
        Me.dtpCompeGrpDate.ShowUpDown = True
        Me.dtpCompeGrpDate.Size = New System.Drawing.Size(122, 22)
        Me.dtpCompeGrpDate.TabIndex = 54
        Me.dtpCompeGrpDate.TabStop = False
        Me.dtpCompeGrpDate.Value = New Date(2017, 10, 31, 0, 0, 0, 0)
        '
        'txtCompeGrpMeetTime
        '
        Me.txtCompeGrpMeetTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCompeGrpMeetTime.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCompeGrpMeetTime.Location = New System.Drawing.Point(185, 37)
        Me.txtCompeGrpMeetTime.Name = "txtCompeGrpMeetTime"
        Me.txtCompeGrpMeetTime.Size = New System.Drawing.Size(483, 19)
        Me.txtCompeGrpMeetTime.TabIndex = 52
        Me.txtCompeGrpMeetTime.TabStop = False
        Me.txtCompeGrpMeetTime.Text = "印刷のタイトルに追加表示する文章をここに入力"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label186.Location = New System.Drawing.Point(1011, 8)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(2, 15)
        Me.Label186.TabIndex = 53
        Me.Label186.Visible = False
        '
        'txtCompeGrpDate
        '
        Me.txtCompeGrpDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtCompeGrpDate.Location = New System.Drawing.Point(981, 5)
        Me.txtCompeGrpDate.Name = "txtCompeGrpDate"
        Me.txtCompeGrpDate.Size = New System.Drawing.Size(20, 20)
        Me.txtCompeGrpDate.TabIndex = 50
        Me.txtCompeGrpDate.TabStop = False
        Me.txtCompeGrpDate.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtCompeGrpDate.Visible = False
        Me.txtCompeGrpDate.WordWrap = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(5, 41)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(52, 13)
        Me.Label108.TabIndex = 51
        Me.Label108.Text = "開催日"
        '
        'chkCompeGrpListFurigana
        '
        Me.chkCompeGrpListFurigana.AutoSize = True
        Me.chkCompeGrpListFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkCompeGrpListFurigana.Location = New System.Drawing.Point(326, 8)
        Me.chkCompeGrpListFurigana.Name = "chkCompeGrpListFurigana"
        Me.chkCompeGrpListFurigana.Size = New System.Drawing.Size(115, 16)
        Me.chkCompeGrpListFurigana.TabIndex = 49
        Me.chkCompeGrpListFurigana.TabStop = False
        Me.chkCompeGrpListFurigana.Text = "フリガナを表示"
        Me.chkCompeGrpListFurigana.UseVisualStyleBackColor = True
        '
        'btnCloseCompeGrpList
        '
        Me.btnCloseCompeGrpList.BackColor = System.Drawing.Color.DarkOrange
        Me.btnCloseCompeGrpList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCloseCompeGrpList.ForeColor = System.Drawing.Color.Black
        Me.btnCloseCompeGrpList.Location = New System.Drawing.Point(600, 3)
        Me.btnCloseCompeGrpList.Name = "btnCloseCompeGrpList"
        Me.btnCloseCompeGrpList.Size = New System.Drawing.Size(68, 23)
        Me.btnCloseCompeGrpList.TabIndex = 48
        Me.btnCloseCompeGrpList.TabStop = False
        Me.btnCloseCompeGrpList.Text = "閉じる"
        Me.btnCloseCompeGrpList.UseVisualStyleBackColor = False
        '
        'btnInsatuCompeGrpList
        '
        Me.btnInsatuCompeGrpList.BackColor = System.Drawing.Color.LightCyan
        Me.btnInsatuCompeGrpList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnInsatuCompeGrpList.ForeColor = System.Drawing.Color.Black
        Me.btnInsatuCompeGrpList.Location = New System.Drawing.Point(465, 4)
        Me.btnInsatuCompeGrpList.Name = "btnInsatuCompeGrpList"
        Me.btnInsatuCompeGrpList.Size = New System.Drawing.Size(98, 23)
        Me.btnInsatuCompeGrpList.TabIndex = 47
        Me.btnInsatuCompeGrpList.TabStop = False
        Me.btnInsatuCompeGrpList.Text = "印刷 / CSV"
        Me.btnInsatuCompeGrpList.UseVisualStyleBackColor = False
        '
        'dgrdCompeGrpList
        '
        Me.dgrdCompeGrpList.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgrdCompeGrpList.CaptionFont = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdCompeGrpList.CaptionVisible = False
        Me.dgrdCompeGrpList.DataMember = ""
        Me.dgrdCompeGrpList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdCompeGrpList.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgrdCompeGrpList.HeaderFont = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdCompeGrpList.HeaderForeColor = System.Drawing.Color.White
        Me.dgrdCompeGrpList.Location = New System.Drawing.Point(0, 71)
        Me.dgrdCompeGrpList.Name = "dgrdCompeGrpList"
        Me.dgrdCompeGrpList.Size = New System.Drawing.Size(1118, 48)
        Me.dgrdCompeGrpList.TabIndex = 44
        '
        'pnlMeiboDgrd
        '
        Me.pnlMeiboDgrd.BackColor = System.Drawing.Color.White
        Me.pnlMeiboDgrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMeiboDgrd.Controls.Add(Me.pnlMeiboDgrdOrder)
        Me.pnlMeiboDgrd.Controls.Add(Me.dgrdMeibo)
        Me.pnlMeiboDgrd.Controls.Add(Me.pnlMeiboDgrdControl)
        Me.pnlMeiboDgrd.Location = New System.Drawing.Point(5, 335)
        Me.pnlMeiboDgrd.Name = "pnlMeiboDgrd"
        Me.pnlMeiboDgrd.Size = New System.Drawing.Size(1147, 131)
        Me.pnlMeiboDgrd.TabIndex = 23
        '
        'pnlMeiboDgrdOrder
        '
        Me.pnlMeiboDgrdOrder.BackColor = System.Drawing.Color.Silver
        Me.pnlMeiboDgrdOrder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMeiboDgrdOrder.Controls.Add(Me.rbtnMeiboDgrdRound)
        Me.pnlMeiboDgrdOrder.Controls.Add(Me.rbtnMeiboDgrdAIUEO)
        Me.pnlMeiboDgrdOrder.Location = New System.Drawing.Point(2, 1)
        Me.pnlMeiboDgrdOrder.Name = "pnlMeiboDgrdOrder"
        Me.pnlMeiboDgrdOrder.Size = New System.Drawing.Size(105, 55)
        Me.pnlMeiboDgrdOrder.TabIndex = 41
        '
        'rbtnMeiboDgrdRound
        '
        Me.rbtnMeiboDgrdRound.BackColor = System.Drawing.Color.LightCyan
        Me.rbtnMeiboDgrdRound.Location = New System.Drawing.Point(1, 32)
        Me.rbtnMeiboDgrdRound.Name = "rbtnMeiboDgrdRound"
        Me.rbtnMeiboDgrdRound.Size = New System.Drawing.Size(100, 19)
        Me.rbtnMeiboDgrdRound.TabIndex = 1
        Me.rbtnMeiboDgrdRound.Text = "ラウンド順"
        Me.rbtnMeiboDgrdRound.UseVisualStyleBackColor = False
        '
        'rbtnMeiboDgrdAIUEO
        '
        Me.rbtnMeiboDgrdAIUEO.BackColor = System.Drawing.Color.LightCyan
        Me.rbtnMeiboDgrdAIUEO.Checked = True
        Me.rbtnMeiboDgrdAIUEO.Location = New System.Drawing.Point(2, 3)
        Me.rbtnMeiboDgrdAIUEO.Name = "rbtnMeiboDgrdAIUEO"
        Me.rbtnMeiboDgrdAIUEO.Size = New System.Drawing.Size(99, 24)
        Me.rbtnMeiboDgrdAIUEO.TabIndex = 0
        Me.rbtnMeiboDgrdAIUEO.TabStop = True
        Me.rbtnMeiboDgrdAIUEO.Text = "五十音順"
        Me.rbtnMeiboDgrdAIUEO.UseVisualStyleBackColor = False
        '
        'dgrdMeibo
        '
        Me.dgrdMeibo.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgrdMeibo.CaptionFont = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdMeibo.CaptionVisible = False
        Me.dgrdMeibo.DataMember = ""
        Me.dgrdMeibo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdMeibo.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgrdMeibo.HeaderFont = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdMeibo.HeaderForeColor = System.Drawing.Color.White
        Me.dgrdMeibo.Location = New System.Drawing.Point(0, 60)
        Me.dgrdMeibo.Name = "dgrdMeibo"
        Me.dgrdMeibo.Size = New System.Drawing.Size(820, 48)
        Me.dgrdMeibo.TabIndex = 18
        '
        'pnlMeiboDgrdControl
        '
        Me.pnlMeiboDgrdControl.Controls.Add(Me.btnJGAHdcpUpdate)
        Me.pnlMeiboDgrdControl.Controls.Add(Me.btnMeiboSetColParam)
        Me.pnlMeiboDgrdControl.Controls.Add(Me.btnMbInsatuMenber)
        Me.pnlMeiboDgrdControl.Controls.Add(Me.pnlKikan)
        Me.pnlMeiboDgrdControl.Controls.Add(Me.Panel12)
        Me.pnlMeiboDgrdControl.Location = New System.Drawing.Point(108, 0)
        Me.pnlMeiboDgrdControl.Name = "pnlMeiboDgrdControl"
        Me.pnlMeiboDgrdControl.Size = New System.Drawing.Size(1016, 56)
        Me.pnlMeiboDgrdControl.TabIndex = 23
        '
        'btnJGAHdcpUpdate
        '
        Me.btnJGAHdcpUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnJGAHdcpUpdate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJGAHdcpUpdate.ForeColor = System.Drawing.Color.Black
        Me.btnJGAHdcpUpdate.Location = New System.Drawing.Point(589, 4)
        Me.btnJGAHdcpUpdate.Name = "btnJGAHdcpUpdate"
        Me.btnJGAHdcpUpdate.Size = New System.Drawing.Size(102, 22)
        Me.btnJGAHdcpUpdate.TabIndex = 47
        Me.btnJGAHdcpUpdate.TabStop = False
        Me.btnJGAHdcpUpdate.Text = "JGAHDCP更新"
        Me.btnJGAHdcpUpdate.UseVisualStyleBackColor = False
        '
        'btnMeiboSetColParam
        '
        Me.btnMeiboSetColParam.BackColor = System.Drawing.Color.LightCyan
        Me.btnMeiboSetColParam.ForeColor = System.Drawing.Color.Black
        Me.btnMeiboSetColParam.Location = New System.Drawing.Point(448, 3)
        Me.btnMeiboSetColParam.Name = "btnMeiboSetColParam"
        Me.btnMeiboSetColParam.Size = New System.Drawing.Size(111, 23)
        Me.btnMeiboSetColParam.TabIndex = 42
        Me.btnMeiboSetColParam.TabStop = False
        Me.btnMeiboSetColParam.Text = "表示項目設定"
        Me.btnMeiboSetColParam.UseVisualStyleBackColor = False
        '
        'btnMbInsatuMenber
        '
        Me.btnMbInsatuMenber.BackColor = System.Drawing.Color.LightCyan
        Me.btnMbInsatuMenber.ForeColor = System.Drawing.Color.Black
        Me.btnMbInsatuMenber.Location = New System.Drawing.Point(448, 30)
        Me.btnMbInsatuMenber.Name = "btnMbInsatuMenber"
        Me.btnMbInsatuMenber.Size = New System.Drawing.Size(111, 23)
        Me.btnMbInsatuMenber.TabIndex = 46
        Me.btnMbInsatuMenber.TabStop = False
        Me.btnMbInsatuMenber.Text = "印刷 / CSV"
        Me.btnMbInsatuMenber.UseVisualStyleBackColor = False
        '
        'pnlKikan
        '
        Me.pnlKikan.Controls.Add(Me.rbtnMbDgrdYear)
        Me.pnlKikan.Controls.Add(Me.nudMbDgrdYear)
        Me.pnlKikan.Controls.Add(Me.Label313)
        Me.pnlKikan.Controls.Add(Me.rbtnMeiboDgrdKikan)
        Me.pnlKikan.Controls.Add(Me.rbtnMeiboDgrdAllTime)
        Me.pnlKikan.Controls.Add(Me.btnMeiboDgrdUpdate)
        Me.pnlKikan.Controls.Add(Me.dtpMeiboDgrdEnd)
        Me.pnlKikan.Controls.Add(Me.dtpMeiboDgrdStart)
        Me.pnlKikan.Controls.Add(Me.lblMeiboDgrdNami)
        Me.pnlKikan.Location = New System.Drawing.Point(121, 1)
        Me.pnlKikan.Name = "pnlKikan"
        Me.pnlKikan.Size = New System.Drawing.Size(321, 54)
        Me.pnlKikan.TabIndex = 45
        '
        'rbtnMbDgrdYear
        '
        Me.rbtnMbDgrdYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnMbDgrdYear.Location = New System.Drawing.Point(93, 8)
        Me.rbtnMbDgrdYear.Name = "rbtnMbDgrdYear"
        Me.rbtnMbDgrdYear.Size = New System.Drawing.Size(15, 15)
        Me.rbtnMbDgrdYear.TabIndex = 283
        '
        'nudMbDgrdYear
        '
        Me.nudMbDgrdYear.Enabled = False
        Me.nudMbDgrdYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudMbDgrdYear.Location = New System.Drawing.Point(108, 4)
        Me.nudMbDgrdYear.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMbDgrdYear.Name = "nudMbDgrdYear"
        Me.nudMbDgrdYear.Size = New System.Drawing.Size(39, 20)
        Me.nudMbDgrdYear.TabIndex = 282
        Me.nudMbDgrdYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMbDgrdYear.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.nudMbDgrdYear.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label313
        '
        Me.Label313.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label313.Location = New System.Drawing.Point(148, 9)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(33, 12)
        Me.Label313.TabIndex = 281
        Me.Label313.Text = "年間"
        '
        'rbtnMeiboDgrdKikan
        '
        Me.rbtnMeiboDgrdKikan.AutoSize = True
        Me.rbtnMeiboDgrdKikan.Location = New System.Drawing.Point(4, 33)
        Me.rbtnMeiboDgrdKikan.Name = "rbtnMeiboDgrdKikan"
        Me.rbtnMeiboDgrdKikan.Size = New System.Drawing.Size(53, 17)
        Me.rbtnMeiboDgrdKikan.TabIndex = 47
        Me.rbtnMeiboDgrdKikan.Text = "日付"
        Me.rbtnMeiboDgrdKikan.UseVisualStyleBackColor = True
        '
        'rbtnMeiboDgrdAllTime
        '
        Me.rbtnMeiboDgrdAllTime.AutoSize = True
        Me.rbtnMeiboDgrdAllTime.Checked = True
        Me.rbtnMeiboDgrdAllTime.Location = New System.Drawing.Point(4, 7)
        Me.rbtnMeiboDgrdAllTime.Name = "rbtnMeiboDgrdAllTime"
        Me.rbtnMeiboDgrdAllTime.Size = New System.Drawing.Size(67, 17)
        Me.rbtnMeiboDgrdAllTime.TabIndex = 46
        Me.rbtnMeiboDgrdAllTime.TabStop = True
        Me.rbtnMeiboDgrdAllTime.Text = AllTimeStr
        Me.rbtnMeiboDgrdAllTime.UseVisualStyleBackColor = True
        '
        'btnMeiboDgrdUpdate
        '
        Me.btnMeiboDgrdUpdate.BackColor = System.Drawing.Color.LightCyan
        Me.btnMeiboDgrdUpdate.ForeColor = System.Drawing.Color.Black
        Me.btnMeiboDgrdUpdate.Location = New System.Drawing.Point(218, 4)
        Me.btnMeiboDgrdUpdate.Name = "btnMeiboDgrdUpdate"
        Me.btnMeiboDgrdUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnMeiboDgrdUpdate.TabIndex = 29
        Me.btnMeiboDgrdUpdate.TabStop = False
        Me.btnMeiboDgrdUpdate.Text = "表示更新"
        Me.btnMeiboDgrdUpdate.UseVisualStyleBackColor = False
        Me.btnMeiboDgrdUpdate.Visible = False
        '
        'dtpMeiboDgrdEnd
        '
        Me.dtpMeiboDgrdEnd.CalendarFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpMeiboDgrdEnd.CustomFormat = "yyyy'/'M'/'d"
        Me.dtpMeiboDgrdEnd.Enabled = False
        Me.dtpMeiboDgrdEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpMeiboDgrdEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMeiboDgrdEnd.Location = New System.Drawing.Point(190, 29)
        Me.dtpMeiboDgrdEnd.Name = "dtpMeiboDgrdEnd"
        Me.dtpMeiboDgrdEnd.ShowUpDown = True
        Me.dtpMeiboDgrdEnd.Size = New System.Drawing.Size(113, 22)
        Me.dtpMeiboDgrdEnd.TabIndex = 42
        Me.dtpMeiboDgrdEnd.Value = New Date(2006, 10, 31, 0, 0, 0, 0)
        '
        'dtpMeiboDgrdStart
        '
        Me.dtpMeiboDgrdStart.CalendarFont = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpMeiboDgrdStart.CustomFormat = "yyyy'/'M'/'d"
        Me.dtpMeiboDgrdStart.Enabled = False
        Me.dtpMeiboDgrdStart.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpMeiboDgrdStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMeiboDgrdStart.Location = New System.Drawing.Point(59, 29)
        Me.dtpMeiboDgrdStart.MaxDate = New Date(2068, 12, 31, 0, 0, 0, 0)
        Me.dtpMeiboDgrdStart.Name = "dtpMeiboDgrdStart"
        Me.dtpMeiboDgrdStart.ShowUpDown = True
        Me.dtpMeiboDgrdStart.Size = New System.Drawing.Size(113, 22)
        Me.dtpMeiboDgrdStart.TabIndex = 41
        Me.dtpMeiboDgrdStart.Value = New Date(2006, 10, 31, 0, 0, 0, 0)
        '
        'lblMeiboDgrdNami
        '
        Me.lblMeiboDgrdNami.AutoSize = True
        Me.lblMeiboDgrdNami.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeiboDgrdNami.Location = New System.Drawing.Point(169, 34)
        Me.lblMeiboDgrdNami.Name = "lblMeiboDgrdNami"
        Me.lblMeiboDgrdNami.Size = New System.Drawing.Size(22, 13)
        Me.lblMeiboDgrdNami.TabIndex = 40
        Me.lblMeiboDgrdNami.Text = "～"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.rbtnMeiboDgrdScore)
        Me.Panel12.Controls.Add(Me.rbtnMeiboDgrdJyuusyoroku)
        Me.Panel12.Location = New System.Drawing.Point(3, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(118, 55)
        Me.Panel12.TabIndex = 41
        '
        'rbtnMeiboDgrdScore
        '
        Me.rbtnMeiboDgrdScore.BackColor = System.Drawing.Color.LightCyan
        Me.rbtnMeiboDgrdScore.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.rbtnMeiboDgrdScore.FlatAppearance.BorderSize = 3
        Me.rbtnMeiboDgrdScore.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rbtnMeiboDgrdScore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbtnMeiboDgrdScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnMeiboDgrdScore.ForeColor = System.Drawing.Color.Black
        Me.rbtnMeiboDgrdScore.Location = New System.Drawing.Point(6, 4)
        Me.rbtnMeiboDgrdScore.Name = "rbtnMeiboDgrdScore"
        Me.rbtnMeiboDgrdScore.Size = New System.Drawing.Size(101, 20)
        Me.rbtnMeiboDgrdScore.TabIndex = 24
        Me.rbtnMeiboDgrdScore.Text = "スコア表示"
        Me.rbtnMeiboDgrdScore.UseVisualStyleBackColor = False
        '
        'rbtnMeiboDgrdJyuusyoroku
        '
        Me.rbtnMeiboDgrdJyuusyoroku.BackColor = System.Drawing.Color.DarkGreen
        Me.rbtnMeiboDgrdJyuusyoroku.Checked = True
        Me.rbtnMeiboDgrdJyuusyoroku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnMeiboDgrdJyuusyoroku.ForeColor = System.Drawing.Color.White
        Me.rbtnMeiboDgrdJyuusyoroku.Location = New System.Drawing.Point(6, 30)
        Me.rbtnMeiboDgrdJyuusyoroku.Name = "rbtnMeiboDgrdJyuusyoroku"
        Me.rbtnMeiboDgrdJyuusyoroku.Size = New System.Drawing.Size(99, 20)
        Me.rbtnMeiboDgrdJyuusyoroku.TabIndex = 23
        Me.rbtnMeiboDgrdJyuusyoroku.TabStop = True
        Me.rbtnMeiboDgrdJyuusyoroku.Text = "仲間登録"
        Me.rbtnMeiboDgrdJyuusyoroku.UseVisualStyleBackColor = False
        '
        'pnlCompeGrp
        '
        Me.pnlCompeGrp.BackColor = System.Drawing.Color.DarkGray
        Me.pnlCompeGrp.Controls.Add(Me.GroupBox4)
        Me.pnlCompeGrp.Controls.Add(Me.pnlTourokuMemberN)
        Me.pnlCompeGrp.Controls.Add(Me.btnGetCompeGrpList)
        Me.pnlCompeGrp.Controls.Add(Me.GroupBox3)
        Me.pnlCompeGrp.Location = New System.Drawing.Point(0, 62)
        Me.pnlCompeGrp.Name = "pnlCompeGrp"
        Me.pnlCompeGrp.Size = New System.Drawing.Size(924, 40)
        Me.pnlCompeGrp.TabIndex = 28
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox4.Controls.Add(Me.chkMemberLeader)
        Me.GroupBox4.Controls.Add(Me.cmbCompeStartCourse)
        Me.GroupBox4.Controls.Add(Me.txtCompeGrpNo)
        Me.GroupBox4.Controls.Add(Me.lblCompeGrpNo)
        Me.GroupBox4.Controls.Add(Me.btnMbGrpNoClear)
        Me.GroupBox4.Controls.Add(Me.lblCompeGrpCrs)
        Me.GroupBox4.Controls.Add(Me.lblCompeStartTime)
        Me.GroupBox4.Controls.Add(Me.txtCompeStartTime)
        Me.GroupBox4.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox4.Location = New System.Drawing.Point(210, 1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(504, 40)
        Me.GroupBox4.TabIndex = 30
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "組合せ　手動で編集（プレイヤ名を選択してから設定）"
        '
        'chkMemberLeader
        '
        Me.chkMemberLeader.AutoSize = True
        Me.chkMemberLeader.BackColor = System.Drawing.Color.White
        Me.chkMemberLeader.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkMemberLeader.ForeColor = System.Drawing.Color.Black
        Me.chkMemberLeader.Location = New System.Drawing.Point(348, 16)
        Me.chkMemberLeader.Name = "chkMemberLeader"
        Me.chkMemberLeader.Size = New System.Drawing.Size(80, 18)
        Me.chkMemberLeader.TabIndex = 28
        Me.chkMemberLeader.TabStop = False
        Me.chkMemberLeader.Text = "リーダー"
        Me.chkMemberLeader.UseVisualStyleBackColor = False
        '
        'cmbCompeStartCourse
        '
        Me.cmbCompeStartCourse.BackColor = System.Drawing.Color.White
        Me.cmbCompeStartCourse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCompeStartCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmbCompeStartCourse.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbCompeStartCourse.Location = New System.Drawing.Point(145, 15)
        Me.cmbCompeStartCourse.MaxDropDownItems = 4
        Me.cmbCompeStartCourse.Name = "cmbCompeStartCourse"
        Me.cmbCompeStartCourse.Size = New System.Drawing.Size(90, 21)
        Me.cmbCompeStartCourse.TabIndex = 17
        Me.cmbCompeStartCourse.TabStop = False
        '
        'txtCompeGrpNo
        '
        Me.txtCompeGrpNo.BackColor = System.Drawing.Color.White
        Me.txtCompeGrpNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCompeGrpNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCompeGrpNo.Location = New System.Drawing.Point(64, 15)
        Me.txtCompeGrpNo.Name = "txtCompeGrpNo"
        Me.txtCompeGrpNo.Size = New System.Drawing.Size(30, 21)
        Me.txtCompeGrpNo.TabIndex = 2
        Me.txtCompeGrpNo.TabStop = False
        Me.txtCompeGrpNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCompeGrpNo
        '
        Me.lblCompeGrpNo.BackColor = System.Drawing.Color.Transparent
        Me.lblCompeGrpNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCompeGrpNo.ForeColor = System.Drawing.Color.Black
        Me.lblCompeGrpNo.Location = New System.Drawing.Point(-1, 17)
        Me.lblCompeGrpNo.Name = "lblCompeGrpNo"
        Me.lblCompeGrpNo.Size = New System.Drawing.Size(62, 18)
        Me.lblCompeGrpNo.TabIndex = 16
        Me.lblCompeGrpNo.Text = "組合せNo"
        Me.lblCompeGrpNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnMbGrpNoClear
        '
        Me.btnMbGrpNoClear.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMbGrpNoClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMbGrpNoClear.ForeColor = System.Drawing.Color.Black
        Me.btnMbGrpNoClear.Location = New System.Drawing.Point(442, 14)
        Me.btnMbGrpNoClear.Name = "btnMbGrpNoClear"
        Me.btnMbGrpNoClear.Size = New System.Drawing.Size(53, 22)
        Me.btnMbGrpNoClear.TabIndex = 47
        Me.btnMbGrpNoClear.TabStop = False
        Me.btnMbGrpNoClear.Text = "クリア"
        Me.btnMbGrpNoClear.UseVisualStyleBackColor = False
        '
        'lblCompeGrpCrs
        '
        Me.lblCompeGrpCrs.BackColor = System.Drawing.Color.Transparent
        Me.lblCompeGrpCrs.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCompeGrpCrs.ForeColor = System.Drawing.Color.Black
        Me.lblCompeGrpCrs.Location = New System.Drawing.Point(101, 16)
        Me.lblCompeGrpCrs.Name = "lblCompeGrpCrs"
        Me.lblCompeGrpCrs.Size = New System.Drawing.Size(44, 18)
        Me.lblCompeGrpCrs.TabIndex = 23
        Me.lblCompeGrpCrs.Text = "コース"
        Me.lblCompeGrpCrs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCompeStartTime
        '
        Me.lblCompeStartTime.BackColor = System.Drawing.Color.Transparent
        Me.lblCompeStartTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCompeStartTime.ForeColor = System.Drawing.Color.Black
        Me.lblCompeStartTime.Location = New System.Drawing.Point(242, 17)
        Me.lblCompeStartTime.Name = "lblCompeStartTime"
        Me.lblCompeStartTime.Size = New System.Drawing.Size(46, 18)
        Me.lblCompeStartTime.TabIndex = 16
        Me.lblCompeStartTime.Text = "時：分"
        Me.lblCompeStartTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCompeStartTime
        '
        Me.txtCompeStartTime.BackColor = System.Drawing.Color.White
        Me.txtCompeStartTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCompeStartTime.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCompeStartTime.Location = New System.Drawing.Point(287, 15)
        Me.txtCompeStartTime.Name = "txtCompeStartTime"
        Me.txtCompeStartTime.Size = New System.Drawing.Size(55, 21)
        Me.txtCompeStartTime.TabIndex = 21
        Me.txtCompeStartTime.TabStop = False
        Me.txtCompeStartTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlTourokuMemberN
        '
        Me.pnlTourokuMemberN.BackColor = System.Drawing.Color.Transparent
        Me.pnlTourokuMemberN.Controls.Add(Me.lblMbPlayerEntryN)
        Me.pnlTourokuMemberN.Controls.Add(Me.lblMbPlayerCount)
        Me.pnlTourokuMemberN.Controls.Add(Me.Label267)
        Me.pnlTourokuMemberN.Location = New System.Drawing.Point(831, 9)
        Me.pnlTourokuMemberN.Name = "pnlTourokuMemberN"
        Me.pnlTourokuMemberN.Size = New System.Drawing.Size(84, 22)
        Me.pnlTourokuMemberN.TabIndex = 44
        Me.pnlTourokuMemberN.Visible = False
        '
        'lblMbPlayerEntryN
        '
        Me.lblMbPlayerEntryN.BackColor = System.Drawing.Color.White
    End Sub

End Class
