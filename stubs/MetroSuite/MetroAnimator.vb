' Stand-in for MetroSuite.Components.MetroAnimator: a Component without behaviour of its own.
Namespace Components
    Public Class MetroAnimator
        Inherits System.ComponentModel.Component
    End Class
End Namespace
