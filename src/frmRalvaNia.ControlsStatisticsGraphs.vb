' Declares, for a Windows Forms form, the controls and OleDb commands that its code uses as
' fields: text boxes, panels, a DataGrid, radio buttons, check boxes, buttons, labels, scroll bars
' and two sets of four database commands. Every field is Friend WithEvents, so any code in the
' same assembly can read it. Any method of the class whose Handles clause names a field is wired
' to that field's events automatically, and is rewired whenever the field is given a new object.
' Each field holds Nothing until it is assigned.
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents txtAvgRound As System.Windows.Forms.TextBox
    Friend WithEvents pnlStKikanKijitu As System.Windows.Forms.Panel
    Friend WithEvents pnlStScrAvrg As System.Windows.Forms.Panel
    Friend WithEvents pnlStAvrgKikan As System.Windows.Forms.Panel
    ''' <summary>
    ''' DataGrid here is the older Windows Forms grid, not DataGridView, and it shows rows through
    ''' its DataSource and DataMember properties.
    ''' </summary>
    Friend WithEvents dgrdStAvrgScore As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' When radio buttons with AutoCheck on share a parent container, checking one clears the
    ''' others. A CheckedChanged handler therefore runs for both the button being checked and the
    ''' one being cleared, and should test Checked before acting.
    ''' </summary>
    Friend WithEvents rbtnStAvrg As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStScore As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgMonth12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgMonth6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgMonth3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgMonth1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlStHeader As System.Windows.Forms.Panel
    Friend WithEvents lblStJGAHDCP As System.Windows.Forms.Label
    Friend WithEvents txtStJGAHCP As System.Windows.Forms.TextBox
    Friend WithEvents pnlStAvrgGraph As System.Windows.Forms.Panel
    Friend WithEvents btnStAvrgZoomOut As System.Windows.Forms.Button
    Friend WithEvents btnStAvrgZoomIn As System.Windows.Forms.Button
    Friend WithEvents rbtnStAvrgRound As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgParOn As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgBogyOn As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgParKeep As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgRcvr As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgFwyKeep As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStAvrgSndSave As System.Windows.Forms.RadioButton
    Friend WithEvents lblCoPlayerKensaku As System.Windows.Forms.Label
    Friend WithEvents btnScCompeHdcp As System.Windows.Forms.Button
    Friend WithEvents pnlScDgrdCtrl As System.Windows.Forms.Panel
    Friend WithEvents btnScDeleteScore As System.Windows.Forms.Button
    ''' <summary>
    ''' A numbered set of select, insert, update and delete commands matches the four command
    ''' properties that an OleDbDataAdapter uses for Fill and Update.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblNakamaHDCP As System.Windows.Forms.Label
    Friend WithEvents txtMeiboCmpHdcp As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Checked from code also raises CheckedChanged, so a handler on this box runs during
    ''' programmatic setup as well as on user clicks.
    ''' </summary>
    Friend WithEvents chkMeiboTemp As System.Windows.Forms.CheckBox
    Friend WithEvents btnIniCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' This second numbered set follows the same select, insert, update and delete pattern as the
    ''' set above.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents pnlStAvrgGrphSel As System.Windows.Forms.Panel
    Friend WithEvents lblStAvrgGrphPut As System.Windows.Forms.Label
    Friend WithEvents lblStAvrgGrphStrk As System.Windows.Forms.Label
    Friend WithEvents rbtnStAvrgScrVsPar As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents lblStAvrgPar3 As System.Windows.Forms.Label
    Friend WithEvents lblStAvrgPar4 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents lblStAvrgPar5 As System.Windows.Forms.Label
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents lblStGrphStrk As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents pnlStPuttTitle As System.Windows.Forms.Panel
    Friend WithEvents pnlStStrokeTitle As System.Windows.Forms.Panel
    Friend WithEvents lblStPar5 As System.Windows.Forms.Label
    Friend WithEvents lblStPar4 As System.Windows.Forms.Label
    Friend WithEvents lblStPar3 As System.Windows.Forms.Label
    Friend WithEvents rbtnStGraphPutt As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnStGraphSvp As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Unlike the radio buttons, these check boxes are independent, so both can be checked at once.
    ''' </summary>
    Friend WithEvents chkStDtxZoom As System.Windows.Forms.CheckBox
    Friend WithEvents chkStDtyZoom As System.Windows.Forms.CheckBox
    Friend WithEvents pnlStZoom As System.Windows.Forms.Panel
    Friend WithEvents pnlStAvrgZoom As System.Windows.Forms.Panel
    Friend WithEvents chkStAvrgDtyZoom As System.Windows.Forms.CheckBox
    Friend WithEvents chkStAvrgDtxZoom As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A VScrollBar moved by the user stops at Maximum minus LargeChange plus one, not at Maximum.
    ''' For example, with Maximum 100 and LargeChange 10, user scrolling stops at 91, so code
    ''' reading Value should not expect to reach Maximum.
    ''' </summary>
    Friend WithEvents vscrStScoreGrph As System.Windows.Forms.VScrollBar
    Friend WithEvents vscrStAvrgGrph As System.Windows.Forms.VScrollBar

#End Region

End Class
