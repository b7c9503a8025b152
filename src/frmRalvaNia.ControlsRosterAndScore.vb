' Declares, as fields of the form, the controls and data views for two tab pages: one for a
' person's name, reading, addresses, phone numbers, mail, company, sex, birth date and note, with
' a grid and an update button, and one for a round's date, tee, courses, green, start time,
' weather, wind, temperature, fees, memos, club name search and co-players. Nothing here creates
' an instance, so each field is Nothing until it is assigned. Because each is WithEvents,
' assigning a new instance detaches the class's Handles-clause methods from the old object and
' attaches them to the new one.
Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Friend makes these controls reachable from any code in the same assembly, not only from this
	''' form.
	''' </summary>
	Friend WithEvents Label202 As System.Windows.Forms.Label
	Friend WithEvents tpgMeibo As System.Windows.Forms.TabPage
	Friend WithEvents Label203 As System.Windows.Forms.Label
	''' <summary>
	''' A DataView raises ListChanged when its sort, filter or rows change, so declaring it
	''' WithEvents lets the form react to those changes.
	''' </summary>
	Friend WithEvents dvMeibo As System.Data.DataView
	Friend WithEvents dtpMeiboBirthDate As System.Windows.Forms.DateTimePicker
	Friend WithEvents txtMeiboNote As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboCompany As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With AutoCheck on, checking one of these two radio buttons clears the other only when both
    ''' sit in the same container.
    ''' </summary>
    Friend WithEvents rbtnMeiboFeMale As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnMeiboMale As System.Windows.Forms.RadioButton
	Friend WithEvents txtMeiboWebMail As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboFax As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboWorkTel As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboHomeTel As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboFurigana As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboName As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboMobMail As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboYuubinNo As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboAddress As System.Windows.Forms.TextBox
	Friend WithEvents txtMeiboMobTel As System.Windows.Forms.TextBox
	Friend WithEvents btnMeiboUpdate As System.Windows.Forms.Button
	''' <summary>
	''' This is the older DataGrid control, not DataGridView, so its binding and styling use
	''' DataGrid's members such as DataSource and TableStyles.
	''' </summary>
	Friend WithEvents dgrdMeibo As System.Windows.Forms.DataGrid
	Friend WithEvents tpgScore As System.Windows.Forms.TabPage
	Friend WithEvents txtScConditionMemo As System.Windows.Forms.TextBox
	Friend WithEvents txtOtherFee As System.Windows.Forms.TextBox
	Friend WithEvents txtPlayFee As System.Windows.Forms.TextBox
	Friend WithEvents cmbWind As System.Windows.Forms.ComboBox
	Friend WithEvents cmbWether As System.Windows.Forms.ComboBox
	''' <summary>
	''' The start hour and the start minute are chosen in separate combo boxes, so any code that
	''' needs a full start time must combine the two selections.
	''' </summary>
	Friend WithEvents cmbPlayStartMin As System.Windows.Forms.ComboBox
	Friend WithEvents cmbPlayStartHr As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A DateTimePicker always holds a date value and cannot be left empty unless ShowCheckBox is
    ''' used.
    ''' </summary>
    Friend WithEvents dtpScDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbScBackCourse As System.Windows.Forms.ComboBox
    Friend WithEvents cmbScFrontCourse As System.Windows.Forms.ComboBox
    Friend WithEvents cmbScGreen As System.Windows.Forms.ComboBox
    Friend WithEvents txtScMemo As System.Windows.Forms.TextBox
    Friend WithEvents cmbSc_PlayTee As System.Windows.Forms.ComboBox
    Friend WithEvents pnlScCondition As System.Windows.Forms.Panel
    Friend WithEvents pnlScData As System.Windows.Forms.Panel
    Friend WithEvents rbtnClubKensakuGojyuu As System.Windows.Forms.RadioButton
    Friend WithEvents lblScPlyDate As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents pnlScGreen As System.Windows.Forms.Panel
    Friend WithEvents pnlHallNo10 As System.Windows.Forms.Panel
    Friend WithEvents pnlHallNo1 As System.Windows.Forms.Panel
    Friend WithEvents txtMealFee As System.Windows.Forms.TextBox
    Friend WithEvents cmbTemperature As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The pnlScPt0 panel and the pnlDt panels below are declared one by one, not as an array, so
    ''' code that walks them must name each field.
    ''' </summary>
    Friend WithEvents pnlScPt0 As System.Windows.Forms.Panel
    Friend WithEvents txtScClubName As System.Windows.Forms.TextBox
    Friend WithEvents lstCiClubNameKensaku As System.Windows.Forms.ListBox
    Friend WithEvents chkPlaySelf As System.Windows.Forms.CheckBox
    Friend WithEvents txtCoPlayer1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCoPlayer2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCoPlayer3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These panels are declared from 4 down to 0 and then 7 to 5; declaration order has no effect
    ''' on layout or z-order, which follow the order controls are added to their container.
    ''' </summary>
    Friend WithEvents pnlDt4 As System.Windows.Forms.Panel
    Friend WithEvents pnlDt3 As System.Windows.Forms.Panel
    Friend WithEvents pnlDt2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDt1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDt0 As System.Windows.Forms.Panel
    Friend WithEvents pnlDt7 As System.Windows.Forms.Panel
    Friend WithEvents pnlDt6 As System.Windows.Forms.Panel
    Friend WithEvents pnlDt5 As System.Windows.Forms.Panel
    Friend WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like dvMeibo, this view can raise ListChanged to handlers in the form.
    ''' </summary>
    Friend WithEvents dvPlayInfo As System.Data.DataView
End Class
