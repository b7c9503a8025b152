Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()

        '
        'txtIniDetailExp2
        '
        Me.txtIniDetailExp2.Location = New System.Drawing.Point(91, 115)
        Me.txtIniDetailExp2.Name = "txtIniDetailExp2"
        Me.txtIniDetailExp2.ReadOnly = True
        Me.txtIniDetailExp2.Size = New System.Drawing.Size(185, 19)
        Me.txtIniDetailExp2.TabIndex = 12
        Me.txtIniDetailExp2.Text = "ガードバンカー"
        '
        'txtIniDetailName2
        '
        Me.txtIniDetailName2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniDetailName2.Location = New System.Drawing.Point(31, 115)
        Me.txtIniDetailName2.MaxLength = 5
        Me.txtIniDetailName2.Name = "txtIniDetailName2"
        Me.txtIniDetailName2.ReadOnly = True
        Me.txtIniDetailName2.Size = New System.Drawing.Size(50, 19)
        Me.txtIniDetailName2.TabIndex = 11
        Me.txtIniDetailName2.Text = "GBnkr"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(11, 120)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(12, 12)
        Me.Label219.TabIndex = 10
        Me.Label219.Text = "3"
        '
        'txtIniDetailExp1
        '
        Me.txtIniDetailExp1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniDetailExp1.Location = New System.Drawing.Point(91, 93)
        Me.txtIniDetailExp1.Name = "txtIniDetailExp1"
        Me.txtIniDetailExp1.ReadOnly = True
        Me.txtIniDetailExp1.Size = New System.Drawing.Size(185, 19)
        Me.txtIniDetailExp1.TabIndex = 9
        Me.txtIniDetailExp1.Text = "OB"
        '
        'txtIniDetailName1
        '
        Me.txtIniDetailName1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniDetailName1.Location = New System.Drawing.Point(31, 93)
        Me.txtIniDetailName1.MaxLength = 5
        Me.txtIniDetailName1.Name = "txtIniDetailName1"
        Me.txtIniDetailName1.ReadOnly = True
        Me.txtIniDetailName1.Size = New System.Drawing.Size(50, 19)
        Me.txtIniDetailName1.TabIndex = 8
        Me.txtIniDetailName1.Text = "OB"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(11, 98)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(12, 12)
        Me.Label200.TabIndex = 7
        Me.Label200.Text = "2"
        '
        'txtIniDetailExp0
        '
        Me.txtIniDetailExp0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniDetailExp0.Location = New System.Drawing.Point(91, 71)
        Me.txtIniDetailExp0.Name = "txtIniDetailExp0"
        Me.txtIniDetailExp0.ReadOnly = True
        Me.txtIniDetailExp0.Size = New System.Drawing.Size(185, 19)
        Me.txtIniDetailExp0.TabIndex = 6
        Me.txtIniDetailExp0.Text = "フェアウェイキープ"
        '
        'txtIniDetailName0
        '
        Me.txtIniDetailName0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniDetailName0.Location = New System.Drawing.Point(31, 71)
        Me.txtIniDetailName0.MaxLength = 5
        Me.txtIniDetailName0.Name = "txtIniDetailName0"
        Me.txtIniDetailName0.ReadOnly = True
        Me.txtIniDetailName0.Size = New System.Drawing.Size(50, 19)
        Me.txtIniDetailName0.TabIndex = 5
        Me.txtIniDetailName0.Text = "FwyKp"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(11, 76)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(12, 12)
        Me.Label103.TabIndex = 4
        Me.Label103.Text = "1"
        '
        'lblIniOptionSettei
        '
        Me.lblIniOptionSettei.AutoSize = True
        Me.lblIniOptionSettei.BackColor = System.Drawing.Color.Blue
        Me.lblIniOptionSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIniOptionSettei.ForeColor = System.Drawing.Color.White
        Me.lblIniOptionSettei.Location = New System.Drawing.Point(32, 2)
        Me.lblIniOptionSettei.Name = "lblIniOptionSettei"
        Me.lblIniOptionSettei.Size = New System.Drawing.Size(194, 15)
        Me.lblIniOptionSettei.TabIndex = 0
        Me.lblIniOptionSettei.Text = "オプションスコアデータ"
        '
        'chkInitPlayDetail
        '
        Me.chkInitPlayDetail.Checked = True
        Me.chkInitPlayDetail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInitPlayDetail.Location = New System.Drawing.Point(601, -1)
        Me.chkInitPlayDetail.Name = "chkInitPlayDetail"
        Me.chkInitPlayDetail.Size = New System.Drawing.Size(97, 19)
        Me.chkInitPlayDetail.TabIndex = 1
        Me.chkInitPlayDetail.Text = "オプションデータを入力する"
        Me.chkInitPlayDetail.Visible = False
        '
        'pnlInitTeeName
        '
        Me.pnlInitTeeName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlInitTeeName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInitTeeName.Controls.Add(Me.Label285)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniGreenGrass2)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniGreenGrass1)
        Me.pnlInitTeeName.Controls.Add(Me.Label107)
        Me.pnlInitTeeName.Controls.Add(Me.Label105)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniDefltRate3)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniDefltRate2)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniDefltRate1)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniDefltRate0)
        Me.pnlInitTeeName.Controls.Add(Me.Label104)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniTeeName3)
        Me.pnlInitTeeName.Controls.Add(Me.Label235)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniTeeName2)
        Me.pnlInitTeeName.Controls.Add(Me.Label234)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniTeeName1)
        Me.pnlInitTeeName.Controls.Add(Me.Label233)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniTeeName0)
        Me.pnlInitTeeName.Controls.Add(Me.Label232)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniGreenName2)
        Me.pnlInitTeeName.Controls.Add(Me.Label231)
        Me.pnlInitTeeName.Controls.Add(Me.txtIniGreenName1)
        Me.pnlInitTeeName.Controls.Add(Me.Label230)
        Me.pnlInitTeeName.Controls.Add(Me.lblTeeGreenDfltName)
        Me.pnlInitTeeName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlInitTeeName.ForeColor = System.Drawing.Color.Black
        Me.pnlInitTeeName.Location = New System.Drawing.Point(347, 335)
        Me.pnlInitTeeName.Name = "pnlInitTeeName"
        Me.pnlInitTeeName.Size = New System.Drawing.Size(240, 201)
        Me.pnlInitTeeName.TabIndex = 2
        Me.pnlInitTeeName.Visible = False
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(82, 134)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(31, 12)
        Me.Label285.TabIndex = 23
        Me.Label285.Text = "芝名"
        '
        'txtIniGreenGrass2
        '
        Me.txtIniGreenGrass2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniGreenGrass2.Location = New System.Drawing.Point(62, 171)
        Me.txtIniGreenGrass2.Name = "txtIniGreenGrass2"
        Me.txtIniGreenGrass2.Size = New System.Drawing.Size(69, 19)
        Me.txtIniGreenGrass2.TabIndex = 22
        Me.txtIniGreenGrass2.Text = "ベント"
        '
        'txtIniGreenGrass1
        '
        Me.txtIniGreenGrass1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniGreenGrass1.Location = New System.Drawing.Point(62, 150)
        Me.txtIniGreenGrass1.Name = "txtIniGreenGrass1"
        Me.txtIniGreenGrass1.Size = New System.Drawing.Size(69, 19)
        Me.txtIniGreenGrass1.TabIndex = 21
        Me.txtIniGreenGrass1.Text = "コーライ"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(156, 134)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(31, 12)
        Me.Label107.TabIndex = 20
        Me.Label107.Text = "名称"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(240, 22)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(83, 12)
        Me.Label105.TabIndex = 18
        Me.Label105.Text = "コースレート"
        Me.Label105.Visible = False
        '
        'txtIniDefltRate3
        '
        Me.txtIniDefltRate3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtIniDefltRate3.Location = New System.Drawing.Point(260, 97)
        Me.txtIniDefltRate3.Name = "txtIniDefltRate3"
        Me.txtIniDefltRate3.Size = New System.Drawing.Size(55, 19)
        Me.txtIniDefltRate3.TabIndex = 17
        Me.txtIniDefltRate3.Visible = False
        '
        'txtIniDefltRate2
        '
        Me.txtIniDefltRate2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtIniDefltRate2.Location = New System.Drawing.Point(260, 78)
        Me.txtIniDefltRate2.Name = "txtIniDefltRate2"
        Me.txtIniDefltRate2.Size = New System.Drawing.Size(55, 19)
        Me.txtIniDefltRate2.TabIndex = 16
        Me.txtIniDefltRate2.Visible = False
        '
        'txtIniDefltRate1
        '
        Me.txtIniDefltRate1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtIniDefltRate1.Location = New System.Drawing.Point(260, 58)
        Me.txtIniDefltRate1.Name = "txtIniDefltRate1"
        Me.txtIniDefltRate1.Size = New System.Drawing.Size(55, 19)
        Me.txtIniDefltRate1.TabIndex = 15
        Me.txtIniDefltRate1.Visible = False
        '
        'txtIniDefltRate0
        '
        Me.txtIniDefltRate0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtIniDefltRate0.Location = New System.Drawing.Point(260, 38)
        Me.txtIniDefltRate0.Name = "txtIniDefltRate0"
        Me.txtIniDefltRate0.Size = New System.Drawing.Size(55, 19)
        Me.txtIniDefltRate0.TabIndex = 14
        Me.txtIniDefltRate0.Visible = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(70, 24)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(31, 12)
        Me.Label104.TabIndex = 13
        Me.Label104.Text = "名称"
        '
        'txtIniTeeName3
        '
        Me.txtIniTeeName3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniTeeName3.Location = New System.Drawing.Point(50, 103)
        Me.txtIniTeeName3.Name = "txtIniTeeName3"
        Me.txtIniTeeName3.Size = New System.Drawing.Size(95, 19)
        Me.txtIniTeeName3.TabIndex = 12
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(10, 106)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(33, 12)
        Me.Label235.TabIndex = 11
        Me.Label235.Text = "Tee4"
        '
        'txtIniTeeName2
        '
        Me.txtIniTeeName2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniTeeName2.Location = New System.Drawing.Point(50, 82)
        Me.txtIniTeeName2.Name = "txtIniTeeName2"
        Me.txtIniTeeName2.Size = New System.Drawing.Size(95, 19)
        Me.txtIniTeeName2.TabIndex = 10
        Me.txtIniTeeName2.Text = "Ladies"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(10, 85)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(33, 12)
        Me.Label234.TabIndex = 9
        Me.Label234.Text = "Tee3"
        '
        'txtIniTeeName1
        '
        Me.txtIniTeeName1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniTeeName1.Location = New System.Drawing.Point(50, 61)
        Me.txtIniTeeName1.Name = "txtIniTeeName1"
        Me.txtIniTeeName1.Size = New System.Drawing.Size(95, 19)
        Me.txtIniTeeName1.TabIndex = 8
        Me.txtIniTeeName1.Text = "Regular"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(10, 64)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(33, 12)
        Me.Label233.TabIndex = 7
        Me.Label233.Text = "Tee2"
        '
        'txtIniTeeName0
        '
        Me.txtIniTeeName0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniTeeName0.Location = New System.Drawing.Point(50, 40)
        Me.txtIniTeeName0.Name = "txtIniTeeName0"
        Me.txtIniTeeName0.Size = New System.Drawing.Size(95, 19)
        Me.txtIniTeeName0.TabIndex = 6
        Me.txtIniTeeName0.Text = "Back"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(10, 43)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(33, 12)
        Me.Label232.TabIndex = 5
        Me.Label232.Text = "Tee1"
        '
        'txtIniGreenName2
        '
        Me.txtIniGreenName2.Location = New System.Drawing.Point(136, 171)
        Me.txtIniGreenName2.Name = "txtIniGreenName2"
        Me.txtIniGreenName2.Size = New System.Drawing.Size(90, 19)
        Me.txtIniGreenName2.TabIndex = 4
        Me.txtIniGreenName2.Text = "グリーンＢ"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(10, 174)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(47, 12)
        Me.Label231.TabIndex = 3
        Me.Label231.Text = "Green2"
        '
        'txtIniGreenName1
        '
        Me.txtIniGreenName1.Location = New System.Drawing.Point(136, 150)
        Me.txtIniGreenName1.Name = "txtIniGreenName1"
        Me.txtIniGreenName1.Size = New System.Drawing.Size(90, 19)
        Me.txtIniGreenName1.TabIndex = 2
        Me.txtIniGreenName1.Text = "グリーンＡ"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(10, 153)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(47, 12)
        Me.Label230.TabIndex = 1
        Me.Label230.Text = "Green1"
        '
        'lblTeeGreenDfltName
        '
        Me.lblTeeGreenDfltName.AutoSize = True
        Me.lblTeeGreenDfltName.BackColor = System.Drawing.Color.Blue
        Me.lblTeeGreenDfltName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeeGreenDfltName.ForeColor = System.Drawing.Color.White
        Me.lblTeeGreenDfltName.Location = New System.Drawing.Point(6, 3)
        Me.lblTeeGreenDfltName.Name = "lblTeeGreenDfltName"
        Me.lblTeeGreenDfltName.Size = New System.Drawing.Size(224, 15)
        Me.lblTeeGreenDfltName.TabIndex = 0
        Me.lblTeeGreenDfltName.Text = "Tee、Green 名称（初期値）"
        '
        'tpgDB
        '
        Me.tpgDB.BackColor = System.Drawing.Color.Silver
        Me.tpgDB.Controls.Add(Me.pnlDBPage)
        Me.tpgDB.Controls.Add(Me.btnDataOption)
        Me.tpgDB.Controls.Add(Me.btnReadBackUpData)
        Me.tpgDB.Controls.Add(Me.pnlDB2)
        Me.tpgDB.Location = New System.Drawing.Point(4, 29)
        Me.tpgDB.Name = "tpgDB"
        Me.tpgDB.Size = New System.Drawing.Size(1173, 820)
        Me.tpgDB.TabIndex = 5
        Me.tpgDB.Text = "データ"
        '
        'pnlDBPage
        '
        Me.pnlDBPage.Controls.Add(Me.pnlDB1)
        Me.pnlDBPage.Controls.Add(Me.btnDbEnd)
        Me.pnlDBPage.Location = New System.Drawing.Point(0, 0)
        Me.pnlDBPage.Name = "pnlDBPage"
        Me.pnlDBPage.Size = New System.Drawing.Size(700, 378)
        Me.pnlDBPage.TabIndex = 4
        '
        'pnlDB1
        '
        Me.pnlDB1.BackColor = System.Drawing.Color.White
        Me.pnlDB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDB1.Controls.Add(Me.Label4)
        Me.pnlDB1.Controls.Add(Me.lblDBWarn3)
        Me.pnlDB1.Controls.Add(Me.lblDBWarn2)
        Me.pnlDB1.Controls.Add(Me.lblDBWarn4)
        Me.pnlDB1.Controls.Add(Me.lstDiskDrives)
        Me.pnlDB1.Controls.Add(Me.lblDataBackUpTitle)
        Me.pnlDB1.Controls.Add(Me.btnIniSaveCurData)
        Me.pnlDB1.Location = New System.Drawing.Point(12, 37)
        Me.pnlDB1.Name = "pnlDB1"
        Me.pnlDB1.Size = New System.Drawing.Size(663, 327)
        Me.pnlDB1.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(17, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(249, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "保存先ドライブを指定して下さい"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDBWarn3
        '
        Me.lblDBWarn3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDBWarn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDBWarn3.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblDBWarn3.Location = New System.Drawing.Point(9, 35)
        Me.lblDBWarn3.Name = "lblDBWarn3"
        Me.lblDBWarn3.Size = New System.Drawing.Size(617, 43)
        Me.lblDBWarn3.TabIndex = 4
        Me.lblDBWarn3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDBWarn2
        '
        Me.lblDBWarn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDBWarn2.ForeColor = System.Drawing.Color.Red
        Me.lblDBWarn2.Location = New System.Drawing.Point(3, 268)
        Me.lblDBWarn2.Name = "lblDBWarn2"
        Me.lblDBWarn2.Size = New System.Drawing.Size(287, 32)
        Me.lblDBWarn2.TabIndex = 2
        Me.lblDBWarn2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDBWarn4
        '
        Me.lblDBWarn4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDBWarn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDBWarn4.ForeColor = System.Drawing.Color.DarkRed
        Me.lblDBWarn4.Location = New System.Drawing.Point(306, 129)
        Me.lblDBWarn4.Name = "lblDBWarn4"
        Me.lblDBWarn4.Size = New System.Drawing.Size(322, 136)
        Me.lblDBWarn4.TabIndex = 5
        '
        'lstDiskDrives
        '
        Me.lstDiskDrives.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstDiskDrives.FormattingEnabled = True
        Me.lstDiskDrives.ItemHeight = 15
        Me.lstDiskDrives.Location = New System.Drawing.Point(3, 126)
        Me.lstDiskDrives.Name = "lstDiskDrives"
        Me.lstDiskDrives.Size = New System.Drawing.Size(287, 139)
        Me.lstDiskDrives.TabIndex = 4
        '
        'lblDataBackUpTitle
        '
        Me.lblDataBackUpTitle.AutoSize = True
        Me.lblDataBackUpTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDataBackUpTitle.ForeColor = System.Drawing.Color.Black
        Me.lblDataBackUpTitle.Location = New System.Drawing.Point(185, 10)
        Me.lblDataBackUpTitle.Name = "lblDataBackUpTitle"
        Me.lblDataBackUpTitle.Size = New System.Drawing.Size(178, 16)
        Me.lblDataBackUpTitle.TabIndex = 1
        Me.lblDataBackUpTitle.Text = "データのバックアップ"
        '
        'btnIniSaveCurData
        '
        Me.btnIniSaveCurData.BackColor = System.Drawing.Color.Blue
        Me.btnIniSaveCurData.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIniSaveCurData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIniSaveCurData.ForeColor = System.Drawing.Color.White
        Me.btnIniSaveCurData.Location = New System.Drawing.Point(342, 103)
        Me.btnIniSaveCurData.Name = "btnIniSaveCurData"
        Me.btnIniSaveCurData.Size = New System.Drawing.Size(218, 23)
        Me.btnIniSaveCurData.TabIndex = 0
        Me.btnIniSaveCurData.TabStop = False
        Me.btnIniSaveCurData.Text = "RalvaNia の全データを保存"
        Me.btnIniSaveCurData.UseVisualStyleBackColor = False
        '
        'btnDbEnd
        '
        Me.btnDbEnd.BackColor = System.Drawing.Color.Blue
        Me.btnDbEnd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDbEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDbEnd.ForeColor = System.Drawing.Color.White
        Me.btnDbEnd.Location = New System.Drawing.Point(497, 12)
        Me.btnDbEnd.Name = "btnDbEnd"
        Me.btnDbEnd.Size = New System.Drawing.Size(62, 20)
        Me.btnDbEnd.TabIndex = 3
        Me.btnDbEnd.Text = "戻　る"
        Me.btnDbEnd.UseVisualStyleBackColor = False
        '
        'btnDataOption
        '
        Me.btnDataOption.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDataOption.Location = New System.Drawing.Point(777, 614)
        Me.btnDataOption.Name = "btnDataOption"
        Me.btnDataOption.Size = New System.Drawing.Size(50, 20)
        Me.btnDataOption.TabIndex = 2
        Me.btnDataOption.Text = "Option"
        Me.btnDataOption.UseVisualStyleBackColor = True
        Me.btnDataOption.Visible = False
        '
        'btnReadBackUpData
        '
        Me.btnReadBackUpData.BackColor = System.Drawing.Color.Blue
        Me.btnReadBackUpData.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnReadBackUpData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReadBackUpData.ForeColor = System.Drawing.Color.White
        Me.btnReadBackUpData.Location = New System.Drawing.Point(809, 27)
        Me.btnReadBackUpData.Name = "btnReadBackUpData"
        Me.btnReadBackUpData.Size = New System.Drawing.Size(180, 22)
        Me.btnReadBackUpData.TabIndex = 3
        Me.btnReadBackUpData.TabStop = False
        Me.btnReadBackUpData.Text = "バックアップを読出す"
        Me.btnReadBackUpData.UseVisualStyleBackColor = False
        Me.btnReadBackUpData.Visible = False
        '
        'pnlDB2
        '
        Me.pnlDB2.BackColor = System.Drawing.Color.Transparent
        Me.pnlDB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlDB2.Controls.Add(Me.pnlDbScCiData)
        Me.pnlDB2.Controls.Add(Me.pnlDBEndData)
        Me.pnlDB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlDB2.Location = New System.Drawing.Point(772, 165)
        Me.pnlDB2.Name = "pnlDB2"
        Me.pnlDB2.Size = New System.Drawing.Size(584, 443)
        Me.pnlDB2.TabIndex = 0
        Me.pnlDB2.Visible = False
        '
        'pnlDbScCiData
        '
        Me.pnlDbScCiData.Controls.Add(Me.Panel3)
        Me.pnlDbScCiData.Controls.Add(Me.lblDbWarn1)
        Me.pnlDbScCiData.Controls.Add(Me.Panel15)
        Me.pnlDbScCiData.Location = New System.Drawing.Point(342, 4)
        Me.pnlDbScCiData.Name = "pnlDbScCiData"
        Me.pnlDbScCiData.Size = New System.Drawing.Size(234, 429)
        Me.pnlDbScCiData.TabIndex = 16
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.pnlDbScoreDelete)
        Me.Panel3.Controls.Add(Me.chkInitDeleteScoreDB)
        Me.Panel3.Controls.Add(Me.chkInitDeleteMeiboDB)
        Me.Panel3.Controls.Add(Me.chkInitDeleteCourseDB)
        Me.Panel3.Controls.Add(Me.Label99)
        Me.Panel3.Controls.Add(Me.btnInitDeleteDB)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(220, 179)
        Me.Panel3.TabIndex = 11
        '
        'pnlDbScoreDelete
        '
        Me.pnlDbScoreDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlDbScoreDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDbScoreDelete.Controls.Add(Me.dtpInitDateToDelete)
        Me.pnlDbScoreDelete.Controls.Add(Me.rbtnInitDeleteByDate)
        Me.pnlDbScoreDelete.Controls.Add(Me.rbtnInitDeleteAll)
        Me.pnlDbScoreDelete.Location = New System.Drawing.Point(25, 74)
        Me.pnlDbScoreDelete.Name = "pnlDbScoreDelete"
        Me.pnlDbScoreDelete.Size = New System.Drawing.Size(180, 70)
        Me.pnlDbScoreDelete.TabIndex = 5
        Me.pnlDbScoreDelete.Visible = False
        '
        'dtpInitDateToDelete
        '
        Me.dtpInitDateToDelete.CustomFormat = "yyyy'/'M'/'d"
        Me.dtpInitDateToDelete.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInitDateToDelete.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dtpInitDateToDelete.Location = New System.Drawing.Point(20, 45)
        Me.dtpInitDateToDelete.Name = "dtpInitDateToDelete"
        Me.dtpInitDateToDelete.ShowUpDown = True
        Me.dtpInitDateToDelete.Size = New System.Drawing.Size(150, 20)
        Me.dtpInitDateToDelete.TabIndex = 2
        Me.dtpInitDateToDelete.TabStop = False
        Me.dtpInitDateToDelete.Value = New Date(2001, 1, 1, 0, 0, 0, 0)
        '
        'rbtnInitDeleteByDate
        '
        Me.rbtnInitDeleteByDate.Checked = True
        Me.rbtnInitDeleteByDate.Location = New System.Drawing.Point(5, 20)
        Me.rbtnInitDeleteByDate.Name = "rbtnInitDeleteByDate"
        Me.rbtnInitDeleteByDate.Size = New System.Drawing.Size(165, 24)
        Me.rbtnInitDeleteByDate.TabIndex = 1
        Me.rbtnInitDeleteByDate.TabStop = True
        Me.rbtnInitDeleteByDate.Text = "次の日付以前を削除"
        '
        'rbtnInitDeleteAll
        '
        Me.rbtnInitDeleteAll.Location = New System.Drawing.Point(5, 0)
        Me.rbtnInitDeleteAll.Name = "rbtnInitDeleteAll"
        Me.rbtnInitDeleteAll.Size = New System.Drawing.Size(104, 24)
        Me.rbtnInitDeleteAll.TabIndex = 0
        Me.rbtnInitDeleteAll.Text = "すべて削除"
        '
        'chkInitDeleteScoreDB
        '
        Me.chkInitDeleteScoreDB.Location = New System.Drawing.Point(15, 51)
        Me.chkInitDeleteScoreDB.Name = "chkInitDeleteScoreDB"
        Me.chkInitDeleteScoreDB.Size = New System.Drawing.Size(115, 24)
        Me.chkInitDeleteScoreDB.TabIndex = 4
        Me.chkInitDeleteScoreDB.TabStop = False
        Me.chkInitDeleteScoreDB.Text = "スコアデータ"
        '
        'chkInitDeleteMeiboDB
        '
        Me.chkInitDeleteMeiboDB.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkInitDeleteMeiboDB.Location = New System.Drawing.Point(135, 30)
        Me.chkInitDeleteMeiboDB.Name = "chkInitDeleteMeiboDB"
        Me.chkInitDeleteMeiboDB.Size = New System.Drawing.Size(80, 24)
        Me.chkInitDeleteMeiboDB.TabIndex = 3
        Me.chkInitDeleteMeiboDB.TabStop = False
        Me.chkInitDeleteMeiboDB.Text = "ゴルフ仲間"
        Me.chkInitDeleteMeiboDB.Visible = False
        '
        'chkInitDeleteCourseDB
        '
        Me.chkInitDeleteCourseDB.Location = New System.Drawing.Point(15, 26)
        Me.chkInitDeleteCourseDB.Name = "chkInitDeleteCourseDB"
        Me.chkInitDeleteCourseDB.Size = New System.Drawing.Size(115, 24)
        Me.chkInitDeleteCourseDB.TabIndex = 2
        Me.chkInitDeleteCourseDB.TabStop = False
        Me.chkInitDeleteCourseDB.Text = "コースデータ"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(35, 5)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(142, 13)
        Me.Label99.TabIndex = 1
        Me.Label99.Text = "データの選択的削除"
        '
        'btnInitDeleteDB
        '
        Me.btnInitDeleteDB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnInitDeleteDB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnInitDeleteDB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnInitDeleteDB.ForeColor = System.Drawing.Color.Black
        Me.btnInitDeleteDB.Location = New System.Drawing.Point(35, 149)
        Me.btnInitDeleteDB.Name = "btnInitDeleteDB"
        Me.btnInitDeleteDB.Size = New System.Drawing.Size(105, 23)
        Me.btnInitDeleteDB.TabIndex = 0
        Me.btnInitDeleteDB.TabStop = False
        Me.btnInitDeleteDB.Text = "削 除 実 行"
        Me.btnInitDeleteDB.UseVisualStyleBackColor = False
        '
        'lblDbWarn1
        '
        Me.lblDbWarn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDbWarn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDbWarn1.ForeColor = System.Drawing.Color.Red
        Me.lblDbWarn1.Location = New System.Drawing.Point(5, 304)
        Me.lblDbWarn1.Name = "lblDbWarn1"
        Me.lblDbWarn1.Size = New System.Drawing.Size(220, 118)
        Me.lblDbWarn1.TabIndex = 15
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.Label302)
        Me.Panel15.Controls.Add(Me.chkScoreTbls)
        Me.Panel15.Controls.Add(Me.chkCourseTbls)
        Me.Panel15.Controls.Add(Me.chkMeiboTbls)
        Me.Panel15.Controls.Add(Me.chkInitTbls)
        Me.Panel15.Controls.Add(Me.btnIniImportTables)
        Me.Panel15.Location = New System.Drawing.Point(5, 189)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(220, 109)
        Me.Panel15.TabIndex = 13
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.BackColor = System.Drawing.Color.White
        Me.Label302.Location = New System.Drawing.Point(25, 5)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(157, 13)
        Me.Label302.TabIndex = 5
        Me.Label302.Text = "データの選択的読出し"
        '
        'chkScoreTbls
        '
        Me.chkScoreTbls.Location = New System.Drawing.Point(20, 50)
        Me.chkScoreTbls.Name = "chkScoreTbls"
        Me.chkScoreTbls.Size = New System.Drawing.Size(104, 24)
        Me.chkScoreTbls.TabIndex = 4
        Me.chkScoreTbls.TabStop = False
        Me.chkScoreTbls.Text = "スコアデータ"
        '
        'chkCourseTbls
        '
        Me.chkCourseTbls.Location = New System.Drawing.Point(20, 25)
        Me.chkCourseTbls.Name = "chkCourseTbls"
        Me.chkCourseTbls.Size = New System.Drawing.Size(104, 24)
        Me.chkCourseTbls.TabIndex = 3
        Me.chkCourseTbls.TabStop = False
        Me.chkCourseTbls.Text = "コースデータ"
        '
        'chkMeiboTbls
        '
        Me.chkMeiboTbls.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkMeiboTbls.Location = New System.Drawing.Point(135, 50)
        Me.chkMeiboTbls.Name = "chkMeiboTbls"
        Me.chkMeiboTbls.Size = New System.Drawing.Size(80, 24)
        Me.chkMeiboTbls.TabIndex = 2
        Me.chkMeiboTbls.TabStop = False
        Me.chkMeiboTbls.Text = "ゴルフ仲間"
        Me.chkMeiboTbls.Visible = False
        '
        'chkInitTbls
        '
        Me.chkInitTbls.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkInitTbls.Location = New System.Drawing.Point(135, 25)
        Me.chkInitTbls.Name = "chkInitTbls"
        Me.chkInitTbls.Size = New System.Drawing.Size(80, 24)
        Me.chkInitTbls.TabIndex = 1
        Me.chkInitTbls.TabStop = False
        Me.chkInitTbls.Text = "初期設定"
        Me.chkInitTbls.Visible = False
        '
        'btnIniImportTables
        '
        Me.btnIniImportTables.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnIniImportTables.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIniImportTables.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIniImportTables.ForeColor = System.Drawing.Color.Black
        Me.btnIniImportTables.Location = New System.Drawing.Point(35, 76)
        Me.btnIniImportTables.Name = "btnIniImportTables"
        Me.btnIniImportTables.Size = New System.Drawing.Size(105, 23)
        Me.btnIniImportTables.TabIndex = 0
        Me.btnIniImportTables.TabStop = False
        Me.btnIniImportTables.Text = "読 出 実 行"
        Me.btnIniImportTables.UseVisualStyleBackColor = False
        '
        'pnlDBEndData
        '
        Me.pnlDBEndData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDBEndData.Controls.Add(Me.Label303)
        Me.pnlDBEndData.Controls.Add(Me.btnIniDeleteBackUp)
        Me.pnlDBEndData.Controls.Add(Me.btnIniReadBackUp)
        Me.pnlDBEndData.Controls.Add(Me.lstIniBackUpName)
        Me.pnlDBEndData.Location = New System.Drawing.Point(5, 3)
        Me.pnlDBEndData.Name = "pnlDBEndData"
        Me.pnlDBEndData.Size = New System.Drawing.Size(327, 430)
        Me.pnlDBEndData.TabIndex = 12
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.BackColor = System.Drawing.Color.White
        Me.Label303.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.Location = New System.Drawing.Point(16, 8)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(262, 13)
        Me.Label303.TabIndex = 4
        Me.Label303.Text = "終了時、データ操作時のファイル一覧"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnIniDeleteBackUp
        '
        Me.btnIniDeleteBackUp.BackColor = System.Drawing.Color.White
        Me.btnIniDeleteBackUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIniDeleteBackUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIniDeleteBackUp.Location = New System.Drawing.Point(56, 396)
        Me.btnIniDeleteBackUp.Name = "btnIniDeleteBackUp"
        Me.btnIniDeleteBackUp.Size = New System.Drawing.Size(185, 23)
        Me.btnIniDeleteBackUp.TabIndex = 3
        Me.btnIniDeleteBackUp.TabStop = False
        Me.btnIniDeleteBackUp.Text = "上記ファイルを削除"
        Me.btnIniDeleteBackUp.UseVisualStyleBackColor = False
        '
        'btnIniReadBackUp
        '
        Me.btnIniReadBackUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnIniReadBackUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIniReadBackUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIniReadBackUp.ForeColor = System.Drawing.Color.Black
        Me.btnIniReadBackUp.Location = New System.Drawing.Point(56, 363)
        Me.btnIniReadBackUp.Name = "btnIniReadBackUp"
        Me.btnIniReadBackUp.Size = New System.Drawing.Size(185, 23)
        Me.btnIniReadBackUp.TabIndex = 2
        Me.btnIniReadBackUp.TabStop = False
        Me.btnIniReadBackUp.Text = "上記ファイルの読出し"
        Me.btnIniReadBackUp.UseVisualStyleBackColor = False
        '
        'lstIniBackUpName
        '
        Me.lstIniBackUpName.Location = New System.Drawing.Point(5, 30)
        Me.lstIniBackUpName.Name = "lstIniBackUpName"
        Me.lstIniBackUpName.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstIniBackUpName.Size = New System.Drawing.Size(312, 303)
        Me.lstIniBackUpName.TabIndex = 1
        Me.lstIniBackUpName.TabStop = False
        '
        'tpgHelp
        '
        Me.tpgHelp.BackColor = System.Drawing.Color.Silver
        Me.tpgHelp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpgHelp.Controls.Add(Me.btnMovieManual)
        Me.tpgHelp.Controls.Add(Me.lblCurVerNo)
        Me.tpgHelp.Controls.Add(Me.不要)
        Me.tpgHelp.Controls.Add(Me.btnSousahouInsatu)
        Me.tpgHelp.Controls.Add(Me.btnGFToiawase)
        Me.tpgHelp.Controls.Add(Me.btnGFHP)
        Me.tpgHelp.Controls.Add(Me.txtReadMe)
        Me.tpgHelp.Location = New System.Drawing.Point(4, 29)
        Me.tpgHelp.Name = "tpgHelp"
        Me.tpgHelp.Size = New System.Drawing.Size(1173, 820)
        Me.tpgHelp.TabIndex = 9
        Me.tpgHelp.Text = "操作法"
        '
        'btnMovieManual
        '
        Me.btnMovieManual.BackColor = System.Drawing.Color.Blue
        Me.btnMovieManual.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMovieManual.ForeColor = System.Drawing.Color.White
        Me.btnMovieManual.Location = New System.Drawing.Point(267, 428)
        Me.btnMovieManual.Name = "btnMovieManual"
        Me.btnMovieManual.Size = New System.Drawing.Size(142, 28)
        Me.btnMovieManual.TabIndex = 6
        Me.btnMovieManual.Text = "動画を見る"
        Me.btnMovieManual.UseVisualStyleBackColor = False
        Me.btnMovieManual.Visible = False
        '
        'lblCurVerNo
        '
        Me.lblCurVerNo.AutoSize = True
        Me.lblCurVerNo.BackColor = System.Drawing.Color.White
        Me.lblCurVerNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCurVerNo.Location = New System.Drawing.Point(737, 434)
        Me.lblCurVerNo.Name = "lblCurVerNo"
        Me.lblCurVerNo.Size = New System.Drawing.Size(61, 15)
        Me.lblCurVerNo.TabIndex = 5
        Me.lblCurVerNo.Text = "Label5"
        '
        '不要
        '
        Me.不要.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.不要.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.不要.FormattingEnabled = True
        Me.不要.Location = New System.Drawing.Point(947, 68)
        Me.不要.Name = "不要"
        Me.不要.Size = New System.Drawing.Size(49, 15)
        Me.不要.TabIndex = 4
        Me.不要.Visible = False
        '
        'btnSousahouInsatu
        '
        Me.btnSousahouInsatu.BackColor = System.Drawing.Color.Blue
        Me.btnSousahouInsatu.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSousahouInsatu.ForeColor = System.Drawing.Color.White
        Me.btnSousahouInsatu.Location = New System.Drawing.Point(935, 21)
        Me.btnSousahouInsatu.Name = "btnSousahouInsatu"
        Me.btnSousahouInsatu.Size = New System.Drawing.Size(70, 20)
        Me.btnSousahouInsatu.TabIndex = 3
        Me.btnSousahouInsatu.Text = "印刷"
        Me.btnSousahouInsatu.UseVisualStyleBackColor = False
        Me.btnSousahouInsatu.Visible = False
        '
        'btnGFToiawase
        '
        Me.btnGFToiawase.BackColor = System.Drawing.Color.Blue
        Me.btnGFToiawase.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGFToiawase.ForeColor = System.Drawing.Color.White
        Me.btnGFToiawase.Location = New System.Drawing.Point(517, 428)
        Me.btnGFToiawase.Name = "btnGFToiawase"
        Me.btnGFToiawase.Size = New System.Drawing.Size(198, 28)
        Me.btnGFToiawase.TabIndex = 2
        Me.btnGFToiawase.Text = "RalvaNia ホームページ"
        Me.btnGFToiawase.UseVisualStyleBackColor = False
        '
        'btnGFHP
        '
        Me.btnGFHP.BackColor = System.Drawing.Color.Blue
        Me.btnGFHP.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGFHP.ForeColor = System.Drawing.Color.White
        Me.btnGFHP.Location = New System.Drawing.Point(68, 427)
        Me.btnGFHP.Name = "btnGFHP"
        Me.btnGFHP.Size = New System.Drawing.Size(142, 28)
        Me.btnGFHP.TabIndex = 1
        Me.btnGFHP.Text = "詳細マニュアル"
        Me.btnGFHP.UseVisualStyleBackColor = False
        '
        'txtReadMe
        '
        Me.txtReadMe.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtReadMe.Location = New System.Drawing.Point(14, 20)
        Me.txtReadMe.Multiline = True
        Me.txtReadMe.Name = "txtReadMe"
        Me.txtReadMe.Size = New System.Drawing.Size(860, 401)
        Me.txtReadMe.TabIndex = 0
        '
        'tpgEnd
        '
        Me.tpgEnd.BackColor = System.Drawing.Color.Silver
        Me.tpgEnd.Controls.Add(Me.pnlEnd)
        Me.tpgEnd.Location = New System.Drawing.Point(4, 29)
        Me.tpgEnd.Name = "tpgEnd"
        Me.tpgEnd.Size = New System.Drawing.Size(1173, 820)
        Me.tpgEnd.TabIndex = 8
        Me.tpgEnd.Text = " 終了"
        '
        'pnlEnd
        '
        Me.pnlEnd.BackColor = System.Drawing.Color.White
        Me.pnlEnd.Controls.Add(Me.chkSaveDataToDocument)
        Me.pnlEnd.Controls.Add(Me.gbxDevelopComon)
        Me.pnlEnd.Controls.Add(Me.btnTestZZ_B)
        Me.pnlEnd.Controls.Add(Me.txtTestZZ_B)
        Me.pnlEnd.Controls.Add(Me.txtTestZZ_A)
        Me.pnlEnd.Controls.Add(Me.btnTestZZ_A)
        Me.pnlEnd.Controls.Add(Me.lblResult)
        Me.pnlEnd.Controls.Add(Me.btnTableTest)
        Me.pnlEnd.Controls.Add(Me.lblEndNote)
        Me.pnlEnd.Controls.Add(Me.btnUndoAllData)
        Me.pnlEnd.Controls.Add(Me.btnSaveAndEnd)
        Me.pnlEnd.Controls.Add(Me.btnEndCancel)
        Me.pnlEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlEnd.Location = New System.Drawing.Point(0, 0)
        Me.pnlEnd.Name = "pnlEnd"
        Me.pnlEnd.Size = New System.Drawing.Size(893, 236)
        Me.pnlEnd.TabIndex = 0
        '
        'chkSaveDataToDocument
        '
        Me.chkSaveDataToDocument.AutoSize = True
        Me.chkSaveDataToDocument.Location = New System.Drawing.Point(233, 72)
        Me.chkSaveDataToDocument.Name = "chkSaveDataToDocument"
        Me.chkSaveDataToDocument.Size = New System.Drawing.Size(360, 17)
        Me.chkSaveDataToDocument.TabIndex = 15
        Me.chkSaveDataToDocument.Text = "全データをWindows のドキュメントに保存する。"
        Me.chkSaveDataToDocument.UseVisualStyleBackColor = True
        '
        'gbxDevelopComon
        '
        Me.gbxDevelopComon.Controls.Add(Me.btnAddYearToAll)
        Me.gbxDevelopComon.Controls.Add(Me.Label345)
        Me.gbxDevelopComon.Controls.Add(Me.txtAddYearToAll)
        Me.gbxDevelopComon.Controls.Add(Me.Label347)
        Me.gbxDevelopComon.Location = New System.Drawing.Point(50, 111)
        Me.gbxDevelopComon.Name = "gbxDevelopComon"
        Me.gbxDevelopComon.Size = New System.Drawing.Size(652, 77)
        Me.gbxDevelopComon.TabIndex = 14
        Me.gbxDevelopComon.TabStop = False
        Me.gbxDevelopComon.Visible = False
        '
        'btnAddYearToAll
        '
        Me.btnAddYearToAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnAddYearToAll.Location = New System.Drawing.Point(263, 17)
        Me.btnAddYearToAll.Name = "btnAddYearToAll"
        Me.btnAddYearToAll.Size = New System.Drawing.Size(99, 24)
        Me.btnAddYearToAll.TabIndex = 5
        Me.btnAddYearToAll.Text = "プラスする"
        Me.btnAddYearToAll.UseVisualStyleBackColor = False
        '
        'Label345
        '
        Me.Label345.ForeColor = System.Drawing.Color.Blue
        Me.Label345.Location = New System.Drawing.Point(23, 23)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(173, 13)
        Me.Label345.TabIndex = 4
        Me.Label345.Text = "全データのプレイ日付を"
        '
        'txtAddYearToAll
        '
        Me.txtAddYearToAll.Location = New System.Drawing.Point(201, 19)
        Me.txtAddYearToAll.Name = "txtAddYearToAll"
        Me.txtAddYearToAll.Size = New System.Drawing.Size(35, 20)
        Me.txtAddYearToAll.TabIndex = 6
        Me.txtAddYearToAll.Text = "5"
        Me.txtAddYearToAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label347
        '
        Me.Label347.ForeColor = System.Drawing.Color.Blue
        Me.Label347.Location = New System.Drawing.Point(240, 22)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(23, 13)
        Me.Label347.TabIndex = 7
        Me.Label347.Text = "年"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnTestZZ_B
        '
        Me.btnTestZZ_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnTestZZ_B.Location = New System.Drawing.Point(333, 288)
        Me.btnTestZZ_B.Name = "btnTestZZ_B"
        Me.btnTestZZ_B.Size = New System.Drawing.Size(63, 24)
        Me.btnTestZZ_B.TabIndex = 13
        Me.btnTestZZ_B.Text = "TEST_B"
        Me.btnTestZZ_B.UseVisualStyleBackColor = False
        Me.btnTestZZ_B.Visible = False
        '
        'txtTestZZ_B
        '
        Me.txtTestZZ_B.Location = New System.Drawing.Point(525, 288)
        Me.txtTestZZ_B.Name = "txtTestZZ_B"
        Me.txtTestZZ_B.Size = New System.Drawing.Size(86, 20)
        Me.txtTestZZ_B.TabIndex = 12
        Me.txtTestZZ_B.Visible = False
        '
        'txtTestZZ_A
        '
        Me.txtTestZZ_A.Location = New System.Drawing.Point(422, 288)
        Me.txtTestZZ_A.Name = "txtTestZZ_A"
        Me.txtTestZZ_A.Size = New System.Drawing.Size(73, 20)
        Me.txtTestZZ_A.TabIndex = 11
        Me.txtTestZZ_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTestZZ_A.Visible = False
        '
        'btnTestZZ_A
        '
        Me.btnTestZZ_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnTestZZ_A.Location = New System.Drawing.Point(256, 288)
        Me.btnTestZZ_A.Name = "btnTestZZ_A"
        Me.btnTestZZ_A.Size = New System.Drawing.Size(63, 24)
        Me.btnTestZZ_A.TabIndex = 10
        Me.btnTestZZ_A.Text = "TEST_A"
        Me.btnTestZZ_A.UseVisualStyleBackColor = False
        Me.btnTestZZ_A.Visible = False
        '
        'lblResult
        '
        Me.lblResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
