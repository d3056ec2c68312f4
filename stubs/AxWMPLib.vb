' Stand-in for AxWMPLib, the Windows Media Player ActiveX wrapper: there is no COM here. A plain
' control that takes its designer state, so that the form that holds it opens. Nothing plays through it.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
