' Stand-in for the assembly System.Data.SqlServerCe (SQL Server CE, Windows-only): the classes and members that the
' generated table adapters call, handing the work on to SQLite through Mono.Data.Sqlite. An .sdf file is an SQLite file.
'
' "Data Source=C:\EntegreSQL\Data\PocketData.sdf" is taken as written: one literal file name in the working folder,
' the same file that File.Exists/File.Copy of that string see. "|DataDirectory|" is the AppDomain's "DataDirectory"
' data, else the application base folder. Opening a missing file fails, as in SQL Server CE.
'
' Declared column types for .sdf schemas (what Mono.Data.Sqlite hands back, and so what a typed DataTable gets):
'   int -> Int32, smallint -> Int16, float -> Double (real -> Single), money / numeric(p,s) -> Decimal,
'   datetime -> DateTime, bit -> Boolean, nvarchar(n) / ntext -> String, image -> Byte().
'   An identity key: [Noid] integer PRIMARY KEY AUTOINCREMENT (a rowid alias; "integer" reads back as Int64, which the
'   typed Int32 column takes). Write "int", not "integer", for every other Int32 column.
'   SQL Server CE compares text without regard to case; "nvarchar(n) COLLATE NOCASE" does the same for ASCII letters.

Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection
        ' The commands behind the readers handed out; closed with the connection, so that it lets go of the file.
        Friend ReadOnly ReaderCommands As New List(Of SqliteCommand)()

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder() With {.ConnectionString = _connectionString}
                Dim value As Object = Nothing
                If builder.TryGetValue("Data Source", value) Then Return CStr(value)
                Return ""
            End Get
        End Property

        ' The file that Data Source names, as File.Exists sees it; |DataDirectory| expanded.
        Private Function FilePath() As String
            Dim name As String = DataSource
            Const dataDirectory As String = "|DataDirectory|"
            If name.StartsWith(dataDirectory, StringComparison.OrdinalIgnoreCase) Then
                Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                name = IO.Path.Combine(folder, name.Substring(dataDirectory.Length).TrimStart("\"c, "/"c))
            End If
            Return IO.Path.GetFullPath(name)
        End Function

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _sqlite Is Nothing Then Return ConnectionState.Closed
                Return _sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim path As String = FilePath()
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("The database file cannot be found. [ Data Source = " & DataSource & " ]", path)
            _sqlite = New SqliteConnection("Data Source=" & path)
            _sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            If _sqlite IsNot Nothing Then
                For Each command As SqliteCommand In ReaderCommands
                    command.Dispose()
                Next
                ReaderCommands.Clear()
                _sqlite.Dispose()
                _sqlite = Nothing
            End If
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            If State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
            Return New SqlCeTransaction(Me, _sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "3.5"
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SqlCeTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As SqlCeConnection
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(connection As SqlCeConnection, transaction As SqliteTransaction)
            _connection = connection
            Sqlite = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer
        ''' <summary>
        ''' Only SQL text runs here. SqliteCommand() hands CommandText to SQLite whatever
        ''' CommandType says, so CommandType.TableDirect, which SQL Server CE uses to open a whole
        ''' table by name, is not honoured in this stub.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' The same statement as an SQLite command on the open connection, with the parameters' current values.
        Private Function SqliteCommand() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteNonQuery requires an open and available Connection.")
            End If
            Dim command As New SqliteCommand(CommandText, _connection.Sqlite)
            If _transaction IsNot Nothing Then command.Transaction = _transaction.Sqlite
            For Each parameter As SqlCeParameter In _parameters
                command.Parameters.Add(New SqliteParameter(parameter.ParameterName, parameter.DbType) With {
                    .Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function

        ' The rows that an INSERT, UPDATE or DELETE changed; -1 for any other statement (a SELECT too), as in SQL Server CE.
        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = SqliteCommand()
                Dim rows As Integer = command.ExecuteNonQuery()
                Dim verb As String = CommandText.TrimStart().Split({" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf, "("c}, 2)(0).ToUpperInvariant()
                If verb = "INSERT" OrElse verb = "UPDATE" OrElse verb = "DELETE" Then Return rows
                Return -1
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = SqliteCommand()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Dim command As SqliteCommand = SqliteCommand()
            _connection.ReaderCommands.Add(command)
            Return command.ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        ''' <summary>
        ''' This is an empty body, so the stub prepares nothing ahead of time, whereas SQL Server
        ''' CE's Prepare makes a prepared version of the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar

        Public Sub New()
        End Sub

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(value As SqlDbType)
                _sqlDbType = value
            End Set
        End Property

        ''' <summary>
        ''' Only six SqlDbType values get a DbType of their own here. Every other one, Money,
        ''' Decimal and NText among them, goes to SQLite as DbType.String. SQL Server CE instead
        ''' maps Money to DbType.Currency and Decimal to DbType.Decimal.
        ''' </summary>
        Public Overrides Property DbType As DbType
            Get
                Select Case _sqlDbType
                    Case SqlDbType.Int : Return DbType.Int32
                    Case SqlDbType.SmallInt : Return DbType.Int16
                    Case SqlDbType.Float : Return DbType.Double
                    Case SqlDbType.DateTime : Return DbType.DateTime
                    Case SqlDbType.Bit : Return DbType.Boolean
                    Case SqlDbType.Image : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(value As DbType)
                ' Setting DbType always throws in this stub. In SQL Server CE, setting it sets the
                ' matching SqlDbType.
                Throw New NotSupportedException()
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _sqlDbType = SqlDbType.NVarChar
        End Sub

        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SqlCeParameter)()

        Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
            _items.Add(value)
            Return value
        End Function

        Default Public Shadows Property Item(index As Integer) As SqlCeParameter
            Get
                Return _items(index)
            End Get
            Set(value As SqlCeParameter)
                _items(index) = value
            End Set
        End Property

        Public Overloads Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, SqlCeParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overloads Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overloads Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(_items, ICollection).SyncRoot
            End Get
        End Property
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' SqlCeEngine: Compact with no destination rebuilds the file in place, here with SQLite's VACUUM.
    Public Class SqlCeEngine
        Private ReadOnly _connectionString As String

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Sub Compact(destinationConnectionString As String)
            ' SQL Server CE writes the compacted database into a new file when given a destination
            ' connection string. The stub refuses that form, and only the in-place compaction
            ' runs.
            If Not String.IsNullOrEmpty(destinationConnectionString) Then Throw New NotSupportedException("Compacting into another file is not part of the stand-in.")
            Using connection As New SqlCeConnection(_connectionString)
                connection.Open()
                Using command As New SqliteCommand("VACUUM", connection.Sqlite)
                    command.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

End Namespace
