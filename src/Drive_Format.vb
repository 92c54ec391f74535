' Wipes and reformats a drive chosen in this form, plus a few byte-size and INI helpers. Loading
' the form locks the drive box and sets NTFS and GPT as defaults. The format button first runs a
' PowerShell pipeline that clears and rebuilds the whole disk. Only if that step throws does it
' fall back to a diskpart quick format of the volume alone. On success it refreshes Form1 and
' closes; on failure it shows a message and writes an entry to the error-log INI file.
Imports System.Net
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports MetroSuite
Imports System.Security.Cryptography
Imports System.Diagnostics
Imports System.Security.AccessControl

Public Class Drive_Format


    Dim WithEvents downloader As New WebClient
    Private DriveInfoOption As Microsoft.VisualBasic.FileIO.FileSystem
    Dim virtualBoxPath As String = "C:\Program Files\Oracle\VirtualBox\VirtualBox.exe"

    Public Declare Function GetUserName Lib "advapi32.dll" Alias "GetUserNameA" (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer

    Public Declare Sub SetData Lib "..\LIB\UnmgdLib.dll" ( _
     ByVal x As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.AsAny)> ByVal o As Object)

    ''' <summary>
    ''' Divides by 1024 until the value drops below 1024, keeping two decimals at each step. For
    ''' example, 1536 gives 100*1536/1024 = 150, then 150/100 = 1.5, so the result is "1.5 KB".
    ''' </summary>
    Public Function ToFuzzyByteString(ByVal bytes As Long) As String
        Dim dblSByte As Double = bytes
        Dim suffix As String() = {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim i As Integer

        While i < suffix.Length AndAlso dblSByte >= 1024
            dblSByte = CLng(100 * dblSByte / 1024) / 100
            i += 1
        End While
        Return String.Format(suffix(i), dblSByte)
    End Function

    ''' <summary>
    ''' Fills a 1024-space buffer for the profile API, then cuts it to the character count the call
    ''' returns. A missing key therefore yields strDefault, and longer values are cut at the buffer
    ''' size.
    ''' </summary>
    Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        Dim strTemp As String
        strTemp = Space(1024)
        Dim intChars As Integer
        intChars = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, strTemp, strTemp.Length, strFile)

        Return strTemp.Substring(0, intChars)

    End Function
    ''' <summary>
    ''' Three divisions by 1024, rounded to two places: 5368709120 bytes gives 5 and 1610612736
    ''' gives 1.5.
    ''' </summary>
    Private Function ConvertBytesToGB(ByVal bytes As Long) As Double
        Return Math.Round(bytes / 1024 / 1024 / 1024, 2)
    End Function

    Private Declare Function GetDriveType Lib "Kernel32" Alias "GetDriveTypeA" (ByVal nDrive As String) As Long
    Private Declare Function GetLogicalDriveStrings Lib "Kernel32" Alias "GetLogicalDriveStringsA" (ByVal nBufferLength As Long, ByVal lpBuffer As String) As Long

    ''' <summary>
    ''' The drive box is disabled so the user can't retype the target. Any error here is swallowed,
    ''' and the form still opens.
    ''' </summary>
    Private Sub Drive_Format_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CB_Pfad.Enabled = False

            CB_Format.Text = "NTFS"
            CB_Type.Text = "GPT"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Saves the application settings before the form closes.
    ''' </summary>
    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        Try
            My.Settings.Save()
            Close()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The PowerShell and diskpart paths both read the three combo boxes the same way. Their
    ''' success, failure and logging steps are also the same.
    ''' </summary>
    Private Sub MB1_Click(sender As Object, e As EventArgs) Handles MB1.Click
        Try
            Dim selectedDrive As String = CB_Pfad.Text
            Dim desiredFormat As String = CB_Format.Text
            Dim desiredPartitionStyle As String = CB_Type.Text

            ' This clears the whole disk that holds the selected drive letter, not just that
            ' partition, then re-initialises it as GPT or MBR from CB_Type. -DriveLetter takes the
            ' letter alone, not the root "C:\". -Confirm:$false answers Clear-Disk's prompt, which
            ' nobody sees in the hidden window, and -PassThru hands the disk on to Initialize-Disk.
            ' Doubled braces yield literal braces in the interpolated string.
            Dim formatCommand As String = $"Get-Disk | Where-Object {{ $_.Number -eq (Get-Partition -DriveLetter '{Strings.Left(selectedDrive, 1)}').DiskNumber }} | Clear-Disk -RemoveData -RemoveOEM -Confirm:$false -PassThru | Initialize-Disk -PartitionStyle {desiredPartitionStyle} -PassThru | New-Partition -UseMaximumSize -DriveLetter {Strings.Left(selectedDrive, 1)} | Format-Volume -FileSystem {desiredFormat} -Force"

            Dim formatProcess As New Process()
            formatProcess.StartInfo.FileName = "powershell.exe"
            ' The pipeline is wrapped in double quotes so PowerShell gets it as one -Command
            ' string. It can be passed safely because it uses only single quotes inside.
            formatProcess.StartInfo.Arguments = $"-Command ""{formatCommand}"""
            formatProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            formatProcess.Start()
            ' This blocks the UI thread until PowerShell exits.
            formatProcess.WaitForExit()

            ' Überprüfen, ob das Formatieren erfolgreich war
            If formatProcess.ExitCode = 0 Then
                MessageBox.Show($"Das Laufwerk {selectedDrive} wurde erfolgreich in {desiredFormat} formatiert.")
                ' Clicking MB3 and starting WMI_Drives on Form1 makes the main form reload its
                ' drive view after the format.
                Form1.MB3.PerformClick()
                Form1.WMI_Drives.Start()
                Close()

            Else
                MessageBox.Show($"Fehler aufgetreten beim Formatieren des Laufwerks {selectedDrive}. Fehlercode: {formatProcess.ExitCode}" & vbCrLf & vbCrLf & "Bitte versuche es später erneut.")

                ' The key is the local timestamp, so entries at different times don't overwrite
                ' each other. Two entries in the same second share a key, and the later one wins.
                INIDatei.WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "Software_Format_Process", ".\app.cache\Error_Log.ini")
            End If
        Catch ex As Exception
            Try

                Dim selectedDrive As String = CB_Pfad.Text
                Dim desiredFormat As String = CB_Format.Text
                Dim desiredPartitionStyle As String = CB_Type.Text

                ' Unlike the PowerShell path, this formats only the selected volume as a quick
                ' format labelled USB. It leaves the partition table and CB_Type alone.
                Dim formatProcess As New Process()
                formatProcess.StartInfo.FileName = "diskpart.exe"
                ' Redirecting standard input needs UseShellExecute off, and it lets the script
                ' lines be fed to diskpart one by one.
                formatProcess.StartInfo.UseShellExecute = False
                formatProcess.StartInfo.RedirectStandardInput = True
                formatProcess.StartInfo.RedirectStandardOutput = True
                formatProcess.StartInfo.CreateNoWindow = True
                formatProcess.Start()
                ' The whole CB_Pfad text is passed to "select volume", while the PowerShell path
                ' uses only its first letter.
                formatProcess.StandardInput.WriteLine($"select volume {selectedDrive}")
                formatProcess.StandardInput.WriteLine("format fs=" & desiredFormat & " label=USB quick")
                formatProcess.StandardInput.WriteLine("exit")
                ' Reading the output to its end keeps diskpart from blocking on a full pipe.
                formatProcess.StandardOutput.ReadToEnd()
                formatProcess.WaitForExit()

                ' Überprüfen, ob das Formatieren erfolgreich war
                If formatProcess.ExitCode = 0 Then
                    MessageBox.Show($"Das Laufwerk {selectedDrive} wurde erfolgreich in {desiredFormat} formatiert.")
                    Form1.MB3.PerformClick()
                    Form1.WMI_Drives.Start()
                    Close()
                Else
                    MessageBox.Show($"Fehler aufgetreten beim Formatieren des Laufwerks {selectedDrive}. Fehlercode: {formatProcess.ExitCode}" & vbCrLf & vbCrLf & "Bitte versuche es später erneut.")

                    INIDatei.WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "Software_Format_Process", ".\app.cache\Error_Log.ini")
                End If
            Catch ex2 As Exception
                ' This is reached only when diskpart itself can't be started or driven, so the
                ' exception text is shown to the user.
                MessageBox.Show($"Ein Fehler ist aufgetreten: {ex2.Message}" & vbCrLf & vbCrLf & "Bitte versuche es später erneut.")

                INIDatei.WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "Software_Format_Process", ".\app.cache\Error_Log.ini")
            End Try

        End Try
    End Sub

End Class
