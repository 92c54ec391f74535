Imports System.Net
Imports System.Net.Sockets

''' <summary>The update check against an update server on 127.0.0.1, and the developer link.</summary>
Public Class UpdateTests
    Inherits FormTest

    ''' <summary>
    ''' The http.server process started by Serve; Dispose kills it.
    ''' </summary>
    Private server As Process

    Private Shared Function FreePort() As Integer
        ' Port 0 lets the system pick a free port, which is read and released; nothing reserves it
        ' afterwards.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    ''' <summary>Serves Update.ini with the version and the two other files on 127.0.0.1; returns its address.</summary>
    Private Function Serve(ByVal version As String) As String
        Dim folder = Directory.CreateDirectory("server").FullName
        File.WriteAllText(Path.Combine(folder, "Update.ini"), "[AltaTra]" & vbLf & "Version=" & version & vbLf)
        File.WriteAllText(Path.Combine(folder, "AltaTra.exe.config"), "<configuration />")
        File.WriteAllText(Path.Combine(folder, "AltaTra.exe.manifest"), "<assembly />")
        Dim port = FreePort()
        ' python3 must be on PATH; http.server serves the folder on the loopback address only.
        server = Process.Start(New ProcessStartInfo("python3", $"-m http.server {port} --bind 127.0.0.1 --directory ""{folder}""") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        ' Connecting until it succeeds keeps the form's first request from coming before the
        ' server listens; a SocketException means it is not listening yet.
        Assert.True(WaitFor(Function()
                                Try
                                    Using client As New TcpClient("127.0.0.1", port)
                                        Return True
                                    End Using
                                Catch ex As SocketException
                                    Return False
                                End Try
                            End Function))
        Return $"http://127.0.0.1:{port}/"
    End Function

    ''' <summary>Chooses a speed and clicks "Update Suchen" with the update source at url.</summary>
    Private Shared Function SearchUpdate(ByVal url As String) As AltaTra.Form1
        Dim form = StartForm1()
        form.CB1.Text = "100"
        ' MB1 on TabPage7 starts the search, which uses the Update_Url set just before.
        AltaTra.My.MySettings.Default("Update_Url") = url
        form.MTC1.SelectedTab = form.TabPage7
        form.MB1.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub SameVersion_DownloadsFilesAndReportsCurrent()
        Dim form = SearchUpdate(Serve("1.0.0.0"))
        ' With the same version the label gets "(Aktuell.)", and the served files end up copied
        ' into app.cache.
        Assert.True(WaitFor(Function() form.App_Version.Text = "Version: 1.0.0.0 (Aktuell.)"))
        Assert.Equal("<configuration />", File.ReadAllText(".\app.cache\AltaTra.exe.config"))
        Assert.Equal("<assembly />", File.ReadAllText(".\app.cache\AltaTra.exe.manifest"))
        Assert.Equal("1.0.0.0", Ini(".\app.cache\Update.ini", "AltaTra", "Version"))
        Assert.StartsWith("[Update-Log]", File.ReadAllText(".\app.cache\Log.ini"))
    End Sub

    <Fact>
    Public Sub OtherVersion_ReportsUpdateAndAbbrechenClosesMsgUpdate()
        ' Each MSG_Update that opens is answered by clicking its MetroButton1.
        Using dialogs As New Dialogs(Sub(dialog) CType(dialog, AltaTra.MSG_Update).MetroButton1.PerformClick(), "MSG_Update")
            Dim form = SearchUpdate(Serve("2.0.0.0"))
            ' Waits until a dialog was recorded and MSG_Update is no longer visible.
            Assert.True(WaitFor(Function() dialogs.Seen.Count > 0 AndAlso Not AltaTra.My.MyProject.Forms.MSG_Update.Visible))
            Assert.Equal("Version: 1.0.0.0 (Update Verfügbar.)", form.App_Version.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Searches at url and expects the download error logged and MSG_Update shown once Update_Panel
    ''' closed by itself. A panel still open after 15 s is closed, so the test fails instead of hanging.
    ''' </summary>
    Private Shared Sub SearchLogsTheDownloadError(ByVal url As String)
        Dim panel = AltaTra.My.MyProject.Forms.Update_Panel
        ' Without an answer Dialogs closes MSG_Update; the watchdog closes Update_Panel after
        ' 15000 ms.
        Using watchdog As New Timer With {.Interval = 15000, .Enabled = True}, dialogs As New Dialogs(Nothing, "MSG_Update")
            AddHandler watchdog.Tick, Sub() panel.Close()
            SearchUpdate(url)
            Assert.True(WaitFor(Function() dialogs.Seen.Count > 0))
        End Using
        Assert.Contains("=Software_Update_Download_Process", File.ReadAllText(".\app.cache\Error_Log.ini"))
    End Sub

    <Fact>
    Public Sub NoServer_LogsTheDownloadError()
        ' FreePort's port has no listener, so the connection is refused.
        SearchLogsTheDownloadError($"http://127.0.0.1:{FreePort()}/")
    End Sub

    <Fact>
    Public Sub Offline_LogsTheDownloadErrorAndClosesThePanel()
        ' The .invalid domain is reserved and never resolves, so the download fails as it would
        ' offline.
        SearchLogsTheDownloadError("http://update.invalid/")
    End Sub

    <Fact>
    Public Sub DeveloperLink_WithoutInternet_ShowsNoConnection()
        Dim form = StartForm1()
        Using dialogs As New Dialogs(Nothing, "MessageBoxForm")
            ' OnClick is protected, so it is invoked through reflection to raise LL1's Click.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.LL1, {EventArgs.Empty})
            Assert.Equal({"MessageBoxForm: Fehler: Keine Internet-Verbindung."}, dialogs.Seen)
        End Using
    End Sub

    Public Overrides Sub Dispose()
        ' server is Nothing in tests that never called Serve.
        If server IsNot Nothing Then server.Kill()
        MyBase.Dispose()
    End Sub
End Class
