' Stand-in for System.Windows.Forms.Integration.ElementHost (WPF interop), which Mono lacks: a plain
' control that holds the element that it is given.
Namespace System.Windows.Forms.Integration

    Public Class ElementHost
        Inherits Control

        Public Property Child As Object
    End Class

End Namespace
