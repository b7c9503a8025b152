Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region "コントロール配置(InitializeComponent)"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Me.lblSlpG1C12.TabIndex = 12
        Me.lblSlpG1C12.Text = "C12"
        '
        'pnlSlpGreen
        '
        Me.pnlSlpGreen.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlSlpGreen.Controls.Add(Me.Label179)
        Me.pnlSlpGreen.Controls.Add(Me.lblSlpG1)
        Me.pnlSlpGreen.Controls.Add(Me.pnlSlpG1C13)
        Me.pnlSlpGreen.Controls.Add(Me.pnlSlpG1C12)
        Me.pnlSlpGreen.Controls.Add(Me.pnlSlpG1C23)
        Me.pnlSlpGreen.Location = New System.Drawing.Point(371, 1)
        Me.pnlSlpGreen.Name = "pnlSlpGreen"
        Me.pnlSlpGreen.Size = New System.Drawing.Size(120, 135)
        Me.pnlSlpGreen.TabIndex = 18
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(2, 4)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(47, 13)
        Me.Label179.TabIndex = 8
        Me.Label179.Text = "Slope"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlpG1
        '
        Me.lblSlpG1.AutoSize = True
        Me.lblSlpG1.BackColor = System.Drawing.Color.Transparent
        Me.lblSlpG1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSlpG1.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSlpG1.Location = New System.Drawing.Point(47, 2)
        Me.lblSlpG1.Name = "lblSlpG1"
        Me.lblSlpG1.Size = New System.Drawing.Size(23, 13)
        Me.lblSlpG1.TabIndex = 0
        Me.lblSlpG1.Text = "G1"
        Me.lblSlpG1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSlpG1C13
        '
        Me.pnlSlpG1C13.BackColor = System.Drawing.Color.Transparent
        Me.pnlSlpG1C13.Location = New System.Drawing.Point(44, 21)
        Me.pnlSlpG1C13.Name = "pnlSlpG1C13"
        Me.pnlSlpG1C13.Size = New System.Drawing.Size(33, 111)
        Me.pnlSlpG1C13.TabIndex = 6
        '
        'pnlSlpG1C12
        '
        Me.pnlSlpG1C12.BackColor = System.Drawing.Color.Transparent
        Me.pnlSlpG1C12.Location = New System.Drawing.Point(7, 21)
        Me.pnlSlpG1C12.Name = "pnlSlpG1C12"
        Me.pnlSlpG1C12.Size = New System.Drawing.Size(33, 111)
        Me.pnlSlpG1C12.TabIndex = 5
        '
        'pnlSlpG1C23
        '
        Me.pnlSlpG1C23.BackColor = System.Drawing.Color.Transparent
        Me.pnlSlpG1C23.Location = New System.Drawing.Point(82, 21)
        Me.pnlSlpG1C23.Name = "pnlSlpG1C23"
        Me.pnlSlpG1C23.Size = New System.Drawing.Size(33, 111)
        Me.pnlSlpG1C23.TabIndex = 7
        '
        'pnlRateG2Course
        '
        Me.pnlRateG2Course.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlRateG2Course.Controls.Add(Me.lblG2C13)
        Me.pnlRateG2Course.Controls.Add(Me.lblG2C12)
        Me.pnlRateG2Course.Controls.Add(Me.lblG2C23)
        Me.pnlRateG2Course.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlRateG2Course.Location = New System.Drawing.Point(224, 139)
        Me.pnlRateG2Course.Name = "pnlRateG2Course"
        Me.pnlRateG2Course.Size = New System.Drawing.Size(130, 15)
        Me.pnlRateG2Course.TabIndex = 17
        '
        'lblG2C13
        '
        Me.lblG2C13.AutoSize = True
        Me.lblG2C13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG2C13.ForeColor = System.Drawing.Color.Red
        Me.lblG2C13.Location = New System.Drawing.Point(51, 0)
        Me.lblG2C13.Name = "lblG2C13"
        Me.lblG2C13.Size = New System.Drawing.Size(31, 13)
        Me.lblG2C13.TabIndex = 16
        Me.lblG2C13.Text = "C13"
        '
        'lblG2C12
        '
        Me.lblG2C12.AutoSize = True
        Me.lblG2C12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG2C12.ForeColor = System.Drawing.Color.Red
        Me.lblG2C12.Location = New System.Drawing.Point(6, 0)
        Me.lblG2C12.Name = "lblG2C12"
        Me.lblG2C12.Size = New System.Drawing.Size(31, 13)
        Me.lblG2C12.TabIndex = 15
        Me.lblG2C12.Text = "C12"
        '
        'lblG2C23
        '
        Me.lblG2C23.AutoSize = True
        Me.lblG2C23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG2C23.ForeColor = System.Drawing.Color.Red
        Me.lblG2C23.Location = New System.Drawing.Point(95, 0)
        Me.lblG2C23.Name = "lblG2C23"
        Me.lblG2C23.Size = New System.Drawing.Size(31, 13)
        Me.lblG2C23.TabIndex = 17
        Me.lblG2C23.Text = "C23"
        '
        'lblTeeName
        '
        Me.lblTeeName.AutoSize = True
        Me.lblTeeName.BackColor = System.Drawing.Color.Transparent
        Me.lblTeeName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblTeeName.ForeColor = System.Drawing.Color.Black
        Me.lblTeeName.Location = New System.Drawing.Point(22, 4)
        Me.lblTeeName.Name = "lblTeeName"
        Me.lblTeeName.Size = New System.Drawing.Size(31, 14)
        Me.lblTeeName.TabIndex = 16
        Me.lblTeeName.Text = "Tee"
        Me.lblTeeName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRateGreen2
        '
        Me.pnlRateGreen2.BackColor = System.Drawing.Color.Ivory
        Me.pnlRateGreen2.Controls.Add(Me.Label77)
        Me.pnlRateGreen2.Controls.Add(Me.pnlRateG2C23)
        Me.pnlRateGreen2.Controls.Add(Me.pnlRateG2C13)
        Me.pnlRateGreen2.Controls.Add(Me.pnlRateG2C12)
        Me.pnlRateGreen2.Controls.Add(Me.lblRateG2)
        Me.pnlRateGreen2.Location = New System.Drawing.Point(224, 1)
        Me.pnlRateGreen2.Name = "pnlRateGreen2"
        Me.pnlRateGreen2.Size = New System.Drawing.Size(135, 135)
        Me.pnlRateGreen2.TabIndex = 14
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(3, 4)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(39, 13)
        Me.Label77.TabIndex = 11
        Me.Label77.Text = "Rate"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRateG2C23
        '
        Me.pnlRateG2C23.BackColor = System.Drawing.Color.Transparent
        Me.pnlRateG2C23.Location = New System.Drawing.Point(91, 21)
        Me.pnlRateG2C23.Name = "pnlRateG2C23"
        Me.pnlRateG2C23.Size = New System.Drawing.Size(40, 111)
        Me.pnlRateG2C23.TabIndex = 10
        '
        'pnlRateG2C13
        '
        Me.pnlRateG2C13.BackColor = System.Drawing.Color.Transparent
        Me.pnlRateG2C13.Location = New System.Drawing.Point(47, 21)
        Me.pnlRateG2C13.Name = "pnlRateG2C13"
        Me.pnlRateG2C13.Size = New System.Drawing.Size(40, 111)
        Me.pnlRateG2C13.TabIndex = 9
        '
        'pnlRateG2C12
        '
        Me.pnlRateG2C12.BackColor = System.Drawing.Color.Transparent
        Me.pnlRateG2C12.Location = New System.Drawing.Point(3, 21)
        Me.pnlRateG2C12.Name = "pnlRateG2C12"
        Me.pnlRateG2C12.Size = New System.Drawing.Size(40, 111)
        Me.pnlRateG2C12.TabIndex = 8
        '
        'lblRateG2
        '
        Me.lblRateG2.AutoSize = True
        Me.lblRateG2.BackColor = System.Drawing.Color.Transparent
        Me.lblRateG2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRateG2.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblRateG2.Location = New System.Drawing.Point(44, 2)
        Me.lblRateG2.Name = "lblRateG2"
        Me.lblRateG2.Size = New System.Drawing.Size(23, 13)
        Me.lblRateG2.TabIndex = 1
        Me.lblRateG2.Text = "G2"
        Me.lblRateG2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRateG1Course
        '
        Me.pnlRateG1Course.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlRateG1Course.Controls.Add(Me.lblG1C23)
        Me.pnlRateG1Course.Controls.Add(Me.lblG1C13)
        Me.pnlRateG1Course.Controls.Add(Me.lblG1C12)
        Me.pnlRateG1Course.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlRateG1Course.Location = New System.Drawing.Point(84, 139)
        Me.pnlRateG1Course.Name = "pnlRateG1Course"
        Me.pnlRateG1Course.Size = New System.Drawing.Size(130, 15)
        Me.pnlRateG1Course.TabIndex = 13
        '
        'lblG1C23
        '
        Me.lblG1C23.AutoSize = True
        Me.lblG1C23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG1C23.ForeColor = System.Drawing.Color.Red
        Me.lblG1C23.Location = New System.Drawing.Point(94, 0)
        Me.lblG1C23.Name = "lblG1C23"
        Me.lblG1C23.Size = New System.Drawing.Size(31, 13)
        Me.lblG1C23.TabIndex = 14
        Me.lblG1C23.Text = "C23"
        '
        'lblG1C13
        '
        Me.lblG1C13.AutoSize = True
        Me.lblG1C13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG1C13.ForeColor = System.Drawing.Color.Red
        Me.lblG1C13.Location = New System.Drawing.Point(51, 0)
        Me.lblG1C13.Name = "lblG1C13"
        Me.lblG1C13.Size = New System.Drawing.Size(31, 13)
        Me.lblG1C13.TabIndex = 13
        Me.lblG1C13.Text = "C13"
        '
        'lblG1C12
        '
        Me.lblG1C12.AutoSize = True
        Me.lblG1C12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG1C12.ForeColor = System.Drawing.Color.Red
        Me.lblG1C12.Location = New System.Drawing.Point(3, 0)
        Me.lblG1C12.Name = "lblG1C12"
        Me.lblG1C12.Size = New System.Drawing.Size(31, 13)
        Me.lblG1C12.TabIndex = 12
        Me.lblG1C12.Text = "C12"
        '
        'txtTeeName3
        '
        Me.txtTeeName3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTeeName3.Location = New System.Drawing.Point(3, 113)
        Me.txtTeeName3.Name = "txtTeeName3"
        Me.txtTeeName3.Size = New System.Drawing.Size(80, 21)
        Me.txtTeeName3.TabIndex = 4
        Me.txtTeeName3.TabStop = False
        '
        'txtTeeName2
        '
        Me.txtTeeName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTeeName2.Location = New System.Drawing.Point(3, 83)
        Me.txtTeeName2.Name = "txtTeeName2"
        Me.txtTeeName2.Size = New System.Drawing.Size(80, 21)
        Me.txtTeeName2.TabIndex = 3
        Me.txtTeeName2.TabStop = False
        '
        'txtTeeName1
        '
        Me.txtTeeName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTeeName1.Location = New System.Drawing.Point(3, 53)
        Me.txtTeeName1.Name = "txtTeeName1"
        Me.txtTeeName1.Size = New System.Drawing.Size(80, 21)
        Me.txtTeeName1.TabIndex = 2
        Me.txtTeeName1.TabStop = False
        Me.txtTeeName1.Text = "レギユラー"
        '
        'txtTeeName0
        '
        Me.txtTeeName0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTeeName0.Location = New System.Drawing.Point(3, 24)
        Me.txtTeeName0.Name = "txtTeeName0"
        Me.txtTeeName0.Size = New System.Drawing.Size(80, 21)
        Me.txtTeeName0.TabIndex = 1
        Me.txtTeeName0.TabStop = False
        '
        'pnlRateGreen
        '
        Me.pnlRateGreen.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlRateGreen.Controls.Add(Me.Label76)
        Me.pnlRateGreen.Controls.Add(Me.lblRateG1)
        Me.pnlRateGreen.Controls.Add(Me.pnlRateG1C13)
        Me.pnlRateGreen.Controls.Add(Me.pnlRateG1C12)
        Me.pnlRateGreen.Controls.Add(Me.pnlRateG1C23)
        Me.pnlRateGreen.Location = New System.Drawing.Point(84, 1)
        Me.pnlRateGreen.Name = "pnlRateGreen"
        Me.pnlRateGreen.Size = New System.Drawing.Size(135, 135)
        Me.pnlRateGreen.TabIndex = 0
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(3, 4)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(39, 13)
        Me.Label76.TabIndex = 8
        Me.Label76.Text = "Rate"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRateG1
        '
        Me.lblRateG1.AutoSize = True
        Me.lblRateG1.BackColor = System.Drawing.Color.Transparent
        Me.lblRateG1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRateG1.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblRateG1.Location = New System.Drawing.Point(44, 2)
        Me.lblRateG1.Name = "lblRateG1"
        Me.lblRateG1.Size = New System.Drawing.Size(23, 13)
        Me.lblRateG1.TabIndex = 0
        Me.lblRateG1.Text = "G1"
        Me.lblRateG1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlRateG1C13
        '
        Me.pnlRateG1C13.BackColor = System.Drawing.Color.Transparent
        Me.pnlRateG1C13.Location = New System.Drawing.Point(47, 21)
        Me.pnlRateG1C13.Name = "pnlRateG1C13"
        Me.pnlRateG1C13.Size = New System.Drawing.Size(40, 111)
        Me.pnlRateG1C13.TabIndex = 6
        '
        'pnlRateG1C12
        '
        Me.pnlRateG1C12.BackColor = System.Drawing.Color.Transparent
        Me.pnlRateG1C12.Location = New System.Drawing.Point(3, 21)
        Me.pnlRateG1C12.Name = "pnlRateG1C12"
        Me.pnlRateG1C12.Size = New System.Drawing.Size(40, 111)
        Me.pnlRateG1C12.TabIndex = 5
        '
        'pnlRateG1C23
        '
        Me.pnlRateG1C23.BackColor = System.Drawing.Color.Transparent
        Me.pnlRateG1C23.Location = New System.Drawing.Point(91, 21)
        Me.pnlRateG1C23.Name = "pnlRateG1C23"
        Me.pnlRateG1C23.Size = New System.Drawing.Size(40, 111)
        Me.pnlRateG1C23.TabIndex = 7
        '
        'pnlCiParHdcp2
        '
        Me.pnlCiParHdcp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCiParHdcp2.Controls.Add(Me.Label2)
        Me.pnlCiParHdcp2.Controls.Add(Me.pnlParHdcpC)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label130)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label131)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label132)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label133)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label134)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label135)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label136)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label137)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label138)
        Me.pnlCiParHdcp2.Controls.Add(Me.txtParTotalC)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label141)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label142)
        Me.pnlCiParHdcp2.Controls.Add(Me.txtCourseNameC3)
        Me.pnlCiParHdcp2.Controls.Add(Me.Label143)
        Me.pnlCiParHdcp2.Location = New System.Drawing.Point(2, 353)
        Me.pnlCiParHdcp2.Name = "pnlCiParHdcp2"
        Me.pnlCiParHdcp2.Size = New System.Drawing.Size(325, 95)
        Me.pnlCiParHdcp2.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(250, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 15)
        Me.Label2.TabIndex = 154
        Me.Label2.Text = "C3"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlParHdcpC
        '
        Me.pnlParHdcpC.Location = New System.Drawing.Point(40, 40)
        Me.pnlParHdcpC.Name = "pnlParHdcpC"
        Me.pnlParHdcpC.Size = New System.Drawing.Size(245, 45)
        Me.pnlParHdcpC.TabIndex = 23
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.SystemColors.Control
        Me.Label130.Location = New System.Drawing.Point(261, 25)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(20, 15)
        Me.Label130.TabIndex = 75
        Me.Label130.Text = "9"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.SystemColors.Control
        Me.Label131.Location = New System.Drawing.Point(234, 25)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(20, 15)
        Me.Label131.TabIndex = 74
        Me.Label131.Text = "8"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.SystemColors.Control
        Me.Label132.Location = New System.Drawing.Point(207, 25)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(20, 15)
        Me.Label132.TabIndex = 73
        Me.Label132.Text = "7"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.SystemColors.Control
        Me.Label133.Location = New System.Drawing.Point(180, 25)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(20, 15)
        Me.Label133.TabIndex = 72
        Me.Label133.Text = "6"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.SystemColors.Control
        Me.Label134.Location = New System.Drawing.Point(153, 25)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(20, 15)
        Me.Label134.TabIndex = 71
        Me.Label134.Text = "5"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.SystemColors.Control
        Me.Label135.Location = New System.Drawing.Point(126, 25)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(20, 15)
        Me.Label135.TabIndex = 70
        Me.Label135.Text = "4"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.SystemColors.Control
        Me.Label136.Location = New System.Drawing.Point(99, 25)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(20, 15)
        Me.Label136.TabIndex = 69
        Me.Label136.Text = "3"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.SystemColors.Control
        Me.Label137.Location = New System.Drawing.Point(72, 25)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(20, 15)
        Me.Label137.TabIndex = 68
        Me.Label137.Text = "2"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.SystemColors.Control
        Me.Label138.Location = New System.Drawing.Point(45, 25)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(20, 15)
        Me.Label138.TabIndex = 67
        Me.Label138.Text = "1"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtParTotalC
        '
        Me.txtParTotalC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtParTotalC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtParTotalC.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtParTotalC.Location = New System.Drawing.Point(285, 40)
        Me.txtParTotalC.Name = "txtParTotalC"
        Me.txtParTotalC.ReadOnly = True
        Me.txtParTotalC.Size = New System.Drawing.Size(30, 21)
        Me.txtParTotalC.TabIndex = 61
        Me.txtParTotalC.TabStop = False
        Me.txtParTotalC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtParTotalC.WordWrap = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(5, 65)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(39, 14)
        Me.Label141.TabIndex = 29
        Me.Label141.Text = "HDCP"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.DarkGreen
        Me.Label142.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Location = New System.Drawing.Point(10, 40)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(31, 14)
        Me.Label142.TabIndex = 28
        Me.Label142.Text = "PAR"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCourseNameC3
        '
        Me.txtCourseNameC3.BackColor = System.Drawing.Color.LightGreen
        Me.txtCourseNameC3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCourseNameC3.Location = New System.Drawing.Point(130, 2)
        Me.txtCourseNameC3.Name = "txtCourseNameC3"
        Me.txtCourseNameC3.Size = New System.Drawing.Size(115, 21)
        Me.txtCourseNameC3.TabIndex = 6
        Me.txtCourseNameC3.TabStop = False
        Me.txtCourseNameC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.White
        Me.Label143.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(65, 5)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(67, 14)
        Me.Label143.TabIndex = 153
        Me.Label143.Text = "コース名"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCiYard
        '
        Me.pnlCiYard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCiYard.Controls.Add(Me.gbxYardShift)
        Me.pnlCiYard.Controls.Add(Me.pnlYrdCourse)
        Me.pnlCiYard.Controls.Add(Me.lblYardG2)
        Me.pnlCiYard.Controls.Add(Me.lblYardG1)
        Me.pnlCiYard.Controls.Add(Me.pnlYardG2C3HallNo)
        Me.pnlCiYard.Controls.Add(Me.pnlYardG2C2HallNo10To18)
        Me.pnlCiYard.Controls.Add(Me.Label46)
        Me.pnlCiYard.Controls.Add(Me.Label47)
        Me.pnlCiYard.Controls.Add(Me.Label48)
        Me.pnlCiYard.Controls.Add(Me.Label49)
        Me.pnlCiYard.Controls.Add(Me.Label50)
        Me.pnlCiYard.Controls.Add(Me.Label51)
        Me.pnlCiYard.Controls.Add(Me.Label52)
        Me.pnlCiYard.Controls.Add(Me.Label53)
        Me.pnlCiYard.Controls.Add(Me.Label54)
        Me.pnlCiYard.Controls.Add(Me.pnlYardG1C3HallNo)
        Me.pnlCiYard.Controls.Add(Me.pnlYardG1C2HallNo10To18)
        Me.pnlCiYard.Controls.Add(Me.Label45)
        Me.pnlCiYard.Controls.Add(Me.Label41)
        Me.pnlCiYard.Controls.Add(Me.Label42)
        Me.pnlCiYard.Controls.Add(Me.Label43)
        Me.pnlCiYard.Controls.Add(Me.Label44)
        Me.pnlCiYard.Controls.Add(Me.Label40)
        Me.pnlCiYard.Controls.Add(Me.Label39)
        Me.pnlCiYard.Controls.Add(Me.Label38)
        Me.pnlCiYard.Controls.Add(Me.Label37)
        Me.pnlCiYard.Controls.Add(Me.lblCiYardage)
        Me.pnlCiYard.Controls.Add(Me.pnlYard2)
        Me.pnlCiYard.Controls.Add(Me.pnlYard1)
        Me.pnlCiYard.Controls.Add(Me.pnlYardG1C2HallNo1To9)
        Me.pnlCiYard.Controls.Add(Me.pnlYardG2C2HallNo1To9)
        Me.pnlCiYard.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCiYard.Location = New System.Drawing.Point(0, 453)
        Me.pnlCiYard.Name = "pnlCiYard"
        Me.pnlCiYard.Size = New System.Drawing.Size(957, 331)
        Me.pnlCiYard.TabIndex = 17
        '
        'gbxYardShift
        '
        Me.gbxYardShift.Controls.Add(Me.btnYardShiftDown)
        Me.gbxYardShift.Controls.Add(Me.btnYardShiftUp)
        Me.gbxYardShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gbxYardShift.Location = New System.Drawing.Point(65, -2)
        Me.gbxYardShift.Name = "gbxYardShift"
        Me.gbxYardShift.Size = New System.Drawing.Size(58, 28)
        Me.gbxYardShift.TabIndex = 72
        Me.gbxYardShift.TabStop = False
        Me.gbxYardShift.Visible = False
        '
        'btnYardShiftDown
        '
        Me.btnYardShiftDown.BackColor = System.Drawing.Color.White
        Me.btnYardShiftDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnYardShiftDown.Location = New System.Drawing.Point(34, 6)
        Me.btnYardShiftDown.Name = "btnYardShiftDown"
        Me.btnYardShiftDown.Size = New System.Drawing.Size(22, 21)
        Me.btnYardShiftDown.TabIndex = 34
        Me.btnYardShiftDown.TabStop = False
        Me.btnYardShiftDown.Text = "↓"
        Me.btnYardShiftDown.UseVisualStyleBackColor = False
        '
        'btnYardShiftUp
        '
        Me.btnYardShiftUp.BackColor = System.Drawing.Color.White
        Me.btnYardShiftUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnYardShiftUp.Location = New System.Drawing.Point(2, 6)
        Me.btnYardShiftUp.Name = "btnYardShiftUp"
        Me.btnYardShiftUp.Size = New System.Drawing.Size(22, 21)
        Me.btnYardShiftUp.TabIndex = 33
        Me.btnYardShiftUp.TabStop = False
        Me.btnYardShiftUp.Text = "↑"
        Me.btnYardShiftUp.UseVisualStyleBackColor = False
        '
        'pnlYrdCourse
        '
        Me.pnlYrdCourse.Controls.Add(Me.txtYardCourseNameC1)
        Me.pnlYrdCourse.Controls.Add(Me.lblYardCourse)
        Me.pnlYrdCourse.Controls.Add(Me.txtYardCourseNameC2)
        Me.pnlYrdCourse.Controls.Add(Me.Label283)
        Me.pnlYrdCourse.Controls.Add(Me.Label291)
        Me.pnlYrdCourse.Controls.Add(Me.txtYardCourseNameC3)
        Me.pnlYrdCourse.Location = New System.Drawing.Point(128, 0)
        Me.pnlYrdCourse.Name = "pnlYrdCourse"
        Me.pnlYrdCourse.Size = New System.Drawing.Size(717, 25)
        Me.pnlYrdCourse.TabIndex = 72
        '
        'txtYardCourseNameC1
        '
        Me.txtYardCourseNameC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtYardCourseNameC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYardCourseNameC1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtYardCourseNameC1.Location = New System.Drawing.Point(1, 5)
        Me.txtYardCourseNameC1.Name = "txtYardCourseNameC1"
        Me.txtYardCourseNameC1.ReadOnly = True
        Me.txtYardCourseNameC1.Size = New System.Drawing.Size(120, 19)
        Me.txtYardCourseNameC1.TabIndex = 17
        Me.txtYardCourseNameC1.TabStop = False
        Me.txtYardCourseNameC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblYardCourse
        '
        Me.lblYardCourse.AutoSize = True
        Me.lblYardCourse.BackColor = System.Drawing.Color.White
        Me.lblYardCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYardCourse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblYardCourse.Location = New System.Drawing.Point(125, 5)
        Me.lblYardCourse.Name = "lblYardCourse"
        Me.lblYardCourse.Size = New System.Drawing.Size(25, 15)
        Me.lblYardCourse.TabIndex = 69
        Me.lblYardCourse.Text = "C1"
        Me.lblYardCourse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtYardCourseNameC2
        '
        Me.txtYardCourseNameC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtYardCourseNameC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYardCourseNameC2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtYardCourseNameC2.Location = New System.Drawing.Point(281, 5)
        Me.txtYardCourseNameC2.Name = "txtYardCourseNameC2"
        Me.txtYardCourseNameC2.ReadOnly = True
        Me.txtYardCourseNameC2.Size = New System.Drawing.Size(120, 19)
        Me.txtYardCourseNameC2.TabIndex = 18
        Me.txtYardCourseNameC2.TabStop = False
        Me.txtYardCourseNameC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.BackColor = System.Drawing.Color.White
        Me.Label283.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label283.Location = New System.Drawing.Point(403, 5)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(25, 15)
        Me.Label283.TabIndex = 70
        Me.Label283.Text = "C2"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.BackColor = System.Drawing.Color.White
        Me.Label291.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label291.Location = New System.Drawing.Point(683, 5)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(25, 15)
        Me.Label291.TabIndex = 71
        Me.Label291.Text = "C3"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtYardCourseNameC3
        '
        Me.txtYardCourseNameC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtYardCourseNameC3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYardCourseNameC3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtYardCourseNameC3.Location = New System.Drawing.Point(561, 5)
        Me.txtYardCourseNameC3.Name = "txtYardCourseNameC3"
        Me.txtYardCourseNameC3.ReadOnly = True
        Me.txtYardCourseNameC3.Size = New System.Drawing.Size(120, 19)
        Me.txtYardCourseNameC3.TabIndex = 19
        Me.txtYardCourseNameC3.TabStop = False
        Me.txtYardCourseNameC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblYardG2
        '
        Me.lblYardG2.AutoSize = True
        Me.lblYardG2.BackColor = System.Drawing.Color.Transparent
        Me.lblYardG2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYardG2.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblYardG2.Location = New System.Drawing.Point(10, 178)
        Me.lblYardG2.Name = "lblYardG2"
        Me.lblYardG2.Size = New System.Drawing.Size(23, 13)
        Me.lblYardG2.TabIndex = 67
        Me.lblYardG2.Text = "G2"
        Me.lblYardG2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYardG1
        '
        Me.lblYardG1.AutoSize = True
        Me.lblYardG1.BackColor = System.Drawing.Color.Transparent
        Me.lblYardG1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYardG1.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblYardG1.Location = New System.Drawing.Point(10, 28)
        Me.lblYardG1.Name = "lblYardG1"
        Me.lblYardG1.Size = New System.Drawing.Size(23, 13)
        Me.lblYardG1.TabIndex = 66
        Me.lblYardG1.Text = "G1"
        Me.lblYardG1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlYardG2C3HallNo
        '
        Me.pnlYardG2C3HallNo.Controls.Add(Me.Label157)
        Me.pnlYardG2C3HallNo.Controls.Add(Me.Label158)
        Me.pnlYardG2C3HallNo.Controls.Add(Me.Label159)
        Me.pnlYardG2C3HallNo.Controls.Add(Me.Label160)
        Me.pnlYardG2C3HallNo.Controls.Add(Me.Label161)
        Me.pnlYardG2C3HallNo.Controls.Add(Me.Label162)
        Me.pnlYardG2C3HallNo.Controls.Add(Me.Label163)
        Me.pnlYardG2C3HallNo.Controls.Add(Me.Label164)
        Me.pnlYardG2C3HallNo.Controls.Add(Me.Label165)
        Me.pnlYardG2C3HallNo.Location = New System.Drawing.Point(620, 175)
        Me.pnlYardG2C3HallNo.Name = "pnlYardG2C3HallNo"
        Me.pnlYardG2C3HallNo.Size = New System.Drawing.Size(250, 20)
        Me.pnlYardG2C3HallNo.TabIndex = 64
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label157.Location = New System.Drawing.Point(231, 5)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(11, 12)
        Me.Label157.TabIndex = 49
        Me.Label157.Text = "9"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label158.Location = New System.Drawing.Point(204, 5)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(11, 12)
        Me.Label158.TabIndex = 48
        Me.Label158.Text = "8"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label159.Location = New System.Drawing.Point(177, 5)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(11, 12)
        Me.Label159.TabIndex = 47
        Me.Label159.Text = "7"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label160.Location = New System.Drawing.Point(150, 5)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(11, 12)
        Me.Label160.TabIndex = 46
        Me.Label160.Text = "6"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label161.Location = New System.Drawing.Point(123, 5)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(11, 12)
        Me.Label161.TabIndex = 45
        Me.Label161.Text = "5"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label162.Location = New System.Drawing.Point(96, 5)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(11, 12)
        Me.Label162.TabIndex = 44
        Me.Label162.Text = "4"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label163.Location = New System.Drawing.Point(69, 5)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(11, 12)
        Me.Label163.TabIndex = 43
        Me.Label163.Text = "3"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label164.Location = New System.Drawing.Point(42, 5)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(11, 12)
        Me.Label164.TabIndex = 42
        Me.Label164.Text = "2"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label165.Location = New System.Drawing.Point(15, 5)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(11, 12)
        Me.Label165.TabIndex = 41
        Me.Label165.Text = "1"
        '
        'pnlYardG2C2HallNo10To18
        '
        Me.pnlYardG2C2HallNo10To18.Controls.Add(Me.Label148)
        Me.pnlYardG2C2HallNo10To18.Controls.Add(Me.Label149)
        Me.pnlYardG2C2HallNo10To18.Controls.Add(Me.Label150)
        Me.pnlYardG2C2HallNo10To18.Controls.Add(Me.Label151)
        Me.pnlYardG2C2HallNo10To18.Controls.Add(Me.Label152)
        Me.pnlYardG2C2HallNo10To18.Controls.Add(Me.Label153)
        Me.pnlYardG2C2HallNo10To18.Controls.Add(Me.Label154)
        Me.pnlYardG2C2HallNo10To18.Controls.Add(Me.Label155)
        Me.pnlYardG2C2HallNo10To18.Controls.Add(Me.Label156)
        Me.pnlYardG2C2HallNo10To18.Location = New System.Drawing.Point(330, 175)
        Me.pnlYardG2C2HallNo10To18.Name = "pnlYardG2C2HallNo10To18"
        Me.pnlYardG2C2HallNo10To18.Size = New System.Drawing.Size(255, 20)
        Me.pnlYardG2C2HallNo10To18.TabIndex = 63
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label148.Location = New System.Drawing.Point(99, 5)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(17, 12)
        Me.Label148.TabIndex = 44
        Me.Label148.Text = "13"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label149.Location = New System.Drawing.Point(207, 5)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(17, 12)
        Me.Label149.TabIndex = 48
        Me.Label149.Text = "17"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label150.Location = New System.Drawing.Point(72, 5)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(17, 12)
        Me.Label150.TabIndex = 43
        Me.Label150.Text = "12"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label151.Location = New System.Drawing.Point(45, 5)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(17, 12)
        Me.Label151.TabIndex = 42
        Me.Label151.Text = "11"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label152.Location = New System.Drawing.Point(126, 5)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(17, 12)
        Me.Label152.TabIndex = 45
        Me.Label152.Text = "14"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label153.Location = New System.Drawing.Point(234, 5)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(17, 12)
        Me.Label153.TabIndex = 49
        Me.Label153.Text = "18"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label154.Location = New System.Drawing.Point(180, 5)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(17, 12)
        Me.Label154.TabIndex = 47
        Me.Label154.Text = "16"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label155.Location = New System.Drawing.Point(153, 5)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(17, 12)
        Me.Label155.TabIndex = 46
        Me.Label155.Text = "15"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label156.Location = New System.Drawing.Point(18, 5)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(17, 12)
        Me.Label156.TabIndex = 41
        Me.Label156.Text = "10"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(284, 180)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(11, 12)
        Me.Label46.TabIndex = 62
        Me.Label46.Text = "9"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(257, 180)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 12)
        Me.Label47.TabIndex = 61
        Me.Label47.Text = "8"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(230, 180)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(11, 12)
        Me.Label48.TabIndex = 60
        Me.Label48.Text = "7"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(203, 180)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(11, 12)
        Me.Label49.TabIndex = 59
        Me.Label49.Text = "6"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(176, 180)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(11, 12)
        Me.Label50.TabIndex = 58
        Me.Label50.Text = "5"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(149, 180)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(11, 12)
        Me.Label51.TabIndex = 57
        Me.Label51.Text = "4"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(122, 180)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(11, 12)
        Me.Label52.TabIndex = 56
        Me.Label52.Text = "3"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(95, 180)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(11, 12)
        Me.Label53.TabIndex = 55
        Me.Label53.Text = "2"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(70, 180)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(11, 12)
        Me.Label54.TabIndex = 54
        Me.Label54.Text = "1"
        '
        'pnlYardG1C3HallNo
        '
        Me.pnlYardG1C3HallNo.Controls.Add(Me.Label64)
        Me.pnlYardG1C3HallNo.Controls.Add(Me.Label65)
        Me.pnlYardG1C3HallNo.Controls.Add(Me.Label70)
        Me.pnlYardG1C3HallNo.Controls.Add(Me.Label73)
        Me.pnlYardG1C3HallNo.Controls.Add(Me.Label79)
        Me.pnlYardG1C3HallNo.Controls.Add(Me.Label118)
        Me.pnlYardG1C3HallNo.Controls.Add(Me.Label119)
        Me.pnlYardG1C3HallNo.Controls.Add(Me.Label125)
        Me.pnlYardG1C3HallNo.Controls.Add(Me.Label126)
        Me.pnlYardG1C3HallNo.Location = New System.Drawing.Point(620, 25)
        Me.pnlYardG1C3HallNo.Name = "pnlYardG1C3HallNo"
        Me.pnlYardG1C3HallNo.Size = New System.Drawing.Size(250, 20)
        Me.pnlYardG1C3HallNo.TabIndex = 51
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    End Sub

#End Region

End Class
