Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'lblMbPlayerEntryN
        '
        Me.lblMbPlayerEntryN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMbPlayerEntryN.ForeColor = System.Drawing.Color.Black
        Me.lblMbPlayerEntryN.Location = New System.Drawing.Point(4, 5)
        Me.lblMbPlayerEntryN.Name = "lblMbPlayerEntryN"
        Me.lblMbPlayerEntryN.Size = New System.Drawing.Size(30, 16)
        Me.lblMbPlayerEntryN.TabIndex = 49
        Me.lblMbPlayerEntryN.Text = "0"
        Me.lblMbPlayerEntryN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMbPlayerCount
        '
        Me.lblMbPlayerCount.BackColor = System.Drawing.Color.White
        Me.lblMbPlayerCount.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMbPlayerCount.ForeColor = System.Drawing.Color.Black
        Me.lblMbPlayerCount.Location = New System.Drawing.Point(51, 5)
        Me.lblMbPlayerCount.Name = "lblMbPlayerCount"
        Me.lblMbPlayerCount.Size = New System.Drawing.Size(30, 16)
        Me.lblMbPlayerCount.TabIndex = 47
        Me.lblMbPlayerCount.Text = "123"
        Me.lblMbPlayerCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.BackColor = System.Drawing.Color.Transparent
        Me.Label267.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.White
        Me.Label267.Location = New System.Drawing.Point(36, 4)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(15, 14)
        Me.Label267.TabIndex = 48
        Me.Label267.Text = "/"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGetCompeGrpList
        '
        Me.btnGetCompeGrpList.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnGetCompeGrpList.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGetCompeGrpList.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnGetCompeGrpList.Location = New System.Drawing.Point(729, 10)
        Me.btnGetCompeGrpList.Name = "btnGetCompeGrpList"
        Me.btnGetCompeGrpList.Size = New System.Drawing.Size(92, 25)
        Me.btnGetCompeGrpList.TabIndex = 43
        Me.btnGetCompeGrpList.TabStop = False
        Me.btnGetCompeGrpList.Text = "組合表印刷"
        Me.btnGetCompeGrpList.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox3.Controls.Add(Me.chkGrpByHdcp)
        Me.GroupBox3.Controls.Add(Me.btnMbAutoGrp)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox3.Location = New System.Drawing.Point(2, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "組合せ　自動作成"
        '
        'chkGrpByHdcp
        '
        Me.chkGrpByHdcp.AutoSize = True
        Me.chkGrpByHdcp.BackColor = System.Drawing.Color.White
        Me.chkGrpByHdcp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkGrpByHdcp.ForeColor = System.Drawing.Color.Black
        Me.chkGrpByHdcp.Location = New System.Drawing.Point(79, 18)
        Me.chkGrpByHdcp.Name = "chkGrpByHdcp"
        Me.chkGrpByHdcp.Size = New System.Drawing.Size(109, 16)
        Me.chkGrpByHdcp.TabIndex = 49
        Me.chkGrpByHdcp.TabStop = False
        Me.chkGrpByHdcp.Text = "HDCPで平均化"
        Me.chkGrpByHdcp.UseVisualStyleBackColor = False
        '
        'btnMbAutoGrp
        '
        Me.btnMbAutoGrp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMbAutoGrp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMbAutoGrp.ForeColor = System.Drawing.Color.Black
        Me.btnMbAutoGrp.Location = New System.Drawing.Point(7, 15)
        Me.btnMbAutoGrp.Name = "btnMbAutoGrp"
        Me.btnMbAutoGrp.Size = New System.Drawing.Size(66, 22)
        Me.btnMbAutoGrp.TabIndex = 48
        Me.btnMbAutoGrp.TabStop = False
        Me.btnMbAutoGrp.Text = "自動作成"
        Me.btnMbAutoGrp.UseVisualStyleBackColor = False
        '
        'pnlMeiboName
        '
        Me.pnlMeiboName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMeiboName.Controls.Add(Me.pnlMeiboSexHdcp)
        Me.pnlMeiboName.Controls.Add(Me.lblCompeStartNote)
        Me.pnlMeiboName.Controls.Add(Me.btnMbAllEntry)
        Me.pnlMeiboName.Controls.Add(Me.btnCnvCsvToMember)
        Me.pnlMeiboName.Controls.Add(Me.btnMbNoEntry)
        Me.pnlMeiboName.Controls.Add(Me.chkMeiboTemp)
        Me.pnlMeiboName.Controls.Add(Me.btnMeiboCancel)
        Me.pnlMeiboName.Controls.Add(Me.lblMeiboUpdateState)
        Me.pnlMeiboName.Controls.Add(Me.txtMeiboFurigana)
        Me.pnlMeiboName.Controls.Add(Me.lblMbMemberName)
        Me.pnlMeiboName.Controls.Add(Me.txtMeiboName)
        Me.pnlMeiboName.Controls.Add(Me.Label195)
        Me.pnlMeiboName.Controls.Add(Me.btnMeiboUpdate)
        Me.pnlMeiboName.Location = New System.Drawing.Point(-1, 0)
        Me.pnlMeiboName.Name = "pnlMeiboName"
        Me.pnlMeiboName.Size = New System.Drawing.Size(1125, 59)
        Me.pnlMeiboName.TabIndex = 20
        '
        'pnlMeiboSexHdcp
        '
        Me.pnlMeiboSexHdcp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlMeiboSexHdcp.Controls.Add(Me.chkMeiboSyousai)
        Me.pnlMeiboSexHdcp.Controls.Add(Me.lblNakamaHDCP)
        Me.pnlMeiboSexHdcp.Controls.Add(Me.dtpMeiboBirthDate)
        Me.pnlMeiboSexHdcp.Controls.Add(Me.txtMeiboJGAHdcp)
        Me.pnlMeiboSexHdcp.Controls.Add(Me.btnMeiboDelete)
        Me.pnlMeiboSexHdcp.Controls.Add(Me.lblMeiboJGAHdcp)
        Me.pnlMeiboSexHdcp.Controls.Add(Me.txtMeiboCmpHdcp)
        Me.pnlMeiboSexHdcp.Controls.Add(Me.Panel9)
        Me.pnlMeiboSexHdcp.Controls.Add(Me.Label188)
        Me.pnlMeiboSexHdcp.Location = New System.Drawing.Point(-5, 33)
        Me.pnlMeiboSexHdcp.Name = "pnlMeiboSexHdcp"
        Me.pnlMeiboSexHdcp.Size = New System.Drawing.Size(1129, 25)
        Me.pnlMeiboSexHdcp.TabIndex = 27
        '
        'chkMeiboSyousai
        '
        Me.chkMeiboSyousai.AutoSize = True
        Me.chkMeiboSyousai.BackColor = System.Drawing.Color.Gainsboro
        Me.chkMeiboSyousai.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkMeiboSyousai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkMeiboSyousai.ForeColor = System.Drawing.Color.Black
        Me.chkMeiboSyousai.Location = New System.Drawing.Point(805, 5)
        Me.chkMeiboSyousai.Name = "chkMeiboSyousai"
        Me.chkMeiboSyousai.Size = New System.Drawing.Size(69, 18)
        Me.chkMeiboSyousai.TabIndex = 18
        Me.chkMeiboSyousai.TabStop = False
        Me.chkMeiboSyousai.Text = "住所録"
        Me.chkMeiboSyousai.UseVisualStyleBackColor = False
        '
        'lblNakamaHDCP
        '
        Me.lblNakamaHDCP.Location = New System.Drawing.Point(367, 5)
        Me.lblNakamaHDCP.Name = "lblNakamaHDCP"
        Me.lblNakamaHDCP.Size = New System.Drawing.Size(87, 16)
        Me.lblNakamaHDCP.TabIndex = 25
        Me.lblNakamaHDCP.Text = "仲間内HDCP"
        Me.lblNakamaHDCP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpMeiboBirthDate
        '
        Me.dtpMeiboBirthDate.CustomFormat = "yyyy'/'M'/'d"
        Me.dtpMeiboBirthDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMeiboBirthDate.Location = New System.Drawing.Point(208, 2)
        Me.dtpMeiboBirthDate.Name = "dtpMeiboBirthDate"
        Me.dtpMeiboBirthDate.ShowUpDown = True
        Me.dtpMeiboBirthDate.Size = New System.Drawing.Size(145, 20)
        Me.dtpMeiboBirthDate.TabIndex = 2
        Me.dtpMeiboBirthDate.TabStop = False
        Me.dtpMeiboBirthDate.Value = New Date(1945, 6, 15, 0, 0, 0, 0)
        '
        'txtMeiboJGAHdcp
        '
        Me.txtMeiboJGAHdcp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMeiboJGAHdcp.Location = New System.Drawing.Point(596, 2)
        Me.txtMeiboJGAHdcp.MaxLength = 5
        Me.txtMeiboJGAHdcp.Name = "txtMeiboJGAHdcp"
        Me.txtMeiboJGAHdcp.Size = New System.Drawing.Size(50, 20)
        Me.txtMeiboJGAHdcp.TabIndex = 22
        Me.txtMeiboJGAHdcp.TabStop = False
        Me.txtMeiboJGAHdcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnMeiboDelete
        '
        Me.btnMeiboDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMeiboDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMeiboDelete.Location = New System.Drawing.Point(686, 2)
        Me.btnMeiboDelete.Name = "btnMeiboDelete"
        Me.btnMeiboDelete.Size = New System.Drawing.Size(79, 21)
        Me.btnMeiboDelete.TabIndex = 22
        Me.btnMeiboDelete.TabStop = False
        Me.btnMeiboDelete.Text = "メンバ削除"
        Me.btnMeiboDelete.UseVisualStyleBackColor = False
        '
        'lblMeiboJGAHdcp
        '
        Me.lblMeiboJGAHdcp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeiboJGAHdcp.Location = New System.Drawing.Point(525, 5)
        Me.lblMeiboJGAHdcp.Name = "lblMeiboJGAHdcp"
        Me.lblMeiboJGAHdcp.Size = New System.Drawing.Size(71, 15)
        Me.lblMeiboJGAHdcp.TabIndex = 23
        Me.lblMeiboJGAHdcp.Text = "JGAHDCP"
        Me.lblMeiboJGAHdcp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMeiboCmpHdcp
        '
        Me.txtMeiboCmpHdcp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMeiboCmpHdcp.Location = New System.Drawing.Point(457, 2)
        Me.txtMeiboCmpHdcp.MaxLength = 5
        Me.txtMeiboCmpHdcp.Name = "txtMeiboCmpHdcp"
        Me.txtMeiboCmpHdcp.Size = New System.Drawing.Size(50, 20)
        Me.txtMeiboCmpHdcp.TabIndex = 24
        Me.txtMeiboCmpHdcp.TabStop = False
        Me.txtMeiboCmpHdcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.rbtnMeiboFeMale)
        Me.Panel9.Controls.Add(Me.rbtnMeiboMale)
        Me.Panel9.Location = New System.Drawing.Point(5, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(127, 20)
        Me.Panel9.TabIndex = 25
        '
        'rbtnMeiboFeMale
        '
        Me.rbtnMeiboFeMale.Location = New System.Drawing.Point(65, 2)
        Me.rbtnMeiboFeMale.Name = "rbtnMeiboFeMale"
        Me.rbtnMeiboFeMale.Size = New System.Drawing.Size(56, 18)
        Me.rbtnMeiboFeMale.TabIndex = 1
        Me.rbtnMeiboFeMale.Text = "女性"
        '
        'rbtnMeiboMale
        '
        Me.rbtnMeiboMale.Checked = True
        Me.rbtnMeiboMale.Location = New System.Drawing.Point(4, 2)
        Me.rbtnMeiboMale.Name = "rbtnMeiboMale"
        Me.rbtnMeiboMale.Size = New System.Drawing.Size(55, 18)
        Me.rbtnMeiboMale.TabIndex = 0
        Me.rbtnMeiboMale.TabStop = True
        Me.rbtnMeiboMale.Text = "男性"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(139, 6)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(63, 13)
        Me.Label188.TabIndex = 27
        Me.Label188.Text = "生年月日"
        '
        'lblCompeStartNote
        '
        Me.lblCompeStartNote.BackColor = System.Drawing.Color.Transparent
        Me.lblCompeStartNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCompeStartNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCompeStartNote.ForeColor = System.Drawing.Color.Black
        Me.lblCompeStartNote.Location = New System.Drawing.Point(987, 4)
        Me.lblCompeStartNote.Name = "lblCompeStartNote"
        Me.lblCompeStartNote.Size = New System.Drawing.Size(13, 18)
        Me.lblCompeStartNote.TabIndex = 22
        Me.lblCompeStartNote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompeStartNote.Visible = False
        '
        'btnMbAllEntry
        '
        Me.btnMbAllEntry.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMbAllEntry.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMbAllEntry.Location = New System.Drawing.Point(771, 7)
        Me.btnMbAllEntry.Name = "btnMbAllEntry"
        Me.btnMbAllEntry.Size = New System.Drawing.Size(65, 21)
        Me.btnMbAllEntry.TabIndex = 50
        Me.btnMbAllEntry.TabStop = False
        Me.btnMbAllEntry.Text = "全員参加"
        Me.btnMbAllEntry.UseVisualStyleBackColor = False
        '
        'btnCnvCsvToMember
        '
        Me.btnCnvCsvToMember.BackColor = System.Drawing.Color.LightCyan
        Me.btnCnvCsvToMember.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCnvCsvToMember.ForeColor = System.Drawing.Color.Black
        Me.btnCnvCsvToMember.Location = New System.Drawing.Point(545, 5)
        Me.btnCnvCsvToMember.Name = "btnCnvCsvToMember"
        Me.btnCnvCsvToMember.Size = New System.Drawing.Size(112, 24)
        Me.btnCnvCsvToMember.TabIndex = 27
        Me.btnCnvCsvToMember.TabStop = False
        Me.btnCnvCsvToMember.Text = "CSVデータで入力"
        Me.btnCnvCsvToMember.UseVisualStyleBackColor = False
        '
        'btnMbNoEntry
        '
        Me.btnMbNoEntry.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMbNoEntry.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMbNoEntry.Location = New System.Drawing.Point(844, 7)
        Me.btnMbNoEntry.Name = "btnMbNoEntry"
        Me.btnMbNoEntry.Size = New System.Drawing.Size(78, 21)
        Me.btnMbNoEntry.TabIndex = 49
        Me.btnMbNoEntry.TabStop = False
        Me.btnMbNoEntry.Text = "全員不参加"
        Me.btnMbNoEntry.UseVisualStyleBackColor = False
        '
        'chkMeiboTemp
        '
        Me.chkMeiboTemp.AutoSize = True
        Me.chkMeiboTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkMeiboTemp.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkMeiboTemp.Location = New System.Drawing.Point(676, 8)
        Me.chkMeiboTemp.Name = "chkMeiboTemp"
        Me.chkMeiboTemp.Size = New System.Drawing.Size(86, 18)
        Me.chkMeiboTemp.TabIndex = 26
        Me.chkMeiboTemp.TabStop = False
        Me.chkMeiboTemp.Text = "一時登録"
        Me.chkMeiboTemp.UseVisualStyleBackColor = False
        '
        'btnMeiboCancel
        '
        Me.btnMeiboCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMeiboCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMeiboCancel.Location = New System.Drawing.Point(445, 7)
        Me.btnMeiboCancel.Name = "btnMeiboCancel"
        Me.btnMeiboCancel.Size = New System.Drawing.Size(85, 20)
        Me.btnMeiboCancel.TabIndex = 21
        Me.btnMeiboCancel.TabStop = False
        Me.btnMeiboCancel.Text = "新氏名入力"
        Me.btnMeiboCancel.UseVisualStyleBackColor = False
        '
        'lblMeiboUpdateState
        '
        Me.lblMeiboUpdateState.BackColor = System.Drawing.Color.White
        Me.lblMeiboUpdateState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMeiboUpdateState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMeiboUpdateState.Location = New System.Drawing.Point(1028, 3)
        Me.lblMeiboUpdateState.Name = "lblMeiboUpdateState"
        Me.lblMeiboUpdateState.Size = New System.Drawing.Size(21, 20)
        Me.lblMeiboUpdateState.TabIndex = 19
        Me.lblMeiboUpdateState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMeiboUpdateState.Visible = False
        '
        'txtMeiboFurigana
        '
        Me.txtMeiboFurigana.BackColor = System.Drawing.Color.LightGreen
        Me.txtMeiboFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtMeiboFurigana.Location = New System.Drawing.Point(215, 6)
        Me.txtMeiboFurigana.Name = "txtMeiboFurigana"
        Me.txtMeiboFurigana.Size = New System.Drawing.Size(109, 20)
        Me.txtMeiboFurigana.TabIndex = 15
        Me.txtMeiboFurigana.TabStop = False
        '
        'lblMbMemberName
        '
        Me.lblMbMemberName.BackColor = System.Drawing.Color.DarkGreen
        Me.lblMbMemberName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMbMemberName.ForeColor = System.Drawing.Color.White
        Me.lblMbMemberName.Location = New System.Drawing.Point(9, 7)
        Me.lblMbMemberName.Name = "lblMbMemberName"
        Me.lblMbMemberName.Size = New System.Drawing.Size(39, 18)
        Me.lblMbMemberName.TabIndex = 14
        Me.lblMbMemberName.Text = "氏名"
        Me.lblMbMemberName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMeiboName
        '
        Me.txtMeiboName.BackColor = System.Drawing.Color.LightGreen
        Me.txtMeiboName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMeiboName.Location = New System.Drawing.Point(49, 6)
        Me.txtMeiboName.Name = "txtMeiboName"
        Me.txtMeiboName.Size = New System.Drawing.Size(115, 20)
        Me.txtMeiboName.TabIndex = 1
        Me.txtMeiboName.TabStop = False
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label195.Location = New System.Drawing.Point(170, 10)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(47, 13)
        Me.Label195.TabIndex = 16
        Me.Label195.Text = "ﾌﾘｶﾞﾅ"
        '
        'btnMeiboUpdate
        '
        Me.btnMeiboUpdate.AutoSize = True
        Me.btnMeiboUpdate.BackColor = System.Drawing.Color.DarkGreen
        Me.btnMeiboUpdate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMeiboUpdate.ForeColor = System.Drawing.Color.White
        Me.btnMeiboUpdate.Location = New System.Drawing.Point(329, 4)
        Me.btnMeiboUpdate.Name = "btnMeiboUpdate"
        Me.btnMeiboUpdate.Size = New System.Drawing.Size(107, 24)
        Me.btnMeiboUpdate.TabIndex = 17
        Me.btnMeiboUpdate.TabStop = False
        Me.btnMeiboUpdate.Text = "リストに追加"
        Me.btnMeiboUpdate.UseVisualStyleBackColor = False
        '
        'pnlMeiboSyousai
        '
        Me.pnlMeiboSyousai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMeiboSyousai.Controls.Add(Me.Label177)
        Me.pnlMeiboSyousai.Controls.Add(Me.Label203)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboNote)
        Me.pnlMeiboSyousai.Controls.Add(Me.Label202)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboCompany)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboWebMail)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboFax)
        Me.pnlMeiboSyousai.Controls.Add(Me.Label190)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboWorkTel)
        Me.pnlMeiboSyousai.Controls.Add(Me.Label197)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboHomeTel)
        Me.pnlMeiboSyousai.Controls.Add(Me.Label191)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboMobMail)
        Me.pnlMeiboSyousai.Controls.Add(Me.Label189)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboYuubinNo)
        Me.pnlMeiboSyousai.Controls.Add(Me.Label192)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboAddress)
        Me.pnlMeiboSyousai.Controls.Add(Me.Label193)
        Me.pnlMeiboSyousai.Controls.Add(Me.txtMeiboMobTel)
        Me.pnlMeiboSyousai.Controls.Add(Me.Label196)
        Me.pnlMeiboSyousai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMeiboSyousai.Location = New System.Drawing.Point(0, 151)
        Me.pnlMeiboSyousai.Name = "pnlMeiboSyousai"
        Me.pnlMeiboSyousai.Size = New System.Drawing.Size(718, 156)
        Me.pnlMeiboSyousai.TabIndex = 14
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(215, 7)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(37, 13)
        Me.Label177.TabIndex = 37
        Me.Label177.Text = "自宅"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(1, 117)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(37, 13)
        Me.Label203.TabIndex = 36
        Me.Label203.Text = "メモ"
        '
        'txtMeiboNote
        '
        Me.txtMeiboNote.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMeiboNote.Location = New System.Drawing.Point(41, 102)
        Me.txtMeiboNote.Multiline = True
        Me.txtMeiboNote.Name = "txtMeiboNote"
        Me.txtMeiboNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMeiboNote.Size = New System.Drawing.Size(665, 45)
        Me.txtMeiboNote.TabIndex = 12
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(1, 82)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(52, 13)
        Me.Label202.TabIndex = 34
        Me.Label202.Text = "勤務先"
        '
        'txtMeiboCompany
        '
        Me.txtMeiboCompany.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMeiboCompany.Location = New System.Drawing.Point(53, 77)
        Me.txtMeiboCompany.Name = "txtMeiboCompany"
        Me.txtMeiboCompany.Size = New System.Drawing.Size(652, 20)
        Me.txtMeiboCompany.TabIndex = 11
        '
        'txtMeiboWebMail
        '
        Me.txtMeiboWebMail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMeiboWebMail.Location = New System.Drawing.Point(376, 27)
        Me.txtMeiboWebMail.Name = "txtMeiboWebMail"
        Me.txtMeiboWebMail.Size = New System.Drawing.Size(330, 20)
        Me.txtMeiboWebMail.TabIndex = 8
        '
        'txtMeiboFax
        '
        Me.txtMeiboFax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMeiboFax.Location = New System.Drawing.Point(416, 2)
        Me.txtMeiboFax.Name = "txtMeiboFax"
        Me.txtMeiboFax.Size = New System.Drawing.Size(120, 20)
        Me.txtMeiboFax.TabIndex = 5
        Me.txtMeiboFax.Text = "0120-1234-1234"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(385, 7)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(31, 13)
        Me.Label190.TabIndex = 22
        Me.Label190.Text = "FAX"
        '
        'txtMeiboWorkTel
        '
        Me.txtMeiboWorkTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMeiboWorkTel.Location = New System.Drawing.Point(580, 2)
        Me.txtMeiboWorkTel.Name = "txtMeiboWorkTel"
        Me.txtMeiboWorkTel.Size = New System.Drawing.Size(126, 20)
        Me.txtMeiboWorkTel.TabIndex = 6
        Me.txtMeiboWorkTel.Text = "0120-1234-1234"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(542, 6)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(37, 13)
        Me.Label197.TabIndex = 20
        Me.Label197.Text = "会社"
        '
        'txtMeiboHomeTel
        '
        Me.txtMeiboHomeTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMeiboHomeTel.Location = New System.Drawing.Point(253, 2)
        Me.txtMeiboHomeTel.Name = "txtMeiboHomeTel"
        Me.txtMeiboHomeTel.Size = New System.Drawing.Size(120, 20)
        Me.txtMeiboHomeTel.TabIndex = 4
        Me.txtMeiboHomeTel.Text = "0120-1234-1234"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(0, 8)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(37, 13)
        Me.Label191.TabIndex = 18
        Me.Label191.Text = "電話"
        '
        'txtMeiboMobMail
        '
        Me.txtMeiboMobMail.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMeiboMobMail.Location = New System.Drawing.Point(38, 27)
        Me.txtMeiboMobMail.Name = "txtMeiboMobMail"
        Me.txtMeiboMobMail.Size = New System.Drawing.Size(330, 20)
        Me.txtMeiboMobMail.TabIndex = 7
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(1, 32)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(39, 13)
        Me.Label189.TabIndex = 10
        Me.Label189.Text = "Mail"
        '
        'txtMeiboYuubinNo
        '
        Me.txtMeiboYuubinNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMeiboYuubinNo.Location = New System.Drawing.Point(58, 52)
        Me.txtMeiboYuubinNo.MaxLength = 8
        Me.txtMeiboYuubinNo.Name = "txtMeiboYuubinNo"
        Me.txtMeiboYuubinNo.Size = New System.Drawing.Size(75, 20)
        Me.txtMeiboYuubinNo.TabIndex = 9
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(38, 57)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(22, 13)
        Me.Label192.TabIndex = 2
        Me.Label192.Text = "〒"
        '
        'txtMeiboAddress
        '
        Me.txtMeiboAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMeiboAddress.Location = New System.Drawing.Point(136, 52)
        Me.txtMeiboAddress.Name = "txtMeiboAddress"
        Me.txtMeiboAddress.Size = New System.Drawing.Size(569, 20)
        Me.txtMeiboAddress.TabIndex = 10
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(1, 57)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(37, 13)
        Me.Label193.TabIndex = 0
        Me.Label193.Text = "住所"
        '
        'txtMeiboMobTel
        '
        Me.txtMeiboMobTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMeiboMobTel.Location = New System.Drawing.Point(79, 3)
        Me.txtMeiboMobTel.Name = "txtMeiboMobTel"
        Me.txtMeiboMobTel.Size = New System.Drawing.Size(126, 20)
        Me.txtMeiboMobTel.TabIndex = 3
        Me.txtMeiboMobTel.Text = "0120-1234-1234"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(42, 8)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(37, 13)
        Me.Label196.TabIndex = 4
        Me.Label196.Text = "携帯"
        '
        'tpgCourse
        '
        Me.tpgCourse.BackColor = System.Drawing.SystemColors.ControlLight
        Me.tpgCourse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpgCourse.Controls.Add(Me.pnlCourcePage)
        Me.tpgCourse.Controls.Add(Me.btnCourseInfoRecover)
        Me.tpgCourse.Controls.Add(Me.btnCiSaveJGARate)
        Me.tpgCourse.Controls.Add(Me.btnCheckImportData)
        Me.tpgCourse.Controls.Add(Me.btnCourseInfoInputCancel)
        Me.tpgCourse.Controls.Add(Me.ZZ_chkCiFinalClubData)
        Me.tpgCourse.Controls.Add(Me.cmbExportVerNo)
        Me.tpgCourse.Controls.Add(Me.btnDeleteCourseInfo)
        Me.tpgCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tpgCourse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tpgCourse.Location = New System.Drawing.Point(4, 29)
        Me.tpgCourse.Name = "tpgCourse"
        Me.tpgCourse.Size = New System.Drawing.Size(1173, 820)
        Me.tpgCourse.TabIndex = 0
        Me.tpgCourse.Text = "コース情報"
        '
        'pnlCourcePage
        '
        Me.pnlCourcePage.Controls.Add(Me.pnlCiClubName)
        Me.pnlCourcePage.Controls.Add(Me.pnlCiRateTitle)
        Me.pnlCourcePage.Controls.Add(Me.pnlCiParHdcp1)
        Me.pnlCourcePage.Controls.Add(Me.pnlCiClubInfo)
        Me.pnlCourcePage.Controls.Add(Me.pnlCiRate)
        Me.pnlCourcePage.Controls.Add(Me.pnlCiParHdcp2)
        Me.pnlCourcePage.Controls.Add(Me.pnlCiYard)
        Me.pnlCourcePage.Controls.Add(Me.pnlCiHallGreen)
        Me.pnlCourcePage.Controls.Add(Me.pnlClubKensaku)
        Me.pnlCourcePage.Location = New System.Drawing.Point(0, 0)
        Me.pnlCourcePage.Name = "pnlCourcePage"
        Me.pnlCourcePage.Size = New System.Drawing.Size(967, 786)
        Me.pnlCourcePage.TabIndex = 23
        '
        'pnlCiClubName
        '
        Me.pnlCiClubName.Controls.Add(Me.chkCourseDataLock)
        Me.pnlCiClubName.Controls.Add(Me.btnImportAllCourse)
        Me.pnlCiClubName.Controls.Add(Me.pnlCiClubDataXport)
        Me.pnlCiClubName.Controls.Add(Me.lblCiCourseKatakana)
        Me.pnlCiClubName.Controls.Add(Me.btnCourseInfoUpDate)
        Me.pnlCiClubName.Controls.Add(Me.btnShowLastScore)
        Me.pnlCiClubName.Controls.Add(Me.txtClubLastPlayDate)
        Me.pnlCiClubName.Controls.Add(Me.btnNewCourseInfoData)
        Me.pnlCiClubName.Controls.Add(Me.Label90)
        Me.pnlCiClubName.Controls.Add(Me.lblCourseInfoUpdateState)
        Me.pnlCiClubName.Controls.Add(Me.lblCiClubName)
        Me.pnlCiClubName.Controls.Add(Me.txtClubName)
        Me.pnlCiClubName.Controls.Add(Me.txtClubFurigana)
        Me.pnlCiClubName.Location = New System.Drawing.Point(3, 3)
        Me.pnlCiClubName.Name = "pnlCiClubName"
        Me.pnlCiClubName.Size = New System.Drawing.Size(950, 65)
        Me.pnlCiClubName.TabIndex = 21
        '
        'chkCourseDataLock
        '
        Me.chkCourseDataLock.AutoSize = True
        Me.chkCourseDataLock.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkCourseDataLock.Location = New System.Drawing.Point(808, 12)
        Me.chkCourseDataLock.Name = "chkCourseDataLock"
        Me.chkCourseDataLock.Size = New System.Drawing.Size(52, 16)
        Me.chkCourseDataLock.TabIndex = 113
        Me.chkCourseDataLock.TabStop = False
        Me.chkCourseDataLock.Text = "Lock"
        Me.chkCourseDataLock.UseVisualStyleBackColor = True
        '
        'btnImportAllCourse
        '
        Me.btnImportAllCourse.BackColor = System.Drawing.Color.White
        Me.btnImportAllCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnImportAllCourse.ForeColor = System.Drawing.Color.Black
        Me.btnImportAllCourse.Location = New System.Drawing.Point(684, 10)
        Me.btnImportAllCourse.Name = "btnImportAllCourse"
        Me.btnImportAllCourse.Size = New System.Drawing.Size(118, 21)
        Me.btnImportAllCourse.TabIndex = 35
        Me.btnImportAllCourse.TabStop = False
        Me.btnImportAllCourse.Text = "コースデータ更新"
        Me.btnImportAllCourse.UseVisualStyleBackColor = False
        Me.btnImportAllCourse.Visible = False
        '
        'pnlCiClubDataXport
        '
        Me.pnlCiClubDataXport.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCiClubDataXport.Controls.Add(Me.btnSetNewVerAll)
        Me.pnlCiClubDataXport.Controls.Add(Me.txtNewVerNo)
        Me.pnlCiClubDataXport.Controls.Add(Me.Button2)
        Me.pnlCiClubDataXport.Controls.Add(Me.btnExchangeGreen)
        Me.pnlCiClubDataXport.Controls.Add(Me.btnSetClubDataDeleted)
        Me.pnlCiClubDataXport.Controls.Add(Me.Label71)
        Me.pnlCiClubDataXport.Controls.Add(Me.Button1)
        Me.pnlCiClubDataXport.Controls.Add(Me.btnExportHelp)
        Me.pnlCiClubDataXport.Controls.Add(Me.btnNewClubReplace)
        Me.pnlCiClubDataXport.Controls.Add(Me.btnExportClubData)
        Me.pnlCiClubDataXport.Controls.Add(Me.btnImportClubData)
        Me.pnlCiClubDataXport.Location = New System.Drawing.Point(84, 0)
        Me.pnlCiClubDataXport.Name = "pnlCiClubDataXport"
        Me.pnlCiClubDataXport.Size = New System.Drawing.Size(481, 35)
        Me.pnlCiClubDataXport.TabIndex = 33
        Me.pnlCiClubDataXport.Visible = False
        '
        'btnSetNewVerAll
        '
        Me.btnSetNewVerAll.BackColor = System.Drawing.Color.LightGray
        Me.btnSetNewVerAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSetNewVerAll.Location = New System.Drawing.Point(189, 8)
        Me.btnSetNewVerAll.Name = "btnSetNewVerAll"
        Me.btnSetNewVerAll.Size = New System.Drawing.Size(58, 21)
        Me.btnSetNewVerAll.TabIndex = 120
        Me.btnSetNewVerAll.TabStop = False
        Me.btnSetNewVerAll.Text = "AllVer"
        Me.btnSetNewVerAll.UseVisualStyleBackColor = False
        '
        'txtNewVerNo
        '
        Me.txtNewVerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewVerNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.txtNewVerNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNewVerNo.Location = New System.Drawing.Point(443, 10)
        Me.txtNewVerNo.MaxLength = 8
        Me.txtNewVerNo.Name = "txtNewVerNo"
        Me.txtNewVerNo.ReadOnly = True
        Me.txtNewVerNo.Size = New System.Drawing.Size(31, 22)
        Me.txtNewVerNo.TabIndex = 119
        Me.txtNewVerNo.Text = "5"
        Me.txtNewVerNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(796, 35)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(51, 21)
        Me.Button2.TabIndex = 118
        Me.Button2.TabStop = False
        Me.Button2.Text = "Check"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'btnExchangeGreen
        '
        Me.btnExchangeGreen.BackColor = System.Drawing.Color.Silver
        Me.btnExchangeGreen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExchangeGreen.Location = New System.Drawing.Point(105, 8)
        Me.btnExchangeGreen.Name = "btnExchangeGreen"
        Me.btnExchangeGreen.Size = New System.Drawing.Size(78, 21)
        Me.btnExchangeGreen.TabIndex = 117
        Me.btnExchangeGreen.TabStop = False
        Me.btnExchangeGreen.Text = "Green入替"
        Me.btnExchangeGreen.UseVisualStyleBackColor = False
        '
        'btnSetClubDataDeleted
        '
        Me.btnSetClubDataDeleted.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSetClubDataDeleted.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnSetClubDataDeleted.Location = New System.Drawing.Point(5, 19)
        Me.btnSetClubDataDeleted.Name = "btnSetClubDataDeleted"
        Me.btnSetClubDataDeleted.Size = New System.Drawing.Size(40, 18)
        Me.btnSetClubDataDeleted.TabIndex = 116
        Me.btnSetClubDataDeleted.TabStop = False
        Me.btnSetClubDataDeleted.Text = "削除"
        Me.btnSetClubDataDeleted.UseVisualStyleBackColor = False
        Me.btnSetClubDataDeleted.Visible = False
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label71.Location = New System.Drawing.Point(368, 13)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(71, 14)
        Me.Label71.TabIndex = 115
        Me.Label71.Text = "NewVerNo"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(748, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 21)
        Me.Button1.TabIndex = 34
        Me.Button1.TabStop = False
        Me.Button1.Text = "HELP"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnExportHelp
        '
        Me.btnExportHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnExportHelp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnExportHelp.Location = New System.Drawing.Point(48, 2)
        Me.btnExportHelp.Name = "btnExportHelp"
        Me.btnExportHelp.Size = New System.Drawing.Size(42, 18)
        Me.btnExportHelp.TabIndex = 34
        Me.btnExportHelp.TabStop = False
        Me.btnExportHelp.Text = "HELP"
        Me.btnExportHelp.UseVisualStyleBackColor = False
        Me.btnExportHelp.Visible = False
        '
        'btnNewClubReplace
        '
        Me.btnNewClubReplace.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnNewClubReplace.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnNewClubReplace.Location = New System.Drawing.Point(5, 2)
        Me.btnNewClubReplace.Name = "btnNewClubReplace"
        Me.btnNewClubReplace.Size = New System.Drawing.Size(40, 18)
        Me.btnNewClubReplace.TabIndex = 33
        Me.btnNewClubReplace.TabStop = False
        Me.btnNewClubReplace.Text = "新規"
        Me.btnNewClubReplace.UseVisualStyleBackColor = False
        Me.btnNewClubReplace.Visible = False
        '
        'btnExportClubData
        '
        Me.btnExportClubData.BackColor = System.Drawing.Color.White
        Me.btnExportClubData.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExportClubData.Location = New System.Drawing.Point(274, 8)
        Me.btnExportClubData.Name = "btnExportClubData"
        Me.btnExportClubData.Size = New System.Drawing.Size(85, 24)
        Me.btnExportClubData.TabIndex = 31
        Me.btnExportClubData.TabStop = False
        Me.btnExportClubData.Text = "Xport"
        Me.btnExportClubData.UseVisualStyleBackColor = False
        '
        'btnImportClubData
        '
        Me.btnImportClubData.BackColor = System.Drawing.Color.White
        Me.btnImportClubData.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnImportClubData.Location = New System.Drawing.Point(47, 18)
        Me.btnImportClubData.Name = "btnImportClubData"
        Me.btnImportClubData.Size = New System.Drawing.Size(43, 20)
        Me.btnImportClubData.TabIndex = 32
        Me.btnImportClubData.TabStop = False
        Me.btnImportClubData.Text = "Iport"
        Me.btnImportClubData.UseVisualStyleBackColor = False
        Me.btnImportClubData.Visible = False
        '
        'lblCiCourseKatakana
        '
        Me.lblCiCourseKatakana.BackColor = System.Drawing.Color.DarkGreen
        Me.lblCiCourseKatakana.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCiCourseKatakana.ForeColor = System.Drawing.Color.White
        Me.lblCiCourseKatakana.Location = New System.Drawing.Point(445, 39)
        Me.lblCiCourseKatakana.Name = "lblCiCourseKatakana"
        Me.lblCiCourseKatakana.Size = New System.Drawing.Size(70, 16)
        Me.lblCiCourseKatakana.TabIndex = 27
        Me.lblCiCourseKatakana.Text = "半角ｶﾀｶﾅ"
        Me.lblCiCourseKatakana.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCourseInfoUpDate
        '
        Me.btnCourseInfoUpDate.BackColor = System.Drawing.Color.DarkGreen
        Me.btnCourseInfoUpDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCourseInfoUpDate.ForeColor = System.Drawing.Color.White
        Me.btnCourseInfoUpDate.Location = New System.Drawing.Point(575, 8)
        Me.btnCourseInfoUpDate.Name = "btnCourseInfoUpDate"
        Me.btnCourseInfoUpDate.Size = New System.Drawing.Size(90, 23)
        Me.btnCourseInfoUpDate.TabIndex = 26
        Me.btnCourseInfoUpDate.TabStop = False
        Me.btnCourseInfoUpDate.Text = "登録保存"
        Me.btnCourseInfoUpDate.UseVisualStyleBackColor = False
        '
        'btnShowLastScore
        '
        Me.btnShowLastScore.BackColor = System.Drawing.Color.LightGray
        Me.btnShowLastScore.Enabled = False
        Me.btnShowLastScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnShowLastScore.Location = New System.Drawing.Point(866, 41)
        Me.btnShowLastScore.Name = "btnShowLastScore"
        Me.btnShowLastScore.Size = New System.Drawing.Size(79, 20)
        Me.btnShowLastScore.TabIndex = 24
        Me.btnShowLastScore.TabStop = False
        Me.btnShowLastScore.Text = "過去スコア"
        Me.btnShowLastScore.UseVisualStyleBackColor = False
        '
        'txtClubLastPlayDate
        '
        Me.txtClubLastPlayDate.BackColor = System.Drawing.Color.White
        Me.txtClubLastPlayDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtClubLastPlayDate.Location = New System.Drawing.Point(866, 18)
        Me.txtClubLastPlayDate.Name = "txtClubLastPlayDate"
        Me.txtClubLastPlayDate.ReadOnly = True
        Me.txtClubLastPlayDate.Size = New System.Drawing.Size(80, 19)
        Me.txtClubLastPlayDate.TabIndex = 20
        Me.txtClubLastPlayDate.TabStop = False
        Me.txtClubLastPlayDate.Text = "1939/12/31"
        '
        'btnNewCourseInfoData
        '
        Me.btnNewCourseInfoData.BackColor = System.Drawing.Color.DarkGreen
        Me.btnNewCourseInfoData.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNewCourseInfoData.ForeColor = System.Drawing.Color.White
        Me.btnNewCourseInfoData.Location = New System.Drawing.Point(1, 5)
        Me.btnNewCourseInfoData.Name = "btnNewCourseInfoData"
        Me.btnNewCourseInfoData.Size = New System.Drawing.Size(82, 23)
        Me.btnNewCourseInfoData.TabIndex = 22
        Me.btnNewCourseInfoData.TabStop = False
        Me.btnNewCourseInfoData.Text = "新規登録"
        Me.btnNewCourseInfoData.UseVisualStyleBackColor = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label90.Location = New System.Drawing.Point(867, 4)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(83, 12)
        Me.Label90.TabIndex = 19
        Me.Label90.Text = "最終プレイ日"
        '
        'lblCourseInfoUpdateState
        '
        Me.lblCourseInfoUpdateState.AutoSize = True
        Me.lblCourseInfoUpdateState.BackColor = System.Drawing.Color.White
        Me.lblCourseInfoUpdateState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCourseInfoUpdateState.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCourseInfoUpdateState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCourseInfoUpdateState.Location = New System.Drawing.Point(95, 5)
        Me.lblCourseInfoUpdateState.Name = "lblCourseInfoUpdateState"
        Me.lblCourseInfoUpdateState.Size = New System.Drawing.Size(2, 14)
        Me.lblCourseInfoUpdateState.TabIndex = 21
        Me.lblCourseInfoUpdateState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCiClubName
        '
        Me.lblCiClubName.AutoSize = True
        Me.lblCiClubName.BackColor = System.Drawing.Color.DarkGreen
        Me.lblCiClubName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCiClubName.ForeColor = System.Drawing.Color.White
        Me.lblCiClubName.Location = New System.Drawing.Point(1, 39)
        Me.lblCiClubName.Name = "lblCiClubName"
        Me.lblCiClubName.Size = New System.Drawing.Size(82, 14)
        Me.lblCiClubName.TabIndex = 0
        Me.lblCiClubName.Text = "ゴルフ場名"
        Me.lblCiClubName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtClubName
        '
        Me.txtClubName.BackColor = System.Drawing.Color.LightGreen
        Me.txtClubName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtClubName.Location = New System.Drawing.Point(84, 35)
        Me.txtClubName.Name = "txtClubName"
        Me.txtClubName.Size = New System.Drawing.Size(344, 21)
        Me.txtClubName.TabIndex = 1
        Me.txtClubName.TabStop = False
        '
        'txtClubFurigana
        '
        Me.txtClubFurigana.BackColor = System.Drawing.Color.LightGreen
        Me.txtClubFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtClubFurigana.Location = New System.Drawing.Point(516, 35)
        Me.txtClubFurigana.Name = "txtClubFurigana"
        Me.txtClubFurigana.Size = New System.Drawing.Size(328, 21)
        Me.txtClubFurigana.TabIndex = 18
        Me.txtClubFurigana.TabStop = False
        '
        'pnlCiRateTitle
        '
        Me.pnlCiRateTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCiRateTitle.Controls.Add(Me.txtJGARateName)
        Me.pnlCiRateTitle.Controls.Add(Me.btnJGA_HP)
        Me.pnlCiRateTitle.Location = New System.Drawing.Point(332, 262)
        Me.pnlCiRateTitle.Name = "pnlCiRateTitle"
        Me.pnlCiRateTitle.Size = New System.Drawing.Size(360, 29)
        Me.pnlCiRateTitle.TabIndex = 22
        '
        'txtJGARateName
        '
        Me.txtJGARateName.BackColor = System.Drawing.Color.LightGreen
        Me.txtJGARateName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJGARateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.txtJGARateName.ForeColor = System.Drawing.Color.Black
        Me.txtJGARateName.Location = New System.Drawing.Point(68, 6)
        Me.txtJGARateName.Name = "txtJGARateName"
        Me.txtJGARateName.ReadOnly = True
        Me.txtJGARateName.Size = New System.Drawing.Size(137, 15)
        Me.txtJGARateName.TabIndex = 22
        Me.txtJGARateName.TabStop = False
        Me.txtJGARateName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnJGA_HP
        '
        Me.btnJGA_HP.BackColor = System.Drawing.Color.DarkGreen
        Me.btnJGA_HP.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJGA_HP.ForeColor = System.Drawing.Color.White
        Me.btnJGA_HP.Location = New System.Drawing.Point(246, 3)
        Me.btnJGA_HP.Name = "btnJGA_HP"
    End Sub

End Class
