' Runs the game window for two players. On load it calls each player's karten, then copies each
' player's ten monster images and four numbers per card into the matching picture and label
' controls. It also sets the opening turn. The buttons close or minimize the window, or switch
' back to Form1. Two other buttons switch between two full-size overlay panels, Panel3 and
' Panel16, and keep at most one of them visible. Most handlers end by moving focus to Button2.
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Minimizing keeps the form open, and all panel and card state stays as it is.
        Me.WindowState = FormWindowState.Minimized
        Button2.Select()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Form1 is shown before this form closes, so the switch leaves a window open.
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Panel3 is hidden first, so that opening Panel16 never leaves both overlays showing at
        ' once.
        Panel3.Visible = False
        If Panel16.Visible = False Then
            Panel16.Visible = True
        Else
            Panel16.Visible = False
        End If

        ' Placed at y = 25 with height 743, the panel reaches y = 768 and covers a 1366 by 768
        ' area below a 25-pixel top strip.
        Panel16.Location = New Point(0, 25)
        Panel16.Size = New Size(1366, 743)
        ' Focus goes back to Button2, so the button that was just clicked does not keep it.
        Button2.Select()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' This only hides Panel16; Panel3 keeps whatever visibility it had.
        Panel16.Visible = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' A second click on Button5 while Panel3 is open closes it again.
        If Panel3.Visible = False Then
            Panel3.Visible = True
        Else
            Panel3.Visible = False
        End If

        ' The panel is resized on every click, even when the click has just hidden it.
        Panel3.Location = New Point(0, 25)
        Panel3.Size = New Size(1366, 743)
        ' Panel16 is hidden after the toggle, so Button5 always leaves Panel16 closed, whatever
        ' Panel3 became.
        Panel16.Visible = False
        Button2.Select()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Hiding Panel3 here leaves Panel16 untouched.
        Panel3.Visible = False
    End Sub

    Private Sub spiel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Both players' karten must run before the reads below, because every control is filled
        ' from the players' fields right after this.
        player1.karten()                            ' Start methode aufrufen ;)
        Player2.karten()
        ' Each card k1 to k10 takes one image and four numbers. These are set once here, and
        ' nothing in this file sets them again if the player fields change later.
        p1m1.BackgroundImage = player1.monster1         ' bildinfo übergeben
        zop1k1.Text = player1.ao1                           ' Kartenzahlen übertragen p1-player1-1-k1-karte
        zlp1k1.Text = player1.al1
        zrp1k1.Text = player1.ar1
        zup1k1.Text = player1.au1
        p1m2.BackgroundImage = player1.monster2
        zop1k2.Text = player1.ao2
        zlp1k2.Text = player1.al2
        zrp1k2.Text = player1.ar2
        zup1k2.Text = player1.au2
        p1m3.BackgroundImage = player1.monster3
        zop1k3.Text = player1.ao3
        zlp1k3.Text = player1.al3
        zrp1k3.Text = player1.ar3
        zup1k3.Text = player1.au3
        p1m4.BackgroundImage = player1.monster4
        zop1k4.Text = player1.ao4
        zlp1k4.Text = player1.al4
        zrp1k4.Text = player1.ar4
        zup1k4.Text = player1.au4
        p1m5.BackgroundImage = player1.monster5
        zop1k5.Text = player1.ao5
        zlp1k5.Text = player1.al5
        zrp1k5.Text = player1.ar5
        zup1k5.Text = player1.au5
        p1m6.BackgroundImage = player1.monster6
        zop1k6.Text = player1.ao6
        zlp1k6.Text = player1.al6
        zrp1k6.Text = player1.ar6
        zup1k6.Text = player1.au6
        p1m7.BackgroundImage = player1.monster7
        zop1k7.Text = player1.ao7
        zlp1k7.Text = player1.al7
        zrp1k7.Text = player1.ar7
        zup1k7.Text = player1.au7
        p1m8.BackgroundImage = player1.monster8
        zop1k8.Text = player1.ao8
        zlp1k8.Text = player1.al8
        zrp1k8.Text = player1.ar8
        zup1k8.Text = player1.au8
        p1m9.BackgroundImage = player1.monster9
        zop1k9.Text = player1.ao9
        zlp1k9.Text = player1.al9
        zrp1k9.Text = player1.ar9
        zup1k9.Text = player1.au9
        p1m10.BackgroundImage = player1.monster10
        zop1k10.Text = player1.ao10
        zlp1k10.Text = player1.al10
        zrp1k10.Text = player1.ar10
        zup1k10.Text = player1.au10
        ' Player2's block mirrors Player1's, with p2 controls matched to the same card numbers.
        p2m1.BackgroundImage = Player2.monster1
        zop2k1.Text = Player2.ao1
        zlp2k1.Text = Player2.al1
        zrp2k1.Text = Player2.ar1
        zup2k1.Text = Player2.au1
        p2m2.BackgroundImage = Player2.monster2
        zop2k2.Text = Player2.ao2
        zlp2k2.Text = Player2.al2
        zrp2k2.Text = Player2.ar2
        zup2k2.Text = Player2.au2
        p2m3.BackgroundImage = Player2.monster3
        zop2k3.Text = Player2.ao3
        zlp2k3.Text = Player2.al3
        zrp2k3.Text = Player2.ar3
        zup2k3.Text = Player2.au3
        p2m4.BackgroundImage = Player2.monster4
        zop2k4.Text = Player2.ao4
        zlp2k4.Text = Player2.al4
        zrp2k4.Text = Player2.ar4
        zup2k4.Text = Player2.au4
        p2m5.BackgroundImage = Player2.monster5
        zop2k5.Text = Player2.ao5
        zlp2k5.Text = Player2.al5
        zrp2k5.Text = Player2.ar5
        zup2k5.Text = Player2.au5
        p2m6.BackgroundImage = Player2.monster6
        zop2k6.Text = Player2.ao6
        zlp2k6.Text = Player2.al6
        zrp2k6.Text = Player2.ar6
        zup2k6.Text = Player2.au6
        p2m7.BackgroundImage = Player2.monster7
        zop2k7.Text = Player2.ao7
        zlp2k7.Text = Player2.al7
        zrp2k7.Text = Player2.ar7
        zup2k7.Text = Player2.au7
        p2m8.BackgroundImage = Player2.monster8
        zop2k8.Text = Player2.ao8
        zlp2k8.Text = Player2.al8
        zrp2k8.Text = Player2.ar8
        zup2k8.Text = Player2.au8
        p2m9.BackgroundImage = Player2.monster9
        zop2k9.Text = Player2.ao9
        zlp2k9.Text = Player2.al9
        zrp2k9.Text = Player2.ar9
        zup2k9.Text = Player2.au9
        p2m10.BackgroundImage = Player2.monster10
        zop2k10.Text = Player2.ao10
        zlp2k10.Text = Player2.al10
        zrp2k10.Text = Player2.ar10
        zup2k10.Text = Player2.au10

        ' Player 1 moves first.
        players = True
        ' effect is set to True here on every load, together with players.
        effect = True
        ' Focus is placed on Button2 once loading is done.
        Button2.Select()
    End Sub
End Class
