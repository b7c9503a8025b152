<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMembersCSV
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
        Me.btnMembersColEnd = New System.Windows.Forms.Button
        Me.lblDgrdParamMsg = New System.Windows.Forms.Label
        Me.btnDgrdParamCansel = New System.Windows.Forms.Button
        Me.pnlColHeaderName = New System.Windows.Forms.Panel
        Me.btnMemberColAllChk = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnMembersColEnd
        '
        Me.btnMembersColEnd.BackColor = System.Drawing.Color.DarkGreen
        Me.btnMembersColEnd.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMembersColEnd.ForeColor = System.Drawing.Color.White
        Me.btnMembersColEnd.Location = New System.Drawing.Point(691, 14)
        Me.btnMembersColEnd.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnMembersColEnd.Name = "btnMembersColEnd"
        Me.btnMembersColEnd.Size = New System.Drawing.Size(81, 28)
        Me.btnMembersColEnd.TabIndex = 9
        Me.btnMembersColEnd.TabStop = False
        Me.btnMembersColEnd.Text = "実　行"
        Me.btnMembersColEnd.UseVisualStyleBackColor = False
        '
        'lblDgrdParamMsg
        '
        Me.lblDgrdParamMsg.BackColor = System.Drawing.Color.White
        Me.lblDgrdParamMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDgrdParamMsg.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDgrdParamMsg.ForeColor = System.Drawing.Color.Black
        Me.lblDgrdParamMsg.Location = New System.Drawing.Point(15, 8)
        Me.lblDgrdParamMsg.Name = "lblDgrdParamMsg"
        Me.lblDgrdParamMsg.Size = New System.Drawing.Size(651, 183)
        Me.lblDgrdParamMsg.TabIndex = 8
        '
        'btnDgrdParamCansel
        '
        Me.btnDgrdParamCansel.BackColor = System.Drawing.Color.Silver
        Me.btnDgrdParamCansel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDgrdParamCansel.ForeColor = System.Drawing.Color.Black
        Me.btnDgrdParamCansel.Location = New System.Drawing.Point(696, 61)
        Me.btnDgrdParamCansel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnDgrdParamCansel.Name = "btnDgrdParamCansel"
        Me.btnDgrdParamCansel.Size = New System.Drawing.Size(76, 23)
        Me.btnDgrdParamCansel.TabIndex = 7
        Me.btnDgrdParamCansel.TabStop = False
        Me.btnDgrdParamCansel.Text = "キャンセル"
        Me.btnDgrdParamCansel.UseVisualStyleBackColor = False
        '
        'pnlColHeaderName
        '
        Me.pnlColHeaderName.BackColor = System.Drawing.Color.LightCyan
        Me.pnlColHeaderName.Location = New System.Drawing.Point(17, 224)
        Me.pnlColHeaderName.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pnlColHeaderName.Name = "pnlColHeaderName"
        Me.pnlColHeaderName.Size = New System.Drawing.Size(746, 246)
        Me.pnlColHeaderName.TabIndex = 6
        '
        'btnMemberColAllChk
        '
        Me.btnMemberColAllChk.BackColor = System.Drawing.Color.Silver
        Me.btnMemberColAllChk.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMemberColAllChk.ForeColor = System.Drawing.Color.Black
        Me.btnMemberColAllChk.Location = New System.Drawing.Point(685, 198)
        Me.btnMemberColAllChk.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnMemberColAllChk.Name = "btnMemberColAllChk"
        Me.btnMemberColAllChk.Size = New System.Drawing.Size(76, 23)
        Me.btnMemberColAllChk.TabIndex = 10
        Me.btnMemberColAllChk.TabStop = False
        Me.btnMemberColAllChk.Text = "全てチェック"
        Me.btnMemberColAllChk.UseVisualStyleBackColor = False
        Me.btnMemberColAllChk.Visible = False
        '
        'frmMembersCSV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 484)
        Me.Controls.Add(Me.btnMemberColAllChk)
        Me.Controls.Add(Me.btnMembersColEnd)
        Me.Controls.Add(Me.lblDgrdParamMsg)
        Me.Controls.Add(Me.btnDgrdParamCansel)
        Me.Controls.Add(Me.pnlColHeaderName)
        Me.Name = "frmMembersCSV"
        Me.Text = "CSV データのメンバーデータへの変換"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnMembersColEnd As System.Windows.Forms.Button
    Friend WithEvents lblDgrdParamMsg As System.Windows.Forms.Label
    Friend WithEvents btnDgrdParamCansel As System.Windows.Forms.Button
    Friend WithEvents pnlColHeaderName As System.Windows.Forms.Panel
    Friend WithEvents btnMemberColAllChk As System.Windows.Forms.Button
End Class
