' Stand-in for pelnodexControls.MediaElementWPF, a WPF video element: WPF doesn't run here and is not
' rebuilt. It plays nothing; it keeps what it was given, and Play names the file that would play.
Namespace pelnodexControls

    Public Class MediaElementWPF

        Public Property FilePaths As String()
        Public Property RepeatPlay As Boolean
        Public Property Volumn As Double
        Public Property Playing As String

        Public Sub SetFIlePaths(paths As String())
            FilePaths = paths
        End Sub

        Public Sub Play()
            Playing = FilePaths.FirstOrDefault(Function(p) p <> "")
        End Sub
    End Class

End Namespace
