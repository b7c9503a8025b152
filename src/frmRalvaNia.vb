' Declares part of a Windows Forms form as Friend WithEvents fields. These cover its labels,
' buttons, text boxes, check boxes, combo boxes and panels, plus OLE DB connections, select,
' insert, update and delete commands, and data adapters grouped by a shared name or number.
' Because the fields are WithEvents, any Handles clause in the class stays bound to whatever
' object is currently assigned to the field. Option Compare Text applies only to this file, and it
' makes the =, <> and Like string comparisons here ignore case, using the culture's text sort
' order.
Option Compare Text

Imports System.Drawing.Printing
Imports System.Data.Odbc
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls, not only this form.
    ''' Assigning a new object to a WithEvents field moves Handles-bound handlers from the old
    ''' object to the new one.
    ''' </summary>
    Friend WithEvents lblDBWarn3 As System.Windows.Forms.Label
    Friend WithEvents btnReadBackUpData As System.Windows.Forms.Button
    Friend WithEvents btnDataOption As System.Windows.Forms.Button
    Friend WithEvents lblDBWarn4 As System.Windows.Forms.Label
    Friend WithEvents txtAvgParonPutt As System.Windows.Forms.TextBox
    Friend WithEvents btnPlayDataUpdateMain As System.Windows.Forms.Button
    Friend WithEvents lblDetalOption As System.Windows.Forms.Label
    Friend WithEvents btnCourseInfoUpDate As System.Windows.Forms.Button
    Friend WithEvents lblScWarning As System.Windows.Forms.Label
    Friend WithEvents lblPlayRireki As System.Windows.Forms.Label
    Friend WithEvents btnGFHP As System.Windows.Forms.Button
    Friend WithEvents btnGFToiawase As System.Windows.Forms.Button
    Friend WithEvents lblStPlayerName As System.Windows.Forms.Label
    Friend WithEvents lblScPlayTee As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents txtPlaySlopeRate As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The OLE DB types are written fully qualified, so these fields do not depend on the Imports
    ''' above, which bring in printing and ODBC names instead.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand21 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' This connection, the adapter below and the commands numbered 21 share one group name.
    ''' Renaming any of them breaks every Handles clause or statement that refers to the old name.
    ''' </summary>
    Friend WithEvents cnCourseRateA As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand21 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Because the adapter is declared WithEvents, its RowUpdating and RowUpdated events can be
    ''' handled with Handles clauses in this class.
    ''' </summary>
    Friend WithEvents daCourseRateA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents pnlJGARate As System.Windows.Forms.Panel
    Friend WithEvents btnScSaveJGARate As System.Windows.Forms.Button
    Friend WithEvents btnCiSaveJGARate As System.Windows.Forms.Button
    Friend WithEvents txtJGARateName As System.Windows.Forms.TextBox
    Friend WithEvents pnlScPlayTee As System.Windows.Forms.Panel
    Friend WithEvents pnlScPlayDate As System.Windows.Forms.Panel
    Friend WithEvents lblJGARateMemo As System.Windows.Forms.Label
    Friend WithEvents btnIniSettei As System.Windows.Forms.Button
    Friend WithEvents pnlCiRateTitle As System.Windows.Forms.Panel
    Friend WithEvents OleDbSelectCommand22 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Belongs to the group numbered 22 together with daInitA. The same renaming rule applies as
    ''' for the CourseRateA group.
    ''' </summary>
    Friend WithEvents cnInitA As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daInitA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents pnlInitScoreCard As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each check box raises CheckedChanged. A Handles clause on one of these names fires only
    ''' while the field holds the control that was actually clicked.
    ''' </summary>
    Friend WithEvents chkIniCompactSC As System.Windows.Forms.CheckBox
    Friend WithEvents chkIniShowSoftKB As System.Windows.Forms.CheckBox
    Friend WithEvents chkIniNewJgaHDCP As System.Windows.Forms.CheckBox
    Friend WithEvents chkIniScoreSaveMsg As System.Windows.Forms.CheckBox
    Friend WithEvents chkIniScSwitchPlayInfoMemo As System.Windows.Forms.CheckBox
    Friend WithEvents lblIniScrCardSettei As System.Windows.Forms.Label
    Friend WithEvents cmbScPlayerName As System.Windows.Forms.ComboBox
    Friend WithEvents lblScPlayerName As System.Windows.Forms.Label
    Friend WithEvents pnlScOutInName As System.Windows.Forms.Panel
    Friend WithEvents btnScCancelJGARate As System.Windows.Forms.Button
    Friend WithEvents btnStInsatuAll As System.Windows.Forms.Button
    Friend WithEvents btnScInsatuScore As System.Windows.Forms.Button
    Friend WithEvents btnMbInsatuMenber As System.Windows.Forms.Button
    Friend WithEvents pnlEnd As System.Windows.Forms.Panel
    Friend WithEvents lblEndNote As System.Windows.Forms.Label
    Friend WithEvents btnUndoAllData As System.Windows.Forms.Button
    Friend WithEvents btnSaveAndEnd As System.Windows.Forms.Button
    Friend WithEvents btnEndCancel As System.Windows.Forms.Button
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents pnlMeiboSexHdcp As System.Windows.Forms.Panel
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents txtAddYearToAll As System.Windows.Forms.TextBox
    Friend WithEvents btnAddYearToAll As System.Windows.Forms.Button
    Friend WithEvents Label345 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand23 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' VB identifiers ignore case, so cnPlayInfoA here and daPlayinfoA below are distinct only by
    ''' their prefixes, not by the differing capital letter.
    ''' </summary>
    Friend WithEvents cnPlayInfoA As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand23 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand23 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand23 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daPlayinfoA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents chkHalfRound As System.Windows.Forms.CheckBox
    Friend WithEvents chkInStart As System.Windows.Forms.CheckBox
    Friend WithEvents cmbIniDetailN As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbSelectCommand24 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Belongs to the group numbered 24 with daCompeParamA.
    ''' </summary>
    Friend WithEvents cnCompeParamA As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daCompeParamA As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The number in these command names only separates the field names and has no effect at run
    ''' time.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand25 As System.Data.OleDb.OleDbCommand
#End Region


End Class
