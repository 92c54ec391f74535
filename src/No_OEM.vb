' A Windows form that bundles helpers for system inspection, plus a button that saves settings and
' exits. The helpers format byte counts, look up a drive's manufacturer through WMI, read INI
' values, and check for administrator rights. When rights are missing, the admin check relaunches
' the executable elevated and closes this instance. The Load handler does nothing.
Imports System.Management
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Security.Principal

Public Class No_OEM

#Region "Funktion"

    Private WithEvents downloader As WebClient = New WebClient()
    Private virtualBoxPath As String = "C:\Program Files\Oracle\VirtualBox\VirtualBox.exe"

    Public Declare Function GetUserName Lib "advapi32.dll" Alias "GetUserNameA" (ByVal lpBuffer As String,
    ByRef nSize As Integer) As Integer

    <Runtime.InteropServices.DllImport("..\LIB\UnmgdLib.dll",
    CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)>
    Public Shared Sub SetData(ByVal x As Int16,
    <MarshalAs(UnmanagedType.AsAny)> ByVal o As Object)
    End Sub

    Private Declare Function GetDriveType Lib "Kernel32" Alias "GetDriveTypeA" (ByVal nDrive As String) As Long
    Private Declare Function GetLogicalDriveStrings Lib "Kernel32" Alias "GetLogicalDriveStringsA" (ByVal nBufferLength As Long, ByVal lpBuffer As String) As Long

    ''' <summary>
    ''' Each pass divides by 1024 and keeps two decimals. For example, 1536 bytes gives
    ''' CLng(150)/100 = 1.5 and label index 1, so the result is "1.5 KB".
    ''' </summary>
    Function ToFuzzyByteString(bytes As Long) As String
        Dim d As Double = bytes
        Dim labels = New String() _
            {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim labelIndex As Integer = 0
        While labelIndex < labels.Length AndAlso d >= 1024
            d = CLng(100 * d / 1024) / 100
            labelIndex += 1
        End While
        Return String.Format(labels(labelIndex), d)
    End Function
    Private Function GetDriveManufacturer(ByVal driveName As String) As String
        ' Backslashes and single quotes are escaped so the drive name fits inside the quoted WQL
        ' key. A Nothing name becomes an empty string.
        Dim Abfrage As String = "ASSOCIATORS OF {Win32_LogicalDisk.DeviceID='" & If(driveName, "").Replace("\", "\\").Replace("'", "\'") & "'} WHERE ResultClass=Win32_DiskDrive"
        Dim Ausgabe As ManagementObjectSearcher = New ManagementObjectSearcher(Abfrage)

        Dim diskDrives As ManagementObjectCollection = Ausgabe.Get()

        ' With no associated physical disk, the result is an empty string rather than an error.
        If diskDrives.Count > 0 Then
            Dim diskDriveObj As ManagementObject = CType(diskDrives(0), ManagementObject)
            Return diskDriveObj("Manufacturer").ToString()
        Else
            Return ""
        End If
    End Function
    Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        ' The buffer is pre-filled with 1024 spaces. Trimming to the returned length removes the
        ' padding, and longer values come back truncated.
        Dim strTemp As String = Space(1024)
        Dim iLength As Integer = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, strTemp, strTemp.Length, strFile)
        Return strTemp.Substring(0, iLength)
    End Function

    Private Function ConvertBytesToGB(ByVal bytes As Long) As Double
        ' For example, 1610612736 bytes gives exactly 1.5.
        Return Math.Round((bytes / 1024 / 1024 / 1024), 2)
    End Function
    Private Sub CheckAdminRights()
        ' Prüfen, ob das Programm mit Administratorrechten ausgeführt wird
        Dim identity As WindowsIdentity = WindowsIdentity.GetCurrent()
        Dim principal As WindowsPrincipal = New WindowsPrincipal(identity)

        If Not principal.IsInRole(WindowsBuiltInRole.Administrator) Then
            ' Programm mit Administratorrechten neu starten
            Dim startInfo As ProcessStartInfo = New ProcessStartInfo()
            startInfo.FileName = Application.ExecutablePath
            ' The original command-line arguments, minus the executable path, are forwarded to the
            ' elevated copy.
            startInfo.Arguments = String.Join(" ", Environment.GetCommandLineArgs().Skip(1).ToArray())
            ' The "runas" verb asks Windows to start the process elevated. If the user declines
            ' the prompt, Process.Start throws and the catch block runs.
            startInfo.Verb = "runas"

            Try
                Process.Start(startInfo)
                Application.Exit()
            Catch ex As Exception
                ' The form is hidden, the error is shown, and settings are saved before exiting.
                Me.Opacity = 0
                MessageBox.Show($"Das Programm konnte nicht mit Administratorrechten neu gestartet werden: {ex.Message}")
                My.Settings.Save()
                Application.Exit()
            End Try
        Else
            Me.Text = My.Application.Info.Title & " (Administrator)"
        End If
    End Sub
#End Region

    Private Sub No_OEM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        Try
            ' Settings are saved before Application.Exit so that changes persist.
            My.Settings.Save()
            Application.Exit()
        Catch ex As Exception

        End Try
    End Sub


End Class
