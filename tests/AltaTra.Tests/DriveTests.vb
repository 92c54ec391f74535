''' <summary>The drive list of the Speicher tab and Drive_Format, through the stand-ins in stubs/bin.</summary>
Public Class DriveTests
    Inherits FormTest

    ''' <summary>
    ''' Opens the Speicher tab and clicks MB3 to fill the list; the assertion fails the test when no
    ''' row appears within WaitFor's 20 seconds.
    ''' </summary>
    Private Shared Function ShowDrives() As AltaTra.Form1
        Dim form = StartForm1()
        form.MTC1.SelectedTab = form.TabPage4
        form.MB3.PerformClick()
        Assert.True(WaitFor(Function() form.ListView1.Items.Count > 0))
        Return form
    End Function

    <Fact>
    Public Sub List_ShowsThisMachinesDriveWithTypeSizesAndMaker()
        ' The test expects the list's first row to be the first ready fixed or removable drive
        ' that DriveInfo reports.
        Dim drive = DriveInfo.GetDrives().First(Function(d) d.IsReady AndAlso (d.DriveType = DriveType.Fixed OrElse d.DriveType = DriveType.Removable))
        Dim item = ShowDrives().ListView1.Items(0)

        Assert.Equal(drive.Name, item.Text)
        Assert.Equal(drive.DriveType.ToString(), item.SubItems(1).Text)
        Assert.EndsWith(" GB", item.SubItems(2).Text)
        ' TotalSize in bytes is divided down to GB and rounded to two places, so 536870912000
        ' bytes gives 500 and the text "500 GB".
        Assert.Equal(Math.Round(drive.TotalSize / 1024 / 1024 / 1024, 2) & " GB", item.SubItems(3).Text)
        Assert.Equal(5, item.SubItems.Count)
        Assert.NotEqual("", item.SubItems(4).Text)
    End Sub

    <Fact>
    Public Sub SelectingADrive_EnablesFormatierenWhichOpensDriveFormat()
        Dim form = ShowDrives()
        ' Formatieren stays disabled until a row is selected.
        Assert.False(form.MB2.Enabled)
        form.ListView1.Items(0).Selected = True
        Assert.True(form.MB2.Enabled)

        form.MB2.PerformClick()
        ' The default instance is the one MB2 opens, so its Visible shows that the click opened
        ' the dialog.
        Dim dialog = AltaTra.My.MyProject.Forms.Drive_Format
        Assert.True(dialog.Visible)
        Assert.Equal("NTFS", dialog.CB_Format.Text)
        Assert.Equal("GPT", dialog.CB_Type.Text)
    End Sub

    ''' <summary>Clicks "Starten" in Drive_Format with a drive: the volume formatted, success, a refreshed list, the dialog closed.</summary>
    Private Shared Sub StartenWithADrive()
        Dim form = ShowDrives()
        Dim dialog = AltaTra.My.MyProject.Forms.Drive_Format
        dialog.Show()
        dialog.CB_Pfad.Text = "C:\"
        form.ListView1.Items.Add("marker")
        ' Dialogs must exist before the click, because the modal message box holds PerformClick
        ' until Dialogs' timer closes it.
        Using dialogs As New Dialogs(Nothing, "MessageBoxForm")
            dialog.MB1.PerformClick()
            Assert.Equal({"MessageBoxForm: Das Laufwerk C:\ wurde erfolgreich in NTFS formatiert."}, dialogs.Seen)
        End Using
        ' The tools in stubs/bin log each format as drive letter and file system.
        Assert.Equal({"C NTFS"}, File.ReadAllLines("disks.log"))
        Assert.False(dialog.Visible)
        Assert.True(WaitFor(Function() form.ListView1.Items.Count > 0 AndAlso form.ListView1.Items(0).Text <> "marker"))
    End Sub

    ''' <summary>Clicks "Starten" in Drive_Format without a drive: the error with its code, logged, the dialog open.</summary>
    Private Shared Sub StartenWithoutADrive()
        ShowDrives()
        Dim dialog = AltaTra.My.MyProject.Forms.Drive_Format
        dialog.Show()
        ' No drive is chosen, so the message holds an empty drive name between "Laufwerks" and the
        ' period.
        dialog.CB_Pfad.SelectedIndex = -1
        Using dialogs As New Dialogs(Nothing, "MessageBoxForm")
            dialog.MB1.PerformClick()
            ' Assert.Single demands exactly one message box; only the text up to the line break is
            ' fixed.
            Assert.StartsWith("MessageBoxForm: Fehler aufgetreten beim Formatieren des Laufwerks . Fehlercode: 1" & vbCrLf, Assert.Single(dialogs.Seen))
        End Using
        Assert.True(dialog.Visible)
        Assert.Contains("=Software_Format_Process", File.ReadAllText(".\app.cache\Error_Log.ini"))
    End Sub

    <Fact>
    Public Sub Starten_WithADrive_ReportsSuccessAndRefreshesTheList()
        StartenWithADrive()
    End Sub

    <Fact>
    Public Sub Starten_WithoutADrive_ReportsAndLogsTheError()
        StartenWithoutADrive()
    End Sub

    <Fact>
    Public Sub Starten_WithoutPowerShell_FormatsThroughDiskpart()
        ' PATH is cut to folders without powershell.exe, with a tools folder in front holding a
        ' copy of diskpart.exe, so only diskpart can be found.
        Dim original = Environment.GetEnvironmentVariable("PATH")
        Dim folders = original.Split(Path.PathSeparator)
        Dim tools = Directory.CreateDirectory("tools").FullName
        ' First throws when no PATH folder holds diskpart.exe, failing the test.
        Dim diskpart = folders.Select(Function(folder) Path.Combine(folder, "diskpart.exe")).First(Function(candidate) File.Exists(candidate))
        File.Copy(diskpart, Path.Combine(tools, "diskpart.exe"))
        Environment.SetEnvironmentVariable("PATH", String.Join(Path.PathSeparator, {tools}.Concat(folders.Where(Function(folder) Not File.Exists(Path.Combine(folder, "powershell.exe"))))))
        Try
            StartenWithoutADrive()
            StartenWithADrive()
        Finally
            ' PATH belongs to the whole process, so it is restored even when a scenario fails.
            Environment.SetEnvironmentVariable("PATH", original)
        End Try
    End Sub
End Class
