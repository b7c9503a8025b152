<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetDgrdParam
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlColHeaderName = New System.Windows.Forms.Panel
        Me.lblColW = New System.Windows.Forms.Label
        Me.lblColName = New System.Windows.Forms.Label
        Me.lblEn = New System.Windows.Forms.Label
        Me.btnDgrdParamEnd = New System.Windows.Forms.Button
        Me.btnDgrdParamCansel = New System.Windows.Forms.Button
        Me.lblDgrdParamMsg = New System.Windows.Forms.Label
        Me.btnSaveDgrdParam = New System.Windows.Forms.Button
        Me.pnlHallScoreMode = New System.Windows.Forms.Panel
        Me.lblHallDasuuHyouji = New System.Windows.Forms.Label
        Me.chkCompeShowScrParDif = New System.Windows.Forms.CheckBox
        Me.chkReOrderHideHall = New System.Windows.Forms.CheckBox
        Me.ToolTipSetKoumoku = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlHallScoreMode.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlColHeaderName
        '
        Me.pnlColHeaderName.BackColor = System.Drawing.Color.LightCyan
        Me.pnlColHeaderName.Location = New System.Drawing.Point(67, 119)
        Me.pnlColHeaderName.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pnlColHeaderName.Name = "pnlColHeaderName"
        Me.pnlColHeaderName.Size = New System.Drawing.Size(746, 257)
        Me.pnlColHeaderName.TabIndex = 0
        '
        'lblColW
        '
        Me.lblColW.BackColor = System.Drawing.Color.Blue
        Me.lblColW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColW.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColW.ForeColor = System.Drawing.Color.White
        Me.lblColW.Location = New System.Drawing.Point(7, 195)
        Me.lblColW.Name = "lblColW"
        Me.lblColW.Size = New System.Drawing.Size(54, 20)
        Me.lblColW.TabIndex = 2
        Me.lblColW.Text = "幅(px)"
        Me.lblColW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColName
        '
        Me.lblColName.BackColor = System.Drawing.Color.White
        Me.lblColName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColName.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColName.ForeColor = System.Drawing.Color.Black
        Me.lblColName.Location = New System.Drawing.Point(7, 163)
        Me.lblColName.Name = "lblColName"
        Me.lblColName.Size = New System.Drawing.Size(54, 20)
        Me.lblColName.TabIndex = 1
        Me.lblColName.Text = "項　目"
        Me.lblColName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblColName.Visible = False
        '
        'lblEn
        '
        Me.lblEn.BackColor = System.Drawing.Color.Blue
        Me.lblEn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEn.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn.ForeColor = System.Drawing.Color.White
        Me.lblEn.Location = New System.Drawing.Point(7, 131)
        Me.lblEn.Name = "lblEn"
        Me.lblEn.Size = New System.Drawing.Size(54, 20)
        Me.lblEn.TabIndex = 0
        Me.lblEn.Text = "表 示"
        Me.lblEn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDgrdParamEnd
        '
        Me.btnDgrdParamEnd.BackColor = System.Drawing.Color.DarkGreen
        Me.btnDgrdParamEnd.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDgrdParamEnd.ForeColor = System.Drawing.Color.White
        Me.btnDgrdParamEnd.Location = New System.Drawing.Point(790, 89)
        Me.btnDgrdParamEnd.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnDgrdParamEnd.Name = "btnDgrdParamEnd"
        Me.btnDgrdParamEnd.Size = New System.Drawing.Size(38, 18)
        Me.btnDgrdParamEnd.TabIndex = 1
        Me.btnDgrdParamEnd.TabStop = False
        Me.btnDgrdParamEnd.Text = "設　定"
        Me.btnDgrdParamEnd.UseVisualStyleBackColor = False
        Me.btnDgrdParamEnd.Visible = False
        '
        'btnDgrdParamCansel
        '
        Me.btnDgrdParamCansel.BackColor = System.Drawing.Color.Silver
        Me.btnDgrdParamCansel.ForeColor = System.Drawing.Color.Black
        Me.btnDgrdParamCansel.Location = New System.Drawing.Point(753, 8)
        Me.btnDgrdParamCansel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnDgrdParamCansel.Name = "btnDgrdParamCansel"
        Me.btnDgrdParamCansel.Size = New System.Drawing.Size(76, 23)
        Me.btnDgrdParamCansel.TabIndex = 3
        Me.btnDgrdParamCansel.TabStop = False
        Me.btnDgrdParamCansel.Text = "キャンセル"
        Me.btnDgrdParamCansel.UseVisualStyleBackColor = False
        '
        'lblDgrdParamMsg
        '
        Me.lblDgrdParamMsg.BackColor = System.Drawing.Color.White
        Me.lblDgrdParamMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDgrdParamMsg.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDgrdParamMsg.ForeColor = System.Drawing.Color.Black
        Me.lblDgrdParamMsg.Location = New System.Drawing.Point(11, 45)
        Me.lblDgrdParamMsg.Name = "lblDgrdParamMsg"
        Me.lblDgrdParamMsg.Size = New System.Drawing.Size(379, 44)
        Me.lblDgrdParamMsg.TabIndex = 4
        '
        'btnSaveDgrdParam
        '
        Me.btnSaveDgrdParam.BackColor = System.Drawing.Color.DarkGreen
        Me.btnSaveDgrdParam.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSaveDgrdParam.ForeColor = System.Drawing.Color.White
        Me.btnSaveDgrdParam.Location = New System.Drawing.Point(602, 3)
        Me.btnSaveDgrdParam.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnSaveDgrdParam.Name = "btnSaveDgrdParam"
        Me.btnSaveDgrdParam.Size = New System.Drawing.Size(96, 28)
        Me.btnSaveDgrdParam.TabIndex = 5
        Me.btnSaveDgrdParam.TabStop = False
        Me.btnSaveDgrdParam.Text = "設定を保存"
        Me.btnSaveDgrdParam.UseVisualStyleBackColor = False
        '
        'pnlHallScoreMode
        '
        Me.pnlHallScoreMode.BackColor = System.Drawing.Color.LightCyan
        Me.pnlHallScoreMode.Controls.Add(Me.lblHallDasuuHyouji)
        Me.pnlHallScoreMode.Controls.Add(Me.chkCompeShowScrParDif)
        Me.pnlHallScoreMode.Controls.Add(Me.chkReOrderHideHall)
        Me.pnlHallScoreMode.Location = New System.Drawing.Point(474, 42)
        Me.pnlHallScoreMode.Name = "pnlHallScoreMode"
        Me.pnlHallScoreMode.Size = New System.Drawing.Size(224, 66)
        Me.pnlHallScoreMode.TabIndex = 29
        '
        'lblHallDasuuHyouji
        '
        Me.lblHallDasuuHyouji.AutoSize = True
        Me.lblHallDasuuHyouji.BackColor = System.Drawing.Color.White
        Me.lblHallDasuuHyouji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHallDasuuHyouji.ForeColor = System.Drawing.Color.Black
        Me.lblHallDasuuHyouji.Location = New System.Drawing.Point(9, 5)
        Me.lblHallDasuuHyouji.Name = "lblHallDasuuHyouji"
        Me.lblHallDasuuHyouji.Size = New System.Drawing.Size(161, 12)
        Me.lblHallDasuuHyouji.TabIndex = 27
        Me.lblHallDasuuHyouji.Text = "ホール毎の打数の表示方法"
        Me.lblHallDasuuHyouji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkCompeShowScrParDif
        '
        Me.chkCompeShowScrParDif.AutoSize = True
        Me.chkCompeShowScrParDif.Checked = True
        Me.chkCompeShowScrParDif.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCompeShowScrParDif.Location = New System.Drawing.Point(23, 24)
        Me.chkCompeShowScrParDif.Name = "chkCompeShowScrParDif"
        Me.chkCompeShowScrParDif.Size = New System.Drawing.Size(175, 16)
        Me.chkCompeShowScrParDif.TabIndex = 13
        Me.chkCompeShowScrParDif.Text = "打数とコースPARの差を表示"
        Me.chkCompeShowScrParDif.UseVisualStyleBackColor = True
        '
        'chkReOrderHideHall
        '
        Me.chkReOrderHideHall.AutoSize = True
        Me.chkReOrderHideHall.Checked = True
        Me.chkReOrderHideHall.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkReOrderHideHall.Location = New System.Drawing.Point(23, 45)
        Me.chkReOrderHideHall.Name = "chkReOrderHideHall"
        Me.chkReOrderHideHall.Size = New System.Drawing.Size(150, 16)
        Me.chkReOrderHideHall.TabIndex = 26
        Me.chkReOrderHideHall.Text = "隠しホールを分けて表示"
        Me.chkReOrderHideHall.UseVisualStyleBackColor = True
        '
        'frmSetDgrdParam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(842, 515)
        Me.Controls.Add(Me.pnlHallScoreMode)
        Me.Controls.Add(Me.btnSaveDgrdParam)
        Me.Controls.Add(Me.lblDgrdParamMsg)
        Me.Controls.Add(Me.btnDgrdParamCansel)
        Me.Controls.Add(Me.lblEn)
        Me.Controls.Add(Me.lblColW)
        Me.Controls.Add(Me.lblColName)
        Me.Controls.Add(Me.btnDgrdParamEnd)
        Me.Controls.Add(Me.pnlColHeaderName)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmSetDgrdParam"
        Me.Text = "印刷、表示項目の設定"
        Me.pnlHallScoreMode.ResumeLayout(False)
        Me.pnlHallScoreMode.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlColHeaderName As System.Windows.Forms.Panel
    Friend WithEvents btnDgrdParamEnd As System.Windows.Forms.Button
    Friend WithEvents lblColW As System.Windows.Forms.Label
    Friend WithEvents lblColName As System.Windows.Forms.Label
    Friend WithEvents lblEn As System.Windows.Forms.Label
    Friend WithEvents btnDgrdParamCansel As System.Windows.Forms.Button
    Friend WithEvents lblDgrdParamMsg As System.Windows.Forms.Label
    Friend WithEvents btnSaveDgrdParam As System.Windows.Forms.Button
    Friend WithEvents pnlHallScoreMode As System.Windows.Forms.Panel
    Friend WithEvents lblHallDasuuHyouji As System.Windows.Forms.Label
    Friend WithEvents chkCompeShowScrParDif As System.Windows.Forms.CheckBox
    Friend WithEvents chkReOrderHideHall As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTipSetKoumoku As System.Windows.Forms.ToolTip
End Class
