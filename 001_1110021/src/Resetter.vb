''' <summary>
''' Reopens Map1 behind hauptmenu, passing MIXES through reset2.mixen around the Show call.
''' </summary>
Module Resetter

    Public MIXES As Integer = 1

    Public Sub res()

        reset2.mixen = MIXES
        hauptmenu.Show()
        ' Reading mixen back carries any change made during hauptmenu.Show into MIXES.
        MIXES = reset2.mixen
        Map1.Close()
        Map1.Show()
        hauptmenu.Close()

    End Sub

End Module
Module reset2

    Public mixen As Integer
End Module
