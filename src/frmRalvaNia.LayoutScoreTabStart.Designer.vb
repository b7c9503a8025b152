Option Compare Text

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.pnlDB2 = New System.Windows.Forms.Panel
        Me.pnlDbScCiData = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.pnlDbScoreDelete = New System.Windows.Forms.Panel
        Me.dtpInitDateToDelete = New System.Windows.Forms.DateTimePicker
        Me.rbtnInitDeleteByDate = New System.Windows.Forms.RadioButton
        Me.rbtnInitDeleteAll = New System.Windows.Forms.RadioButton
        Me.chkInitDeleteScoreDB = New System.Windows.Forms.CheckBox
        Me.chkInitDeleteMeiboDB = New System.Windows.Forms.CheckBox
        Me.chkInitDeleteCourseDB = New System.Windows.Forms.CheckBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.btnInitDeleteDB = New System.Windows.Forms.Button
        Me.lblDbWarn1 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Label302 = New System.Windows.Forms.Label
        Me.chkScoreTbls = New System.Windows.Forms.CheckBox
        Me.chkCourseTbls = New System.Windows.Forms.CheckBox
        Me.chkMeiboTbls = New System.Windows.Forms.CheckBox
        Me.chkInitTbls = New System.Windows.Forms.CheckBox
        Me.btnIniImportTables = New System.Windows.Forms.Button
        Me.pnlDBEndData = New System.Windows.Forms.Panel
        Me.Label303 = New System.Windows.Forms.Label
        Me.btnIniDeleteBackUp = New System.Windows.Forms.Button
        Me.btnIniReadBackUp = New System.Windows.Forms.Button
        Me.lstIniBackUpName = New System.Windows.Forms.ListBox
        Me.tpgHelp = New System.Windows.Forms.TabPage
        Me.btnMovieManual = New System.Windows.Forms.Button
        Me.lblCurVerNo = New System.Windows.Forms.Label
        Me.不要 = New System.Windows.Forms.ListBox
        Me.btnSousahouInsatu = New System.Windows.Forms.Button
        Me.btnGFToiawase = New System.Windows.Forms.Button
        Me.btnGFHP = New System.Windows.Forms.Button
        Me.txtReadMe = New System.Windows.Forms.TextBox
        Me.tpgEnd = New System.Windows.Forms.TabPage
        Me.pnlEnd = New System.Windows.Forms.Panel
        Me.chkSaveDataToDocument = New System.Windows.Forms.CheckBox
        Me.gbxDevelopComon = New System.Windows.Forms.GroupBox
        Me.btnAddYearToAll = New System.Windows.Forms.Button
        Me.Label345 = New System.Windows.Forms.Label
        Me.txtAddYearToAll = New System.Windows.Forms.TextBox
        Me.Label347 = New System.Windows.Forms.Label
        Me.btnTestZZ_B = New System.Windows.Forms.Button
        Me.txtTestZZ_B = New System.Windows.Forms.TextBox
        Me.txtTestZZ_A = New System.Windows.Forms.TextBox
        Me.btnTestZZ_A = New System.Windows.Forms.Button
        Me.lblResult = New System.Windows.Forms.Label
        Me.btnTableTest = New System.Windows.Forms.Button
        Me.lblEndNote = New System.Windows.Forms.Label
        Me.btnUndoAllData = New System.Windows.Forms.Button
        Me.btnSaveAndEnd = New System.Windows.Forms.Button
        Me.btnEndCancel = New System.Windows.Forms.Button
        Me.pnlStKikanKijitu = New System.Windows.Forms.Panel
        Me.btnMovePageRight = New System.Windows.Forms.Button
        Me.btnMovePageLeft = New System.Windows.Forms.Button
        Me.pnlDebug = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.cmbColPerPage = New System.Windows.Forms.ComboBox
        Me.rbtnDbgP5 = New System.Windows.Forms.RadioButton
        Me.rbtnDbgP4 = New System.Windows.Forms.RadioButton
        Me.rbtnDbgP3 = New System.Windows.Forms.RadioButton
        Me.rbtnDbgP2 = New System.Windows.Forms.RadioButton
        Me.rbtnDbgP1 = New System.Windows.Forms.RadioButton
        Me.lstDbgDataTable = New System.Windows.Forms.ListBox
        Me.dgrdDebug = New System.Windows.Forms.DataGrid
        Me.btnDbg = New System.Windows.Forms.Button
        Me.btnReturnOrgPage = New System.Windows.Forms.Button
        Me.lblPageTopMsg = New System.Windows.Forms.Label
        Me.cnRalvaNia = New System.Data.OleDb.OleDbConnection
        Me.daYardG1T0 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daYardG1T1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.daYardG1T2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.daYardG1T3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.daYardG2T0 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.daYardG2T1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.daYardG2T2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.daYardG2T3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand
        Me.daClubHDCP = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand18 = New System.Data.OleDb.OleDbCommand
        Me.cnTmp = New System.Data.OleDb.OleDbConnection
        Me.OleDbDeleteCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand17 = New System.Data.OleDb.OleDbCommand
        Me.pnlMask = New System.Windows.Forms.Panel
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand21 = New System.Data.OleDb.OleDbCommand
        Me.cnCourseRateA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand21 = New System.Data.OleDb.OleDbCommand
        Me.daCourseRateA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand22 = New System.Data.OleDb.OleDbCommand
        Me.cnInitA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand22 = New System.Data.OleDb.OleDbCommand
        Me.daInitA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand23 = New System.Data.OleDb.OleDbCommand
        Me.cnPlayInfoA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand23 = New System.Data.OleDb.OleDbCommand
        Me.daPlayinfoA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand24 = New System.Data.OleDb.OleDbCommand
        Me.cnCompeParamA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand24 = New System.Data.OleDb.OleDbCommand
        Me.daCompeParamA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand25 = New System.Data.OleDb.OleDbCommand
        Me.cnCourseInfoA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand25 = New System.Data.OleDb.OleDbCommand
        Me.daCourseInfoA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand26 = New System.Data.OleDb.OleDbCommand
        Me.cnMeiboA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand26 = New System.Data.OleDb.OleDbCommand
        Me.daMeiboA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand27 = New System.Data.OleDb.OleDbCommand
        Me.cnPlayNameA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand27 = New System.Data.OleDb.OleDbCommand
        Me.daPlayNameA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand28 = New System.Data.OleDb.OleDbCommand
        Me.cnPlayDetailA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand28 = New System.Data.OleDb.OleDbCommand
        Me.daPlayDetailA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand29 = New System.Data.OleDb.OleDbCommand
        Me.cnPlayDataA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand29 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand29 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand29 = New System.Data.OleDb.OleDbCommand
        Me.daPlayPatA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand30 = New System.Data.OleDb.OleDbCommand
        Me.cnPlayScA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand30 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand30 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand30 = New System.Data.OleDb.OleDbCommand
        Me.daPlayScA = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand31 = New System.Data.OleDb.OleDbCommand
        Me.cnClubParA = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand31 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand31 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand31 = New System.Data.OleDb.OleDbCommand
        Me.daClubParA = New System.Data.OleDb.OleDbDataAdapter
        Me.pnlPageMoveLeftRight = New System.Windows.Forms.Panel
        Me.btnMovePageUp = New System.Windows.Forms.Button
        Me.btnMovePageDown = New System.Windows.Forms.Button
        Me.pnlPageMoveUpDown = New System.Windows.Forms.Panel
        Me.pnlPageMove = New System.Windows.Forms.Panel
        Me.ToolTipS = New System.Windows.Forms.ToolTip(Me.components)
        Me.DsRalvaNia1 = New RalvaNia.dsRalvaNia
        Me.dvCourseInfo = New System.Data.DataView
        Me.dvMeibo = New System.Data.DataView
        Me.dvPlayInfo = New System.Data.DataView
        Me.dvPlayName = New System.Data.DataView
        Me.tabRalvaNia.SuspendLayout()
        Me.tpgScore.SuspendLayout()
        Me.pnlScorePage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlSwingMemo.SuspendLayout()
        Me.pnlBlankCard.SuspendLayout()
        CType(Me.dgrdBlankCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlScDgrdCtrl.SuspendLayout()
        Me.pnlScCompe.SuspendLayout()
        CType(Me.dgrdPlayName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlScMemo.SuspendLayout()
        Me.pnlScPlayerCmb.SuspendLayout()
        Me.pnlScHead.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.pnlMovePlayInfo.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.pnlScData.SuspendLayout()
        Me.pnlScPt0.SuspendLayout()
        Me.pnlHallNo10.SuspendLayout()
        Me.pnlHallNo1.SuspendLayout()
        Me.pnlScDetail.SuspendLayout()
        Me.pnlDtNo1.SuspendLayout()
        Me.pnlDtNo10.SuspendLayout()
        Me.pnlScGreenAndCourse.SuspendLayout()
        Me.pnlScPlayTee.SuspendLayout()
        Me.pnlScGreen.SuspendLayout()
        Me.pnlScCoPlayer.SuspendLayout()
        Me.pnlScSoftKB.SuspendLayout()
        Me.pnlScKbValue.SuspendLayout()
        Me.pnlScCondition.SuspendLayout()
        Me.pnlSelfHalf.SuspendLayout()
        Me.pnlWether.SuspendLayout()
        Me.pnlMoney.SuspendLayout()
        Me.pnlPlayInfoRead.SuspendLayout()
        Me.pnlScSortClub.SuspendLayout()
        CType(Me.nudShowClubYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgrdPlayInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlJGARate.SuspendLayout()
        Me.pnlScClubName.SuspendLayout()
        Me.pnlScOutInName.SuspendLayout()
        Me.pnlScPlayDate.SuspendLayout()
        Me.tpgStatics.SuspendLayout()
        Me.pnlStAnalize.SuspendLayout()
        Me.pnlStAsgRoundN.SuspendLayout()
        Me.pnlStAsgPar345.SuspendLayout()
        Me.pnlStAsgPutt.SuspendLayout()
        Me.pnlStAsgFwyKp.SuspendLayout()
        Me.pnlStAsg2Putt.SuspendLayout()
        Me.pnlStAsgParOn.SuspendLayout()
        Me.pnlStAsgBirdy.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pnlAnlzZoom.SuspendLayout()
        Me.pnlStAvrgGraph.SuspendLayout()
        Me.pnlStAvrgZoom.SuspendLayout()
        Me.pnlStAvrgGrphSel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlStAvrgKikan.SuspendLayout()
        CType(Me.dgrdStAvrgScore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStAvrg.SuspendLayout()
        Me.pnlStGraph.SuspendLayout()
        Me.pnlStZoom.SuspendLayout()
        Me.pnlStStrokeTitle.SuspendLayout()
        Me.pnlStPuttTitle.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.dgrdStatics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStHeader.SuspendLayout()
        Me.pnlStScrAvrg.SuspendLayout()
        Me.pnlStKikan.SuspendLayout()
        CType(Me.nudStFromYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStKijitu.SuspendLayout()
        Me.pnlStHyouGraph.SuspendLayout()
        Me.tpgMeibo.SuspendLayout()
        Me.pnlCompeGrpList.SuspendLayout()
        CType(Me.dgrdCompeGrpList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMeiboDgrd.SuspendLayout()
        Me.pnlMeiboDgrdOrder.SuspendLayout()
        CType(Me.dgrdMeibo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMeiboDgrdControl.SuspendLayout()
        Me.pnlKikan.SuspendLayout()
        CType(Me.nudMbDgrdYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.pnlCompeGrp.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.pnlTourokuMemberN.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pnlMeiboName.SuspendLayout()
        Me.pnlMeiboSexHdcp.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.pnlMeiboSyousai.SuspendLayout()
        Me.tpgCourse.SuspendLayout()
        Me.pnlCourcePage.SuspendLayout()
        Me.pnlCiClubName.SuspendLayout()
        Me.pnlCiClubDataXport.SuspendLayout()
        Me.pnlCiRateTitle.SuspendLayout()
        Me.pnlCiParHdcp1.SuspendLayout()
        Me.pnlCourseNameC2.SuspendLayout()
        Me.pnlCourseNameC1.SuspendLayout()
        Me.pnlHallNo10To18.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlHallNo1To9.SuspendLayout()
        Me.pnlCiClubInfo.SuspendLayout()
        Me.pnlCiRate.SuspendLayout()
        Me.gbxRateShift.SuspendLayout()
        Me.pnlSlpG2Course.SuspendLayout()
        Me.pnlSlpGreen2.SuspendLayout()
        Me.pnlSlpG1Course.SuspendLayout()
        Me.pnlSlpGreen.SuspendLayout()
        Me.pnlRateG2Course.SuspendLayout()
        Me.pnlRateGreen2.SuspendLayout()
        Me.pnlRateG1Course.SuspendLayout()
        Me.pnlRateGreen.SuspendLayout()
        Me.pnlCiParHdcp2.SuspendLayout()
        Me.pnlCiYard.SuspendLayout()
        Me.gbxYardShift.SuspendLayout()
        Me.pnlYrdCourse.SuspendLayout()
        Me.pnlYardG2C3HallNo.SuspendLayout()
        Me.pnlYardG2C2HallNo10To18.SuspendLayout()
        Me.pnlYardG1C3HallNo.SuspendLayout()
        Me.pnlYardG1C2HallNo10To18.SuspendLayout()
        Me.pnlYard2.SuspendLayout()
        Me.pnlYardTotalG2.SuspendLayout()
        Me.pnlYard1.SuspendLayout()
        Me.pnlYardTotalG1.SuspendLayout()
        Me.pnlYardG1C2HallNo1To9.SuspendLayout()
        Me.pnlYardG2C2HallNo1To9.SuspendLayout()
        Me.pnlCiHallGreen.SuspendLayout()
        Me.pnlOneGreenName.SuspendLayout()
        Me.pnlTwoGreenName.SuspendLayout()
        Me.pnlOneGreenGrass.SuspendLayout()
        Me.pnlClubKensaku.SuspendLayout()
        Me.tpgInit.SuspendLayout()
        Me.pnlInitPage.SuspendLayout()
        Me.pnlIniScoreColor.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.pnlInitScoreCard.SuspendLayout()
        Me.pnlIniMemoSize.SuspendLayout()
        Me.pnlInitOption.SuspendLayout()
        Me.pnlInitTeeName.SuspendLayout()
        Me.tpgDB.SuspendLayout()
        Me.pnlDBPage.SuspendLayout()
        Me.pnlDB1.SuspendLayout()
        Me.pnlDB2.SuspendLayout()
        Me.pnlDbScCiData.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlDbScoreDelete.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.pnlDBEndData.SuspendLayout()
        Me.tpgHelp.SuspendLayout()
        Me.tpgEnd.SuspendLayout()
        Me.pnlEnd.SuspendLayout()
        Me.gbxDevelopComon.SuspendLayout()
        Me.pnlDebug.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgrdDebug, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMask.SuspendLayout()
        Me.pnlPageMoveLeftRight.SuspendLayout()
        Me.pnlPageMoveUpDown.SuspendLayout()
        Me.pnlPageMove.SuspendLayout()
        CType(Me.DsRalvaNia1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvCourseInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvMeibo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvPlayInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvPlayName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabRalvaNia
        '
        Me.tabRalvaNia.Controls.Add(Me.tpgScore)
        Me.tabRalvaNia.Controls.Add(Me.tpgStatics)
        Me.tabRalvaNia.Controls.Add(Me.tpgMeibo)
        Me.tabRalvaNia.Controls.Add(Me.tpgCourse)
        Me.tabRalvaNia.Controls.Add(Me.tpgInit)
        Me.tabRalvaNia.Controls.Add(Me.tpgDB)
        Me.tabRalvaNia.Controls.Add(Me.tpgHelp)
        Me.tabRalvaNia.Controls.Add(Me.tpgEnd)
        Me.tabRalvaNia.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabRalvaNia.HotTrack = True
        Me.tabRalvaNia.ItemSize = New System.Drawing.Size(80, 25)
        Me.tabRalvaNia.Location = New System.Drawing.Point(20, 0)
        Me.tabRalvaNia.Name = "tabRalvaNia"
        Me.tabRalvaNia.SelectedIndex = 0
        Me.tabRalvaNia.Size = New System.Drawing.Size(1181, 853)
        Me.tabRalvaNia.TabIndex = 0
        Me.tabRalvaNia.TabStop = False
        '
        'tpgScore
        '
        Me.tpgScore.BackColor = System.Drawing.Color.Silver
        Me.tpgScore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpgScore.Controls.Add(Me.pnlScorePage)
        Me.tpgScore.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tpgScore.ForeColor = System.Drawing.Color.Black
        Me.tpgScore.Location = New System.Drawing.Point(4, 29)
        Me.tpgScore.Margin = New System.Windows.Forms.Padding(0)
        Me.tpgScore.Name = "tpgScore"
        Me.tpgScore.Size = New System.Drawing.Size(1173, 820)
        Me.tpgScore.TabIndex = 1
        Me.tpgScore.Text = " スコアカード"
        '
        'pnlScorePage
        '
        Me.pnlScorePage.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlScorePage.Controls.Add(Me.lblJyusyouMei)
        Me.pnlScorePage.Controls.Add(Me.btnCmpJyusyou)
        Me.pnlScorePage.Controls.Add(Me.CheckBox1)
        Me.pnlScorePage.Controls.Add(Me.lblCmpJyusyou)
        Me.pnlScorePage.Controls.Add(Me.GroupBox2)
        Me.pnlScorePage.Controls.Add(Me.pnlSwingMemo)
        Me.pnlScorePage.Controls.Add(Me.btnOpenBlankCard)
        Me.pnlScorePage.Controls.Add(Me.lblScSortClub)
        Me.pnlScorePage.Controls.Add(Me.pnlBlankCard)
        Me.pnlScorePage.Controls.Add(Me.lblCompactSampleMsg)
        Me.pnlScorePage.Controls.Add(Me.pnlScDgrdCtrl)
        Me.pnlScorePage.Controls.Add(Me.lblScPageTitle)
        Me.pnlScorePage.Controls.Add(Me.pnlScMemo)
        Me.pnlScorePage.Controls.Add(Me.pnlScPlayerCmb)
        Me.pnlScorePage.Controls.Add(Me.pnlScHead)
        Me.pnlScorePage.Controls.Add(Me.Panel18)
        Me.pnlScorePage.Controls.Add(Me.pnlMovePlayInfo)
        Me.pnlScorePage.Controls.Add(Me.Panel13)
        Me.pnlScorePage.Controls.Add(Me.pnlScData)
        Me.pnlScorePage.Controls.Add(Me.btnPlayInfoInputCancel)
        Me.pnlScorePage.Controls.Add(Me.pnlScGreenAndCourse)
        Me.pnlScorePage.Controls.Add(Me.pnlScSoftKB)
        Me.pnlScorePage.Controls.Add(Me.pnlScCondition)
        Me.pnlScorePage.Controls.Add(Me.btnPlayDataUpdateMain)
        Me.pnlScorePage.Controls.Add(Me.pnlPlayInfoRead)
        Me.pnlScorePage.Controls.Add(Me.pnlJGARate)
        Me.pnlScorePage.Controls.Add(Me.pnlScClubName)
        Me.pnlScorePage.Controls.Add(Me.lblScWarning)
        Me.pnlScorePage.Controls.Add(Me.pnlScOutInName)
        Me.pnlScorePage.Controls.Add(Me.pnlScPlayDate)
        Me.pnlScorePage.Controls.Add(Me.btnScOldClubNameToNewName)
        Me.pnlScorePage.Controls.Add(Me.lblPlayInfoUpdateState)
        Me.pnlScorePage.Controls.Add(Me.lblScCompeWarning)
        Me.pnlScorePage.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlScorePage.Location = New System.Drawing.Point(0, 0)
        Me.pnlScorePage.Name = "pnlScorePage"
        Me.pnlScorePage.Size = New System.Drawing.Size(1160, 815)
        Me.pnlScorePage.TabIndex = 287
        '
        'lblJyusyouMei
        '
        Me.lblJyusyouMei.AutoSize = True
        Me.lblJyusyouMei.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJyusyouMei.Location = New System.Drawing.Point(851, 331)
        Me.lblJyusyouMei.Name = "lblJyusyouMei"
        Me.lblJyusyouMei.Size = New System.Drawing.Size(86, 12)
        Me.lblJyusyouMei.TabIndex = 300
        Me.lblJyusyouMei.Text = "受賞内容を入力"
        '
        'btnCmpJyusyou
        '
        Me.btnCmpJyusyou.BackColor = System.Drawing.Color.LightCyan
        Me.btnCmpJyusyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCmpJyusyou.ForeColor = System.Drawing.Color.Black
        Me.btnCmpJyusyou.Location = New System.Drawing.Point(858, 353)
        Me.btnCmpJyusyou.Name = "btnCmpJyusyou"
        Me.btnCmpJyusyou.Size = New System.Drawing.Size(93, 21)
        Me.btnCmpJyusyou.TabIndex = 299
        Me.btnCmpJyusyou.Text = "受賞を設定"
        Me.btnCmpJyusyou.UseVisualStyleBackColor = False
        Me.btnCmpJyusyou.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.BackColor = System.Drawing.Color.LightCyan
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.CheckBox1.FlatAppearance.BorderSize = 5
        Me.CheckBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(1064, 341)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(34, 22)
        Me.CheckBox1.TabIndex = 298
        Me.CheckBox1.Text = "zz"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'lblCmpJyusyou
        '
        Me.lblCmpJyusyou.BackColor = System.Drawing.Color.LightCyan
        Me.lblCmpJyusyou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCmpJyusyou.Enabled = False
        Me.lblCmpJyusyou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCmpJyusyou.Location = New System.Drawing.Point(1079, 366)
        Me.lblCmpJyusyou.Name = "lblCmpJyusyou"
        Me.lblCmpJyusyou.Size = New System.Drawing.Size(42, 15)
        Me.lblCmpJyusyou.TabIndex = 297
        Me.lblCmpJyusyou.Text = "zzz"
        Me.lblCmpJyusyou.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtDelAllPlayDataForSmpTo)
        Me.GroupBox2.Controls.Add(Me.btnDelAllPlayDataForSmp)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtDelAllPlayDataForSmpFrom)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(529, 752)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(338, 47)
        Me.GroupBox2.TabIndex = 296
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "プレイデータを削除"
        Me.GroupBox2.Visible = False
        '
        'txtDelAllPlayDataForSmpTo
        '
        Me.txtDelAllPlayDataForSmpTo.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDelAllPlayDataForSmpTo.Location = New System.Drawing.Point(98, 18)
        Me.txtDelAllPlayDataForSmpTo.Name = "txtDelAllPlayDataForSmpTo"
        Me.txtDelAllPlayDataForSmpTo.Size = New System.Drawing.Size(42, 21)
        Me.txtDelAllPlayDataForSmpTo.TabIndex = 8
        Me.txtDelAllPlayDataForSmpTo.TabStop = False
        Me.txtDelAllPlayDataForSmpTo.Text = "2015"
        Me.txtDelAllPlayDataForSmpTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnDelAllPlayDataForSmp
        '
        Me.btnDelAllPlayDataForSmp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDelAllPlayDataForSmp.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelAllPlayDataForSmp.Location = New System.Drawing.Point(250, 17)
        Me.btnDelAllPlayDataForSmp.Name = "btnDelAllPlayDataForSmp"
        Me.btnDelAllPlayDataForSmp.Size = New System.Drawing.Size(74, 24)
        Me.btnDelAllPlayDataForSmp.TabIndex = 5
        Me.btnDelAllPlayDataForSmp.TabStop = False
        Me.btnDelAllPlayDataForSmp.Text = "全て削除"
        Me.btnDelAllPlayDataForSmp.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(147, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "年のプレイデータを"
        '
        'txtDelAllPlayDataForSmpFrom
        '
        Me.txtDelAllPlayDataForSmpFrom.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDelAllPlayDataForSmpFrom.Location = New System.Drawing.Point(15, 19)
        Me.txtDelAllPlayDataForSmpFrom.Name = "txtDelAllPlayDataForSmpFrom"
        Me.txtDelAllPlayDataForSmpFrom.Size = New System.Drawing.Size(42, 21)
        Me.txtDelAllPlayDataForSmpFrom.TabIndex = 6
        Me.txtDelAllPlayDataForSmpFrom.TabStop = False
        Me.txtDelAllPlayDataForSmpFrom.Text = "2010"
        Me.txtDelAllPlayDataForSmpFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(65, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "から"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlSwingMemo
        '
        Me.pnlSwingMemo.Controls.Add(Me.btnSwingMemoDelete)
        Me.pnlSwingMemo.Controls.Add(Me.btnSwingMemoClose)
        Me.pnlSwingMemo.Controls.Add(Me.btnSwingMemoSave)
        Me.pnlSwingMemo.Controls.Add(Me.txtSwingMemo)
        Me.pnlSwingMemo.Controls.Add(Me.lblSwingMemoTitle)
        Me.pnlSwingMemo.Location = New System.Drawing.Point(5, 749)
        Me.pnlSwingMemo.Name = "pnlSwingMemo"
        Me.pnlSwingMemo.Size = New System.Drawing.Size(506, 59)
        Me.pnlSwingMemo.TabIndex = 295
        '
        'btnSwingMemoDelete
        '
        Me.btnSwingMemoDelete.BackColor = System.Drawing.Color.LightGray
        Me.btnSwingMemoDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSwingMemoDelete.ForeColor = System.Drawing.Color.Black
        Me.btnSwingMemoDelete.Location = New System.Drawing.Point(266, 19)
        Me.btnSwingMemoDelete.Name = "btnSwingMemoDelete"
        Me.btnSwingMemoDelete.Size = New System.Drawing.Size(61, 22)
        Me.btnSwingMemoDelete.TabIndex = 64
        Me.btnSwingMemoDelete.TabStop = False
        Me.btnSwingMemoDelete.Text = "削 除"
        Me.btnSwingMemoDelete.UseVisualStyleBackColor = False
        '
        'btnSwingMemoClose
        '
        Me.btnSwingMemoClose.BackColor = System.Drawing.Color.DarkOrange
        Me.btnSwingMemoClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSwingMemoClose.ForeColor = System.Drawing.Color.Black
        Me.btnSwingMemoClose.Location = New System.Drawing.Point(435, 18)
        Me.btnSwingMemoClose.Name = "btnSwingMemoClose"
        Me.btnSwingMemoClose.Size = New System.Drawing.Size(68, 22)
        Me.btnSwingMemoClose.TabIndex = 63
        Me.btnSwingMemoClose.TabStop = False
        Me.btnSwingMemoClose.Text = "閉じる"
        Me.btnSwingMemoClose.UseVisualStyleBackColor = False
        '
        'btnSwingMemoSave
        '
        Me.btnSwingMemoSave.BackColor = System.Drawing.Color.LightCyan
        Me.btnSwingMemoSave.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSwingMemoSave.ForeColor = System.Drawing.Color.Black
        Me.btnSwingMemoSave.Location = New System.Drawing.Point(355, 19)
        Me.btnSwingMemoSave.Name = "btnSwingMemoSave"
        Me.btnSwingMemoSave.Size = New System.Drawing.Size(60, 22)
        Me.btnSwingMemoSave.TabIndex = 62
        Me.btnSwingMemoSave.TabStop = False
        Me.btnSwingMemoSave.Text = "保 存"
        Me.btnSwingMemoSave.UseVisualStyleBackColor = False
        '
        'txtSwingMemo
        '
        Me.txtSwingMemo.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSwingMemo.Location = New System.Drawing.Point(17, 37)
        Me.txtSwingMemo.Multiline = True
        Me.txtSwingMemo.Name = "txtSwingMemo"
        Me.txtSwingMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSwingMemo.Size = New System.Drawing.Size(100, 19)
        Me.txtSwingMemo.TabIndex = 61
        Me.txtSwingMemo.TabStop = False
        '
        'lblSwingMemoTitle
        '
        Me.lblSwingMemoTitle.AutoSize = True
        Me.lblSwingMemoTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblSwingMemoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSwingMemoTitle.ForeColor = System.Drawing.Color.Black
        Me.lblSwingMemoTitle.Location = New System.Drawing.Point(55, 20)
        Me.lblSwingMemoTitle.Name = "lblSwingMemoTitle"
        Me.lblSwingMemoTitle.Size = New System.Drawing.Size(161, 16)
        Me.lblSwingMemoTitle.TabIndex = 60
        Me.lblSwingMemoTitle.Text = "スウィング　メモ帳"
        '
        'btnOpenBlankCard
        '
        Me.btnOpenBlankCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOpenBlankCard.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnOpenBlankCard.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnOpenBlankCard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnOpenBlankCard.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOpenBlankCard.ForeColor = System.Drawing.Color.Black
        Me.btnOpenBlankCard.Location = New System.Drawing.Point(761, 4)
        Me.btnOpenBlankCard.Name = "btnOpenBlankCard"
        Me.btnOpenBlankCard.Size = New System.Drawing.Size(106, 21)
        Me.btnOpenBlankCard.TabIndex = 294
        Me.btnOpenBlankCard.TabStop = False
        Me.btnOpenBlankCard.Text = "空白カード印刷"
        Me.btnOpenBlankCard.UseVisualStyleBackColor = False
        '
        'lblScSortClub
        '
        Me.lblScSortClub.BackColor = System.Drawing.Color.Honeydew
        Me.lblScSortClub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScSortClub.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScSortClub.Location = New System.Drawing.Point(1076, 400)
        Me.lblScSortClub.Name = "lblScSortClub"
        Me.lblScSortClub.Size = New System.Drawing.Size(39, 17)
        Me.lblScSortClub.TabIndex = 44
        Me.lblScSortClub.Text = "検索"
        Me.lblScSortClub.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblScSortClub.Visible = False
        '
        'pnlBlankCard
        '
        Me.pnlBlankCard.BackColor = System.Drawing.Color.White
        Me.pnlBlankCard.Controls.Add(Me.chkBlankCard27)
        Me.pnlBlankCard.Controls.Add(Me.Label1)
        Me.pnlBlankCard.Controls.Add(Me.btnCloseBlankCard)
        Me.pnlBlankCard.Controls.Add(Me.btnInsatuBlankCard)
        Me.pnlBlankCard.Controls.Add(Me.dgrdBlankCard)
        Me.pnlBlankCard.Location = New System.Drawing.Point(1, 688)
        Me.pnlBlankCard.Name = "pnlBlankCard"
        Me.pnlBlankCard.Size = New System.Drawing.Size(991, 58)
        Me.pnlBlankCard.TabIndex = 293
        '
        'chkBlankCard27
        '
        Me.chkBlankCard27.BackColor = System.Drawing.Color.Honeydew
        Me.chkBlankCard27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkBlankCard27.ForeColor = System.Drawing.Color.Black
        Me.chkBlankCard27.Location = New System.Drawing.Point(235, 10)
        Me.chkBlankCard27.Name = "chkBlankCard27"
        Me.chkBlankCard27.Size = New System.Drawing.Size(81, 20)
        Me.chkBlankCard27.TabIndex = 285
        Me.chkBlankCard27.TabStop = False
        Me.chkBlankCard27.Text = "27ホール"
        Me.chkBlankCard27.UseVisualStyleBackColor = False
        Me.chkBlankCard27.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(17, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 15)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "オプションスコア記入用"
        '
        'btnCloseBlankCard
        '
        Me.btnCloseBlankCard.BackColor = System.Drawing.Color.DarkOrange
        Me.btnCloseBlankCard.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCloseBlankCard.ForeColor = System.Drawing.Color.Black
        Me.btnCloseBlankCard.Location = New System.Drawing.Point(553, 7)
        Me.btnCloseBlankCard.Name = "btnCloseBlankCard"
        Me.btnCloseBlankCard.Size = New System.Drawing.Size(68, 23)
        Me.btnCloseBlankCard.TabIndex = 58
        Me.btnCloseBlankCard.TabStop = False
        Me.btnCloseBlankCard.Text = "閉じる"
        Me.btnCloseBlankCard.UseVisualStyleBackColor = False
        '
        'btnInsatuBlankCard
        '
        Me.btnInsatuBlankCard.BackColor = System.Drawing.Color.DarkGreen
        Me.btnInsatuBlankCard.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnInsatuBlankCard.ForeColor = System.Drawing.Color.White
        Me.btnInsatuBlankCard.Location = New System.Drawing.Point(413, 7)
        Me.btnInsatuBlankCard.Name = "btnInsatuBlankCard"
        Me.btnInsatuBlankCard.Size = New System.Drawing.Size(98, 23)
        Me.btnInsatuBlankCard.TabIndex = 57
        Me.btnInsatuBlankCard.TabStop = False
        Me.btnInsatuBlankCard.Text = "印　刷"
        Me.btnInsatuBlankCard.UseVisualStyleBackColor = False
        '
        'dgrdBlankCard
        '
        Me.dgrdBlankCard.CaptionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgrdBlankCard.CaptionFont = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdBlankCard.CaptionVisible = False
        Me.dgrdBlankCard.DataMember = ""
        Me.dgrdBlankCard.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdBlankCard.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgrdBlankCard.HeaderFont = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdBlankCard.HeaderForeColor = System.Drawing.Color.White
        Me.dgrdBlankCard.Location = New System.Drawing.Point(8, 44)
        Me.dgrdBlankCard.Name = "dgrdBlankCard"
        Me.dgrdBlankCard.Size = New System.Drawing.Size(876, 10)
        Me.dgrdBlankCard.TabIndex = 56
        '
        'lblCompactSampleMsg
        '
        Me.lblCompactSampleMsg.AutoSize = True
        Me.lblCompactSampleMsg.BackColor = System.Drawing.Color.White
        Me.lblCompactSampleMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCompactSampleMsg.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblCompactSampleMsg.Location = New System.Drawing.Point(775, 368)
        Me.lblCompactSampleMsg.Name = "lblCompactSampleMsg"
        Me.lblCompactSampleMsg.Size = New System.Drawing.Size(33, 12)
        Me.lblCompactSampleMsg.TabIndex = 292
        Me.lblCompactSampleMsg.Text = " MSG"
        Me.lblCompactSampleMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCompactSampleMsg.Visible = False
        '
        'pnlScDgrdCtrl
        '
        Me.pnlScDgrdCtrl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlScDgrdCtrl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlScDgrdCtrl.Controls.Add(Me.btnCnvCsvToScore)
        Me.pnlScDgrdCtrl.Controls.Add(Me.lblCompeOICourse)
        Me.pnlScDgrdCtrl.Controls.Add(Me.btnScPeriaSetColParam)
        Me.pnlScDgrdCtrl.Controls.Add(Me.chkScSetCompe)
        Me.pnlScDgrdCtrl.Controls.Add(Me.pnlScCompe)
        Me.pnlScDgrdCtrl.Controls.Add(Me.chkShowAllScore)
        Me.pnlScDgrdCtrl.Controls.Add(Me.btnScInsatuScore)
        Me.pnlScDgrdCtrl.Controls.Add(Me.btnScDeleteScore)
        Me.pnlScDgrdCtrl.Controls.Add(Me.dgrdPlayName)
        Me.pnlScDgrdCtrl.Controls.Add(Me.btnPlayDataUpdate)
        Me.pnlScDgrdCtrl.Controls.Add(Me.btnScDgrdShiftR)
        Me.pnlScDgrdCtrl.Controls.Add(Me.btnScDgrdShiftL)
        Me.pnlScDgrdCtrl.Location = New System.Drawing.Point(0, 599)
        Me.pnlScDgrdCtrl.Name = "pnlScDgrdCtrl"
        Me.pnlScDgrdCtrl.Size = New System.Drawing.Size(992, 85)
        Me.pnlScDgrdCtrl.TabIndex = 274
        '
        'btnCnvCsvToScore
        '
        Me.btnCnvCsvToScore.BackColor = System.Drawing.Color.LightCyan
        Me.btnCnvCsvToScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCnvCsvToScore.ForeColor = System.Drawing.Color.Black
        Me.btnCnvCsvToScore.Location = New System.Drawing.Point(750, 5)
        Me.btnCnvCsvToScore.Name = "btnCnvCsvToScore"
        Me.btnCnvCsvToScore.Size = New System.Drawing.Size(78, 23)
        Me.btnCnvCsvToScore.TabIndex = 107
        Me.btnCnvCsvToScore.TabStop = False
        Me.btnCnvCsvToScore.Text = "CSV 入力"
        Me.btnCnvCsvToScore.UseVisualStyleBackColor = False
        '
        'lblCompeOICourse
        '
        Me.lblCompeOICourse.AutoSize = True
        Me.lblCompeOICourse.BackColor = System.Drawing.Color.White
        Me.lblCompeOICourse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCompeOICourse.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCompeOICourse.ForeColor = System.Drawing.Color.Black
        Me.lblCompeOICourse.Location = New System.Drawing.Point(887, 7)
        Me.lblCompeOICourse.Name = "lblCompeOICourse"
        Me.lblCompeOICourse.Size = New System.Drawing.Size(2, 16)
        Me.lblCompeOICourse.TabIndex = 106
        Me.lblCompeOICourse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCompeOICourse.Visible = False
        '
        'btnScPeriaSetColParam
        '
        Me.btnScPeriaSetColParam.BackColor = System.Drawing.Color.DarkGreen
        Me.btnScPeriaSetColParam.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScPeriaSetColParam.ForeColor = System.Drawing.Color.White
        Me.btnScPeriaSetColParam.Location = New System.Drawing.Point(423, 4)
        Me.btnScPeriaSetColParam.Name = "btnScPeriaSetColParam"
        Me.btnScPeriaSetColParam.Size = New System.Drawing.Size(105, 23)
        Me.btnScPeriaSetColParam.TabIndex = 43
        Me.btnScPeriaSetColParam.TabStop = False
        Me.btnScPeriaSetColParam.Text = "表示項目設定"
        Me.btnScPeriaSetColParam.UseVisualStyleBackColor = False
        '
        'chkScSetCompe
        '
        Me.chkScSetCompe.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkScSetCompe.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkScSetCompe.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkScSetCompe.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkScSetCompe.ForeColor = System.Drawing.Color.Black
        Me.chkScSetCompe.Location = New System.Drawing.Point(5, 4)
        Me.chkScSetCompe.Name = "chkScSetCompe"
        Me.chkScSetCompe.Size = New System.Drawing.Size(70, 22)
        Me.chkScSetCompe.TabIndex = 29
        Me.chkScSetCompe.TabStop = False
        Me.chkScSetCompe.Text = "コンペ設定"
        Me.chkScSetCompe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkScSetCompe.UseVisualStyleBackColor = False
        '
        'pnlScCompe
        '
        Me.pnlScCompe.BackColor = System.Drawing.Color.White
        Me.pnlScCompe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlScCompe.Controls.Add(Me.btnScCompeHdcp)
        Me.pnlScCompe.Location = New System.Drawing.Point(90, 2)
        Me.pnlScCompe.Name = "pnlScCompe"
        Me.pnlScCompe.Size = New System.Drawing.Size(109, 28)
        Me.pnlScCompe.TabIndex = 28
        '
        'btnScCompeHdcp
        '
        Me.btnScCompeHdcp.BackColor = System.Drawing.Color.DarkGreen
        Me.btnScCompeHdcp.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnScCompeHdcp.ForeColor = System.Drawing.Color.White
        Me.btnScCompeHdcp.Location = New System.Drawing.Point(-1, 0)
        Me.btnScCompeHdcp.Name = "btnScCompeHdcp"
        Me.btnScCompeHdcp.Size = New System.Drawing.Size(105, 23)
        Me.btnScCompeHdcp.TabIndex = 2
        Me.btnScCompeHdcp.TabStop = False
        Me.btnScCompeHdcp.Text = "競技方式設定"
        Me.btnScCompeHdcp.UseVisualStyleBackColor = False
        '
        'chkShowAllScore
        '
        Me.chkShowAllScore.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowAllScore.BackColor = System.Drawing.Color.LightCyan
        Me.chkShowAllScore.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.chkShowAllScore.FlatAppearance.BorderSize = 5
        Me.chkShowAllScore.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkShowAllScore.ForeColor = System.Drawing.Color.Black
        Me.chkShowAllScore.Location = New System.Drawing.Point(334, 4)
        Me.chkShowAllScore.Name = "chkShowAllScore"
        Me.chkShowAllScore.Size = New System.Drawing.Size(78, 22)
        Me.chkShowAllScore.TabIndex = 27
        Me.chkShowAllScore.TabStop = False
        Me.chkShowAllScore.Text = "表示拡大"
        Me.chkShowAllScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowAllScore.UseVisualStyleBackColor = False
        '
        'btnScInsatuScore
        '
        Me.btnScInsatuScore.BackColor = System.Drawing.Color.LightCyan
        Me.btnScInsatuScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScInsatuScore.ForeColor = System.Drawing.Color.Black
        Me.btnScInsatuScore.Location = New System.Drawing.Point(534, 4)
        Me.btnScInsatuScore.Name = "btnScInsatuScore"
        Me.btnScInsatuScore.Size = New System.Drawing.Size(105, 23)
        Me.btnScInsatuScore.TabIndex = 19
        Me.btnScInsatuScore.TabStop = False
        Me.btnScInsatuScore.Text = "印刷 /CSV"
        Me.btnScInsatuScore.UseVisualStyleBackColor = False
        '
        'btnScDeleteScore
        '
        Me.btnScDeleteScore.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnScDeleteScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnScDeleteScore.ForeColor = System.Drawing.Color.Black
        Me.btnScDeleteScore.Location = New System.Drawing.Point(646, 6)
        Me.btnScDeleteScore.Name = "btnScDeleteScore"
        Me.btnScDeleteScore.Size = New System.Drawing.Size(85, 20)
        Me.btnScDeleteScore.TabIndex = 17
        Me.btnScDeleteScore.TabStop = False
        Me.btnScDeleteScore.Text = "スコア削除"
        Me.btnScDeleteScore.UseVisualStyleBackColor = False
        '
        'dgrdPlayName
        '
        Me.dgrdPlayName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgrdPlayName.CaptionBackColor = System.Drawing.SystemColors.Control
        Me.dgrdPlayName.CaptionFont = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdPlayName.CaptionForeColor = System.Drawing.Color.Black
        Me.dgrdPlayName.CaptionVisible = False
        Me.dgrdPlayName.DataMember = ""
        Me.dgrdPlayName.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.dgrdPlayName.GridLineColor = System.Drawing.Color.Silver
    End Sub
#End Region

End Class
