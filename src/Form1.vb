' Main window of a German-language system information tool. On load it asks for administrator
' elevation, fills labels with application and OS details, creates the app.cache folders, reads
' and writes INI settings and starts several timers. Hardware details come from WMI queries on a
' repeating timer, which also closes the app when the board maker differs from one fixed name. The
' drive list is built on a one-shot timer that a button can restart. Settings and error entries
' live in INI files under .\app.cache, resolved against the current directory, and each error
' entry is keyed by the local time.
Imports System.IO.Compression
Imports System.IO
Imports System.Net.WebClient
Imports System.Net.Http
Imports System.Security.Principal
Imports System.Management
Partial Public Class Form1
    ''' <summary>
    ''' Declared WithEvents so that handlers can attach to the client's events through Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents downloader As New System.Net.WebClient()
    Dim virtualBoxPath As String = "C:\Program Files\Oracle\VirtualBox\VirtualBox.exe"

    ''' <summary>
    ''' ANSI variant of the Win32 call, so the string buffer is marshalled as single-byte
    ''' characters.
    ''' </summary>
    Declare Function GetUserName Lib "advapi32.dll" _
  Alias "GetUserNameA" (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer

    Declare Sub SetData Lib "..\LIB\UnmgdLib.dll" (ByVal x As Short, ByVal o As Object)

    ''' <summary>
    ''' The &amp; and $ type characters declare a Long return and a String parameter, and the A
    ''' alias selects the ANSI entry point.
    ''' </summary>
    Private Declare Function GetDriveType& Lib "Kernel32" Alias "GetDriveTypeA" (ByVal nDrive$)
    Private Declare Function GetLogicalDriveStrings& Lib "Kernel32" Alias "GetLogicalDriveStringsA" (ByVal nBufferLength As Long, ByVal lpBuffer As String)

    ''' <summary>
    '''  Formatiert Bytes in ein passendes Datengröße-Format.
    ''' </summary>
    ''' <param name="bytes">Größe in Bytes, die konvertiert werden soll.</param>
    ''' <returns>Daten in einem vernünftigen Datenvolumenformat.</returns>
    Public Function ToFuzzyByteString(ByVal bytes As Long) As String
        ' Works on a Double so that each division keeps two decimal places rather than truncating
        ' to whole units.
        Dim d As Double = bytes
        Dim formats() As String = {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim place As Integer = 0

        ' Divides by 1024 until the value drops below 1024. For example, 1536 becomes
        ' CLng(150)/100 = 1.5 at place 1, giving "1.5 KB", while 1000 stays "1000 bytes". The
        ' formats.Length guard keeps place inside the array.
        Do While place < formats.Length AndAlso d >= 1024.0
            d = CLng(100 * d / 1024.0) / 100
            place = place + 1
        Loop

        Return String.Format(formats(place), d)
    End Function

    Private Function GetDriveManufacturer(ByVal driveName As String) As String
        ' Holt den Hersteller des angegebenen Laufwerks
        Dim query = "ASSOCIATORS OF {Win32_LogicalDisk.DeviceID='" & Replace(Replace(driveName, "\", "\\"), "'", "\'") & "'} WHERE ResultClass=Win32_DiskDrive"

        Dim searcher = New ManagementObjectSearcher(query)
        Dim collection = searcher.Get()

        ' Returns the Manufacturer of the first associated disk, or an empty string when the query
        ' finds none.
        If collection.Count > 0 Then
            Dim drive = CType(collection(0), ManagementObject)
            Return drive("Manufacturer").ToString
        Else
            Return ""
        End If

    End Function

    Public Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        ' Diese Funktion liest einen Wert aus einer bestimmten INI-Datei ein
        Dim strResult As String, intChars As Integer

        ' A buffer of 1024 spaces receives the value; the call's returned character count is then
        ' used to cut off the unused tail. When the key is missing, the default is what gets
        ' copied.
        strResult = Space$(1024)
        intChars = INIDatei.GetPrivateProfileString(strSection, strKey, strDefault, strResult, strResult.Length, strFile)
        INI_ReadValueFromFile = strResult.Substring(0, intChars)
        Exit Function
    End Function


    Private Function ConvertBytesToGB(bytes As Long) As Double
        ' Divides by 1024 three times and rounds to two places. For example, 500107862016 bytes
        ' gives 465.76.
        Return Math.Round(bytes / 1024 / 1024 / 1024, 2)
    End Function


    Private Sub CheckAdminRights()
        ' Überprüfen, ob das Programm mit Administratorrechten ausgeführt wird
        Dim identity = WindowsIdentity.GetCurrent()
        Dim principal = New WindowsPrincipal(identity)
        Dim isAdmin = principal.IsInRole(WindowsBuiltInRole.Administrator)

        If Not isAdmin Then
            ' Wenn das Programm nicht mit Administratorrechten ausgeführt wird,
            ' starten Sie das Programm erneut mit Administratorrechten
            Dim processInfo = New ProcessStartInfo()
            ' Relaunches the same executable with the original arguments; Skip(1) drops the
            ' program path that GetCommandLineArgs puts first.
            processInfo.FileName = Application.ExecutablePath
            processInfo.Arguments = String.Join(" ", Environment.GetCommandLineArgs().Skip(1).ToArray())
            ' The runas verb makes the shell show the elevation prompt for the new process.
            processInfo.Verb = "runas"
            Try
                Process.Start(processInfo)
                ' The non-elevated instance exits once the elevated copy has been started.
                Application.Exit()
            Catch ex As Exception
                ' Reached when Process.Start throws, for example when the elevation prompt is
                ' declined. The form is hidden, the message shown, settings saved and the app
                ' exited.
                Me.Opacity = 0
                MessageBox.Show($"Das Programm konnte nicht mit Administratorrechten neu gestartet werden: {ex.Message}")
                My.Settings.Save()
                System.Windows.Forms.Application.Exit()
            End Try
        Else
            ' Only the already-elevated instance marks its title with "(Administrator)".
            Me.Text = My.Application.Info.Title & " (Administrator)"
        End If
    End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Runs first, so a non-elevated start relaunches before any folders or INI files are
            ' touched.
            CheckAdminRights()
        Catch ex As Exception

        End Try
        Try
            Me.MaximizeBox = False
            ' MB2 stays disabled until ListView1 has a selection; see
            ' ListView1_SelectedIndexChanged.
            Me.MB2.Enabled = False
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen

            App_Name.Text = My.Application.Info.Title.ToString
            App_Name_2.Text = My.Application.Info.Title.ToString
            App_OEM.Text = My.Application.Info.Copyright.ToString
            App_Version.Text = "Version: " & My.Application.Info.Version.ToString
            App_OSLang.Text = My.Computer.Info.InstalledUICulture.DisplayName.ToString
        Catch ex As Exception

        End Try

        Try
            App_OS.Text = My.Computer.Info.OSFullName.ToString
            App_OSversion.Text = My.Computer.Info.OSVersion.ToString
        Catch ex As Exception
            MsgBox("Fehler: Es konnten keine Informationen über ihr Betriebssystem gefunden werden.", vbCritical + vbOKOnly, "Fehler")
            ' Logged under an Error-Log key made of the local time, which can fail silently if
            ' app.cache does not exist yet, since the folders are created further below.
            WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "No_System_Info", ".\app.cache\Error_Log.ini")
        End Try

        Try
            ' Each MkDir sits in its own Try, so an error for an existing folder is ignored. The
            ' parent is created before its two subfolders.
            MkDir("app.cache")
        Catch ex As Exception

        End Try

        Try
            MkDir("app.cache\Config")
        Catch ex As Exception

        End Try

        Try
            MkDir("app.cache\Update")
        Catch ex As Exception

        End Try

        Try

            Dim value = INI_ReadValueFromFile("Speed", "Byte", "", ".\app.cache\Config\Speed.ini")
            CB1.Text = value
            ' An empty or missing Speed value falls back to "128".
            If CB1.Text = "" Then
                CB1.Text = "128"
            End If
        Catch ex As Exception

        End Try

        Try
            Dim value = INI_ReadValueFromFile("Sync", "Update", "", ".\app.cache\Config\Sync.ini")
            ' "1" shows Aktiviert, while "0" or an empty value show Deaktiviert. Any other stored
            ' text leaves CB2 as designed.
            If value = "1" Then
                CB2.Text = "Aktiviert"
            End If
            If value = "0" Then
                CB2.Text = "Deaktiviert"
            End If
            If value = "" Then
                CB2.Text = "Deaktiviert"
            End If
        Catch ex As Exception
        End Try

        Try
            ' These writes run on every load and reset the Sync Config, ARGB Config, ARGB_Com and
            ' ARGB_Color entries to fixed values.
            WritePrivateProfileString("Sync", "Config", "0", ".\app.cache\Config\Sync.ini")
        Catch ex As Exception

        End Try

        Try
            WritePrivateProfileString("ARGB", "Config", "0", ".\app.cache\Config\ARGB.ini")
        Catch ex As Exception

        End Try

        Try
            WritePrivateProfileString("ARGB_Com", "Com1", "0", ".\app.cache\Config\ARGB.ini")
            WritePrivateProfileString("ARGB_Com", "Com2", "0", ".\app.cache\Config\ARGB.ini")
        Catch ex As Exception

        End Try

        Try
            WritePrivateProfileString("ARGB_Color", "Random", "#0000F", ".\app.cache\Config\ARGB.ini")
        Catch ex As Exception

        End Try

        Try
            ' Timer1 stops itself on its first tick and then opens Driver_Panel, so the panel
            ' appears once, shortly after load.
            Timer1.Start()
        Catch ex As Exception

        End Try

        Try
            ' WMI ticks every 375 ms until the board check opens No_OEM. All five queries,
            ' including that check, which can close the app, run on every tick.
            WMI.Start()
        Catch ex As Exception

        End Try

        Try
            ' One-shot: WMI_Drives_Tick stops the timer on entry, and MB3 starts it again for a
            ' refresh.
            WMI_Drives.Start()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub WMI_Tick(sender As Object, e As EventArgs) Handles WMI.Tick

        ' Each query has its own Try, so one failed WMI class only sets its label to "//" and, for
        ' most classes, writes an Error-Log entry.
        Try

            Dim searcher = New Management.ManagementObjectSearcher("SELECT Name FROM Win32_Processor")
            Dim cpuName As String = ""

            ' Only the first processor is used; Exit For leaves after one result.
            For Each obj As ManagementObject In searcher.Get()
                cpuName = obj("Name").ToString()
                Exit For
            Next

            App_CPU.Text = cpuName

        Catch ex As Exception
            App_CPU.Text = "//"
            WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "No_CPU_Info", ".\app.cache\Error_Log.ini")
        End Try

        Try
            Dim searcher = New Management.ManagementObjectSearcher("SELECT Name FROM Win32_VideoController")
            Dim gpuName As String = ""

            For Each obj As ManagementObject In searcher.Get()
                gpuName = obj("Name").ToString()
                Exit For
            Next

            App_GPU.Text = gpuName

        Catch ex As Exception
            App_GPU.Text = "//"
            WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "No_GPU_Info", ".\app.cache\Error_Log.ini")
        End Try

        Try
            Dim searcher = New Management.ManagementObjectSearcher("SELECT Manufacturer, Product FROM Win32_BaseBoard")
            Dim Board_Manufacturer As String = ""
            Dim Board_Product As String = ""

            For Each obj As ManagementObject In searcher.Get()
                Board_Manufacturer = obj("Manufacturer").ToString()
                Board_Product = obj("Product").ToString()
                Exit For
            Next

            ' Shown as "Product (Manufacturer)". This block writes no log entry on failure.
            App_Board.Text = Board_Product & " (" & Board_Manufacturer & ")"

        Catch ex As Exception
            App_Board.Text = "//"
        End Try

        Try
            Dim searcher = New Management.ManagementObjectSearcher("SELECT SerialNumber FROM Win32_BaseBoard")
            Dim Board_SerialNumber As String = ""

            ' No Exit For here, so with several boards the last serial number wins.
            For Each obj As ManagementObject In searcher.Get()
                Board_SerialNumber = obj("SerialNumber").ToString()
            Next

            App_Board_SN.Text = Board_SerialNumber

            ' The literal "Default string" is treated as no real serial and shown as "//".
            If App_Board_SN.Text = "Default string" Then
                App_Board_SN.Text = "//"
            End If

        Catch ex As Exception
            App_Board_SN.Text = "//"
            WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "No_Board_SerialNumber_Info", ".\app.cache\Error_Log.ini")
        End Try

        Try
            Dim searcher = New Management.ManagementObjectSearcher("SELECT Name, Version FROM Win32_BIOS")
            Dim Bios_Name As String = ""
            Dim Bios_Version As String = ""

            For Each obj As ManagementObject In searcher.Get()
                Bios_Name = obj("Name").ToString()
                Bios_Version = obj("Version").ToString()
                Exit For
            Next

            App_Bios.Text = Bios_Name & " " & Bios_Version

        Catch ex As Exception
            App_Bios.Text = "//"
            WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "No_Board_Bios_Info", ".\app.cache\Error_Log.ini")
        End Try

        Try

            Dim searcher = New Management.ManagementObjectSearcher("SELECT Manufacturer, Product FROM Win32_BaseBoard")
            Dim Board_Manufacturer As String = ""
            Dim Board_Product As String = ""

            For Each obj As ManagementObject In searcher.Get()
                Board_Manufacturer = obj("Manufacturer").ToString()
                Board_Product = obj("Product").ToString()
                Exit For
            Next

            ' The empty Then branch means a matching manufacturer simply lets the timer keep
            ' ticking. Any other value, including an empty one, leads to the dialog and exit.
            If Board_Manufacturer.ToString = "Gigabyte Technology Co., Ltd." Then

            Else
                ' Stopped so that no further tick opens the dialog again while it shows.
                WMI.Stop()
                No_OEM.ShowDialog()
                ' Exits after the modal No_OEM dialog is closed.
                System.Windows.Forms.Application.Exit()
            End If
        Catch ex As Exception
            App_Board.Text = "//"
        End Try


    End Sub

    Private Sub WMI_Drives_Tick(sender As Object, e As EventArgs) Handles WMI_Drives.Tick

        Try

            ' Stopped first so that the slow WMI lookups below run once per start instead of
            ' overlapping with the next tick.
            WMI_Drives.Stop()
            ListView1.Items.Clear()
            ' Columns are cleared and re-added on each run; MB3 also clears them before restarting
            ' the scan.
            ListView1.Columns.Clear()

            ' Spalten hinzufügen
            ListView1.Columns.Add("Laufwerk", 120, HorizontalAlignment.Left)
            ListView1.Columns.Add("Typ", 80, HorizontalAlignment.Left)
            ListView1.Columns.Add("Verfügbar", 80, HorizontalAlignment.Left)
            ListView1.Columns.Add("Gesamt", 80, HorizontalAlignment.Left)
            ListView1.Columns.Add("Hersteller", 100, HorizontalAlignment.Left)

            Dim drives As DriveInfo() = DriveInfo.GetDrives()
            For Each drive As DriveInfo In drives
                ' Only ready fixed and removable volumes are listed. Optical, network and
                ' not-ready drives are skipped, because TotalSize would fail on them.
                If drive.IsReady AndAlso (drive.DriveType = DriveType.Fixed OrElse drive.DriveType = DriveType.Removable) Then
                    Dim driveItem = New ListViewItem(drive.Name)
                    driveItem.SubItems.Add(drive.DriveType.ToString())

                    ' Sizes use ConvertBytesToGB, so the text reads like "465.76 GB".
                    driveItem.SubItems.Add(ConvertBytesToGB(drive.AvailableFreeSpace) & " GB")
                    driveItem.SubItems.Add(ConvertBytesToGB(drive.TotalSize) & " GB")

                    ' A disk drive's DeviceID names the physical drive, not a letter, so the
                    ' letter leads to it through its partition. The maker goes under "Hersteller".
                    Dim searcher = New ManagementObjectSearcher("ASSOCIATORS OF {Win32_LogicalDisk.DeviceID='" & Strings.Left(drive.Name, 2) & "'} WHERE AssocClass = Win32_LogicalDiskToPartition")
                    Dim collection = searcher.Get()
                    For Each partition As ManagementObject In collection
                        For Each queryObj As ManagementObject In New ManagementObjectSearcher("ASSOCIATORS OF {Win32_DiskPartition.DeviceID='" & partition("DeviceID").ToString() & "'} WHERE AssocClass = Win32_DiskDriveToDiskPartition").Get()
                            ' One Manufacturer sub-item is added per disk found for each
                            ' partition, so a volume with no associated disk has an empty
                            ' Hersteller column.
                            driveItem.SubItems.Add(queryObj("Manufacturer").ToString())
                        Next
                    Next

                    ListView1.BackColor = Color.Chocolate
                    ListView1.Items.Add(driveItem)
                    ' The wait cursor set by MB3 is reset after an item is added or in the Catch
                    ' below.
                    Me.Cursor = Cursors.Default
                End If
            Next
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "No_Drive_Info", ".\app.cache\Error_Log.ini")
        End Try

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Try
            ' Stopped before ShowDialog, because a modal dialog would otherwise let the timer fire
            ' again while it is open.
            Timer1.Stop()
            Driver_Panel.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub MB1_Click(sender As Object, e As EventArgs) Handles MB1.Click
        Try
            App_Version.Text = "Version: " & My.Application.Info.Version.ToString
            ' MB1 stays disabled until Update_Process ticks, which re-enables it and restores the
            ' cursor.
            Me.MB1.Enabled = False
            Update_Process.Start()
            Me.Cursor = Cursors.WaitCursor
            Update_Panel.ShowDialog()
            ' Started only after Update_Panel closes, because ShowDialog blocks; its tick then
            ' compares the versions.
            Update_Process_End.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LL1_Click(sender As Object, e As EventArgs) Handles LL1.Click
        Try
            ' The page is opened after the ping call. An exception from either call shows the
            ' no-connection message.
            My.Computer.Network.Ping("github.com")
            Process.Start("https://github.com/sample-dev")
        Catch ex As Exception
            MsgBox("Fehler: Keine Internet-Verbindung.", vbCritical + vbOKOnly, "Fehler")
        End Try
    End Sub

    Private Sub Update_Process_Tick(sender As Object, e As EventArgs) Handles Update_Process.Tick
        Try
            Me.MB1.Enabled = True
            Update_Process.Stop()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Update_Process_End_Tick(sender As Object, e As EventArgs) Handles Update_Process_End.Tick
        Try
            ' Both timers are stopped, so the comparison runs once per MB1 click.
            Update_Process.Stop()
            Update_Process_End.Stop()

            Dim Version_Update = INI_ReadValueFromFile("AltaTra", "Version", "", ".\app.cache\Update.ini")
            If Version_Update = My.Application.Info.Version.ToString Then
                App_Version.Text = "Version: " & My.Application.Info.Version.ToString & " (Aktuell.)"

            Else
                App_Version.Text = "Version: " & My.Application.Info.Version.ToString & " (Update Verfügbar.)"
                MSG_Update.ShowDialog()
            End If
        Catch ex As Exception

            WritePrivateProfileString("Error-Log", My.Computer.Clock.LocalTime.ToString(), "Software_Update_Process", ".\app.cache\Error_Log.ini")
        End Try
    End Sub


    Private Sub CB1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB1.SelectedIndexChanged
        Try
            ' Stores the chosen value, which Form1_Load reads back into CB1.
            WritePrivateProfileString("Speed", "Byte", CB1.Text, ".\app.cache\Config\Speed.ini")
        Catch ex As Exception
        End Try
    End Sub


    Private Sub CB2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB2.SelectedIndexChanged
        Try
            ' Only the two known texts are written, as "1" and "0"; this is the value that
            ' Form1_Load maps back.
            If CB2.Text = "Aktiviert" Then
                WritePrivateProfileString("Sync", "Update", "1", ".\app.cache\Config\Sync.ini")
            End If
            If CB2.Text = "Deaktiviert" Then
                WritePrivateProfileString("Sync", "Update", "0", ".\app.cache\Config\Sync.ini")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub T2_Tick(sender As Object, e As EventArgs) Handles T2.Tick
        Try
            ' One-shot: it replaces the wait text started in MTC1_SelectedIndexChanged with a
            ' fixed message and hides the loading logo.
            T2.Stop()
            ML16.Text = "Kein Support. (0x00107)"
            Load_Logo_1.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MTC1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MTC1.SelectedIndexChanged
        Try
            ' Only TabPage5 triggers the loading display and T2.
            If MTC1.SelectedTab Is TabPage5 Then
                Load_Logo_1.Visible = True
                ML16.Text = "Bitte warte ..."
                T2.Start()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub MB2_Click(sender As Object, e As EventArgs) Handles MB2.Click
        Try
            If ListView1.SelectedItems.Count > 0 Then
                Dim selectedItem As ListViewItem = ListView1.SelectedItems(0)
                ' The first column holds drive.Name, such as "C:\", which is passed to
                ' Drive_Format before it is shown non-modally.
                Dim Auswahl_Laufwerk As String = selectedItem.SubItems(0).Text
                Drive_Format.CB_Pfad.Text = Auswahl_Laufwerk
                Drive_Format.Show()


            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' Keeps MB2 usable only while a row is selected, so MB2_Click always has an item to read.
        If ListView1.SelectedItems.Count > 0 Then
            MB2.Enabled = True
        Else
            MB2.Enabled = False
        End If
    End Sub

    Private Sub MB3_Click(sender As Object, e As EventArgs) Handles MB3.Click
        Try
            ' Clears the list and shows the wait cursor. The next WMI_Drives tick rebuilds the
            ' columns and rows and resets the cursor after adding an item or on an error.
            WMI_Drives.Start()
            ListView1.Items.Clear()
            ListView1.Columns.Clear()
            Me.Cursor = Cursors.WaitCursor
        Catch ex As Exception
        End Try
    End Sub
End Class
