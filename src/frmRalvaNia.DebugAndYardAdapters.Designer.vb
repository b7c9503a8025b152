Option Compare Text

Partial Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRalvaNia))
        '
        'lblResult
        '
        Me.lblResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.Blue
        Me.lblResult.Location = New System.Drawing.Point(26, 325)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(397, 13)
        Me.lblResult.TabIndex = 9
        Me.lblResult.Visible = False
        '
        'btnTableTest
        '
        Me.btnTableTest.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnTableTest.Location = New System.Drawing.Point(38, 288)
        Me.btnTableTest.Name = "btnTableTest"
        Me.btnTableTest.Size = New System.Drawing.Size(99, 24)
        Me.btnTableTest.TabIndex = 8
        Me.btnTableTest.Text = "Table TEST"
        Me.btnTableTest.UseVisualStyleBackColor = False
        Me.btnTableTest.Visible = False
        '
        'lblEndNote
        '
        Me.lblEndNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEndNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblEndNote.Location = New System.Drawing.Point(612, 282)
        Me.lblEndNote.Name = "lblEndNote"
        Me.lblEndNote.Size = New System.Drawing.Size(220, 13)
        Me.lblEndNote.TabIndex = 3
        Me.lblEndNote.Text = "（今回入力したデータを元に戻す）"
        Me.lblEndNote.Visible = False
        '
        'btnUndoAllData
        '
        Me.btnUndoAllData.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnUndoAllData.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUndoAllData.Location = New System.Drawing.Point(614, 298)
        Me.btnUndoAllData.Name = "btnUndoAllData"
        Me.btnUndoAllData.Size = New System.Drawing.Size(130, 24)
        Me.btnUndoAllData.TabIndex = 2
        Me.btnUndoAllData.Text = "元に戻して終了"
        Me.btnUndoAllData.UseVisualStyleBackColor = False
        Me.btnUndoAllData.Visible = False
        '
        'btnSaveAndEnd
        '
        Me.btnSaveAndEnd.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSaveAndEnd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSaveAndEnd.Location = New System.Drawing.Point(359, 38)
        Me.btnSaveAndEnd.Name = "btnSaveAndEnd"
        Me.btnSaveAndEnd.Size = New System.Drawing.Size(130, 24)
        Me.btnSaveAndEnd.TabIndex = 1
        Me.btnSaveAndEnd.Text = "終了する"
        Me.btnSaveAndEnd.UseVisualStyleBackColor = False
        '
        'btnEndCancel
        '
        Me.btnEndCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnEndCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEndCancel.Location = New System.Drawing.Point(41, 38)
        Me.btnEndCancel.Name = "btnEndCancel"
        Me.btnEndCancel.Size = New System.Drawing.Size(130, 24)
        Me.btnEndCancel.TabIndex = 0
        Me.btnEndCancel.Text = "戻　る"
        Me.btnEndCancel.UseVisualStyleBackColor = False
        '
        'pnlStKikanKijitu
        '
        Me.pnlStKikanKijitu.Location = New System.Drawing.Point(0, 0)
        Me.pnlStKikanKijitu.Name = "pnlStKikanKijitu"
        Me.pnlStKikanKijitu.Size = New System.Drawing.Size(200, 100)
        Me.pnlStKikanKijitu.TabIndex = 288
        '
        'btnMovePageRight
        '
        Me.btnMovePageRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMovePageRight.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMovePageRight.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMovePageRight.Location = New System.Drawing.Point(35, 2)
        Me.btnMovePageRight.Name = "btnMovePageRight"
        Me.btnMovePageRight.Size = New System.Drawing.Size(28, 23)
        Me.btnMovePageRight.TabIndex = 53
        Me.btnMovePageRight.TabStop = False
        Me.btnMovePageRight.Text = "→"
        Me.btnMovePageRight.UseVisualStyleBackColor = False
        '
        'btnMovePageLeft
        '
        Me.btnMovePageLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMovePageLeft.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMovePageLeft.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMovePageLeft.Location = New System.Drawing.Point(2, 2)
        Me.btnMovePageLeft.Name = "btnMovePageLeft"
        Me.btnMovePageLeft.Size = New System.Drawing.Size(28, 23)
        Me.btnMovePageLeft.TabIndex = 54
        Me.btnMovePageLeft.TabStop = False
        Me.btnMovePageLeft.Text = "←"
        Me.btnMovePageLeft.UseVisualStyleBackColor = False
        '
        'pnlDebug
        '
        Me.pnlDebug.Controls.Add(Me.GroupBox1)
        Me.pnlDebug.Controls.Add(Me.lstDbgDataTable)
        Me.pnlDebug.Controls.Add(Me.dgrdDebug)
        Me.pnlDebug.Location = New System.Drawing.Point(0, 0)
        Me.pnlDebug.Name = "pnlDebug"
        Me.pnlDebug.Size = New System.Drawing.Size(1020, 825)
        Me.pnlDebug.TabIndex = 0
        Me.pnlDebug.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label100)
        Me.GroupBox1.Controls.Add(Me.cmbColPerPage)
        Me.GroupBox1.Controls.Add(Me.rbtnDbgP5)
        Me.GroupBox1.Controls.Add(Me.rbtnDbgP4)
        Me.GroupBox1.Controls.Add(Me.rbtnDbgP3)
        Me.GroupBox1.Controls.Add(Me.rbtnDbgP2)
        Me.GroupBox1.Controls.Add(Me.rbtnDbgP1)
        Me.GroupBox1.Location = New System.Drawing.Point(215, -5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 35)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(292, 12)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(74, 12)
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "Column/Page"
        '
        'cmbColPerPage
        '
        Me.cmbColPerPage.Location = New System.Drawing.Point(236, 8)
        Me.cmbColPerPage.Name = "cmbColPerPage"
        Me.cmbColPerPage.Size = New System.Drawing.Size(60, 20)
        Me.cmbColPerPage.TabIndex = 5
        '
        'rbtnDbgP5
        '
        Me.rbtnDbgP5.Location = New System.Drawing.Point(164, 8)
        Me.rbtnDbgP5.Name = "rbtnDbgP5"
        Me.rbtnDbgP5.Size = New System.Drawing.Size(40, 24)
        Me.rbtnDbgP5.TabIndex = 4
        Me.rbtnDbgP5.Text = "5"
        '
        'rbtnDbgP4
        '
        Me.rbtnDbgP4.Location = New System.Drawing.Point(128, 8)
        Me.rbtnDbgP4.Name = "rbtnDbgP4"
        Me.rbtnDbgP4.Size = New System.Drawing.Size(40, 24)
        Me.rbtnDbgP4.TabIndex = 3
        Me.rbtnDbgP4.Text = "4"
        '
        'rbtnDbgP3
        '
        Me.rbtnDbgP3.Location = New System.Drawing.Point(88, 8)
        Me.rbtnDbgP3.Name = "rbtnDbgP3"
        Me.rbtnDbgP3.Size = New System.Drawing.Size(40, 24)
        Me.rbtnDbgP3.TabIndex = 2
        Me.rbtnDbgP3.Text = "3"
        '
        'rbtnDbgP2
        '
        Me.rbtnDbgP2.Location = New System.Drawing.Point(48, 8)
        Me.rbtnDbgP2.Name = "rbtnDbgP2"
        Me.rbtnDbgP2.Size = New System.Drawing.Size(40, 24)
        Me.rbtnDbgP2.TabIndex = 1
        Me.rbtnDbgP2.Text = "2"
        '
        'rbtnDbgP1
        '
        Me.rbtnDbgP1.Checked = True
        Me.rbtnDbgP1.Location = New System.Drawing.Point(8, 8)
        Me.rbtnDbgP1.Name = "rbtnDbgP1"
        Me.rbtnDbgP1.Size = New System.Drawing.Size(40, 24)
        Me.rbtnDbgP1.TabIndex = 0
        Me.rbtnDbgP1.TabStop = True
        Me.rbtnDbgP1.Text = "1"
        '
        'lstDbgDataTable
        '
        Me.lstDbgDataTable.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstDbgDataTable.ItemHeight = 12
        Me.lstDbgDataTable.Location = New System.Drawing.Point(5, 55)
        Me.lstDbgDataTable.Name = "lstDbgDataTable"
        Me.lstDbgDataTable.Size = New System.Drawing.Size(105, 496)
        Me.lstDbgDataTable.TabIndex = 1
        '
        'dgrdDebug
        '
        Me.dgrdDebug.CaptionFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdDebug.DataMember = ""
        Me.dgrdDebug.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgrdDebug.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgrdDebug.Location = New System.Drawing.Point(360, 85)
        Me.dgrdDebug.Name = "dgrdDebug"
        Me.dgrdDebug.Size = New System.Drawing.Size(130, 80)
        Me.dgrdDebug.TabIndex = 0
        '
        'btnDbg
        '
        Me.btnDbg.Location = New System.Drawing.Point(5, 775)
        Me.btnDbg.Name = "btnDbg"
        Me.btnDbg.Size = New System.Drawing.Size(15, 5)
        Me.btnDbg.TabIndex = 1
        '
        'btnReturnOrgPage
        '
        Me.btnReturnOrgPage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReturnOrgPage.BackColor = System.Drawing.Color.DarkOrange
        Me.btnReturnOrgPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReturnOrgPage.Location = New System.Drawing.Point(0, 2)
        Me.btnReturnOrgPage.Name = "btnReturnOrgPage"
        Me.btnReturnOrgPage.Size = New System.Drawing.Size(65, 23)
        Me.btnReturnOrgPage.TabIndex = 15
        Me.btnReturnOrgPage.TabStop = False
        Me.btnReturnOrgPage.Text = "戻る"
        Me.btnReturnOrgPage.UseVisualStyleBackColor = False
        '
        'lblPageTopMsg
        '
        Me.lblPageTopMsg.AutoSize = True
        Me.lblPageTopMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPageTopMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPageTopMsg.Location = New System.Drawing.Point(5, 5)
        Me.lblPageTopMsg.Name = "lblPageTopMsg"
        Me.lblPageTopMsg.Size = New System.Drawing.Size(31, 13)
        Me.lblPageTopMsg.TabIndex = 13
        Me.lblPageTopMsg.Text = "lbl"
        Me.lblPageTopMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cnRalvaNia
        '
        Me.cnRalvaNia.ConnectionString = resources.GetString("cnRalvaNia.ConnectionString")
        '
        'daYardG1T0
        '
        Me.daYardG1T0.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daYardG1T0.InsertCommand = Me.OleDbInsertCommand2
        Me.daYardG1T0.SelectCommand = Me.OleDbSelectCommand2
        Me.daYardG1T0.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "T_YardG1T0", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("H1", "H1"), New System.Data.Common.DataColumnMapping("H10", "H10"), New System.Data.Common.DataColumnMapping("H11", "H11"), New System.Data.Common.DataColumnMapping("H12", "H12"), New System.Data.Common.DataColumnMapping("H13", "H13"), New System.Data.Common.DataColumnMapping("H14", "H14"), New System.Data.Common.DataColumnMapping("H15", "H15"), New System.Data.Common.DataColumnMapping("H16", "H16"), New System.Data.Common.DataColumnMapping("H17", "H17"), New System.Data.Common.DataColumnMapping("H18", "H18"), New System.Data.Common.DataColumnMapping("H19", "H19"), New System.Data.Common.DataColumnMapping("H2", "H2"), New System.Data.Common.DataColumnMapping("H20", "H20"), New System.Data.Common.DataColumnMapping("H21", "H21"), New System.Data.Common.DataColumnMapping("H22", "H22"), New System.Data.Common.DataColumnMapping("H23", "H23"), New System.Data.Common.DataColumnMapping("H24", "H24"), New System.Data.Common.DataColumnMapping("H25", "H25"), New System.Data.Common.DataColumnMapping("H26", "H26"), New System.Data.Common.DataColumnMapping("H27", "H27"), New System.Data.Common.DataColumnMapping("H3", "H3"), New System.Data.Common.DataColumnMapping("H4", "H4"), New System.Data.Common.DataColumnMapping("H5", "H5"), New System.Data.Common.DataColumnMapping("H6", "H6"), New System.Data.Common.DataColumnMapping("H7", "H7"), New System.Data.Common.DataColumnMapping("H8", "H8"), New System.Data.Common.DataColumnMapping("H9", "H9"), New System.Data.Common.DataColumnMapping("ID", "ID")})})
        Me.daYardG1T0.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM T_YardG1T0 WHERE (ID = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.cnRalvaNia
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = resources.GetString("OleDbInsertCommand2.CommandText")
        Me.OleDbInsertCommand2.Connection = Me.cnRalvaNia
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("H1", System.Data.OleDb.OleDbType.SmallInt, 0, "H1"), New System.Data.OleDb.OleDbParameter("H10", System.Data.OleDb.OleDbType.SmallInt, 0, "H10"), New System.Data.OleDb.OleDbParameter("H11", System.Data.OleDb.OleDbType.SmallInt, 0, "H11"), New System.Data.OleDb.OleDbParameter("H12", System.Data.OleDb.OleDbType.SmallInt, 0, "H12"), New System.Data.OleDb.OleDbParameter("H13", System.Data.OleDb.OleDbType.SmallInt, 0, "H13"), New System.Data.OleDb.OleDbParameter("H14", System.Data.OleDb.OleDbType.SmallInt, 0, "H14"), New System.Data.OleDb.OleDbParameter("H15", System.Data.OleDb.OleDbType.SmallInt, 0, "H15"), New System.Data.OleDb.OleDbParameter("H16", System.Data.OleDb.OleDbType.SmallInt, 0, "H16"), New System.Data.OleDb.OleDbParameter("H17", System.Data.OleDb.OleDbType.SmallInt, 0, "H17"), New System.Data.OleDb.OleDbParameter("H18", System.Data.OleDb.OleDbType.SmallInt, 0, "H18"), New System.Data.OleDb.OleDbParameter("H19", System.Data.OleDb.OleDbType.SmallInt, 0, "H19"), New System.Data.OleDb.OleDbParameter("H2", System.Data.OleDb.OleDbType.SmallInt, 0, "H2"), New System.Data.OleDb.OleDbParameter("H20", System.Data.OleDb.OleDbType.SmallInt, 0, "H20"), New System.Data.OleDb.OleDbParameter("H21", System.Data.OleDb.OleDbType.SmallInt, 0, "H21"), New System.Data.OleDb.OleDbParameter("H22", System.Data.OleDb.OleDbType.SmallInt, 0, "H22"), New System.Data.OleDb.OleDbParameter("H23", System.Data.OleDb.OleDbType.SmallInt, 0, "H23"), New System.Data.OleDb.OleDbParameter("H24", System.Data.OleDb.OleDbType.SmallInt, 0, "H24"), New System.Data.OleDb.OleDbParameter("H25", System.Data.OleDb.OleDbType.SmallInt, 0, "H25"), New System.Data.OleDb.OleDbParameter("H26", System.Data.OleDb.OleDbType.SmallInt, 0, "H26"), New System.Data.OleDb.OleDbParameter("H27", System.Data.OleDb.OleDbType.SmallInt, 0, "H27"), New System.Data.OleDb.OleDbParameter("H3", System.Data.OleDb.OleDbType.SmallInt, 0, "H3"), New System.Data.OleDb.OleDbParameter("H4", System.Data.OleDb.OleDbType.SmallInt, 0, "H4"), New System.Data.OleDb.OleDbParameter("H5", System.Data.OleDb.OleDbType.SmallInt, 0, "H5"), New System.Data.OleDb.OleDbParameter("H6", System.Data.OleDb.OleDbType.SmallInt, 0, "H6"), New System.Data.OleDb.OleDbParameter("H7", System.Data.OleDb.OleDbType.SmallInt, 0, "H7"), New System.Data.OleDb.OleDbParameter("H8", System.Data.OleDb.OleDbType.SmallInt, 0, "H8"), New System.Data.OleDb.OleDbParameter("H9", System.Data.OleDb.OleDbType.SmallInt, 0, "H9"), New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID")})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT H1, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H2, H20, H21, H22, H2" & _
            "3, H24, H25, H26, H27, H3, H4, H5, H6, H7, H8, H9, ID FROM T_YardG1T0"
        Me.OleDbSelectCommand2.Connection = Me.cnRalvaNia
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = resources.GetString("OleDbUpdateCommand2.CommandText")
        Me.OleDbUpdateCommand2.Connection = Me.cnRalvaNia
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("H1", System.Data.OleDb.OleDbType.SmallInt, 0, "H1"), New System.Data.OleDb.OleDbParameter("H10", System.Data.OleDb.OleDbType.SmallInt, 0, "H10"), New System.Data.OleDb.OleDbParameter("H11", System.Data.OleDb.OleDbType.SmallInt, 0, "H11"), New System.Data.OleDb.OleDbParameter("H12", System.Data.OleDb.OleDbType.SmallInt, 0, "H12"), New System.Data.OleDb.OleDbParameter("H13", System.Data.OleDb.OleDbType.SmallInt, 0, "H13"), New System.Data.OleDb.OleDbParameter("H14", System.Data.OleDb.OleDbType.SmallInt, 0, "H14"), New System.Data.OleDb.OleDbParameter("H15", System.Data.OleDb.OleDbType.SmallInt, 0, "H15"), New System.Data.OleDb.OleDbParameter("H16", System.Data.OleDb.OleDbType.SmallInt, 0, "H16"), New System.Data.OleDb.OleDbParameter("H17", System.Data.OleDb.OleDbType.SmallInt, 0, "H17"), New System.Data.OleDb.OleDbParameter("H18", System.Data.OleDb.OleDbType.SmallInt, 0, "H18"), New System.Data.OleDb.OleDbParameter("H19", System.Data.OleDb.OleDbType.SmallInt, 0, "H19"), New System.Data.OleDb.OleDbParameter("H2", System.Data.OleDb.OleDbType.SmallInt, 0, "H2"), New System.Data.OleDb.OleDbParameter("H20", System.Data.OleDb.OleDbType.SmallInt, 0, "H20"), New System.Data.OleDb.OleDbParameter("H21", System.Data.OleDb.OleDbType.SmallInt, 0, "H21"), New System.Data.OleDb.OleDbParameter("H22", System.Data.OleDb.OleDbType.SmallInt, 0, "H22"), New System.Data.OleDb.OleDbParameter("H23", System.Data.OleDb.OleDbType.SmallInt, 0, "H23"), New System.Data.OleDb.OleDbParameter("H24", System.Data.OleDb.OleDbType.SmallInt, 0, "H24"), New System.Data.OleDb.OleDbParameter("H25", System.Data.OleDb.OleDbType.SmallInt, 0, "H25"), New System.Data.OleDb.OleDbParameter("H26", System.Data.OleDb.OleDbType.SmallInt, 0, "H26"), New System.Data.OleDb.OleDbParameter("H27", System.Data.OleDb.OleDbType.SmallInt, 0, "H27"), New System.Data.OleDb.OleDbParameter("H3", System.Data.OleDb.OleDbType.SmallInt, 0, "H3"), New System.Data.OleDb.OleDbParameter("H4", System.Data.OleDb.OleDbType.SmallInt, 0, "H4"), New System.Data.OleDb.OleDbParameter("H5", System.Data.OleDb.OleDbType.SmallInt, 0, "H5"), New System.Data.OleDb.OleDbParameter("H6", System.Data.OleDb.OleDbType.SmallInt, 0, "H6"), New System.Data.OleDb.OleDbParameter("H7", System.Data.OleDb.OleDbType.SmallInt, 0, "H7"), New System.Data.OleDb.OleDbParameter("H8", System.Data.OleDb.OleDbType.SmallInt, 0, "H8"), New System.Data.OleDb.OleDbParameter("H9", System.Data.OleDb.OleDbType.SmallInt, 0, "H9"), New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daYardG1T1
        '
        Me.daYardG1T1.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daYardG1T1.InsertCommand = Me.OleDbInsertCommand3
        Me.daYardG1T1.SelectCommand = Me.OleDbSelectCommand3
        Me.daYardG1T1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "T_YardG1T1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("H1", "H1"), New System.Data.Common.DataColumnMapping("H10", "H10"), New System.Data.Common.DataColumnMapping("H11", "H11"), New System.Data.Common.DataColumnMapping("H12", "H12"), New System.Data.Common.DataColumnMapping("H13", "H13"), New System.Data.Common.DataColumnMapping("H14", "H14"), New System.Data.Common.DataColumnMapping("H15", "H15"), New System.Data.Common.DataColumnMapping("H16", "H16"), New System.Data.Common.DataColumnMapping("H17", "H17"), New System.Data.Common.DataColumnMapping("H18", "H18"), New System.Data.Common.DataColumnMapping("H19", "H19"), New System.Data.Common.DataColumnMapping("H2", "H2"), New System.Data.Common.DataColumnMapping("H20", "H20"), New System.Data.Common.DataColumnMapping("H21", "H21"), New System.Data.Common.DataColumnMapping("H22", "H22"), New System.Data.Common.DataColumnMapping("H23", "H23"), New System.Data.Common.DataColumnMapping("H24", "H24"), New System.Data.Common.DataColumnMapping("H25", "H25"), New System.Data.Common.DataColumnMapping("H26", "H26"), New System.Data.Common.DataColumnMapping("H27", "H27"), New System.Data.Common.DataColumnMapping("H3", "H3"), New System.Data.Common.DataColumnMapping("H4", "H4"), New System.Data.Common.DataColumnMapping("H5", "H5"), New System.Data.Common.DataColumnMapping("H6", "H6"), New System.Data.Common.DataColumnMapping("H7", "H7"), New System.Data.Common.DataColumnMapping("H8", "H8"), New System.Data.Common.DataColumnMapping("H9", "H9"), New System.Data.Common.DataColumnMapping("ID", "ID")})})
        Me.daYardG1T1.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM T_YardG1T1 WHERE (ID = ?)"
        Me.OleDbDeleteCommand3.Connection = Me.cnRalvaNia
        Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = resources.GetString("OleDbInsertCommand3.CommandText")
        Me.OleDbInsertCommand3.Connection = Me.cnRalvaNia
        Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("H1", System.Data.OleDb.OleDbType.SmallInt, 0, "H1"), New System.Data.OleDb.OleDbParameter("H10", System.Data.OleDb.OleDbType.SmallInt, 0, "H10"), New System.Data.OleDb.OleDbParameter("H11", System.Data.OleDb.OleDbType.SmallInt, 0, "H11"), New System.Data.OleDb.OleDbParameter("H12", System.Data.OleDb.OleDbType.SmallInt, 0, "H12"), New System.Data.OleDb.OleDbParameter("H13", System.Data.OleDb.OleDbType.SmallInt, 0, "H13"), New System.Data.OleDb.OleDbParameter("H14", System.Data.OleDb.OleDbType.SmallInt, 0, "H14"), New System.Data.OleDb.OleDbParameter("H15", System.Data.OleDb.OleDbType.SmallInt, 0, "H15"), New System.Data.OleDb.OleDbParameter("H16", System.Data.OleDb.OleDbType.SmallInt, 0, "H16"), New System.Data.OleDb.OleDbParameter("H17", System.Data.OleDb.OleDbType.SmallInt, 0, "H17"), New System.Data.OleDb.OleDbParameter("H18", System.Data.OleDb.OleDbType.SmallInt, 0, "H18"), New System.Data.OleDb.OleDbParameter("H19", System.Data.OleDb.OleDbType.SmallInt, 0, "H19"), New System.Data.OleDb.OleDbParameter("H2", System.Data.OleDb.OleDbType.SmallInt, 0, "H2"), New System.Data.OleDb.OleDbParameter("H20", System.Data.OleDb.OleDbType.SmallInt, 0, "H20"), New System.Data.OleDb.OleDbParameter("H21", System.Data.OleDb.OleDbType.SmallInt, 0, "H21"), New System.Data.OleDb.OleDbParameter("H22", System.Data.OleDb.OleDbType.SmallInt, 0, "H22"), New System.Data.OleDb.OleDbParameter("H23", System.Data.OleDb.OleDbType.SmallInt, 0, "H23"), New System.Data.OleDb.OleDbParameter("H24", System.Data.OleDb.OleDbType.SmallInt, 0, "H24"), New System.Data.OleDb.OleDbParameter("H25", System.Data.OleDb.OleDbType.SmallInt, 0, "H25"), New System.Data.OleDb.OleDbParameter("H26", System.Data.OleDb.OleDbType.SmallInt, 0, "H26"), New System.Data.OleDb.OleDbParameter("H27", System.Data.OleDb.OleDbType.SmallInt, 0, "H27"), New System.Data.OleDb.OleDbParameter("H3", System.Data.OleDb.OleDbType.SmallInt, 0, "H3"), New System.Data.OleDb.OleDbParameter("H4", System.Data.OleDb.OleDbType.SmallInt, 0, "H4"), New System.Data.OleDb.OleDbParameter("H5", System.Data.OleDb.OleDbType.SmallInt, 0, "H5"), New System.Data.OleDb.OleDbParameter("H6", System.Data.OleDb.OleDbType.SmallInt, 0, "H6"), New System.Data.OleDb.OleDbParameter("H7", System.Data.OleDb.OleDbType.SmallInt, 0, "H7"), New System.Data.OleDb.OleDbParameter("H8", System.Data.OleDb.OleDbType.SmallInt, 0, "H8"), New System.Data.OleDb.OleDbParameter("H9", System.Data.OleDb.OleDbType.SmallInt, 0, "H9"), New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID")})
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT H1, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H2, H20, H21, H22, H2" & _
            "3, H24, H25, H26, H27, H3, H4, H5, H6, H7, H8, H9, ID FROM T_YardG1T1"
        Me.OleDbSelectCommand3.Connection = Me.cnRalvaNia
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = resources.GetString("OleDbUpdateCommand3.CommandText")
        Me.OleDbUpdateCommand3.Connection = Me.cnRalvaNia
        Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("H1", System.Data.OleDb.OleDbType.SmallInt, 0, "H1"), New System.Data.OleDb.OleDbParameter("H10", System.Data.OleDb.OleDbType.SmallInt, 0, "H10"), New System.Data.OleDb.OleDbParameter("H11", System.Data.OleDb.OleDbType.SmallInt, 0, "H11"), New System.Data.OleDb.OleDbParameter("H12", System.Data.OleDb.OleDbType.SmallInt, 0, "H12"), New System.Data.OleDb.OleDbParameter("H13", System.Data.OleDb.OleDbType.SmallInt, 0, "H13"), New System.Data.OleDb.OleDbParameter("H14", System.Data.OleDb.OleDbType.SmallInt, 0, "H14"), New System.Data.OleDb.OleDbParameter("H15", System.Data.OleDb.OleDbType.SmallInt, 0, "H15"), New System.Data.OleDb.OleDbParameter("H16", System.Data.OleDb.OleDbType.SmallInt, 0, "H16"), New System.Data.OleDb.OleDbParameter("H17", System.Data.OleDb.OleDbType.SmallInt, 0, "H17"), New System.Data.OleDb.OleDbParameter("H18", System.Data.OleDb.OleDbType.SmallInt, 0, "H18"), New System.Data.OleDb.OleDbParameter("H19", System.Data.OleDb.OleDbType.SmallInt, 0, "H19"), New System.Data.OleDb.OleDbParameter("H2", System.Data.OleDb.OleDbType.SmallInt, 0, "H2"), New System.Data.OleDb.OleDbParameter("H20", System.Data.OleDb.OleDbType.SmallInt, 0, "H20"), New System.Data.OleDb.OleDbParameter("H21", System.Data.OleDb.OleDbType.SmallInt, 0, "H21"), New System.Data.OleDb.OleDbParameter("H22", System.Data.OleDb.OleDbType.SmallInt, 0, "H22"), New System.Data.OleDb.OleDbParameter("H23", System.Data.OleDb.OleDbType.SmallInt, 0, "H23"), New System.Data.OleDb.OleDbParameter("H24", System.Data.OleDb.OleDbType.SmallInt, 0, "H24"), New System.Data.OleDb.OleDbParameter("H25", System.Data.OleDb.OleDbType.SmallInt, 0, "H25"), New System.Data.OleDb.OleDbParameter("H26", System.Data.OleDb.OleDbType.SmallInt, 0, "H26"), New System.Data.OleDb.OleDbParameter("H27", System.Data.OleDb.OleDbType.SmallInt, 0, "H27"), New System.Data.OleDb.OleDbParameter("H3", System.Data.OleDb.OleDbType.SmallInt, 0, "H3"), New System.Data.OleDb.OleDbParameter("H4", System.Data.OleDb.OleDbType.SmallInt, 0, "H4"), New System.Data.OleDb.OleDbParameter("H5", System.Data.OleDb.OleDbType.SmallInt, 0, "H5"), New System.Data.OleDb.OleDbParameter("H6", System.Data.OleDb.OleDbType.SmallInt, 0, "H6"), New System.Data.OleDb.OleDbParameter("H7", System.Data.OleDb.OleDbType.SmallInt, 0, "H7"), New System.Data.OleDb.OleDbParameter("H8", System.Data.OleDb.OleDbType.SmallInt, 0, "H8"), New System.Data.OleDb.OleDbParameter("H9", System.Data.OleDb.OleDbType.SmallInt, 0, "H9"), New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daYardG1T2
        '
        Me.daYardG1T2.DeleteCommand = Me.OleDbDeleteCommand4
        Me.daYardG1T2.InsertCommand = Me.OleDbInsertCommand4
        Me.daYardG1T2.SelectCommand = Me.OleDbSelectCommand4
        Me.daYardG1T2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "T_YardG1T2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("H1", "H1"), New System.Data.Common.DataColumnMapping("H10", "H10"), New System.Data.Common.DataColumnMapping("H11", "H11"), New System.Data.Common.DataColumnMapping("H12", "H12"), New System.Data.Common.DataColumnMapping("H13", "H13"), New System.Data.Common.DataColumnMapping("H14", "H14"), New System.Data.Common.DataColumnMapping("H15", "H15"), New System.Data.Common.DataColumnMapping("H16", "H16"), New System.Data.Common.DataColumnMapping("H17", "H17"), New System.Data.Common.DataColumnMapping("H18", "H18"), New System.Data.Common.DataColumnMapping("H19", "H19"), New System.Data.Common.DataColumnMapping("H2", "H2"), New System.Data.Common.DataColumnMapping("H20", "H20"), New System.Data.Common.DataColumnMapping("H21", "H21"), New System.Data.Common.DataColumnMapping("H22", "H22"), New System.Data.Common.DataColumnMapping("H23", "H23"), New System.Data.Common.DataColumnMapping("H24", "H24"), New System.Data.Common.DataColumnMapping("H25", "H25"), New System.Data.Common.DataColumnMapping("H26", "H26"), New System.Data.Common.DataColumnMapping("H27", "H27"), New System.Data.Common.DataColumnMapping("H3", "H3"), New System.Data.Common.DataColumnMapping("H4", "H4"), New System.Data.Common.DataColumnMapping("H5", "H5"), New System.Data.Common.DataColumnMapping("H6", "H6"), New System.Data.Common.DataColumnMapping("H7", "H7"), New System.Data.Common.DataColumnMapping("H8", "H8"), New System.Data.Common.DataColumnMapping("H9", "H9"), New System.Data.Common.DataColumnMapping("ID", "ID")})})
        Me.daYardG1T2.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM T_YardG1T2 WHERE (ID = ?)"
        Me.OleDbDeleteCommand4.Connection = Me.cnRalvaNia
        Me.OleDbDeleteCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = resources.GetString("OleDbInsertCommand4.CommandText")
        Me.OleDbInsertCommand4.Connection = Me.cnRalvaNia
        Me.OleDbInsertCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("H1", System.Data.OleDb.OleDbType.SmallInt, 0, "H1"), New System.Data.OleDb.OleDbParameter("H10", System.Data.OleDb.OleDbType.SmallInt, 0, "H10"), New System.Data.OleDb.OleDbParameter("H11", System.Data.OleDb.OleDbType.SmallInt, 0, "H11"), New System.Data.OleDb.OleDbParameter("H12", System.Data.OleDb.OleDbType.SmallInt, 0, "H12"), New System.Data.OleDb.OleDbParameter("H13", System.Data.OleDb.OleDbType.SmallInt, 0, "H13"), New System.Data.OleDb.OleDbParameter("H14", System.Data.OleDb.OleDbType.SmallInt, 0, "H14"), New System.Data.OleDb.OleDbParameter("H15", System.Data.OleDb.OleDbType.SmallInt, 0, "H15"), New System.Data.OleDb.OleDbParameter("H16", System.Data.OleDb.OleDbType.SmallInt, 0, "H16"), New System.Data.OleDb.OleDbParameter("H17", System.Data.OleDb.OleDbType.SmallInt, 0, "H17"), New System.Data.OleDb.OleDbParameter("H18", System.Data.OleDb.OleDbType.SmallInt, 0, "H18"), New System.Data.OleDb.OleDbParameter("H19", System.Data.OleDb.OleDbType.SmallInt, 0, "H19"), New System.Data.OleDb.OleDbParameter("H2", System.Data.OleDb.OleDbType.SmallInt, 0, "H2"), New System.Data.OleDb.OleDbParameter("H20", System.Data.OleDb.OleDbType.SmallInt, 0, "H20"), New System.Data.OleDb.OleDbParameter("H21", System.Data.OleDb.OleDbType.SmallInt, 0, "H21"), New System.Data.OleDb.OleDbParameter("H22", System.Data.OleDb.OleDbType.SmallInt, 0, "H22"), New System.Data.OleDb.OleDbParameter("H23", System.Data.OleDb.OleDbType.SmallInt, 0, "H23"), New System.Data.OleDb.OleDbParameter("H24", System.Data.OleDb.OleDbType.SmallInt, 0, "H24"), New System.Data.OleDb.OleDbParameter("H25", System.Data.OleDb.OleDbType.SmallInt, 0, "H25"), New System.Data.OleDb.OleDbParameter("H26", System.Data.OleDb.OleDbType.SmallInt, 0, "H26"), New System.Data.OleDb.OleDbParameter("H27", System.Data.OleDb.OleDbType.SmallInt, 0, "H27"), New System.Data.OleDb.OleDbParameter("H3", System.Data.OleDb.OleDbType.SmallInt, 0, "H3"), New System.Data.OleDb.OleDbParameter("H4", System.Data.OleDb.OleDbType.SmallInt, 0, "H4"), New System.Data.OleDb.OleDbParameter("H5", System.Data.OleDb.OleDbType.SmallInt, 0, "H5"), New System.Data.OleDb.OleDbParameter("H6", System.Data.OleDb.OleDbType.SmallInt, 0, "H6"), New System.Data.OleDb.OleDbParameter("H7", System.Data.OleDb.OleDbType.SmallInt, 0, "H7"), New System.Data.OleDb.OleDbParameter("H8", System.Data.OleDb.OleDbType.SmallInt, 0, "H8"), New System.Data.OleDb.OleDbParameter("H9", System.Data.OleDb.OleDbType.SmallInt, 0, "H9"), New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID")})
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT H1, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H2, H20, H21, H22, H2" & _
            "3, H24, H25, H26, H27, H3, H4, H5, H6, H7, H8, H9, ID FROM T_YardG1T2"
        Me.OleDbSelectCommand4.Connection = Me.cnRalvaNia
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = resources.GetString("OleDbUpdateCommand4.CommandText")
        Me.OleDbUpdateCommand4.Connection = Me.cnRalvaNia
        Me.OleDbUpdateCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("H1", System.Data.OleDb.OleDbType.SmallInt, 0, "H1"), New System.Data.OleDb.OleDbParameter("H10", System.Data.OleDb.OleDbType.SmallInt, 0, "H10"), New System.Data.OleDb.OleDbParameter("H11", System.Data.OleDb.OleDbType.SmallInt, 0, "H11"), New System.Data.OleDb.OleDbParameter("H12", System.Data.OleDb.OleDbType.SmallInt, 0, "H12"), New System.Data.OleDb.OleDbParameter("H13", System.Data.OleDb.OleDbType.SmallInt, 0, "H13"), New System.Data.OleDb.OleDbParameter("H14", System.Data.OleDb.OleDbType.SmallInt, 0, "H14"), New System.Data.OleDb.OleDbParameter("H15", System.Data.OleDb.OleDbType.SmallInt, 0, "H15"), New System.Data.OleDb.OleDbParameter("H16", System.Data.OleDb.OleDbType.SmallInt, 0, "H16"), New System.Data.OleDb.OleDbParameter("H17", System.Data.OleDb.OleDbType.SmallInt, 0, "H17"), New System.Data.OleDb.OleDbParameter("H18", System.Data.OleDb.OleDbType.SmallInt, 0, "H18"), New System.Data.OleDb.OleDbParameter("H19", System.Data.OleDb.OleDbType.SmallInt, 0, "H19"), New System.Data.OleDb.OleDbParameter("H2", System.Data.OleDb.OleDbType.SmallInt, 0, "H2"), New System.Data.OleDb.OleDbParameter("H20", System.Data.OleDb.OleDbType.SmallInt, 0, "H20"), New System.Data.OleDb.OleDbParameter("H21", System.Data.OleDb.OleDbType.SmallInt, 0, "H21"), New System.Data.OleDb.OleDbParameter("H22", System.Data.OleDb.OleDbType.SmallInt, 0, "H22"), New System.Data.OleDb.OleDbParameter("H23", System.Data.OleDb.OleDbType.SmallInt, 0, "H23"), New System.Data.OleDb.OleDbParameter("H24", System.Data.OleDb.OleDbType.SmallInt, 0, "H24"), New System.Data.OleDb.OleDbParameter("H25", System.Data.OleDb.OleDbType.SmallInt, 0, "H25"), New System.Data.OleDb.OleDbParameter("H26", System.Data.OleDb.OleDbType.SmallInt, 0, "H26"), New System.Data.OleDb.OleDbParameter("H27", System.Data.OleDb.OleDbType.SmallInt, 0, "H27"), New System.Data.OleDb.OleDbParameter("H3", System.Data.OleDb.OleDbType.SmallInt, 0, "H3"), New System.Data.OleDb.OleDbParameter("H4", System.Data.OleDb.OleDbType.SmallInt, 0, "H4"), New System.Data.OleDb.OleDbParameter("H5", System.Data.OleDb.OleDbType.SmallInt, 0, "H5"), New System.Data.OleDb.OleDbParameter("H6", System.Data.OleDb.OleDbType.SmallInt, 0, "H6"), New System.Data.OleDb.OleDbParameter("H7", System.Data.OleDb.OleDbType.SmallInt, 0, "H7"), New System.Data.OleDb.OleDbParameter("H8", System.Data.OleDb.OleDbType.SmallInt, 0, "H8"), New System.Data.OleDb.OleDbParameter("H9", System.Data.OleDb.OleDbType.SmallInt, 0, "H9"), New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daYardG1T3
        '
        Me.daYardG1T3.DeleteCommand = Me.OleDbDeleteCommand5
        Me.daYardG1T3.InsertCommand = Me.OleDbInsertCommand5
        Me.daYardG1T3.SelectCommand = Me.OleDbSelectCommand5
        Me.daYardG1T3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "T_YardG1T3", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("H1", "H1"), New System.Data.Common.DataColumnMapping("H10", "H10"), New System.Data.Common.DataColumnMapping("H11", "H11"), New System.Data.Common.DataColumnMapping("H12", "H12"), New System.Data.Common.DataColumnMapping("H13", "H13"), New System.Data.Common.DataColumnMapping("H14", "H14"), New System.Data.Common.DataColumnMapping("H15", "H15"), New System.Data.Common.DataColumnMapping("H16", "H16"), New System.Data.Common.DataColumnMapping("H17", "H17"), New System.Data.Common.DataColumnMapping("H18", "H18"), New System.Data.Common.DataColumnMapping("H19", "H19"), New System.Data.Common.DataColumnMapping("H2", "H2"), New System.Data.Common.DataColumnMapping("H20", "H20"), New System.Data.Common.DataColumnMapping("H21", "H21"), New System.Data.Common.DataColumnMapping("H22", "H22"), New System.Data.Common.DataColumnMapping("H23", "H23"), New System.Data.Common.DataColumnMapping("H24", "H24"), New System.Data.Common.DataColumnMapping("H25", "H25"), New System.Data.Common.DataColumnMapping("H26", "H26"), New System.Data.Common.DataColumnMapping("H27", "H27"), New System.Data.Common.DataColumnMapping("H3", "H3"), New System.Data.Common.DataColumnMapping("H4", "H4"), New System.Data.Common.DataColumnMapping("H5", "H5"), New System.Data.Common.DataColumnMapping("H6", "H6"), New System.Data.Common.DataColumnMapping("H7", "H7"), New System.Data.Common.DataColumnMapping("H8", "H8"), New System.Data.Common.DataColumnMapping("H9", "H9"), New System.Data.Common.DataColumnMapping("ID", "ID")})})
        Me.daYardG1T3.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM T_YardG1T3 WHERE (ID = ?)"
        Me.OleDbDeleteCommand5.Connection = Me.cnRalvaNia
        Me.OleDbDeleteCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = resources.GetString("OleDbInsertCommand5.CommandText")
        Me.OleDbInsertCommand5.Connection = Me.cnRalvaNia
        Me.OleDbInsertCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("H1", System.Data.OleDb.OleDbType.SmallInt, 0, "H1"), New System.Data.OleDb.OleDbParameter("H10", System.Data.OleDb.OleDbType.SmallInt, 0, "H10"), New System.Data.OleDb.OleDbParameter("H11", System.Data.OleDb.OleDbType.SmallInt, 0, "H11"), New System.Data.OleDb.OleDbParameter("H12", System.Data.OleDb.OleDbType.SmallInt, 0, "H12"), New System.Data.OleDb.OleDbParameter("H13", System.Data.OleDb.OleDbType.SmallInt, 0, "H13"), New System.Data.OleDb.OleDbParameter("H14", System.Data.OleDb.OleDbType.SmallInt, 0, "H14"), New System.Data.OleDb.OleDbParameter("H15", System.Data.OleDb.OleDbType.SmallInt, 0, "H15"), New System.Data.OleDb.OleDbParameter("H16", System.Data.OleDb.OleDbType.SmallInt, 0, "H16"), New System.Data.OleDb.OleDbParameter("H17", System.Data.OleDb.OleDbType.SmallInt, 0, "H17"), New System.Data.OleDb.OleDbParameter("H18", System.Data.OleDb.OleDbType.SmallInt, 0, "H18"), New System.Data.OleDb.OleDbParameter("H19", System.Data.OleDb.OleDbType.SmallInt, 0, "H19"), New System.Data.OleDb.OleDbParameter("H2", System.Data.OleDb.OleDbType.SmallInt, 0, "H2"), New System.Data.OleDb.OleDbParameter("H20", System.Data.OleDb.OleDbType.SmallInt, 0, "H20"), New System.Data.OleDb.OleDbParameter("H21", System.Data.OleDb.OleDbType.SmallInt, 0, "H21"), New System.Data.OleDb.OleDbParameter("H22", System.Data.OleDb.OleDbType.SmallInt, 0, "H22"), New System.Data.OleDb.OleDbParameter("H23", System.Data.OleDb.OleDbType.SmallInt, 0, "H23"), New System.Data.OleDb.OleDbParameter("H24", System.Data.OleDb.OleDbType.SmallInt, 0, "H24"), New System.Data.OleDb.OleDbParameter("H25", System.Data.OleDb.OleDbType.SmallInt, 0, "H25"), New System.Data.OleDb.OleDbParameter("H26", System.Data.OleDb.OleDbType.SmallInt, 0, "H26"), New System.Data.OleDb.OleDbParameter("H27", System.Data.OleDb.OleDbType.SmallInt, 0, "H27"), New System.Data.OleDb.OleDbParameter("H3", System.Data.OleDb.OleDbType.SmallInt, 0, "H3"), New System.Data.OleDb.OleDbParameter("H4", System.Data.OleDb.OleDbType.SmallInt, 0, "H4"), New System.Data.OleDb.OleDbParameter("H5", System.Data.OleDb.OleDbType.SmallInt, 0, "H5"), New System.Data.OleDb.OleDbParameter("H6", System.Data.OleDb.OleDbType.SmallInt, 0, "H6"), New System.Data.OleDb.OleDbParameter("H7", System.Data.OleDb.OleDbType.SmallInt, 0, "H7"), New System.Data.OleDb.OleDbParameter("H8", System.Data.OleDb.OleDbType.SmallInt, 0, "H8"), New System.Data.OleDb.OleDbParameter("H9", System.Data.OleDb.OleDbType.SmallInt, 0, "H9"), New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID")})
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT H1, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H2, H20, H21, H22, H2" & _
            "3, H24, H25, H26, H27, H3, H4, H5, H6, H7, H8, H9, ID FROM T_YardG1T3"
        Me.OleDbSelectCommand5.Connection = Me.cnRalvaNia
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = resources.GetString("OleDbUpdateCommand5.CommandText")
        Me.OleDbUpdateCommand5.Connection = Me.cnRalvaNia
        Me.OleDbUpdateCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("H1", System.Data.OleDb.OleDbType.SmallInt, 0, "H1"), New System.Data.OleDb.OleDbParameter("H10", System.Data.OleDb.OleDbType.SmallInt, 0, "H10"), New System.Data.OleDb.OleDbParameter("H11", System.Data.OleDb.OleDbType.SmallInt, 0, "H11"), New System.Data.OleDb.OleDbParameter("H12", System.Data.OleDb.OleDbType.SmallInt, 0, "H12"), New System.Data.OleDb.OleDbParameter("H13", System.Data.OleDb.OleDbType.SmallInt, 0, "H13"), New System.Data.OleDb.OleDbParameter("H14", System.Data.OleDb.OleDbType.SmallInt, 0, "H14"), New System.Data.OleDb.OleDbParameter("H15", System.Data.OleDb.OleDbType.SmallInt, 0, "H15"), New System.Data.OleDb.OleDbParameter("H16", System.Data.OleDb.OleDbType.SmallInt, 0, "H16"), New System.Data.OleDb.OleDbParameter("H17", System.Data.OleDb.OleDbType.SmallInt, 0, "H17"), New System.Data.OleDb.OleDbParameter("H18", System.Data.OleDb.OleDbType.SmallInt, 0, "H18"), New System.Data.OleDb.OleDbParameter("H19", System.Data.OleDb.OleDbType.SmallInt, 0, "H19"), New System.Data.OleDb.OleDbParameter("H2", System.Data.OleDb.OleDbType.SmallInt, 0, "H2"), New System.Data.OleDb.OleDbParameter("H20", System.Data.OleDb.OleDbType.SmallInt, 0, "H20"), New System.Data.OleDb.OleDbParameter("H21", System.Data.OleDb.OleDbType.SmallInt, 0, "H21"), New System.Data.OleDb.OleDbParameter("H22", System.Data.OleDb.OleDbType.SmallInt, 0, "H22"), New System.Data.OleDb.OleDbParameter("H23", System.Data.OleDb.OleDbType.SmallInt, 0, "H23"), New System.Data.OleDb.OleDbParameter("H24", System.Data.OleDb.OleDbType.SmallInt, 0, "H24"), New System.Data.OleDb.OleDbParameter("H25", System.Data.OleDb.OleDbType.SmallInt, 0, "H25"), New System.Data.OleDb.OleDbParameter("H26", System.Data.OleDb.OleDbType.SmallInt, 0, "H26"), New System.Data.OleDb.OleDbParameter("H27", System.Data.OleDb.OleDbType.SmallInt, 0, "H27"), New System.Data.OleDb.OleDbParameter("H3", System.Data.OleDb.OleDbType.SmallInt, 0, "H3"), New System.Data.OleDb.OleDbParameter("H4", System.Data.OleDb.OleDbType.SmallInt, 0, "H4"), New System.Data.OleDb.OleDbParameter("H5", System.Data.OleDb.OleDbType.SmallInt, 0, "H5"), New System.Data.OleDb.OleDbParameter("H6", System.Data.OleDb.OleDbType.SmallInt, 0, "H6"), New System.Data.OleDb.OleDbParameter("H7", System.Data.OleDb.OleDbType.SmallInt, 0, "H7"), New System.Data.OleDb.OleDbParameter("H8", System.Data.OleDb.OleDbType.SmallInt, 0, "H8"), New System.Data.OleDb.OleDbParameter("H9", System.Data.OleDb.OleDbType.SmallInt, 0, "H9"), New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daYardG2T0
        '
        Me.daYardG2T0.DeleteCommand = Me.OleDbDeleteCommand6
        Me.daYardG2T0.InsertCommand = Me.OleDbInsertCommand6
        Me.daYardG2T0.SelectCommand = Me.OleDbSelectCommand6
        Me.daYardG2T0.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "T_YardG2T0", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("H1", "H1"), New System.Data.Common.DataColumnMapping("H10", "H10"), New System.Data.Common.DataColumnMapping("H11", "H11"), New System.Data.Common.DataColumnMapping("H12", "H12"), New System.Data.Common.DataColumnMapping("H13", "H13"), New System.Data.Common.DataColumnMapping("H14", "H14"), New System.Data.Common.DataColumnMapping("H15", "H15"), New System.Data.Common.DataColumnMapping("H16", "H16"), New System.Data.Common.DataColumnMapping("H17", "H17"), New System.Data.Common.DataColumnMapping("H18", "H18"), New System.Data.Common.DataColumnMapping("H19", "H19"), New System.Data.Common.DataColumnMapping("H2", "H2"), New System.Data.Common.DataColumnMapping("H20", "H20"), New System.Data.Common.DataColumnMapping("H21", "H21"), New System.Data.Common.DataColumnMapping("H22", "H22"), New System.Data.Common.DataColumnMapping("H23", "H23"), New System.Data.Common.DataColumnMapping("H24", "H24"), New System.Data.Common.DataColumnMapping("H25", "H25"), New System.Data.Common.DataColumnMapping("H26", "H26"), New System.Data.Common.DataColumnMapping("H27", "H27"), New System.Data.Common.DataColumnMapping("H3", "H3"), New System.Data.Common.DataColumnMapping("H4", "H4"), New System.Data.Common.DataColumnMapping("H5", "H5"), New System.Data.Common.DataColumnMapping("H6", "H6"), New System.Data.Common.DataColumnMapping("H7", "H7"), New System.Data.Common.DataColumnMapping("H8", "H8"), New System.Data.Common.DataColumnMapping("H9", "H9"), New System.Data.Common.DataColumnMapping("ID", "ID")})})
        Me.daYardG2T0.UpdateCommand = Me.OleDbUpdateCommand6
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.CommandText = "DELETE FROM T_YardG2T0 WHERE (ID = ?)"
    End Sub

End Class
