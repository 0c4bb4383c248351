' Test helpers: the ERP stand-in (started once in the test process), work folders, Aktarim.ini, the SQLite files of
' the ERP databases and of the .sdf files, the batch stand-ins, and RunUi, which runs a program's forms on a UI thread
' with a message loop and answers its message boxes.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Mono.Data.Sqlite

' The tests change the process's working folder and share one ERP stand-in: they run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestEnv

    Private ReadOnly _repoRoot As String = FindRepoRoot()
    Private ReadOnly _lock As New Object()
    Private _erp As Global.SqlServerStandIn.ErpServer
    Private _companies As Integer
    Private _folders As Integer
    Private ReadOnly _messages As New List(Of String)()
    Private _uiFailure As Exception
    Private ReadOnly _answering As New HashSet(Of Form)()

    Private Function FindRepoRoot() As String
        Dim starts As New List(Of String)()
        Dim codeBase As String = GetType(TestEnv).Assembly.CodeBase
        If codeBase IsNot Nothing Then starts.Add(Path.GetDirectoryName(New Uri(codeBase).LocalPath))
        starts.Add(AppDomain.CurrentDomain.BaseDirectory)
        starts.Add(Environment.CurrentDirectory)
        For Each start As String In starts
            Dim folder As String = start
            While Not String.IsNullOrEmpty(folder)
                If File.Exists(Path.Combine(folder, "EntegreSQL.slnx")) Then Return folder
                folder = Path.GetDirectoryName(folder)
            End While
        Next
        Throw New DirectoryNotFoundException("No EntegreSQL.slnx above " & String.Join(", ", starts))
    End Function

    Public ReadOnly Property RepoRoot As String
        Get
            Return _repoRoot
        End Get
    End Property

    Private ReadOnly Property Erp As Global.SqlServerStandIn.ErpServer
        Get
            SyncLock _lock
                If _erp Is Nothing Then
                    Dim dataFolder As String = Path.Combine(Path.GetTempPath(), "entegre-tests", Process.GetCurrentProcess().Id.ToString(), "erp")
                    Directory.CreateDirectory(dataFolder)
                    _erp = New Global.SqlServerStandIn.ErpServer(0, dataFolder)
                    _erp.Start()
                    AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() _erp.Stop()
                End If
                Return _erp
            End SyncLock
        End Get
    End Property

    Public ReadOnly Property ErpDataSource As String
        Get
            Return "127.0.0.1," & Erp.Port
        End Get
    End Property

    ' A new empty folder under /tmp, made the current directory (and |DataDirectory|); clears Messages; DialogAnswer is
    ' Yes again, FileAnswer Nothing.
    Public Function NewWorkFolder() As String
        _folders += 1
        Dim folder As String = Path.Combine(Path.GetTempPath(), "entegre-tests", Process.GetCurrentProcess().Id.ToString(), "w" & _folders)
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        SyncLock _messages
            _messages.Clear()
        End SyncLock
        DialogAnswer = DialogResult.Yes
        FileAnswer = Nothing
        Return folder
    End Function

    ' A fresh company name; its database Ent_<name> is made from the ERP schema.
    Public Function NewCompany() As String
        _companies += 1
        Dim company As String = "FIRMA" & _companies
        Erp.DatabaseFile("Ent_" & company)
        Return company
    End Function

    Public Sub WriteIni(iniPath As String, company As String, Optional userNo As String = "1", Optional userName As String = "TEST")
        Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(iniPath))
        Directory.CreateDirectory(folder)
        File.WriteAllLines(iniPath, {"[AKTARIM]", "Sunucu=" & ErpDataSource, "Sirket=" & company, "KullaniciNo=" & userNo, "KullaniciAdi=" & userName})
    End Sub

    Private Function Open(file As String) As SqliteConnection
        If Not IO.File.Exists(file) Then Throw New FileNotFoundException("No such SQLite file: " & file, file)
        Dim connection As New SqliteConnection("Data Source=" & file)
        connection.Open()
        Return connection
    End Function

    Private Function Command(connection As SqliteConnection, sql As String, values As Object()) As SqliteCommand
        Dim cmd As SqliteCommand = connection.CreateCommand()
        cmd.CommandText = sql
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.Add(New SqliteParameter("@p" & i, If(values(i), DBNull.Value)))
        Next
        Return cmd
    End Function

    Private Sub Exec(file As String, sql As String, values As Object())
        Using connection As SqliteConnection = Open(file), cmd As SqliteCommand = Command(connection, sql, values)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Query(file As String, sql As String, values As Object()) As DataTable
        Using connection As SqliteConnection = Open(file), cmd As SqliteCommand = Command(connection, sql, values),
              adapter As New SqliteDataAdapter(cmd)
            Dim table As New DataTable()
            adapter.Fill(table)
            Return table
        End Using
    End Function

    ' SQLite SQL on Ent_<company>, values as @p0, @p1, ...
    Public Sub ErpExec(company As String, sql As String, ParamArray values As Object())
        Exec(Erp.DatabaseFile("Ent_" & company), sql, values)
    End Sub

    Public Function ErpQuery(company As String, sql As String, ParamArray values As Object()) As DataTable
        Return Query(Erp.DatabaseFile("Ent_" & company), sql, values)
    End Function

    ' An .sdf (an SQLite file) at path (relative to the work folder) made from a schema file (relative to RepoRoot).
    Public Sub MakeSdf(path As String, schemaFile As String)
        Dim file As String = IO.Path.GetFullPath(path)
        Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Dim schema As String = IO.File.ReadAllText(IO.Path.Combine(RepoRoot, schemaFile))
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            Using transaction As SqliteTransaction = connection.BeginTransaction(), cmd As SqliteCommand = connection.CreateCommand()
                cmd.CommandText = schema
                cmd.ExecuteNonQuery()
                transaction.Commit()
            End Using
        End Using
    End Sub

    Public Sub SdfExec(path As String, sql As String, ParamArray values As Object())
        Exec(IO.Path.GetFullPath(path), sql, values)
    End Sub

    Public Function SdfQuery(path As String, sql As String, ParamArray values As Object()) As DataTable
        Return Query(IO.Path.GetFullPath(path), sql, values)
    End Function

    ' Copies a stand-in script (relative to RepoRoot) to targetPath (relative to the work folder), executable.
    Public Sub InstallScript(stubScript As String, targetPath As String)
        Dim target As String = Path.GetFullPath(targetPath)
        Directory.CreateDirectory(Path.GetDirectoryName(target))
        File.Copy(Path.Combine(RepoRoot, stubScript), target, True)
        Using chmod As Process = Process.Start(New ProcessStartInfo("chmod", "+x """ & target & """") With {.UseShellExecute = False})
            chmod.WaitForExit()
        End Using
    End Sub

    ' How message boxes are answered: a box that offers this button gets it, any other its first button (OK boxes: OK).
    Public Property DialogAnswer As DialogResult = DialogResult.Yes

    ' The file that an open or save file dialog is answered with (relative to the work folder); Nothing: Cancel.
    Public Property FileAnswer As String

    ' The texts of the message boxes the code showed.
    Public ReadOnly Property Messages As List(Of String)
        Get
            Return _messages
        End Get
    End Property

    ' Runs action on a new UI (STA) thread, answering message boxes; after the action, keeps the message loop going
    ' until no visible form stays open (the program's Application.Exit or its last form closed), then closes the
    ' hidden ones. An exception in the action or in an event handler is rethrown here.
    Public Sub RunUi(action As Action, Optional timeoutSeconds As Integer = 120)
        Dim failure As Exception = Nothing
        _uiFailure = Nothing
        _answering.Clear()
        Dim deadline As DateTime = DateTime.UtcNow.AddSeconds(timeoutSeconds)
        Dim ui As New Thread(
            Sub()
                Try
                    UiThread(action, deadline)
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        If Not ui.Join(TimeSpan.FromSeconds(timeoutSeconds + 10)) Then
            ui.Abort()
            Throw New TimeoutException("The UI thread did not end within " & timeoutSeconds & " s.")
        End If
        If failure Is Nothing Then failure = _uiFailure
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub UiThread(action As Action, deadline As DateTime)
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
        Dim onException As ThreadExceptionEventHandler =
            Sub(sender, e)
                If _uiFailure Is Nothing Then _uiFailure = e.Exception
                Application.Exit()
            End Sub
        AddHandler Application.ThreadException, onException
        Dim answerer As New Windows.Forms.Timer() With {.Interval = 50}
        AddHandler answerer.Tick,
            Sub()
                AnswerDialogs()
                If _uiFailure Is Nothing AndAlso DateTime.UtcNow > deadline Then
                    _uiFailure = New TimeoutException("Forms still open: " & String.Join(", ", OpenForms().Where(Function(f) f.Visible).Select(Function(f) f.GetType().Name & " """ & f.Text & """")))
                    Application.Exit()
                End If
            End Sub
        answerer.Start()
        Try
            action()
            While _uiFailure Is Nothing AndAlso OpenForms().Any(Function(f) f.Visible)
                Application.DoEvents()
                Thread.Sleep(10)
            End While
        Finally
            answerer.Dispose()
            For Each leftover As Form In OpenForms()
                leftover.Dispose()
            Next
            RemoveHandler Application.ThreadException, onException
        End Try
    End Sub

    Private Function OpenForms() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().ToList()
    End Function

    Private Sub AnswerDialogs()
        Dim fields As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        For Each box As Form In OpenForms()
            If Not box.Visible Then Continue For
            If box.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm" Then
                Dim dialog As Object = box.GetType().GetField("owner", fields).GetValue(box)
                If TypeOf dialog Is FileDialog AndAlso Not _answering.Contains(box) Then
                    If FileAnswer Is Nothing Then
                        box.DialogResult = DialogResult.Cancel
                    Else
                        ' Clicked from the message loop, not in this tick: an overwrite question must still be answered.
                        CType(GetType(FileDialog).GetField("fileNameComboBox", fields).GetValue(dialog), ComboBox).Text = Path.GetFullPath(FileAnswer)
                        Dim openSave As Button = CType(GetType(FileDialog).GetField("openSaveButton", fields).GetValue(dialog), Button)
                        _answering.Add(box)
                        box.BeginInvoke(New Action(Sub()
                                                       openSave.PerformClick()
                                                       _answering.Remove(box)
                                                   End Sub))
                    End If
                End If
                Continue For
            End If
            If box.GetType().FullName <> "System.Windows.Forms.MessageBox+MessageBoxForm" OrElse box.DialogResult <> DialogResult.None Then Continue For
            Dim text As String = CStr(box.GetType().GetField("msgbox_text", fields).GetValue(box))
            Dim offered As DialogResult()
            Select Case CType(box.GetType().GetField("msgbox_buttons", fields).GetValue(box), MessageBoxButtons)
                Case MessageBoxButtons.OKCancel : offered = {DialogResult.OK, DialogResult.Cancel}
                Case MessageBoxButtons.YesNo : offered = {DialogResult.Yes, DialogResult.No}
                Case MessageBoxButtons.YesNoCancel : offered = {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                Case MessageBoxButtons.RetryCancel : offered = {DialogResult.Retry, DialogResult.Cancel}
                Case MessageBoxButtons.AbortRetryIgnore : offered = {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
                Case Else : offered = {DialogResult.OK}
            End Select
            SyncLock _messages
                _messages.Add(text)
            End SyncLock
            box.DialogResult = If(offered.Contains(DialogAnswer), DialogAnswer, offered(0))
        Next
    End Sub

End Module
