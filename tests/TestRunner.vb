Imports System.Reflection

''' <summary>
''' Runs every Public Shared Sub whose name starts with "Test" in this assembly, against the SQL
''' Server stand-in started on a free loopback port with a fresh database from src/RgCtrlDB.sql.
''' Prints "N passed, N failed".
''' </summary>
Public Module TestRunner
    ''' <summary>
    ''' Free loopback port chosen in Main; ConnStr and WaitForPort read it, and it also names
    ''' DataDir so parallel runs get separate directories.
    ''' </summary>
    Public Port As Integer
    Public DataDir As String
    Private Server As Process

    Public Function Main(ByVal args As String()) As Integer
        ' Goes three directories up from the build output folder to reach the root that holds
        ' stubs and src.
        Dim root As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", ".."))
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ' Binding port 0 makes the OS pick a free port; the listener is stopped so the server
        ' process can bind the same port.
        l.Start() : Port = CType(l.LocalEndpoint, Net.IPEndPoint).Port : l.Stop()
        DataDir = IO.Path.Combine(IO.Path.GetTempPath(), "rgctrl-tests-" & Port)
        IO.Directory.CreateDirectory(DataDir)
        ' Passes the server executable path, the port, the data directory and two SQL scripts as
        ' quoted arguments.
        Server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}"" ""{4}""",
            IO.Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe"), Port, DataDir,
            IO.Path.Combine(root, "src", "RgCtrlDB.sql"), IO.Path.Combine(root, "stubs", "KenNetV.sql"))) With {.UseShellExecute = False})
        ' Tests connect immediately, so this blocks until the port accepts connections.
        WaitForPort()
        ' These settings are set before any test runs, so program classes that read them reach
        ' this server.
        SetSetting("RgCtrlDBConnectionString", ConnStr("RgCtrlDB"))
        SetSetting("RgCtrlDB2ConnectionString", ConnStr("RgCtrlDB2"))
        SetSetting("KenNetVConnectionString", ConnStr("KenNetV"))
        Dim passed, failed As Integer
        For Each t As Type In Assembly.GetExecutingAssembly().GetTypes()
            For Each m As MethodInfo In t.GetMethods(BindingFlags.Public Or BindingFlags.Static)
                ' An optional first argument filters by substring: with "Price", TestPrice runs
                ' but TestOrderSet is skipped. AndAlso binds tighter than OrElse.
                If Not m.Name.StartsWith("Test") OrElse args.Length > 0 AndAlso Not m.Name.Contains(args(0)) Then Continue For
                Try
                    m.Invoke(Nothing, Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & t.Name & "." & m.Name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & t.Name & "." & m.Name & ": " & ex.InnerException.ToString())
                End Try
            Next
        Next
        ' The server process is killed and awaited before its data directory is deleted.
        Server.Kill()
        Server.WaitForExit()
        IO.Directory.Delete(DataDir, True)
        Console.WriteLine("{0} passed, {1} failed", passed, failed)
        ' Returns 1 if any test failed, and also when the filter matched no tests.
        Return If(failed = 0 AndAlso passed > 0, 0, 1)
    End Function

    Public Function ConnStr(ByVal db As String) As String
        Return String.Format("Data Source=127.0.0.1,{0};Initial Catalog={1};User ID=sa;Password=RgCtrl", Port, db)
    End Function

    ''' <summary>Points the program's own settings (My.Settings, Friend in RgCtrl) at the test server.</summary>
    Public Sub SetSetting(ByVal name As String, ByVal value As Object)
        ' Reflection is needed because the settings class is Friend in RgCtrl.
        Dim t As Type = GetType(RgCtrl.FmRgCtrl).Assembly.GetType("RgCtrl.My.MySettings")
        Dim s = CType(t.GetProperty("Default").GetValue(Nothing, Nothing), Configuration.ApplicationSettingsBase)
        s(name) = value
    End Sub

    Private Sub WaitForPort()
        ' 300 tries 100 ms apart allow about 30 seconds.
        For i As Integer = 1 To 300
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", Port)
                    Return
                End Using
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New Exception("stand-in did not start")
    End Sub

    Public Sub Check(ByVal cond As Boolean, ByVal what As String)
        If Not cond Then Throw New Exception("check failed: " & what)
    End Sub

    Public Sub AreEqual(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        ' Object.Equals compares boxed types too, so Integer 1 does not equal Byte 1.
        If Not Object.Equals(expected, actual) Then Throw New Exception(String.Format("{0}: expected <{1}>, got <{2}>", what, expected, actual))
    End Sub
End Module
