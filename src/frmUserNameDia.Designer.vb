<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserNameDia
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

    Friend WithEvents lblInputMsg As System.Windows.Forms.Label
    Friend WithEvents txtMunInput1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMunInput2 As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnUserNameGo As System.Windows.Forms.Button
    Friend WithEvents lblInputMsg2 As System.Windows.Forms.Label
    Friend WithEvents ToolTipUser As System.Windows.Forms.ToolTip
    Friend WithEvents btnUserNameCansel As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblInputMsg = New System.Windows.Forms.Label
        Me.txtMunInput1 = New System.Windows.Forms.TextBox
        Me.txtMunInput2 = New System.Windows.Forms.TextBox
        Me.lblUserName = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnUserNameGo = New System.Windows.Forms.Button
        Me.btnUserNameCansel = New System.Windows.Forms.Button
        Me.lblInputMsg2 = New System.Windows.Forms.Label
        Me.ToolTipUser = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lblInputMsg
        '
        Me.lblInputMsg.BackColor = System.Drawing.Color.White
        Me.lblInputMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputMsg.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblInputMsg.Location = New System.Drawing.Point(8, 45)
        Me.lblInputMsg.Name = "lblInputMsg"
        Me.lblInputMsg.Size = New System.Drawing.Size(505, 47)
        Me.lblInputMsg.TabIndex = 0
        '
        'txtMunInput1
        '
        Me.txtMunInput1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMunInput1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMunInput1.Location = New System.Drawing.Point(68, 128)
        Me.txtMunInput1.Name = "txtMunInput1"
        Me.txtMunInput1.Size = New System.Drawing.Size(138, 20)
        Me.txtMunInput1.TabIndex = 1
        Me.txtMunInput1.TabStop = False
        '
        'txtMunInput2
        '
        Me.txtMunInput2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMunInput2.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtMunInput2.Location = New System.Drawing.Point(295, 128)
        Me.txtMunInput2.Name = "txtMunInput2"
        Me.txtMunInput2.Size = New System.Drawing.Size(151, 20)
        Me.txtMunInput2.TabIndex = 2
        Me.txtMunInput2.TabStop = False
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.BackColor = System.Drawing.Color.DarkBlue
        Me.lblUserName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUserName.ForeColor = System.Drawing.Color.White
        Me.lblUserName.Location = New System.Drawing.Point(25, 130)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(41, 15)
        Me.lblUserName.TabIndex = 3
        Me.lblUserName.Text = "姓名"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.DarkBlue
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(240, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "ﾌﾘｶﾞﾅ"
        '
        'btnUserNameGo
        '
        Me.btnUserNameGo.BackColor = System.Drawing.Color.DarkBlue
        Me.btnUserNameGo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUserNameGo.ForeColor = System.Drawing.Color.White
        Me.btnUserNameGo.Location = New System.Drawing.Point(420, 9)
        Me.btnUserNameGo.Name = "btnUserNameGo"
        Me.btnUserNameGo.Size = New System.Drawing.Size(86, 25)
        Me.btnUserNameGo.TabIndex = 5
        Me.btnUserNameGo.TabStop = False
        Me.btnUserNameGo.Text = "新規作成"
        Me.btnUserNameGo.UseVisualStyleBackColor = False
        '
        'btnUserNameCansel
        '
        Me.btnUserNameCansel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUserNameCansel.Location = New System.Drawing.Point(308, 10)
        Me.btnUserNameCansel.Name = "btnUserNameCansel"
        Me.btnUserNameCansel.Size = New System.Drawing.Size(72, 25)
        Me.btnUserNameCansel.TabIndex = 6
        Me.btnUserNameCansel.TabStop = False
        Me.btnUserNameCansel.Text = "中　止"
        '
        'lblInputMsg2
        '
        Me.lblInputMsg2.BackColor = System.Drawing.Color.White
        Me.lblInputMsg2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputMsg2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInputMsg2.Location = New System.Drawing.Point(9, 185)
        Me.lblInputMsg2.Name = "lblInputMsg2"
        Me.lblInputMsg2.Size = New System.Drawing.Size(505, 50)
        Me.lblInputMsg2.TabIndex = 7
        Me.lblInputMsg2.Visible = False
        '
        'frmUserNameDia
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(522, 181)
        Me.Controls.Add(Me.lblInputMsg2)
        Me.Controls.Add(Me.btnUserNameCansel)
        Me.Controls.Add(Me.btnUserNameGo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.txtMunInput2)
        Me.Controls.Add(Me.txtMunInput1)
        Me.Controls.Add(Me.lblInputMsg)
        Me.Name = "frmUserNameDia"
        Me.Text = "プライベートモード　（個人と仲間のスコア管理）"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
