''' <summary>
''' Reads and writes INI files with the Win32 profile-string rules the forms rely on:
''' [section] and key=value lines, names matched without regard to case.
''' </summary>
Module INIDatei

    ''' <summary>
    ''' Copies the value of lpKeyName in [lpAppName] (or lpDefault when the file, section or key
    ''' is missing) into lpReturnedString, at most nSize - 1 characters, and returns their count.
    ''' </summary>
    Public Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByRef lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim value As String = If(lpDefault, "")
        If IO.File.Exists(lpFileName) Then
            Dim lines As String() = IO.File.ReadAllLines(lpFileName)
            Dim index As Integer = FindKey(lines, lpAppName, lpKeyName, 0)
            If index >= 0 Then value = lines(index).Substring(lines(index).IndexOf("="c) + 1).Trim()
        End If
        value = Left(value, Math.Max(nSize - 1, 0))
        lpReturnedString = value & Mid(If(lpReturnedString, ""), value.Length + 1)
        Return value.Length
    End Function

    ''' <summary>
    ''' Sets lpKeyName in [lpAppName] to lpString, creating the file, section or key as needed
    ''' and keeping every other line.
    ''' </summary>
    Public Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Dim lines As New List(Of String)
        If IO.File.Exists(lpFileName) Then lines.AddRange(IO.File.ReadAllLines(lpFileName))
        Dim entry As String = lpKeyName & "=" & lpString
        Dim insertAt As Integer
        Dim index As Integer = FindKey(lines.ToArray(), lpAppName, lpKeyName, insertAt)
        If index >= 0 Then
            lines(index) = entry
        ElseIf insertAt >= 0 Then
            lines.Insert(insertAt, entry)
        Else
            lines.Add("[" & lpAppName & "]")
            lines.Add(entry)
        End If
        IO.File.WriteAllLines(lpFileName, lines)
        Return 1
    End Function

    ''' <summary>
    ''' Returns the line of the key in the section, or -1. sectionEnd receives the index after
    ''' the section's last entry, or -1 when the section is missing.
    ''' </summary>
    Private Function FindKey(ByVal lines As String(), ByVal section As String, ByVal key As String, ByRef sectionEnd As Integer) As Integer
        Dim inSection As Boolean = False
        sectionEnd = -1
        For i As Integer = 0 To lines.Length - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                If inSection Then sectionEnd = i + 1
            ElseIf inSection AndAlso line.Contains("=") Then
                If String.Equals(line.Substring(0, line.IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
                sectionEnd = i + 1
            End If
        Next
        Return -1
    End Function
End Module
