''' <summary>The INI rules that the settings and logs rest on.</summary>
Public Class IniTests
    Inherits FormTest

    <Fact>
    Public Sub Read_MissingFileSectionOrKey_GivesDefault()
        ' The three characters of "def" fill the front of the 1024-space buffer and the count 3 is
        ' returned.
        Dim buffer As String = Space(1024)
        Assert.Equal(3, AltaTra.INIDatei.GetPrivateProfileString("A", "k", "def", buffer, 1024, "none.ini"))
        Assert.Equal("def", buffer.Substring(0, 3))

        AltaTra.INIDatei.WritePrivateProfileString("A", "k", "v", "t.ini")
        ' Both a missing section and a missing key give the empty default.
        Assert.Equal("", Ini("t.ini", "B", "k"))
        Assert.Equal("", Ini("t.ini", "A", "x"))
        Assert.Equal("v", Ini("t.ini", "A", "k"))
    End Sub

    <Fact>
    Public Sub Read_IgnoresCaseOfNamesAndIsBoundedByBuffer()
        File.WriteAllLines("t.ini", {"[Speed]", "Byte = 100", "Long=" & New String("x"c, 2000)})
        Assert.Equal("100", Ini("t.ini", "SPEED", "byte"))
        Assert.Equal(1023, Ini("t.ini", "speed", "LONG").Length)

        Dim buffer As String = "......"
        ' nSize 3 leaves room for two characters, so "10" overwrites the first two dots and the
        ' other four stay.
        Assert.Equal(2, AltaTra.INIDatei.GetPrivateProfileString("Speed", "Byte", "", buffer, 3, "t.ini"))
        Assert.Equal("10....", buffer)
    End Sub

    <Fact>
    Public Sub Write_ReplacesOrAddsAndKeepsTheRest()
        File.WriteAllLines("t.ini", {"; note", "[A]", "x=1", "y=2", "", "[B]", "z=3"})
        AltaTra.INIDatei.WritePrivateProfileString("a", "Y", "5", "t.ini")
        AltaTra.INIDatei.WritePrivateProfileString("A", "n", "7", "t.ini")
        AltaTra.INIDatei.WritePrivateProfileString("C", "k", "v", "t.ini")

        ' Y replaces y=2 whole, n goes after the last entry of [A] before the blank line, and the
        ' missing [C] is appended with its key.
        Assert.Equal({"; note", "[A]", "x=1", "Y=5", "n=7", "", "[B]", "z=3", "[C]", "k=v"}, File.ReadAllLines("t.ini"))
    End Sub
End Class
