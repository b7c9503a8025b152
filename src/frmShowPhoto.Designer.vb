Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowPhoto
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
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Me.picShowPhoto = New System.Windows.Forms.PictureBox
    Me.btnUpdatePhoto = New System.Windows.Forms.Button
    Me.btnDeletePhoto = New System.Windows.Forms.Button
    Me.btnClosePhoto = New System.Windows.Forms.Button
    Me.btnNextPhoto = New System.Windows.Forms.Button
    Me.DsRalvaNia1 = New RalvaNia.dsRalvaNia
    Me.lblPhotoDate = New System.Windows.Forms.Label
    Me.btnOldRound = New System.Windows.Forms.Button
    Me.btnNextRound = New System.Windows.Forms.Button
    Me.ToolTipPhoto = New System.Windows.Forms.ToolTip(Me.components)
    CType(Me.picShowPhoto, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsRalvaNia1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'picShowPhoto
    '
    Me.picShowPhoto.BackColor = System.Drawing.Color.Gray
    Me.picShowPhoto.Location = New System.Drawing.Point(13, 38)
    Me.picShowPhoto.Name = "picShowPhoto"
    Me.picShowPhoto.Size = New System.Drawing.Size(871, 596)
    Me.picShowPhoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.picShowPhoto.TabIndex = 0
    Me.picShowPhoto.TabStop = False
    '
    'btnUpdatePhoto
    '
    Me.btnUpdatePhoto.BackColor = System.Drawing.Color.White
    Me.btnUpdatePhoto.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnUpdatePhoto.Location = New System.Drawing.Point(343, 1)
    Me.btnUpdatePhoto.Name = "btnUpdatePhoto"
    Me.btnUpdatePhoto.Size = New System.Drawing.Size(87, 23)
    Me.btnUpdatePhoto.TabIndex = 1
    Me.btnUpdatePhoto.Text = "写真を登録"
    Me.btnUpdatePhoto.UseVisualStyleBackColor = False
    '
    'btnDeletePhoto
    '
    Me.btnDeletePhoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.btnDeletePhoto.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnDeletePhoto.Location = New System.Drawing.Point(761, 1)
    Me.btnDeletePhoto.Name = "btnDeletePhoto"
    Me.btnDeletePhoto.Size = New System.Drawing.Size(40, 23)
    Me.btnDeletePhoto.TabIndex = 2
    Me.btnDeletePhoto.TabStop = False
    Me.btnDeletePhoto.Text = "削除"
    Me.btnDeletePhoto.UseVisualStyleBackColor = False
    '
    'btnClosePhoto
    '
    Me.btnClosePhoto.BackColor = System.Drawing.Color.White
    Me.btnClosePhoto.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnClosePhoto.Location = New System.Drawing.Point(831, 1)
    Me.btnClosePhoto.Name = "btnClosePhoto"
    Me.btnClosePhoto.Size = New System.Drawing.Size(63, 23)
    Me.btnClosePhoto.TabIndex = 3
    Me.btnClosePhoto.TabStop = False
    Me.btnClosePhoto.Text = "閉じる"
    Me.btnClosePhoto.UseVisualStyleBackColor = False
    '
    'btnNextPhoto
    '
    Me.btnNextPhoto.BackColor = System.Drawing.Color.White
    Me.btnNextPhoto.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnNextPhoto.Location = New System.Drawing.Point(461, 1)
    Me.btnNextPhoto.Name = "btnNextPhoto"
    Me.btnNextPhoto.Size = New System.Drawing.Size(67, 23)
    Me.btnNextPhoto.TabIndex = 2
    Me.btnNextPhoto.Text = "次の写真"
    Me.btnNextPhoto.UseVisualStyleBackColor = False
    '
    'DsRalvaNia1
    '
    Me.DsRalvaNia1.DataSetName = "dsRalvaNia"
    Me.DsRalvaNia1.Locale = New System.Globalization.CultureInfo("ja-JP")
    Me.DsRalvaNia1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'lblPhotoDate
    '
    Me.lblPhotoDate.BackColor = System.Drawing.Color.Black
    Me.lblPhotoDate.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblPhotoDate.ForeColor = System.Drawing.Color.White
    Me.lblPhotoDate.Location = New System.Drawing.Point(5, 1)
    Me.lblPhotoDate.Name = "lblPhotoDate"
    Me.lblPhotoDate.Size = New System.Drawing.Size(322, 23)
    Me.lblPhotoDate.TabIndex = 5
    Me.lblPhotoDate.Text = "PhotoDateClub"
    Me.lblPhotoDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'btnOldRound
    '
    Me.btnOldRound.BackColor = System.Drawing.Color.White
    Me.btnOldRound.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnOldRound.Location = New System.Drawing.Point(565, 1)
    Me.btnOldRound.Name = "btnOldRound"
    Me.btnOldRound.Size = New System.Drawing.Size(78, 23)
    Me.btnOldRound.TabIndex = 4
    Me.btnOldRound.Text = "前のラウンド"
    Me.btnOldRound.UseVisualStyleBackColor = False
    '
    'btnNextRound
    '
    Me.btnNextRound.BackColor = System.Drawing.Color.White
    Me.btnNextRound.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnNextRound.Location = New System.Drawing.Point(649, 1)
    Me.btnNextRound.Name = "btnNextRound"
    Me.btnNextRound.Size = New System.Drawing.Size(78, 23)
    Me.btnNextRound.TabIndex = 3
    Me.btnNextRound.Text = "次のラウンド"
    Me.btnNextRound.UseVisualStyleBackColor = False
    '
    'frmShowPhoto
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Gray
    Me.ClientSize = New System.Drawing.Size(905, 646)
    Me.Controls.Add(Me.btnNextRound)
    Me.Controls.Add(Me.btnOldRound)
    Me.Controls.Add(Me.lblPhotoDate)
    Me.Controls.Add(Me.btnNextPhoto)
    Me.Controls.Add(Me.btnClosePhoto)
    Me.Controls.Add(Me.btnDeletePhoto)
    Me.Controls.Add(Me.btnUpdatePhoto)
    Me.Controls.Add(Me.picShowPhoto)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Name = "frmShowPhoto"
    Me.Text = "写真"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    CType(Me.picShowPhoto, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsRalvaNia1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents picShowPhoto As System.Windows.Forms.PictureBox
  Friend WithEvents btnUpdatePhoto As System.Windows.Forms.Button
  Friend WithEvents btnDeletePhoto As System.Windows.Forms.Button
  Friend WithEvents btnClosePhoto As System.Windows.Forms.Button
  Friend WithEvents btnNextPhoto As System.Windows.Forms.Button
  Friend WithEvents DsRalvaNia1 As RalvaNia.dsRalvaNia
  Friend WithEvents lblPhotoDate As System.Windows.Forms.Label
  Friend WithEvents btnOldRound As System.Windows.Forms.Button
  Friend WithEvents btnNextRound As System.Windows.Forms.Button
  Friend WithEvents ToolTipPhoto As System.Windows.Forms.ToolTip

End Class
