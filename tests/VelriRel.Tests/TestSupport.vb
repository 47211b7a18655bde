Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports Mono.Data.Sqlite

''' <summary>
''' What the tests share: a fresh database for each test, made from src/LanraRenDB.sql as the start
''' script makes it, and an answer for every message box the program shows while a test runs.
''' </summary>
Public Module TestSupport

    Public Messages As New List(Of String)
    Public Answer As MsgBoxResult = MsgBoxResult.Ok
    Private DataBase As String
    <ThreadStatic> Private Closer As Timer

    ''' <summary>
    ''' Points DataDirectory at a new temporary folder holding a database made from the schema.
    ''' </summary>
    Public Function NewDatabase() As String
        StartCloser()
        If DataBase Is Nothing Then FirstStart()
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "VelriRel-" & Guid.NewGuid().ToString("N"))
        CreateDatabase(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        DataBase = Path.Combine(Folder, "LanraRenDB.sdf")
        Messages.Clear()
        Answer = MsgBoxResult.Ok
        Return Folder
    End Function

    ''' <summary>
    ''' The program's first start: its database in the data folder, then Form1's start-up backup.
    ''' </summary>
    Private Sub FirstStart()
        CreateDatabase(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "VelriRel"))
        RuntimeHelpers.RunClassConstructor(GetType(VelriRel.Form1).TypeHandle)
    End Sub

    Private Sub CreateDatabase(ByVal Folder As String)
        Directory.CreateDirectory(Folder)
        DataBase = Path.Combine(Folder, "LanraRenDB.sdf")
        If File.Exists(DataBase) Then File.Delete(DataBase)
        Exec(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LanraRenDB.sql")))
    End Sub

    ''' <summary>
    ''' Runs SQL on the test database; values are bound as @p0, @p1, ...
    ''' </summary>
    Public Sub Exec(ByVal Sql As String, ByVal ParamArray Values() As Object)
        Query(Sql, Values)
    End Sub

    Public Function Query(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
        Dim Table As New DataTable
        Using Con As New SqliteConnection("Data Source=" & DataBase)
            Con.Open()
            Using Cmd As New SqliteCommand(Sql, Con)
                For i As Integer = 0 To Values.Length - 1
                    Cmd.Parameters.AddWithValue("@p" & i, Values(i))
                Next
                Using Reader = Cmd.ExecuteReader()
                    Table.Load(Reader)
                End Using
            End Using
        End Using
        Return Table
    End Function

    ''' <summary>
    ''' Starts the union's web server stand-in on a free loopback port, serving Root, and sends
    ''' the program's web requests to it as http_proxy does at the start. Stop it with Kill.
    ''' </summary>
    Public Function StartWebServer(ByVal Root As String) As Process
        Dim Probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Probe.Start()
        Dim Port As Integer = CType(Probe.LocalEndpoint, Net.IPEndPoint).Port
        Probe.Stop()
        Dim Server As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WebServer.exe") & """ " & Port & " """ & Root & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Server.StandardOutput.ReadLine()
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & Port)
        Return Server
    End Function

    ''' <summary>
    ''' Starts the web server stand-in serving one union list, FlightRaceFiles/FileName: North Union
    ''' (NU) and West Union (WU).
    ''' </summary>
    Public Function StartUnionServer(ByVal FileName As String) As Process
        Dim Root As String = Path.Combine(Path.GetTempPath(), "VelriRel-web-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Root, "FlightRaceFiles"))
        File.WriteAllText(Path.Combine(Root, "FlightRaceFiles", FileName),
            "<Unions><Union><Name>North Union</Name><Abbrev>NU</Abbrev></Union><Union><Name>West Union</Name><Abbrev>WU</Abbrev></Union></Unions>")
        Return StartWebServer(Root)
    End Function

    ''' <summary>
    ''' A timer on the test's own thread that records and answers each message box as it opens.
    ''' </summary>
    Private Sub StartCloser()
        If Closer IsNot Nothing Then Exit Sub
        Closer = New Timer With {.Interval = 50}
        AddHandler Closer.Tick, AddressOf CloseMessageBoxes
        Closer.Start()
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each Box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Box.GetType().Name = "MessageBoxForm" AndAlso Box.Visible Then
                Dim Text As FieldInfo = Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(CStr(Text.GetValue(Box)))
                Box.DialogResult = CType(Answer, DialogResult)
            End If
        Next
    End Sub
End Module
