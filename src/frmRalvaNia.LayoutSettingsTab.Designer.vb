Partial Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
      Private Sub InitializeComponentPart12()
        '
        'btnCheckImportData
        '
        Me.btnCheckImportData.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCheckImportData.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnCheckImportData.Location = New System.Drawing.Point(994, 168)
        Me.btnCheckImportData.Name = "btnCheckImportData"
        Me.btnCheckImportData.Size = New System.Drawing.Size(51, 21)
        Me.btnCheckImportData.TabIndex = 118
        Me.btnCheckImportData.TabStop = False
        Me.btnCheckImportData.Text = "Check"
        Me.btnCheckImportData.UseVisualStyleBackColor = False
        Me.btnCheckImportData.Visible = False
        '
        'btnCourseInfoInputCancel
        '
        Me.btnCourseInfoInputCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnCourseInfoInputCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCourseInfoInputCancel.Location = New System.Drawing.Point(1044, 11)
        Me.btnCourseInfoInputCancel.Name = "btnCourseInfoInputCancel"
        Me.btnCourseInfoInputCancel.Size = New System.Drawing.Size(45, 21)
        Me.btnCourseInfoInputCancel.TabIndex = 23
        Me.btnCourseInfoInputCancel.TabStop = False
        Me.btnCourseInfoInputCancel.Text = "キャンセル"
        Me.btnCourseInfoInputCancel.UseVisualStyleBackColor = False
        Me.btnCourseInfoInputCancel.Visible = False
        '
        'ZZ_chkCiFinalClubData
        '
        Me.ZZ_chkCiFinalClubData.AutoSize = True
        Me.ZZ_chkCiFinalClubData.BackColor = System.Drawing.Color.DarkBlue
        Me.ZZ_chkCiFinalClubData.Checked = True
        Me.ZZ_chkCiFinalClubData.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ZZ_chkCiFinalClubData.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ZZ_chkCiFinalClubData.ForeColor = System.Drawing.Color.White
        Me.ZZ_chkCiFinalClubData.Location = New System.Drawing.Point(987, 78)
        Me.ZZ_chkCiFinalClubData.Name = "ZZ_chkCiFinalClubData"
        Me.ZZ_chkCiFinalClubData.Size = New System.Drawing.Size(66, 18)
        Me.ZZ_chkCiFinalClubData.TabIndex = 113
        Me.ZZ_chkCiFinalClubData.TabStop = False
        Me.ZZ_chkCiFinalClubData.Text = "Final"
        Me.ZZ_chkCiFinalClubData.UseVisualStyleBackColor = False
        Me.ZZ_chkCiFinalClubData.Visible = False
        '
        'cmbExportVerNo
        '
        Me.cmbExportVerNo.BackColor = System.Drawing.Color.White
        Me.cmbExportVerNo.ForeColor = System.Drawing.Color.Black
        Me.cmbExportVerNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbExportVerNo.Location = New System.Drawing.Point(1086, 113)
        Me.cmbExportVerNo.Name = "cmbExportVerNo"
        Me.cmbExportVerNo.Size = New System.Drawing.Size(39, 21)
        Me.cmbExportVerNo.TabIndex = 114
        Me.cmbExportVerNo.Text = "1"
        Me.cmbExportVerNo.Visible = False
        '
        'btnDeleteCourseInfo
        '
        Me.btnDeleteCourseInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDeleteCourseInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnDeleteCourseInfo.Location = New System.Drawing.Point(994, 38)
        Me.btnDeleteCourseInfo.Name = "btnDeleteCourseInfo"
        Me.btnDeleteCourseInfo.Size = New System.Drawing.Size(117, 21)
        Me.btnDeleteCourseInfo.TabIndex = 1
        Me.btnDeleteCourseInfo.TabStop = False
        Me.btnDeleteCourseInfo.Text = "Clubデータ削除"
        Me.btnDeleteCourseInfo.UseVisualStyleBackColor = False
        Me.btnDeleteCourseInfo.Visible = False
        '
        'tpgInit
        '
        Me.tpgInit.BackColor = System.Drawing.Color.Silver
        Me.tpgInit.Controls.Add(Me.pnlInitPage)
        Me.tpgInit.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tpgInit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tpgInit.Location = New System.Drawing.Point(4, 29)
        Me.tpgInit.Name = "tpgInit"
        Me.tpgInit.Size = New System.Drawing.Size(1173, 820)
        Me.tpgInit.TabIndex = 3
        Me.tpgInit.Text = " 設 定"
        '
        'pnlInitPage
        '
        Me.pnlInitPage.BackColor = System.Drawing.Color.White
        Me.pnlInitPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlInitPage.Controls.Add(Me.pnlIniScoreColor)
        Me.pnlInitPage.Controls.Add(Me.Panel10)
        Me.pnlInitPage.Controls.Add(Me.Label349)
        Me.pnlInitPage.Controls.Add(Me.pnlInitScoreCard)
        Me.pnlInitPage.Controls.Add(Me.btnIniSettei)
        Me.pnlInitPage.Controls.Add(Me.btnIniCancel)
        Me.pnlInitPage.Controls.Add(Me.pnlInitOption)
        Me.pnlInitPage.Controls.Add(Me.pnlInitTeeName)
        Me.pnlInitPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlInitPage.Location = New System.Drawing.Point(0, 0)
        Me.pnlInitPage.Name = "pnlInitPage"
        Me.pnlInitPage.Size = New System.Drawing.Size(714, 644)
        Me.pnlInitPage.TabIndex = 8
        '
        'pnlIniScoreColor
        '
        Me.pnlIniScoreColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlIniScoreColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlIniScoreColor.Controls.Add(Me.lblIniScrColor)
        Me.pnlIniScoreColor.Controls.Add(Me.lblOthers)
        Me.pnlIniScoreColor.Controls.Add(Me.Label305)
        Me.pnlIniScoreColor.Controls.Add(Me.lblTrplBgy)
        Me.pnlIniScoreColor.Controls.Add(Me.Label307)
        Me.pnlIniScoreColor.Controls.Add(Me.lblDblBgy)
        Me.pnlIniScoreColor.Controls.Add(Me.Label309)
        Me.pnlIniScoreColor.Controls.Add(Me.lblBogey)
        Me.pnlIniScoreColor.Controls.Add(Me.Label299)
        Me.pnlIniScoreColor.Controls.Add(Me.lblPar)
        Me.pnlIniScoreColor.Controls.Add(Me.Label297)
        Me.pnlIniScoreColor.Controls.Add(Me.lblBirdie)
        Me.pnlIniScoreColor.Controls.Add(Me.Label295)
        Me.pnlIniScoreColor.Controls.Add(Me.lblEagle)
        Me.pnlIniScoreColor.Controls.Add(Me.Label293)
        Me.pnlIniScoreColor.Controls.Add(Me.lblAlbtrs)
        Me.pnlIniScoreColor.Controls.Add(Me.Label290)
        Me.pnlIniScoreColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlIniScoreColor.ForeColor = System.Drawing.Color.Black
        Me.pnlIniScoreColor.Location = New System.Drawing.Point(346, 33)
        Me.pnlIniScoreColor.Name = "pnlIniScoreColor"
        Me.pnlIniScoreColor.Size = New System.Drawing.Size(139, 291)
        Me.pnlIniScoreColor.TabIndex = 8
        '
        'lblIniScrColor
        '
        Me.lblIniScrColor.AutoSize = True
        Me.lblIniScrColor.BackColor = System.Drawing.Color.Blue
        Me.lblIniScrColor.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIniScrColor.ForeColor = System.Drawing.Color.White
        Me.lblIniScrColor.Location = New System.Drawing.Point(11, 4)
        Me.lblIniScrColor.Name = "lblIniScrColor"
        Me.lblIniScrColor.Size = New System.Drawing.Size(109, 15)
        Me.lblIniScrColor.TabIndex = 20
        Me.lblIniScrColor.Text = "スコア色分け"
        '
        'lblOthers
        '
        Me.lblOthers.BackColor = System.Drawing.Color.White
        Me.lblOthers.Location = New System.Drawing.Point(91, 232)
        Me.lblOthers.Name = "lblOthers"
        Me.lblOthers.Size = New System.Drawing.Size(30, 20)
        Me.lblOthers.TabIndex = 15
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(11, 232)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(47, 12)
        Me.Label305.TabIndex = 14
        Me.Label305.Text = "Others"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrplBgy
        '
        Me.lblTrplBgy.BackColor = System.Drawing.Color.White
        Me.lblTrplBgy.Location = New System.Drawing.Point(91, 203)
        Me.lblTrplBgy.Name = "lblTrplBgy"
        Me.lblTrplBgy.Size = New System.Drawing.Size(30, 20)
        Me.lblTrplBgy.TabIndex = 13
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(11, 203)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(82, 12)
        Me.Label307.TabIndex = 12
        Me.Label307.Text = "TripleBogey"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDblBgy
        '
        Me.lblDblBgy.BackColor = System.Drawing.Color.White
        Me.lblDblBgy.Location = New System.Drawing.Point(91, 174)
        Me.lblDblBgy.Name = "lblDblBgy"
        Me.lblDblBgy.Size = New System.Drawing.Size(30, 20)
        Me.lblDblBgy.TabIndex = 11
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(11, 174)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(82, 12)
        Me.Label309.TabIndex = 10
        Me.Label309.Text = "DoubleBogey"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBogey
        '
        Me.lblBogey.BackColor = System.Drawing.Color.White
        Me.lblBogey.Location = New System.Drawing.Point(91, 145)
        Me.lblBogey.Name = "lblBogey"
        Me.lblBogey.Size = New System.Drawing.Size(30, 20)
        Me.lblBogey.TabIndex = 9
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(11, 145)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(40, 12)
        Me.Label299.TabIndex = 8
        Me.Label299.Text = "Bogey"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPar
        '
        Me.lblPar.BackColor = System.Drawing.Color.White
        Me.lblPar.Location = New System.Drawing.Point(91, 116)
        Me.lblPar.Name = "lblPar"
        Me.lblPar.Size = New System.Drawing.Size(30, 20)
        Me.lblPar.TabIndex = 7
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(11, 116)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(26, 12)
        Me.Label297.TabIndex = 6
        Me.Label297.Text = "Par"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBirdie
        '
        Me.lblBirdie.BackColor = System.Drawing.Color.White
        Me.lblBirdie.Location = New System.Drawing.Point(91, 87)
        Me.lblBirdie.Name = "lblBirdie"
        Me.lblBirdie.Size = New System.Drawing.Size(30, 20)
        Me.lblBirdie.TabIndex = 5
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(11, 87)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(47, 12)
        Me.Label295.TabIndex = 4
        Me.Label295.Text = "Birdie"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEagle
        '
        Me.lblEagle.BackColor = System.Drawing.Color.White
        Me.lblEagle.Location = New System.Drawing.Point(91, 58)
        Me.lblEagle.Name = "lblEagle"
        Me.lblEagle.Size = New System.Drawing.Size(30, 20)
        Me.lblEagle.TabIndex = 3
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(11, 58)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(40, 12)
        Me.Label293.TabIndex = 2
        Me.Label293.Text = "Eagle"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlbtrs
        '
        Me.lblAlbtrs.BackColor = System.Drawing.Color.White
        Me.lblAlbtrs.Location = New System.Drawing.Point(91, 29)
        Me.lblAlbtrs.Name = "lblAlbtrs"
        Me.lblAlbtrs.Size = New System.Drawing.Size(30, 20)
        Me.lblAlbtrs.TabIndex = 1
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(11, 29)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(68, 12)
        Me.Label290.TabIndex = 0
        Me.Label290.Text = "Albatross"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.txtIniKenmei9)
        Me.Panel10.Controls.Add(Me.Label248)
        Me.Panel10.Controls.Add(Me.txtIniKenmei8)
        Me.Panel10.Controls.Add(Me.Label247)
        Me.Panel10.Controls.Add(Me.Label246)
        Me.Panel10.Controls.Add(Me.Label237)
        Me.Panel10.Controls.Add(Me.txtIniKenmei7)
        Me.Panel10.Controls.Add(Me.Label238)
        Me.Panel10.Controls.Add(Me.txtIniKenmei6)
        Me.Panel10.Controls.Add(Me.Label239)
        Me.Panel10.Controls.Add(Me.txtIniKenmei5)
        Me.Panel10.Controls.Add(Me.Label240)
        Me.Panel10.Controls.Add(Me.txtIniKenmei4)
        Me.Panel10.Controls.Add(Me.Label241)
        Me.Panel10.Controls.Add(Me.txtIniKenmei3)
        Me.Panel10.Controls.Add(Me.Label242)
        Me.Panel10.Controls.Add(Me.txtIniKenmei2)
        Me.Panel10.Controls.Add(Me.Label243)
        Me.Panel10.Controls.Add(Me.txtIniKenmei1)
        Me.Panel10.Controls.Add(Me.Label244)
        Me.Panel10.Controls.Add(Me.txtIniKenmei0)
        Me.Panel10.Controls.Add(Me.Label245)
        Me.Panel10.Controls.Add(Me.lblIniPriKenName)
        Me.Panel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel10.ForeColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(499, 33)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(128, 291)
        Me.Panel10.TabIndex = 3
        '
        'txtIniKenmei9
        '
        Me.txtIniKenmei9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei9.Location = New System.Drawing.Point(47, 240)
        Me.txtIniKenmei9.MaxLength = 6
        Me.txtIniKenmei9.Name = "txtIniKenmei9"
        Me.txtIniKenmei9.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei9.TabIndex = 50
        Me.txtIniKenmei9.Text = "長野"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(24, 245)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(19, 12)
        Me.Label248.TabIndex = 49
        Me.Label248.Text = "10"
        '
        'txtIniKenmei8
        '
        Me.txtIniKenmei8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei8.Location = New System.Drawing.Point(47, 218)
        Me.txtIniKenmei8.MaxLength = 6
        Me.txtIniKenmei8.Name = "txtIniKenmei8"
        Me.txtIniKenmei8.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei8.TabIndex = 48
        Me.txtIniKenmei8.Text = "群馬"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(29, 223)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(12, 12)
        Me.Label247.TabIndex = 47
        Me.Label247.Text = "9"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(3, 26)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(57, 12)
        Me.Label246.TabIndex = 46
        Me.Label246.Text = "優先順位"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(67, 26)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(31, 12)
        Me.Label237.TabIndex = 45
        Me.Label237.Text = "県名"
        '
        'txtIniKenmei7
        '
        Me.txtIniKenmei7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei7.Location = New System.Drawing.Point(47, 196)
        Me.txtIniKenmei7.MaxLength = 6
        Me.txtIniKenmei7.Name = "txtIniKenmei7"
        Me.txtIniKenmei7.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei7.TabIndex = 44
        Me.txtIniKenmei7.Text = "山梨"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(29, 201)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(12, 12)
        Me.Label238.TabIndex = 43
        Me.Label238.Text = "8"
        '
        'txtIniKenmei6
        '
        Me.txtIniKenmei6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei6.Location = New System.Drawing.Point(47, 174)
        Me.txtIniKenmei6.MaxLength = 6
        Me.txtIniKenmei6.Name = "txtIniKenmei6"
        Me.txtIniKenmei6.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei6.TabIndex = 42
        Me.txtIniKenmei6.Text = "栃木"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(29, 179)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(12, 12)
        Me.Label239.TabIndex = 41
        Me.Label239.Text = "7"
        '
        'txtIniKenmei5
        '
        Me.txtIniKenmei5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei5.Location = New System.Drawing.Point(47, 152)
        Me.txtIniKenmei5.MaxLength = 6
        Me.txtIniKenmei5.Name = "txtIniKenmei5"
        Me.txtIniKenmei5.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei5.TabIndex = 40
        Me.txtIniKenmei5.Text = "茨城"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(29, 157)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(12, 12)
        Me.Label240.TabIndex = 39
        Me.Label240.Text = "6"
        '
        'txtIniKenmei4
        '
        Me.txtIniKenmei4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei4.Location = New System.Drawing.Point(47, 130)
        Me.txtIniKenmei4.MaxLength = 5
        Me.txtIniKenmei4.Name = "txtIniKenmei4"
        Me.txtIniKenmei4.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei4.TabIndex = 38
        Me.txtIniKenmei4.Text = "埼玉"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(29, 135)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(12, 12)
        Me.Label241.TabIndex = 37
        Me.Label241.Text = "5"
        '
        'txtIniKenmei3
        '
        Me.txtIniKenmei3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei3.Location = New System.Drawing.Point(47, 108)
        Me.txtIniKenmei3.MaxLength = 5
        Me.txtIniKenmei3.Name = "txtIniKenmei3"
        Me.txtIniKenmei3.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei3.TabIndex = 36
        Me.txtIniKenmei3.Text = "千葉"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(29, 113)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(12, 12)
        Me.Label242.TabIndex = 35
        Me.Label242.Text = "4"
        '
        'txtIniKenmei2
        '
        Me.txtIniKenmei2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei2.Location = New System.Drawing.Point(47, 86)
        Me.txtIniKenmei2.MaxLength = 5
        Me.txtIniKenmei2.Name = "txtIniKenmei2"
        Me.txtIniKenmei2.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei2.TabIndex = 34
        Me.txtIniKenmei2.Text = "静岡"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(29, 91)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(12, 12)
        Me.Label243.TabIndex = 33
        Me.Label243.Text = "3"
        '
        'txtIniKenmei1
        '
        Me.txtIniKenmei1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei1.Location = New System.Drawing.Point(47, 64)
        Me.txtIniKenmei1.MaxLength = 5
        Me.txtIniKenmei1.Name = "txtIniKenmei1"
        Me.txtIniKenmei1.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei1.TabIndex = 32
        Me.txtIniKenmei1.Text = "東京"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(29, 69)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(12, 12)
        Me.Label244.TabIndex = 31
        Me.Label244.Text = "2"
        '
        'txtIniKenmei0
        '
        Me.txtIniKenmei0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniKenmei0.Location = New System.Drawing.Point(47, 42)
        Me.txtIniKenmei0.MaxLength = 5
        Me.txtIniKenmei0.Name = "txtIniKenmei0"
        Me.txtIniKenmei0.Size = New System.Drawing.Size(65, 19)
        Me.txtIniKenmei0.TabIndex = 30
        Me.txtIniKenmei0.Text = "神奈川"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(29, 47)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(12, 12)
        Me.Label245.TabIndex = 29
        Me.Label245.Text = "1"
        '
        'lblIniPriKenName
        '
        Me.lblIniPriKenName.AutoSize = True
        Me.lblIniPriKenName.BackColor = System.Drawing.Color.Blue
        Me.lblIniPriKenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIniPriKenName.ForeColor = System.Drawing.Color.White
        Me.lblIniPriKenName.Location = New System.Drawing.Point(7, 2)
        Me.lblIniPriKenName.Name = "lblIniPriKenName"
        Me.lblIniPriKenName.Size = New System.Drawing.Size(109, 15)
        Me.lblIniPriKenName.TabIndex = 0
        Me.lblIniPriKenName.Text = "ゴルフ場検索"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.BackColor = System.Drawing.Color.White
        Me.Label349.Location = New System.Drawing.Point(10, 8)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(382, 13)
        Me.Label349.TabIndex = 13
        Me.Label349.Text = "設定を変更しても入力済みのデータには影響しません。"
        Me.Label349.Visible = False
        '
        'pnlInitScoreCard
        '
        Me.pnlInitScoreCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlInitScoreCard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInitScoreCard.Controls.Add(Me.Label91)
        Me.pnlInitScoreCard.Controls.Add(Me.lblCompactMsg)
        Me.pnlInitScoreCard.Controls.Add(Me.pnlIniMemoSize)
        Me.pnlInitScoreCard.Controls.Add(Me.chkIniZ9)
        Me.pnlInitScoreCard.Controls.Add(Me.chkIniZ8)
        Me.pnlInitScoreCard.Controls.Add(Me.chkIniHdcpRound)
        Me.pnlInitScoreCard.Controls.Add(Me.lblIniOptNewJGA)
        Me.pnlInitScoreCard.Controls.Add(Me.lblIniOptSaveMsg)
        Me.pnlInitScoreCard.Controls.Add(Me.chkIniCompactSC)
        Me.pnlInitScoreCard.Controls.Add(Me.chkIniShowSoftKB)
        Me.pnlInitScoreCard.Controls.Add(Me.chkIniNewJgaHDCP)
        Me.pnlInitScoreCard.Controls.Add(Me.chkIniScoreSaveMsg)
        Me.pnlInitScoreCard.Controls.Add(Me.chkIniScSwitchPlayInfoMemo)
        Me.pnlInitScoreCard.Controls.Add(Me.lblIniScrCardSettei)
        Me.pnlInitScoreCard.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlInitScoreCard.ForeColor = System.Drawing.Color.Black
        Me.pnlInitScoreCard.Location = New System.Drawing.Point(7, 33)
        Me.pnlInitScoreCard.Name = "pnlInitScoreCard"
        Me.pnlInitScoreCard.Size = New System.Drawing.Size(327, 291)
        Me.pnlInitScoreCard.TabIndex = 12
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(30, 151)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(289, 13)
        Me.Label91.TabIndex = 26
        Me.Label91.Text = "使用せず、キーボードを使用した方が楽です。"
        '
        'lblCompactMsg
        '
        Me.lblCompactMsg.BackColor = System.Drawing.Color.White
        Me.lblCompactMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCompactMsg.Location = New System.Drawing.Point(31, 107)
        Me.lblCompactMsg.Name = "lblCompactMsg"
        Me.lblCompactMsg.Size = New System.Drawing.Size(289, 13)
        Me.lblCompactMsg.TabIndex = 25
        Me.lblCompactMsg.Text = "オプションデータ、コンペデータを使用しない。"
        '
        'pnlIniMemoSize
        '
        Me.pnlIniMemoSize.Controls.Add(Me.Label27)
        Me.pnlIniMemoSize.Controls.Add(Me.lblIniMemoSize)
        Me.pnlIniMemoSize.Controls.Add(Me.cmbIniMemoSize)
        Me.pnlIniMemoSize.Location = New System.Drawing.Point(5, 240)
        Me.pnlIniMemoSize.Name = "pnlIniMemoSize"
        Me.pnlIniMemoSize.Size = New System.Drawing.Size(308, 22)
        Me.pnlIniMemoSize.TabIndex = 24
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(145, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(71, 15)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "倍に拡大。"
        '
        'lblIniMemoSize
        '
        Me.lblIniMemoSize.BackColor = System.Drawing.Color.Transparent
        Me.lblIniMemoSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIniMemoSize.Location = New System.Drawing.Point(2, 4)
        Me.lblIniMemoSize.Name = "lblIniMemoSize"
        Me.lblIniMemoSize.Size = New System.Drawing.Size(96, 15)
        Me.lblIniMemoSize.TabIndex = 26
        Me.lblIniMemoSize.Text = "メモのサイズを"
        '
        'cmbIniMemoSize
        '
        Me.cmbIniMemoSize.BackColor = System.Drawing.Color.White
        Me.cmbIniMemoSize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbIniMemoSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIniMemoSize.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbIniMemoSize.Location = New System.Drawing.Point(104, 1)
        Me.cmbIniMemoSize.MaxLength = 1
        Me.cmbIniMemoSize.Name = "cmbIniMemoSize"
        Me.cmbIniMemoSize.Size = New System.Drawing.Size(33, 20)
        Me.cmbIniMemoSize.TabIndex = 25
        Me.cmbIniMemoSize.TabStop = False
        '
        'chkIniZ9
        '
        Me.chkIniZ9.AutoSize = True
        Me.chkIniZ9.Location = New System.Drawing.Point(100, 267)
        Me.chkIniZ9.Name = "chkIniZ9"
        Me.chkIniZ9.Size = New System.Drawing.Size(87, 16)
        Me.chkIniZ9.TabIndex = 13
        Me.chkIniZ9.Text = "CheckBox9"
        Me.chkIniZ9.UseVisualStyleBackColor = True
        Me.chkIniZ9.Visible = False
        '
        'chkIniZ8
        '
        Me.chkIniZ8.AutoSize = True
        Me.chkIniZ8.Location = New System.Drawing.Point(10, 267)
        Me.chkIniZ8.Name = "chkIniZ8"
        Me.chkIniZ8.Size = New System.Drawing.Size(87, 16)
        Me.chkIniZ8.TabIndex = 12
        Me.chkIniZ8.Text = "CheckBox8"
        Me.chkIniZ8.UseVisualStyleBackColor = True
        Me.chkIniZ8.Visible = False
        '
        'chkIniHdcpRound
        '
        Me.chkIniHdcpRound.AutoSize = True
        Me.chkIniHdcpRound.Location = New System.Drawing.Point(28, 62)
        Me.chkIniHdcpRound.Name = "chkIniHdcpRound"
        Me.chkIniHdcpRound.Size = New System.Drawing.Size(260, 16)
        Me.chkIniHdcpRound.TabIndex = 11
        Me.chkIniHdcpRound.Text = "Play数が５ラウンド以下でも算出する。"
        Me.chkIniHdcpRound.UseVisualStyleBackColor = True
        '
        'lblIniOptNewJGA
        '
        Me.lblIniOptNewJGA.BackColor = System.Drawing.Color.White
        Me.lblIniOptNewJGA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIniOptNewJGA.Location = New System.Drawing.Point(31, 46)
        Me.lblIniOptNewJGA.Name = "lblIniOptNewJGA"
        Me.lblIniOptNewJGA.Size = New System.Drawing.Size(289, 13)
        Me.lblIniOptNewJGA.TabIndex = 10
        Me.lblIniOptNewJGA.Text = "通常はチェックを入れて下さい。"
        '
        'lblIniOptSaveMsg
        '
        Me.lblIniOptSaveMsg.BackColor = System.Drawing.Color.White
        Me.lblIniOptSaveMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIniOptSaveMsg.Location = New System.Drawing.Point(31, 193)
        Me.lblIniOptSaveMsg.Name = "lblIniOptSaveMsg"
        Me.lblIniOptSaveMsg.Size = New System.Drawing.Size(289, 13)
        Me.lblIniOptSaveMsg.TabIndex = 9
        Me.lblIniOptSaveMsg.Text = "スコア保存の都度確認のメッセージを出す。"
        '
        'chkIniCompactSC
        '
        Me.chkIniCompactSC.AutoSize = True
        Me.chkIniCompactSC.Location = New System.Drawing.Point(8, MaxCourseRate)
        Me.chkIniCompactSC.Name = "chkIniCompactSC"
        Me.chkIniCompactSC.Size = New System.Drawing.Size(232, 16)
        Me.chkIniCompactSC.TabIndex = 7
        Me.chkIniCompactSC.Text = "スコアカードをコンパクトにする。"
        Me.chkIniCompactSC.UseVisualStyleBackColor = True
        '
        'chkIniShowSoftKB
        '
        Me.chkIniShowSoftKB.AutoSize = True
        Me.chkIniShowSoftKB.Location = New System.Drawing.Point(8, 133)
        Me.chkIniShowSoftKB.Name = "chkIniShowSoftKB"
        Me.chkIniShowSoftKB.Size = New System.Drawing.Size(206, 16)
        Me.chkIniShowSoftKB.TabIndex = 5
        Me.chkIniShowSoftKB.Text = "ソフト数字キーを使用しない。"
        Me.chkIniShowSoftKB.UseVisualStyleBackColor = True
        '
        'chkIniNewJgaHDCP
        '
        Me.chkIniNewJgaHDCP.AutoSize = True
        Me.chkIniNewJgaHDCP.Location = New System.Drawing.Point(8, 29)
        Me.chkIniNewJgaHDCP.Name = "chkIniNewJgaHDCP"
        Me.chkIniNewJgaHDCP.Size = New System.Drawing.Size(312, 16)
        Me.chkIniNewJgaHDCP.TabIndex = 4
        Me.chkIniNewJgaHDCP.Text = " ハンディキャップを新JGA規定により算出する。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkIniNewJgaHDCP.UseVisualStyleBackColor = True
        '
        'chkIniScoreSaveMsg
        '
        Me.chkIniScoreSaveMsg.AutoSize = True
        Me.chkIniScoreSaveMsg.Location = New System.Drawing.Point(8, 176)
        Me.chkIniScoreSaveMsg.Name = "chkIniScoreSaveMsg"
        Me.chkIniScoreSaveMsg.Size = New System.Drawing.Size(258, 16)
        Me.chkIniScoreSaveMsg.TabIndex = 3
        Me.chkIniScoreSaveMsg.Text = "データ保存時に確認メッセージを出す。"
        Me.chkIniScoreSaveMsg.UseVisualStyleBackColor = True
        '
        'chkIniScSwitchPlayInfoMemo
        '
        Me.chkIniScSwitchPlayInfoMemo.AutoSize = True
        Me.chkIniScSwitchPlayInfoMemo.Location = New System.Drawing.Point(8, 216)
        Me.chkIniScSwitchPlayInfoMemo.Name = "chkIniScSwitchPlayInfoMemo"
        Me.chkIniScSwitchPlayInfoMemo.Size = New System.Drawing.Size(310, 16)
        Me.chkIniScSwitchPlayInfoMemo.TabIndex = 2
        Me.chkIniScSwitchPlayInfoMemo.Text = "「プレイ履歴」「メモ」を切り替えて表示する。"
        Me.chkIniScSwitchPlayInfoMemo.UseVisualStyleBackColor = True
        '
        'lblIniScrCardSettei
        '
        Me.lblIniScrCardSettei.AutoSize = True
        Me.lblIniScrCardSettei.BackColor = System.Drawing.Color.Blue
        Me.lblIniScrCardSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIniScrCardSettei.ForeColor = System.Drawing.Color.White
        Me.lblIniScrCardSettei.Location = New System.Drawing.Point(67, 3)
        Me.lblIniScrCardSettei.Name = "lblIniScrCardSettei"
        Me.lblIniScrCardSettei.Size = New System.Drawing.Size(160, 15)
        Me.lblIniScrCardSettei.TabIndex = 1
        Me.lblIniScrCardSettei.Text = "スコアカードの設定"
        '
        'btnIniSettei
        '
        Me.btnIniSettei.BackColor = System.Drawing.Color.Blue
        Me.btnIniSettei.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIniSettei.ForeColor = System.Drawing.Color.White
        Me.btnIniSettei.Location = New System.Drawing.Point(539, 3)
        Me.btnIniSettei.Name = "btnIniSettei"
        Me.btnIniSettei.Size = New System.Drawing.Size(80, 23)
        Me.btnIniSettei.TabIndex = 11
        Me.btnIniSettei.Text = "設定終了"
        Me.btnIniSettei.UseVisualStyleBackColor = False
        '
        'btnIniCancel
        '
        Me.btnIniCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIniCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIniCancel.ForeColor = System.Drawing.Color.Black
        Me.btnIniCancel.Location = New System.Drawing.Point(415, 4)
        Me.btnIniCancel.Name = "btnIniCancel"
        Me.btnIniCancel.Size = New System.Drawing.Size(80, 19)
        Me.btnIniCancel.TabIndex = 10
        Me.btnIniCancel.Text = "キャンセル"
        '
        'pnlInitOption
        '
        Me.pnlInitOption.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlInitOption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInitOption.Controls.Add(Me.Label368)
        Me.pnlInitOption.Controls.Add(Me.Label367)
        Me.pnlInitOption.Controls.Add(Me.Label365)
        Me.pnlInitOption.Controls.Add(Me.Label363)
        Me.pnlInitOption.Controls.Add(Me.Label95)
        Me.pnlInitOption.Controls.Add(Me.cmbIniDetailN)
        Me.pnlInitOption.Controls.Add(Me.Label343)
        Me.pnlInitOption.Controls.Add(Me.lblDetailMeaning)
        Me.pnlInitOption.Controls.Add(Me.lblIniDetailName)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailExp7)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailName7)
        Me.pnlInitOption.Controls.Add(Me.Label224)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailExp6)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailName6)
        Me.pnlInitOption.Controls.Add(Me.Label223)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailExp5)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailName5)
        Me.pnlInitOption.Controls.Add(Me.Label222)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailExp4)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailName4)
        Me.pnlInitOption.Controls.Add(Me.Label221)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailExp3)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailName3)
        Me.pnlInitOption.Controls.Add(Me.Label220)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailExp2)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailName2)
        Me.pnlInitOption.Controls.Add(Me.Label219)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailExp1)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailName1)
        Me.pnlInitOption.Controls.Add(Me.Label200)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailExp0)
        Me.pnlInitOption.Controls.Add(Me.txtIniDetailName0)
        Me.pnlInitOption.Controls.Add(Me.Label103)
        Me.pnlInitOption.Controls.Add(Me.lblIniOptionSettei)
        Me.pnlInitOption.Controls.Add(Me.chkInitPlayDetail)
        Me.pnlInitOption.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlInitOption.ForeColor = System.Drawing.Color.Black
        Me.pnlInitOption.Location = New System.Drawing.Point(7, 334)
        Me.pnlInitOption.Name = "pnlInitOption"
        Me.pnlInitOption.Size = New System.Drawing.Size(327, 291)
        Me.pnlInitOption.TabIndex = 1
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(26, 271)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(213, 12)
        Me.Label368.TabIndex = 36
        Me.Label368.Text = "「略号」は半角英数字５文字以内。"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(6, 254)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(318, 12)
        Me.Label367.TabIndex = 35
        Me.Label367.Text = "註；5～8の「略号」「略号の意味」は変更できます。"
        '
        'Label365
        '
        Me.Label365.BackColor = System.Drawing.Color.White
        Me.Label365.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label365.Location = New System.Drawing.Point(11, 30)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(22, 14)
        Me.Label365.TabIndex = 34
        Me.Label365.Text = "No"
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label363.Location = New System.Drawing.Point(6, 55)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(23, 14)
        Me.Label363.TabIndex = 33
        Me.Label363.Text = "No"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(132, 31)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(152, 12)
        Me.Label95.TabIndex = 32
        Me.Label95.Text = "(使用しない場合は 0 )"
        '
        'cmbIniDetailN
        '
        Me.cmbIniDetailN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbIniDetailN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbIniDetailN.FormattingEnabled = True
        Me.cmbIniDetailN.Location = New System.Drawing.Point(36, 27)
        Me.cmbIniDetailN.MaxLength = 1
        Me.cmbIniDetailN.Name = "cmbIniDetailN"
        Me.cmbIniDetailN.Size = New System.Drawing.Size(37, 20)
        Me.cmbIniDetailN.TabIndex = 31
        '
        'Label343
        '
        Me.Label343.Location = New System.Drawing.Point(74, 31)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(58, 14)
        Me.Label343.TabIndex = 30
        Me.Label343.Text = "まで表示"
        '
        'lblDetailMeaning
        '
        Me.lblDetailMeaning.AutoSize = True
        Me.lblDetailMeaning.Location = New System.Drawing.Point(99, 55)
        Me.lblDetailMeaning.Name = "lblDetailMeaning"
        Me.lblDetailMeaning.Size = New System.Drawing.Size(187, 12)
        Me.lblDetailMeaning.TabIndex = 29
        Me.lblDetailMeaning.Text = "略号の意味（表示はされない）"
        '
        'lblIniDetailName
        '
        Me.lblIniDetailName.AutoSize = True
        Me.lblIniDetailName.Location = New System.Drawing.Point(41, 55)
        Me.lblIniDetailName.Name = "lblIniDetailName"
        Me.lblIniDetailName.Size = New System.Drawing.Size(31, 12)
        Me.lblIniDetailName.TabIndex = 28
        Me.lblIniDetailName.Text = "略号"
        '
        'txtIniDetailExp7
        '
        Me.txtIniDetailExp7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniDetailExp7.Location = New System.Drawing.Point(91, 225)
        Me.txtIniDetailExp7.Name = "txtIniDetailExp7"
        Me.txtIniDetailExp7.Size = New System.Drawing.Size(185, 19)
        Me.txtIniDetailExp7.TabIndex = 27
        '
        'txtIniDetailName7
        '
        Me.txtIniDetailName7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniDetailName7.Location = New System.Drawing.Point(31, 225)
        Me.txtIniDetailName7.MaxLength = 5
        Me.txtIniDetailName7.Name = "txtIniDetailName7"
        Me.txtIniDetailName7.Size = New System.Drawing.Size(50, 19)
        Me.txtIniDetailName7.TabIndex = 26
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(11, 230)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(12, 12)
        Me.Label224.TabIndex = 25
        Me.Label224.Text = "8"
        '
        'txtIniDetailExp6
        '
        Me.txtIniDetailExp6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniDetailExp6.Location = New System.Drawing.Point(91, 203)
        Me.txtIniDetailExp6.Name = "txtIniDetailExp6"
        Me.txtIniDetailExp6.Size = New System.Drawing.Size(185, 19)
        Me.txtIniDetailExp6.TabIndex = 24
        '
        'txtIniDetailName6
        '
        Me.txtIniDetailName6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniDetailName6.Location = New System.Drawing.Point(31, 203)
        Me.txtIniDetailName6.MaxLength = 5
        Me.txtIniDetailName6.Name = "txtIniDetailName6"
        Me.txtIniDetailName6.Size = New System.Drawing.Size(50, 19)
        Me.txtIniDetailName6.TabIndex = 23
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(11, 208)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(12, 12)
        Me.Label223.TabIndex = 22
        Me.Label223.Text = "7"
        '
        'txtIniDetailExp5
        '
        Me.txtIniDetailExp5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniDetailExp5.Location = New System.Drawing.Point(91, 181)
        Me.txtIniDetailExp5.Name = "txtIniDetailExp5"
        Me.txtIniDetailExp5.Size = New System.Drawing.Size(185, 19)
        Me.txtIniDetailExp5.TabIndex = 21
        Me.txtIniDetailExp5.Text = "トラブル"
        '
        'txtIniDetailName5
        '
        Me.txtIniDetailName5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniDetailName5.Location = New System.Drawing.Point(31, 181)
        Me.txtIniDetailName5.MaxLength = 5
        Me.txtIniDetailName5.Name = "txtIniDetailName5"
        Me.txtIniDetailName5.Size = New System.Drawing.Size(50, 19)
        Me.txtIniDetailName5.TabIndex = 20
        Me.txtIniDetailName5.Text = "Trble"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(11, 186)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(12, 12)
        Me.Label222.TabIndex = 19
        Me.Label222.Text = "6"
        '
        'txtIniDetailExp4
        '
        Me.txtIniDetailExp4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniDetailExp4.Location = New System.Drawing.Point(91, 159)
        Me.txtIniDetailExp4.Name = "txtIniDetailExp4"
        Me.txtIniDetailExp4.Size = New System.Drawing.Size(185, 19)
        Me.txtIniDetailExp4.TabIndex = 18
        Me.txtIniDetailExp4.Text = "ペナルティー"
        '
        'txtIniDetailName4
        '
        Me.txtIniDetailName4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniDetailName4.Location = New System.Drawing.Point(31, 159)
        Me.txtIniDetailName4.MaxLength = 5
        Me.txtIniDetailName4.Name = "txtIniDetailName4"
        Me.txtIniDetailName4.Size = New System.Drawing.Size(50, 19)
        Me.txtIniDetailName4.TabIndex = 17
        Me.txtIniDetailName4.Text = "Pnlty"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(11, 164)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(12, 12)
        Me.Label221.TabIndex = 16
        Me.Label221.Text = "5"
        '
        'txtIniDetailExp3
        '
        Me.txtIniDetailExp3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtIniDetailExp3.Location = New System.Drawing.Point(91, 137)
        Me.txtIniDetailExp3.Name = "txtIniDetailExp3"
        Me.txtIniDetailExp3.ReadOnly = True
        Me.txtIniDetailExp3.Size = New System.Drawing.Size(185, 19)
        Me.txtIniDetailExp3.TabIndex = 15
        Me.txtIniDetailExp3.Text = "サンドセーブ"
        '
        'txtIniDetailName3
        '
        Me.txtIniDetailName3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtIniDetailName3.Location = New System.Drawing.Point(31, 137)
        Me.txtIniDetailName3.MaxLength = 5
        Me.txtIniDetailName3.Name = "txtIniDetailName3"
        Me.txtIniDetailName3.ReadOnly = True
        Me.txtIniDetailName3.Size = New System.Drawing.Size(50, 19)
        Me.txtIniDetailName3.TabIndex = 14
        Me.txtIniDetailName3.Text = "SndSv"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(11, 142)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(12, 12)
        Me.Label220.TabIndex = 13
        Me.Label220.Text = "4"
        '
        'txtIniDetailExp2
        '
        Me.txtIniDetailExp2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    End Sub

End Class
