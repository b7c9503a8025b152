Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_CourseRateDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_CourseRateRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddT_CourseRateRow( _
                    ByVal G1C12T0 As Short,  _
                    ByVal G1C12T1 As Short,  _
                    ByVal G1C12T2 As Short,  _
                    ByVal G1C12T3 As Short,  _
                    ByVal G1C13T0 As Short,  _
                    ByVal G1C13T1 As Short,  _
                    ByVal G1C13T2 As Short,  _
                    ByVal G1C13T3 As Short,  _
                    ByVal G1C23T0 As Short,  _
                    ByVal G1C23T1 As Short,  _
                    ByVal G1C23T2 As Short,  _
                    ByVal G1C23T3 As Short,  _
                    ByVal G2C12T0 As Short,  _
                    ByVal G2C12T1 As Short,  _
                    ByVal G2C12T2 As Short,  _
                    ByVal G2C12T3 As Short,  _
                    ByVal G2C13T0 As Short,  _
                    ByVal G2C13T1 As Short,  _
                    ByVal G2C13T2 As Short,  _
                    ByVal G2C13T3 As Short,  _
                    ByVal G2C23T0 As Short,  _
                    ByVal G2C23T1 As Short,  _
                    ByVal G2C23T2 As Short,  _
                    ByVal G2C23T3 As Short,  _
                    ByVal ID As Single,  _
                    ByVal S1C12T0 As Short,  _
                    ByVal S1C13T0 As Short,  _
                    ByVal S1C23T0 As Short,  _
                    ByVal S2C12T0 As Short,  _
                    ByVal S2C13T0 As Short,  _
                    ByVal S2C23T0 As Short,  _
                    ByVal S1C12T1 As Short,  _
                    ByVal S1C13T1 As Short,  _
                    ByVal S1C23T1 As Short,  _
                    ByVal S2C12T1 As Short,  _
                    ByVal S2C13T1 As Short,  _
                    ByVal S2C23T1 As Short,  _
                    ByVal S1C12T2 As Short,  _
                    ByVal S1C13T2 As Short,  _
                    ByVal S1C23T2 As Short,  _
                    ByVal S2C12T2 As Short,  _
                    ByVal S2C13T2 As Short,  _
                    ByVal S2C23T2 As Short,  _
                    ByVal S1C12T3 As Short,  _
                    ByVal S1C13T3 As Short,  _
                    ByVal S1C23T3 As Short,  _
                    ByVal S2C12T3 As Short,  _
                    ByVal S2C13T3 As Short,  _
                    ByVal S2C23T3 As Short,  _
                    ByVal CRateA As String,  _
                    ByVal CRateB As String,  _
                    ByVal CRateC As String) As T_CourseRateRow
            Dim rowT_CourseRateRow As T_CourseRateRow = CType(Me.NewRow,T_CourseRateRow)
            Dim columnValuesArray() As Object = New Object() {G1C12T0, G1C12T1, G1C12T2, G1C12T3, G1C13T0, G1C13T1, G1C13T2, G1C13T3, G1C23T0, G1C23T1, G1C23T2, G1C23T3, G2C12T0, G2C12T1, G2C12T2, G2C12T3, G2C13T0, G2C13T1, G2C13T2, G2C13T3, G2C23T0, G2C23T1, G2C23T2, G2C23T3, ID, S1C12T0, S1C13T0, S1C23T0, S2C12T0, S2C13T0, S2C23T0, S1C12T1, S1C13T1, S1C23T1, S2C12T1, S2C13T1, S2C23T1, S1C12T2, S1C13T2, S1C23T2, S2C12T2, S2C13T2, S2C23T2, S1C12T3, S1C13T3, S1C23T3, S2C12T3, S2C13T3, S2C23T3, CRateA, CRateB, CRateC}
            rowT_CourseRateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_CourseRateRow)
            Return rowT_CourseRateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Single) As T_CourseRateRow
            Return CType(Me.Rows.Find(New Object() {ID}),T_CourseRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_CourseRateDataTable = CType(MyBase.Clone,T_CourseRateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_CourseRateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnG1C12T0 = MyBase.Columns("G1C12T0")
            Me.columnG1C12T1 = MyBase.Columns("G1C12T1")
            Me.columnG1C12T2 = MyBase.Columns("G1C12T2")
            Me.columnG1C12T3 = MyBase.Columns("G1C12T3")
            Me.columnG1C13T0 = MyBase.Columns("G1C13T0")
            Me.columnG1C13T1 = MyBase.Columns("G1C13T1")
            Me.columnG1C13T2 = MyBase.Columns("G1C13T2")
            Me.columnG1C13T3 = MyBase.Columns("G1C13T3")
            Me.columnG1C23T0 = MyBase.Columns("G1C23T0")
            Me.columnG1C23T1 = MyBase.Columns("G1C23T1")
            Me.columnG1C23T2 = MyBase.Columns("G1C23T2")
            Me.columnG1C23T3 = MyBase.Columns("G1C23T3")
            Me.columnG2C12T0 = MyBase.Columns("G2C12T0")
            Me.columnG2C12T1 = MyBase.Columns("G2C12T1")
            Me.columnG2C12T2 = MyBase.Columns("G2C12T2")
            Me.columnG2C12T3 = MyBase.Columns("G2C12T3")
            Me.columnG2C13T0 = MyBase.Columns("G2C13T0")
            Me.columnG2C13T1 = MyBase.Columns("G2C13T1")
            Me.columnG2C13T2 = MyBase.Columns("G2C13T2")
            Me.columnG2C13T3 = MyBase.Columns("G2C13T3")
            Me.columnG2C23T0 = MyBase.Columns("G2C23T0")
            Me.columnG2C23T1 = MyBase.Columns("G2C23T1")
            Me.columnG2C23T2 = MyBase.Columns("G2C23T2")
            Me.columnG2C23T3 = MyBase.Columns("G2C23T3")
            Me.columnID = MyBase.Columns("ID")
            Me.columnS1C12T0 = MyBase.Columns("S1C12T0")
            Me.columnS1C13T0 = MyBase.Columns("S1C13T0")
            Me.columnS1C23T0 = MyBase.Columns("S1C23T0")
            Me.columnS2C12T0 = MyBase.Columns("S2C12T0")
            Me.columnS2C13T0 = MyBase.Columns("S2C13T0")
            Me.columnS2C23T0 = MyBase.Columns("S2C23T0")
            Me.columnS1C12T1 = MyBase.Columns("S1C12T1")
            Me.columnS1C13T1 = MyBase.Columns("S1C13T1")
            Me.columnS1C23T1 = MyBase.Columns("S1C23T1")
            Me.columnS2C12T1 = MyBase.Columns("S2C12T1")
            Me.columnS2C13T1 = MyBase.Columns("S2C13T1")
            Me.columnS2C23T1 = MyBase.Columns("S2C23T1")
            Me.columnS1C12T2 = MyBase.Columns("S1C12T2")
            Me.columnS1C13T2 = MyBase.Columns("S1C13T2")
            Me.columnS1C23T2 = MyBase.Columns("S1C23T2")
            Me.columnS2C12T2 = MyBase.Columns("S2C12T2")
            Me.columnS2C13T2 = MyBase.Columns("S2C13T2")
            Me.columnS2C23T2 = MyBase.Columns("S2C23T2")
            Me.columnS1C12T3 = MyBase.Columns("S1C12T3")
            Me.columnS1C13T3 = MyBase.Columns("S1C13T3")
            Me.columnS1C23T3 = MyBase.Columns("S1C23T3")
            Me.columnS2C12T3 = MyBase.Columns("S2C12T3")
            Me.columnS2C13T3 = MyBase.Columns("S2C13T3")
            Me.columnS2C23T3 = MyBase.Columns("S2C23T3")
            Me.columnCRateA = MyBase.Columns("CRateA")
            Me.columnCRateB = MyBase.Columns("CRateB")
            Me.columnCRateC = MyBase.Columns("CRateC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnG1C12T0 = New Global.System.Data.DataColumn("G1C12T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C12T0)
            Me.columnG1C12T1 = New Global.System.Data.DataColumn("G1C12T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C12T1)
            Me.columnG1C12T2 = New Global.System.Data.DataColumn("G1C12T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C12T2)
            Me.columnG1C12T3 = New Global.System.Data.DataColumn("G1C12T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C12T3)
            Me.columnG1C13T0 = New Global.System.Data.DataColumn("G1C13T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C13T0)
            Me.columnG1C13T1 = New Global.System.Data.DataColumn("G1C13T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C13T1)
            Me.columnG1C13T2 = New Global.System.Data.DataColumn("G1C13T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C13T2)
            Me.columnG1C13T3 = New Global.System.Data.DataColumn("G1C13T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C13T3)
            Me.columnG1C23T0 = New Global.System.Data.DataColumn("G1C23T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C23T0)
            Me.columnG1C23T1 = New Global.System.Data.DataColumn("G1C23T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C23T1)
            Me.columnG1C23T2 = New Global.System.Data.DataColumn("G1C23T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C23T2)
            Me.columnG1C23T3 = New Global.System.Data.DataColumn("G1C23T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1C23T3)
            Me.columnG2C12T0 = New Global.System.Data.DataColumn("G2C12T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C12T0)
            Me.columnG2C12T1 = New Global.System.Data.DataColumn("G2C12T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C12T1)
            Me.columnG2C12T2 = New Global.System.Data.DataColumn("G2C12T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C12T2)
            Me.columnG2C12T3 = New Global.System.Data.DataColumn("G2C12T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C12T3)
            Me.columnG2C13T0 = New Global.System.Data.DataColumn("G2C13T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C13T0)
            Me.columnG2C13T1 = New Global.System.Data.DataColumn("G2C13T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C13T1)
            Me.columnG2C13T2 = New Global.System.Data.DataColumn("G2C13T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C13T2)
            Me.columnG2C13T3 = New Global.System.Data.DataColumn("G2C13T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C13T3)
            Me.columnG2C23T0 = New Global.System.Data.DataColumn("G2C23T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C23T0)
            Me.columnG2C23T1 = New Global.System.Data.DataColumn("G2C23T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C23T1)
            Me.columnG2C23T2 = New Global.System.Data.DataColumn("G2C23T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C23T2)
            Me.columnG2C23T3 = New Global.System.Data.DataColumn("G2C23T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2C23T3)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnS1C12T0 = New Global.System.Data.DataColumn("S1C12T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C12T0)
            Me.columnS1C13T0 = New Global.System.Data.DataColumn("S1C13T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C13T0)
            Me.columnS1C23T0 = New Global.System.Data.DataColumn("S1C23T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C23T0)
            Me.columnS2C12T0 = New Global.System.Data.DataColumn("S2C12T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C12T0)
            Me.columnS2C13T0 = New Global.System.Data.DataColumn("S2C13T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C13T0)
            Me.columnS2C23T0 = New Global.System.Data.DataColumn("S2C23T0", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C23T0)
            Me.columnS1C12T1 = New Global.System.Data.DataColumn("S1C12T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C12T1)
            Me.columnS1C13T1 = New Global.System.Data.DataColumn("S1C13T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C13T1)
            Me.columnS1C23T1 = New Global.System.Data.DataColumn("S1C23T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C23T1)
            Me.columnS2C12T1 = New Global.System.Data.DataColumn("S2C12T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C12T1)
            Me.columnS2C13T1 = New Global.System.Data.DataColumn("S2C13T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C13T1)
            Me.columnS2C23T1 = New Global.System.Data.DataColumn("S2C23T1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C23T1)
            Me.columnS1C12T2 = New Global.System.Data.DataColumn("S1C12T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C12T2)
            Me.columnS1C13T2 = New Global.System.Data.DataColumn("S1C13T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C13T2)
            Me.columnS1C23T2 = New Global.System.Data.DataColumn("S1C23T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C23T2)
            Me.columnS2C12T2 = New Global.System.Data.DataColumn("S2C12T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C12T2)
            Me.columnS2C13T2 = New Global.System.Data.DataColumn("S2C13T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C13T2)
            Me.columnS2C23T2 = New Global.System.Data.DataColumn("S2C23T2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C23T2)
            Me.columnS1C12T3 = New Global.System.Data.DataColumn("S1C12T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C12T3)
            Me.columnS1C13T3 = New Global.System.Data.DataColumn("S1C13T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C13T3)
            Me.columnS1C23T3 = New Global.System.Data.DataColumn("S1C23T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1C23T3)
            Me.columnS2C12T3 = New Global.System.Data.DataColumn("S2C12T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C12T3)
            Me.columnS2C13T3 = New Global.System.Data.DataColumn("S2C13T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C13T3)
            Me.columnS2C23T3 = New Global.System.Data.DataColumn("S2C23T3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2C23T3)
            Me.columnCRateA = New Global.System.Data.DataColumn("CRateA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRateA)
            Me.columnCRateB = New Global.System.Data.DataColumn("CRateB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRateB)
            Me.columnCRateC = New Global.System.Data.DataColumn("CRateC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRateC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCRateA.MaxLength = 50
            Me.columnCRateB.MaxLength = 50
            Me.columnCRateC.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_CourseRateRow() As T_CourseRateRow
            Return CType(Me.NewRow,T_CourseRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_CourseRateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_CourseRateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_CourseRateRowChanged(Me, New T_CourseRateRowChangeEvent(CType(e.Row,T_CourseRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_CourseRateRowChanging(Me, New T_CourseRateRowChangeEvent(CType(e.Row,T_CourseRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_CourseRateRowDeleted(Me, New T_CourseRateRowChangeEvent(CType(e.Row,T_CourseRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_CourseRateRowDeleting(Me, New T_CourseRateRowChangeEvent(CType(e.Row,T_CourseRateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_CourseRateRow(ByVal row As T_CourseRateRow)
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
            attribute2.FixedValue = "T_CourseRateDataTable"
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
    Partial Public Class T_PlayDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_PlayDetailRow)
        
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
        
        Private columnH3 As Global.System.Data.DataColumn
        
        Private columnH4 As Global.System.Data.DataColumn
        
        Private columnH5 As Global.System.Data.DataColumn
        
        Private columnH6 As Global.System.Data.DataColumn
        
        Private columnH7 As Global.System.Data.DataColumn
        
        Private columnH8 As Global.System.Data.DataColumn
        
        Private columnH9 As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt1 As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt2 As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt3 As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt4 As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt5 As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt6 As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt7 As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt8 As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt9 As Global.System.Data.DataColumn
        
        Private columnPlyDtlOpt10 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_PlayDetail"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property H15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH15
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PlayDetailRowChanging As T_PlayDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PlayDetailRowChanged As T_PlayDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PlayDetailRowDeleting As T_PlayDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PlayDetailRowDeleted As T_PlayDetailRowChangeEventHandler
        
    End Class
    
End Class
