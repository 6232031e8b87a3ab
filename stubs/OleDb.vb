' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which exists only on Windows.
' Compiled into the program on other systems only, in place of Mono's System.Data.OleDb, whose
' members all throw. It reads the connection string as Jet does; with "Extended Properties=Paradox"
' the Data Source is a folder of Paradox tables, read through pxlib (see Paradox.vb); otherwise the
' Data Source is the database file, kept as an SQLite database and handed to Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Only three members, with the same values as in System.Data.OleDb's OleDbType, which has many
    ''' more.
    ''' </summary>
    Public Enum OleDbType
        [Boolean] = 11
        WChar = 130
        LongVarWChar = 203
    End Enum

    Public Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Private _connectionString As String = ""
        Private _state As ConnectionState = ConnectionState.Closed
        Friend Sqlite As Global.Mono.Data.Sqlite.SqliteConnection
        Friend ParadoxFolder As String

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Private Function Setting(ByVal key As String) As String
            Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder()
            builder.ConnectionString = _connectionString
            If builder.ContainsKey(key) Then Return CStr(builder(key))
            Return ""
        End Function

        Public Overrides ReadOnly Property DataSource() As String
            Get
                ' Backslashes are turned into the system's directory separator here, whereas
                ' OleDbConnection.DataSource returns the setting as written.
                Return Setting("Data Source").Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return _state
            End Get
        End Property

        ''' <summary>
        ''' Calling Open on an open connection simply opens again here, instead of throwing
        ''' InvalidOperationException as OleDbConnection does, and the Provider keyword is never
        ''' read.
        ''' </summary>
        Public Overrides Sub Open()
            If Setting("Extended Properties").StartsWith("Paradox", StringComparison.OrdinalIgnoreCase) Then
                If Not Global.System.IO.Directory.Exists(DataSource) Then
                    Throw New Global.System.IO.DirectoryNotFoundException("Percorso non valido: '" & DataSource & "'.")
                End If
                ParadoxFolder = DataSource
            Else
                Sqlite = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
                Sqlite.Open()
            End If
            _state = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
            ParadoxFolder = Nothing
            _state = ConnectionState.Closed
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The isolationLevel argument is ignored and SQLite's default is used, unlike
        ''' OleDbConnection, which passes the level to the provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Global.System.Data.Common.DbTransaction
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Dim command As New OleDbCommand()
            command.Connection = Me
            Return command
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits Global.System.Data.Common.DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _transaction As Global.Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As Global.Mono.Data.Sqlite.SqliteTransaction)
            _connection = connection
            _transaction = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return _transaction.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            _transaction.Commit()
        End Sub

        Public Overrides Sub Rollback()
            _transaction.Rollback()
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText() As String
        ''' <summary>
        ''' CommandTimeout starts at 0 and is never applied here, while OleDbCommand starts it at 30
        ''' seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout() As Integer
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource

        Protected Overrides Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As Global.System.Data.Common.DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction() As Global.System.Data.Common.DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As Global.System.Data.Common.DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As Global.System.Data.Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing here, whereas OleDbCommand asks the provider to cancel or
        ''' prepare the command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        ' The SQL goes to SQLite as given; the parameters fill its "?" marks in order.
        Private Function SqliteCommand() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(CommandText, _connection.Sqlite)
            For Each parameter As OleDbParameter In _parameters
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return SqliteCommand().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return SqliteCommand().ExecuteScalar()
        End Function

        ' On a Paradox folder only "select * from TABLE" is read, as the import asks.
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Global.System.Data.Common.DbDataReader
            If _connection.ParadoxFolder Is Nothing Then Return SqliteCommand().ExecuteReader(behavior)
            Dim query As Global.System.Text.RegularExpressions.Match = Global.System.Text.RegularExpressions.Regex.Match(CommandText, "^\s*select\s+\*\s+from\s+(\w+)\s*$", Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not query.Success Then Throw New NotSupportedException(CommandText)
            Return Paradox.ReadTable(_connection.ParadoxFolder, query.Groups(1).Value).CreateDataReader()
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ExecuteDbDataReader(CommandBehavior.Default))
        End Function
    End Class

    ''' <summary>
    ''' Wraps another reader and offers only Read and the by-name indexer, while the real
    ''' OleDbDataReader is a full DbDataReader.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly _reader As Global.System.Data.Common.DbDataReader

        Friend Sub New(ByVal reader As Global.System.Data.Common.DbDataReader)
            _reader = reader
        End Sub

        Public Function Read() As Boolean
            Return _reader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return _reader(name)
            End Get
        End Property
    End Class

    Public Class OleDbParameter
        Inherits Global.System.Data.Common.DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' dataType is ignored here, unlike OleDbParameter, whose OleDbType this argument sets.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            ParameterName = name
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Overrides Property DbType() As DbType
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Global.System.Data.Common.DbParameterCollection

        Private ReadOnly _items As New Global.System.Collections.Generic.List(Of OleDbParameter)

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property

        ''' <summary>
        ''' A null or an already added parameter is accepted here, where OleDbParameterCollection
        ''' throws ArgumentNullException or ArgumentException.
        ''' </summary>
        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, Global.System.Collections.ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As Global.System.Data.Common.DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As Global.System.Data.Common.DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Global.System.Data.Common.DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Global.System.Data.Common.DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    ''' <summary>
    ''' Only a parameterless constructor and DbDataAdapter's own members exist here, while
    ''' OleDbDataAdapter also has constructors taking an OleDbCommand, or a query and a connection.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter
    End Class

End Namespace
