Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_PlayInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_PlayInfoRow)
        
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
        Public ReadOnly Property BackCourseNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackCourseN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubFurigana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoPlayer1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoPlayer1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoPlayer2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoPlayer2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoPlayer3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoPlayer3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FrontCourseNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrontCourseN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GreenNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGreenN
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
        Public ReadOnly Property MealFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMealFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlaySelfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaySelf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartHrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartHr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransPortFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransPortFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WetherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWether
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HalfRoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHalfRound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlayOpt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlayOpt10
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_PlayInfoRow
            Get
                Return CType(Me.Rows(index),T_PlayInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PlayInfoRowChanging As T_PlayInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PlayInfoRowChanged As T_PlayInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PlayInfoRowDeleting As T_PlayInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_PlayInfoRowDeleted As T_PlayInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_PlayInfoRow(ByVal row As T_PlayInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_PlayInfoRow( _
                    ByVal BackCourseN As Byte,  _
                    ByVal ClubFurigana As String,  _
                    ByVal ClubID As Integer,  _
                    ByVal ClubName As String,  _
                    ByVal CoPlayer1 As String,  _
                    ByVal CoPlayer2 As String,  _
                    ByVal CoPlayer3 As String,  _
                    ByVal _Date As Date,  _
                    ByVal FrontCourseN As Byte,  _
                    ByVal GreenN As Byte,  _
                    ByVal ID As Integer,  _
                    ByVal MealFee As String,  _
                    ByVal Memo As String,  _
                    ByVal OtherFee As String,  _
                    ByVal PlayFee As String,  _
                    ByVal PlaySelf As Boolean,  _
                    ByVal StartHr As String,  _
                    ByVal StartMin As String,  _
                    ByVal Temperature As String,  _
                    ByVal TransPortFee As String,  _
                    ByVal Wether As String,  _
                    ByVal Wind As String,  _
                    ByVal Instart As String,  _
                    ByVal HalfRound As String,  _
                    ByVal PlayOpt1 As String,  _
                    ByVal PlayOpt2 As String,  _
                    ByVal PlayOpt3 As String,  _
                    ByVal PlayOpt4 As String,  _
                    ByVal PlayOpt5 As String,  _
                    ByVal PlayOpt6 As String,  _
                    ByVal PlayOpt7 As String,  _
                    ByVal PlayOpt8 As String,  _
                    ByVal PlayOpt9 As String,  _
                    ByVal PlayOpt10 As String) As T_PlayInfoRow
            Dim rowT_PlayInfoRow As T_PlayInfoRow = CType(Me.NewRow,T_PlayInfoRow)
            Dim columnValuesArray() As Object = New Object() {BackCourseN, ClubFurigana, ClubID, ClubName, CoPlayer1, CoPlayer2, CoPlayer3, _Date, FrontCourseN, GreenN, ID, MealFee, Memo, OtherFee, PlayFee, PlaySelf, StartHr, StartMin, Temperature, TransPortFee, Wether, Wind, Instart, HalfRound, PlayOpt1, PlayOpt2, PlayOpt3, PlayOpt4, PlayOpt5, PlayOpt6, PlayOpt7, PlayOpt8, PlayOpt9, PlayOpt10}
            rowT_PlayInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_PlayInfoRow)
            Return rowT_PlayInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As T_PlayInfoRow
            Return CType(Me.Rows.Find(New Object() {ID}),T_PlayInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_PlayInfoDataTable = CType(MyBase.Clone,T_PlayInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_PlayInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBackCourseN = MyBase.Columns("BackCourseN")
            Me.columnClubFurigana = MyBase.Columns("ClubFurigana")
            Me.columnClubID = MyBase.Columns("ClubID")
            Me.columnClubName = MyBase.Columns("ClubName")
            Me.columnCoPlayer1 = MyBase.Columns("CoPlayer1")
            Me.columnCoPlayer2 = MyBase.Columns("CoPlayer2")
            Me.columnCoPlayer3 = MyBase.Columns("CoPlayer3")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnFrontCourseN = MyBase.Columns("FrontCourseN")
            Me.columnGreenN = MyBase.Columns("GreenN")
            Me.columnID = MyBase.Columns("ID")
            Me.columnMealFee = MyBase.Columns("MealFee")
            Me.columnMemo = MyBase.Columns("Memo")
            Me.columnOtherFee = MyBase.Columns("OtherFee")
            Me.columnPlayFee = MyBase.Columns("PlayFee")
            Me.columnPlaySelf = MyBase.Columns("PlaySelf")
            Me.columnStartHr = MyBase.Columns("StartHr")
            Me.columnStartMin = MyBase.Columns("StartMin")
            Me.columnTemperature = MyBase.Columns("Temperature")
            Me.columnTransPortFee = MyBase.Columns("TransPortFee")
            Me.columnWether = MyBase.Columns("Wether")
            Me.columnWind = MyBase.Columns("Wind")
            Me.columnInstart = MyBase.Columns("Instart")
            Me.columnHalfRound = MyBase.Columns("HalfRound")
            Me.columnPlayOpt1 = MyBase.Columns("PlayOpt1")
            Me.columnPlayOpt2 = MyBase.Columns("PlayOpt2")
            Me.columnPlayOpt3 = MyBase.Columns("PlayOpt3")
            Me.columnPlayOpt4 = MyBase.Columns("PlayOpt4")
            Me.columnPlayOpt5 = MyBase.Columns("PlayOpt5")
            Me.columnPlayOpt6 = MyBase.Columns("PlayOpt6")
            Me.columnPlayOpt7 = MyBase.Columns("PlayOpt7")
            Me.columnPlayOpt8 = MyBase.Columns("PlayOpt8")
            Me.columnPlayOpt9 = MyBase.Columns("PlayOpt9")
            Me.columnPlayOpt10 = MyBase.Columns("PlayOpt10")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBackCourseN = New Global.System.Data.DataColumn("BackCourseN", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackCourseN)
            Me.columnClubFurigana = New Global.System.Data.DataColumn("ClubFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubFurigana)
            Me.columnClubID = New Global.System.Data.DataColumn("ClubID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubID)
            Me.columnClubName = New Global.System.Data.DataColumn("ClubName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubName)
            Me.columnCoPlayer1 = New Global.System.Data.DataColumn("CoPlayer1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoPlayer1)
            Me.columnCoPlayer2 = New Global.System.Data.DataColumn("CoPlayer2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoPlayer2)
            Me.columnCoPlayer3 = New Global.System.Data.DataColumn("CoPlayer3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoPlayer3)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnFrontCourseN = New Global.System.Data.DataColumn("FrontCourseN", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrontCourseN)
            Me.columnGreenN = New Global.System.Data.DataColumn("GreenN", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGreenN)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMealFee = New Global.System.Data.DataColumn("MealFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMealFee)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnPlayFee = New Global.System.Data.DataColumn("PlayFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayFee)
            Me.columnPlaySelf = New Global.System.Data.DataColumn("PlaySelf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaySelf)
            Me.columnStartHr = New Global.System.Data.DataColumn("StartHr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartHr)
            Me.columnStartMin = New Global.System.Data.DataColumn("StartMin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartMin)
            Me.columnTemperature = New Global.System.Data.DataColumn("Temperature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperature)
            Me.columnTransPortFee = New Global.System.Data.DataColumn("TransPortFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransPortFee)
            Me.columnWether = New Global.System.Data.DataColumn("Wether", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWether)
            Me.columnWind = New Global.System.Data.DataColumn("Wind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWind)
            Me.columnInstart = New Global.System.Data.DataColumn("Instart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstart)
            Me.columnHalfRound = New Global.System.Data.DataColumn("HalfRound", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfRound)
            Me.columnPlayOpt1 = New Global.System.Data.DataColumn("PlayOpt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt1)
            Me.columnPlayOpt2 = New Global.System.Data.DataColumn("PlayOpt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt2)
            Me.columnPlayOpt3 = New Global.System.Data.DataColumn("PlayOpt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt3)
            Me.columnPlayOpt4 = New Global.System.Data.DataColumn("PlayOpt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt4)
            Me.columnPlayOpt5 = New Global.System.Data.DataColumn("PlayOpt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt5)
            Me.columnPlayOpt6 = New Global.System.Data.DataColumn("PlayOpt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt6)
            Me.columnPlayOpt7 = New Global.System.Data.DataColumn("PlayOpt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt7)
            Me.columnPlayOpt8 = New Global.System.Data.DataColumn("PlayOpt8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt8)
            Me.columnPlayOpt9 = New Global.System.Data.DataColumn("PlayOpt9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt9)
            Me.columnPlayOpt10 = New Global.System.Data.DataColumn("PlayOpt10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayOpt10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnInstart.MaxLength = 50
            Me.columnHalfRound.MaxLength = 50
            Me.columnPlayOpt1.MaxLength = 50
            Me.columnPlayOpt2.MaxLength = 50
            Me.columnPlayOpt3.MaxLength = 50
            Me.columnPlayOpt4.MaxLength = 50
            Me.columnPlayOpt5.MaxLength = 50
            Me.columnPlayOpt6.MaxLength = 50
            Me.columnPlayOpt7.MaxLength = 50
            Me.columnPlayOpt8.MaxLength = 50
            Me.columnPlayOpt9.MaxLength = 50
            Me.columnPlayOpt10.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_PlayInfoRow() As T_PlayInfoRow
            Return CType(Me.NewRow,T_PlayInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_PlayInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_PlayInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_PlayInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent T_PlayInfoRowChanged(Me, New T_PlayInfoRowChangeEvent(CType(e.Row,T_PlayInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_PlayInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent T_PlayInfoRowChanging(Me, New T_PlayInfoRowChangeEvent(CType(e.Row,T_PlayInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_PlayInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_PlayInfoRowDeleted(Me, New T_PlayInfoRowChangeEvent(CType(e.Row,T_PlayInfoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
