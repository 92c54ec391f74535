''' <summary>
''' Turns the form into a fixed-size dialog centered on screen, without maximize or minimize
''' buttons, when it loads.
''' </summary>
Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen
        Catch ex As Exception

        End Try

    End Sub
End Class
