Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_PlayInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_PlayInfo As T_PlayInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayOpt4Null()
            Me(Me.tableT_PlayInfo.PlayOpt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayOpt5Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayInfo.PlayOpt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayOpt5Null()
            Me(Me.tableT_PlayInfo.PlayOpt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayOpt6Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayInfo.PlayOpt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayOpt6Null()
            Me(Me.tableT_PlayInfo.PlayOpt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayOpt7Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayInfo.PlayOpt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayOpt7Null()
            Me(Me.tableT_PlayInfo.PlayOpt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayOpt8Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayInfo.PlayOpt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayOpt8Null()
            Me(Me.tableT_PlayInfo.PlayOpt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayOpt9Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayInfo.PlayOpt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayOpt9Null()
            Me(Me.tableT_PlayInfo.PlayOpt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlayOpt10Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayInfo.PlayOpt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlayOpt10Null()
            Me(Me.tableT_PlayInfo.PlayOpt10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_CourseRateRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_CourseRate As T_CourseRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_CourseRate = CType(Me.Table,T_CourseRateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C12T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C12T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C12T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C12T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C12T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C12T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C12T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C12T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C12T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C12T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C12T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C12T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C12T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C12T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C12T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C12T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C13T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C13T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C13T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C13T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C13T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C13T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C13T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C13T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C13T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C13T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C13T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C13T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C13T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C13T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C13T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C13T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C23T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C23T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C23T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C23T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C23T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C23T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C23T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C23T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C23T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C23T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C23T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C23T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1C23T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G1C23T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G1C23T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G1C23T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C12T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C12T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C12T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C12T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C12T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C12T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C12T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C12T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C12T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C12T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C12T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C12T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C12T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C12T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C12T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C12T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C13T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C13T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C13T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C13T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C13T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C13T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C13T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C13T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C13T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C13T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C13T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C13T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C13T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C13T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C13T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C13T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C23T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C23T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C23T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C23T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C23T1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C23T1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C23T1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C23T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C23T2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C23T2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C23T2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C23T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2C23T3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.G2C23T3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'G2C23T3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.G2C23T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Single
            Get
                Return CType(Me(Me.tableT_CourseRate.IDColumn),Single)
            End Get
            Set
                Me(Me.tableT_CourseRate.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C12T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C12T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C12T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C12T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C13T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C13T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C13T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C13T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S1C23T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S1C23T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S1C23T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S1C23T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C12T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C12T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C12T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C12T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C13T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C13T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C13T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C13T0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S2C23T0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseRate.S2C23T0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseRate' にある列 'S2C23T0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseRate.S2C23T0Column) = value
            End Set
        End Property
        
    End Class
    
End Class
