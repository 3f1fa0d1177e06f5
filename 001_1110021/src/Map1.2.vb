Partial Public Class Map1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only MIXES values 1, 2, 3 and 6 pick a mix. Any other value gets just the background, and
    ''' Label17, the prices and the score text keep their designer values.
    ''' </summary>
    Private Sub Map1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel1.Location = New Point(0, 0)
        Panel1.Size = New Size(1366, 768)
        Timer1.Enabled = True
        Button4.Select()
        maperstellung()
        If Resetter.MIXES = 1 Then
            mixen1()
            Label17.Text = "Map: Borgmixes Fels Borb Map1 - MIX1"
            mixerstellung()
        End If
        If Resetter.MIXES = 2 Then
            mixen2()
            Label17.Text = "Map: Borgmixes Fels Borb Map1 - MIX2"
            mixerstellung()
            Button6.Text = "SCORE" & vbNewLine & "  +10"
            ' For example, mix 2 shows attack as "+1   50 Gold" and armour as "+2   20 Gold".
            angriffa1 = 1
            angriffak1 = 50
            rüstunga1 = 2
            rüstungak1 = 20
            Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            Button9.Text = "+" & rüstunga1 & "   " & rüstungak1 & " Gold"
        End If
        If Resetter.MIXES = 3 Then
            mixen3()
            Label17.Text = "Map: Borgmixes Fels Borb Map1 - MIX3"
            mixerstellung()
            Button6.Text = "SCORE" & vbNewLine & "  +3"
            angriffa1 = 1
            angriffak1 = 100
            rüstunga1 = 4
            rüstungak1 = 50
            Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            Button9.Text = "+" & rüstunga1 & "   " & rüstungak1 & " Gold"
        End If
        If Resetter.MIXES = 6 Then
            mixen6()
            Label17.Text = "Map: Borgmixes Fels Borb Map2 - MIX1"
            mixerstellung()
        End If
    End Sub

    ''' <summary>
    ''' The label gains a dot at counts 5, 10 and 15. At 20 the timer is disabled, so the count
    ''' stops there, the overlay is hidden and the music starts. The overlay thus lasts 20 times
    ''' Timer1's interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        la1 += 1
        If la1 = 5 Then Label1.Text = "Lädt."
        If la1 = 10 Then Label1.Text = "Lädt.."
        If la1 = 15 Then Label1.Text = "Lädt..."
        If la1 = 20 Then Timer1.Enabled = False
        If la1 = 20 Then Panel1.Visible = False
        ' BackgroundLoop plays asynchronously and repeats until stopped or until another
        ' My.Computer.Audio.Play call replaces it.
        If la1 = 20 Then My.Computer.Audio.Play(My.Resources.voghit33, AudioPlayMode.BackgroundLoop)
    End Sub

    ''' <summary>
    ''' Mixes 1 to 5 share background ww1 and mixes 6 to 10 share ww11. Any other value leaves
    ''' Panel3's background unchanged.
    ''' </summary>
    Sub maperstellung()
        If Resetter.MIXES >= 1 And Resetter.MIXES <= 5 Then Panel3.BackgroundImage = My.Resources.ww1
        If Resetter.MIXES >= 6 And Resetter.MIXES <= 10 Then Panel3.BackgroundImage = My.Resources.ww11
    End Sub
End Class
