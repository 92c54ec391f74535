''' <summary>
''' Shows a borderless, centered window that saves application settings and closes itself on T1's
''' first tick.
''' </summary>
Public Class Driver_Panel
    Private Sub Driver_Panel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
        Catch ex As Exception
        End Try

        Try
            T1.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub T1_Tick(sender As Object, e As EventArgs) Handles T1.Tick
        Try
            ' Stopped first so no later tick repeats the save and close.
            T1.Stop()
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            ' Closes even when saving fails, so the window is not left open.
            Me.Close()
        End Try
    End Sub
End Class
