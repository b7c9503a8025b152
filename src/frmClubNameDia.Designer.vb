<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClubNameDia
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

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlClubKensaku = New System.Windows.Forms.Panel
        Me.lblHPNotice = New System.Windows.Forms.Label
        Me.btnSetClubHomeCourse = New System.Windows.Forms.Button
        Me.btnClubHomeCourseOK = New System.Windows.Forms.Button
        Me.chkClosedCourseVis = New System.Windows.Forms.CheckBox
        Me.btnClubNameKensakuOK = New System.Windows.Forms.Button
        Me.btnCloseOldClubList = New System.Windows.Forms.Button
        Me.btnShowOldClubList = New System.Windows.Forms.Button
        Me.lblTotalOldClubName = New System.Windows.Forms.Label
        Me.lblTotalKennsakuClubName = New System.Windows.Forms.Label
        Me.lstOldClubDiaList = New System.Windows.Forms.ListBox
        Me.btnCancelKensaku = New System.Windows.Forms.Button
        Me.lstClubNameDiaList = New System.Windows.Forms.ListBox
        Me.rbtnClubKensakuGojyuu = New System.Windows.Forms.RadioButton
        Me.Label187 = New System.Windows.Forms.Label
        Me.cmbClubKensakuKen = New System.Windows.Forms.ComboBox
        Me.rbtnClubKensakuKenbetu = New System.Windows.Forms.RadioButton
        Me.rbtnClubKensakuRireki = New System.Windows.Forms.RadioButton
        Me.DsRalvaNia1 = New RalvaNia.dsRalvaNia
        Me.ToolTipClub = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlClubKensaku.SuspendLayout()
        CType(Me.DsRalvaNia1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlClubKensaku
        '
        Me.pnlClubKensaku.BackColor = System.Drawing.Color.Honeydew
        Me.pnlClubKensaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlClubKensaku.Controls.Add(Me.lblHPNotice)
        Me.pnlClubKensaku.Controls.Add(Me.btnSetClubHomeCourse)
        Me.pnlClubKensaku.Controls.Add(Me.btnClubHomeCourseOK)
        Me.pnlClubKensaku.Controls.Add(Me.chkClosedCourseVis)
        Me.pnlClubKensaku.Controls.Add(Me.btnClubNameKensakuOK)
        Me.pnlClubKensaku.Controls.Add(Me.btnCloseOldClubList)
        Me.pnlClubKensaku.Controls.Add(Me.btnShowOldClubList)
        Me.pnlClubKensaku.Controls.Add(Me.lblTotalOldClubName)
        Me.pnlClubKensaku.Controls.Add(Me.lblTotalKennsakuClubName)
        Me.pnlClubKensaku.Controls.Add(Me.lstOldClubDiaList)
        Me.pnlClubKensaku.Controls.Add(Me.btnCancelKensaku)
        Me.pnlClubKensaku.Controls.Add(Me.lstClubNameDiaList)
        Me.pnlClubKensaku.Controls.Add(Me.rbtnClubKensakuGojyuu)
        Me.pnlClubKensaku.Controls.Add(Me.Label187)
        Me.pnlClubKensaku.Controls.Add(Me.cmbClubKensakuKen)
        Me.pnlClubKensaku.Controls.Add(Me.rbtnClubKensakuKenbetu)
        Me.pnlClubKensaku.Controls.Add(Me.rbtnClubKensakuRireki)
        Me.pnlClubKensaku.Location = New System.Drawing.Point(1, 0)
        Me.pnlClubKensaku.Name = "pnlClubKensaku"
        Me.pnlClubKensaku.Size = New System.Drawing.Size(445, 527)
        Me.pnlClubKensaku.TabIndex = 16
        '
        'lblHPNotice
        '
        Me.lblHPNotice.AutoSize = True
        Me.lblHPNotice.BackColor = System.Drawing.Color.White
        Me.lblHPNotice.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHPNotice.ForeColor = System.Drawing.Color.DarkRed
        Me.lblHPNotice.Location = New System.Drawing.Point(9, 59)
        Me.lblHPNotice.Name = "lblHPNotice"
        Me.lblHPNotice.Size = New System.Drawing.Size(216, 12)
        Me.lblHPNotice.TabIndex = 32
        Me.lblHPNotice.Text = "右クリックでホームページを表示できます。"
        '
        'btnSetClubHomeCourse
        '
        Me.btnSetClubHomeCourse.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSetClubHomeCourse.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSetClubHomeCourse.ForeColor = System.Drawing.Color.Blue
        Me.btnSetClubHomeCourse.Location = New System.Drawing.Point(321, 30)
        Me.btnSetClubHomeCourse.Name = "btnSetClubHomeCourse"
        Me.btnSetClubHomeCourse.Size = New System.Drawing.Size(113, 21)
        Me.btnSetClubHomeCourse.TabIndex = 31
        Me.btnSetClubHomeCourse.TabStop = False
        Me.btnSetClubHomeCourse.Text = "ホームコースに設定"
        Me.btnSetClubHomeCourse.UseVisualStyleBackColor = False
        '
        'btnClubHomeCourseOK
        '
        Me.btnClubHomeCourseOK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnClubHomeCourseOK.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClubHomeCourseOK.ForeColor = System.Drawing.Color.Blue
        Me.btnClubHomeCourseOK.Location = New System.Drawing.Point(126, 3)
        Me.btnClubHomeCourseOK.Name = "btnClubHomeCourseOK"
        Me.btnClubHomeCourseOK.Size = New System.Drawing.Size(92, 23)
        Me.btnClubHomeCourseOK.TabIndex = 30
        Me.btnClubHomeCourseOK.TabStop = False
        Me.btnClubHomeCourseOK.Text = "ホームコース"
        Me.btnClubHomeCourseOK.UseVisualStyleBackColor = False
        '
        'chkClosedCourseVis
        '
        Me.chkClosedCourseVis.AutoSize = True
        Me.chkClosedCourseVis.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkClosedCourseVis.Location = New System.Drawing.Point(239, 59)
        Me.chkClosedCourseVis.Name = "chkClosedCourseVis"
        Me.chkClosedCourseVis.Size = New System.Drawing.Size(129, 16)
        Me.chkClosedCourseVis.TabIndex = 29
        Me.chkClosedCourseVis.TabStop = False
        Me.chkClosedCourseVis.Text = "閉鎖ゴルフ場も表示"
        Me.chkClosedCourseVis.UseVisualStyleBackColor = True
        '
        'btnClubNameKensakuOK
        '
        Me.btnClubNameKensakuOK.BackColor = System.Drawing.Color.DarkGreen
        Me.btnClubNameKensakuOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClubNameKensakuOK.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClubNameKensakuOK.ForeColor = System.Drawing.Color.White
        Me.btnClubNameKensakuOK.Location = New System.Drawing.Point(254, 2)
        Me.btnClubNameKensakuOK.Name = "btnClubNameKensakuOK"
        Me.btnClubNameKensakuOK.Size = New System.Drawing.Size(57, 23)
        Me.btnClubNameKensakuOK.TabIndex = 28
        Me.btnClubNameKensakuOK.TabStop = False
        Me.btnClubNameKensakuOK.Text = "O K"
        Me.btnClubNameKensakuOK.UseVisualStyleBackColor = False
        '
        'btnCloseOldClubList
        '
        Me.btnCloseOldClubList.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCloseOldClubList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCloseOldClubList.ForeColor = System.Drawing.Color.Black
        Me.btnCloseOldClubList.Location = New System.Drawing.Point(507, 22)
        Me.btnCloseOldClubList.Name = "btnCloseOldClubList"
        Me.btnCloseOldClubList.Size = New System.Drawing.Size(151, 22)
        Me.btnCloseOldClubList.TabIndex = 27
        Me.btnCloseOldClubList.Text = "旧名称リストを閉じる"
        Me.btnCloseOldClubList.UseVisualStyleBackColor = False
        '
        'btnShowOldClubList
        '
        Me.btnShowOldClubList.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnShowOldClubList.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShowOldClubList.ForeColor = System.Drawing.Color.Black
        Me.btnShowOldClubList.Location = New System.Drawing.Point(374, 57)
        Me.btnShowOldClubList.Name = "btnShowOldClubList"
        Me.btnShowOldClubList.Size = New System.Drawing.Size(56, 20)
        Me.btnShowOldClubList.TabIndex = 26
        Me.btnShowOldClubList.TabStop = False
        Me.btnShowOldClubList.Text = "旧名称"
        Me.btnShowOldClubList.UseVisualStyleBackColor = False
        '
        'lblTotalOldClubName
        '
        Me.lblTotalOldClubName.BackColor = System.Drawing.Color.White
        Me.lblTotalOldClubName.ForeColor = System.Drawing.Color.Black
        Me.lblTotalOldClubName.Location = New System.Drawing.Point(811, 33)
        Me.lblTotalOldClubName.Name = "lblTotalOldClubName"
        Me.lblTotalOldClubName.Size = New System.Drawing.Size(47, 15)
        Me.lblTotalOldClubName.TabIndex = 25
        Me.lblTotalOldClubName.Text = "9999"
        Me.lblTotalOldClubName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalKennsakuClubName
        '
        Me.lblTotalKennsakuClubName.AutoSize = True
        Me.lblTotalKennsakuClubName.BackColor = System.Drawing.Color.White
        Me.lblTotalKennsakuClubName.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalKennsakuClubName.ForeColor = System.Drawing.Color.Black
        Me.lblTotalKennsakuClubName.Location = New System.Drawing.Point(404, 3)
        Me.lblTotalKennsakuClubName.Name = "lblTotalKennsakuClubName"
        Me.lblTotalKennsakuClubName.Size = New System.Drawing.Size(33, 12)
        Me.lblTotalKennsakuClubName.TabIndex = 24
        Me.lblTotalKennsakuClubName.Text = "9999"
        Me.lblTotalKennsakuClubName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lstOldClubDiaList
        '
        Me.lstOldClubDiaList.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lstOldClubDiaList.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstOldClubDiaList.ItemHeight = 15
        Me.lstOldClubDiaList.Location = New System.Drawing.Point(441, 76)
        Me.lstOldClubDiaList.Name = "lstOldClubDiaList"
        Me.lstOldClubDiaList.Size = New System.Drawing.Size(432, 439)
        Me.lstOldClubDiaList.TabIndex = 23
        '
        'btnCancelKensaku
        '
        Me.btnCancelKensaku.BackColor = System.Drawing.Color.DarkGreen
        Me.btnCancelKensaku.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelKensaku.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancelKensaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancelKensaku.ForeColor = System.Drawing.Color.White
        Me.btnCancelKensaku.Location = New System.Drawing.Point(334, 2)
        Me.btnCancelKensaku.Name = "btnCancelKensaku"
        Me.btnCancelKensaku.Size = New System.Drawing.Size(55, 22)
        Me.btnCancelKensaku.TabIndex = 17
        Me.btnCancelKensaku.TabStop = False
        Me.btnCancelKensaku.Text = "中 止"
        Me.btnCancelKensaku.UseVisualStyleBackColor = False
        '
        'lstClubNameDiaList
        '
        Me.lstClubNameDiaList.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstClubNameDiaList.ItemHeight = 15
        Me.lstClubNameDiaList.Location = New System.Drawing.Point(4, 79)
        Me.lstClubNameDiaList.Name = "lstClubNameDiaList"
        Me.lstClubNameDiaList.Size = New System.Drawing.Size(432, 439)
        Me.lstClubNameDiaList.TabIndex = 22
        Me.lstClubNameDiaList.TabStop = False
        '
        'rbtnClubKensakuGojyuu
        '
        Me.rbtnClubKensakuGojyuu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnClubKensakuGojyuu.Location = New System.Drawing.Point(70, 33)
        Me.rbtnClubKensakuGojyuu.Name = "rbtnClubKensakuGojyuu"
        Me.rbtnClubKensakuGojyuu.Size = New System.Drawing.Size(73, 18)
        Me.rbtnClubKensakuGojyuu.TabIndex = 21
        Me.rbtnClubKensakuGojyuu.Text = "五十音"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.White
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Location = New System.Drawing.Point(7, 5)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(92, 15)
        Me.Label187.TabIndex = 20
        Me.Label187.Text = "ゴルフ場検索"
        '
        'cmbClubKensakuKen
        '
        Me.cmbClubKensakuKen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClubKensakuKen.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbClubKensakuKen.Location = New System.Drawing.Point(206, 30)
        Me.cmbClubKensakuKen.MaxDropDownItems = 10
        Me.cmbClubKensakuKen.Name = "cmbClubKensakuKen"
        Me.cmbClubKensakuKen.Size = New System.Drawing.Size(95, 21)
        Me.cmbClubKensakuKen.TabIndex = 3
        Me.cmbClubKensakuKen.TabStop = False
        '
        'rbtnClubKensakuKenbetu
        '
        Me.rbtnClubKensakuKenbetu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnClubKensakuKenbetu.Location = New System.Drawing.Point(150, 33)
        Me.rbtnClubKensakuKenbetu.Name = "rbtnClubKensakuKenbetu"
        Me.rbtnClubKensakuKenbetu.Size = New System.Drawing.Size(57, 18)
        Me.rbtnClubKensakuKenbetu.TabIndex = 2
        Me.rbtnClubKensakuKenbetu.Text = "県別"
        '
        'rbtnClubKensakuRireki
        '
        Me.rbtnClubKensakuRireki.Checked = True
        Me.rbtnClubKensakuRireki.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtnClubKensakuRireki.Location = New System.Drawing.Point(5, 33)
        Me.rbtnClubKensakuRireki.Name = "rbtnClubKensakuRireki"
        Me.rbtnClubKensakuRireki.Size = New System.Drawing.Size(57, 18)
        Me.rbtnClubKensakuRireki.TabIndex = 1
        Me.rbtnClubKensakuRireki.TabStop = True
        Me.rbtnClubKensakuRireki.Text = "履歴"
        '
        'DsRalvaNia1
        '
        Me.DsRalvaNia1.DataSetName = "dsRalvaNia"
        Me.DsRalvaNia1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsRalvaNia1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmClubNameDia
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.ClientSize = New System.Drawing.Size(450, 528)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlClubKensaku)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClubNameDia"
        Me.ShowInTaskbar = False
        Me.pnlClubKensaku.ResumeLayout(False)
        Me.pnlClubKensaku.PerformLayout()
        CType(Me.DsRalvaNia1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlClubKensaku As System.Windows.Forms.Panel
    Friend WithEvents lstClubNameDiaList As System.Windows.Forms.ListBox
    Friend WithEvents rbtnClubKensakuGojyuu As System.Windows.Forms.RadioButton
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents cmbClubKensakuKen As System.Windows.Forms.ComboBox
    Friend WithEvents rbtnClubKensakuKenbetu As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnClubKensakuRireki As System.Windows.Forms.RadioButton
    Friend WithEvents DsRalvaNia1 As RalvaNia.dsRalvaNia
    Friend WithEvents btnCancelKensaku As System.Windows.Forms.Button
    Friend WithEvents lblTotalOldClubName As System.Windows.Forms.Label
    Friend WithEvents lblTotalKennsakuClubName As System.Windows.Forms.Label
    Friend WithEvents lstOldClubDiaList As System.Windows.Forms.ListBox
    Friend WithEvents btnShowOldClubList As System.Windows.Forms.Button
    Friend WithEvents btnCloseOldClubList As System.Windows.Forms.Button
    Friend WithEvents btnClubNameKensakuOK As System.Windows.Forms.Button
    Friend WithEvents chkClosedCourseVis As System.Windows.Forms.CheckBox
    Friend WithEvents btnSetClubHomeCourse As System.Windows.Forms.Button
    Friend WithEvents btnClubHomeCourseOK As System.Windows.Forms.Button
    Friend WithEvents lblHPNotice As System.Windows.Forms.Label
    Friend WithEvents ToolTipClub As System.Windows.Forms.ToolTip
End Class
