Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Xml
Imports BlackBox

''' <summary>
''' Runs the program's main form as its Sub Main does: settings in a temporary folder, the web and
''' SSDP stand-in on 127.0.0.1 (reached through the proxy settings), a machine description, and the
''' message loop pumped by the test.
''' </summary>
Public Module Harness

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "blackbox-tests-" & Process.GetCurrentProcess().Id)
    Public ReadOnly ServerFolder As String = Path.Combine(Folder, "server")
    Public ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory
    Private Server As Process
    Public Port As Integer

    ''' <summary>
    ''' Starts the web stand-in once for the whole run and stops it when the run ends.
    ''' </summary>
    Public Sub StartServer()
        If Server IsNot Nothing Then Exit Sub
        ' A free port for the web stand-in.
        For Port = 9000 + Process.GetCurrentProcess().Id Mod 900 To 9999
            Try
                Dim Probe As New TcpListener(IPAddress.Loopback, Port)
                Probe.Start()
                Probe.Stop()
                Exit For
            Catch ex As SocketException
            End Try
        Next
        Server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Bin, "WebServer.exe") & """ " & Port & " """ & ServerFolder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Server.Kill()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Server.Kill()
        Server.StandardOutput.ReadLine()
        Call New Threading.Thread(Sub() Server.StandardOutput.ReadToEnd()) With {.IsBackground = True}.Start()
    End Sub

    ''' <summary>
    ''' New settings in their own folder, pointed at the stand-in.
    ''' </summary>
    Public Function NewSettings(Optional ByVal Language As String = "en") As String
        StartServer()
        Dim Settings As String = Path.Combine(Folder, Guid.NewGuid.ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(Settings)
        File.WriteAllText(Settings & "config.xml", "<configuration><item key=""arayüz"" value=""" & Language & """ /><item key=""proxy"" value=""127.0.0.1"" /><item key=""proxy port"" value=""" & Port & """ /><item key=""upnp"" value=""127.0.0.1"" /></configuration>")
        Return Settings
    End Function

    ''' <summary>
    ''' Shows the main form with fresh program state and pumps until loading is done.
    ''' </summary>
    Public Function Open(Optional ByVal Settings As String = Nothing, Optional ByVal Machine As String = Nothing) As gövde
        Environment.SetEnvironmentVariable("BLACKBOX_MACHINE", If(Machine, Path.Combine(Bin, "machine.ini")))
        Environment.SetEnvironmentVariable("MONO_IOMAP", "all")
        Environment.SetEnvironmentVariable("PATH", Bin & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        dd_ayar = New CreaSet(If(Settings, NewSettings()))
        dd_close = False : dd_loading = True : dd_first = False
        dd_counter = New PerformanceCounter(1) {}
        dd_gfx = Nothing : dd_registry = Nothing
        sensor_cputmp = Nothing : sensor_cpufan = Nothing : sensor_cputdp = Nothing
        sensor_mbotmp = Nothing : sensor_mbofan = Nothing : sensor_hddtmp = Nothing : sensor_hdd = Nothing
        Dim Form As New gövde
        Form.Show()
        Pump(Function() Not dd_loading, 90)
        Return Form
    End Function

    ''' <summary>
    ''' Closes the form as the user does and waits until its workers have let it close.
    ''' </summary>
    Public Sub Close(ByVal Form As Form)
        Form.Close()
        Pump(Function() Form.IsDisposed OrElse Not Form.Visible, 30)
    End Sub

    ''' <summary>
    ''' Runs the message loop until Condition holds; fails after Seconds.
    ''' </summary>
    Public Sub Pump(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 30)
        Dim Limit As Date = Now.AddSeconds(Seconds)
        While Not Condition()
            If Now > Limit Then Throw New TimeoutException("The program did not get there in " & Seconds & " s")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

End Module
