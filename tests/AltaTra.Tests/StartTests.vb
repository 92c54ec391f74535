''' <summary>The start, the splash, the settings and the Support tab.</summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub Start_FillsLabelsAndWritesDefaults()
        Dim form = StartForm1()

        Assert.Equal("AltaTra", form.App_Name.Text)
        Assert.Equal("Version: 1.0.0.0", form.App_Version.Text)
        Assert.Equal("© GIGA-BYTE Technology Co., Ltd. All rights reserved", form.App_OEM.Text)
        Assert.Equal(New Devices.ComputerInfo().OSFullName, form.App_OS.Text)
        Assert.Equal(Environment.OSVersion.Version.ToString(), form.App_OSversion.Text)
        Assert.True(Directory.Exists("app.cache"))
        ' Starting writes these defaults into the INI files under app.cache\Config.
        Assert.Equal("0", Ini(".\app.cache\Config\Sync.ini", "Sync", "Update"))
        Assert.Equal("0", Ini(".\app.cache\Config\Sync.ini", "Sync", "Config"))
        Assert.Equal("#0000F", Ini(".\app.cache\Config\ARGB.ini", "ARGB_Color", "Random"))
        Assert.Equal("0", Ini(".\app.cache\Config\ARGB.ini", "ARGB_Com", "Com2"))
    End Sub

    <Fact>
    Public Sub Splash_OpensFromTimer1AndClosesAfterT1()
        Dim shown As Boolean
        Using watch As New Timer With {.Interval = 50, .Enabled = True}
            ' The handler latches whether the splash was ever visible, since the wait below needs
            ' it both shown earlier and hidden now.
            AddHandler watch.Tick, Sub() shown = shown OrElse AltaTra.My.MyProject.Forms.Driver_Panel.Visible
            Dim started = Date.Now
            ' splash:=True keeps Timer1 running, which opens Driver_Panel.
            StartForm1(splash:=True)
            Assert.True(WaitFor(Function() shown AndAlso Not AltaTra.My.MyProject.Forms.Driver_Panel.Visible))
            ' The splash must close no earlier than 7175 ms after the time taken before Form1 was
            ' shown.
            Assert.True((Date.Now - started).TotalMilliseconds >= 7175)
        End Using
    End Sub

    <Fact>
    Public Sub Settings_ChosenValuesAreStoredAndComeBackOnNextLoad()
        Dim form = StartForm1()
        form.CB1.Text = "100"
        form.CB2.Text = "Aktiviert"
        ' Setting the boxes' text writes straight to the INI files, with "Aktiviert" stored as 1.
        Assert.Equal("100", Ini(".\app.cache\Config\Speed.ini", "Speed", "Byte"))
        Assert.Equal("1", Ini(".\app.cache\Config\Sync.ini", "Sync", "Update"))

        form.Dispose()
        ' My.Forms makes a new Form1 in place of the disposed one, and its Load reads the stored
        ' values back.
        form = StartForm1()
        Assert.Equal("100", form.CB1.Text)
        Assert.Equal("Aktiviert", form.CB2.Text)
    End Sub

    <Fact>
    Public Sub Settings_UnknownStoredValueLeavesBoxesUnselected()
        ' The folders come first because WritePrivateProfileString writes with File.WriteAllLines,
        ' which fails when the folder is missing.
        Directory.CreateDirectory("app.cache")
        Directory.CreateDirectory("app.cache\Config")
        AltaTra.INIDatei.WritePrivateProfileString("Speed", "Byte", "999", ".\app.cache\Config\Speed.ini")
        AltaTra.INIDatei.WritePrivateProfileString("Sync", "Update", "7", ".\app.cache\Config\Sync.ini")

        Dim form = StartForm1()
        ' Unknown stored values leave both boxes unselected, and Load does not overwrite them.
        Assert.Equal(-1, form.CB1.SelectedIndex)
        Assert.Equal(-1, form.CB2.SelectedIndex)
        Assert.Equal("999", Ini(".\app.cache\Config\Speed.ini", "Speed", "Byte"))
        Assert.Equal("7", Ini(".\app.cache\Config\Sync.ini", "Sync", "Update"))
    End Sub

    <Fact>
    Public Sub SupportTab_WaitsThenReportsNoSupport()
        Dim form = StartForm1()
        form.MTC1.SelectedTab = form.TabPage5
        ' The waiting text and the loading logo appear as soon as the tab is selected.
        Assert.Equal("Bitte warte ...", form.ML16.Text)
        Assert.True(form.Load_Logo_1.Visible)

        Assert.True(WaitFor(Function() form.ML16.Text = "Kein Support. (0x00107)"))
        Assert.False(form.Load_Logo_1.Visible)
    End Sub
End Class
