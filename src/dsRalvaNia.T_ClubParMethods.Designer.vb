Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ClubParDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ClubParRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClabParOpt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabParOpt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ClubParRow
            Get
                Return CType(Me.Rows(index),T_ClubParRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ClubParRowChanging As T_ClubParRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ClubParRowChanged As T_ClubParRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ClubParRowDeleting As T_ClubParRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ClubParRowDeleted As T_ClubParRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ClubParRow(ByVal row As T_ClubParRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ClubParRow(ByVal H1 As Byte, ByVal H10 As Byte, ByVal H11 As Byte, ByVal H12 As Byte, ByVal H13 As Byte, ByVal H14 As Byte, ByVal H15 As Byte, ByVal H16 As Byte, ByVal H17 As Byte, ByVal H18 As Byte, ByVal H19 As Byte, ByVal H2 As Byte, ByVal H20 As Byte, ByVal H21 As Byte, ByVal H22 As Byte, ByVal H23 As Byte, ByVal H24 As Byte, ByVal H25 As Byte, ByVal H26 As Byte, ByVal H27 As Byte, ByVal H3 As Byte, ByVal H4 As Byte, ByVal H5 As Byte, ByVal H6 As Byte, ByVal H7 As Byte, ByVal H8 As Byte, ByVal H9 As Byte, ByVal ID As Integer, ByVal ClabParOpt1 As String, ByVal ClabParOpt2 As String, ByVal ClabParOpt3 As String, ByVal ClabParOpt4 As String, ByVal ClabParOpt5 As String, ByVal ClabParOpt6 As String, ByVal ClabParOpt7 As String, ByVal ClabParOpt8 As String, ByVal ClabParOpt9 As String, ByVal ClabParOpt10 As String) As T_ClubParRow
            Dim rowT_ClubParRow As T_ClubParRow = CType(Me.NewRow,T_ClubParRow)
            Dim columnValuesArray() As Object = New Object() {H1, H10, H11, H12, H13, H14, H15, H16, H17, H18, H19, H2, H20, H21, H22, H23, H24, H25, H26, H27, H3, H4, H5, H6, H7, H8, H9, ID, ClabParOpt1, ClabParOpt2, ClabParOpt3, ClabParOpt4, ClabParOpt5, ClabParOpt6, ClabParOpt7, ClabParOpt8, ClabParOpt9, ClabParOpt10}
            rowT_ClubParRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ClubParRow)
            Return rowT_ClubParRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As T_ClubParRow
            Return CType(Me.Rows.Find(New Object() {ID}),T_ClubParRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ClubParDataTable = CType(MyBase.Clone,T_ClubParDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ClubParDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnH1 = MyBase.Columns("H1")
            Me.columnH10 = MyBase.Columns("H10")
            Me.columnH11 = MyBase.Columns("H11")
            Me.columnH12 = MyBase.Columns("H12")
            Me.columnH13 = MyBase.Columns("H13")
            Me.columnH14 = MyBase.Columns("H14")
            Me.columnH15 = MyBase.Columns("H15")
            Me.columnH16 = MyBase.Columns("H16")
            Me.columnH17 = MyBase.Columns("H17")
            Me.columnH18 = MyBase.Columns("H18")
            Me.columnH19 = MyBase.Columns("H19")
            Me.columnH2 = MyBase.Columns("H2")
            Me.columnH20 = MyBase.Columns("H20")
            Me.columnH21 = MyBase.Columns("H21")
            Me.columnH22 = MyBase.Columns("H22")
            Me.columnH23 = MyBase.Columns("H23")
            Me.columnH24 = MyBase.Columns("H24")
            Me.columnH25 = MyBase.Columns("H25")
            Me.columnH26 = MyBase.Columns("H26")
            Me.columnH27 = MyBase.Columns("H27")
            Me.columnH3 = MyBase.Columns("H3")
            Me.columnH4 = MyBase.Columns("H4")
            Me.columnH5 = MyBase.Columns("H5")
            Me.columnH6 = MyBase.Columns("H6")
            Me.columnH7 = MyBase.Columns("H7")
            Me.columnH8 = MyBase.Columns("H8")
            Me.columnH9 = MyBase.Columns("H9")
            Me.columnID = MyBase.Columns("ID")
            Me.columnClabParOpt1 = MyBase.Columns("ClabParOpt1")
            Me.columnClabParOpt2 = MyBase.Columns("ClabParOpt2")
            Me.columnClabParOpt3 = MyBase.Columns("ClabParOpt3")
            Me.columnClabParOpt4 = MyBase.Columns("ClabParOpt4")
            Me.columnClabParOpt5 = MyBase.Columns("ClabParOpt5")
            Me.columnClabParOpt6 = MyBase.Columns("ClabParOpt6")
            Me.columnClabParOpt7 = MyBase.Columns("ClabParOpt7")
            Me.columnClabParOpt8 = MyBase.Columns("ClabParOpt8")
            Me.columnClabParOpt9 = MyBase.Columns("ClabParOpt9")
            Me.columnClabParOpt10 = MyBase.Columns("ClabParOpt10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnH1 = New Global.System.Data.DataColumn("H1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH1)
            Me.columnH10 = New Global.System.Data.DataColumn("H10", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH10)
            Me.columnH11 = New Global.System.Data.DataColumn("H11", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH11)
            Me.columnH12 = New Global.System.Data.DataColumn("H12", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH12)
            Me.columnH13 = New Global.System.Data.DataColumn("H13", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH13)
            Me.columnH14 = New Global.System.Data.DataColumn("H14", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH14)
            Me.columnH15 = New Global.System.Data.DataColumn("H15", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH15)
            Me.columnH16 = New Global.System.Data.DataColumn("H16", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH16)
            Me.columnH17 = New Global.System.Data.DataColumn("H17", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH17)
            Me.columnH18 = New Global.System.Data.DataColumn("H18", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH18)
            Me.columnH19 = New Global.System.Data.DataColumn("H19", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH19)
            Me.columnH2 = New Global.System.Data.DataColumn("H2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH2)
            Me.columnH20 = New Global.System.Data.DataColumn("H20", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH20)
            Me.columnH21 = New Global.System.Data.DataColumn("H21", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH21)
            Me.columnH22 = New Global.System.Data.DataColumn("H22", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH22)
            Me.columnH23 = New Global.System.Data.DataColumn("H23", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH23)
            Me.columnH24 = New Global.System.Data.DataColumn("H24", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH24)
            Me.columnH25 = New Global.System.Data.DataColumn("H25", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH25)
            Me.columnH26 = New Global.System.Data.DataColumn("H26", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH26)
            Me.columnH27 = New Global.System.Data.DataColumn("H27", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH27)
            Me.columnH3 = New Global.System.Data.DataColumn("H3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH3)
            Me.columnH4 = New Global.System.Data.DataColumn("H4", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH4)
            Me.columnH5 = New Global.System.Data.DataColumn("H5", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH5)
            Me.columnH6 = New Global.System.Data.DataColumn("H6", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH6)
            Me.columnH7 = New Global.System.Data.DataColumn("H7", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH7)
            Me.columnH8 = New Global.System.Data.DataColumn("H8", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH8)
            Me.columnH9 = New Global.System.Data.DataColumn("H9", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH9)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnClabParOpt1 = New Global.System.Data.DataColumn("ClabParOpt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt1)
            Me.columnClabParOpt2 = New Global.System.Data.DataColumn("ClabParOpt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt2)
            Me.columnClabParOpt3 = New Global.System.Data.DataColumn("ClabParOpt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt3)
            Me.columnClabParOpt4 = New Global.System.Data.DataColumn("ClabParOpt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt4)
            Me.columnClabParOpt5 = New Global.System.Data.DataColumn("ClabParOpt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt5)
            Me.columnClabParOpt6 = New Global.System.Data.DataColumn("ClabParOpt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt6)
            Me.columnClabParOpt7 = New Global.System.Data.DataColumn("ClabParOpt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt7)
            Me.columnClabParOpt8 = New Global.System.Data.DataColumn("ClabParOpt8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt8)
            Me.columnClabParOpt9 = New Global.System.Data.DataColumn("ClabParOpt9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt9)
            Me.columnClabParOpt10 = New Global.System.Data.DataColumn("ClabParOpt10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabParOpt10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnClabParOpt1.MaxLength = 50
            Me.columnClabParOpt2.MaxLength = 50
            Me.columnClabParOpt3.MaxLength = 50
            Me.columnClabParOpt4.MaxLength = 50
            Me.columnClabParOpt5.MaxLength = 50
            Me.columnClabParOpt6.MaxLength = 50
            Me.columnClabParOpt7.MaxLength = 50
            Me.columnClabParOpt8.MaxLength = 50
            Me.columnClabParOpt9.MaxLength = 50
            Me.columnClabParOpt10.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ClubParRow() As T_ClubParRow
            Return CType(Me.NewRow,T_ClubParRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ClubParRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ClubParRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ClubParRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ClubParRowChanged(Me, New T_ClubParRowChangeEvent(CType(e.Row,T_ClubParRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ClubParRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ClubParRowChanging(Me, New T_ClubParRowChangeEvent(CType(e.Row,T_ClubParRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ClubParRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ClubParRowDeleted(Me, New T_ClubParRowChangeEvent(CType(e.Row,T_ClubParRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ClubParRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ClubParRowDeleting(Me, New T_ClubParRowChangeEvent(CType(e.Row,T_ClubParRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ClubParRow(ByVal row As T_ClubParRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRalvaNia = New dsRalvaNia()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "T_ClubParDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T_ClubHDCPDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ClubHDCPRow)
        
        Private columnH1 As Global.System.Data.DataColumn
        
        Private columnH10 As Global.System.Data.DataColumn
        
        Private columnH11 As Global.System.Data.DataColumn
        
        Private columnH12 As Global.System.Data.DataColumn
        
        Private columnH13 As Global.System.Data.DataColumn
        
        Private columnH14 As Global.System.Data.DataColumn
        
        Private columnH15 As Global.System.Data.DataColumn
        
        Private columnH16 As Global.System.Data.DataColumn
        
        Private columnH17 As Global.System.Data.DataColumn
        
        Private columnH18 As Global.System.Data.DataColumn
        
        Private columnH19 As Global.System.Data.DataColumn
        
        Private columnH2 As Global.System.Data.DataColumn
        
        Private columnH20 As Global.System.Data.DataColumn
        
        Private columnH21 As Global.System.Data.DataColumn
        
        Private columnH22 As Global.System.Data.DataColumn
        
        Private columnH23 As Global.System.Data.DataColumn
        
        Private columnH24 As Global.System.Data.DataColumn
        
        Private columnH25 As Global.System.Data.DataColumn
        
        Private columnH26 As Global.System.Data.DataColumn
        
        Private columnH27 As Global.System.Data.DataColumn
        
        Private columnH3 As Global.System.Data.DataColumn
        
        Private columnH4 As Global.System.Data.DataColumn
        
        Private columnH5 As Global.System.Data.DataColumn
        
        Private columnH6 As Global.System.Data.DataColumn
        
        Private columnH7 As Global.System.Data.DataColumn
        
        Private columnH8 As Global.System.Data.DataColumn
        
        Private columnH9 As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ClubHDCP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
