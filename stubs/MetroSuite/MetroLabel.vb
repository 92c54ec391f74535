' Stand-in for MetroSuite.MetroLabel (the MetroSuite library is not served by any registry):
' a plain Label.
Public Class MetroLabel
    Inherits Label
End Class
