Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

' The About screen's version check, through the stand-in of the author's web server, asked as a proxy.
Public Class VersionCheckTests
    ''' <summary>
    ''' A GUID in the folder name keeps each run's site apart; this field is declared above
    ''' serverPort, so it is set before StartServer reads it.
    ''' </summary>
    Private Shared ReadOnly site As String = Path.Combine(Path.GetTempPath(), "KombatFatalitiesSite" & Guid.NewGuid().ToString("N"))
    Private Shared ReadOnly serverPort As Integer = StartServer()

    ''' <summary>
    ''' Binding to port 0 lets the system pick an unused port, which is read back and released.
    ''' Afterwards nothing listens on it, which is why the connection-failure test can use it as a
    ''' dead proxy.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    Private Shared Function StartServer() As Integer
        Dim port As Integer = FreePort()
        Dim folder As String = site ' a local: the server thread must not wait for this class's initialiser
        ' The server maps a URL path onto this folder, so the file that CheckAgainst writes under
        ' Apps is served at /Apps/KombatFatalitiesVersion.txt.
        Directory.CreateDirectory(Path.Combine(folder, "Apps"))
        Dim server As New Thread(Sub() VersionServer.Main(New String() {port.ToString(), folder}))
        ' VersionServer.Main never returns, so a foreground thread would keep the test process
        ' alive.
        server.IsBackground = True
        server.Start()
        ' Waits until the thread has actually bound the port; otherwise the first check could be
        ' refused and wrongly read as a connection problem.
        Do Until IPGlobalProperties.GetIPGlobalProperties().GetActiveTcpListeners().Any(Function(listening) listening.Port = port)
            Thread.Sleep(50)
        Loop
        Return port
    End Function

    ' Puts the line on the site, clicks the check button and answers the message box with No; returns its text.
    Private Shared Function CheckAgainst(ByVal proxyPort As Integer, ByVal versionLine As String) As String
        ' The server reads the file from disk on each request, so rewriting it before every check
        ' changes the answer without restarting anything.
        File.WriteAllText(Path.Combine(site, "Apps", "KombatFatalitiesVersion.txt"), versionLine & vbCrLf)
        ' Every request that uses the default proxy goes to this port, where the server takes the
        ' path from the full URL in the request line.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & proxyPort)
        Dim shown As String = Nothing
        Using guide As MKvsDCU_MobileGuide = OpenGuide(), closer As New System.Windows.Forms.Timer()
            ' The timer ticks on the UI thread, so it still runs while the check's message box
            ' runs its own modal loop; any open form other than the guide is taken as that box.
            AddHandler closer.Tick, Sub()
                                        Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot guide)
                                        If box Is Nothing Then Return
                                        closer.Stop()
                                        shown = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                                        ' Setting DialogResult closes the modal box, which lets
                                        ' the tapped handler finish; shown stays Nothing if no box
                                        ' appeared.
                                        box.DialogResult = DialogResult.No
                                    End Sub
            closer.Interval = 100
            closer.Start()
            Tap(guide.PictureBox_About)
            Tap(guide.PictureBox_CheckLatestVersion)
        End Using
        Return shown
    End Function

    Private Shared ReadOnly running As Version = GetType(MKvsDCU_MobileGuide).Assembly.GetName().Version
    Private Const ConnectionProblem As String = "There was a problem connecting to the server, please make sure you are connected to the internet and try again."

    <Fact>
    Public Sub NewerVersionOnlineAsksToUpdate()
        Dim newer As New Version(running.Major + 1, running.Minor, running.Build, running.Revision)
        Assert.Equal("A new version of Kombat Fatalities is available online. Would you like to update?", CheckAgainst(serverPort, newer.ToString()))
    End Sub

    <Fact>
    Public Sub SameOrOlderVersionOnlineSaysLatest()
        Assert.Equal("You have the latest version of Kombat Fatalities.", CheckAgainst(serverPort, running.ToString()))
        ' 900 is below 1000, though "900" sorts after "1000" as text
        Assert.Equal("You have the latest version of Kombat Fatalities.", CheckAgainst(serverPort, "0.9.0.0"))
    End Sub

    <Fact>
    Public Sub NoServerOrUnreadableLineSaysConnectionProblem()
        ' Nothing listens on a fresh free port, so the request fails and the same message appears
        ' as for a version line that cannot be read.
        Assert.Equal(ConnectionProblem, CheckAgainst(FreePort(), running.ToString()))
        Assert.Equal(ConnectionProblem, CheckAgainst(serverPort, "not a version"))
    End Sub
End Class
