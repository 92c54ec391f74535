Imports System.Reflection

''' <summary>
''' Base of the tests: each test runs in a new working folder, and what it opened is disposed
''' after it. Form1 is the program's own default instance, as the other forms reach it.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Sub New()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "altatra-" & Guid.NewGuid().ToString("N"))).FullName
    End Sub

    ''' <summary>Shows Form1 and, right after Load, stops the board check (WMI) and, unless asked, the splash.</summary>
    Protected Shared Function StartForm1(Optional splash As Boolean = False) As AltaTra.Form1
        Dim form = AltaTra.My.MyProject.Forms.Form1
        form.Show()
        form.WMI.Stop()
        If Not splash Then form.Timer1.Stop()
        Return form
    End Function

    ''' <summary>Runs the message loop until the condition holds or the seconds have passed.</summary>
    Protected Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim limit = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > limit Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Reads an INI value as the program does, through Update_Panel.INI_ReadValueFromFile.</summary>
    Protected Shared Function Ini(ByVal file As String, ByVal section As String, ByVal key As String) As String
        Using reader As New AltaTra.Update_Panel
            Return reader.INI_ReadValueFromFile(section, key, "", file)
        End Using
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class

''' <summary>
''' Answers each modal dialog of the named types that opens while it lives, and records it as
''' "Type: message". Without an answer the dialog is closed.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly handled As New HashSet(Of Form)
    Private WithEvents Poll As New Timer With {.Interval = 100, .Enabled = True}
    Private ReadOnly types As String()
    Private ReadOnly answer As Action(Of Form)

    Public Sub New(ByVal answer As Action(Of Form), ByVal ParamArray types As String())
        Me.answer = If(answer, Sub(form) form.Close())
        Me.types = types
    End Sub

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles Poll.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.Modal AndAlso form.Visible AndAlso types.Contains(form.GetType().Name) AndAlso handled.Add(form) Then
                Dim message = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Seen.Add(form.GetType().Name & ": " & If(message Is Nothing, form.Text, CStr(message.GetValue(form))))
                answer(form)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Poll.Dispose()
    End Sub
End Class
