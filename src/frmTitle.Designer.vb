<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTitle
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitleVerNo As System.Windows.Forms.Label
    Friend WithEvents picTitleImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitleUserName As System.Windows.Forms.Label
    Friend WithEvents lblTitleC As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitleVerNo = New System.Windows.Forms.Label
        Me.picTitleImage = New System.Windows.Forms.PictureBox
        Me.lblTitleUserName = New System.Windows.Forms.Label
        Me.lblTitleC = New System.Windows.Forms.Label
        CType(Me.picTitleImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitleVerNo
        '
        Me.lblTitleVerNo.AutoSize = True
        Me.lblTitleVerNo.BackColor = System.Drawing.Color.Transparent
        Me.lblTitleVerNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleVerNo.Location = New System.Drawing.Point(329, 455)
        Me.lblTitleVerNo.Name = "lblTitleVerNo"
        Me.lblTitleVerNo.Size = New System.Drawing.Size(43, 15)
        Me.lblTitleVerNo.TabIndex = 0
        Me.lblTitleVerNo.Text = "Ver."
        '
        'picTitleImage
        '
        Me.picTitleImage.Location = New System.Drawing.Point(5, 5)
        Me.picTitleImage.Name = "picTitleImage"
        Me.picTitleImage.Size = New System.Drawing.Size(605, 475)
        Me.picTitleImage.TabIndex = 1
        Me.picTitleImage.TabStop = False
        '
        'lblTitleUserName
        '
        Me.lblTitleUserName.AutoSize = True
        Me.lblTitleUserName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleUserName.Location = New System.Drawing.Point(75, 455)
        Me.lblTitleUserName.Name = "lblTitleUserName"
        Me.lblTitleUserName.Size = New System.Drawing.Size(41, 15)
        Me.lblTitleUserName.TabIndex = 2
        Me.lblTitleUserName.Text = "User"
        '
        'lblTitleC
        '
        Me.lblTitleC.AutoSize = True
        Me.lblTitleC.BackColor = System.Drawing.Color.Transparent
        Me.lblTitleC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleC.Location = New System.Drawing.Point(476, 455)
        Me.lblTitleC.Name = "lblTitleC"
        Me.lblTitleC.Size = New System.Drawing.Size(34, 15)
        Me.lblTitleC.TabIndex = 3
        Me.lblTitleC.Text = "(C)"
        '
        'frmTitle
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(610, 485)
        Me.Controls.Add(Me.lblTitleC)
        Me.Controls.Add(Me.lblTitleUserName)
        Me.Controls.Add(Me.lblTitleVerNo)
        Me.Controls.Add(Me.picTitleImage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTitle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTitle"
        CType(Me.picTitleImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
