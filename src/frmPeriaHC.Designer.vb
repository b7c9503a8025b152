<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeriaHC
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlPar = New System.Windows.Forms.Panel
        Me.pnlPeriaHall = New System.Windows.Forms.Panel
        Me.btnPeriaSet = New System.Windows.Forms.Button
        Me.btnPeriaCansel = New System.Windows.Forms.Button
        Me.pnlPeHdcpHall = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtPeParPlusCut = New System.Windows.Forms.TextBox
        Me.txtPeDblParPlusCut = New System.Windows.Forms.TextBox
        Me.rbtnPeParPlusCut = New System.Windows.Forms.RadioButton
        Me.rbtnPeDblPlusCut = New System.Windows.Forms.RadioButton
        Me.rbtnPeTriplCut = New System.Windows.Forms.RadioButton
        Me.rbtnPeDblParCut = New System.Windows.Forms.RadioButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.btnPeriaAutoSet = New System.Windows.Forms.Button
        Me.lblPeriaMaxCut = New System.Windows.Forms.Label
        Me.txtPeStrkLimit = New System.Windows.Forms.TextBox
        Me.btnPeriaChkReset = New System.Windows.Forms.Button
        Me.txtPeMaxHc = New System.Windows.Forms.TextBox
        Me.lblPeMaxHc = New System.Windows.Forms.Label
        Me.lblPeriaCoursePar = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.pnlPeHall1 = New System.Windows.Forms.Panel
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.pnlPeHall10 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPe_BackCourse = New System.Windows.Forms.TextBox
        Me.txtPe_FrontCourse = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbtnPeGrossMatchPrior = New System.Windows.Forms.RadioButton
        Me.rbtnPeGrossFemailPrior = New System.Windows.Forms.RadioButton
        Me.txtPriOrderName = New System.Windows.Forms.TextBox
        Me.lblPriOrderName = New System.Windows.Forms.Label
        Me.rbtnPeMatchPrior = New System.Windows.Forms.RadioButton
        Me.rbtnPeFemailPrior = New System.Windows.Forms.RadioButton
        Me.rbtnPeGrossPrior = New System.Windows.Forms.RadioButton
        Me.rbtnPeAgePrior = New System.Windows.Forms.RadioButton
        Me.lblPeriaSameNetPrior = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbtnPeModeNone = New System.Windows.Forms.RadioButton
        Me.pnlAdjustHdcp = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.chkAdjustTeeHdcp = New System.Windows.Forms.CheckBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.rbtnPeMode6 = New System.Windows.Forms.RadioButton
        Me.rbtnPeMode2 = New System.Windows.Forms.RadioButton
        Me.rbtnPeMode5 = New System.Windows.Forms.RadioButton
        Me.rbtnPeMode4 = New System.Windows.Forms.RadioButton
        Me.rbtnPeMode3 = New System.Windows.Forms.RadioButton
        Me.rbtnPeMode1 = New System.Windows.Forms.RadioButton
        Me.rbtnPeMode0 = New System.Windows.Forms.RadioButton
        Me.lblCompePeriaTitle = New System.Windows.Forms.Label
        Me.txtCompeName = New System.Windows.Forms.TextBox
        Me.chkCompeShowScrParDif = New System.Windows.Forms.CheckBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.dtpTopStartTime = New System.Windows.Forms.DateTimePicker
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtStartTimeStep = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.chkReOrderHideHall = New System.Windows.Forms.CheckBox
        Me.pnlCompeStartTime = New System.Windows.Forms.Panel
        Me.lblCompeStartTime = New System.Windows.Forms.Label
        Me.rbtnGrpMode3 = New System.Windows.Forms.RadioButton
        Me.rbtnGrpMode2 = New System.Windows.Forms.RadioButton
        Me.rbtnGrpMode1 = New System.Windows.Forms.RadioButton
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.dtpInTopStartTime = New System.Windows.Forms.DateTimePicker
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.ToolTipPeria = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlPeHdcpHall.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlPeHall1.SuspendLayout()
        Me.pnlPeHall10.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlAdjustHdcp.SuspendLayout()
        Me.pnlCompeStartTime.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlPar
        '
        Me.pnlPar.Location = New System.Drawing.Point(75, 75)
        Me.pnlPar.Name = "pnlPar"
        Me.pnlPar.Size = New System.Drawing.Size(655, 25)
        Me.pnlPar.TabIndex = 0
        '
        'pnlPeriaHall
        '
        Me.pnlPeriaHall.Location = New System.Drawing.Point(75, 35)
        Me.pnlPeriaHall.Name = "pnlPeriaHall"
        Me.pnlPeriaHall.Size = New System.Drawing.Size(655, 15)
        Me.pnlPeriaHall.TabIndex = 1
        '
        'btnPeriaSet
        '
        Me.btnPeriaSet.BackColor = System.Drawing.Color.Blue
        Me.btnPeriaSet.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPeriaSet.ForeColor = System.Drawing.Color.White
        Me.btnPeriaSet.Location = New System.Drawing.Point(570, 4)
        Me.btnPeriaSet.Name = "btnPeriaSet"
        Me.btnPeriaSet.Size = New System.Drawing.Size(92, 30)
        Me.btnPeriaSet.TabIndex = 2
        Me.btnPeriaSet.TabStop = False
        Me.btnPeriaSet.Text = "設定完了"
        Me.btnPeriaSet.UseVisualStyleBackColor = False
        '
        'btnPeriaCansel
        '
        Me.btnPeriaCansel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPeriaCansel.Location = New System.Drawing.Point(693, 8)
        Me.btnPeriaCansel.Name = "btnPeriaCansel"
        Me.btnPeriaCansel.Size = New System.Drawing.Size(75, 23)
        Me.btnPeriaCansel.TabIndex = 3
        Me.btnPeriaCansel.TabStop = False
        Me.btnPeriaCansel.Text = "キャンセル"
        '
        'pnlPeHdcpHall
        '
        Me.pnlPeHdcpHall.BackColor = System.Drawing.Color.LightCyan
        Me.pnlPeHdcpHall.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlPeHdcpHall.Controls.Add(Me.Label31)
        Me.pnlPeHdcpHall.Controls.Add(Me.Panel3)
        Me.pnlPeHdcpHall.Controls.Add(Me.Label34)
        Me.pnlPeHdcpHall.Controls.Add(Me.btnPeriaAutoSet)
        Me.pnlPeHdcpHall.Controls.Add(Me.lblPeriaMaxCut)
        Me.pnlPeHdcpHall.Controls.Add(Me.txtPeStrkLimit)
        Me.pnlPeHdcpHall.Controls.Add(Me.btnPeriaChkReset)
        Me.pnlPeHdcpHall.Controls.Add(Me.txtPeMaxHc)
        Me.pnlPeHdcpHall.Controls.Add(Me.lblPeMaxHc)
        Me.pnlPeHdcpHall.Controls.Add(Me.lblPeriaCoursePar)
        Me.pnlPeHdcpHall.Controls.Add(Me.Label28)
        Me.pnlPeHdcpHall.Controls.Add(Me.pnlPeHall1)
        Me.pnlPeHdcpHall.Controls.Add(Me.pnlPeHall10)
        Me.pnlPeHdcpHall.Controls.Add(Me.Panel2)
        Me.pnlPeHdcpHall.Controls.Add(Me.txtPe_BackCourse)
        Me.pnlPeHdcpHall.Controls.Add(Me.txtPe_FrontCourse)
        Me.pnlPeHdcpHall.Controls.Add(Me.pnlPar)
        Me.pnlPeHdcpHall.Controls.Add(Me.pnlPeriaHall)
        Me.pnlPeHdcpHall.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlPeHdcpHall.Location = New System.Drawing.Point(15, 314)
        Me.pnlPeHdcpHall.Name = "pnlPeHdcpHall"
        Me.pnlPeHdcpHall.Size = New System.Drawing.Size(790, 212)
        Me.pnlPeHdcpHall.TabIndex = 4
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Blue
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(8, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(121, 23)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "隠しホールの設定"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtPeParPlusCut)
        Me.Panel3.Controls.Add(Me.txtPeDblParPlusCut)
        Me.Panel3.Controls.Add(Me.rbtnPeParPlusCut)
        Me.Panel3.Controls.Add(Me.rbtnPeDblPlusCut)
        Me.Panel3.Controls.Add(Me.rbtnPeTriplCut)
        Me.Panel3.Controls.Add(Me.rbtnPeDblParCut)
        Me.Panel3.Location = New System.Drawing.Point(138, 141)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(595, 24)
        Me.Panel3.TabIndex = 17
        '
        'txtPeParPlusCut
        '
        Me.txtPeParPlusCut.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtPeParPlusCut.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPeParPlusCut.Location = New System.Drawing.Point(542, 2)
        Me.txtPeParPlusCut.MaxLength = 2
        Me.txtPeParPlusCut.Name = "txtPeParPlusCut"
        Me.txtPeParPlusCut.Size = New System.Drawing.Size(30, 21)
        Me.txtPeParPlusCut.TabIndex = 15
        Me.txtPeParPlusCut.Text = "0"
        Me.txtPeParPlusCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPeDblParPlusCut
        '
        Me.txtPeDblParPlusCut.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtPeDblParPlusCut.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPeDblParPlusCut.Location = New System.Drawing.Point(422, 2)
        Me.txtPeDblParPlusCut.MaxLength = 2
        Me.txtPeDblParPlusCut.Name = "txtPeDblParPlusCut"
        Me.txtPeDblParPlusCut.Size = New System.Drawing.Size(30, 21)
        Me.txtPeDblParPlusCut.TabIndex = 14
        Me.txtPeDblParPlusCut.Text = "0"
        Me.txtPeDblParPlusCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbtnPeParPlusCut
        '
        Me.rbtnPeParPlusCut.AutoSize = True
        Me.rbtnPeParPlusCut.Location = New System.Drawing.Point(477, 4)
        Me.rbtnPeParPlusCut.Name = "rbtnPeParPlusCut"
        Me.rbtnPeParPlusCut.Size = New System.Drawing.Size(69, 16)
        Me.rbtnPeParPlusCut.TabIndex = 3
        Me.rbtnPeParPlusCut.TabStop = True
        Me.rbtnPeParPlusCut.Text = "Par値＋"
        Me.rbtnPeParPlusCut.UseVisualStyleBackColor = True
        '
        'rbtnPeDblPlusCut
        '
        Me.rbtnPeDblPlusCut.AutoSize = True
        Me.rbtnPeDblPlusCut.Location = New System.Drawing.Point(325, 4)
        Me.rbtnPeDblPlusCut.Name = "rbtnPeDblPlusCut"
        Me.rbtnPeDblPlusCut.Size = New System.Drawing.Size(99, 16)
        Me.rbtnPeDblPlusCut.TabIndex = 2
        Me.rbtnPeDblPlusCut.TabStop = True
        Me.rbtnPeDblPlusCut.Text = "Par値 X 2 ＋"
        Me.rbtnPeDblPlusCut.UseVisualStyleBackColor = True
        '
        'rbtnPeTriplCut
        '
        Me.rbtnPeTriplCut.AutoSize = True
        Me.rbtnPeTriplCut.Location = New System.Drawing.Point(171, 4)
        Me.rbtnPeTriplCut.Name = "rbtnPeTriplCut"
        Me.rbtnPeTriplCut.Size = New System.Drawing.Size(133, 16)
        Me.rbtnPeTriplCut.TabIndex = 1
        Me.rbtnPeTriplCut.TabStop = True
        Me.rbtnPeTriplCut.Text = "トリプル (Par値 + 3)"
        Me.rbtnPeTriplCut.UseVisualStyleBackColor = True
        '
        'rbtnPeDblParCut
        '
        Me.rbtnPeDblParCut.AutoSize = True
        Me.rbtnPeDblParCut.Location = New System.Drawing.Point(4, 4)
        Me.rbtnPeDblParCut.Name = "rbtnPeDblParCut"
        Me.rbtnPeDblParCut.Size = New System.Drawing.Size(149, 16)
        Me.rbtnPeDblParCut.TabIndex = 0
        Me.rbtnPeDblParCut.TabStop = True
        Me.rbtnPeDblParCut.Text = "ダブルパー (Par値 X 2)"
        Me.rbtnPeDblParCut.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(617, 186)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 12)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "Par値 X 2 ＋"
        Me.Label34.Visible = False
        '
        'btnPeriaAutoSet
        '
        Me.btnPeriaAutoSet.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPeriaAutoSet.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPeriaAutoSet.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnPeriaAutoSet.Location = New System.Drawing.Point(310, 102)
        Me.btnPeriaAutoSet.Name = "btnPeriaAutoSet"
        Me.btnPeriaAutoSet.Size = New System.Drawing.Size(170, 25)
        Me.btnPeriaAutoSet.TabIndex = 15
        Me.btnPeriaAutoSet.TabStop = False
        Me.btnPeriaAutoSet.Text = "隠しホールの自動設定"
        Me.btnPeriaAutoSet.UseVisualStyleBackColor = False
        '
        'lblPeriaMaxCut
        '
        Me.lblPeriaMaxCut.BackColor = System.Drawing.Color.Blue
        Me.lblPeriaMaxCut.ForeColor = System.Drawing.Color.White
        Me.lblPeriaMaxCut.Location = New System.Drawing.Point(15, 146)
        Me.lblPeriaMaxCut.Name = "lblPeriaMaxCut"
        Me.lblPeriaMaxCut.Size = New System.Drawing.Size(110, 16)
        Me.lblPeriaMaxCut.TabIndex = 14
        Me.lblPeriaMaxCut.Text = "１ホールの最大打数"
        Me.lblPeriaMaxCut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPeStrkLimit
        '
        Me.txtPeStrkLimit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtPeStrkLimit.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPeStrkLimit.Location = New System.Drawing.Point(715, 184)
        Me.txtPeStrkLimit.MaxLength = 2
        Me.txtPeStrkLimit.Name = "txtPeStrkLimit"
        Me.txtPeStrkLimit.Size = New System.Drawing.Size(30, 21)
        Me.txtPeStrkLimit.TabIndex = 13
        Me.txtPeStrkLimit.Text = "0"
        Me.txtPeStrkLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPeStrkLimit.Visible = False
        '
        'btnPeriaChkReset
        '
        Me.btnPeriaChkReset.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPeriaChkReset.Location = New System.Drawing.Point(735, 35)
        Me.btnPeriaChkReset.Name = "btnPeriaChkReset"
        Me.btnPeriaChkReset.Size = New System.Drawing.Size(45, 20)
        Me.btnPeriaChkReset.TabIndex = 11
        Me.btnPeriaChkReset.TabStop = False
        Me.btnPeriaChkReset.Text = "Reset"
        '
        'txtPeMaxHc
        '
        Me.txtPeMaxHc.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtPeMaxHc.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPeMaxHc.Location = New System.Drawing.Point(83, 181)
        Me.txtPeMaxHc.MaxLength = 2
        Me.txtPeMaxHc.Name = "txtPeMaxHc"
        Me.txtPeMaxHc.Size = New System.Drawing.Size(45, 21)
        Me.txtPeMaxHc.TabIndex = 10
        Me.txtPeMaxHc.TabStop = False
        Me.txtPeMaxHc.Text = "40"
        Me.txtPeMaxHc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPeMaxHc
        '
        Me.lblPeMaxHc.Location = New System.Drawing.Point(10, 186)
        Me.lblPeMaxHc.Name = "lblPeMaxHc"
        Me.lblPeMaxHc.Size = New System.Drawing.Size(66, 15)
        Me.lblPeMaxHc.TabIndex = 9
        Me.lblPeMaxHc.Text = "最大HDCP"
        '
        'lblPeriaCoursePar
        '
        Me.lblPeriaCoursePar.Location = New System.Drawing.Point(30, 85)
        Me.lblPeriaCoursePar.Name = "lblPeriaCoursePar"
        Me.lblPeriaCoursePar.Size = New System.Drawing.Size(40, 15)
        Me.lblPeriaCoursePar.TabIndex = 8
        Me.lblPeriaCoursePar.Text = "PAR"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(10, 35)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 15)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "隠しホール"
        '
        'pnlPeHall1
        '
        Me.pnlPeHall1.Controls.Add(Me.Label40)
        Me.pnlPeHall1.Controls.Add(Me.Label19)
        Me.pnlPeHall1.Controls.Add(Me.Label20)
        Me.pnlPeHall1.Controls.Add(Me.Label21)
        Me.pnlPeHall1.Controls.Add(Me.Label22)
        Me.pnlPeHall1.Controls.Add(Me.Label23)
        Me.pnlPeHall1.Controls.Add(Me.Label24)
        Me.pnlPeHall1.Controls.Add(Me.Label25)
        Me.pnlPeHall1.Controls.Add(Me.Label26)
        Me.pnlPeHall1.Location = New System.Drawing.Point(303, 184)
        Me.pnlPeHall1.Name = "pnlPeHall1"
        Me.pnlPeHall1.Size = New System.Drawing.Size(310, 15)
        Me.pnlPeHall1.TabIndex = 6
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 15)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "1"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(280, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 15)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "9"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(245, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 15)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "8"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(210, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 15)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "7"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(175, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 15)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "6"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(140, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(25, 15)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "5"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(105, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(25, 15)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "4"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(70, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 15)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "3"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(35, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 15)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "2"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPeHall10
        '
        Me.pnlPeHall10.Controls.Add(Me.Label10)
        Me.pnlPeHall10.Controls.Add(Me.Label11)
        Me.pnlPeHall10.Controls.Add(Me.Label12)
        Me.pnlPeHall10.Controls.Add(Me.Label13)
        Me.pnlPeHall10.Controls.Add(Me.Label14)
        Me.pnlPeHall10.Controls.Add(Me.Label15)
        Me.pnlPeHall10.Controls.Add(Me.Label16)
        Me.pnlPeHall10.Controls.Add(Me.Label17)
        Me.pnlPeHall10.Controls.Add(Me.Label18)
        Me.pnlPeHall10.Location = New System.Drawing.Point(400, 55)
        Me.pnlPeHall10.Name = "pnlPeHall10"
        Me.pnlPeHall10.Size = New System.Drawing.Size(315, 15)
        Me.pnlPeHall10.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(280, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 15)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "18"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(245, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 15)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "17"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(210, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 15)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "16"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(175, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 15)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "15"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(140, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 15)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "14"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(105, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 15)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "13"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(70, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 15)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "12"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(35, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 15)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "11"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "10"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(75, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(315, 15)
        Me.Panel2.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(174, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(280, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 15)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(245, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 15)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(210, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 15)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(140, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(105, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(70, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPe_BackCourse
        '
        Me.txtPe_BackCourse.BackColor = System.Drawing.Color.White
        Me.txtPe_BackCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPe_BackCourse.Location = New System.Drawing.Point(505, 5)
        Me.txtPe_BackCourse.Name = "txtPe_BackCourse"
        Me.txtPe_BackCourse.ReadOnly = True
        Me.txtPe_BackCourse.Size = New System.Drawing.Size(100, 20)
        Me.txtPe_BackCourse.TabIndex = 3
        Me.txtPe_BackCourse.TabStop = False
        Me.txtPe_BackCourse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPe_FrontCourse
        '
        Me.txtPe_FrontCourse.BackColor = System.Drawing.Color.White
        Me.txtPe_FrontCourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPe_FrontCourse.Location = New System.Drawing.Point(257, 5)
        Me.txtPe_FrontCourse.Name = "txtPe_FrontCourse"
        Me.txtPe_FrontCourse.ReadOnly = True
        Me.txtPe_FrontCourse.Size = New System.Drawing.Size(100, 20)
        Me.txtPe_FrontCourse.TabIndex = 2
        Me.txtPe_FrontCourse.TabStop = False
        Me.txtPe_FrontCourse.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightCyan
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.rbtnPeGrossMatchPrior)
        Me.Panel1.Controls.Add(Me.rbtnPeGrossFemailPrior)
        Me.Panel1.Controls.Add(Me.txtPriOrderName)
        Me.Panel1.Controls.Add(Me.lblPriOrderName)
        Me.Panel1.Controls.Add(Me.rbtnPeMatchPrior)
        Me.Panel1.Controls.Add(Me.rbtnPeFemailPrior)
        Me.Panel1.Controls.Add(Me.rbtnPeGrossPrior)
        Me.Panel1.Controls.Add(Me.rbtnPeAgePrior)
        Me.Panel1.Controls.Add(Me.lblPeriaSameNetPrior)
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(15, 543)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(395, 285)
        Me.Panel1.TabIndex = 12
        '
        'rbtnPeGrossMatchPrior
        '
        Me.rbtnPeGrossMatchPrior.Location = New System.Drawing.Point(25, 111)
        Me.rbtnPeGrossMatchPrior.Name = "rbtnPeGrossMatchPrior"
        Me.rbtnPeGrossMatchPrior.Size = New System.Drawing.Size(267, 21)
        Me.rbtnPeGrossMatchPrior.TabIndex = 8
        Me.rbtnPeGrossMatchPrior.Text = "GROSS（小）---マッチング---カウントバック"
        '
        'rbtnPeGrossFemailPrior
        '
        Me.rbtnPeGrossFemailPrior.Location = New System.Drawing.Point(25, 161)
        Me.rbtnPeGrossFemailPrior.Name = "rbtnPeGrossFemailPrior"
        Me.rbtnPeGrossFemailPrior.Size = New System.Drawing.Size(250, 21)
        Me.rbtnPeGrossFemailPrior.TabIndex = 7
        Me.rbtnPeGrossFemailPrior.Text = "GROSS（小） --- 女性 ---　年齢（上）　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtPriOrderName
        '
        Me.txtPriOrderName.BackColor = System.Drawing.Color.White
        Me.txtPriOrderName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPriOrderName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtPriOrderName.Location = New System.Drawing.Point(22, 226)
        Me.txtPriOrderName.Multiline = True
        Me.txtPriOrderName.Name = "txtPriOrderName"
        Me.txtPriOrderName.Size = New System.Drawing.Size(336, 48)
        Me.txtPriOrderName.TabIndex = 6
        '
        'lblPriOrderName
        '
        Me.lblPriOrderName.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPriOrderName.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPriOrderName.Location = New System.Drawing.Point(21, 199)
        Me.lblPriOrderName.Name = "lblPriOrderName"
        Me.lblPriOrderName.Size = New System.Drawing.Size(337, 26)
        Me.lblPriOrderName.TabIndex = 5
        Me.lblPriOrderName.Text = "同順位の場合、上記設定を無視して上位にするプレイヤ名    　（複数名はコンマで区切る）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'rbtnPeMatchPrior
        '
        Me.rbtnPeMatchPrior.Checked = True
        Me.rbtnPeMatchPrior.Location = New System.Drawing.Point(25, 36)
        Me.rbtnPeMatchPrior.Name = "rbtnPeMatchPrior"
        Me.rbtnPeMatchPrior.Size = New System.Drawing.Size(267, 21)
        Me.rbtnPeMatchPrior.TabIndex = 4
        Me.rbtnPeMatchPrior.TabStop = True
        Me.rbtnPeMatchPrior.Text = "マッチング---カウントバック---GROSS（小）"
        '
        'rbtnPeFemailPrior
        '
        Me.rbtnPeFemailPrior.Location = New System.Drawing.Point(25, 86)
        Me.rbtnPeFemailPrior.Name = "rbtnPeFemailPrior"
        Me.rbtnPeFemailPrior.Size = New System.Drawing.Size(267, 21)
        Me.rbtnPeFemailPrior.TabIndex = 3
        Me.rbtnPeFemailPrior.Text = "女性 ---　年齢（上）　---　GROSS（小）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'rbtnPeGrossPrior
        '
        Me.rbtnPeGrossPrior.Location = New System.Drawing.Point(25, 136)
        Me.rbtnPeGrossPrior.Name = "rbtnPeGrossPrior"
        Me.rbtnPeGrossPrior.Size = New System.Drawing.Size(250, 21)
        Me.rbtnPeGrossPrior.TabIndex = 2
        Me.rbtnPeGrossPrior.Text = "GROSS（小） --- 年齢（上）　---　女性" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'rbtnPeAgePrior
        '
        Me.rbtnPeAgePrior.Location = New System.Drawing.Point(25, 61)
        Me.rbtnPeAgePrior.Name = "rbtnPeAgePrior"
        Me.rbtnPeAgePrior.Size = New System.Drawing.Size(267, 21)
        Me.rbtnPeAgePrior.TabIndex = 1
        Me.rbtnPeAgePrior.Text = "年齢（上）　---　女性 ---　GROSS（小）"
        '
        'lblPeriaSameNetPrior
        '
        Me.lblPeriaSameNetPrior.BackColor = System.Drawing.Color.Blue
        Me.lblPeriaSameNetPrior.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPeriaSameNetPrior.ForeColor = System.Drawing.Color.White
        Me.lblPeriaSameNetPrior.Location = New System.Drawing.Point(7, 7)
        Me.lblPeriaSameNetPrior.Name = "lblPeriaSameNetPrior"
        Me.lblPeriaSameNetPrior.Size = New System.Drawing.Size(234, 20)
        Me.lblPeriaSameNetPrior.TabIndex = 0
        Me.lblPeriaSameNetPrior.Text = "同順位の場合に上位を決める方法"
        Me.lblPeriaSameNetPrior.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightCyan
        Me.GroupBox1.Controls.Add(Me.rbtnPeModeNone)
        Me.GroupBox1.Controls.Add(Me.pnlAdjustHdcp)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.rbtnPeMode6)
        Me.GroupBox1.Controls.Add(Me.rbtnPeMode2)
        Me.GroupBox1.Controls.Add(Me.rbtnPeMode5)
        Me.GroupBox1.Controls.Add(Me.rbtnPeMode4)
        Me.GroupBox1.Controls.Add(Me.rbtnPeMode3)
        Me.GroupBox1.Controls.Add(Me.rbtnPeMode1)
        Me.GroupBox1.Controls.Add(Me.rbtnPeMode0)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 87)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(791, 214)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'rbtnPeModeNone
        '
        Me.rbtnPeModeNone.Location = New System.Drawing.Point(127, 7)
        Me.rbtnPeModeNone.Name = "rbtnPeModeNone"
        Me.rbtnPeModeNone.Size = New System.Drawing.Size(81, 24)
        Me.rbtnPeModeNone.TabIndex = 12
        Me.rbtnPeModeNone.Text = "未設定"
        '
        'pnlAdjustHdcp
        '
        Me.pnlAdjustHdcp.BackColor = System.Drawing.Color.Transparent
        Me.pnlAdjustHdcp.Controls.Add(Me.Label30)
        Me.pnlAdjustHdcp.Controls.Add(Me.chkAdjustTeeHdcp)
        Me.pnlAdjustHdcp.Location = New System.Drawing.Point(491, 138)
        Me.pnlAdjustHdcp.Name = "pnlAdjustHdcp"
        Me.pnlAdjustHdcp.Size = New System.Drawing.Size(268, 70)
        Me.pnlAdjustHdcp.TabIndex = 11
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(244, 39)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "登録されたハンディは、スロープレート及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "使用ティーにより正しく調整されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "調整し" & _
            "ない場合は下記にチェックを入れます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'chkAdjustTeeHdcp
        '
        Me.chkAdjustTeeHdcp.AutoSize = True
        Me.chkAdjustTeeHdcp.Location = New System.Drawing.Point(18, 47)
        Me.chkAdjustTeeHdcp.Name = "chkAdjustTeeHdcp"
        Me.chkAdjustTeeHdcp.Size = New System.Drawing.Size(147, 16)
        Me.chkAdjustTeeHdcp.TabIndex = 7
        Me.chkAdjustTeeHdcp.Text = "HDCPの調整をしない。"
        Me.chkAdjustTeeHdcp.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Navy
        Me.Label29.Location = New System.Drawing.Point(480, 55)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(163, 15)
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "登録されたハンディを使う"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Navy
        Me.Label27.Location = New System.Drawing.Point(14, 53)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(179, 15)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "隠しホールでハンディを算出"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Blue
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(9, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(90, 23)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "競技方式"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbtnPeMode6
        '
        Me.rbtnPeMode6.Location = New System.Drawing.Point(13, 161)
        Me.rbtnPeMode6.Name = "rbtnPeMode6"
        Me.rbtnPeMode6.Size = New System.Drawing.Size(420, 24)
        Me.rbtnPeMode6.TabIndex = 6
        Me.rbtnPeMode6.Text = "フリー　　(任意のホールを隠しホールに設定できます)"
        '
        'rbtnPeMode2
        '
        Me.rbtnPeMode2.Location = New System.Drawing.Point(506, 77)
        Me.rbtnPeMode2.Name = "rbtnPeMode2"
        Me.rbtnPeMode2.Size = New System.Drawing.Size(132, 24)
        Me.rbtnPeMode2.TabIndex = 5
        Me.rbtnPeMode2.Text = "仲間内 ＨＤＣＰ"
        '
        'rbtnPeMode5
        '
        Me.rbtnPeMode5.Location = New System.Drawing.Point(13, 134)
        Me.rbtnPeMode5.Name = "rbtnPeMode5"
        Me.rbtnPeMode5.Size = New System.Drawing.Size(420, 24)
        Me.rbtnPeMode5.TabIndex = 4
        Me.rbtnPeMode5.Text = "新新ペリア (PAR3,PAR5 各1) X2(OUT,IN) PAR4 5ホール　　計9ホール" & _
            " PAR36"
        '
        'rbtnPeMode4
        '
        Me.rbtnPeMode4.Checked = True
        Me.rbtnPeMode4.Location = New System.Drawing.Point(13, 107)
        Me.rbtnPeMode4.Name = "rbtnPeMode4"
        Me.rbtnPeMode4.Size = New System.Drawing.Size(458, 24)
        Me.rbtnPeMode4.TabIndex = 3
        Me.rbtnPeMode4.TabStop = True
        Me.rbtnPeMode4.Text = "新ペリア（ダブルペリア）    (PAR3,PAR5 各1, PAR4 4ホール)X2  計12ホール  PAR48"
        '
        'rbtnPeMode3
        '
        Me.rbtnPeMode3.Location = New System.Drawing.Point(13, 79)
        Me.rbtnPeMode3.Name = "rbtnPeMode3"
        Me.rbtnPeMode3.Size = New System.Drawing.Size(420, 24)
        Me.rbtnPeMode3.TabIndex = 2
        Me.rbtnPeMode3.Text = "ペリア       (PAR3,4,5 各1ホール) X2(OUT,IN)  計6ホール" & _
            " PAR 24"
        '
        'rbtnPeMode1
        '
        Me.rbtnPeMode1.Location = New System.Drawing.Point(506, 107)
        Me.rbtnPeMode1.Name = "rbtnPeMode1"
        Me.rbtnPeMode1.Size = New System.Drawing.Size(104, 24)
        Me.rbtnPeMode1.TabIndex = 1
        Me.rbtnPeMode1.Text = "JGA HDCP"
        '
        'rbtnPeMode0
        '
        Me.rbtnPeMode0.Location = New System.Drawing.Point(506, 15)
        Me.rbtnPeMode0.Name = "rbtnPeMode0"
        Me.rbtnPeMode0.Size = New System.Drawing.Size(167, 24)
        Me.rbtnPeMode0.TabIndex = 0
        Me.rbtnPeMode0.Text = "スクラッチ（全員ハンディ 0 ）"
        '
        'lblCompePeriaTitle
        '
        Me.lblCompePeriaTitle.BackColor = System.Drawing.Color.Blue
        Me.lblCompePeriaTitle.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCompePeriaTitle.ForeColor = System.Drawing.Color.White
        Me.lblCompePeriaTitle.Location = New System.Drawing.Point(4, 43)
        Me.lblCompePeriaTitle.Name = "lblCompePeriaTitle"
        Me.lblCompePeriaTitle.Size = New System.Drawing.Size(62, 18)
        Me.lblCompePeriaTitle.TabIndex = 6
        Me.lblCompePeriaTitle.Text = "タイトル"
        Me.lblCompePeriaTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCompeName
        '
        Me.txtCompeName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCompeName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCompeName.Location = New System.Drawing.Point(70, 40)
        Me.txtCompeName.Name = "txtCompeName"
        Me.txtCompeName.Size = New System.Drawing.Size(727, 21)
        Me.txtCompeName.TabIndex = 7
        Me.txtCompeName.TabStop = False
        '
        'chkCompeShowScrParDif
        '
        Me.chkCompeShowScrParDif.AutoSize = True
        Me.chkCompeShowScrParDif.Checked = True
        Me.chkCompeShowScrParDif.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCompeShowScrParDif.Location = New System.Drawing.Point(16, 21)
        Me.chkCompeShowScrParDif.Name = "chkCompeShowScrParDif"
        Me.chkCompeShowScrParDif.Size = New System.Drawing.Size(175, 16)
        Me.chkCompeShowScrParDif.TabIndex = 13
        Me.chkCompeShowScrParDif.Text = "打数とコースPARの差を表示"
        Me.chkCompeShowScrParDif.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(23, 40)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(98, 18)
        Me.Label108.TabIndex = 22
        Me.Label108.Text = "トップスタート"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpTopStartTime
        '
        Me.dtpTopStartTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpTopStartTime.Location = New System.Drawing.Point(174, 36)
        Me.dtpTopStartTime.Name = "dtpTopStartTime"
        Me.dtpTopStartTime.Size = New System.Drawing.Size(70, 22)
        Me.dtpTopStartTime.TabIndex = 21
        Me.dtpTopStartTime.TabStop = False
        Me.dtpTopStartTime.Value = New Date(2017, 8, 18, 0, 0, 0, 0)
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(19, 69)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(98, 18)
        Me.Label35.TabIndex = 23
        Me.Label35.Text = "スタート間隔"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStartTimeStep
        '
        Me.txtStartTimeStep.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtStartTimeStep.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtStartTimeStep.Location = New System.Drawing.Point(133, 68)
        Me.txtStartTimeStep.MaxLength = 2
        Me.txtStartTimeStep.Name = "txtStartTimeStep"
        Me.txtStartTimeStep.Size = New System.Drawing.Size(30, 21)
        Me.txtStartTimeStep.TabIndex = 24
        Me.txtStartTimeStep.TabStop = False
        Me.txtStartTimeStep.Text = "0"
        Me.txtStartTimeStep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(166, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 18)
        Me.Label36.TabIndex = 25
        Me.Label36.Text = "分"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkReOrderHideHall
        '
        Me.chkReOrderHideHall.AutoSize = True
        Me.chkReOrderHideHall.Checked = True
        Me.chkReOrderHideHall.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkReOrderHideHall.Location = New System.Drawing.Point(16, 40)
        Me.chkReOrderHideHall.Name = "chkReOrderHideHall"
        Me.chkReOrderHideHall.Size = New System.Drawing.Size(172, 16)
        Me.chkReOrderHideHall.TabIndex = 26
        Me.chkReOrderHideHall.Text = "隠しホールを他と分けて表示"
        Me.chkReOrderHideHall.UseVisualStyleBackColor = True
        '
        'pnlCompeStartTime
        '
        Me.pnlCompeStartTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlCompeStartTime.Controls.Add(Me.lblCompeStartTime)
        Me.pnlCompeStartTime.Controls.Add(Me.rbtnGrpMode3)
        Me.pnlCompeStartTime.Controls.Add(Me.rbtnGrpMode2)
        Me.pnlCompeStartTime.Controls.Add(Me.rbtnGrpMode1)
        Me.pnlCompeStartTime.Controls.Add(Me.Label44)
        Me.pnlCompeStartTime.Controls.Add(Me.Label42)
        Me.pnlCompeStartTime.Controls.Add(Me.dtpInTopStartTime)
        Me.pnlCompeStartTime.Controls.Add(Me.Label41)
        Me.pnlCompeStartTime.Controls.Add(Me.Label37)
        Me.pnlCompeStartTime.Controls.Add(Me.Label108)
        Me.pnlCompeStartTime.Controls.Add(Me.dtpTopStartTime)
        Me.pnlCompeStartTime.Controls.Add(Me.Label36)
        Me.pnlCompeStartTime.Controls.Add(Me.Label35)
        Me.pnlCompeStartTime.Controls.Add(Me.txtStartTimeStep)
        Me.pnlCompeStartTime.Location = New System.Drawing.Point(430, 546)
        Me.pnlCompeStartTime.Name = "pnlCompeStartTime"
        Me.pnlCompeStartTime.Size = New System.Drawing.Size(375, 153)
        Me.pnlCompeStartTime.TabIndex = 27
        '
        'lblCompeStartTime
        '
        Me.lblCompeStartTime.BackColor = System.Drawing.Color.Blue
        Me.lblCompeStartTime.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCompeStartTime.ForeColor = System.Drawing.Color.White
        Me.lblCompeStartTime.Location = New System.Drawing.Point(11, 9)
        Me.lblCompeStartTime.Name = "lblCompeStartTime"
        Me.lblCompeStartTime.Size = New System.Drawing.Size(167, 22)
        Me.lblCompeStartTime.TabIndex = 34
        Me.lblCompeStartTime.Text = "スタート時刻の自動算出"
        Me.lblCompeStartTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbtnGrpMode3
        '
        Me.rbtnGrpMode3.Location = New System.Drawing.Point(17, 290)
        Me.rbtnGrpMode3.Name = "rbtnGrpMode3"
        Me.rbtnGrpMode3.Size = New System.Drawing.Size(356, 22)
        Me.rbtnGrpMode3.TabIndex = 33
        Me.rbtnGrpMode3.Text = "新しく組番号とコースを乱数で自動作成する。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rbtnGrpMode3.Visible = False
        '
        'rbtnGrpMode2
        '
        Me.rbtnGrpMode2.Location = New System.Drawing.Point(16, 269)
        Me.rbtnGrpMode2.Name = "rbtnGrpMode2"
        Me.rbtnGrpMode2.Size = New System.Drawing.Size(356, 22)
        Me.rbtnGrpMode2.TabIndex = 32
        Me.rbtnGrpMode2.Text = "各組のリーダーを手動で設定し、残りのメンバーを乱数で作成。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rbtnGrpMode2.Visible = False
        '
        'rbtnGrpMode1
        '
        Me.rbtnGrpMode1.Checked = True
        Me.rbtnGrpMode1.Location = New System.Drawing.Point(17, 249)
        Me.rbtnGrpMode1.Name = "rbtnGrpMode1"
        Me.rbtnGrpMode1.Size = New System.Drawing.Size(356, 22)
        Me.rbtnGrpMode1.TabIndex = 31
        Me.rbtnGrpMode1.TabStop = True
        Me.rbtnGrpMode1.Text = "各組の総ハンディキャップが平均化するように組み分けする。"
        Me.rbtnGrpMode1.Visible = False
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Blue
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(3, 224)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(178, 22)
        Me.Label44.TabIndex = 30
        Me.Label44.Text = "自動組合わせ作成の基準"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label44.Visible = False
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(259, 37)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(36, 18)
        Me.Label42.TabIndex = 29
        Me.Label42.Text = "IN"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpInTopStartTime
        '
        Me.dtpInTopStartTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpInTopStartTime.Location = New System.Drawing.Point(293, 35)
        Me.dtpInTopStartTime.Name = "dtpInTopStartTime"
        Me.dtpInTopStartTime.Size = New System.Drawing.Size(70, 22)
        Me.dtpInTopStartTime.TabIndex = 28
        Me.dtpInTopStartTime.TabStop = False
        Me.dtpInTopStartTime.Value = New Date(2017, 8, 18, 0, 0, 0, 0)
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(136, 38)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(36, 18)
        Me.Label41.TabIndex = 27
        Me.Label41.Text = "OUT"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(46, 99)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(256, 27)
        Me.Label37.TabIndex = 26
        Me.Label37.Text = "スタート時刻の自動算出をしない場合は、「スタート間隔」を 0 に設定します。"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.chkCompeShowScrParDif)
        Me.Panel5.Controls.Add(Me.chkReOrderHideHall)
        Me.Panel5.Location = New System.Drawing.Point(826, 598)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(198, 61)
        Me.Panel5.TabIndex = 28
        Me.Panel5.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(9, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(187, 12)
        Me.Label38.TabIndex = 27
        Me.Label38.Text = "成績表でホール毎の打数を表示"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(36, 64)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(374, 12)
        Me.Label39.TabIndex = 29
        Me.Label39.Text = "（このタイトルは、成績表、組合せ表を印刷した時のタイトルとなります。）"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(218, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(129, 23)
        Me.Label46.TabIndex = 30
        Me.Label46.Text = "ゴルフコンペの設定"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPeriaHC
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 12)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(830, 835)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.pnlCompeStartTime)
        Me.Controls.Add(Me.txtCompeName)
        Me.Controls.Add(Me.lblCompePeriaTitle)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlPeHdcpHall)
        Me.Controls.Add(Me.btnPeriaCansel)
        Me.Controls.Add(Me.btnPeriaSet)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmPeriaHC"
        Me.Text = "競技方式とハンディキャップ算出方法の設定"
        Me.pnlPeHdcpHall.ResumeLayout(False)
        Me.pnlPeHdcpHall.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pnlPeHall1.ResumeLayout(False)
        Me.pnlPeHall10.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlAdjustHdcp.ResumeLayout(False)
        Me.pnlAdjustHdcp.PerformLayout()
        Me.pnlCompeStartTime.ResumeLayout(False)
        Me.pnlCompeStartTime.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlPar As System.Windows.Forms.Panel
    Friend WithEvents pnlPeriaHall As System.Windows.Forms.Panel
    Friend WithEvents btnPeriaSet As System.Windows.Forms.Button
    Friend WithEvents btnPeriaCansel As System.Windows.Forms.Button
    Friend WithEvents txtPe_FrontCourse As System.Windows.Forms.TextBox
    Friend WithEvents txtPe_BackCourse As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents pnlPeHall10 As System.Windows.Forms.Panel
    Friend WithEvents pnlPeHall1 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblPeriaCoursePar As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnPeMode0 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeMode1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeMode3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeMode4 As System.Windows.Forms.RadioButton
    Friend WithEvents lblPeMaxHc As System.Windows.Forms.Label
    Friend WithEvents txtPeMaxHc As System.Windows.Forms.TextBox
    Friend WithEvents rbtnPeMode2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeMode5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeMode6 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlPeHdcpHall As System.Windows.Forms.Panel
    Friend WithEvents lblCompePeriaTitle As System.Windows.Forms.Label
    Friend WithEvents txtCompeName As System.Windows.Forms.TextBox
    Friend WithEvents btnPeriaChkReset As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPeriaSameNetPrior As System.Windows.Forms.Label
    Friend WithEvents rbtnPeAgePrior As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeGrossPrior As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeFemailPrior As System.Windows.Forms.RadioButton
    Friend WithEvents txtPeStrkLimit As System.Windows.Forms.TextBox
    Friend WithEvents lblPeriaMaxCut As System.Windows.Forms.Label
    Friend WithEvents btnPeriaAutoSet As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtPeParPlusCut As System.Windows.Forms.TextBox
    Friend WithEvents txtPeDblParPlusCut As System.Windows.Forms.TextBox
    Friend WithEvents rbtnPeParPlusCut As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeDblPlusCut As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeTriplCut As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeDblParCut As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkCompeShowScrParDif As System.Windows.Forms.CheckBox
    Friend WithEvents rbtnPeMatchPrior As System.Windows.Forms.RadioButton
    Friend WithEvents lblPriOrderName As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents dtpTopStartTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtStartTimeStep As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents chkReOrderHideHall As System.Windows.Forms.CheckBox
    Friend WithEvents pnlCompeStartTime As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents chkAdjustTeeHdcp As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents dtpInTopStartTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblCompeStartTime As System.Windows.Forms.Label
    Friend WithEvents rbtnGrpMode3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnGrpMode2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnGrpMode1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtPriOrderName As System.Windows.Forms.TextBox
    Friend WithEvents rbtnPeGrossMatchPrior As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPeGrossFemailPrior As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTipPeria As System.Windows.Forms.ToolTip
    Friend WithEvents pnlAdjustHdcp As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents rbtnPeModeNone As System.Windows.Forms.RadioButton
End Class
