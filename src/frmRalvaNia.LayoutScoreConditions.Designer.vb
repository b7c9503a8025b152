Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label254
        '
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Location = New System.Drawing.Point(257, 3)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(20, 15)
        Me.Label255.TabIndex = 283
        Me.Label255.Text = "7"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Location = New System.Drawing.Point(226, 3)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(20, 15)
        Me.Label256.TabIndex = 282
        Me.Label256.Text = "6"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Location = New System.Drawing.Point(195, 3)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(20, 15)
        Me.Label257.TabIndex = 281
        Me.Label257.Text = "5"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pnlDt7
        '
        Me.pnlDt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDt7.Location = New System.Drawing.Point(1, 160)
        Me.pnlDt7.Name = "pnlDt7"
        Me.pnlDt7.Size = New System.Drawing.Size(740, 20)
        Me.pnlDt7.TabIndex = 276
        '
        'pnlDt6
        '
        Me.pnlDt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDt6.Location = New System.Drawing.Point(1, 140)
        Me.pnlDt6.Name = "pnlDt6"
        Me.pnlDt6.Size = New System.Drawing.Size(740, 20)
        Me.pnlDt6.TabIndex = 275
        '
        'pnlDt5
        '
        Me.pnlDt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDt5.Location = New System.Drawing.Point(1, 120)
        Me.pnlDt5.Name = "pnlDt5"
        Me.pnlDt5.Size = New System.Drawing.Size(740, 20)
        Me.pnlDt5.TabIndex = 274
        '
        'pnlDt4
        '
        Me.pnlDt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDt4.Location = New System.Drawing.Point(1, 100)
        Me.pnlDt4.Name = "pnlDt4"
        Me.pnlDt4.Size = New System.Drawing.Size(740, 20)
        Me.pnlDt4.TabIndex = 273
        '
        'pnlDt3
        '
        Me.pnlDt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDt3.Location = New System.Drawing.Point(1, 80)
        Me.pnlDt3.Name = "pnlDt3"
        Me.pnlDt3.Size = New System.Drawing.Size(740, 20)
        Me.pnlDt3.TabIndex = 272
        '
        'pnlDt2
        '
        Me.pnlDt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDt2.Location = New System.Drawing.Point(1, 60)
        Me.pnlDt2.Name = "pnlDt2"
        Me.pnlDt2.Size = New System.Drawing.Size(740, 20)
        Me.pnlDt2.TabIndex = 271
        '
        'pnlDt1
        '
        Me.pnlDt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDt1.Location = New System.Drawing.Point(1, 40)
        Me.pnlDt1.Name = "pnlDt1"
        Me.pnlDt1.Size = New System.Drawing.Size(740, 20)
        Me.pnlDt1.TabIndex = 270
        '
        'pnlDt0
        '
        Me.pnlDt0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDt0.Location = New System.Drawing.Point(1, 20)
        Me.pnlDt0.Name = "pnlDt0"
        Me.pnlDt0.Size = New System.Drawing.Size(740, 20)
        Me.pnlDt0.TabIndex = 269
        '
        'btnPlayInfoInputCancel
        '
        Me.btnPlayInfoInputCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnPlayInfoInputCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPlayInfoInputCancel.Location = New System.Drawing.Point(1095, 8)
        Me.btnPlayInfoInputCancel.Name = "btnPlayInfoInputCancel"
        Me.btnPlayInfoInputCancel.Size = New System.Drawing.Size(77, 18)
        Me.btnPlayInfoInputCancel.TabIndex = 10
        Me.btnPlayInfoInputCancel.TabStop = False
        Me.btnPlayInfoInputCancel.Text = "キャンセル"
        Me.btnPlayInfoInputCancel.UseVisualStyleBackColor = False
        Me.btnPlayInfoInputCancel.Visible = False
        '
        'pnlScGreenAndCourse
        '
        Me.pnlScGreenAndCourse.BackColor = System.Drawing.Color.Transparent
        Me.pnlScGreenAndCourse.Controls.Add(Me.pnlScPlayTee)
        Me.pnlScGreenAndCourse.Controls.Add(Me.pnlScGreen)
        Me.pnlScGreenAndCourse.Controls.Add(Me.pnlScCoPlayer)
        Me.pnlScGreenAndCourse.Location = New System.Drawing.Point(1, 98)
        Me.pnlScGreenAndCourse.Name = "pnlScGreenAndCourse"
        Me.pnlScGreenAndCourse.Size = New System.Drawing.Size(361, 61)
        Me.pnlScGreenAndCourse.TabIndex = 1
        '
        'pnlScPlayTee
        '
        Me.pnlScPlayTee.BackColor = System.Drawing.Color.Honeydew
        Me.pnlScPlayTee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScPlayTee.Controls.Add(Me.lblScPlayTee)
        Me.pnlScPlayTee.Controls.Add(Me.cmbSc_PlayTee)
        Me.pnlScPlayTee.Location = New System.Drawing.Point(1, 33)
        Me.pnlScPlayTee.Name = "pnlScPlayTee"
        Me.pnlScPlayTee.Size = New System.Drawing.Size(170, 25)
        Me.pnlScPlayTee.TabIndex = 285
        '
        'lblScPlayTee
        '
        Me.lblScPlayTee.AutoSize = True
        Me.lblScPlayTee.BackColor = System.Drawing.Color.Honeydew
        Me.lblScPlayTee.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScPlayTee.ForeColor = System.Drawing.Color.Black
        Me.lblScPlayTee.Location = New System.Drawing.Point(3, 5)
        Me.lblScPlayTee.Name = "lblScPlayTee"
        Me.lblScPlayTee.Size = New System.Drawing.Size(69, 13)
        Me.lblScPlayTee.TabIndex = 284
        Me.lblScPlayTee.Text = "使用 Tee"
        Me.lblScPlayTee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSc_PlayTee
        '
        Me.cmbSc_PlayTee.BackColor = System.Drawing.Color.LightGreen
        Me.cmbSc_PlayTee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSc_PlayTee.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbSc_PlayTee.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmbSc_PlayTee.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbSc_PlayTee.Location = New System.Drawing.Point(74, 1)
        Me.cmbSc_PlayTee.MaxDropDownItems = 4
        Me.cmbSc_PlayTee.Name = "cmbSc_PlayTee"
        Me.cmbSc_PlayTee.Size = New System.Drawing.Size(90, 21)
        Me.cmbSc_PlayTee.TabIndex = 4
        Me.cmbSc_PlayTee.TabStop = False
        '
        'pnlScGreen
        '
        Me.pnlScGreen.BackColor = System.Drawing.Color.Honeydew
        Me.pnlScGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScGreen.Controls.Add(Me.cmbScGreen)
        Me.pnlScGreen.Controls.Add(Me.lblScGreen)
        Me.pnlScGreen.Location = New System.Drawing.Point(185, 33)
        Me.pnlScGreen.Name = "pnlScGreen"
        Me.pnlScGreen.Size = New System.Drawing.Size(173, 25)
        Me.pnlScGreen.TabIndex = 9
        '
        'cmbScGreen
        '
        Me.cmbScGreen.BackColor = System.Drawing.Color.LightGreen
        Me.cmbScGreen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScGreen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbScGreen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmbScGreen.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbScGreen.Location = New System.Drawing.Point(82, 1)
        Me.cmbScGreen.MaxDropDownItems = 3
        Me.cmbScGreen.Name = "cmbScGreen"
        Me.cmbScGreen.Size = New System.Drawing.Size(MaxCourseRate, 21)
        Me.cmbScGreen.TabIndex = 5
        Me.cmbScGreen.TabStop = False
        '
        'lblScGreen
        '
        Me.lblScGreen.AutoSize = True
        Me.lblScGreen.BackColor = System.Drawing.Color.Honeydew
        Me.lblScGreen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScGreen.ForeColor = System.Drawing.Color.Black
        Me.lblScGreen.Location = New System.Drawing.Point(2, 5)
        Me.lblScGreen.Name = "lblScGreen"
        Me.lblScGreen.Size = New System.Drawing.Size(77, 13)
        Me.lblScGreen.TabIndex = 7
        Me.lblScGreen.Text = "使用Green"
        Me.lblScGreen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlScCoPlayer
        '
        Me.pnlScCoPlayer.BackColor = System.Drawing.Color.Honeydew
        Me.pnlScCoPlayer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScCoPlayer.Controls.Add(Me.btnClearCoPlayer)
        Me.pnlScCoPlayer.Controls.Add(Me.txtCoPlayer3)
        Me.pnlScCoPlayer.Controls.Add(Me.txtCoPlayer2)
        Me.pnlScCoPlayer.Controls.Add(Me.txtCoPlayer1)
        Me.pnlScCoPlayer.Controls.Add(Me.lblCoPlayerKensaku)
        Me.pnlScCoPlayer.Location = New System.Drawing.Point(1, 1)
        Me.pnlScCoPlayer.Name = "pnlScCoPlayer"
        Me.pnlScCoPlayer.Size = New System.Drawing.Size(357, 29)
        Me.pnlScCoPlayer.TabIndex = 3
        '
        'btnClearCoPlayer
        '
        Me.btnClearCoPlayer.BackColor = System.Drawing.Color.Silver
        Me.btnClearCoPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClearCoPlayer.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClearCoPlayer.Location = New System.Drawing.Point(325, 4)
        Me.btnClearCoPlayer.Name = "btnClearCoPlayer"
        Me.btnClearCoPlayer.Size = New System.Drawing.Size(29, 18)
        Me.btnClearCoPlayer.TabIndex = 5
        Me.btnClearCoPlayer.TabStop = False
        Me.btnClearCoPlayer.Text = "CLR"
        Me.btnClearCoPlayer.UseVisualStyleBackColor = False
        '
        'txtCoPlayer3
        '
        Me.txtCoPlayer3.BackColor = System.Drawing.Color.White
        Me.txtCoPlayer3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCoPlayer3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCoPlayer3.Location = New System.Drawing.Point(234, 5)
        Me.txtCoPlayer3.Name = "txtCoPlayer3"
        Me.txtCoPlayer3.ReadOnly = True
        Me.txtCoPlayer3.Size = New System.Drawing.Size(92, 19)
        Me.txtCoPlayer3.TabIndex = 4
        Me.txtCoPlayer3.TabStop = False
        '
        'txtCoPlayer2
        '
        Me.txtCoPlayer2.BackColor = System.Drawing.Color.White
        Me.txtCoPlayer2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCoPlayer2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCoPlayer2.Location = New System.Drawing.Point(142, 5)
        Me.txtCoPlayer2.Name = "txtCoPlayer2"
        Me.txtCoPlayer2.ReadOnly = True
        Me.txtCoPlayer2.Size = New System.Drawing.Size(92, 19)
        Me.txtCoPlayer2.TabIndex = 3
        Me.txtCoPlayer2.TabStop = False
        '
        'txtCoPlayer1
        '
        Me.txtCoPlayer1.BackColor = System.Drawing.Color.White
        Me.txtCoPlayer1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCoPlayer1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCoPlayer1.Location = New System.Drawing.Point(50, 5)
        Me.txtCoPlayer1.Name = "txtCoPlayer1"
        Me.txtCoPlayer1.ReadOnly = True
        Me.txtCoPlayer1.Size = New System.Drawing.Size(92, 19)
        Me.txtCoPlayer1.TabIndex = 2
        Me.txtCoPlayer1.TabStop = False
        '
        'lblCoPlayerKensaku
        '
        Me.lblCoPlayerKensaku.BackColor = System.Drawing.Color.Honeydew
        Me.lblCoPlayerKensaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCoPlayerKensaku.ForeColor = System.Drawing.Color.Black
        Me.lblCoPlayerKensaku.Location = New System.Drawing.Point(0, 7)
        Me.lblCoPlayerKensaku.Name = "lblCoPlayerKensaku"
        Me.lblCoPlayerKensaku.Size = New System.Drawing.Size(52, 17)
        Me.lblCoPlayerKensaku.TabIndex = 1
        Me.lblCoPlayerKensaku.Text = "同伴者"
        Me.lblCoPlayerKensaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlScSoftKB
        '
        Me.pnlScSoftKB.BackColor = System.Drawing.Color.Gray
        Me.pnlScSoftKB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB11)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB10)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB0)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB9)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB8)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB7)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB6)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB5)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB4)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB3)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB2)
        Me.pnlScSoftKB.Controls.Add(Me.btnSoftKB1)
        Me.pnlScSoftKB.Controls.Add(Me.pnlScKbValue)
        Me.pnlScSoftKB.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnlScSoftKB.Location = New System.Drawing.Point(774, 400)
        Me.pnlScSoftKB.Name = "pnlScSoftKB"
        Me.pnlScSoftKB.Size = New System.Drawing.Size(169, 193)
        Me.pnlScSoftKB.TabIndex = 284
        '
        'btnSoftKB11
        '
        Me.btnSoftKB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB11.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB11.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB11.Location = New System.Drawing.Point(115, 158)
        Me.btnSoftKB11.Name = "btnSoftKB11"
        Me.btnSoftKB11.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB11.TabIndex = 24
        Me.btnSoftKB11.TabStop = False
        Me.btnSoftKB11.Text = "→"
        Me.btnSoftKB11.UseVisualStyleBackColor = False
        '
        'btnSoftKB10
        '
        Me.btnSoftKB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB10.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB10.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB10.Location = New System.Drawing.Point(60, 158)
        Me.btnSoftKB10.Name = "btnSoftKB10"
        Me.btnSoftKB10.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB10.TabIndex = 23
        Me.btnSoftKB10.TabStop = False
        Me.btnSoftKB10.Text = "←"
        Me.btnSoftKB10.UseVisualStyleBackColor = False
        '
        'btnSoftKB0
        '
        Me.btnSoftKB0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB0.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB0.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB0.Location = New System.Drawing.Point(5, 158)
        Me.btnSoftKB0.Name = "btnSoftKB0"
        Me.btnSoftKB0.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB0.TabIndex = 22
        Me.btnSoftKB0.TabStop = False
        Me.btnSoftKB0.Text = "0"
        Me.btnSoftKB0.UseVisualStyleBackColor = False
        '
        'btnSoftKB9
        '
        Me.btnSoftKB9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB9.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB9.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB9.Location = New System.Drawing.Point(115, 125)
        Me.btnSoftKB9.Name = "btnSoftKB9"
        Me.btnSoftKB9.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB9.TabIndex = 21
        Me.btnSoftKB9.TabStop = False
        Me.btnSoftKB9.Text = "9"
        Me.btnSoftKB9.UseVisualStyleBackColor = False
        '
        'btnSoftKB8
        '
        Me.btnSoftKB8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB8.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB8.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB8.Location = New System.Drawing.Point(60, 125)
        Me.btnSoftKB8.Name = "btnSoftKB8"
        Me.btnSoftKB8.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB8.TabIndex = 20
        Me.btnSoftKB8.TabStop = False
        Me.btnSoftKB8.Text = "8"
        Me.btnSoftKB8.UseVisualStyleBackColor = False
        '
        'btnSoftKB7
        '
        Me.btnSoftKB7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB7.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB7.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB7.Location = New System.Drawing.Point(6, 125)
        Me.btnSoftKB7.Name = "btnSoftKB7"
        Me.btnSoftKB7.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB7.TabIndex = 19
        Me.btnSoftKB7.TabStop = False
        Me.btnSoftKB7.Text = "7"
        Me.btnSoftKB7.UseVisualStyleBackColor = False
        '
        'btnSoftKB6
        '
        Me.btnSoftKB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB6.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB6.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB6.Location = New System.Drawing.Point(114, 92)
        Me.btnSoftKB6.Name = "btnSoftKB6"
        Me.btnSoftKB6.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB6.TabIndex = 18
        Me.btnSoftKB6.TabStop = False
        Me.btnSoftKB6.Text = "6"
        Me.btnSoftKB6.UseVisualStyleBackColor = False
        '
        'btnSoftKB5
        '
        Me.btnSoftKB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB5.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB5.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB5.Location = New System.Drawing.Point(59, 92)
        Me.btnSoftKB5.Name = "btnSoftKB5"
        Me.btnSoftKB5.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB5.TabIndex = 17
        Me.btnSoftKB5.TabStop = False
        Me.btnSoftKB5.Text = "5"
        Me.btnSoftKB5.UseVisualStyleBackColor = False
        '
        'btnSoftKB4
        '
        Me.btnSoftKB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB4.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB4.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB4.Location = New System.Drawing.Point(5, 92)
        Me.btnSoftKB4.Name = "btnSoftKB4"
        Me.btnSoftKB4.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB4.TabIndex = 16
        Me.btnSoftKB4.TabStop = False
        Me.btnSoftKB4.Text = "4"
        Me.btnSoftKB4.UseVisualStyleBackColor = False
        '
        'btnSoftKB3
        '
        Me.btnSoftKB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB3.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB3.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB3.Location = New System.Drawing.Point(114, 59)
        Me.btnSoftKB3.Name = "btnSoftKB3"
        Me.btnSoftKB3.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB3.TabIndex = 15
        Me.btnSoftKB3.TabStop = False
        Me.btnSoftKB3.Text = "3"
        Me.btnSoftKB3.UseVisualStyleBackColor = False
        '
        'btnSoftKB2
        '
        Me.btnSoftKB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB2.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB2.Location = New System.Drawing.Point(59, 59)
        Me.btnSoftKB2.Name = "btnSoftKB2"
        Me.btnSoftKB2.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB2.TabIndex = 14
        Me.btnSoftKB2.TabStop = False
        Me.btnSoftKB2.Text = "2"
        Me.btnSoftKB2.UseVisualStyleBackColor = False
        '
        'btnSoftKB1
        '
        Me.btnSoftKB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSoftKB1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSoftKB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSoftKB1.ForeColor = System.Drawing.Color.White
        Me.btnSoftKB1.Location = New System.Drawing.Point(5, 59)
        Me.btnSoftKB1.Name = "btnSoftKB1"
        Me.btnSoftKB1.Size = New System.Drawing.Size(47, 28)
        Me.btnSoftKB1.TabIndex = 13
        Me.btnSoftKB1.TabStop = False
        Me.btnSoftKB1.Text = "1"
        Me.btnSoftKB1.UseVisualStyleBackColor = False
        '
        'pnlScKbValue
        '
        Me.pnlScKbValue.BackColor = System.Drawing.Color.Honeydew
        Me.pnlScKbValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScKbValue.Controls.Add(Me.Label351)
        Me.pnlScKbValue.Controls.Add(Me.lblKbScPt)
        Me.pnlScKbValue.Controls.Add(Me.lblScKbPlayer)
        Me.pnlScKbValue.Controls.Add(Me.lblKbHallN)
        Me.pnlScKbValue.Controls.Add(Me.btnScCloseKB)
        Me.pnlScKbValue.Controls.Add(Me.lblKbSc)
        Me.pnlScKbValue.Location = New System.Drawing.Point(3, 3)
        Me.pnlScKbValue.Name = "pnlScKbValue"
        Me.pnlScKbValue.Size = New System.Drawing.Size(160, 52)
        Me.pnlScKbValue.TabIndex = 12
        '
        'Label351
        '
        Me.Label351.BackColor = System.Drawing.Color.Transparent
        Me.Label351.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.Black
        Me.Label351.Location = New System.Drawing.Point(36, 31)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(14, 15)
        Me.Label351.TabIndex = 14
        Me.Label351.Text = "H"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKbScPt
        '
        Me.lblKbScPt.BackColor = System.Drawing.Color.Transparent
        Me.lblKbScPt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbScPt.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblKbScPt.Location = New System.Drawing.Point(51, 30)
        Me.lblKbScPt.Name = "lblKbScPt"
        Me.lblKbScPt.Size = New System.Drawing.Size(45, 15)
        Me.lblKbScPt.TabIndex = 13
        Me.lblKbScPt.Text = "パット"
        Me.lblKbScPt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblScKbPlayer
        '
        Me.lblScKbPlayer.BackColor = System.Drawing.Color.White
        Me.lblScKbPlayer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScKbPlayer.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScKbPlayer.ForeColor = System.Drawing.Color.Black
        Me.lblScKbPlayer.Location = New System.Drawing.Point(2, 4)
        Me.lblScKbPlayer.Name = "lblScKbPlayer"
        Me.lblScKbPlayer.Size = New System.Drawing.Size(96, 21)
        Me.lblScKbPlayer.TabIndex = 12
        Me.lblScKbPlayer.Text = " "
        Me.lblScKbPlayer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKbHallN
        '
        Me.lblKbHallN.BackColor = System.Drawing.Color.Transparent
        Me.lblKbHallN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbHallN.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblKbHallN.Location = New System.Drawing.Point(12, 28)
        Me.lblKbHallN.Name = "lblKbHallN"
        Me.lblKbHallN.Size = New System.Drawing.Size(24, 19)
        Me.lblKbHallN.TabIndex = 10
        Me.lblKbHallN.Text = " "
        Me.lblKbHallN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnScCloseKB
        '
        Me.btnScCloseKB.BackColor = System.Drawing.Color.LightCyan
        Me.btnScCloseKB.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScCloseKB.ForeColor = System.Drawing.Color.Black
        Me.btnScCloseKB.Location = New System.Drawing.Point(103, 2)
        Me.btnScCloseKB.Name = "btnScCloseKB"
        Me.btnScCloseKB.Size = New System.Drawing.Size(54, 22)
        Me.btnScCloseKB.TabIndex = 0
        Me.btnScCloseKB.TabStop = False
        Me.btnScCloseKB.Text = "閉じる"
        Me.btnScCloseKB.UseVisualStyleBackColor = False
        '
        'lblKbSc
        '
        Me.lblKbSc.BackColor = System.Drawing.Color.White
        Me.lblKbSc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKbSc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbSc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblKbSc.Location = New System.Drawing.Point(100, 27)
        Me.lblKbSc.Name = "lblKbSc"
        Me.lblKbSc.Size = New System.Drawing.Size(28, 20)
        Me.lblKbSc.TabIndex = 11
        Me.lblKbSc.Text = " 19"
        Me.lblKbSc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlScCondition
        '
        Me.pnlScCondition.BackColor = System.Drawing.Color.Silver
        Me.pnlScCondition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlScCondition.Controls.Add(Me.txtCompeFreeMemo)
        Me.pnlScCondition.Controls.Add(Me.pnlSelfHalf)
        Me.pnlScCondition.Controls.Add(Me.pnlWether)
        Me.pnlScCondition.Controls.Add(Me.pnlMoney)
        Me.pnlScCondition.Controls.Add(Me.lblScMemoTitle)
        Me.pnlScCondition.Controls.Add(Me.txtScConditionMemo)
        Me.pnlScCondition.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlScCondition.Location = New System.Drawing.Point(761, 30)
        Me.pnlScCondition.Name = "pnlScCondition"
        Me.pnlScCondition.Size = New System.Drawing.Size(360, 190)
        Me.pnlScCondition.TabIndex = 2
        '
        'txtCompeFreeMemo
        '
        Me.txtCompeFreeMemo.BackColor = System.Drawing.Color.White
        Me.txtCompeFreeMemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompeFreeMemo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCompeFreeMemo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCompeFreeMemo.Location = New System.Drawing.Point(14, 133)
        Me.txtCompeFreeMemo.Multiline = True
        Me.txtCompeFreeMemo.Name = "txtCompeFreeMemo"
        Me.txtCompeFreeMemo.Size = New System.Drawing.Size(113, 33)
        Me.txtCompeFreeMemo.TabIndex = 288
        Me.txtCompeFreeMemo.TabStop = False
        '
        'pnlSelfHalf
        '
        Me.pnlSelfHalf.BackColor = System.Drawing.Color.Gainsboro
        Me.pnlSelfHalf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSelfHalf.Controls.Add(Me.Label75)
        Me.pnlSelfHalf.Controls.Add(Me.Label110)
        Me.pnlSelfHalf.Controls.Add(Me.Label109)
        Me.pnlSelfHalf.Controls.Add(Me.chkInStart)
        Me.pnlSelfHalf.Controls.Add(Me.cmbPlayStartMin)
        Me.pnlSelfHalf.Controls.Add(Me.chkPlaySelf)
        Me.pnlSelfHalf.Controls.Add(Me.cmbPlayStartHr)
        Me.pnlSelfHalf.Controls.Add(Me.chkHalfRound)
        Me.pnlSelfHalf.Location = New System.Drawing.Point(1, 2)
        Me.pnlSelfHalf.Name = "pnlSelfHalf"
        Me.pnlSelfHalf.Size = New System.Drawing.Size(119, 87)
        Me.pnlSelfHalf.TabIndex = 287
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Honeydew
        Me.Label75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(96, 39)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(41, 13)
        Me.Label75.TabIndex = 275
        Me.Label75.Text = "START"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.Visible = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label110.Location = New System.Drawing.Point(100, 5)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(18, 12)
        Me.Label110.TabIndex = 4
        Me.Label110.Text = "分"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(40, 6)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(18, 12)
        Me.Label109.TabIndex = 2
        Me.Label109.Text = "時"
        '
        'chkInStart
        '
        Me.chkInStart.BackColor = System.Drawing.Color.White
        Me.chkInStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkInStart.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkInStart.ForeColor = System.Drawing.Color.Black
        Me.chkInStart.Location = New System.Drawing.Point(5, 24)
        Me.chkInStart.Name = "chkInStart"
        Me.chkInStart.Size = New System.Drawing.Size(80, 18)
        Me.chkInStart.TabIndex = 273
        Me.chkInStart.TabStop = False
        Me.chkInStart.Text = "IN Start"
        Me.chkInStart.UseVisualStyleBackColor = False
        '
        'cmbPlayStartMin
        '
        Me.cmbPlayStartMin.BackColor = System.Drawing.Color.White
        Me.cmbPlayStartMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPlayStartMin.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbPlayStartMin.Location = New System.Drawing.Point(64, 2)
        Me.cmbPlayStartMin.Name = "cmbPlayStartMin"
        Me.cmbPlayStartMin.Size = New System.Drawing.Size(35, 20)
        Me.cmbPlayStartMin.TabIndex = 3
        Me.cmbPlayStartMin.TabStop = False
        Me.cmbPlayStartMin.Text = "45"
        '
        'chkPlaySelf
        '
        Me.chkPlaySelf.BackColor = System.Drawing.Color.White
        Me.chkPlaySelf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkPlaySelf.Location = New System.Drawing.Point(5, 44)
        Me.chkPlaySelf.Name = "chkPlaySelf"
        Me.chkPlaySelf.Size = New System.Drawing.Size(101, 20)
        Me.chkPlaySelf.TabIndex = 26
        Me.chkPlaySelf.TabStop = False
        Me.chkPlaySelf.Text = "セルフプレイ"
        Me.chkPlaySelf.UseVisualStyleBackColor = False
        '
        'cmbPlayStartHr
        '
        Me.cmbPlayStartHr.BackColor = System.Drawing.Color.White
        Me.cmbPlayStartHr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPlayStartHr.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbPlayStartHr.Location = New System.Drawing.Point(2, 2)
        Me.cmbPlayStartHr.Name = "cmbPlayStartHr"
        Me.cmbPlayStartHr.Size = New System.Drawing.Size(36, 20)
        Me.cmbPlayStartHr.TabIndex = 1
        Me.cmbPlayStartHr.TabStop = False
        Me.cmbPlayStartHr.Text = "12"
        '
        'chkHalfRound
        '
        Me.chkHalfRound.BackColor = System.Drawing.Color.White
        Me.chkHalfRound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkHalfRound.Location = New System.Drawing.Point(5, 64)
        Me.chkHalfRound.Name = "chkHalfRound"
        Me.chkHalfRound.Size = New System.Drawing.Size(101, 19)
        Me.chkHalfRound.TabIndex = 274
        Me.chkHalfRound.TabStop = False
        Me.chkHalfRound.Text = "ハーフプレイ"
        Me.chkHalfRound.UseVisualStyleBackColor = False
        '
        'pnlWether
        '
        Me.pnlWether.BackColor = System.Drawing.Color.Gainsboro
        Me.pnlWether.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlWether.Controls.Add(Me.btnSwingMemo)
        Me.pnlWether.Controls.Add(Me.btnShowPhoto)
        Me.pnlWether.Controls.Add(Me.cmbWind)
        Me.pnlWether.Controls.Add(Me.Label111)
        Me.pnlWether.Controls.Add(Me.cmbWether)
        Me.pnlWether.Controls.Add(Me.Label112)
        Me.pnlWether.Controls.Add(Me.Label113)
        Me.pnlWether.Controls.Add(Me.cmbTemperature)
        Me.pnlWether.Location = New System.Drawing.Point(123, 2)
        Me.pnlWether.Name = "pnlWether"
        Me.pnlWether.Size = New System.Drawing.Size(106, 87)
        Me.pnlWether.TabIndex = 287
        '
        'btnSwingMemo
        '
        Me.btnSwingMemo.BackColor = System.Drawing.Color.LightGray
        Me.btnSwingMemo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSwingMemo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnSwingMemo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSwingMemo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSwingMemo.ForeColor = System.Drawing.Color.Black
        Me.btnSwingMemo.Location = New System.Drawing.Point(50, 65)
        Me.btnSwingMemo.Name = "btnSwingMemo"
        Me.btnSwingMemo.Size = New System.Drawing.Size(53, 21)
        Me.btnSwingMemo.TabIndex = 296
        Me.btnSwingMemo.TabStop = False
        Me.btnSwingMemo.Text = "備忘録"
        Me.btnSwingMemo.UseVisualStyleBackColor = False
        '
        'btnShowPhoto
        '
        Me.btnShowPhoto.BackColor = System.Drawing.Color.Black
        Me.btnShowPhoto.ForeColor = System.Drawing.Color.White
        Me.btnShowPhoto.Location = New System.Drawing.Point(2, 65)
        Me.btnShowPhoto.Name = "btnShowPhoto"
        Me.btnShowPhoto.Size = New System.Drawing.Size(41, 20)
        Me.btnShowPhoto.TabIndex = 11
        Me.btnShowPhoto.TabStop = False
        Me.btnShowPhoto.Text = "写真"
        Me.btnShowPhoto.UseVisualStyleBackColor = False
        '
        'cmbWind
        '
        Me.cmbWind.BackColor = System.Drawing.Color.White
        Me.cmbWind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbWind.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbWind.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbWind.ItemHeight = 12
        Me.cmbWind.Location = New System.Drawing.Point(37, 22)
        Me.cmbWind.Margin = New System.Windows.Forms.Padding(0)
        Me.cmbWind.Name = "cmbWind"
        Me.cmbWind.Size = New System.Drawing.Size(66, 20)
        Me.cmbWind.TabIndex = 8
        Me.cmbWind.TabStop = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(2, 6)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(31, 12)
        Me.Label111.TabIndex = 5
        Me.Label111.Text = "天気"
        '
        'cmbWether
        '
        Me.cmbWether.BackColor = System.Drawing.Color.White
        Me.cmbWether.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbWether.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbWether.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbWether.Location = New System.Drawing.Point(37, 1)
        Me.cmbWether.Name = "cmbWether"
        Me.cmbWether.Size = New System.Drawing.Size(66, 20)
        Me.cmbWether.TabIndex = 6
        Me.cmbWether.TabStop = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(7, 27)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(18, 12)
        Me.Label112.TabIndex = 7
        Me.Label112.Text = "風"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(2, 48)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(31, 12)
        Me.Label113.TabIndex = 9
        Me.Label113.Text = "温度"
        '
        'cmbTemperature
        '
        Me.cmbTemperature.BackColor = System.Drawing.Color.White
        Me.cmbTemperature.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTemperature.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTemperature.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbTemperature.ItemHeight = 12
        Me.cmbTemperature.Location = New System.Drawing.Point(37, 43)
        Me.cmbTemperature.Name = "cmbTemperature"
        Me.cmbTemperature.Size = New System.Drawing.Size(66, 20)
        Me.cmbTemperature.TabIndex = 10
        Me.cmbTemperature.TabStop = False
        '
        'pnlMoney
        '
        Me.pnlMoney.BackColor = System.Drawing.Color.Gainsboro
        Me.pnlMoney.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMoney.Controls.Add(Me.Label361)
        Me.pnlMoney.Controls.Add(Me.Label359)
        Me.pnlMoney.Controls.Add(Me.txtOtherFeeB)
        Me.pnlMoney.Controls.Add(Me.Label114)
        Me.pnlMoney.Controls.Add(Me.txtPlayFee)
        Me.pnlMoney.Controls.Add(Me.Label115)
        Me.pnlMoney.Controls.Add(Me.Label117)
        Me.pnlMoney.Controls.Add(Me.txtMealFee)
        Me.pnlMoney.Controls.Add(Me.Label122)
        Me.pnlMoney.Controls.Add(Me.Label116)
        Me.pnlMoney.Controls.Add(Me.txtTotalPlayFee)
        Me.pnlMoney.Controls.Add(Me.Label121)
        Me.pnlMoney.Controls.Add(Me.Label123)
        Me.pnlMoney.Controls.Add(Me.txtOtherFee)
        Me.pnlMoney.Controls.Add(Me.Label120)
        Me.pnlMoney.Location = New System.Drawing.Point(232, 2)
        Me.pnlMoney.Name = "pnlMoney"
        Me.pnlMoney.Size = New System.Drawing.Size(122, 87)
        Me.pnlMoney.TabIndex = 276
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label361.Location = New System.Drawing.Point(104, 3)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(18, 11)
        Me.Label361.TabIndex = 28
        Me.Label361.Text = "円"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(0, 54)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(57, 12)
        Me.Label359.TabIndex = 27
        Me.Label359.Text = "その他Ｂ"
        '
        'txtOtherFeeB
        '
        Me.txtOtherFeeB.BackColor = System.Drawing.Color.White
        Me.txtOtherFeeB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherFeeB.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOtherFeeB.Location = New System.Drawing.Point(58, 50)
        Me.txtOtherFeeB.Name = "txtOtherFeeB"
        Me.txtOtherFeeB.Size = New System.Drawing.Size(44, 19)
        Me.txtOtherFeeB.TabIndex = 4
        Me.txtOtherFeeB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(0, 3)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(57, 12)
        Me.Label114.TabIndex = 11
        Me.Label114.Text = "プレイ代"
        '
        'txtPlayFee
        '
        Me.txtPlayFee.BackColor = System.Drawing.Color.White
        Me.txtPlayFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlayFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPlayFee.Location = New System.Drawing.Point(58, 0)
        Me.txtPlayFee.Name = "txtPlayFee"
        Me.txtPlayFee.Size = New System.Drawing.Size(44, 19)
        Me.txtPlayFee.TabIndex = 1
        Me.txtPlayFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(104, 20)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(18, 11)
        Me.Label115.TabIndex = 13
        Me.Label115.Text = "円"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(0, 20)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(44, 12)
        Me.Label117.TabIndex = 14
        Me.Label117.Text = "食事代"
        '
        'txtMealFee
        '
        Me.txtMealFee.BackColor = System.Drawing.Color.White
        Me.txtMealFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMealFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMealFee.Location = New System.Drawing.Point(58, 16)
        Me.txtMealFee.Name = "txtMealFee"
        Me.txtMealFee.Size = New System.Drawing.Size(44, 19)
        Me.txtMealFee.TabIndex = 2
        Me.txtMealFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(104, 71)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(18, 11)
        Me.Label122.TabIndex = 25
        Me.Label122.Text = "円"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(104, 37)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(18, 11)
        Me.Label116.TabIndex = 16
        Me.Label116.Text = "円"
        '
        'txtTotalPlayFee
        '
        Me.txtTotalPlayFee.BackColor = System.Drawing.Color.White
        Me.txtTotalPlayFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalPlayFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTotalPlayFee.Location = New System.Drawing.Point(58, 67)
        Me.txtTotalPlayFee.Name = "txtTotalPlayFee"
        Me.txtTotalPlayFee.Size = New System.Drawing.Size(44, 19)
        Me.txtTotalPlayFee.TabIndex = 5
        Me.txtTotalPlayFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(0, 37)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(57, 12)
        Me.Label121.TabIndex = 20
        Me.Label121.Text = "その他Ａ"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(0, 71)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(57, 12)
        Me.Label123.TabIndex = 23
        Me.Label123.Text = "合計金額"
        '
        'txtOtherFee
        '
        Me.txtOtherFee.BackColor = System.Drawing.Color.White
        Me.txtOtherFee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherFee.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOtherFee.Location = New System.Drawing.Point(58, 33)
        Me.txtOtherFee.Name = "txtOtherFee"
        Me.txtOtherFee.Size = New System.Drawing.Size(44, 19)
        Me.txtOtherFee.TabIndex = 3
        Me.txtOtherFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(104, 54)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(18, 11)
        Me.Label120.TabIndex = 22
        Me.Label120.Text = "円"
        '
        'lblScMemoTitle
        '
        Me.lblScMemoTitle.AutoSize = True
        Me.lblScMemoTitle.BackColor = System.Drawing.Color.LightCyan
        Me.lblScMemoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblScMemoTitle.ForeColor = System.Drawing.Color.Black
        Me.lblScMemoTitle.Location = New System.Drawing.Point(0, 1)
        Me.lblScMemoTitle.Name = "lblScMemoTitle"
        Me.lblScMemoTitle.Size = New System.Drawing.Size(37, 14)
        Me.lblScMemoTitle.TabIndex = 275
        Me.lblScMemoTitle.Text = "メモ"
        Me.lblScMemoTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtScConditionMemo
        '
        Me.txtScConditionMemo.BackColor = System.Drawing.Color.White
        Me.txtScConditionMemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtScConditionMemo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtScConditionMemo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtScConditionMemo.Location = New System.Drawing.Point(0, 91)
        Me.txtScConditionMemo.Multiline = True
        Me.txtScConditionMemo.Name = "txtScConditionMemo"
        Me.txtScConditionMemo.Size = New System.Drawing.Size(352, 33)
        Me.txtScConditionMemo.TabIndex = 6
        Me.txtScConditionMemo.TabStop = False
        '
        'btnPlayDataUpdateMain
        '
        Me.btnPlayDataUpdateMain.BackColor = System.Drawing.Color.LightCyan
    End Sub

End Class
