Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        '
        'Label64
        '
        Label64.Location = New System.Drawing.Point(231, 5)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(11, 12)
        Label64.TabIndex = 49
        Label64.Text = "9"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label65.Location = New System.Drawing.Point(204, 5)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(11, 12)
        Label65.TabIndex = 48
        Label65.Text = "8"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label70.Location = New System.Drawing.Point(177, 5)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(11, 12)
        Label70.TabIndex = 47
        Label70.Text = "7"
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label73.Location = New System.Drawing.Point(150, 5)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(11, 12)
        Label73.TabIndex = 46
        Label73.Text = "6"
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label79.Location = New System.Drawing.Point(123, 5)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(11, 12)
        Label79.TabIndex = 45
        Label79.Text = "5"
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label118.Location = New System.Drawing.Point(96, 5)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(11, 12)
        Label118.TabIndex = 44
        Label118.Text = "4"
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label119.Location = New System.Drawing.Point(69, 5)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(11, 12)
        Label119.TabIndex = 43
        Label119.Text = "3"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label125.Location = New System.Drawing.Point(42, 5)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(11, 12)
        Label125.TabIndex = 42
        Label125.Text = "2"
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label126.Location = New System.Drawing.Point(15, 5)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(11, 12)
        Label126.TabIndex = 41
        Label126.Text = "1"
        '
        'pnlYardG1C2HallNo10To18
        '
        Me.pnlYardG1C2HallNo10To18.Controls.Add(Me.Label60)
        Me.pnlYardG1C2HallNo10To18.Controls.Add(Me.Label56)
        Me.pnlYardG1C2HallNo10To18.Controls.Add(Me.Label61)
        Me.pnlYardG1C2HallNo10To18.Controls.Add(Me.Label62)
        Me.pnlYardG1C2HallNo10To18.Controls.Add(Me.Label59)
        Me.pnlYardG1C2HallNo10To18.Controls.Add(Me.Label55)
        Me.pnlYardG1C2HallNo10To18.Controls.Add(Me.Label57)
        Me.pnlYardG1C2HallNo10To18.Controls.Add(Me.Label58)
        Me.pnlYardG1C2HallNo10To18.Controls.Add(Me.Label63)
        Me.pnlYardG1C2HallNo10To18.Location = New System.Drawing.Point(330, 25)
        Me.pnlYardG1C2HallNo10To18.Name = "pnlYardG1C2HallNo10To18"
        Me.pnlYardG1C2HallNo10To18.Size = New System.Drawing.Size(255, 20)
        Me.pnlYardG1C2HallNo10To18.TabIndex = 50
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(99, 5)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 12)
        Me.Label60.TabIndex = 44
        Me.Label60.Text = "13"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(207, 5)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 12)
        Me.Label56.TabIndex = 48
        Me.Label56.Text = "17"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(72, 5)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(17, 12)
        Me.Label61.TabIndex = 43
        Me.Label61.Text = "12"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(45, 5)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 12)
        Me.Label62.TabIndex = 42
        Me.Label62.Text = "11"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(126, 5)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(17, 12)
        Me.Label59.TabIndex = 45
        Me.Label59.Text = "14"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(234, 5)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(17, 12)
        Me.Label55.TabIndex = 49
        Me.Label55.Text = "18"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(180, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 12)
        Me.Label57.TabIndex = 47
        Me.Label57.Text = "16"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(153, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 12)
        Me.Label58.TabIndex = 46
        Me.Label58.Text = "15"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(18, 5)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 12)
        Me.Label63.TabIndex = 41
        Me.Label63.Text = "10"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label45.Location = New System.Drawing.Point(284, 30)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(11, 12)
        Label45.TabIndex = 31
        Label45.Text = "9"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label41.Location = New System.Drawing.Point(257, 30)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(11, 12)
        Label41.TabIndex = 30
        Label41.Text = "8"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label42.Location = New System.Drawing.Point(230, 30)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(11, 12)
        Label42.TabIndex = 29
        Label42.Text = "7"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label43.Location = New System.Drawing.Point(203, 30)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(11, 12)
        Label43.TabIndex = 28
        Label43.Text = "6"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label44.Location = New System.Drawing.Point(176, 30)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(11, 12)
        Label44.TabIndex = 27
        Label44.Text = "5"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label40.Location = New System.Drawing.Point(149, 30)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(11, 12)
        Label40.TabIndex = 26
        Label40.Text = "4"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label39.Location = New System.Drawing.Point(122, 30)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(11, 12)
        Label39.TabIndex = 25
        Label39.Text = "3"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label38.Location = New System.Drawing.Point(95, 30)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(11, 12)
        Label38.TabIndex = 24
        Label38.Text = "2"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label37.Location = New System.Drawing.Point(70, 30)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(11, 12)
        Label37.TabIndex = 23
        Label37.Text = "1"
        '
        'lblCiYardage
        '
        lblCiYardage.AutoSize = True
        lblCiYardage.BackColor = System.Drawing.Color.Transparent
        lblCiYardage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        lblCiYardage.ForeColor = System.Drawing.Color.Black
        lblCiYardage.Location = New System.Drawing.Point(2, 5)
        lblCiYardage.Name = "lblCiYardage"
        lblCiYardage.Size = New System.Drawing.Size(63, 14)
        lblCiYardage.TabIndex = 22
        lblCiYardage.Text = "Yardage"
        lblCiYardage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlYard2
        '
        pnlYard2.BackColor = System.Drawing.Color.LemonChiffon
        pnlYard2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlYard2.Controls.Add(pnlYardTotalG2)
        pnlYard2.Controls.Add(pnlYardG2)
        pnlYard2.Controls.Add(txtG2TeeName2)
        pnlYard2.Controls.Add(txtG2TeeName1)
        pnlYard2.Controls.Add(txtG2TeeName0)
        pnlYard2.Controls.Add(txtG2TeeName3)
        pnlYard2.Location = New System.Drawing.Point(0, 195)
        pnlYard2.Name = "pnlYard2"
        pnlYard2.Size = New System.Drawing.Size(950, 125)
        pnlYard2.TabIndex = 21
        '
        'pnlYardTotalG2
        '
        pnlYardTotalG2.Controls.Add(txtYardG2T1Total)
        pnlYardTotalG2.Controls.Add(txtYardG2T0Total)
        pnlYardTotalG2.Controls.Add(txtYardG2T3Total)
        pnlYardTotalG2.Controls.Add(txtYardG2T2Total)
        pnlYardTotalG2.Location = New System.Drawing.Point(895, 5)
        pnlYardTotalG2.Name = "pnlYardTotalG2"
        pnlYardTotalG2.Size = New System.Drawing.Size(40, 110)
        pnlYardTotalG2.TabIndex = 5
        '
        'txtYardG2T1Total
        '
        txtYardG2T1Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtYardG2T1Total.Location = New System.Drawing.Point(0, 30)
        txtYardG2T1Total.Name = "txtYardG2T1Total"
        txtYardG2T1Total.ReadOnly = True
        txtYardG2T1Total.Size = New System.Drawing.Size(35, 19)
        txtYardG2T1Total.TabIndex = 24
        txtYardG2T1Total.TabStop = False
        txtYardG2T1Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYardG2T0Total
        '
        txtYardG2T0Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtYardG2T0Total.Location = New System.Drawing.Point(0, 0)
        txtYardG2T0Total.Name = "txtYardG2T0Total"
        txtYardG2T0Total.ReadOnly = True
        txtYardG2T0Total.Size = New System.Drawing.Size(35, 19)
        txtYardG2T0Total.TabIndex = 23
        txtYardG2T0Total.TabStop = False
        txtYardG2T0Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYardG2T3Total
        '
        txtYardG2T3Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtYardG2T3Total.Location = New System.Drawing.Point(0, 90)
        txtYardG2T3Total.Name = "txtYardG2T3Total"
        txtYardG2T3Total.ReadOnly = True
        txtYardG2T3Total.Size = New System.Drawing.Size(35, 19)
        txtYardG2T3Total.TabIndex = 26
        txtYardG2T3Total.TabStop = False
        txtYardG2T3Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYardG2T2Total
        '
        txtYardG2T2Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtYardG2T2Total.Location = New System.Drawing.Point(0, 60)
        txtYardG2T2Total.Name = "txtYardG2T2Total"
        txtYardG2T2Total.ReadOnly = True
        txtYardG2T2Total.Size = New System.Drawing.Size(35, 19)
        txtYardG2T2Total.TabIndex = 25
        txtYardG2T2Total.TabStop = False
        txtYardG2T2Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlYardG2
        '
        pnlYardG2.BackColor = System.Drawing.Color.Ivory
        pnlYardG2.Location = New System.Drawing.Point(60, 5)
        pnlYardG2.Name = "pnlYardG2"
        pnlYardG2.Size = New System.Drawing.Size(830, 110)
        pnlYardG2.TabIndex = 4
        '
        'txtG2TeeName2
        '
        txtG2TeeName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtG2TeeName2.Location = New System.Drawing.Point(5, 65)
        txtG2TeeName2.Name = "txtG2TeeName2"
        txtG2TeeName2.ReadOnly = True
        txtG2TeeName2.Size = New System.Drawing.Size(55, 19)
        txtG2TeeName2.TabIndex = 2
        txtG2TeeName2.TabStop = False
        '
        'txtG2TeeName1
        '
        txtG2TeeName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtG2TeeName1.Location = New System.Drawing.Point(5, 35)
        txtG2TeeName1.Name = "txtG2TeeName1"
        txtG2TeeName1.ReadOnly = True
        txtG2TeeName1.Size = New System.Drawing.Size(55, 19)
        txtG2TeeName1.TabIndex = 1
        txtG2TeeName1.TabStop = False
        '
        'txtG2TeeName0
        '
        txtG2TeeName0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtG2TeeName0.Location = New System.Drawing.Point(5, 5)
        txtG2TeeName0.Name = "txtG2TeeName0"
        txtG2TeeName0.ReadOnly = True
        txtG2TeeName0.Size = New System.Drawing.Size(55, 19)
        txtG2TeeName0.TabIndex = 0
        txtG2TeeName0.TabStop = False
        '
        'txtG2TeeName3
        '
        txtG2TeeName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtG2TeeName3.Location = New System.Drawing.Point(5, 95)
        txtG2TeeName3.Name = "txtG2TeeName3"
        txtG2TeeName3.ReadOnly = True
        txtG2TeeName3.Size = New System.Drawing.Size(55, 19)
        txtG2TeeName3.TabIndex = 3
        txtG2TeeName3.TabStop = False
        '
        'pnlYard1
        '
        pnlYard1.BackColor = System.Drawing.SystemColors.ControlLight
        pnlYard1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlYard1.Controls.Add(pnlYardTotalG1)
        pnlYard1.Controls.Add(pnlYardG1)
        pnlYard1.Controls.Add(txtG1TeeName2)
        pnlYard1.Controls.Add(txtG1TeeName1)
        pnlYard1.Controls.Add(txtG1TeeName0)
        pnlYard1.Controls.Add(txtG1TeeName3)
        pnlYard1.Location = New System.Drawing.Point(0, 45)
        pnlYard1.Name = "pnlYard1"
        pnlYard1.Size = New System.Drawing.Size(950, 125)
        pnlYard1.TabIndex = 16
        '
        'pnlYardTotalG1
        '
        pnlYardTotalG1.Controls.Add(txtYardG1T1Total)
        pnlYardTotalG1.Controls.Add(txtYardG1T0Total)
        pnlYardTotalG1.Controls.Add(txtYardG1T3Total)
        pnlYardTotalG1.Controls.Add(txtYardG1T2Total)
        pnlYardTotalG1.Location = New System.Drawing.Point(895, 5)
        pnlYardTotalG1.Name = "pnlYardTotalG1"
        pnlYardTotalG1.Size = New System.Drawing.Size(40, 110)
        pnlYardTotalG1.TabIndex = 5
        '
        'txtYardG1T1Total
        '
        txtYardG1T1Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtYardG1T1Total.Location = New System.Drawing.Point(0, 30)
        txtYardG1T1Total.Name = "txtYardG1T1Total"
        txtYardG1T1Total.ReadOnly = True
        txtYardG1T1Total.Size = New System.Drawing.Size(35, 19)
        txtYardG1T1Total.TabIndex = 24
        txtYardG1T1Total.TabStop = False
        txtYardG1T1Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYardG1T0Total
        '
        txtYardG1T0Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtYardG1T0Total.Location = New System.Drawing.Point(0, 0)
        txtYardG1T0Total.Name = "txtYardG1T0Total"
        txtYardG1T0Total.ReadOnly = True
        txtYardG1T0Total.Size = New System.Drawing.Size(35, 19)
        txtYardG1T0Total.TabIndex = 23
        txtYardG1T0Total.TabStop = False
        txtYardG1T0Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYardG1T3Total
        '
        txtYardG1T3Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtYardG1T3Total.Location = New System.Drawing.Point(0, 90)
        txtYardG1T3Total.Name = "txtYardG1T3Total"
        txtYardG1T3Total.ReadOnly = True
        txtYardG1T3Total.Size = New System.Drawing.Size(35, 19)
        txtYardG1T3Total.TabIndex = 26
        txtYardG1T3Total.TabStop = False
        txtYardG1T3Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYardG1T2Total
        '
        txtYardG1T2Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtYardG1T2Total.Location = New System.Drawing.Point(0, 60)
        txtYardG1T2Total.Name = "txtYardG1T2Total"
        txtYardG1T2Total.ReadOnly = True
        txtYardG1T2Total.Size = New System.Drawing.Size(35, 19)
        txtYardG1T2Total.TabIndex = 25
        txtYardG1T2Total.TabStop = False
        txtYardG1T2Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlYardG1
        '
        pnlYardG1.Location = New System.Drawing.Point(60, 5)
        pnlYardG1.Name = "pnlYardG1"
        pnlYardG1.Size = New System.Drawing.Size(830, 110)
        pnlYardG1.TabIndex = 4
        '
        'txtG1TeeName2
        '
        txtG1TeeName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtG1TeeName2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        txtG1TeeName2.Location = New System.Drawing.Point(5, 65)
        txtG1TeeName2.Name = "txtG1TeeName2"
        txtG1TeeName2.ReadOnly = True
        txtG1TeeName2.Size = New System.Drawing.Size(55, 19)
        txtG1TeeName2.TabIndex = 2
        txtG1TeeName2.TabStop = False
        '
        'txtG1TeeName1
        '
        txtG1TeeName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtG1TeeName1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        txtG1TeeName1.Location = New System.Drawing.Point(5, 35)
        txtG1TeeName1.Name = "txtG1TeeName1"
        txtG1TeeName1.ReadOnly = True
        txtG1TeeName1.Size = New System.Drawing.Size(55, 19)
        txtG1TeeName1.TabIndex = 1
        txtG1TeeName1.TabStop = False
        '
        'txtG1TeeName0
        '
        txtG1TeeName0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtG1TeeName0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        txtG1TeeName0.Location = New System.Drawing.Point(5, 5)
        txtG1TeeName0.Name = "txtG1TeeName0"
        txtG1TeeName0.ReadOnly = True
        txtG1TeeName0.Size = New System.Drawing.Size(55, 19)
        txtG1TeeName0.TabIndex = 0
        txtG1TeeName0.TabStop = False
        '
        'txtG1TeeName3
        '
        txtG1TeeName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        txtG1TeeName3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        txtG1TeeName3.Location = New System.Drawing.Point(5, 95)
        txtG1TeeName3.Name = "txtG1TeeName3"
        txtG1TeeName3.ReadOnly = True
        txtG1TeeName3.Size = New System.Drawing.Size(55, 19)
        txtG1TeeName3.TabIndex = 3
        txtG1TeeName3.TabStop = False
        '
        'pnlYardG1C2HallNo1To9
        '
        Me.pnlYardG1C2HallNo1To9.Controls.Add(Me.Label127)
        Me.pnlYardG1C2HallNo1To9.Controls.Add(Me.Label128)
        Me.pnlYardG1C2HallNo1To9.Controls.Add(Me.Label129)
        Me.pnlYardG1C2HallNo1To9.Controls.Add(Me.Label139)
        Me.pnlYardG1C2HallNo1To9.Controls.Add(Me.Label140)
        Me.pnlYardG1C2HallNo1To9.Controls.Add(Me.Label144)
        Me.pnlYardG1C2HallNo1To9.Controls.Add(Me.Label145)
        Me.pnlYardG1C2HallNo1To9.Controls.Add(Me.Label146)
        Me.pnlYardG1C2HallNo1To9.Controls.Add(Me.Label147)
        Me.pnlYardG1C2HallNo1To9.Location = New System.Drawing.Point(876, 25)
        Me.pnlYardG1C2HallNo1To9.Name = "pnlYardG1C2HallNo1To9"
        Me.pnlYardG1C2HallNo1To9.Size = New System.Drawing.Size(255, 20)
        Me.pnlYardG1C2HallNo1To9.TabIndex = 52
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label127.Location = New System.Drawing.Point(236, 5)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(11, 12)
        Me.Label127.TabIndex = 49
        Me.Label127.Text = "9"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label128.Location = New System.Drawing.Point(209, 5)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(11, 12)
        Me.Label128.TabIndex = 48
        Me.Label128.Text = "8"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label129.Location = New System.Drawing.Point(182, 5)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(11, 12)
        Me.Label129.TabIndex = 47
        Me.Label129.Text = "7"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label139.Location = New System.Drawing.Point(155, 5)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(11, 12)
        Me.Label139.TabIndex = 46
        Me.Label139.Text = "6"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label140.Location = New System.Drawing.Point(128, 5)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(11, 12)
        Me.Label140.TabIndex = 45
        Me.Label140.Text = "5"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label144.Location = New System.Drawing.Point(101, 5)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(11, 12)
        Me.Label144.TabIndex = 44
        Me.Label144.Text = "4"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label145.Location = New System.Drawing.Point(74, 5)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(11, 12)
        Me.Label145.TabIndex = 43
        Me.Label145.Text = "3"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label146.Location = New System.Drawing.Point(47, 5)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(11, 12)
        Me.Label146.TabIndex = 42
        Me.Label146.Text = "2"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label147.Location = New System.Drawing.Point(20, 5)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(11, 12)
        Me.Label147.TabIndex = 41
        Me.Label147.Text = "1"
        '
        'pnlYardG2C2HallNo1To9
        '
        Me.pnlYardG2C2HallNo1To9.Controls.Add(Me.Label166)
        Me.pnlYardG2C2HallNo1To9.Controls.Add(Me.Label167)
        Me.pnlYardG2C2HallNo1To9.Controls.Add(Me.Label168)
        Me.pnlYardG2C2HallNo1To9.Controls.Add(Me.Label169)
        Me.pnlYardG2C2HallNo1To9.Controls.Add(Me.Label170)
        Me.pnlYardG2C2HallNo1To9.Controls.Add(Me.Label171)
        Me.pnlYardG2C2HallNo1To9.Controls.Add(Me.Label172)
        Me.pnlYardG2C2HallNo1To9.Controls.Add(Me.Label173)
        Me.pnlYardG2C2HallNo1To9.Controls.Add(Me.Label174)
        Me.pnlYardG2C2HallNo1To9.Location = New System.Drawing.Point(885, 175)
        Me.pnlYardG2C2HallNo1To9.Name = "pnlYardG2C2HallNo1To9"
        Me.pnlYardG2C2HallNo1To9.Size = New System.Drawing.Size(255, 20)
        Me.pnlYardG2C2HallNo1To9.TabIndex = 65
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label166.Location = New System.Drawing.Point(236, 5)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(11, 12)
        Me.Label166.TabIndex = 49
        Me.Label166.Text = "9"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label167.Location = New System.Drawing.Point(209, 5)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(11, 12)
        Me.Label167.TabIndex = 48
        Me.Label167.Text = "8"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label168.Location = New System.Drawing.Point(182, 5)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(11, 12)
        Me.Label168.TabIndex = 47
        Me.Label168.Text = "7"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label169.Location = New System.Drawing.Point(155, 5)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(11, 12)
        Me.Label169.TabIndex = 46
        Me.Label169.Text = "6"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label170.Location = New System.Drawing.Point(128, 5)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(11, 12)
        Me.Label170.TabIndex = 45
        Me.Label170.Text = "5"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label171.Location = New System.Drawing.Point(101, 5)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(11, 12)
        Me.Label171.TabIndex = 44
        Me.Label171.Text = "4"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label172.Location = New System.Drawing.Point(74, 5)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(11, 12)
        Me.Label172.TabIndex = 43
        Me.Label172.Text = "3"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label173.Location = New System.Drawing.Point(47, 5)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(11, 12)
        Me.Label173.TabIndex = 42
        Me.Label173.Text = "2"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label174.Location = New System.Drawing.Point(20, 5)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(11, 12)
        Me.Label174.TabIndex = 41
        Me.Label174.Text = "1"
        '
        'pnlCiHallGreen
        '
        pnlCiHallGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        pnlCiHallGreen.Controls.Add(lblCiHallGreen)
        pnlCiHallGreen.Controls.Add(pnlOneGreenName)
        pnlCiHallGreen.Controls.Add(pnlTwoGreenName)
        pnlCiHallGreen.Controls.Add(rbtn2Green)
        pnlCiHallGreen.Controls.Add(rbtn1Green)
        pnlCiHallGreen.Controls.Add(pnlOneGreenGrass)
        pnlCiHallGreen.Controls.Add(lblOneGreenName)
        pnlCiHallGreen.Location = New System.Drawing.Point(2, 68)
        pnlCiHallGreen.Name = "pnlCiHallGreen"
        pnlCiHallGreen.Size = New System.Drawing.Size(325, 75)
        pnlCiHallGreen.TabIndex = 14
        '
        'lblCiHallGreen
        '
        lblCiHallGreen.AutoSize = True
        lblCiHallGreen.BackColor = System.Drawing.Color.DarkGreen
        lblCiHallGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblCiHallGreen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        lblCiHallGreen.ForeColor = System.Drawing.Color.White
        lblCiHallGreen.Location = New System.Drawing.Point(15, 5)
        lblCiHallGreen.Name = "lblCiHallGreen"
        lblCiHallGreen.Size = New System.Drawing.Size(49, 16)
        lblCiHallGreen.TabIndex = 13
        lblCiHallGreen.Text = "Green"
        lblCiHallGreen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlOneGreenName
        '
        pnlOneGreenName.Controls.Add(cmbG1Name)
        pnlOneGreenName.Controls.Add(lblCiGreenName)
        pnlOneGreenName.Location = New System.Drawing.Point(123, 0)
        pnlOneGreenName.Name = "pnlOneGreenName"
        pnlOneGreenName.Size = New System.Drawing.Size(95, 44)
        pnlOneGreenName.TabIndex = 12
        '
        'cmbG1Name
        '
        cmbG1Name.BackColor = System.Drawing.SystemColors.Window
        cmbG1Name.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbG1Name.ImeMode = System.Windows.Forms.ImeMode.Off
        cmbG1Name.Location = New System.Drawing.Point(0, 21)
        cmbG1Name.Name = "cmbG1Name"
        cmbG1Name.Size = New System.Drawing.Size(95, 21)
        cmbG1Name.TabIndex = 5
        cmbG1Name.TabStop = False
        cmbG1Name.Text = "Korai_G1"
        '
        'lblCiGreenName
        '
        lblCiGreenName.AutoSize = True
        lblCiGreenName.BackColor = System.Drawing.Color.DarkGreen
        lblCiGreenName.ForeColor = System.Drawing.Color.White
        lblCiGreenName.Location = New System.Drawing.Point(25, 4)
        lblCiGreenName.Name = "lblCiGreenName"
        lblCiGreenName.Size = New System.Drawing.Size(37, 14)
        lblCiGreenName.TabIndex = 4
        lblCiGreenName.Text = "名称"
        '
        'pnlTwoGreenName
        '
        pnlTwoGreenName.Controls.Add(cmbG2Name)
        pnlTwoGreenName.Controls.Add(Label284)
        pnlTwoGreenName.Controls.Add(cmbG2Grass)
        pnlTwoGreenName.Location = New System.Drawing.Point(90, 46)
        pnlTwoGreenName.Name = "pnlTwoGreenName"
        pnlTwoGreenName.Size = New System.Drawing.Size(230, 26)
        pnlTwoGreenName.TabIndex = 11
        '
        'cmbG2Name
        '
        cmbG2Name.BackColor = System.Drawing.Color.Ivory
        cmbG2Name.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbG2Name.ImeMode = System.Windows.Forms.ImeMode.Off
        cmbG2Name.Location = New System.Drawing.Point(33, 2)
        cmbG2Name.Name = "cmbG2Name"
        cmbG2Name.Size = New System.Drawing.Size(95, 21)
        cmbG2Name.TabIndex = 7
        cmbG2Name.TabStop = False
        cmbG2Name.Text = "Bent_A"
        '
        'Label284
        '
        Label284.BackColor = System.Drawing.Color.Transparent
        Label284.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label284.ForeColor = System.Drawing.Color.DarkBlue
        Label284.Location = New System.Drawing.Point(5, 5)
        Label284.Name = "Label284"
        Label284.Size = New System.Drawing.Size(25, 15)
        Label284.TabIndex = 6
        Label284.Text = "G2"
        Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label284.Visible = False
        '
        'cmbG2Grass
        '
        cmbG2Grass.BackColor = System.Drawing.Color.Ivory
        cmbG2Grass.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbG2Grass.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        cmbG2Grass.ImeMode = System.Windows.Forms.ImeMode.Off
        cmbG2Grass.Location = New System.Drawing.Point(136, 2)
        cmbG2Grass.Name = "cmbG2Grass"
        cmbG2Grass.Size = New System.Drawing.Size(90, 20)
        cmbG2Grass.TabIndex = 1
        cmbG2Grass.TabStop = False
        cmbG2Grass.Text = "コーライ"
        '
        'rbtn2Green
        '
        rbtn2Green.Checked = True
        rbtn2Green.Location = New System.Drawing.Point(6, 48)
        rbtn2Green.Name = "rbtn2Green"
        rbtn2Green.Size = New System.Drawing.Size(75, 20)
        rbtn2Green.TabIndex = 10
        rbtn2Green.TabStop = True
        rbtn2Green.Text = "2Green"
        '
        'rbtn1Green
        '
        rbtn1Green.Location = New System.Drawing.Point(6, 25)
        rbtn1Green.Name = "rbtn1Green"
        rbtn1Green.Size = New System.Drawing.Size(75, 20)
        rbtn1Green.TabIndex = 9
        rbtn1Green.Text = "1Green"
        '
        'pnlOneGreenGrass
        '
        pnlOneGreenGrass.Controls.Add(lblCiGrassName)
        pnlOneGreenGrass.Controls.Add(cmbG1Grass)
        pnlOneGreenGrass.Location = New System.Drawing.Point(226, 0)
        pnlOneGreenGrass.Name = "pnlOneGreenGrass"
        pnlOneGreenGrass.Size = New System.Drawing.Size(95, 44)
        pnlOneGreenGrass.TabIndex = 14
        '
        'lblCiGrassName
        '
        lblCiGrassName.AutoSize = True
        lblCiGrassName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        lblCiGrassName.Location = New System.Drawing.Point(30, 5)
        lblCiGrassName.Name = "lblCiGrassName"
        lblCiGrassName.Size = New System.Drawing.Size(31, 12)
        lblCiGrassName.TabIndex = 1
        lblCiGrassName.Text = "芝種"
        '
        'cmbG1Grass
        '
        cmbG1Grass.BackColor = System.Drawing.SystemColors.Window
        cmbG1Grass.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbG1Grass.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        cmbG1Grass.ImeMode = System.Windows.Forms.ImeMode.Off
        cmbG1Grass.Location = New System.Drawing.Point(0, 21)
        cmbG1Grass.Name = "cmbG1Grass"
        cmbG1Grass.Size = New System.Drawing.Size(90, 20)
        cmbG1Grass.TabIndex = 0
        cmbG1Grass.TabStop = False
        cmbG1Grass.Text = "コーライ"
        '
        'lblOneGreenName
        '
        lblOneGreenName.BackColor = System.Drawing.Color.Transparent
        lblOneGreenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblOneGreenName.ForeColor = System.Drawing.Color.DarkBlue
        lblOneGreenName.Location = New System.Drawing.Point(95, 25)
        lblOneGreenName.Name = "lblOneGreenName"
        lblOneGreenName.Size = New System.Drawing.Size(25, 15)
        lblOneGreenName.TabIndex = 5
        lblOneGreenName.Text = "G1"
        lblOneGreenName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblOneGreenName.Visible = False
        '
        'pnlClubKensaku
        '
        pnlClubKensaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        pnlClubKensaku.Controls.Add(lblCiExpVerNo)
        pnlClubKensaku.Controls.Add(lstCiClubNameKensaku)
        pnlClubKensaku.Controls.Add(btnImportFromExport)
        pnlClubKensaku.Controls.Add(lblCiCourseVerNo)
        pnlClubKensaku.Controls.Add(rbtnClubKensakuGojyuu)
        pnlClubKensaku.Controls.Add(lblCiClubNameKensaku)
        pnlClubKensaku.Controls.Add(cmbClubKensakuKen)
        pnlClubKensaku.Controls.Add(rbtnClubKensakuKenbetu)
        pnlClubKensaku.Controls.Add(rbtnClubKensakuRireki)
        pnlClubKensaku.Location = New System.Drawing.Point(697, 68)
        pnlClubKensaku.Name = "pnlClubKensaku"
        pnlClubKensaku.Size = New System.Drawing.Size(258, 219)
        pnlClubKensaku.TabIndex = 15
        '
        'lblCiExpVerNo
        '
        lblCiExpVerNo.AutoSize = True
        lblCiExpVerNo.BackColor = System.Drawing.Color.Transparent
        lblCiExpVerNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        lblCiExpVerNo.ForeColor = System.Drawing.Color.Black
        lblCiExpVerNo.Location = New System.Drawing.Point(166, 27)
        lblCiExpVerNo.Name = "lblCiExpVerNo"
        lblCiExpVerNo.Size = New System.Drawing.Size(54, 12)
        lblCiExpVerNo.TabIndex = 35
        lblCiExpVerNo.Text = "ExpVer."
        lblCiExpVerNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblCiExpVerNo.Visible = False
        '
        'lstCiClubNameKensaku
        '
        lstCiClubNameKensaku.HorizontalExtent = 400
        lstCiClubNameKensaku.HorizontalScrollbar = True
        lstCiClubNameKensaku.Location = New System.Drawing.Point(0, 68)
        lstCiClubNameKensaku.Name = "lstCiClubNameKensaku"
        lstCiClubNameKensaku.Size = New System.Drawing.Size(258, 277)
        lstCiClubNameKensaku.TabIndex = 22
        lstCiClubNameKensaku.TabStop = False
        '
        'btnImportFromExport
        '
        btnImportFromExport.BackColor = System.Drawing.Color.White
        btnImportFromExport.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btnImportFromExport.ForeColor = System.Drawing.Color.Black
        btnImportFromExport.Location = New System.Drawing.Point(27, 26)
        btnImportFromExport.Name = "btnImportFromExport"
        btnImportFromExport.Size = New System.Drawing.Size(131, 20)
        btnImportFromExport.TabIndex = 34
        btnImportFromExport.TabStop = False
        btnImportFromExport.Text = "コースデータを更新"
        btnImportFromExport.UseVisualStyleBackColor = False
        btnImportFromExport.Visible = False
        '
        'lblCiCourseVerNo
        '
        lblCiCourseVerNo.AutoSize = True
        lblCiCourseVerNo.BackColor = System.Drawing.Color.Transparent
        lblCiCourseVerNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        lblCiCourseVerNo.ForeColor = System.Drawing.Color.Black
        lblCiCourseVerNo.Location = New System.Drawing.Point(167, 8)
        lblCiCourseVerNo.Name = "lblCiCourseVerNo"
        lblCiCourseVerNo.Size = New System.Drawing.Size(54, 12)
        lblCiCourseVerNo.TabIndex = 30
        lblCiCourseVerNo.Text = "DataVer"
        lblCiCourseVerNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbtnClubKensakuGojyuu
        '
        rbtnClubKensakuGojyuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        rbtnClubKensakuGojyuu.Location = New System.Drawing.Point(52, 46)
        rbtnClubKensakuGojyuu.Name = "rbtnClubKensakuGojyuu"
        rbtnClubKensakuGojyuu.Size = New System.Drawing.Size(62, 21)
        rbtnClubKensakuGojyuu.TabIndex = 21
        rbtnClubKensakuGojyuu.Text = "五十音"
        '
        'lblCiClubNameKensaku
        '
        lblCiClubNameKensaku.BackColor = System.Drawing.Color.DarkGreen
        lblCiClubNameKensaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        lblCiClubNameKensaku.ForeColor = System.Drawing.Color.White
        lblCiClubNameKensaku.Location = New System.Drawing.Point(45, 4)
        lblCiClubNameKensaku.Name = "lblCiClubNameKensaku"
        lblCiClubNameKensaku.Size = New System.Drawing.Size(112, 20)
        lblCiClubNameKensaku.TabIndex = 20
        lblCiClubNameKensaku.Text = "登録済ゴルフ場"
        lblCiClubNameKensaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbClubKensakuKen
        '
        cmbClubKensakuKen.BackColor = System.Drawing.Color.DarkGreen
        cmbClubKensakuKen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbClubKensakuKen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        cmbClubKensakuKen.ForeColor = System.Drawing.Color.White
        cmbClubKensakuKen.Location = New System.Drawing.Point(165, 44)
        cmbClubKensakuKen.MaxDropDownItems = 10
        cmbClubKensakuKen.Name = "cmbClubKensakuKen"
        cmbClubKensakuKen.Size = New System.Drawing.Size(86, 21)
        cmbClubKensakuKen.TabIndex = 3
        cmbClubKensakuKen.TabStop = False
        '
        'rbtnClubKensakuKenbetu
        '
        rbtnClubKensakuKenbetu.Checked = True
        rbtnClubKensakuKenbetu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        rbtnClubKensakuKenbetu.Location = New System.Drawing.Point(116, 46)
        rbtnClubKensakuKenbetu.Name = "rbtnClubKensakuKenbetu"
        rbtnClubKensakuKenbetu.Size = New System.Drawing.Size(49, 21)
        rbtnClubKensakuKenbetu.TabIndex = 2
        rbtnClubKensakuKenbetu.TabStop = True
        rbtnClubKensakuKenbetu.Text = "県別"
        '
        'rbtnClubKensakuRireki
        '
        rbtnClubKensakuRireki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        rbtnClubKensakuRireki.Location = New System.Drawing.Point(0, 46)
        rbtnClubKensakuRireki.Name = "rbtnClubKensakuRireki"
        rbtnClubKensakuRireki.Size = New System.Drawing.Size(49, 21)
        rbtnClubKensakuRireki.TabIndex = 1
        rbtnClubKensakuRireki.Text = "履歴"
        '
        'btnCourseInfoRecover
        '
        btnCourseInfoRecover.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnCourseInfoRecover.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        btnCourseInfoRecover.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btnCourseInfoRecover.Location = New System.Drawing.Point(978, 7)
        btnCourseInfoRecover.Name = "btnCourseInfoRecover"
        btnCourseInfoRecover.Size = New System.Drawing.Size(52, 21)
        btnCourseInfoRecover.TabIndex = 28
        btnCourseInfoRecover.TabStop = False
        btnCourseInfoRecover.Text = "データを初期化"
        btnCourseInfoRecover.UseVisualStyleBackColor = False
        btnCourseInfoRecover.Visible = False
        '
        'btnCiSaveJGARate
        '
        btnCiSaveJGARate.BackColor = System.Drawing.Color.Gainsboro
        btnCiSaveJGARate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        btnCiSaveJGARate.ForeColor = System.Drawing.Color.Black
        btnCiSaveJGARate.Location = New System.Drawing.Point(987, 114)
        btnCiSaveJGARate.Name = "btnCiSaveJGARate"
        btnCiSaveJGARate.Size = New System.Drawing.Size(78, 20)
        btnCiSaveJGARate.TabIndex = 21
        btnCiSaveJGARate.TabStop = False
        btnCiSaveJGARate.Text = "レート切替"
        btnCiSaveJGARate.UseVisualStyleBackColor = False
        btnCiSaveJGARate.Visible = False
        '
    End Sub

End Class
