Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_CourseRateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C12T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C12T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C12T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C12T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C13T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C13T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C13T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C13T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C23T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C23T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C23T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C23T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C12T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C12T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C12T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C12T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C13T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C13T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C13T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C13T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C23T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C23T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C23T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C23T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C12T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C12T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C12T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C12T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C13T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C13T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C13T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C13T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C23T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C23T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C23T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C23T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C12T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C12T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C12T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C12T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C13T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C13T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C13T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C13T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C23T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C23T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C23T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C23T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C12T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C12T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C12T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C12T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C13T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C13T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C13T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C13T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C23T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C23T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C23T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C23T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C12T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C12T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C12T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C12T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C13T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C13T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C13T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C13T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C23T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C23T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C23T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C23T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRateA() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.CRateAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'CRateA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.CRateAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRateB() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.CRateBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'CRateB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.CRateBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRateC() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.CRateCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'CRateC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.CRateCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C12T0Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C12T0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C12T0Null()
            Me(Me.tableT_CourseRate.G1C12T0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C12T1Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C12T1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C12T1Null()
            Me(Me.tableT_CourseRate.G1C12T1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C12T2Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C12T2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C12T2Null()
            Me(Me.tableT_CourseRate.G1C12T2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C12T3Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C12T3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C12T3Null()
            Me(Me.tableT_CourseRate.G1C12T3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C13T0Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C13T0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C13T0Null()
            Me(Me.tableT_CourseRate.G1C13T0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C13T1Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C13T1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C13T1Null()
            Me(Me.tableT_CourseRate.G1C13T1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C13T2Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C13T2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C13T2Null()
            Me(Me.tableT_CourseRate.G1C13T2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C13T3Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C13T3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C13T3Null()
            Me(Me.tableT_CourseRate.G1C13T3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C23T0Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C23T0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C23T0Null()
            Me(Me.tableT_CourseRate.G1C23T0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C23T1Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C23T1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C23T1Null()
            Me(Me.tableT_CourseRate.G1C23T1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C23T2Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C23T2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C23T2Null()
            Me(Me.tableT_CourseRate.G1C23T2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG1C23T3Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G1C23T3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG1C23T3Null()
            Me(Me.tableT_CourseRate.G1C23T3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG2C12T0Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G2C12T0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG2C12T0Null()
            Me(Me.tableT_CourseRate.G2C12T0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG2C12T1Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G2C12T1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG2C12T1Null()
            Me(Me.tableT_CourseRate.G2C12T1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG2C12T2Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G2C12T2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG2C12T2Null()
            Me(Me.tableT_CourseRate.G2C12T2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG2C12T3Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G2C12T3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG2C12T3Null()
            Me(Me.tableT_CourseRate.G2C12T3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG2C13T0Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G2C13T0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG2C13T0Null()
            Me(Me.tableT_CourseRate.G2C13T0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG2C13T1Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G2C13T1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG2C13T1Null()
            Me(Me.tableT_CourseRate.G2C13T1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG2C13T2Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G2C13T2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG2C13T2Null()
            Me(Me.tableT_CourseRate.G2C13T2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsG2C13T3Null() As Boolean
            Return Me.IsNull(Me.tableT_CourseRate.G2C13T3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetG2C13T3Null()
            Me(Me.tableT_CourseRate.G2C13T3Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
