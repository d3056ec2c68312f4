Namespace Global.pelnodexModComSpread

    Public Module modComSpread

        ''' <summary>
        ''' Gives the form and every control on it the default cursor.
        ''' </summary>
        Public Sub SpreadSetCursor(ByVal parent As Control)
            parent.Cursor = Cursors.Default
            For Each child As Control In parent.Controls
                SpreadSetCursor(child)
            Next
        End Sub

    End Module

End Namespace
