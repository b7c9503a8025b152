Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_InitDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_InitRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kenmei2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenmei2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kenmei3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenmei3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kenmei4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenmei4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kenmei5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenmei5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kenmei6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenmei6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kenmei7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenmei7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kenmei8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenmei8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kenmei9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenmei9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayDetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayDetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeeName0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeeName0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeeName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeeName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeeName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeeName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeeName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeeName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IniOpt20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIniOpt20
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_InitRow
            Get
                Return CType(Me.Rows(index),T_InitRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_InitRow(ByVal ColorAlbtrs As Integer, ByVal ColorBirdie As Integer, ByVal ColorBogey As Integer, ByVal ColorDblBgy As Integer, ByVal ColorEagle As Integer, ByVal ColorOthers As Integer, ByVal ColorPar As Integer, ByVal ColorTrplBgy As Integer, ByVal CourseHP As String, ByVal DbVerNo As Integer, ByVal DefltRate0 As Short, ByVal DefltRate1 As Short, ByVal DefltRate2 As Short, ByVal DefltRate3 As Short, ByVal DetailExp0 As String, ByVal DetailExp1 As String, ByVal DetailExp2 As String, ByVal DetailExp3 As String, ByVal DetailExp4 As String, ByVal DetailExp5 As String, ByVal DetailExp6 As String, ByVal DetailExp7 As String, ByVal DetailName0 As String, ByVal DetailName1 As String, ByVal DetailName2 As String, ByVal DetailName3 As String, ByVal DetailName4 As String, ByVal DetailName5 As String, ByVal DetailName6 As String, ByVal DetailName7 As String, ByVal GreenGrass1 As String, ByVal GreenGrass2 As String, ByVal GreenName1 As String, ByVal GreenName2 As String, ByVal ID As Integer, ByVal JGAHP As String, ByVal Kenmei0 As String, ByVal Kenmei1 As String, ByVal Kenmei2 As String, ByVal Kenmei3 As String, ByVal Kenmei4 As String, ByVal Kenmei5 As String, ByVal Kenmei6 As String, ByVal Kenmei7 As String, ByVal Kenmei8 As String, ByVal Kenmei9 As String, ByVal MUN As String, ByVal PlayDetail As Boolean, ByVal TeeName0 As String, ByVal TeeName1 As String, ByVal TeeName2 As String, ByVal TeeName3 As String, ByVal IniOpt1 As String, ByVal IniOpt2 As String, ByVal IniOpt3 As String, ByVal IniOpt4 As String, ByVal IniOpt5 As String, ByVal IniOpt6 As String, ByVal IniOpt7 As String, ByVal IniOpt8 As String, ByVal IniOpt9 As String, ByVal IniOpt10 As String, ByVal IniOpt11 As String, ByVal IniOpt12 As String, ByVal IniOpt13 As String, ByVal IniOpt14 As String, ByVal IniOpt15 As String, ByVal IniOpt16 As String, ByVal IniOpt17 As String, ByVal IniOpt18 As String, ByVal IniOpt19 As String, ByVal IniOpt20 As String) As T_InitRow
            Dim rowT_InitRow As T_InitRow = CType(Me.NewRow,T_InitRow)
            Dim columnValuesArray() As Object = New Object() {ColorAlbtrs, ColorBirdie, ColorBogey, ColorDblBgy, ColorEagle, ColorOthers, ColorPar, ColorTrplBgy, CourseHP, DbVerNo, DefltRate0, DefltRate1, DefltRate2, DefltRate3, DetailExp0, DetailExp1, DetailExp2, DetailExp3, DetailExp4, DetailExp5, DetailExp6, DetailExp7, DetailName0, DetailName1, DetailName2, DetailName3, DetailName4, DetailName5, DetailName6, DetailName7, GreenGrass1, GreenGrass2, GreenName1, GreenName2, ID, JGAHP, Kenmei0, Kenmei1, Kenmei2, Kenmei3, Kenmei4, Kenmei5, Kenmei6, Kenmei7, Kenmei8, Kenmei9, MUN, PlayDetail, TeeName0, TeeName1, TeeName2, TeeName3, IniOpt1, IniOpt2, IniOpt3, IniOpt4, IniOpt5, IniOpt6, IniOpt7, IniOpt8, IniOpt9, IniOpt10, IniOpt11, IniOpt12, IniOpt13, IniOpt14, IniOpt15, IniOpt16, IniOpt17, IniOpt18, IniOpt19, IniOpt20}
            rowT_InitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_InitRow)
            Return rowT_InitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As T_InitRow
            Return CType(Me.Rows.Find(New Object() {ID}),T_InitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_InitDataTable = CType(MyBase.Clone,T_InitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_InitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnColorAlbtrs = MyBase.Columns("ColorAlbtrs")
            Me.columnColorBirdie = MyBase.Columns("ColorBirdie")
            Me.columnColorBogey = MyBase.Columns("ColorBogey")
            Me.columnColorDblBgy = MyBase.Columns("ColorDblBgy")
            Me.columnColorEagle = MyBase.Columns("ColorEagle")
            Me.columnColorOthers = MyBase.Columns("ColorOthers")
            Me.columnColorPar = MyBase.Columns("ColorPar")
            Me.columnColorTrplBgy = MyBase.Columns("ColorTrplBgy")
            Me.columnCourseHP = MyBase.Columns("CourseHP")
            Me.columnDbVerNo = MyBase.Columns("DbVerNo")
            Me.columnDefltRate0 = MyBase.Columns("DefltRate0")
            Me.columnDefltRate1 = MyBase.Columns("DefltRate1")
            Me.columnDefltRate2 = MyBase.Columns("DefltRate2")
            Me.columnDefltRate3 = MyBase.Columns("DefltRate3")
            Me.columnDetailExp0 = MyBase.Columns("DetailExp0")
            Me.columnDetailExp1 = MyBase.Columns("DetailExp1")
            Me.columnDetailExp2 = MyBase.Columns("DetailExp2")
            Me.columnDetailExp3 = MyBase.Columns("DetailExp3")
            Me.columnDetailExp4 = MyBase.Columns("DetailExp4")
            Me.columnDetailExp5 = MyBase.Columns("DetailExp5")
            Me.columnDetailExp6 = MyBase.Columns("DetailExp6")
            Me.columnDetailExp7 = MyBase.Columns("DetailExp7")
            Me.columnDetailName0 = MyBase.Columns("DetailName0")
            Me.columnDetailName1 = MyBase.Columns("DetailName1")
            Me.columnDetailName2 = MyBase.Columns("DetailName2")
            Me.columnDetailName3 = MyBase.Columns("DetailName3")
            Me.columnDetailName4 = MyBase.Columns("DetailName4")
            Me.columnDetailName5 = MyBase.Columns("DetailName5")
            Me.columnDetailName6 = MyBase.Columns("DetailName6")
            Me.columnDetailName7 = MyBase.Columns("DetailName7")
            Me.columnGreenGrass1 = MyBase.Columns("GreenGrass1")
            Me.columnGreenGrass2 = MyBase.Columns("GreenGrass2")
            Me.columnGreenName1 = MyBase.Columns("GreenName1")
            Me.columnGreenName2 = MyBase.Columns("GreenName2")
            Me.columnID = MyBase.Columns("ID")
            Me.columnJGAHP = MyBase.Columns("JGAHP")
            Me.columnKenmei0 = MyBase.Columns("Kenmei0")
            Me.columnKenmei1 = MyBase.Columns("Kenmei1")
            Me.columnKenmei2 = MyBase.Columns("Kenmei2")
            Me.columnKenmei3 = MyBase.Columns("Kenmei3")
            Me.columnKenmei4 = MyBase.Columns("Kenmei4")
            Me.columnKenmei5 = MyBase.Columns("Kenmei5")
            Me.columnKenmei6 = MyBase.Columns("Kenmei6")
            Me.columnKenmei7 = MyBase.Columns("Kenmei7")
            Me.columnKenmei8 = MyBase.Columns("Kenmei8")
            Me.columnKenmei9 = MyBase.Columns("Kenmei9")
            Me.columnMUN = MyBase.Columns("MUN")
            Me.columnPlayDetail = MyBase.Columns("PlayDetail")
            Me.columnTeeName0 = MyBase.Columns("TeeName0")
            Me.columnTeeName1 = MyBase.Columns("TeeName1")
            Me.columnTeeName2 = MyBase.Columns("TeeName2")
            Me.columnTeeName3 = MyBase.Columns("TeeName3")
            Me.columnIniOpt1 = MyBase.Columns("IniOpt1")
            Me.columnIniOpt2 = MyBase.Columns("IniOpt2")
            Me.columnIniOpt3 = MyBase.Columns("IniOpt3")
            Me.columnIniOpt4 = MyBase.Columns("IniOpt4")
            Me.columnIniOpt5 = MyBase.Columns("IniOpt5")
            Me.columnIniOpt6 = MyBase.Columns("IniOpt6")
            Me.columnIniOpt7 = MyBase.Columns("IniOpt7")
            Me.columnIniOpt8 = MyBase.Columns("IniOpt8")
            Me.columnIniOpt9 = MyBase.Columns("IniOpt9")
            Me.columnIniOpt10 = MyBase.Columns("IniOpt10")
            Me.columnIniOpt11 = MyBase.Columns("IniOpt11")
            Me.columnIniOpt12 = MyBase.Columns("IniOpt12")
            Me.columnIniOpt13 = MyBase.Columns("IniOpt13")
            Me.columnIniOpt14 = MyBase.Columns("IniOpt14")
            Me.columnIniOpt15 = MyBase.Columns("IniOpt15")
            Me.columnIniOpt16 = MyBase.Columns("IniOpt16")
            Me.columnIniOpt17 = MyBase.Columns("IniOpt17")
            Me.columnIniOpt18 = MyBase.Columns("IniOpt18")
            Me.columnIniOpt19 = MyBase.Columns("IniOpt19")
            Me.columnIniOpt20 = MyBase.Columns("IniOpt20")
        End Sub
    End Class
    
    Partial Public Class T_YardG1T2Row
        Inherits Global.System.Data.DataRow
        
        Private tableT_YardG1T2 As T_YardG1T2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_YardG1T2 = CType(Me.Table,T_YardG1T2DataTable)
        End Sub
    End Class
    
    Partial Public Class T_YardG1T3Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_YardG1T3 = CType(Me.Table,T_YardG1T3DataTable)
        End Sub
    End Class
    
    Partial Public Class T_YardG2T1Row
        Inherits Global.System.Data.DataRow
        
        Private tableT_YardG2T1 As T_YardG2T1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_YardG2T1 = CType(Me.Table,T_YardG2T1DataTable)
        End Sub
    End Class
    
    Partial Public Class T_YardG2T2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_YardG2T2 = CType(Me.Table,T_YardG2T2DataTable)
        End Sub
    End Class
    
    Partial Public Class T_PlayInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_PlayInfo = CType(Me.Table,T_PlayInfoDataTable)
        End Sub
    End Class
    
    Partial Public Class T_PlayDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_PlayDetail = CType(Me.Table,T_PlayDetailDataTable)
        End Sub
    End Class
    
    Partial Public Class T_PlayPatRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_PlayPat = CType(Me.Table,T_PlayPatDataTable)
        End Sub
    End Class
    
    Partial Public Class T_InitRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Init = CType(Me.Table,T_InitDataTable)
        End Sub
    End Class
    
    Partial Public Class T_PlayNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_PlayName As T_PlayNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_PlayName = CType(Me.Table,T_PlayNameDataTable)
        End Sub
    End Class
    
    Partial Public Class T_MeiboRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Meibo = CType(Me.Table,T_MeiboDataTable)
        End Sub
    End Class
    
    Partial Public Class T_CompeParamRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_CompeParam As T_CompeParamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_CompeParam = CType(Me.Table,T_CompeParamDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_YardG1T0RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_YardG1T0Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_YardG1T0Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_YardG1T0Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_YardG1T1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_YardG1T1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_YardG1T1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_YardG1T1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_YardG1T2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_YardG1T2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_YardG1T2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_YardG1T2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_YardG1T3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_YardG1T3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_YardG1T3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_YardG1T3Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
