Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_InitRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_Init As T_InitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseHP() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.CourseHPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'CourseHP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.CourseHPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DbVerNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DbVerNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DbVerNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DbVerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefltRate0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DefltRate0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DefltRate0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DefltRate0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefltRate1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DefltRate1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DefltRate1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DefltRate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefltRate2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DefltRate2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DefltRate2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DefltRate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DefltRate3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DefltRate3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DefltRate3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DefltRate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailExp0() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailExp0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailExp0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailExp0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailExp1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailExp1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailExp1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailExp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailExp2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailExp2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailExp2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailExp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailExp3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailExp3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailExp3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailExp3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailExp4() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailExp4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailExp4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailExp4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailExp5() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailExp5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailExp5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailExp5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailExp6() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailExp6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailExp6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailExp6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailExp7() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailExp7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailExp7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailExp7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailName0() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailName0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailName0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailName0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailName4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailName5() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailName5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailName5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailName5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailName6() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailName6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailName6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailName6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailName7() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.DetailName7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'DetailName7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.DetailName7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GreenGrass1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.GreenGrass1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'GreenGrass1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.GreenGrass1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GreenGrass2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.GreenGrass2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'GreenGrass2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.GreenGrass2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GreenName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.GreenName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'GreenName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.GreenName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GreenName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.GreenName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'GreenName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.GreenName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableT_Init.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_Init.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JGAHP() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.JGAHPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'JGAHP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.JGAHPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei0() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei4() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei5() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei6() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei7() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei8() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kenmei9() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.Kenmei9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'Kenmei9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.Kenmei9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_Init.MUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Init' にある列 'MUN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Init.MUNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
