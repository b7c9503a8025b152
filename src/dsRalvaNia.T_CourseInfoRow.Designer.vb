Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class dsRalvaNia
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_PlayPatRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_PlayPat As T_PlayPatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyPatOpt4Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayPat.PlyPatOpt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyPatOpt4Null()
            Me(Me.tableT_PlayPat.PlyPatOpt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyPatOpt5Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayPat.PlyPatOpt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyPatOpt5Null()
            Me(Me.tableT_PlayPat.PlyPatOpt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyPatOpt6Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayPat.PlyPatOpt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyPatOpt6Null()
            Me(Me.tableT_PlayPat.PlyPatOpt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyPatOpt7Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayPat.PlyPatOpt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyPatOpt7Null()
            Me(Me.tableT_PlayPat.PlyPatOpt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyPatOpt8Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayPat.PlyPatOpt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyPatOpt8Null()
            Me(Me.tableT_PlayPat.PlyPatOpt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyPatOpt9Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayPat.PlyPatOpt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyPatOpt9Null()
            Me(Me.tableT_PlayPat.PlyPatOpt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlyPatOpt10Null() As Boolean
            Return Me.IsNull(Me.tableT_PlayPat.PlyPatOpt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlyPatOpt10Null()
            Me(Me.tableT_PlayPat.PlyPatOpt10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_CourseInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_CourseInfo As T_CourseInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_CourseInfo = CType(Me.Table,T_CourseInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _27Hall() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo._27HallColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 '27Hall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo._27HallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2Green() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo._2GreenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 '2Green' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo._2GreenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'Address' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubName() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.ClubNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'ClubName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.ClubNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.ClubNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'ClubNote' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.ClubNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseNameC1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseNameC1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseNameC1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseNameC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseNameC2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseNameC2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseNameC2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseNameC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseNameC3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseNameC3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseNameC3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseNameC3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'Deleted' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'Fax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Furigana() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.FuriganaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'Furigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.FuriganaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1Grass() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.G1GrassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'G1Grass' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.G1GrassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.G1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'G1Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.G1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2Grass() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.G2GrassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'G2Grass' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.G2GrassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property G2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.G2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'G2Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.G2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HomePage() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.HomePageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'HomePage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.HomePageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableT_CourseInfo.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableT_CourseInfo.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TeeName0() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.TeeName0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'TeeName0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.TeeName0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TeeName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.TeeName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'TeeName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.TeeName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TeeName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.TeeName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'TeeName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.TeeName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TeeName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.TeeName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'TeeName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.TeeName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'Tel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YubinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.YubinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'YubinNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.YubinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseOpt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseOpt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseOpt1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseOpt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseOpt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseOpt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseOpt2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseOpt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseOpt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseOpt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseOpt3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseOpt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseOpt4() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseOpt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseOpt4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseOpt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseOpt5() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseOpt5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseOpt5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseOpt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseOpt6() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseOpt6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseOpt6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseOpt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseOpt7() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseOpt7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseOpt7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseOpt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CourseOpt8() As String
            Get
                Try 
                    Return CType(Me(Me.tableT_CourseInfo.CourseOpt8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_CourseInfo' にある列 'CourseOpt8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_CourseInfo.CourseOpt8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
