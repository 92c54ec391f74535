''' <summary>
''' An update notice shown as a fixed-size dialog centred on screen: one button opens a download
''' page in the browser, the other dismisses the notice, and both save application settings before
''' closing.
''' </summary>
Public Class MSG_Update
    Private Sub MSG_Update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
        Try
            ' These properties are set in code so that, whatever the designer holds, the dialog
            ' cannot be resized, minimised or maximised and gets no taskbar entry of its own.
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MB1_Click(sender As Object, e As EventArgs) Handles MB1.Click
        Try

            ' If the browser fails to start, the catch skips saving settings, says so and the
            ' dialog stays open.
            Process.Start("https://downloads.example/AltaTra#update=new")
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            ' The German text names the failure and asks the user to try again later.
            MessageBox.Show($"Ein Fehler ist aufgetreten: {ex.Message}" & vbCrLf & vbCrLf & "Bitte versuche es später erneut.")
        End Try
    End Sub

    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        Try
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            ' A failed save or close writes an entry to the "Error-Log" section, keyed by the
            ' current local time as text; the relative file path depends on the working directory.
            Dim Sektion As String = "Error-Log"
            Dim Schluessel As String = My.Computer.Clock.LocalTime.ToString
            Dim Wert As String = "Software_Control_Exit_Process"
            Dim Datei As String = ".\app.cache\Error_Log.ini"
            INIDatei.WritePrivateProfileString(Sektion, Schluessel, Wert, Datei)
        End Try
    End Sub
End Class
