Imports System.Configuration
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports Xunit

' Forms are VB default instances, process-wide: tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The SQL Server stand-in (stubs/SqlServer) on a free port with a fresh database file, and the
''' program's settings pointed at it before anything reads them. Shared by every test in the "db"
''' collection, so tests must not assume empty tables.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Public ReadOnly ConnectionString As String
    Private ReadOnly Server As Process
    Private ReadOnly Folder As String
    Private ReadOnly Errors As New StringBuilder

    Public Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "eCar2011-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Dim port As Integer = FreePort()
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        Dim args As String = String.Format("""{0}"" {1} ""{2}"" ""{3}""", Path.Combine(bin, "SqlServer.exe"), port, Path.Combine(Folder, "eCar2011.db"), Schema(bin))
        Server = New Process With {.StartInfo = New ProcessStartInfo("mono", args) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True}}
        AddHandler Server.ErrorDataReceived, Sub(s, e) Errors.AppendLine(e.Data)
        AddHandler Server.OutputDataReceived, Sub(s, e)
                                              End Sub
        Server.Start()
        Server.BeginErrorReadLine()
        Server.BeginOutputReadLine()
        WaitForPort(port)

        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=eCar2011;User ID=sa;Password=stand-in;"
        Const Key As String = "eCar2011.My.MySettings.eCar2011ConnectionString"
        Dim map As New ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
        Dim config As Configuration = ConfigurationManager.OpenMappedExeConfiguration(map, ConfigurationUserLevel.None)
        config.AppSettings.Settings(Key).Value = Convert.ToBase64String(Encoding.UTF8.GetBytes(ConnectionString))
        config.ConnectionStrings.ConnectionStrings(Key).ConnectionString = ConnectionString
        config.Save(ConfigurationSaveMode.Modified)
        ConfigurationManager.RefreshSection("appSettings")
        ConfigurationManager.RefreshSection("connectionStrings")
        ' Mono's RefreshSection keeps the configuration it read first (the test runner reads it before
        ' this runs); dropping its cached copy makes the next read take the saved file.
        Dim configSystem As Object = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static)?.GetValue(Nothing)
        Dim cached As FieldInfo = configSystem?.GetType().GetField("cfg", BindingFlags.NonPublic Or BindingFlags.Instance)
        cached?.SetValue(configSystem, Nothing)
        ' The typed TableAdapters read My.Settings; under Mono it comes from applicationSettings.
        Global.eCar2011.My.MySettings.Default("eCar2011ConnectionString") = ConnectionString
    End Sub

    Private Shared Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    ''' <summary>src/eCar2011.sql, found upward from the test binaries.</summary>
    Private Shared Function Schema(bin As String) As String
        Dim d As New DirectoryInfo(bin)
        While Not File.Exists(Path.Combine(d.FullName, "src", "eCar2011.sql"))
            d = d.Parent
        End While
        Return Path.Combine(d.FullName, "src", "eCar2011.sql")
    End Function

    Private Sub WaitForPort(port As Integer)
        Dim deadline As Date = Date.Now.AddSeconds(60)
        Do
            Try
                Using c As New TcpClient()
                    c.Connect(IPAddress.Loopback, port)
                    Return
                End Using
            Catch ex As SocketException
                If Server.HasExited OrElse Date.Now > deadline Then Throw New InvalidOperationException("SQL Server stand-in did not start: " & Errors.ToString())
                Thread.Sleep(200)
            End Try
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Server.HasExited Then Server.Kill()
        Server.WaitForExit(5000)
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

<CollectionDefinition("db")>
Public Class DbCollection
    Implements ICollectionFixture(Of StandIn)
End Class
