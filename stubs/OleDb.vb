' Stand-in for System.Data.OleDb (Jet): hands on to SQLite through Mono.Data.Sqlite; each .mdb path is a SQLite database file.
Imports System.Collections
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ' The Jet column types that the adapters' parameters name.
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Date] = 7
        [Boolean] = 11
        UnsignedTinyInt = 17
        DBDate = 133
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    ' Opens the file named by Data Source as a SQLite database.
    Public Class OleDbConnection
        Inherits DbConnection

        Private _sqlite As SqliteConnection

        ''' <summary>
        ''' Stored exactly as given. Unlike the real OleDbConnection, this stub checks no keys, so a
        ''' string without a Provider key is accepted here.
        ''' </summary>
        Public Overrides Property ConnectionString As String = ""

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(_sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ' Like Jet, a missing file is an error, not a new empty database.
        Public Overrides Sub Open()
            If _sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim fileName As String = DataFile()
            If Not File.Exists(fileName) Then Throw New FileNotFoundException("Could not find file '" & Path.GetFullPath(fileName) & "'.", fileName)
            Dim keys As New DbConnectionStringBuilder()
            keys("Data Source") = fileName
            Dim opened As New SqliteConnection(keys.ConnectionString)
            opened.Open()
            _sqlite = opened
        End Sub

        Public Overrides Sub Close()
            If _sqlite Is Nothing Then Return
            _sqlite.Close()
            _sqlite = Nothing
        End Sub

        Public Shadows Function CreateCommand() As OleDbCommand
            Dim command As New OleDbCommand()
            command.Connection = Me
            Return command
        End Function

        ' User tables with TABLE_NAME in column 2; restrictions follow the columns, compared without case.
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            ' The schema argument is never read, so any Guid gives this same list of tables. The
            ' real call returns a different schema for each Guid, with more columns and more table
            ' types than these four columns and "TABLE".
            Dim result As New DataTable("Tables")
            For Each column As String In {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
                result.Columns.Add(column, GetType(String))
            Next
            Using command As SqliteCommand = Sqlite().CreateCommand()
                command.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite!_%' ESCAPE '!' ORDER BY name"
                Using reader As SqliteDataReader = command.ExecuteReader()
                    While reader.Read()
                        Dim row As Object() = {DBNull.Value, DBNull.Value, reader.GetString(0), "TABLE"}
                        Dim fits As Boolean = True
                        For i As Integer = 0 To Math.Min(restrictions.Length, row.Length) - 1
                            If restrictions(i) IsNot Nothing AndAlso String.Compare(restrictions(i).ToString(), row(i).ToString(), True) <> 0 Then fits = False
                        Next
                        If fits Then result.Rows.Add(row)
                    End While
                End Using
            End Using
            Return result
        End Function

        Friend Function Sqlite() As SqliteConnection
            If _sqlite Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Return _sqlite
        End Function

        ' Data Source with |DataDirectory| resolved and \ turned into /; other keys are ignored.
        Private Function DataFile() As String
            Dim keys As New DbConnectionStringBuilder()
            keys.ConnectionString = ConnectionString
            Dim source As String = CStr(keys("Data Source"))
            Const Marker As String = "|DataDirectory|"
            If source.StartsWith(Marker, StringComparison.OrdinalIgnoreCase) Then
                Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                source = folder.TrimEnd("\"c, "/"c) & "/" & source.Substring(Marker.Length).TrimStart("\"c, "/"c)
            End If
            Return source.Replace("\"c, "/"c)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        ' Required by DbConnection; the program does not use them.
        Public Overrides ReadOnly Property Database As String = ""
        ''' <summary>
        ''' Database, DataSource and ServerVersion are fixed empty strings in this stub. The real
        ''' DataSource gives the Data Source value of the connection string.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource As String = ""
        Public Overrides ReadOnly Property ServerVersion As String = ""

        ''' <summary>
        ''' Transactions throw NotSupportedException in this stub, whereas a real OleDbConnection
        ''' can begin them.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub
    End Class

    ' Runs its text as written on SQLite; the ? placeholders take the parameters in order.
    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String = ""
        Public Shadows Property Connection As OleDbConnection

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        ' Fill reads the SQLite reader itself.
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Private Function ToSqlite() As SqliteCommand
            Dim command As SqliteCommand = Connection.Sqlite().CreateCommand()
            command.CommandText = CommandText
            For Each parameter As OleDbParameter In _parameters
                Dim bound As New SqliteParameter()
                bound.Value = parameter.SqliteValue()
                command.Parameters.Add(bound)
            Next
            Return command
        End Function

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' None: DbDataAdapter.Update runs ExecuteNonQuery and reads no row back.
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        ' Required by DbCommand; the program does not use them.
        Public Overrides Property CommandTimeout As Integer
        ''' <summary>
        ''' CommandTimeout defaults to 0 here and CommandType to Text, and neither is read. The real
        ''' command defaults its timeout to 30 seconds and honours the command type.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Sub Cancel()
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Prepare and CreateDbParameter throw in this stub. The real command prepares the
        ''' statement and creates a new OleDbParameter.
        ''' </summary>
        Public Overrides Sub Prepare()
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Throw New NotSupportedException()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Private ReadOnly _type As OleDbType

        Public Sub New(name As String, dataType As OleDbType, size As Integer, srcColumn As String)
            ParameterName = name
            _type = dataType
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Sub New(parameterName As String, dataType As OleDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean,
                       precision As Byte, scale As Byte, srcColumn As String, srcVersion As DataRowVersion, value As Object)
            Me.New(parameterName, dataType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property Value As Object

        ' The value as the schema stores it: Yes/No as 0/1 (Null as 0, as in Jet), dates as DateTime.
        Friend Function SqliteValue() As Object
            If _type = OleDbType.Boolean Then
                Return If(Value Is Nothing OrElse IsDBNull(Value) OrElse Not CBool(Value), 0, 1)
            End If
            If Value Is Nothing OrElse IsDBNull(Value) Then Return DBNull.Value
            Select Case _type
                Case OleDbType.SmallInt : Return CShort(Value)
                Case OleDbType.Integer : Return CInt(Value)
                Case OleDbType.UnsignedTinyInt : Return CByte(Value)
                Case OleDbType.Single : Return CSng(Value)
                Case OleDbType.Date : Return CDate(Value)
                Case OleDbType.DBDate : Return CDate(Value).Date
                Case Else : Return CStr(Value)
            End Select
        End Function

        ' Required by DbParameter; the program does not use them.
        Public Overrides Property DbType As DbType
        Public Overrides Property SourceColumnNullMapping As Boolean

        ''' <summary>
        ''' Empty body. DbType here is a plain property not tied to the OleDbType given to the
        ''' constructor, whereas the real parameter keeps the two in step and this call resets them.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New ArrayList()

        Public Overrides Sub AddRange(values As Array)
            _items.AddRange(values)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return CType(_items(index), DbParameter)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        ' Required by DbParameterCollection; the program does not use them.
        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items.SyncRoot
            End Get
        End Property

        ''' <summary>
        ''' Takes any object unchecked. The real collection throws for a value that is not an
        ''' OleDbParameter or that already belongs to a collection.
        ''' </summary>
        Public Overrides Function Add(value As Object) As Integer
            Return _items.Add(value)
        End Function

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(value)
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            _items.CopyTo(array, index)
        End Sub

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(value)
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            For i As Integer = 0 To _items.Count - 1
                If CType(_items(i), DbParameter).ParameterName = parameterName Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, value)
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(value)
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        ''' <summary>
        ''' A name not in the list gives index -1 and so an ArgumentOutOfRangeException from
        ''' ArrayList. The real collection throws IndexOutOfRangeException.
        ''' </summary>
        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return GetParameter(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = value
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = value
        End Sub
    End Class

    ' The reader the code walks by hand; the SQLite reader below already gives each column's declared .NET type.
    Public Class OleDbDataReader
        ''' <summary>
        ''' This reader does not derive from DbDataReader and has only these members, whereas the
        ''' real OleDbDataReader is a DbDataReader with typed getters.
        ''' </summary>
        Private ReadOnly _reader As SqliteDataReader

        Friend Sub New(reader As SqliteDataReader)
            _reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Public ReadOnly Property FieldCount As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return _reader(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Function GetName(ordinal As Integer) As String
            Return _reader.GetName(ordinal)
        End Function

        Public Sub Close()
            _reader.Close()
        End Sub
    End Class

    ' Fill and Update come from DbDataAdapter, which binds each parameter from its SourceColumn and SourceVersion.
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
