Option Compare Text

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Me.btnJGA_HP.Size = New System.Drawing.Size(100, 20)
        Me.btnJGA_HP.TabIndex = 18
        Me.btnJGA_HP.TabStop = False
        Me.btnJGA_HP.Text = "JGAレート検索"
        Me.btnJGA_HP.UseVisualStyleBackColor = False
        'pnlCiParHdcp1
        Me.pnlCiParHdcp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCiParHdcp1.Controls.Add(Me.btnCiClearHDCP)
        Me.pnlCiParHdcp1.Controls.Add(Me.btnCiClearPar)
        Me.pnlCiParHdcp1.Controls.Add(Me.chkCiDataAuto)
        Me.pnlCiParHdcp1.Controls.Add(Me.pnlCourseNameC2)
        Me.pnlCiParHdcp1.Controls.Add(Me.pnlCourseNameC1)
        Me.pnlCiParHdcp1.Controls.Add(Me.pnlHallNo10To18)
        Me.pnlCiParHdcp1.Controls.Add(Me.pnlParHdcpB)
        Me.pnlCiParHdcp1.Controls.Add(Me.pnlParHdcpA)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label17)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label16)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label15)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label14)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label13)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label12)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label11)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label10)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label9)
        Me.pnlCiParHdcp1.Controls.Add(Me.txtParTotal)
        Me.pnlCiParHdcp1.Controls.Add(Me.txtParTotalB)
        Me.pnlCiParHdcp1.Controls.Add(Me.txtParTotalA)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label7)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label8)
        Me.pnlCiParHdcp1.Controls.Add(Me.lblCiCourseHDCP)
        Me.pnlCiParHdcp1.Controls.Add(Me.Label3)
        Me.pnlCiParHdcp1.Controls.Add(Me.Panel1)
        Me.pnlCiParHdcp1.Controls.Add(Me.pnlHallNo1To9)
        Me.pnlCiParHdcp1.Location = New System.Drawing.Point(2, 146)
        Me.pnlCiParHdcp1.Name = "pnlCiParHdcp1"
        Me.pnlCiParHdcp1.Size = New System.Drawing.Size(325, 204)
        Me.pnlCiParHdcp1.TabIndex = 11
        'btnCiClearHDCP
        Me.btnCiClearHDCP.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCiClearHDCP.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCiClearHDCP.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnCiClearHDCP.Location = New System.Drawing.Point(241, 3)
        Me.btnCiClearHDCP.Name = "btnCiClearHDCP"
        Me.btnCiClearHDCP.Size = New System.Drawing.Size(73, 19)
        Me.btnCiClearHDCP.TabIndex = 162
        Me.btnCiClearHDCP.TabStop = False
        Me.btnCiClearHDCP.Text = "Clear HDCP"
        Me.btnCiClearHDCP.UseVisualStyleBackColor = False
        Me.btnCiClearHDCP.Visible = False
        'btnCiClearPar
        Me.btnCiClearPar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCiClearPar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCiClearPar.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnCiClearPar.Location = New System.Drawing.Point(157, 3)
        Me.btnCiClearPar.Name = "btnCiClearPar"
        Me.btnCiClearPar.Size = New System.Drawing.Size(73, 19)
        Me.btnCiClearPar.TabIndex = 161
        Me.btnCiClearPar.TabStop = False
        Me.btnCiClearPar.Text = "Clear PAR"
        Me.btnCiClearPar.UseVisualStyleBackColor = False
        Me.btnCiClearPar.Visible = False
        'chkCiDataAuto
        Me.chkCiDataAuto.Checked = True
        Me.chkCiDataAuto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCiDataAuto.Location = New System.Drawing.Point(288, 30)
        Me.chkCiDataAuto.Name = "chkCiDataAuto"
        Me.chkCiDataAuto.Size = New System.Drawing.Size(55, 24)
        Me.chkCiDataAuto.TabIndex = 160
        Me.chkCiDataAuto.TabStop = False
        Me.chkCiDataAuto.Text = "自動"
        Me.chkCiDataAuto.Visible = False
        'pnlCourseNameC2
        Me.pnlCourseNameC2.Controls.Add(Me.Label176)
        Me.pnlCourseNameC2.Controls.Add(Me.txtCourseNameC2)
        Me.pnlCourseNameC2.Controls.Add(Me.lblCourseNameB)
        Me.pnlCourseNameC2.Location = New System.Drawing.Point(60, 116)
        Me.pnlCourseNameC2.Name = "pnlCourseNameC2"
        Me.pnlCourseNameC2.Size = New System.Drawing.Size(215, 20)
        Me.pnlCourseNameC2.TabIndex = 159
        'Label176
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label176.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Red
        Me.Label176.Location = New System.Drawing.Point(190, 2)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(25, 15)
        Me.Label176.TabIndex = 156
        Me.Label176.Text = "C2"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtCourseNameC2
        Me.txtCourseNameC2.BackColor = System.Drawing.Color.LightGreen
        Me.txtCourseNameC2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCourseNameC2.Location = New System.Drawing.Point(70, 1)
        Me.txtCourseNameC2.Name = "txtCourseNameC2"
        Me.txtCourseNameC2.Size = New System.Drawing.Size(115, 21)
        Me.txtCourseNameC2.TabIndex = 5
        Me.txtCourseNameC2.TabStop = False
        Me.txtCourseNameC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblCourseNameB
        Me.lblCourseNameB.AutoSize = True
        Me.lblCourseNameB.BackColor = System.Drawing.Color.White
        Me.lblCourseNameB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCourseNameB.ForeColor = System.Drawing.Color.Black
        Me.lblCourseNameB.Location = New System.Drawing.Point(5, 2)
        Me.lblCourseNameB.Name = "lblCourseNameB"
        Me.lblCourseNameB.Size = New System.Drawing.Size(67, 14)
        Me.lblCourseNameB.TabIndex = MaxSlopeRate
        Me.lblCourseNameB.Text = "コース名"
        Me.lblCourseNameB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'pnlCourseNameC1
        Me.pnlCourseNameC1.Controls.Add(Me.Label175)
        Me.pnlCourseNameC1.Controls.Add(Me.txtCourseNameC1)
        Me.pnlCourseNameC1.Controls.Add(Me.lblCourseNameA)
        Me.pnlCourseNameC1.Location = New System.Drawing.Point(60, 27)
        Me.pnlCourseNameC1.Name = "pnlCourseNameC1"
        Me.pnlCourseNameC1.Size = New System.Drawing.Size(215, 20)
        Me.pnlCourseNameC1.TabIndex = 158
        'Label175
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label175.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Red
        Me.Label175.Location = New System.Drawing.Point(190, 1)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(25, 15)
        Me.Label175.TabIndex = MaxSlopeRate
        Me.Label175.Text = "C1"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtCourseNameC1
        Me.txtCourseNameC1.BackColor = System.Drawing.Color.LightGreen
        Me.txtCourseNameC1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCourseNameC1.Location = New System.Drawing.Point(70, -2)
        Me.txtCourseNameC1.Name = "txtCourseNameC1"
        Me.txtCourseNameC1.Size = New System.Drawing.Size(115, 21)
        Me.txtCourseNameC1.TabIndex = 4
        Me.txtCourseNameC1.TabStop = False
        Me.txtCourseNameC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblCourseNameA
        Me.lblCourseNameA.AutoSize = True
        Me.lblCourseNameA.BackColor = System.Drawing.Color.White
        Me.lblCourseNameA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCourseNameA.ForeColor = System.Drawing.Color.Black
        Me.lblCourseNameA.Location = New System.Drawing.Point(5, 2)
        Me.lblCourseNameA.Name = "lblCourseNameA"
        Me.lblCourseNameA.Size = New System.Drawing.Size(67, 14)
        Me.lblCourseNameA.TabIndex = 153
        Me.lblCourseNameA.Text = "コース名"
        Me.lblCourseNameA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'pnlHallNo10To18
        Me.pnlHallNo10To18.Controls.Add(Me.Label18)
        Me.pnlHallNo10To18.Controls.Add(Me.Label19)
        Me.pnlHallNo10To18.Controls.Add(Me.Label20)
        Me.pnlHallNo10To18.Controls.Add(Me.Label21)
        Me.pnlHallNo10To18.Controls.Add(Me.Label22)
        Me.pnlHallNo10To18.Controls.Add(Me.Label23)
        Me.pnlHallNo10To18.Controls.Add(Me.Label24)
        Me.pnlHallNo10To18.Controls.Add(Me.Label25)
        Me.pnlHallNo10To18.Controls.Add(Me.Label26)
        Me.pnlHallNo10To18.Location = New System.Drawing.Point(40, 133)
        Me.pnlHallNo10To18.Name = "pnlHallNo10To18"
        Me.pnlHallNo10To18.Size = New System.Drawing.Size(250, 20)
        Me.pnlHallNo10To18.TabIndex = 157
        'Label18
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Location = New System.Drawing.Point(216, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 15)
        Me.Label18.TabIndex = 84
        Me.Label18.Text = "18"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label19
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Location = New System.Drawing.Point(189, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 15)
        Me.Label19.TabIndex = 83
        Me.Label19.Text = "17"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label20
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Location = New System.Drawing.Point(162, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 15)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "16"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label21
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Location = New System.Drawing.Point(135, 5)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 15)
        Me.Label21.TabIndex = 81
        Me.Label21.Text = "15"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label22
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Location = New System.Drawing.Point(108, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 15)
        Me.Label22.TabIndex = 80
        Me.Label22.Text = "14"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label23
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Location = New System.Drawing.Point(81, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(25, 15)
        Me.Label23.TabIndex = 79
        Me.Label23.Text = "13"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label24
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Location = New System.Drawing.Point(54, 5)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(25, 15)
        Me.Label24.TabIndex = 78
        Me.Label24.Text = "12"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label25
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Location = New System.Drawing.Point(27, 5)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 15)
        Me.Label25.TabIndex = 77
        Me.Label25.Text = "11"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label26
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Location = New System.Drawing.Point(0, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 15)
        Me.Label26.TabIndex = 76
        Me.Label26.Text = "10"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'pnlParHdcpB
        Me.pnlParHdcpB.Location = New System.Drawing.Point(40, 153)
        Me.pnlParHdcpB.Name = "pnlParHdcpB"
        Me.pnlParHdcpB.Size = New System.Drawing.Size(245, 45)
        Me.pnlParHdcpB.TabIndex = 22
        'pnlParHdcpA
        Me.pnlParHdcpA.Location = New System.Drawing.Point(40, 62)
        Me.pnlParHdcpA.Name = "pnlParHdcpA"
        Me.pnlParHdcpA.Size = New System.Drawing.Size(245, 45)
        Me.pnlParHdcpA.TabIndex = 21
        'Label17
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Location = New System.Drawing.Point(261, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 15)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "9"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label16
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Location = New System.Drawing.Point(234, 47)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 15)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "8"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label15
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Location = New System.Drawing.Point(207, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 15)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "7"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label14
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Location = New System.Drawing.Point(180, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 15)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "6"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label13
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Location = New System.Drawing.Point(153, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 15)
        Me.Label13.TabIndex = 71
        Me.Label13.Text = "5"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label12
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Location = New System.Drawing.Point(126, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 15)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "4"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label11
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Location = New System.Drawing.Point(99, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 15)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label10
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Location = New System.Drawing.Point(72, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 15)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label9
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Location = New System.Drawing.Point(48, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 15)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'txtParTotal
        Me.txtParTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtParTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtParTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtParTotal.Location = New System.Drawing.Point(285, 178)
        Me.txtParTotal.Name = "txtParTotal"
        Me.txtParTotal.ReadOnly = True
        Me.txtParTotal.Size = New System.Drawing.Size(30, 21)
        Me.txtParTotal.TabIndex = 65
        Me.txtParTotal.TabStop = False
        Me.txtParTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtParTotal.WordWrap = False
        'txtParTotalB
        Me.txtParTotalB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtParTotalB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtParTotalB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtParTotalB.Location = New System.Drawing.Point(285, 153)
        Me.txtParTotalB.Name = "txtParTotalB"
        Me.txtParTotalB.ReadOnly = True
        Me.txtParTotalB.Size = New System.Drawing.Size(30, 21)
        Me.txtParTotalB.TabIndex = 63
        Me.txtParTotalB.TabStop = False
        Me.txtParTotalB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtParTotalB.WordWrap = False
        'txtParTotalA
        Me.txtParTotalA.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtParTotalA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtParTotalA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtParTotalA.Location = New System.Drawing.Point(285, 62)
        Me.txtParTotalA.Name = "txtParTotalA"
        Me.txtParTotalA.ReadOnly = True
        Me.txtParTotalA.Size = New System.Drawing.Size(30, 21)
        Me.txtParTotalA.TabIndex = 61
        Me.txtParTotalA.TabStop = False
        Me.txtParTotalA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtParTotalA.WordWrap = False
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(5, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 14)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "HDCP"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.DarkGreen
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(10, 158)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 14)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "PAR"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblCiCourseHDCP
        Me.lblCiCourseHDCP.AutoSize = True
        Me.lblCiCourseHDCP.BackColor = System.Drawing.Color.Transparent
        Me.lblCiCourseHDCP.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCiCourseHDCP.ForeColor = System.Drawing.Color.Black
        Me.lblCiCourseHDCP.Location = New System.Drawing.Point(5, 87)
        Me.lblCiCourseHDCP.Name = "lblCiCourseHDCP"
        Me.lblCiCourseHDCP.Size = New System.Drawing.Size(39, 14)
        Me.lblCiCourseHDCP.TabIndex = 29
        Me.lblCiCourseHDCP.Text = "HDCP"
        Me.lblCiCourseHDCP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.DarkGreen
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(10, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 14)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "PAR"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel1
        Me.Panel1.Controls.Add(Me.rbtn27Hall)
        Me.Panel1.Controls.Add(Me.rbtn18Hall)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Location = New System.Drawing.Point(0, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(55, 41)
        Me.Panel1.TabIndex = 2
        'rbtn27Hall
        Me.rbtn27Hall.Location = New System.Drawing.Point(4, 21)
        Me.rbtn27Hall.Name = "rbtn27Hall"
        Me.rbtn27Hall.Size = New System.Drawing.Size(50, 17)
        Me.rbtn27Hall.TabIndex = 1
        Me.rbtn27Hall.Text = "27H"
        'rbtn18Hall
        Me.rbtn18Hall.Checked = True
        Me.rbtn18Hall.Location = New System.Drawing.Point(4, 1)
        Me.rbtn18Hall.Name = "rbtn18Hall"
        Me.rbtn18Hall.Size = New System.Drawing.Size(50, 16)
        Me.rbtn18Hall.TabIndex = 0
        Me.rbtn18Hall.TabStop = True
        Me.rbtn18Hall.Text = "18H"
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Blue
        Me.Label74.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(8, 160)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(31, 14)
        Me.Label74.TabIndex = 58
        Me.Label74.Text = "PAR"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'pnlHallNo1To9
        Me.pnlHallNo1To9.Controls.Add(Me.Label28)
        Me.pnlHallNo1To9.Controls.Add(Me.Label29)
        Me.pnlHallNo1To9.Controls.Add(Me.Label30)
        Me.pnlHallNo1To9.Controls.Add(Me.Label31)
        Me.pnlHallNo1To9.Controls.Add(Me.Label32)
        Me.pnlHallNo1To9.Controls.Add(Me.Label33)
        Me.pnlHallNo1To9.Controls.Add(Me.Label34)
        Me.pnlHallNo1To9.Controls.Add(Me.Label35)
        Me.pnlHallNo1To9.Controls.Add(Me.Label36)
        Me.pnlHallNo1To9.Location = New System.Drawing.Point(295, 111)
        Me.pnlHallNo1To9.Name = "pnlHallNo1To9"
        Me.pnlHallNo1To9.Size = New System.Drawing.Size(250, 20)
        Me.pnlHallNo1To9.TabIndex = 156
        'Label28
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Location = New System.Drawing.Point(221, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 15)
        Me.Label28.TabIndex = 84
        Me.Label28.Text = "9"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label29
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Location = New System.Drawing.Point(194, 5)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 15)
        Me.Label29.TabIndex = 83
        Me.Label29.Text = "8"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label30
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Location = New System.Drawing.Point(167, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 15)
        Me.Label30.TabIndex = 82
        Me.Label30.Text = "7"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label31
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Location = New System.Drawing.Point(140, 5)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 15)
        Me.Label31.TabIndex = 81
        Me.Label31.Text = "6"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label32
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Location = New System.Drawing.Point(113, 5)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 15)
        Me.Label32.TabIndex = 80
        Me.Label32.Text = "5"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label33
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Location = New System.Drawing.Point(86, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(20, 15)
        Me.Label33.TabIndex = 79
        Me.Label33.Text = "4"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label34
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Location = New System.Drawing.Point(59, 5)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 15)
        Me.Label34.TabIndex = 78
        Me.Label34.Text = "3"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label35
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Location = New System.Drawing.Point(32, 5)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 15)
        Me.Label35.TabIndex = 77
        Me.Label35.Text = "2"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label36
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Location = New System.Drawing.Point(5, 5)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 15)
        Me.Label36.TabIndex = 76
        Me.Label36.Text = "1"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'pnlCiClubInfo
        Me.pnlCiClubInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCiClubInfo.Controls.Add(Me.Label66)
        Me.pnlCiClubInfo.Controls.Add(Me.txtCiClubMemo)
        Me.pnlCiClubInfo.Controls.Add(Me.lblCiOldCourseName)
        Me.pnlCiClubInfo.Controls.Add(Me.chkCiDisableClub)
        Me.pnlCiClubInfo.Controls.Add(Me.btnCiClubHP)
        Me.pnlCiClubInfo.Controls.Add(Me.Label288)
        Me.pnlCiClubInfo.Controls.Add(Me.txtClubNote)
        Me.pnlCiClubInfo.Controls.Add(Me.Label72)
        Me.pnlCiClubInfo.Controls.Add(Me.txtClubHomePage)
        Me.pnlCiClubInfo.Controls.Add(Me.txtClubFax)
        Me.pnlCiClubInfo.Controls.Add(Me.Label69)
        Me.pnlCiClubInfo.Controls.Add(Me.txtClubTel)
        Me.pnlCiClubInfo.Controls.Add(Me.Label68)
        Me.pnlCiClubInfo.Controls.Add(Me.txtClubYuubin)
        Me.pnlCiClubInfo.Controls.Add(Me.Label67)
        Me.pnlCiClubInfo.Controls.Add(Me.txtClubAddress)
        Me.pnlCiClubInfo.Controls.Add(Me.lblCiAddress)
        Me.pnlCiClubInfo.Location = New System.Drawing.Point(332, 68)
        Me.pnlCiClubInfo.Name = "pnlCiClubInfo"
        Me.pnlCiClubInfo.Size = New System.Drawing.Size(360, 185)
        Me.pnlCiClubInfo.TabIndex = 13
        'Label66
        Me.Label66.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!)
        Me.Label66.Location = New System.Drawing.Point(2, 140)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(16, 25)
        Me.Label66.TabIndex = 115
        Me.Label66.Text = "メモ"
        'txtCiClubMemo
        Me.txtCiClubMemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCiClubMemo.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!)
        Me.txtCiClubMemo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCiClubMemo.Location = New System.Drawing.Point(21, 125)
        Me.txtCiClubMemo.Multiline = True
        Me.txtCiClubMemo.Name = "txtCiClubMemo"
        Me.txtCiClubMemo.Size = New System.Drawing.Size(331, 55)
        Me.txtCiClubMemo.TabIndex = 114
        Me.txtCiClubMemo.TabStop = False
        'lblCiOldCourseName
        Me.lblCiOldCourseName.AutoSize = True
        Me.lblCiOldCourseName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCiOldCourseName.Location = New System.Drawing.Point(3, 111)
        Me.lblCiOldCourseName.Name = "lblCiOldCourseName"
        Me.lblCiOldCourseName.Size = New System.Drawing.Size(31, 12)
        Me.lblCiOldCourseName.TabIndex = 113
        Me.lblCiOldCourseName.Text = "旧名"
        'chkCiDisableClub
        Me.chkCiDisableClub.AutoSize = True
        Me.chkCiDisableClub.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkCiDisableClub.Location = New System.Drawing.Point(242, 3)
        Me.chkCiDisableClub.Name = "chkCiDisableClub"
        Me.chkCiDisableClub.Size = New System.Drawing.Size(102, 16)
        Me.chkCiDisableClub.TabIndex = 112
        Me.chkCiDisableClub.TabStop = False
        Me.chkCiDisableClub.Text = "閉鎖ゴルフ場"
        Me.chkCiDisableClub.UseVisualStyleBackColor = True
        'btnCiClubHP
        Me.btnCiClubHP.BackColor = System.Drawing.Color.DarkGreen
        Me.btnCiClubHP.ForeColor = System.Drawing.Color.White
        Me.btnCiClubHP.Location = New System.Drawing.Point(0, 65)
        Me.btnCiClubHP.Name = "btnCiClubHP"
        Me.btnCiClubHP.Size = New System.Drawing.Size(46, 21)
        Me.btnCiClubHP.TabIndex = 111
        Me.btnCiClubHP.TabStop = False
        Me.btnCiClubHP.Text = "H.P"
        Me.btnCiClubHP.UseVisualStyleBackColor = False
        'Label288
        Me.Label288.AutoSize = True
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label288.ForeColor = System.Drawing.Color.Black
        Me.Label288.Location = New System.Drawing.Point(135, 3)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(82, 14)
        Me.Label288.TabIndex = 13
        Me.Label288.Text = "クラブ情報"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtClubNote
        Me.txtClubNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClubNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtClubNote.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtClubNote.Location = New System.Drawing.Point(26, 88)
        Me.txtClubNote.Name = "txtClubNote"
        Me.txtClubNote.Size = New System.Drawing.Size(323, 19)
        Me.txtClubNote.TabIndex = 12
        Me.txtClubNote.TabStop = False
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(1, 91)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 14)
        Me.Label72.TabIndex = 12
        Me.Label72.Text = "註"
        'txtClubHomePage
        Me.txtClubHomePage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClubHomePage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtClubHomePage.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtClubHomePage.Location = New System.Drawing.Point(47, 66)
        Me.txtClubHomePage.Name = "txtClubHomePage"
        Me.txtClubHomePage.Size = New System.Drawing.Size(303, 19)
        Me.txtClubHomePage.TabIndex = 11
        Me.txtClubHomePage.TabStop = False
        'txtClubFax
        Me.txtClubFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClubFax.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtClubFax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtClubFax.Location = New System.Drawing.Point(225, 44)
        Me.txtClubFax.Name = "txtClubFax"
        Me.txtClubFax.Size = New System.Drawing.Size(125, 19)
        Me.txtClubFax.TabIndex = 10
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(195, 47)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(31, 14)
        Me.Label69.TabIndex = 6
        Me.Label69.Text = "FAX"
        'txtClubTel
        Me.txtClubTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClubTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtClubTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtClubTel.Location = New System.Drawing.Point(35, 44)
        Me.txtClubTel.Name = "txtClubTel"
        Me.txtClubTel.Size = New System.Drawing.Size(140, 19)
        Me.txtClubTel.TabIndex = 9
        Me.txtClubTel.Text = "000-000-0000"
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Silver
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(5, 47)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(31, 14)
        Me.Label68.TabIndex = 4
        Me.Label68.Text = "TEL"
        'txtClubYuubin
        Me.txtClubYuubin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClubYuubin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtClubYuubin.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtClubYuubin.Location = New System.Drawing.Point(35, 1)
        Me.txtClubYuubin.MaxLength = 8
        Me.txtClubYuubin.Name = "txtClubYuubin"
        Me.txtClubYuubin.Size = New System.Drawing.Size(74, 19)
        Me.txtClubYuubin.TabIndex = 7
        Me.txtClubYuubin.Text = "000-0000"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(15, 3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 14)
        Me.Label67.TabIndex = 2
        Me.Label67.Text = "〒"
        'txtClubAddress
        Me.txtClubAddress.BackColor = System.Drawing.Color.LightGreen
        Me.txtClubAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClubAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtClubAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtClubAddress.Location = New System.Drawing.Point(38, 22)
        Me.txtClubAddress.Name = "txtClubAddress"
        Me.txtClubAddress.Size = New System.Drawing.Size(312, 19)
        Me.txtClubAddress.TabIndex = 8
        'lblCiAddress
        Me.lblCiAddress.BackColor = System.Drawing.Color.DarkGreen
        Me.lblCiAddress.ForeColor = System.Drawing.Color.White
        Me.lblCiAddress.Location = New System.Drawing.Point(0, 23)
        Me.lblCiAddress.Name = "lblCiAddress"
        Me.lblCiAddress.Size = New System.Drawing.Size(37, 18)
        Me.lblCiAddress.TabIndex = 0
        Me.lblCiAddress.Text = "住所"
        Me.lblCiAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'pnlCiRate
        Me.pnlCiRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCiRate.Controls.Add(Me.gbxRateShift)
        Me.pnlCiRate.Controls.Add(Me.pnlSlpG2Course)
        Me.pnlCiRate.Controls.Add(Me.pnlSlpGreen2)
        Me.pnlCiRate.Controls.Add(Me.pnlSlpG1Course)
        Me.pnlCiRate.Controls.Add(Me.pnlSlpGreen)
        Me.pnlCiRate.Controls.Add(Me.pnlRateG2Course)
        Me.pnlCiRate.Controls.Add(Me.lblTeeName)
        Me.pnlCiRate.Controls.Add(Me.pnlRateGreen2)
        Me.pnlCiRate.Controls.Add(Me.pnlRateG1Course)
        Me.pnlCiRate.Controls.Add(Me.txtTeeName3)
        Me.pnlCiRate.Controls.Add(Me.txtTeeName2)
        Me.pnlCiRate.Controls.Add(Me.txtTeeName1)
        Me.pnlCiRate.Controls.Add(Me.txtTeeName0)
        Me.pnlCiRate.Controls.Add(Me.pnlRateGreen)
        Me.pnlCiRate.Location = New System.Drawing.Point(332, 290)
        Me.pnlCiRate.Name = "pnlCiRate"
        Me.pnlCiRate.Size = New System.Drawing.Size(620, 158)
        Me.pnlCiRate.TabIndex = 20
        'gbxRateShift
        Me.gbxRateShift.Controls.Add(Me.btnRateShiftDown)
        Me.gbxRateShift.Controls.Add(Me.btnRateShiftUp)
        Me.gbxRateShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbxRateShift.Location = New System.Drawing.Point(7, 133)
        Me.gbxRateShift.Name = "gbxRateShift"
        Me.gbxRateShift.Size = New System.Drawing.Size(69, 22)
        Me.gbxRateShift.TabIndex = 73
        Me.gbxRateShift.TabStop = False
        Me.gbxRateShift.Visible = False
        'btnRateShiftDown
        Me.btnRateShiftDown.BackColor = System.Drawing.Color.White
        Me.btnRateShiftDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRateShiftDown.Location = New System.Drawing.Point(41, 3)
        Me.btnRateShiftDown.Name = "btnRateShiftDown"
        Me.btnRateShiftDown.Size = New System.Drawing.Size(22, 21)
        Me.btnRateShiftDown.TabIndex = 34
        Me.btnRateShiftDown.TabStop = False
        Me.btnRateShiftDown.Text = "↓"
        Me.btnRateShiftDown.UseVisualStyleBackColor = False
        'btnRateShiftUp
        Me.btnRateShiftUp.BackColor = System.Drawing.Color.White
        Me.btnRateShiftUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRateShiftUp.Location = New System.Drawing.Point(2, 3)
        Me.btnRateShiftUp.Name = "btnRateShiftUp"
        Me.btnRateShiftUp.Size = New System.Drawing.Size(22, 21)
        Me.btnRateShiftUp.TabIndex = 33
        Me.btnRateShiftUp.TabStop = False
        Me.btnRateShiftUp.Text = "↑"
        Me.btnRateShiftUp.UseVisualStyleBackColor = False
        'pnlSlpG2Course
        Me.pnlSlpG2Course.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlSlpG2Course.Controls.Add(Me.lblSlpG2C13)
        Me.pnlSlpG2Course.Controls.Add(Me.lblSlpG2C12)
        Me.pnlSlpG2Course.Controls.Add(Me.lblSlpG2C23)
        Me.pnlSlpG2Course.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlSlpG2Course.Location = New System.Drawing.Point(497, 139)
        Me.pnlSlpG2Course.Name = "pnlSlpG2Course"
        Me.pnlSlpG2Course.Size = New System.Drawing.Size(118, 15)
        Me.pnlSlpG2Course.TabIndex = 21
        'lblSlpG2C13
        Me.lblSlpG2C13.AutoSize = True
        Me.lblSlpG2C13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSlpG2C13.ForeColor = System.Drawing.Color.Red
        Me.lblSlpG2C13.Location = New System.Drawing.Point(45, 0)
        Me.lblSlpG2C13.Name = "lblSlpG2C13"
        Me.lblSlpG2C13.Size = New System.Drawing.Size(31, 13)
        Me.lblSlpG2C13.TabIndex = 16
        Me.lblSlpG2C13.Text = "C13"
        'lblSlpG2C12
        Me.lblSlpG2C12.AutoSize = True
        Me.lblSlpG2C12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSlpG2C12.ForeColor = System.Drawing.Color.Red
        Me.lblSlpG2C12.Location = New System.Drawing.Point(7, 0)
        Me.lblSlpG2C12.Name = "lblSlpG2C12"
        Me.lblSlpG2C12.Size = New System.Drawing.Size(31, 13)
        Me.lblSlpG2C12.TabIndex = 15
        Me.lblSlpG2C12.Text = "C12"
        'lblSlpG2C23
        Me.lblSlpG2C23.AutoSize = True
        Me.lblSlpG2C23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSlpG2C23.ForeColor = System.Drawing.Color.Red
        Me.lblSlpG2C23.Location = New System.Drawing.Point(84, 0)
        Me.lblSlpG2C23.Name = "lblSlpG2C23"
        Me.lblSlpG2C23.Size = New System.Drawing.Size(31, 13)
        Me.lblSlpG2C23.TabIndex = 17
        Me.lblSlpG2C23.Text = "C23"
        'pnlSlpGreen2
        Me.pnlSlpGreen2.BackColor = System.Drawing.Color.Ivory
        Me.pnlSlpGreen2.Controls.Add(Me.Label98)
        Me.pnlSlpGreen2.Controls.Add(Me.pnlSlpG2C23)
        Me.pnlSlpGreen2.Controls.Add(Me.pnlSlpG2C13)
        Me.pnlSlpGreen2.Controls.Add(Me.pnlSlpG2C12)
        Me.pnlSlpGreen2.Controls.Add(Me.lblSlpG2)
        Me.pnlSlpGreen2.Location = New System.Drawing.Point(496, 1)
        Me.pnlSlpGreen2.Name = "pnlSlpGreen2"
        Me.pnlSlpGreen2.Size = New System.Drawing.Size(118, 135)
        Me.pnlSlpGreen2.TabIndex = 20
        'Label98
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(2, 4)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(47, 13)
        Me.Label98.TabIndex = 11
        Me.Label98.Text = "Slope"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'pnlSlpG2C23
        Me.pnlSlpG2C23.BackColor = System.Drawing.Color.Transparent
        Me.pnlSlpG2C23.Location = New System.Drawing.Point(81, 21)
        Me.pnlSlpG2C23.Name = "pnlSlpG2C23"
        Me.pnlSlpG2C23.Size = New System.Drawing.Size(33, 111)
        Me.pnlSlpG2C23.TabIndex = 10
        'pnlSlpG2C13
        Me.pnlSlpG2C13.BackColor = System.Drawing.Color.Transparent
        Me.pnlSlpG2C13.Location = New System.Drawing.Point(44, 21)
        Me.pnlSlpG2C13.Name = "pnlSlpG2C13"
        Me.pnlSlpG2C13.Size = New System.Drawing.Size(33, 111)
        Me.pnlSlpG2C13.TabIndex = 9
        'pnlSlpG2C12
        Me.pnlSlpG2C12.BackColor = System.Drawing.Color.Transparent
        Me.pnlSlpG2C12.Location = New System.Drawing.Point(7, 21)
        Me.pnlSlpG2C12.Name = "pnlSlpG2C12"
        Me.pnlSlpG2C12.Size = New System.Drawing.Size(33, 111)
        Me.pnlSlpG2C12.TabIndex = 8
        'lblSlpG2
        Me.lblSlpG2.AutoSize = True
        Me.lblSlpG2.BackColor = System.Drawing.Color.Transparent
        Me.lblSlpG2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSlpG2.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSlpG2.Location = New System.Drawing.Point(47, 2)
        Me.lblSlpG2.Name = "lblSlpG2"
        Me.lblSlpG2.Size = New System.Drawing.Size(23, 13)
        Me.lblSlpG2.TabIndex = 1
        Me.lblSlpG2.Text = "G2"
        Me.lblSlpG2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'pnlSlpG1Course
        Me.pnlSlpG1Course.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlSlpG1Course.Controls.Add(Me.lblSlpG1C23)
        Me.pnlSlpG1Course.Controls.Add(Me.lblSlpG1C13)
        Me.pnlSlpG1Course.Controls.Add(Me.lblSlpG1C12)
        Me.pnlSlpG1Course.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlSlpG1Course.Location = New System.Drawing.Point(369, 139)
        Me.pnlSlpG1Course.Name = "pnlSlpG1Course"
        Me.pnlSlpG1Course.Size = New System.Drawing.Size(118, 15)
        Me.pnlSlpG1Course.TabIndex = 19
        'lblSlpG1C23
        Me.lblSlpG1C23.AutoSize = True
        Me.lblSlpG1C23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSlpG1C23.ForeColor = System.Drawing.Color.Red
        Me.lblSlpG1C23.Location = New System.Drawing.Point(87, 0)
        Me.lblSlpG1C23.Name = "lblSlpG1C23"
        Me.lblSlpG1C23.Size = New System.Drawing.Size(31, 13)
        Me.lblSlpG1C23.TabIndex = 14
        Me.lblSlpG1C23.Text = "C23"
        'lblSlpG1C13
        Me.lblSlpG1C13.AutoSize = True
        Me.lblSlpG1C13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSlpG1C13.ForeColor = System.Drawing.Color.Red
        Me.lblSlpG1C13.Location = New System.Drawing.Point(48, 0)
        Me.lblSlpG1C13.Name = "lblSlpG1C13"
        Me.lblSlpG1C13.Size = New System.Drawing.Size(31, 13)
        Me.lblSlpG1C13.TabIndex = 13
        Me.lblSlpG1C13.Text = "C13"
        'lblSlpG1C12
        Me.lblSlpG1C12.AutoSize = True
        Me.lblSlpG1C12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSlpG1C12.ForeColor = System.Drawing.Color.Red
        Me.lblSlpG1C12.Location = New System.Drawing.Point(9, 0)
        Me.lblSlpG1C12.Name = "lblSlpG1C12"
        Me.lblSlpG1C12.Size = New System.Drawing.Size(31, 13)
    End Sub

#End Region

End Class
