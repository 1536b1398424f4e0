' Stand-in for System.Data.OleDb. The OLE DB providers (Jet for Access, SQLOLEDB for SQL Server)
' are Windows components and Mono's OleDb classes are empty, so these classes hand the work on to
' SQLite through Mono.Data.Sqlite: the connection string's Data Source names the database file, as
' with Jet. Command texts and parameters pass unchanged; '?' parameters bind in order.
' It is compiled into eReportImport itself, where it takes the place of System.Data's OleDb types.
Imports System.Collections
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Boolean] = 11
        DBDate = 133
        DBTimeStamp = 135
        [Integer] = 3
        VarChar = 200
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal Value As String)
                _connectionString = Value
            End Set
        End Property

        Private Function Part(ByVal Name As String) As String
            Dim builder As New DbConnectionStringBuilder
            builder.ConnectionString = _connectionString
            If builder.ContainsKey(Name) Then Return CStr(builder(Name))
            Return ""
        End Function

        Public ReadOnly Property Provider() As String
            Get
                Return Part("Provider")
            End Get
        End Property

        ''' <summary>
        ''' The database file; |DataDirectory| stands for the program's folder, as in ADO.NET.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim dir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
                If dir Is Nothing Then dir = AppDomain.CurrentDomain.BaseDirectory
                Return Part("Data Source").Replace("|DataDirectory|", dir.TrimEnd("/"c, "\"c) & IO.Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return DataSource
            End Get
        End Property

        ''' <summary>
        ''' Gives the SQLite library's version rather than a provider's, and before Open it fails
        ''' with a NullReferenceException, where OleDbConnection throws InvalidOperationException.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        ''' <summary>
        ''' Only Data Source is taken from the connection string: Provider and every other key are
        ''' ignored, so any string with a Data Source opens that file as SQLite.
        ''' </summary>
        Public Overrides Sub Open()
            If DataSource = "" Then Throw New InvalidOperationException("The connection string names no Data Source.")
            Sqlite = New SqliteConnection("Data Source=" & DataSource)
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            If Not Sqlite Is Nothing Then Sqlite.Close()
        End Sub

        ''' <summary>
        ''' Always throws NotSupportedException, where OleDbConnection switches an open connection
        ''' to the named database.
        ''' </summary>
        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private _parameters As New OleDbParameterCollection
        Private _connection As OleDbConnection
        Private _transaction As DbTransaction
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
        ''' <summary>
        ''' CommandTimeout and CommandType are kept but never applied, and the text always runs as
        ''' SQL against SQLite; OleDbCommand honours both.
        ''' </summary>
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal Value As UpdateRowSource)
                _updatedRowSource = Value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal Value As OleDbConnection)
                _connection = Value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal Value As DbConnection)
                _connection = CType(Value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal Value As DbTransaction)
                _transaction = Value
            End Set
        End Property

        ''' <summary>
        ''' The SQLite command for this text, with each parameter's value bound to the next '?'.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command's connection is not open.")
            End If
            Dim cmd As New SqliteCommand(CommandText, _connection.Sqlite)
            For Each p As OleDbParameter In _parameters
                cmd.Parameters.Add(New SqliteParameter With {.Value = If(p.Value Is Nothing, DBNull.Value, p.Value)})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return ToSqlite().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing here, where OleDbCommand's Prepare needs an open
        ''' connection and has the provider prepare the text.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            ParameterName = name
            OleDbType = dataType
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are separate here, and neither is inferred from Value; in
        ''' OleDbParameter, setting either one sets the other.
        ''' </summary>
        Public Property OleDbType() As OleDbType
        Public Overrides Property DbType() As DbType = DbType.Object
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object
        Public Overrides Property Precision() As Byte
        Public Overrides Property Scale() As Byte

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private _items As New ArrayList

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            Return _items.Add(CType(value, OleDbParameter))
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items.SyncRoot
            End Get
        End Property

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(value)
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            _items.CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(value)
        End Function

        ''' <summary>
        ''' Names compare case-sensitively here, while OleDbParameterCollection also matches a name
        ''' that differs only in case.
        ''' </summary>
        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            For i As Integer = 0 To _items.Count - 1
                If CType(_items(i), OleDbParameter).ParameterName = parameterName Then Return i
            Next
            Return -1
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(value)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        ''' <summary>
        ''' An unknown name makes IndexOf give -1, so this and the name overloads of GetParameter
        ''' and SetParameter throw ArgumentOutOfRangeException, where OleDbParameterCollection
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return CType(_items(index), DbParameter)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return GetParameter(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            SetParameter(IndexOf(parameterName), value)
        End Sub
    End Class

    ''' <summary>
    ''' Fill and Update come from DbDataAdapter, through the four OleDbCommands it is given.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

End Namespace
