<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompeName
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    'Windows フォーム デサイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        lstCompeName = New System.Windows.Forms.ListBox
        txtNewCompeName = New System.Windows.Forms.TextBox
        btnCompeCansel = New System.Windows.Forms.Button
        btnEndCompeSelect = New System.Windows.Forms.Button
        btnDeleteCompeName = New System.Windows.Forms.Button
        lblNewCompeName = New System.Windows.Forms.Label
        lblCompeNote = New System.Windows.Forms.Label
        lblCompeName = New System.Windows.Forms.Label
        btnDuplicateCompeFile = New System.Windows.Forms.Button
        ToolTipCompe = New System.Windows.Forms.ToolTip(components)
        Me.SuspendLayout()
        '
        'lstCompeName
        '
        lstCompeName.FormattingEnabled = True
        lstCompeName.Location = New System.Drawing.Point(102, 135)
        lstCompeName.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        lstCompeName.Name = "lstCompeName"
        lstCompeName.Size = New System.Drawing.Size(348, 420)
        lstCompeName.TabIndex = 0
        lstCompeName.TabStop = False
        '
        'txtNewCompeName
        '
        txtNewCompeName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtNewCompeName.Location = New System.Drawing.Point(102, 95)
        txtNewCompeName.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        txtNewCompeName.Name = "txtNewCompeName"
        txtNewCompeName.Size = New System.Drawing.Size(348, 21)
        txtNewCompeName.TabIndex = 1
        txtNewCompeName.TabStop = False
        '
        'btnCompeCansel
        '
        btnCompeCansel.Location = New System.Drawing.Point(476, 160)
        btnCompeCansel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnCompeCansel.Name = "btnCompeCansel"
        btnCompeCansel.Size = New System.Drawing.Size(75, 22)
        btnCompeCansel.TabIndex = 2
        btnCompeCansel.TabStop = False
        btnCompeCansel.Text = "キャンセル"
        btnCompeCansel.UseVisualStyleBackColor = True
        '
        'btnEndCompeSelect
        '
        btnEndCompeSelect.BackColor = System.Drawing.Color.DarkBlue
        btnEndCompeSelect.ForeColor = System.Drawing.Color.White
        btnEndCompeSelect.Location = New System.Drawing.Point(476, 95)
        btnEndCompeSelect.Name = "btnEndCompeSelect"
        btnEndCompeSelect.Size = New System.Drawing.Size(75, 22)
        btnEndCompeSelect.TabIndex = 3
        btnEndCompeSelect.TabStop = False
        btnEndCompeSelect.Text = "O K"
        btnEndCompeSelect.UseVisualStyleBackColor = False
        '
        'btnDeleteCompeName
        '
        btnDeleteCompeName.Location = New System.Drawing.Point(476, 228)
        btnDeleteCompeName.Name = "btnDeleteCompeName"
        btnDeleteCompeName.Size = New System.Drawing.Size(75, 22)
        btnDeleteCompeName.TabIndex = 4
        btnDeleteCompeName.TabStop = False
        btnDeleteCompeName.Text = "削 除"
        btnDeleteCompeName.UseVisualStyleBackColor = True
        '
        'lblNewCompeName
        '
        lblNewCompeName.BackColor = System.Drawing.Color.Blue
        lblNewCompeName.ForeColor = System.Drawing.Color.White
        lblNewCompeName.Location = New System.Drawing.Point(4, 98)
        lblNewCompeName.Name = "lblNewCompeName"
        lblNewCompeName.Size = New System.Drawing.Size(87, 17)
        lblNewCompeName.TabIndex = 5
        lblNewCompeName.Text = "コンペ名称"
        lblNewCompeName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCompeNote
        '
        lblCompeNote.BackColor = System.Drawing.Color.White
        lblCompeNote.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblCompeNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        lblCompeNote.Location = New System.Drawing.Point(12, 7)
        lblCompeNote.Name = "lblCompeNote"
        lblCompeNote.Size = New System.Drawing.Size(545, 63)
        lblCompeNote.TabIndex = 6
        '
        'lblCompeName
        '
        lblCompeName.BackColor = System.Drawing.Color.Blue
        lblCompeName.ForeColor = System.Drawing.Color.White
        lblCompeName.Location = New System.Drawing.Point(4, 141)
        lblCompeName.Name = "lblCompeName"
        lblCompeName.Size = New System.Drawing.Size(87, 17)
        lblCompeName.TabIndex = 7
        lblCompeName.Text = "既存コンペ名"
        lblCompeName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDuplicateCompeFile
        '
        btnDuplicateCompeFile.Location = New System.Drawing.Point(467, 294)
        btnDuplicateCompeFile.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        btnDuplicateCompeFile.Name = "btnDuplicateCompeFile"
        btnDuplicateCompeFile.Size = New System.Drawing.Size(88, 22)
        btnDuplicateCompeFile.TabIndex = 8
        btnDuplicateCompeFile.TabStop = False
        btnDuplicateCompeFile.Text = "複製を作成"
        btnDuplicateCompeFile.UseVisualStyleBackColor = True
        btnDuplicateCompeFile.Visible = False
        '
        'frmCompeName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 574)
        Me.Controls.Add(btnDuplicateCompeFile)
        Me.Controls.Add(lblCompeName)
        Me.Controls.Add(lblCompeNote)
        Me.Controls.Add(lblNewCompeName)
        Me.Controls.Add(btnDeleteCompeName)
        Me.Controls.Add(btnEndCompeSelect)
        Me.Controls.Add(btnCompeCansel)
        Me.Controls.Add(txtNewCompeName)
        Me.Controls.Add(lstCompeName)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmCompeName"
        Me.Text = "RalvaNia　コンペモード"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstCompeName As System.Windows.Forms.ListBox
    Friend WithEvents txtNewCompeName As System.Windows.Forms.TextBox
    Friend WithEvents btnCompeCansel As System.Windows.Forms.Button
    Friend WithEvents btnEndCompeSelect As System.Windows.Forms.Button
    Friend WithEvents btnDeleteCompeName As System.Windows.Forms.Button
    Friend WithEvents lblNewCompeName As System.Windows.Forms.Label
    Friend WithEvents lblCompeNote As System.Windows.Forms.Label
    Friend WithEvents lblCompeName As System.Windows.Forms.Label
    Friend WithEvents btnDuplicateCompeFile As System.Windows.Forms.Button
    Friend WithEvents ToolTipCompe As System.Windows.Forms.ToolTip
End Class
