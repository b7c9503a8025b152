Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_PlayDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_PlayDetail As T_PlayDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyDtlOpt5Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayDetail.PlyDtlOpt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyDtlOpt5Null()
            Me(Me.tableT_PlayDetail.PlyDtlOpt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyDtlOpt6Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayDetail.PlyDtlOpt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyDtlOpt6Null()
            Me(Me.tableT_PlayDetail.PlyDtlOpt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyDtlOpt7Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayDetail.PlyDtlOpt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyDtlOpt7Null()
            Me(Me.tableT_PlayDetail.PlyDtlOpt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyDtlOpt8Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayDetail.PlyDtlOpt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyDtlOpt8Null()
            Me(Me.tableT_PlayDetail.PlyDtlOpt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyDtlOpt9Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayDetail.PlyDtlOpt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyDtlOpt9Null()
            Me(Me.tableT_PlayDetail.PlyDtlOpt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyDtlOpt10Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayDetail.PlyDtlOpt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyDtlOpt10Null()
            Me(Me.tableT_PlayDetail.PlyDtlOpt10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_PlayScRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_PlaySc As T_PlayScDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_PlaySc = CType(Me.Table,T_PlayScDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H1 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H10 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H10Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H11 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H11Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H12 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H12Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H13 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H13Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H14 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H14Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H15 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H15Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H16 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H16Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H17 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H17Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H18 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H18Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H19 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H19Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H2 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H20 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H20Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H21 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H21Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H3 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H4 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H4Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H5 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H5Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H6 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H6Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H7 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H7Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H8 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H8Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H9 As Byte
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.H9Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'H9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.H9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID As Integer
            Get
                Return CType(Me(Me.tableT_PlaySc.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_PlaySc.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt1 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt2 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt3 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt4 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt5 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt6 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt7 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt8 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt9 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlyScOpt10 As String
            Get
                Try 
                    Return CType(Me(Me.tableT_PlaySc.PlyScOpt10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_PlaySc' にある列 'PlyScOpt10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_PlaySc.PlyScOpt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsH1Null() As Boolean
            Return Me.IsNull(Me.tableT_PlaySc.H1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetH1Null()
            Me(Me.tableT_PlaySc.H1Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
