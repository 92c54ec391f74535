' Runs a one-shot update check when the form loads: Net_Check pings the host of the Update_Url
' setting, then starts Net_Download, whose tick fetches AltaTra.exe.config, AltaTra.exe.manifest
' and Update.ini into .\app.cache. Both ticks stop both timers, so the chain runs once. Success or
' failure is written to an INI log keyed by local time, and the tick then saves settings and
' closes the form. The downloader field's events drive PB1 and App_Status, while the WebClient
' created in each tick only writes progress to the console.
Imports System.Runtime.InteropServices
Imports System.Net
Imports System.Runtime.CompilerServices
Imports System.IO
Imports System.Net.Http

Public Class Update_Panel
    Private WithEvents downloader As New WebClient
    Private virtualBoxPath As String = "C:\Program Files\Oracle\VirtualBox\VirtualBox.exe"

    Public Declare Function GetUserName Lib "advapi32.dll" Alias "GetUserNameA" (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer

    Public Declare Sub SetData Lib "..\LIB\UnmgdLib.dll" (ByVal x As Int16, <MarshalAs(UnmanagedType.AsAny)> ByVal o As Object)

    Private Declare Function GetDriveType Lib "Kernel32" Alias "GetDriveTypeA" (ByVal nDrive As String) As Long

    Private Declare Function GetLogicalDriveStrings Lib "Kernel32" Alias "GetLogicalDriveStringsA" (ByVal nBufferLength As Long, ByVal lpBuffer As String) As Long

    ''' <summary>
    ''' Divides by 1024 until the value drops below 1024, rounding to two decimals at each step, and
    ''' the step count picks the unit; for example 1536 gives CLng(150)/100 = 1.5 and "1.5 KB",
    ''' while 500 stays "500 bytes".
    ''' </summary>
    Function ToFuzzyByteString(ByVal bytes As Long) As String
        Dim dblSByte As Double = bytes
        Dim TypeList() As String = {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}

        Dim i As Integer = 0
        While i < TypeList.Length AndAlso dblSByte >= 1024
            dblSByte = (CLng(100 * dblSByte / 1024)) / 100
            i += 1
        End While

        Return String.Format(TypeList(i), dblSByte)
    End Function
    ''' <summary>
    ''' The 1024-space buffer bounds the result; GetPrivateProfileString returns how many characters
    ''' it copied, or copies strDefault when the key is absent, and Substring cuts off the unused
    ''' padding.
    ''' </summary>
    Public Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        Dim i As Integer
        Dim strSpace As String = Space(1024)
        i = GetPrivateProfileString(strSection, strKey, strDefault, strSpace,
                                    strSpace.Length, strFile)
        Return strSpace.Substring(0, i)
    End Function
    ''' <summary>
    ''' Any exception from starting the timer is swallowed, so the load never fails here.
    ''' </summary>
    Private Sub Update_Panel_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Net_Check.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stopping first makes this tick run once. The download starts whatever Ping gives, False or
    ''' an exception when offline, so its error path logs the failure and closes the window.
    ''' </summary>
    Private Sub Net_Check_Tick(sender As Object, e As EventArgs) Handles Net_Check.Tick
        Try
            Net_Check.Stop()
            My.Computer.Network.Ping(New Uri(My.Settings.Update_Url).Host)
            Net_Download.Start()
        Catch ex As Exception
            Net_Download.Start()
        End Try

    End Sub

    ''' <summary>
    ''' Both timers are stopped first because the downloads below block the UI thread, and a
    ''' repeated tick would start a second pass.
    ''' </summary>
    Private Sub Net_Download_Tick(sender As Object, e As EventArgs) Handles Net_Download.Tick
        Try
            Net_Check.Stop()
            Net_Download.Stop()
            Dim client As New WebClient
            AddHandler client.DownloadProgressChanged, AddressOf DownloadProgressCallback
            AddHandler client.DownloadFileCompleted, AddressOf DownloadCompletedCallback

            ' The file names are appended directly to Update_Url, so the setting must end with a
            ' path separator for these addresses to resolve.
            Dim configUri As New Uri(My.Settings.Update_Url & "AltaTra.exe.config")
            Dim manifestUri As New Uri(My.Settings.Update_Url & "AltaTra.exe.manifest")
            ' These synchronous calls overwrite the cached copies, and they need .\app.cache under
            ' the current directory; a failure here skips the rest and goes to the Error-Log
            ' entry.
            client.DownloadFile(configUri, ".\app.cache\AltaTra.exe.config")
            client.DownloadFile(manifestUri, ".\app.cache\AltaTra.exe.manifest")
            Dim uri As New Uri(My.Settings.Update_Url & "Update.ini")
            Dim filePath As String = ".\app.cache\Update.ini"
            ' CB1.Text is converted implicitly, so non-numeric text throws into the catch below; a
            ' value of "100" gives 100*8/1000000 = 0.0008, which becomes 0 as an Integer.
            Dim bytesPerSecond As Integer = Form1.CB1.Text * 8 / 1000000
            Dim bufferSize As Integer = 8192
            Dim bytesTransferred As Integer = 0

            ' Reads 8192-byte chunks until Read returns 0. The last pass writes zero bytes, which
            ' has no effect.
            Using response As Stream = client.OpenRead(uri)
                Using fileStream As New FileStream(filePath, FileMode.Create)
                    Dim buffer As Byte() = New Byte(bufferSize - 1) {}
                    Dim bytesRead As Integer

                    Do
                        bytesRead = response.Read(buffer, 0, buffer.Length)
                        fileStream.Write(buffer, 0, bytesRead)
                        bytesTransferred += bytesRead
                        ' Integer assignment rounds this quotient, so with the 0 from the example
                        ' above no Sleep happens and the copy runs unthrottled.
                        Dim delay As Integer = bytesPerSecond / bufferSize
                        If bytesRead < bufferSize AndAlso delay > 0 Then
                            ' Warten, um die Bandbreite zu begrenzen
                            System.Threading.Thread.Sleep(delay)
                        End If
                    Loop While bytesRead > 0
                End Using
            End Using
            ' The key is the local time string, so two entries made within the same second share a
            ' key and the later one replaces the earlier.
            WritePrivateProfileString("Update-Log", My.Computer.Clock.LocalTime.ToString, "0", ".\app.cache\Log.ini")
            App_Status.Text = "Starte ..."
            ' The form closes right after this call, so this download's progress reaches only the
            ' console handlers attached above.
            client.DownloadFileAsync(uri, filePath)
        Catch ex As Exception
            WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString, "Software_Update_Download_Process", ".\app.cache\Error_Log.ini")
        End Try
        ' These steps run on both the success path and the failure path.
        Net_Check.Stop()
        Net_Download.Stop()
        My.Settings.Save()
        Me.Close()
    End Sub
    Private Sub downloader_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs) Handles downloader.DownloadProgressChanged
        PB1.Value = e.ProgressPercentage
        ' Dividing BytesReceived by the fraction done gives the figure shown; 5242880 bytes at 50%
        ' gives 5242880/0.5/1024/1024 = 10.00. At 0% the Double division yields an infinite or NaN
        ' value.
        Dim bytesPerSecond As Double = e.BytesReceived / (e.ProgressPercentage / 100) / 1024 / 1024
        App_Status.Text = "Status: " & e.ProgressPercentage & "% " & bytesPerSecond.ToString("0.00") & " Mb/s"
    End Sub
    Private Sub downloader_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles downloader.DownloadFileCompleted
        ' Überprüfen, ob Fehler aufgetreten sind
        If e.Error IsNot Nothing Then
            App_Status.Text = "Fehler beim Herunterladen der Datei: "
            ' Load_Logo is hidden only when the download reports an error.
            Load_Logo.Visible = False
        Else
            App_Status.Text = "Fehler: Beim Herunterladen."
        End If
    End Sub

    ''' <summary>
    ''' Attached only to the WebClient created in Net_Download_Tick, never to the downloader field.
    ''' </summary>
    Private Sub DownloadProgressCallback(sender As Object, e As DownloadProgressChangedEventArgs)
        ' Der Download-Fortschritt kann hier angezeigt oder verarbeitet werden
        Console.WriteLine("Downloaded {0} of {1} bytes ({2}%)", e.BytesReceived, e.TotalBytesToReceive, e.ProgressPercentage)
    End Sub

    Private Sub DownloadCompletedCallback(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' Dieser Code wird aufgerufen, sobald der Download abgeschlossen ist
        Console.WriteLine("Download completed!")
    End Sub

    ''' <summary>
    ''' Throttles by comparing the time the bytes so far should take at bytesPerSecond with the
    ''' Stopwatch's elapsed time. As an Async Sub, its caller cannot await it or catch its
    ''' exceptions.
    ''' </summary>
    Private Async Sub DownloadFileAsync(ByVal downloadUri As Uri, ByVal fileName As String, ByVal bytesPerSecond As Integer)
        Using client As New HttpClient()
            Dim response As HttpResponseMessage = Await client.GetAsync(downloadUri, HttpCompletionOption.ResponseHeadersRead)
            ' ContentLength is Nothing when the server sends no length, and in that case
            ' percentComplete stays 0.
            Dim contentLength As Long? = response.Content.Headers.ContentLength
            Dim totalRead As Long = 0

            Using fileStream As New FileStream(fileName, FileMode.Create, FileAccess.Write, FileShare.None, 8192, True)
                Using stream As Stream = Await response.Content.ReadAsStreamAsync()
                    Dim buffer As Byte() = New Byte(8191) {}
                    Dim bytesRead As Integer
                    Dim percentComplete As Integer
                    Dim sw As Stopwatch = New Stopwatch()
                    sw.Start()

                    Do
                        bytesRead = Await stream.ReadAsync(buffer, 0, buffer.Length)

                        If bytesRead > 0 Then
                            Await fileStream.WriteAsync(buffer, 0, bytesRead)
                            totalRead += bytesRead

                            If contentLength.HasValue Then
                                percentComplete = CInt(totalRead * 100 / contentLength.Value)
                            End If

                            ' For example, at 16384 bytes per second the first 8192 bytes should
                            ' take 500 ms; if 100 ms have passed, the loop waits 400 ms. A
                            ' bytesPerSecond of 0 makes the quotient infinite, and CInt then
                            ' throws OverflowException.
                            Dim delay As Integer = CInt(((totalRead * 1000 / bytesPerSecond) - sw.ElapsedMilliseconds))

                            If delay > 0 Then
                                Await Task.Delay(delay)
                            End If
                        End If
                    Loop While bytesRead > 0
                End Using
            End Using
        End Using
    End Sub


End Class
