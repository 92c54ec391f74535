' Stand-in for MetroSuite.Design.Style: the styles the designers set.
Namespace Design
    Public Enum Style
        Custom
        Sunset
        TextOnly
    End Enum
End Namespace
