Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ClubParRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClabParOpt4Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubPar.ClabParOpt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClabParOpt4Null()
            Me(Me.tableT_ClubPar.ClabParOpt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClabParOpt5Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubPar.ClabParOpt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClabParOpt5Null()
            Me(Me.tableT_ClubPar.ClabParOpt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClabParOpt6Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubPar.ClabParOpt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClabParOpt6Null()
            Me(Me.tableT_ClubPar.ClabParOpt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClabParOpt7Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubPar.ClabParOpt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClabParOpt7Null()
            Me(Me.tableT_ClubPar.ClabParOpt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClabParOpt8Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubPar.ClabParOpt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClabParOpt8Null()
            Me(Me.tableT_ClubPar.ClabParOpt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClabParOpt9Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubPar.ClabParOpt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClabParOpt9Null()
            Me(Me.tableT_ClubPar.ClabParOpt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClabParOpt10Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubPar.ClabParOpt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClabParOpt10Null()
            Me(Me.tableT_ClubPar.ClabParOpt10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ClubHDCPRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ClubHDCP As T_ClubHDCPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ClubHDCP = CType(Me.Table,T_ClubHDCPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H1 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H10 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H10Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H11 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H11Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H12 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H12Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H13 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H13Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H14 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H14Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H15 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H15Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H16 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H16Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H17 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H17Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H18 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H18Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H19 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H19Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H2 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H20 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H20Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H21 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H21Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H22 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H22Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H23 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H23Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H24 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H24Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H25 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H25Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H26 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H26Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H27 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H27Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H3 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H4 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H4Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H5 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H5Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H6 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H6Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H7 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H7Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H8 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H8Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H9 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_ClubHDCP.H9Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ClubHDCP' にある列 'H9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ClubHDCP.H9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID As Integer
            Get
                Return CType(Me(Me.tableT_ClubHDCP.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_ClubHDCP.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsH1Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubHDCP.H1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetH1Null()
            Me(Me.tableT_ClubHDCP.H1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsH10Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubHDCP.H10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetH10Null()
            Me(Me.tableT_ClubHDCP.H10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsH11Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubHDCP.H11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetH11Null()
            Me(Me.tableT_ClubHDCP.H11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsH12Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubHDCP.H12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetH12Null()
            Me(Me.tableT_ClubHDCP.H12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsH13Null() As Boolean
            Return Me.IsNull(Me.tableT_ClubHDCP.H13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetH13Null()
            Me(Me.tableT_ClubHDCP.H13Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
