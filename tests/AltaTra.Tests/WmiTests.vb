''' <summary>The hardware info and the board check of Form1.WMI_Tick, through the WMI stand-in.</summary>
Public Class WmiTests
    Inherits FormTest

    <Fact>
    Public Sub Tick_FillsHardwareLabelsAndUnsupportedBoardOpensNoOem()
        ' The expected CPU name comes from the first "model name" line of /proc/cpuinfo, taken
        ' after its colon and trimmed, so this test needs a Linux host.
        Dim cpu = File.ReadAllLines("/proc/cpuinfo").First(Function(l) l.StartsWith("model name")).Split(":"c)(1).Trim()
        Using dialogs As New Dialogs(Nothing, "No_OEM")
            Dim form = StartForm1()
            form.WMI.Start()
            ' The first dialog seen shows that the tick has finished, so the label checks below
            ' run only after it.
            Assert.True(WaitFor(Function() dialogs.Seen.Count > 0))
            Assert.Equal(cpu, form.App_CPU.Text)
            Assert.NotEqual("//", form.App_GPU.Text)
            Assert.NotEqual("//", form.App_Board.Text)
            Assert.NotEqual("//", form.App_Bios.Text)
            ' An unsupported board must raise No_OEM first, and Form1 must then hide.
            Assert.Equal("No_OEM: Information", dialogs.Seen(0))
            Assert.True(WaitFor(Function() Not form.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub NoOem_BeendenEndsTheProgram()
        Dim form = StartForm1()
        Dim noOem = AltaTra.My.MyProject.Forms.No_OEM
        noOem.Show()
        noOem.MetroButton1.PerformClick()
        ' Clicking the first button must hide both forms and leave no form open.
        Assert.True(WaitFor(Function() Not form.Visible AndAlso Not noOem.Visible))
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
