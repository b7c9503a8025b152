Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRalvaNia))
        '
        'daClubParA
        '
        Me.daClubParA.SelectCommand = Me.OleDbSelectCommand31
        Me.daClubParA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "T_ClubPar", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("H1", "H1"), New System.Data.Common.DataColumnMapping("H2", "H2"), New System.Data.Common.DataColumnMapping("H3", "H3"), New System.Data.Common.DataColumnMapping("H4", "H4"), New System.Data.Common.DataColumnMapping("H5", "H5"), New System.Data.Common.DataColumnMapping("H6", "H6"), New System.Data.Common.DataColumnMapping("H7", "H7"), New System.Data.Common.DataColumnMapping("H8", "H8"), New System.Data.Common.DataColumnMapping("H9", "H9"), New System.Data.Common.DataColumnMapping("H10", "H10"), New System.Data.Common.DataColumnMapping("H11", "H11"), New System.Data.Common.DataColumnMapping("H12", "H12"), New System.Data.Common.DataColumnMapping("H13", "H13"), New System.Data.Common.DataColumnMapping("H14", "H14"), New System.Data.Common.DataColumnMapping("H15", "H15"), New System.Data.Common.DataColumnMapping("H16", "H16"), New System.Data.Common.DataColumnMapping("H17", "H17"), New System.Data.Common.DataColumnMapping("H18", "H18"), New System.Data.Common.DataColumnMapping("H19", "H19"), New System.Data.Common.DataColumnMapping("H20", "H20"), New System.Data.Common.DataColumnMapping("H21", "H21"), New System.Data.Common.DataColumnMapping("H22", "H22"), New System.Data.Common.DataColumnMapping("H23", "H23"), New System.Data.Common.DataColumnMapping("H24", "H24"), New System.Data.Common.DataColumnMapping("H25", "H25"), New System.Data.Common.DataColumnMapping("H26", "H26"), New System.Data.Common.DataColumnMapping("H27", "H27"), New System.Data.Common.DataColumnMapping("ClabParOpt1", "ClabParOpt1"), New System.Data.Common.DataColumnMapping("ClabParOpt2", "ClabParOpt2"), New System.Data.Common.DataColumnMapping("ClabParOpt3", "ClabParOpt3"), New System.Data.Common.DataColumnMapping("ClabParOpt4", "ClabParOpt4"), New System.Data.Common.DataColumnMapping("ClabParOpt5", "ClabParOpt5"), New System.Data.Common.DataColumnMapping("ClabParOpt6", "ClabParOpt6"), New System.Data.Common.DataColumnMapping("ClabParOpt7", "ClabParOpt7"), New System.Data.Common.DataColumnMapping("ClabParOpt8", "ClabParOpt8"), New System.Data.Common.DataColumnMapping("ClabParOpt9", "ClabParOpt9"), New System.Data.Common.DataColumnMapping("ClabParOpt10", "ClabParOpt10")})})
        Me.daClubParA.UpdateCommand = Me.OleDbUpdateCommand31
        '
        'pnlPageMoveLeftRight
        '
        Me.pnlPageMoveLeftRight.BackColor = System.Drawing.Color.White
        Me.pnlPageMoveLeftRight.Controls.Add(Me.btnMovePageRight)
        Me.pnlPageMoveLeftRight.Controls.Add(Me.btnMovePageLeft)
        Me.pnlPageMoveLeftRight.Location = New System.Drawing.Point(0, 0)
        Me.pnlPageMoveLeftRight.Name = "pnlPageMoveLeftRight"
        Me.pnlPageMoveLeftRight.Size = New System.Drawing.Size(66, 26)
        Me.pnlPageMoveLeftRight.TabIndex = 287
        '
        'btnMovePageUp
        '
        Me.btnMovePageUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMovePageUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMovePageUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMovePageUp.Location = New System.Drawing.Point(36, 2)
        Me.btnMovePageUp.Name = "btnMovePageUp"
        Me.btnMovePageUp.Size = New System.Drawing.Size(28, 23)
        Me.btnMovePageUp.TabIndex = 56
        Me.btnMovePageUp.TabStop = False
        Me.btnMovePageUp.Text = "↑"
        Me.btnMovePageUp.UseVisualStyleBackColor = False
        '
        'btnMovePageDown
        '
        Me.btnMovePageDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMovePageDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMovePageDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMovePageDown.Location = New System.Drawing.Point(3, 2)
        Me.btnMovePageDown.Name = "btnMovePageDown"
        Me.btnMovePageDown.Size = New System.Drawing.Size(28, 23)
        Me.btnMovePageDown.TabIndex = 55
        Me.btnMovePageDown.TabStop = False
        Me.btnMovePageDown.Text = "↓"
        Me.btnMovePageDown.UseVisualStyleBackColor = False
        '
        'pnlPageMoveUpDown
        '
        Me.pnlPageMoveUpDown.BackColor = System.Drawing.Color.White
        Me.pnlPageMoveUpDown.Controls.Add(Me.btnMovePageUp)
        Me.pnlPageMoveUpDown.Controls.Add(Me.btnMovePageDown)
        Me.pnlPageMoveUpDown.Location = New System.Drawing.Point(67, 0)
        Me.pnlPageMoveUpDown.Name = "pnlPageMoveUpDown"
        Me.pnlPageMoveUpDown.Size = New System.Drawing.Size(67, 26)
        Me.pnlPageMoveUpDown.TabIndex = 287
        '
        'pnlPageMove
        '
        Me.pnlPageMove.Controls.Add(Me.pnlPageMoveLeftRight)
        Me.pnlPageMove.Controls.Add(Me.pnlPageMoveUpDown)
        Me.pnlPageMove.Location = New System.Drawing.Point(568, 1)
        Me.pnlPageMove.Name = "pnlPageMove"
        Me.pnlPageMove.Size = New System.Drawing.Size(137, 27)
        Me.pnlPageMove.TabIndex = 289
        '
        'ToolTipS
        '
        Me.ToolTipS.AutoPopDelay = 10000
        Me.ToolTipS.InitialDelay = 500
        Me.ToolTipS.ReshowDelay = 100
        '
        'DsRalvaNia1
        '
        Me.DsRalvaNia1.DataSetName = "dsRalvaNia"
        Me.DsRalvaNia1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsRalvaNia1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dvCourseInfo
        '
        Me.dvCourseInfo.Table = Me.DsRalvaNia1.T_CourseInfo
        '
        'dvMeibo
        '
        Me.dvMeibo.Table = Me.DsRalvaNia1.T_Meibo
        '
        'dvPlayInfo
        '
        Me.dvPlayInfo.Table = Me.DsRalvaNia1.T_PlayInfo
        '
        'dvPlayName
        '
        Me.dvPlayName.Table = Me.DsRalvaNia1.T_PlayName
        '
        'frmRalvaNia
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScrollMargin = New System.Drawing.Size(10, 10)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1854, 857)
        Me.Controls.Add(Me.pnlPageMove)
        Me.Controls.Add(Me.pnlMask)
        Me.Controls.Add(Me.tabRalvaNia)
        Me.Controls.Add(Me.pnlStKikanKijitu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRalvaNia"
        Me.Text = "RalvaNia  V 7.x.x"
        Me.tabRalvaNia.ResumeLayout(False)
        Me.tpgScore.ResumeLayout(False)
        Me.pnlScorePage.ResumeLayout(False)
        Me.pnlScorePage.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlSwingMemo.ResumeLayout(False)
        Me.pnlSwingMemo.PerformLayout()
        Me.pnlBlankCard.ResumeLayout(False)
        Me.pnlBlankCard.PerformLayout()
        CType(Me.dgrdBlankCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlScDgrdCtrl.ResumeLayout(False)
        Me.pnlScDgrdCtrl.PerformLayout()
        Me.pnlScCompe.ResumeLayout(False)
        CType(Me.dgrdPlayName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlScMemo.ResumeLayout(False)
        Me.pnlScMemo.PerformLayout()
        Me.pnlScPlayerCmb.ResumeLayout(False)
        Me.pnlScHead.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.pnlMovePlayInfo.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.pnlScData.ResumeLayout(False)
        Me.pnlScPt0.ResumeLayout(False)
        Me.pnlScPt0.PerformLayout()
        Me.pnlHallNo10.ResumeLayout(False)
        Me.pnlHallNo1.ResumeLayout(False)
        Me.pnlScDetail.ResumeLayout(False)
        Me.pnlScDetail.PerformLayout()
        Me.pnlDtNo1.ResumeLayout(False)
        Me.pnlDtNo10.ResumeLayout(False)
        Me.pnlScGreenAndCourse.ResumeLayout(False)
        Me.pnlScPlayTee.ResumeLayout(False)
        Me.pnlScPlayTee.PerformLayout()
        Me.pnlScGreen.ResumeLayout(False)
        Me.pnlScGreen.PerformLayout()
        Me.pnlScCoPlayer.ResumeLayout(False)
        Me.pnlScCoPlayer.PerformLayout()
        Me.pnlScSoftKB.ResumeLayout(False)
        Me.pnlScKbValue.ResumeLayout(False)
        Me.pnlScCondition.ResumeLayout(False)
        Me.pnlScCondition.PerformLayout()
        Me.pnlSelfHalf.ResumeLayout(False)
        Me.pnlSelfHalf.PerformLayout()
        Me.pnlWether.ResumeLayout(False)
        Me.pnlWether.PerformLayout()
        Me.pnlMoney.ResumeLayout(False)
        Me.pnlMoney.PerformLayout()
        Me.pnlPlayInfoRead.ResumeLayout(False)
        Me.pnlScSortClub.ResumeLayout(False)
        CType(Me.nudShowClubYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgrdPlayInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlJGARate.ResumeLayout(False)
        Me.pnlJGARate.PerformLayout()
        Me.pnlScClubName.ResumeLayout(False)
        Me.pnlScClubName.PerformLayout()
        Me.pnlScOutInName.ResumeLayout(False)
        Me.pnlScPlayDate.ResumeLayout(False)
        Me.tpgStatics.ResumeLayout(False)
        Me.pnlStAnalize.ResumeLayout(False)
        Me.pnlStAnalize.PerformLayout()
        Me.pnlStAsgRoundN.ResumeLayout(False)
        Me.pnlStAsgRoundN.PerformLayout()
        Me.pnlStAsgPar345.ResumeLayout(False)
        Me.pnlStAsgPar345.PerformLayout()
        Me.pnlStAsgPutt.ResumeLayout(False)
        Me.pnlStAsgPutt.PerformLayout()
        Me.pnlStAsgFwyKp.ResumeLayout(False)
        Me.pnlStAsg2Putt.ResumeLayout(False)
        Me.pnlStAsg2Putt.PerformLayout()
        Me.pnlStAsgParOn.ResumeLayout(False)
        Me.pnlStAsgParOn.PerformLayout()
        Me.pnlStAsgBirdy.ResumeLayout(False)
        Me.pnlStAsgBirdy.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.pnlAnlzZoom.ResumeLayout(False)
        Me.pnlStAvrgGraph.ResumeLayout(False)
        Me.pnlStAvrgZoom.ResumeLayout(False)
        Me.pnlStAvrgGrphSel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlStAvrgKikan.ResumeLayout(False)
        CType(Me.dgrdStAvrgScore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStAvrg.ResumeLayout(False)
        Me.pnlStAvrg.PerformLayout()
        Me.pnlStGraph.ResumeLayout(False)
        Me.pnlStZoom.ResumeLayout(False)
        Me.pnlStStrokeTitle.ResumeLayout(False)
        Me.pnlStStrokeTitle.PerformLayout()
        Me.pnlStPuttTitle.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.dgrdStatics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStHeader.ResumeLayout(False)
        Me.pnlStHeader.PerformLayout()
        Me.pnlStScrAvrg.ResumeLayout(False)
        Me.pnlStKikan.ResumeLayout(False)
        CType(Me.nudStFromYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStKijitu.ResumeLayout(False)
        Me.pnlStKijitu.PerformLayout()
        Me.pnlStHyouGraph.ResumeLayout(False)
        Me.tpgMeibo.ResumeLayout(False)
        Me.pnlCompeGrpList.ResumeLayout(False)
        Me.pnlCompeGrpList.PerformLayout()
        CType(Me.dgrdCompeGrpList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMeiboDgrd.ResumeLayout(False)
        Me.pnlMeiboDgrdOrder.ResumeLayout(False)
        CType(Me.dgrdMeibo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMeiboDgrdControl.ResumeLayout(False)
        Me.pnlKikan.ResumeLayout(False)
        Me.pnlKikan.PerformLayout()
        CType(Me.nudMbDgrdYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.pnlCompeGrp.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.pnlTourokuMemberN.ResumeLayout(False)
        Me.pnlTourokuMemberN.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.pnlMeiboName.ResumeLayout(False)
        Me.pnlMeiboName.PerformLayout()
        Me.pnlMeiboSexHdcp.ResumeLayout(False)
        Me.pnlMeiboSexHdcp.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.pnlMeiboSyousai.ResumeLayout(False)
        Me.pnlMeiboSyousai.PerformLayout()
        Me.tpgCourse.ResumeLayout(False)
        Me.tpgCourse.PerformLayout()
        Me.pnlCourcePage.ResumeLayout(False)
        Me.pnlCiClubName.ResumeLayout(False)
        Me.pnlCiClubName.PerformLayout()
        Me.pnlCiClubDataXport.ResumeLayout(False)
        Me.pnlCiClubDataXport.PerformLayout()
        Me.pnlCiRateTitle.ResumeLayout(False)
        Me.pnlCiRateTitle.PerformLayout()
        Me.pnlCiParHdcp1.ResumeLayout(False)
        Me.pnlCiParHdcp1.PerformLayout()
        Me.pnlCourseNameC2.ResumeLayout(False)
        Me.pnlCourseNameC2.PerformLayout()
        Me.pnlCourseNameC1.ResumeLayout(False)
        Me.pnlCourseNameC1.PerformLayout()
        Me.pnlHallNo10To18.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlHallNo1To9.ResumeLayout(False)
        Me.pnlCiClubInfo.ResumeLayout(False)
        Me.pnlCiClubInfo.PerformLayout()
        Me.pnlCiRate.ResumeLayout(False)
        Me.pnlCiRate.PerformLayout()
        Me.gbxRateShift.ResumeLayout(False)
        Me.pnlSlpG2Course.ResumeLayout(False)
        Me.pnlSlpG2Course.PerformLayout()
        Me.pnlSlpGreen2.ResumeLayout(False)
        Me.pnlSlpGreen2.PerformLayout()
        Me.pnlSlpG1Course.ResumeLayout(False)
        Me.pnlSlpG1Course.PerformLayout()
        Me.pnlSlpGreen.ResumeLayout(False)
        Me.pnlSlpGreen.PerformLayout()
        Me.pnlRateG2Course.ResumeLayout(False)
        Me.pnlRateG2Course.PerformLayout()
        Me.pnlRateGreen2.ResumeLayout(False)
        Me.pnlRateGreen2.PerformLayout()
        Me.pnlRateG1Course.ResumeLayout(False)
        Me.pnlRateG1Course.PerformLayout()
        Me.pnlRateGreen.ResumeLayout(False)
        Me.pnlRateGreen.PerformLayout()
        Me.pnlCiParHdcp2.ResumeLayout(False)
        Me.pnlCiParHdcp2.PerformLayout()
        Me.pnlCiYard.ResumeLayout(False)
        Me.pnlCiYard.PerformLayout()
        Me.gbxYardShift.ResumeLayout(False)
        Me.pnlYrdCourse.ResumeLayout(False)
        Me.pnlYrdCourse.PerformLayout()
        Me.pnlYardG2C3HallNo.ResumeLayout(False)
        Me.pnlYardG2C3HallNo.PerformLayout()
        Me.pnlYardG2C2HallNo10To18.ResumeLayout(False)
        Me.pnlYardG2C2HallNo10To18.PerformLayout()
        Me.pnlYardG1C3HallNo.ResumeLayout(False)
        Me.pnlYardG1C3HallNo.PerformLayout()
        Me.pnlYardG1C2HallNo10To18.ResumeLayout(False)
        Me.pnlYardG1C2HallNo10To18.PerformLayout()
        Me.pnlYard2.ResumeLayout(False)
        Me.pnlYard2.PerformLayout()
        Me.pnlYardTotalG2.ResumeLayout(False)
        Me.pnlYardTotalG2.PerformLayout()
        Me.pnlYard1.ResumeLayout(False)
        Me.pnlYard1.PerformLayout()
        Me.pnlYardTotalG1.ResumeLayout(False)
        Me.pnlYardTotalG1.PerformLayout()
        Me.pnlYardG1C2HallNo1To9.ResumeLayout(False)
        Me.pnlYardG1C2HallNo1To9.PerformLayout()
        Me.pnlYardG2C2HallNo1To9.ResumeLayout(False)
        Me.pnlYardG2C2HallNo1To9.PerformLayout()
        Me.pnlCiHallGreen.ResumeLayout(False)
        Me.pnlCiHallGreen.PerformLayout()
        Me.pnlOneGreenName.ResumeLayout(False)
        Me.pnlOneGreenName.PerformLayout()
        Me.pnlTwoGreenName.ResumeLayout(False)
        Me.pnlOneGreenGrass.ResumeLayout(False)
        Me.pnlOneGreenGrass.PerformLayout()
        Me.pnlClubKensaku.ResumeLayout(False)
        Me.pnlClubKensaku.PerformLayout()
        Me.tpgInit.ResumeLayout(False)
        Me.pnlInitPage.ResumeLayout(False)
        Me.pnlInitPage.PerformLayout()
        Me.pnlIniScoreColor.ResumeLayout(False)
        Me.pnlIniScoreColor.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.pnlInitScoreCard.ResumeLayout(False)
        Me.pnlInitScoreCard.PerformLayout()
        Me.pnlIniMemoSize.ResumeLayout(False)
        Me.pnlInitOption.ResumeLayout(False)
        Me.pnlInitOption.PerformLayout()
        Me.pnlInitTeeName.ResumeLayout(False)
        Me.pnlInitTeeName.PerformLayout()
        Me.tpgDB.ResumeLayout(False)
        Me.pnlDBPage.ResumeLayout(False)
        Me.pnlDB1.ResumeLayout(False)
        Me.pnlDB1.PerformLayout()
        Me.pnlDB2.ResumeLayout(False)
        Me.pnlDbScCiData.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pnlDbScoreDelete.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.pnlDBEndData.ResumeLayout(False)
        Me.pnlDBEndData.PerformLayout()
        Me.tpgHelp.ResumeLayout(False)
        Me.tpgHelp.PerformLayout()
        Me.tpgEnd.ResumeLayout(False)
        Me.pnlEnd.ResumeLayout(False)
        Me.pnlEnd.PerformLayout()
        Me.gbxDevelopComon.ResumeLayout(False)
        Me.gbxDevelopComon.PerformLayout()
        Me.pnlDebug.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgrdDebug, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMask.ResumeLayout(False)
        Me.pnlMask.PerformLayout()
        Me.pnlPageMoveLeftRight.ResumeLayout(False)
        Me.pnlPageMoveUpDown.ResumeLayout(False)
        Me.pnlPageMove.ResumeLayout(False)
        CType(Me.DsRalvaNia1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvCourseInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvMeibo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvPlayInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvPlayName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
