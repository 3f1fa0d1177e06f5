''' <summary>
''' Main menu: each mix button sets Resetter.MIXES, shows Map1 and closes the menu.
''' </summary>
Public Class hauptmenu

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        mixstarten(1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        mixstarten(2)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        mixstarten(3)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The fourth button starts mix 6, not 4.
        mixstarten(6)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Sub mixstarten(ByVal mix As Integer)
        ' MIXES is set before Map1.Show, so it already holds the chosen mix when the map opens.
        Resetter.MIXES = mix
        ' Map1 is Visual Basic's default instance of the map form; no new form object is created
        ' here.
        Map1.Show()
        Me.Close()
    End Sub

End Class
