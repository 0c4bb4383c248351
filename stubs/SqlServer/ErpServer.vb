' Stand-in for the ERP's Microsoft SQL Server (no SQL Server can be had here): a small server that speaks enough TDS
' for Mono's System.Data.SqlClient and runs each statement on SQLite, one file per database (<data folder>/<name>.sqlite),
' made on first use from the ERP schema erp.sql that ships beside it (embedded in this assembly).
' It listens on 127.0.0.1 only, one thread per connection.

Public Class ErpServer

    Private Shared ReadOnly FileLock As New Object()

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(TurkishNoCase))
    End Sub

    Private ReadOnly _dataFolder As String
    Private ReadOnly _requestedPort As Integer
    Private _listener As TcpListener
    Private _acceptThread As Thread
    Private ReadOnly _clients As New List(Of TcpClient)()
    Private _stopping As Boolean

    Public Sub New(port As Integer, dataFolder As String)
        _requestedPort = port
        _dataFolder = Path.GetFullPath(dataFolder)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            If _listener Is Nothing Then Return _requestedPort
            Return CType(_listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public ReadOnly Property DataFolder As String
        Get
            Return _dataFolder
        End Get
    End Property

    Public Sub Start()
        Directory.CreateDirectory(_dataFolder)
        _listener = New TcpListener(IPAddress.Loopback, _requestedPort)
        _listener.Start()
        _acceptThread = New Thread(AddressOf AcceptLoop) With {.IsBackground = True, .Name = "ERP stand-in accept"}
        _acceptThread.Start()
    End Sub

    Public Sub [Stop]()
        _stopping = True
        Try
            If _listener IsNot Nothing Then _listener.Stop()
        Catch ex As Exception
        End Try
        SyncLock _clients
            For Each client As TcpClient In _clients
                Try
                    client.Close()
                Catch ex As Exception
                End Try
            Next
            _clients.Clear()
        End SyncLock
    End Sub

    Private Sub AcceptLoop()
        While Not _stopping
            Dim client As TcpClient
            Try
                client = _listener.AcceptTcpClient()
            Catch ex As Exception
                Return
            End Try
            client.NoDelay = True
            SyncLock _clients
                _clients.Add(client)
            End SyncLock
            Dim session As New TdsSession(Me, client)
            Dim t As New Thread(Sub()
                                    Try
                                        session.Run()
                                    Finally
                                        SyncLock _clients
                                            _clients.Remove(client)
                                        End SyncLock
                                    End Try
                                End Sub) With {.IsBackground = True, .Name = "ERP stand-in session"}
            t.Start()
        End While
    End Sub

    ' The SQLite file of database name (e.g. "Ent_DEMO" -> <data folder>/Ent_DEMO.sqlite), made from the schema on first use.
    Public Function DatabaseFile(name As String) As String
        If String.IsNullOrEmpty(name) Then name = "master"
        For Each c As Char In Path.GetInvalidFileNameChars()
            name = name.Replace(c, "_"c)
        Next
        Dim file As String = Path.Combine(_dataFolder, name & ".sqlite")
        SyncLock FileLock
            If Not IO.File.Exists(file) AndAlso Directory.Exists(_dataFolder) Then
                ' database names are case-insensitive, as in SQL Server
                For Each existing As String In Directory.GetFiles(_dataFolder, "*.sqlite")
                    If String.Equals(Path.GetFileName(existing), name & ".sqlite", StringComparison.OrdinalIgnoreCase) Then file = existing
                Next
            End If
            ' A database that does not exist yet is built from the schema here, unlike SQL Server,
            ' which fails the login when the requested database is unknown.
            If Not IO.File.Exists(file) Then
                Directory.CreateDirectory(_dataFolder)
                Dim temp As String = file & ".new"
                If IO.File.Exists(temp) Then IO.File.Delete(temp)
                Using connection As New SqliteConnection("Data Source=" & temp & ";Version=3;")
                    connection.Open()
                    Using cmd As SqliteCommand = connection.CreateCommand()
                        cmd.CommandText = "BEGIN;" & vbLf & Schema() & vbLf & ";COMMIT;"
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
                IO.File.Move(temp, file)
            End If
        End SyncLock
        Return file
    End Function

    Private Shared _schema As String

    Private Shared Function Schema() As String
        If _schema Is Nothing Then
            Using stream As Stream = GetType(ErpServer).Assembly.GetManifestResourceStream("erp.sql"),
                  reader As New StreamReader(stream, Encoding.UTF8)
                _schema = reader.ReadToEnd()
            End Using
        End If
        Return _schema
    End Function

End Class
