Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        lblStAnlzTopTitle.Text = "打数"
        Panel6.Controls.Add(Label325)
        Panel6.Controls.Add(Label304)
        Panel6.Controls.Add(cmbStAsgStrkStep)
        Panel6.Location = New System.Drawing.Point(300, 0)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(175, 25)
        Panel6.TabIndex = 23
        '
        'Label325
        '
        Label325.AutoSize = True
        Label325.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label325.Location = New System.Drawing.Point(150, 5)
        Label325.Name = "Label325"
        Label325.Size = New System.Drawing.Size(15, 13)
        Label325.TabIndex = 24
        Label325.Text = ")"
        '
        'Label304
        '
        Label304.AutoSize = True
        Label304.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label304.Location = New System.Drawing.Point(0, 5)
        Label304.Name = "Label304"
        Label304.Size = New System.Drawing.Size(112, 13)
        Label304.TabIndex = 23
        Label304.Text = "（打数ステップ"
        '
        'cmbStAsgStrkStep
        '
        Me.cmbStAsgStrkStep.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbStAsgStrkStep.Location = New System.Drawing.Point(105, 2)
        Me.cmbStAsgStrkStep.Name = "cmbStAsgStrkStep"
        Me.cmbStAsgStrkStep.Size = New System.Drawing.Size(45, 21)
        Me.cmbStAsgStrkStep.TabIndex = 22
        '
        'lblStAnlzNodataMsg
        '
        lblStAnlzNodataMsg.AutoSize = True
        lblStAnlzNodataMsg.BackColor = System.Drawing.Color.White
        lblStAnlzNodataMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblStAnlzNodataMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblStAnlzNodataMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        lblStAnlzNodataMsg.Location = New System.Drawing.Point(120, 55)
        lblStAnlzNodataMsg.Name = "lblStAnlzNodataMsg"
        lblStAnlzNodataMsg.Size = New System.Drawing.Size(435, 18)
        lblStAnlzNodataMsg.TabIndex = 21
        lblStAnlzNodataMsg.Text = "この期間、このプレイヤの有効なデータはありません。"
        lblStAnlzNodataMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblStAnlzNodataMsg.Visible = False
        '
        'pnlAnlzZoom
        '
        pnlAnlzZoom.Controls.Add(chkAnlzDtyZoom)
        pnlAnlzZoom.Controls.Add(chkAnlzDtxZoom)
        pnlAnlzZoom.Controls.Add(btnAnlzZoomIn)
        pnlAnlzZoom.Controls.Add(btnAnlzZoomOut)
        pnlAnlzZoom.Location = New System.Drawing.Point(145, 150)
        pnlAnlzZoom.Name = "pnlAnlzZoom"
        pnlAnlzZoom.Size = New System.Drawing.Size(95, 35)
        pnlAnlzZoom.TabIndex = 20
        '
        'chkAnlzDtyZoom
        '
        chkAnlzDtyZoom.Checked = True
        chkAnlzDtyZoom.CheckState = System.Windows.Forms.CheckState.Checked
        chkAnlzDtyZoom.Location = New System.Drawing.Point(55, 0)
        chkAnlzDtyZoom.Name = "chkAnlzDtyZoom"
        chkAnlzDtyZoom.Size = New System.Drawing.Size(35, 15)
        chkAnlzDtyZoom.TabIndex = 8
        chkAnlzDtyZoom.Text = "縦"
        '
        'chkAnlzDtxZoom
        '
        chkAnlzDtxZoom.Checked = True
        chkAnlzDtxZoom.CheckState = System.Windows.Forms.CheckState.Checked
        chkAnlzDtxZoom.Location = New System.Drawing.Point(5, 0)
        chkAnlzDtxZoom.Name = "chkAnlzDtxZoom"
        chkAnlzDtxZoom.Size = New System.Drawing.Size(35, 15)
        chkAnlzDtxZoom.TabIndex = 7
        chkAnlzDtxZoom.Text = "横"
        '
        'btnAnlzZoomIn
        '
        btnAnlzZoomIn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnAnlzZoomIn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        btnAnlzZoomIn.Location = New System.Drawing.Point(5, 15)
        btnAnlzZoomIn.Name = "btnAnlzZoomIn"
        btnAnlzZoomIn.Size = New System.Drawing.Size(40, 20)
        btnAnlzZoomIn.TabIndex = 5
        btnAnlzZoomIn.Text = "拡大"
        btnAnlzZoomIn.UseVisualStyleBackColor = False
        '
        'btnAnlzZoomOut
        '
        btnAnlzZoomOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnAnlzZoomOut.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        btnAnlzZoomOut.Location = New System.Drawing.Point(50, 15)
        btnAnlzZoomOut.Name = "btnAnlzZoomOut"
        btnAnlzZoomOut.Size = New System.Drawing.Size(40, 20)
        btnAnlzZoomOut.TabIndex = 6
        btnAnlzZoomOut.Text = "縮小"
        btnAnlzZoomOut.UseVisualStyleBackColor = False
        '
        'vscrStAsg
        '
        vscrStAsg.Dock = System.Windows.Forms.DockStyle.Right
        vscrStAsg.Location = New System.Drawing.Point(549, 0)
        vscrStAsg.Name = "vscrStAsg"
        vscrStAsg.Size = New System.Drawing.Size(16, 565)
        vscrStAsg.TabIndex = 19
        vscrStAsg.Visible = False
        '
        'pnlStAvrgGraph
        '
        Me.pnlStAvrgGraph.AutoScrollMargin = New System.Drawing.Size(0, 100)
        Me.pnlStAvrgGraph.BackColor = System.Drawing.Color.White
        Me.pnlStAvrgGraph.Controls.Add(Me.vscrStAvrgGrph)
        Me.pnlStAvrgGraph.Controls.Add(Me.pnlStAvrgZoom)
        Me.pnlStAvrgGraph.Controls.Add(Me.pnlStAvrgGrphSel)
        Me.pnlStAvrgGraph.Controls.Add(Me.lblStAvrgGrphStrk)
        Me.pnlStAvrgGraph.Controls.Add(Me.lblStAvrgGrphPut)
        Me.pnlStAvrgGraph.Location = New System.Drawing.Point(0, 415)
        Me.pnlStAvrgGraph.Name = "pnlStAvrgGraph"
        Me.pnlStAvrgGraph.Size = New System.Drawing.Size(160, 355)
        Me.pnlStAvrgGraph.TabIndex = 57
        Me.pnlStAvrgGraph.Visible = False
        '
        'vscrStAvrgGrph
        '
        Me.vscrStAvrgGrph.Dock = System.Windows.Forms.DockStyle.Right
        Me.vscrStAvrgGrph.Location = New System.Drawing.Point(144, 0)
        Me.vscrStAvrgGrph.Name = "vscrStAvrgGrph"
        Me.vscrStAvrgGrph.Size = New System.Drawing.Size(16, 355)
        Me.vscrStAvrgGrph.TabIndex = 19
        Me.vscrStAvrgGrph.Visible = False
        '
        'pnlStAvrgZoom
        '
        Me.pnlStAvrgZoom.Controls.Add(Me.chkStAvrgDtyZoom)
        Me.pnlStAvrgZoom.Controls.Add(Me.chkStAvrgDtxZoom)
        Me.pnlStAvrgZoom.Controls.Add(Me.btnStAvrgZoomIn)
        Me.pnlStAvrgZoom.Controls.Add(Me.btnStAvrgZoomOut)
        Me.pnlStAvrgZoom.Location = New System.Drawing.Point(0, 0)
        Me.pnlStAvrgZoom.Name = "pnlStAvrgZoom"
        Me.pnlStAvrgZoom.Size = New System.Drawing.Size(95, 35)
        Me.pnlStAvrgZoom.TabIndex = 18
        '
        'chkStAvrgDtyZoom
        '
        Me.chkStAvrgDtyZoom.Checked = True
        Me.chkStAvrgDtyZoom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStAvrgDtyZoom.Location = New System.Drawing.Point(55, 0)
        Me.chkStAvrgDtyZoom.Name = "chkStAvrgDtyZoom"
        Me.chkStAvrgDtyZoom.Size = New System.Drawing.Size(35, 15)
        Me.chkStAvrgDtyZoom.TabIndex = 8
        Me.chkStAvrgDtyZoom.Text = "縦"
        '
        'chkStAvrgDtxZoom
        '
        Me.chkStAvrgDtxZoom.Checked = True
        Me.chkStAvrgDtxZoom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStAvrgDtxZoom.Location = New System.Drawing.Point(5, 0)
        Me.chkStAvrgDtxZoom.Name = "chkStAvrgDtxZoom"
        Me.chkStAvrgDtxZoom.Size = New System.Drawing.Size(35, 15)
        Me.chkStAvrgDtxZoom.TabIndex = 7
        Me.chkStAvrgDtxZoom.Text = "横"
        '
        'btnStAvrgZoomIn
        '
        Me.btnStAvrgZoomIn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStAvrgZoomIn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStAvrgZoomIn.Location = New System.Drawing.Point(5, 15)
        Me.btnStAvrgZoomIn.Name = "btnStAvrgZoomIn"
        Me.btnStAvrgZoomIn.Size = New System.Drawing.Size(40, 20)
        Me.btnStAvrgZoomIn.TabIndex = 7
        Me.btnStAvrgZoomIn.Text = "拡大"
        Me.btnStAvrgZoomIn.UseVisualStyleBackColor = False
        '
        'btnStAvrgZoomOut
        '
        Me.btnStAvrgZoomOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStAvrgZoomOut.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStAvrgZoomOut.Location = New System.Drawing.Point(50, 15)
        Me.btnStAvrgZoomOut.Name = "btnStAvrgZoomOut"
        Me.btnStAvrgZoomOut.Size = New System.Drawing.Size(40, 20)
        Me.btnStAvrgZoomOut.TabIndex = 8
        Me.btnStAvrgZoomOut.Text = "縮小"
        Me.btnStAvrgZoomOut.UseVisualStyleBackColor = False
        '
        'pnlStAvrgGrphSel
        '
        Me.pnlStAvrgGrphSel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStAvrgGrphSel.Controls.Add(Me.Panel2)
        Me.pnlStAvrgGrphSel.Controls.Add(Me.rbtnStAvrgScrVsPar)
        Me.pnlStAvrgGrphSel.Controls.Add(Me.rbtnStAvrgFwyKeep)
        Me.pnlStAvrgGrphSel.Controls.Add(Me.rbtnStAvrgRcvr)
        Me.pnlStAvrgGrphSel.Controls.Add(Me.rbtnStAvrgParKeep)
        Me.pnlStAvrgGrphSel.Controls.Add(Me.rbtnStAvrgBogyOn)
        Me.pnlStAvrgGrphSel.Controls.Add(Me.rbtnStAvrgParOn)
        Me.pnlStAvrgGrphSel.Controls.Add(Me.rbtnStAvrgRound)
        Me.pnlStAvrgGrphSel.Controls.Add(Me.rbtnStAvrgSndSave)
        Me.pnlStAvrgGrphSel.Location = New System.Drawing.Point(5, 130)
        Me.pnlStAvrgGrphSel.Name = "pnlStAvrgGrphSel"
        Me.pnlStAvrgGrphSel.Size = New System.Drawing.Size(95, 215)
        Me.pnlStAvrgGrphSel.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblStAvrgPar5)
        Me.Panel2.Controls.Add(Me.Label329)
        Me.Panel2.Controls.Add(Me.lblStAvrgPar4)
        Me.Panel2.Controls.Add(Me.Label327)
        Me.Panel2.Controls.Add(Me.lblStAvrgPar3)
        Me.Panel2.Controls.Add(Me.Label323)
        Me.Panel2.Location = New System.Drawing.Point(5, 165)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(90, 45)
        Me.Panel2.TabIndex = 21
        '
        'lblStAvrgPar5
        '
        Me.lblStAvrgPar5.BackColor = System.Drawing.Color.Blue
        Me.lblStAvrgPar5.Location = New System.Drawing.Point(10, 35)
        Me.lblStAvrgPar5.Name = "lblStAvrgPar5"
        Me.lblStAvrgPar5.Size = New System.Drawing.Size(35, 3)
        Me.lblStAvrgPar5.TabIndex = 5
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(50, 30)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(35, 13)
        Me.Label329.TabIndex = 4
        Me.Label329.Text = "Par5"
        '
        'lblStAvrgPar4
        '
        Me.lblStAvrgPar4.BackColor = System.Drawing.Color.Blue
        Me.lblStAvrgPar4.Location = New System.Drawing.Point(10, 20)
        Me.lblStAvrgPar4.Name = "lblStAvrgPar4"
        Me.lblStAvrgPar4.Size = New System.Drawing.Size(35, 3)
        Me.lblStAvrgPar4.TabIndex = 3
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(50, 15)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(35, 13)
        Me.Label327.TabIndex = 2
        Me.Label327.Text = "Par4"
        '
        'lblStAvrgPar3
        '
        Me.lblStAvrgPar3.BackColor = System.Drawing.Color.Blue
        Me.lblStAvrgPar3.Location = New System.Drawing.Point(10, 5)
        Me.lblStAvrgPar3.Name = "lblStAvrgPar3"
        Me.lblStAvrgPar3.Size = New System.Drawing.Size(35, 3)
        Me.lblStAvrgPar3.TabIndex = 1
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(50, 0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(35, 13)
        Me.Label323.TabIndex = 0
        Me.Label323.Text = "Par3"
        '
        'rbtnStAvrgScrVsPar
        '
        Me.rbtnStAvrgScrVsPar.Checked = True
        Me.rbtnStAvrgScrVsPar.Location = New System.Drawing.Point(5, 145)
        Me.rbtnStAvrgScrVsPar.Name = "rbtnStAvrgScrVsPar"
        Me.rbtnStAvrgScrVsPar.Size = New System.Drawing.Size(96, 20)
        Me.rbtnStAvrgScrVsPar.TabIndex = 20
        Me.rbtnStAvrgScrVsPar.TabStop = True
        Me.rbtnStAvrgScrVsPar.Text = "打数-PAR"
        '
        'rbtnStAvrgFwyKeep
        '
        Me.rbtnStAvrgFwyKeep.Location = New System.Drawing.Point(5, 105)
        Me.rbtnStAvrgFwyKeep.Name = "rbtnStAvrgFwyKeep"
        Me.rbtnStAvrgFwyKeep.Size = New System.Drawing.Size(85, 20)
        Me.rbtnStAvrgFwyKeep.TabIndex = 18
        Me.rbtnStAvrgFwyKeep.Text = "Fwyｷｰﾌﾟ率"
        '
        'rbtnStAvrgRcvr
        '
        Me.rbtnStAvrgRcvr.Location = New System.Drawing.Point(5, 85)
        Me.rbtnStAvrgRcvr.Name = "rbtnStAvrgRcvr"
        Me.rbtnStAvrgRcvr.Size = New System.Drawing.Size(70, 20)
        Me.rbtnStAvrgRcvr.TabIndex = 17
        Me.rbtnStAvrgRcvr.Text = "ﾘｶﾊﾞﾘ率"
        '
        'rbtnStAvrgParKeep
        '
        Me.rbtnStAvrgParKeep.Location = New System.Drawing.Point(5, 65)
        Me.rbtnStAvrgParKeep.Name = "rbtnStAvrgParKeep"
        Me.rbtnStAvrgParKeep.Size = New System.Drawing.Size(85, 20)
        Me.rbtnStAvrgParKeep.TabIndex = 16
        Me.rbtnStAvrgParKeep.Text = "Parｷｰﾌﾟ率"
        '
        'rbtnStAvrgBogyOn
        '
        Me.rbtnStAvrgBogyOn.Location = New System.Drawing.Point(5, 45)
        Me.rbtnStAvrgBogyOn.Name = "rbtnStAvrgBogyOn"
        Me.rbtnStAvrgBogyOn.Size = New System.Drawing.Size(80, 20)
        Me.rbtnStAvrgBogyOn.TabIndex = 15
        Me.rbtnStAvrgBogyOn.Text = "Bogyｵﾝ率"
        '
        'rbtnStAvrgParOn
        '
        Me.rbtnStAvrgParOn.Location = New System.Drawing.Point(5, 25)
        Me.rbtnStAvrgParOn.Name = "rbtnStAvrgParOn"
        Me.rbtnStAvrgParOn.Size = New System.Drawing.Size(70, 20)
        Me.rbtnStAvrgParOn.TabIndex = 14
        Me.rbtnStAvrgParOn.Text = "Parｵﾝ率"
        '
        'rbtnStAvrgRound
        '
        Me.rbtnStAvrgRound.Location = New System.Drawing.Point(5, 5)
        Me.rbtnStAvrgRound.Name = "rbtnStAvrgRound"
        Me.rbtnStAvrgRound.Size = New System.Drawing.Size(70, 20)
        Me.rbtnStAvrgRound.TabIndex = 13
        Me.rbtnStAvrgRound.Text = "ﾗｳﾝﾄﾞ数"
        '
        'rbtnStAvrgSndSave
        '
        Me.rbtnStAvrgSndSave.Location = New System.Drawing.Point(5, 125)
        Me.rbtnStAvrgSndSave.Name = "rbtnStAvrgSndSave"
        Me.rbtnStAvrgSndSave.Size = New System.Drawing.Size(90, 20)
        Me.rbtnStAvrgSndSave.TabIndex = 19
        Me.rbtnStAvrgSndSave.Text = "Sandｾｰﾌﾞ率"
        '
        'lblStAvrgGrphStrk
        '
        Me.lblStAvrgGrphStrk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStAvrgGrphStrk.Location = New System.Drawing.Point(20, 100)
        Me.lblStAvrgGrphStrk.Name = "lblStAvrgGrphStrk"
        Me.lblStAvrgGrphStrk.Size = New System.Drawing.Size(75, 20)
        Me.lblStAvrgGrphStrk.TabIndex = 10
        Me.lblStAvrgGrphStrk.Text = "平均打数"
        Me.lblStAvrgGrphStrk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStAvrgGrphPut
        '
        Me.lblStAvrgGrphPut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStAvrgGrphPut.Location = New System.Drawing.Point(20, 70)
        Me.lblStAvrgGrphPut.Name = "lblStAvrgGrphPut"
        Me.lblStAvrgGrphPut.Size = New System.Drawing.Size(75, 20)
        Me.lblStAvrgGrphPut.TabIndex = 12
        Me.lblStAvrgGrphPut.Text = "平均ﾊﾟｯﾄ"
        Me.lblStAvrgGrphPut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlStAvrgKikan
        '
        Me.pnlStAvrgKikan.BackColor = System.Drawing.Color.White
        Me.pnlStAvrgKikan.Controls.Add(Me.rbtnStAvrgMonth12)
        Me.pnlStAvrgKikan.Controls.Add(Me.rbtnStAvrgMonth6)
        Me.pnlStAvrgKikan.Controls.Add(Me.rbtnStAvrgMonth3)
        Me.pnlStAvrgKikan.Controls.Add(Me.rbtnStAvrgMonth1)
        Me.pnlStAvrgKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAvrgKikan.Location = New System.Drawing.Point(95, 98)
        Me.pnlStAvrgKikan.Name = "pnlStAvrgKikan"
        Me.pnlStAvrgKikan.Size = New System.Drawing.Size(275, 21)
        Me.pnlStAvrgKikan.TabIndex = 56
        Me.pnlStAvrgKikan.Visible = False
        '
        'rbtnStAvrgMonth12
        '
        Me.rbtnStAvrgMonth12.Location = New System.Drawing.Point(185, 1)
        Me.rbtnStAvrgMonth12.Name = "rbtnStAvrgMonth12"
        Me.rbtnStAvrgMonth12.Size = New System.Drawing.Size(65, 20)
        Me.rbtnStAvrgMonth12.TabIndex = 3
        Me.rbtnStAvrgMonth12.Text = "年平均"
        '
        'rbtnStAvrgMonth6
        '
        Me.rbtnStAvrgMonth6.Location = New System.Drawing.Point(130, 1)
        Me.rbtnStAvrgMonth6.Name = "rbtnStAvrgMonth6"
        Me.rbtnStAvrgMonth6.Size = New System.Drawing.Size(50, 20)
        Me.rbtnStAvrgMonth6.TabIndex = 2
        Me.rbtnStAvrgMonth6.Text = "6ｹ月"
        '
        'rbtnStAvrgMonth3
        '
        Me.rbtnStAvrgMonth3.Checked = True
        Me.rbtnStAvrgMonth3.Location = New System.Drawing.Point(75, 1)
        Me.rbtnStAvrgMonth3.Name = "rbtnStAvrgMonth3"
        Me.rbtnStAvrgMonth3.Size = New System.Drawing.Size(50, 20)
        Me.rbtnStAvrgMonth3.TabIndex = 1
        Me.rbtnStAvrgMonth3.TabStop = True
        Me.rbtnStAvrgMonth3.Text = "3ｹ月"
        '
        'rbtnStAvrgMonth1
        '
        Me.rbtnStAvrgMonth1.Location = New System.Drawing.Point(5, 1)
        Me.rbtnStAvrgMonth1.Name = "rbtnStAvrgMonth1"
        Me.rbtnStAvrgMonth1.Size = New System.Drawing.Size(65, 20)
        Me.rbtnStAvrgMonth1.TabIndex = 0
        Me.rbtnStAvrgMonth1.Text = "月平均"
        '
        'dgrdStAvrgScore
        '
        Me.dgrdStAvrgScore.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgrdStAvrgScore.CaptionVisible = False
        Me.dgrdStAvrgScore.DataMember = ""
        Me.dgrdStAvrgScore.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgrdStAvrgScore.Location = New System.Drawing.Point(270, 695)
        Me.dgrdStAvrgScore.Name = "dgrdStAvrgScore"
        Me.dgrdStAvrgScore.Size = New System.Drawing.Size(65, 55)
        Me.dgrdStAvrgScore.TabIndex = 5
        Me.dgrdStAvrgScore.Visible = False
        '
        'pnlStAvrg
        '
        Me.pnlStAvrg.BackColor = System.Drawing.Color.AntiqueWhite
        Me.pnlStAvrg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStAvrg.Controls.Add(Me.txtAvgParonPutt)
        Me.pnlStAvrg.Controls.Add(Me.Label306)
        Me.pnlStAvrg.Controls.Add(Me.Label106)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgRound)
        Me.pnlStAvrg.Controls.Add(Me.lblStSandSave)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgSndSv)
        Me.pnlStAvrg.Controls.Add(Me.lblStRecvr)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgRecvr)
        Me.pnlStAvrg.Controls.Add(Me.cmbAvgDetail)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgDetail)
        Me.pnlStAvrg.Controls.Add(Me.lblStFwyKeep)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgFwykp)
        Me.pnlStAvrg.Controls.Add(Me.lblStParKeep)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgPar)
        Me.pnlStAvrg.Controls.Add(Me.lblStBogeyOn)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgBogOn)
        Me.pnlStAvrg.Controls.Add(Me.lblStParOn)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgParOn)
        Me.pnlStAvrg.Controls.Add(Me.lblStAvrgPat)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgPutt)
        Me.pnlStAvrg.Controls.Add(Me.Label301)
        Me.pnlStAvrg.Controls.Add(Me.txtAvgTotal)
        Me.pnlStAvrg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStAvrg.Location = New System.Drawing.Point(0, 61)
        Me.pnlStAvrg.Name = "pnlStAvrg"
        Me.pnlStAvrg.Size = New System.Drawing.Size(1000, 25)
        Me.pnlStAvrg.TabIndex = 4
        '
        'txtAvgParonPutt
        '
        Me.txtAvgParonPutt.BackColor = System.Drawing.Color.White
        Me.txtAvgParonPutt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgParonPutt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgParonPutt.ForeColor = System.Drawing.Color.Green
        Me.txtAvgParonPutt.Location = New System.Drawing.Point(311, 5)
        Me.txtAvgParonPutt.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAvgParonPutt.Name = "txtAvgParonPutt"
        Me.txtAvgParonPutt.ReadOnly = True
        Me.txtAvgParonPutt.Size = New System.Drawing.Size(46, 13)
        Me.txtAvgParonPutt.TabIndex = 75
        Me.txtAvgParonPutt.Text = "12.3"
        '
        'Label306
        '
        Me.Label306.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.Blue
        Me.Label306.Location = New System.Drawing.Point(954, 4)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(34, 21)
        Me.Label306.TabIndex = 74
        Me.Label306.Text = "(%)"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(0, 3)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(62, 17)
        Me.Label106.TabIndex = 73
        Me.Label106.Text = "ﾗｳﾝﾄﾞ数"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAvgRound
        '
        Me.txtAvgRound.BackColor = System.Drawing.Color.White
        Me.txtAvgRound.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgRound.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgRound.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtAvgRound.Location = New System.Drawing.Point(64, 5)
        Me.txtAvgRound.Name = "txtAvgRound"
        Me.txtAvgRound.ReadOnly = True
        Me.txtAvgRound.Size = New System.Drawing.Size(32, 13)
        Me.txtAvgRound.TabIndex = 72
        Me.txtAvgRound.Text = "1234"
        '
        'lblStSandSave
        '
        Me.lblStSandSave.AutoSize = True
        Me.lblStSandSave.Location = New System.Drawing.Point(768, 4)
        Me.lblStSandSave.Name = "lblStSandSave"
        Me.lblStSandSave.Size = New System.Drawing.Size(71, 13)
        Me.lblStSandSave.TabIndex = 70
        Me.lblStSandSave.Text = "Sandｾｰﾌﾞ"
        '
        'txtAvgSndSv
        '
        Me.txtAvgSndSv.BackColor = System.Drawing.Color.White
        Me.txtAvgSndSv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgSndSv.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgSndSv.ForeColor = System.Drawing.Color.Blue
        Me.txtAvgSndSv.Location = New System.Drawing.Point(830, 5)
        Me.txtAvgSndSv.Name = "txtAvgSndSv"
        Me.txtAvgSndSv.ReadOnly = True
        Me.txtAvgSndSv.Size = New System.Drawing.Size(27, 13)
        Me.txtAvgSndSv.TabIndex = 69
        Me.txtAvgSndSv.Text = "123"
        '
        'lblStRecvr
        '
        Me.lblStRecvr.AutoSize = True
        Me.lblStRecvr.Location = New System.Drawing.Point(608, 5)
        Me.lblStRecvr.Name = "lblStRecvr"
        Me.lblStRecvr.Size = New System.Drawing.Size(47, 13)
        Me.lblStRecvr.TabIndex = 67
        Me.lblStRecvr.Text = "ﾘｶﾊﾞﾘ"
        '
        'txtAvgRecvr
        '
        Me.txtAvgRecvr.BackColor = System.Drawing.Color.White
        Me.txtAvgRecvr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgRecvr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgRecvr.ForeColor = System.Drawing.Color.Blue
        Me.txtAvgRecvr.Location = New System.Drawing.Point(647, 5)
        Me.txtAvgRecvr.Name = "txtAvgRecvr"
        Me.txtAvgRecvr.ReadOnly = True
        Me.txtAvgRecvr.Size = New System.Drawing.Size(25, 13)
        Me.txtAvgRecvr.TabIndex = 66
        Me.txtAvgRecvr.Text = "123"
        '
        'cmbAvgDetail
        '
        Me.cmbAvgDetail.BackColor = System.Drawing.Color.White
        Me.cmbAvgDetail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAvgDetail.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbAvgDetail.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbAvgDetail.Location = New System.Drawing.Point(864, 0)
        Me.cmbAvgDetail.Name = "cmbAvgDetail"
        Me.cmbAvgDetail.Size = New System.Drawing.Size(65, 21)
        Me.cmbAvgDetail.TabIndex = 60
        '
        'txtAvgDetail
        '
        Me.txtAvgDetail.BackColor = System.Drawing.Color.White
        Me.txtAvgDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgDetail.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgDetail.ForeColor = System.Drawing.Color.Blue
        Me.txtAvgDetail.Location = New System.Drawing.Point(932, 5)
        Me.txtAvgDetail.Name = "txtAvgDetail"
        Me.txtAvgDetail.ReadOnly = True
        Me.txtAvgDetail.Size = New System.Drawing.Size(27, 13)
        Me.txtAvgDetail.TabIndex = 59
        Me.txtAvgDetail.Text = "123"
        '
        'lblStFwyKeep
        '
        Me.lblStFwyKeep.AutoSize = True
        Me.lblStFwyKeep.BackColor = System.Drawing.Color.Transparent
        Me.lblStFwyKeep.Location = New System.Drawing.Point(680, 5)
        Me.lblStFwyKeep.Name = "lblStFwyKeep"
        Me.lblStFwyKeep.Size = New System.Drawing.Size(63, 13)
        Me.lblStFwyKeep.TabIndex = 58
        Me.lblStFwyKeep.Text = "Fwyｷｰﾌﾟ"
        '
        'txtAvgFwykp
        '
        Me.txtAvgFwykp.BackColor = System.Drawing.Color.White
        Me.txtAvgFwykp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgFwykp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgFwykp.ForeColor = System.Drawing.Color.Blue
        Me.txtAvgFwykp.Location = New System.Drawing.Point(735, 5)
        Me.txtAvgFwykp.Name = "txtAvgFwykp"
        Me.txtAvgFwykp.ReadOnly = True
        Me.txtAvgFwykp.Size = New System.Drawing.Size(26, 13)
        Me.txtAvgFwykp.TabIndex = 57
        Me.txtAvgFwykp.Text = "123"
        '
        'lblStParKeep
        '
        Me.lblStParKeep.AutoSize = True
        Me.lblStParKeep.Location = New System.Drawing.Point(521, 5)
        Me.lblStParKeep.Name = "lblStParKeep"
        Me.lblStParKeep.Size = New System.Drawing.Size(63, 13)
        Me.lblStParKeep.TabIndex = 56
        Me.lblStParKeep.Text = "Parｷｰﾌﾟ"
        '
        'txtAvgPar
        '
        Me.txtAvgPar.BackColor = System.Drawing.Color.White
        Me.txtAvgPar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgPar.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgPar.ForeColor = System.Drawing.Color.Blue
        Me.txtAvgPar.Location = New System.Drawing.Point(576, 5)
        Me.txtAvgPar.Name = "txtAvgPar"
        Me.txtAvgPar.ReadOnly = True
        Me.txtAvgPar.Size = New System.Drawing.Size(25, 13)
        Me.txtAvgPar.TabIndex = 55
        Me.txtAvgPar.Text = "123"
        '
        'lblStBogeyOn
        '
        Me.lblStBogeyOn.AutoSize = True
        Me.lblStBogeyOn.Location = New System.Drawing.Point(441, 5)
        Me.lblStBogeyOn.Name = "lblStBogeyOn"
        Me.lblStBogeyOn.Size = New System.Drawing.Size(55, 13)
        Me.lblStBogeyOn.TabIndex = 54
        Me.lblStBogeyOn.Text = "Bogyｵﾝ"
        '
        'txtAvgBogOn
        '
        Me.txtAvgBogOn.BackColor = System.Drawing.Color.White
        Me.txtAvgBogOn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgBogOn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgBogOn.ForeColor = System.Drawing.Color.Blue
        Me.txtAvgBogOn.Location = New System.Drawing.Point(488, 5)
        Me.txtAvgBogOn.Name = "txtAvgBogOn"
        Me.txtAvgBogOn.ReadOnly = True
        Me.txtAvgBogOn.Size = New System.Drawing.Size(25, 13)
        Me.txtAvgBogOn.TabIndex = 53
        Me.txtAvgBogOn.Text = "123"
        '
        'lblStParOn
        '
        Me.lblStParOn.AutoSize = True
        Me.lblStParOn.Location = New System.Drawing.Point(369, 5)
        Me.lblStParOn.Name = "lblStParOn"
        Me.lblStParOn.Size = New System.Drawing.Size(47, 13)
        Me.lblStParOn.TabIndex = 52
        Me.lblStParOn.Text = "Parｵﾝ"
        '
        'txtAvgParOn
        '
        Me.txtAvgParOn.BackColor = System.Drawing.Color.White
        Me.txtAvgParOn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgParOn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgParOn.ForeColor = System.Drawing.Color.Blue
        Me.txtAvgParOn.Location = New System.Drawing.Point(409, 5)
        Me.txtAvgParOn.Name = "txtAvgParOn"
        Me.txtAvgParOn.ReadOnly = True
        Me.txtAvgParOn.Size = New System.Drawing.Size(25, 13)
        Me.txtAvgParOn.TabIndex = 51
        Me.txtAvgParOn.Text = "123"
        '
        'lblStAvrgPat
        '
        Me.lblStAvrgPat.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStAvrgPat.ForeColor = System.Drawing.Color.White
        Me.lblStAvrgPat.Location = New System.Drawing.Point(202, 3)
        Me.lblStAvrgPat.Name = "lblStAvrgPat"
        Me.lblStAvrgPat.Size = New System.Drawing.Size(69, 17)
        Me.lblStAvrgPat.TabIndex = 50
        Me.lblStAvrgPat.Text = "平均ﾊﾟｯﾄ"
        Me.lblStAvrgPat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAvgPutt
        '
        Me.txtAvgPutt.BackColor = System.Drawing.Color.White
        Me.txtAvgPutt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgPutt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgPutt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtAvgPutt.Location = New System.Drawing.Point(273, 5)
        Me.txtAvgPutt.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAvgPutt.Name = "txtAvgPutt"
        Me.txtAvgPutt.ReadOnly = True
        Me.txtAvgPutt.Size = New System.Drawing.Size(39, 13)
        Me.txtAvgPutt.TabIndex = 49
        Me.txtAvgPutt.Text = "12.3"
        '
        'Label301
        '
        Me.Label301.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.White
        Me.Label301.Location = New System.Drawing.Point(98, 3)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(57, 17)
        Me.Label301.TabIndex = 48
        Me.Label301.Text = "平均打数"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAvgTotal
        '
        Me.txtAvgTotal.BackColor = System.Drawing.Color.White
        Me.txtAvgTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvgTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAvgTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtAvgTotal.Location = New System.Drawing.Point(158, 5)
        Me.txtAvgTotal.Name = "txtAvgTotal"
        Me.txtAvgTotal.ReadOnly = True
        Me.txtAvgTotal.Size = New System.Drawing.Size(40, 13)
        Me.txtAvgTotal.TabIndex = 47
        Me.txtAvgTotal.Text = "12.3"
        '
        'pnlStGraph
        '
        Me.pnlStGraph.AutoScrollMargin = New System.Drawing.Size(0, 100)
        Me.pnlStGraph.BackColor = System.Drawing.Color.White
        Me.pnlStGraph.Controls.Add(Me.vscrStScoreGrph)
        Me.pnlStGraph.Controls.Add(Me.pnlStZoom)
        Me.pnlStGraph.Controls.Add(Me.pnlStStrokeTitle)
        Me.pnlStGraph.Controls.Add(Me.pnlStPuttTitle)
        Me.pnlStGraph.Controls.Add(Me.btnStGraphDtl)
        Me.pnlStGraph.Controls.Add(Me.lblStGraphDtlName)
        Me.pnlStGraph.Location = New System.Drawing.Point(32, 125)
        Me.pnlStGraph.Name = "pnlStGraph"
        Me.pnlStGraph.Size = New System.Drawing.Size(MaxSlopeRate, 290)
        Me.pnlStGraph.TabIndex = 3
        Me.pnlStGraph.Visible = False
        '
        'vscrStScoreGrph
        '
        Me.vscrStScoreGrph.Dock = System.Windows.Forms.DockStyle.Right
        Me.vscrStScoreGrph.Location = New System.Drawing.Point(139, 0)
        Me.vscrStScoreGrph.Name = "vscrStScoreGrph"
        Me.vscrStScoreGrph.Size = New System.Drawing.Size(16, 290)
        Me.vscrStScoreGrph.TabIndex = 18
        Me.vscrStScoreGrph.Visible = False
        '
        'pnlStZoom
        '
        Me.pnlStZoom.Controls.Add(Me.chkStDtyZoom)
        Me.pnlStZoom.Controls.Add(Me.chkStDtxZoom)
        Me.pnlStZoom.Controls.Add(Me.btnStZoomIn)
        Me.pnlStZoom.Controls.Add(Me.btnStZoomOut)
        Me.pnlStZoom.Location = New System.Drawing.Point(0, 0)
        Me.pnlStZoom.Name = "pnlStZoom"
        Me.pnlStZoom.Size = New System.Drawing.Size(95, 35)
        Me.pnlStZoom.TabIndex = 17
        '
        'chkStDtyZoom
        '
        Me.chkStDtyZoom.Checked = True
        Me.chkStDtyZoom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStDtyZoom.Location = New System.Drawing.Point(55, 0)
        Me.chkStDtyZoom.Name = "chkStDtyZoom"
        Me.chkStDtyZoom.Size = New System.Drawing.Size(35, 15)
        Me.chkStDtyZoom.TabIndex = 8
        Me.chkStDtyZoom.TabStop = False
        Me.chkStDtyZoom.Text = "縦"
        '
        'chkStDtxZoom
        '
        Me.chkStDtxZoom.Checked = True
        Me.chkStDtxZoom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStDtxZoom.Location = New System.Drawing.Point(5, 0)
        Me.chkStDtxZoom.Name = "chkStDtxZoom"
        Me.chkStDtxZoom.Size = New System.Drawing.Size(35, 15)
        Me.chkStDtxZoom.TabIndex = 7
        Me.chkStDtxZoom.TabStop = False
        Me.chkStDtxZoom.Text = "横"
        '
        'btnStZoomIn
        '
        Me.btnStZoomIn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStZoomIn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStZoomIn.Location = New System.Drawing.Point(5, 15)
        Me.btnStZoomIn.Name = "btnStZoomIn"
        Me.btnStZoomIn.Size = New System.Drawing.Size(40, 20)
        Me.btnStZoomIn.TabIndex = 5
        Me.btnStZoomIn.TabStop = False
        Me.btnStZoomIn.Text = "拡大"
        Me.btnStZoomIn.UseVisualStyleBackColor = False
        '
        'btnStZoomOut
        '
        Me.btnStZoomOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStZoomOut.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStZoomOut.Location = New System.Drawing.Point(50, 15)
        Me.btnStZoomOut.Name = "btnStZoomOut"
        Me.btnStZoomOut.Size = New System.Drawing.Size(40, 20)
        Me.btnStZoomOut.TabIndex = 6
        Me.btnStZoomOut.TabStop = False
        Me.btnStZoomOut.Text = "縮小"
        Me.btnStZoomOut.UseVisualStyleBackColor = False
        '
        'pnlStStrokeTitle
        '
        Me.pnlStStrokeTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStStrokeTitle.Controls.Add(Me.Label333)
        Me.pnlStStrokeTitle.Controls.Add(Me.lblStGrphStrk)
        Me.pnlStStrokeTitle.Controls.Add(Me.lblGraphAvrg)
        Me.pnlStStrokeTitle.Controls.Add(Me.cmbStRoundAvrg)
        Me.pnlStStrokeTitle.Controls.Add(Me.Label311)
        Me.pnlStStrokeTitle.Location = New System.Drawing.Point(5, 160)
        Me.pnlStStrokeTitle.Name = "pnlStStrokeTitle"
        Me.pnlStStrokeTitle.Size = New System.Drawing.Size(95, 80)
        Me.pnlStStrokeTitle.TabIndex = 16
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(55, 55)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(42, 13)
        Me.Label333.TabIndex = 14
        Me.Label333.Text = "ﾗｳﾝﾄﾞ"
        '
        'lblStGrphStrk
        '
        Me.lblStGrphStrk.AutoSize = True
        Me.lblStGrphStrk.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStGrphStrk.Location = New System.Drawing.Point(10, 5)
        Me.lblStGrphStrk.Name = "lblStGrphStrk"
        Me.lblStGrphStrk.Size = New System.Drawing.Size(52, 13)
        Me.lblStGrphStrk.TabIndex = 13
        Me.lblStGrphStrk.Text = "打　数"
        Me.lblStGrphStrk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGraphAvrg
        '
        Me.lblGraphAvrg.BackColor = System.Drawing.Color.Red
        Me.lblGraphAvrg.Location = New System.Drawing.Point(10, 40)
        Me.lblGraphAvrg.Name = "lblGraphAvrg"
        Me.lblGraphAvrg.Size = New System.Drawing.Size(35, 3)
        Me.lblGraphAvrg.TabIndex = 2
        '
        'cmbStRoundAvrg
        '
        Me.cmbStRoundAvrg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbStRoundAvrg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbStRoundAvrg.Location = New System.Drawing.Point(10, 50)
        Me.cmbStRoundAvrg.Name = "cmbStRoundAvrg"
        Me.cmbStRoundAvrg.Size = New System.Drawing.Size(45, 21)
        Me.cmbStRoundAvrg.TabIndex = 3
        Me.cmbStRoundAvrg.Text = "5"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(50, 35)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(35, 13)
        Me.Label311.TabIndex = 4
        Me.Label311.Text = "平均"
        '
        'pnlStPuttTitle
        '
        Me.pnlStPuttTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlStPuttTitle.Controls.Add(Me.rbtnStGraphSvp)
        Me.pnlStPuttTitle.Controls.Add(Me.rbtnStGraphPutt)
        Me.pnlStPuttTitle.Controls.Add(Me.Panel11)
        Me.pnlStPuttTitle.Location = New System.Drawing.Point(5, 50)
        Me.pnlStPuttTitle.Name = "pnlStPuttTitle"
        Me.pnlStPuttTitle.Size = New System.Drawing.Size(95, 105)
        Me.pnlStPuttTitle.TabIndex = 15
        '
        'rbtnStGraphSvp
        '
        Me.rbtnStGraphSvp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStGraphSvp.Location = New System.Drawing.Point(5, 30)
        Me.rbtnStGraphSvp.Name = "rbtnStGraphSvp"
        Me.rbtnStGraphSvp.Size = New System.Drawing.Size(90, 24)
        Me.rbtnStGraphSvp.TabIndex = 24
        Me.rbtnStGraphSvp.Text = "打数-PAR"
        '
        'rbtnStGraphPutt
        '
        Me.rbtnStGraphPutt.Checked = True
        Me.rbtnStGraphPutt.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnStGraphPutt.Location = New System.Drawing.Point(5, 5)
        Me.rbtnStGraphPutt.Name = "rbtnStGraphPutt"
        Me.rbtnStGraphPutt.Size = New System.Drawing.Size(85, 24)
        Me.rbtnStGraphPutt.TabIndex = 23
        Me.rbtnStGraphPutt.TabStop = True
        Me.rbtnStGraphPutt.Text = "パット数"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lblStPar5)
        Me.Panel11.Controls.Add(Me.Label326)
        Me.Panel11.Controls.Add(Me.lblStPar4)
        Me.Panel11.Controls.Add(Me.Label330)
        Me.Panel11.Controls.Add(Me.lblStPar3)
        Me.Panel11.Controls.Add(Me.Label332)
        Me.Panel11.Location = New System.Drawing.Point(10, 55)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(80, 45)
        Me.Panel11.TabIndex = 22
        '
        'lblStPar5
        '
        Me.lblStPar5.BackColor = System.Drawing.Color.Blue
        Me.lblStPar5.Location = New System.Drawing.Point(5, 35)
        Me.lblStPar5.Name = "lblStPar5"
        Me.lblStPar5.Size = New System.Drawing.Size(35, 3)
        Me.lblStPar5.TabIndex = 5
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(45, 30)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(35, 13)
        Me.Label326.TabIndex = 4
        Me.Label326.Text = "Par5"
        '
        'lblStPar4
        '
        Me.lblStPar4.BackColor = System.Drawing.Color.Blue
        Me.lblStPar4.Location = New System.Drawing.Point(5, 20)
        Me.lblStPar4.Name = "lblStPar4"
        Me.lblStPar4.Size = New System.Drawing.Size(35, 3)
        Me.lblStPar4.TabIndex = 3
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(45, 15)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(35, 13)
        Me.Label330.TabIndex = 2
        Me.Label330.Text = "Par4"
        '
        'lblStPar3
        '
        Me.lblStPar3.BackColor = System.Drawing.Color.Blue
        Me.lblStPar3.Location = New System.Drawing.Point(5, 5)
        Me.lblStPar3.Name = "lblStPar3"
        Me.lblStPar3.Size = New System.Drawing.Size(35, 3)
        Me.lblStPar3.TabIndex = 1
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(45, 0)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(35, 13)
        Me.Label332.TabIndex = 0
        Me.Label332.Text = "Par3"
        '
        'btnStGraphDtl
        '
        Me.btnStGraphDtl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStGraphDtl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStGraphDtl.Location = New System.Drawing.Point(15, 265)
        Me.btnStGraphDtl.Name = "btnStGraphDtl"
        Me.btnStGraphDtl.Size = New System.Drawing.Size(45, 20)
        Me.btnStGraphDtl.TabIndex = 7
        Me.btnStGraphDtl.Text = "選択"
        Me.btnStGraphDtl.UseVisualStyleBackColor = False
        '
        'lblStGraphDtlName
        '
        Me.lblStGraphDtlName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStGraphDtlName.Location = New System.Drawing.Point(15, 245)
        Me.lblStGraphDtlName.Name = "lblStGraphDtlName"
        Me.lblStGraphDtlName.Size = New System.Drawing.Size(50, 15)
        Me.lblStGraphDtlName.TabIndex = 6
        '
        'dgrdStatics
        '
        Me.dgrdStatics.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgrdStatics.CaptionVisible = False
        Me.dgrdStatics.DataMember = ""
        Me.dgrdStatics.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgrdStatics.Location = New System.Drawing.Point(180, 700)
        Me.dgrdStatics.Name = "dgrdStatics"
        Me.dgrdStatics.Size = New System.Drawing.Size(75, 55)
        Me.dgrdStatics.TabIndex = 1
        '
        'pnlStHeader
        '
        Me.pnlStHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStHeader.Controls.Add(Me.chkReverseDateOrder)
        Me.pnlStHeader.Controls.Add(Me.btnStAnalizeSetColParam)
        Me.pnlStHeader.Controls.Add(Me.rbtnStKikan)
        Me.pnlStHeader.Controls.Add(Me.rbtnStKijitu)
        Me.pnlStHeader.Controls.Add(Me.btnStInsatuAll)
        Me.pnlStHeader.Controls.Add(Me.lblStPlayerName)
        Me.pnlStHeader.Controls.Add(Me.txtStJGAHCP)
        Me.pnlStHeader.Controls.Add(Me.lblStJGAHDCP)
        Me.pnlStHeader.Controls.Add(Me.pnlStScrAvrg)
        Me.pnlStHeader.Controls.Add(Me.pnlStKikan)
        Me.pnlStHeader.Controls.Add(Me.pnlStKijitu)
        Me.pnlStHeader.Controls.Add(Me.cmbStClubName)
        Me.pnlStHeader.Controls.Add(Me.cmbStName)
        Me.pnlStHeader.Controls.Add(Me.pnlStHyouGraph)
        Me.pnlStHeader.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlStHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlStHeader.Name = "pnlStHeader"
        Me.pnlStHeader.Size = New System.Drawing.Size(975, 58)
        Me.pnlStHeader.TabIndex = 0
        '
        'chkReverseDateOrder
        '
        Me.chkReverseDateOrder.AutoSize = True
        Me.chkReverseDateOrder.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkReverseDateOrder.Location = New System.Drawing.Point(808, 7)
        Me.chkReverseDateOrder.Name = "chkReverseDateOrder"
        Me.chkReverseDateOrder.Size = New System.Drawing.Size(128, 16)
        Me.chkReverseDateOrder.TabIndex = 61
        Me.chkReverseDateOrder.TabStop = False
        Me.chkReverseDateOrder.Text = "時系列を逆に表示"
        Me.chkReverseDateOrder.UseVisualStyleBackColor = True
        '
        'btnStAnalizeSetColParam
        '
        Me.btnStAnalizeSetColParam.BackColor = System.Drawing.Color.Blue
        Me.btnStAnalizeSetColParam.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStAnalizeSetColParam.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStAnalizeSetColParam.ForeColor = System.Drawing.Color.White
        Me.btnStAnalizeSetColParam.Location = New System.Drawing.Point(687, 4)
        Me.btnStAnalizeSetColParam.Name = "btnStAnalizeSetColParam"
    End Sub

End Class
