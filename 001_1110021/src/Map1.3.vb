Partial Public Class Map1
    Inherits System.Windows.Forms.Form

    Private Sub monknopf17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf17.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp17 = montp17 - angriff

        mal17.Text = montp17 & "/" & monftp17 & " " & "Ang:" & " " & monang17

        ' Armour only blocks damage. Health drops only when the monster's attack exceeds armour,
        ' e.g. armour 3 against attack 5 loses 2.
        If rüstung >= monang17 Then
            leben = leben
        Else
            leben = leben + rüstung - monang17
        End If

        Label10.Text = leben & "/" & "240"
        ' The bar is one pixel wide per health point, so 240 health draws a 240-pixel bar.
        PictureBox2.Size = New Size(leben, 28)

        ' Gold and score are paid only if the player survives the counterstrike from the same
        ' click that kills the monster.
        If montp17 <= 0 And leben > 0 Then

            mal17.Visible = False
            gal17.Visible = True
            monknopf17.Visible = False
            ti17.Enabled = True

            gold = gold + gold17
            Label3.Text = "x " & gold

            score = score + score17

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    ''' <summary>
    ''' Each tick draws the coin, then raises it one pixel, so its last position is 16 pixels above
    ''' the start, on tick 17.
    ''' </summary>
    Private Sub ti17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti17.Tick
        tim17 = tim17 + 1

        gal17.Location = New Point(gold17llx, gold17lly)
        gold17lly = gold17lly - 1

        If tim17 = 17 Then
            gal17.Visible = False
            ti17.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same flow as monknopf17_Click for the second monster.
    ''' </summary>
    Private Sub monknopf18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf18.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe


        montp18 = montp18 - angriff

        mal18.Text = montp18 & "/" & monftp18 & " " & "Ang:" & " " & monang18

        If rüstung >= monang18 Then
            leben = leben
        Else
            leben = leben + rüstung - monang18
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp18 <= 0 And leben > 0 Then

            mal18.Visible = False
            gal18.Visible = True
            monknopf18.Visible = False
            ti18.Enabled = True

            gold = gold + gold18
            Label3.Text = "x " & gold

            score = score + score18

            Label11.Text = score

        End If

        verloren()
        Button4.Select()


    End Sub

    ''' <summary>
    ''' Same coin animation as ti17_Tick for the second coin.
    ''' </summary>
    Private Sub ti18_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti18.Tick

        tim18 = tim18 + 1

        gal18.Location = New Point(gold18llx, gold18lly)
        gold18lly = gold18lly - 1

        If tim18 = 17 Then
            gal18.Visible = False
            ti18.Enabled = False
        End If



    End Sub


    ''' <summary>
    ''' Runs after every attack: with no life left the game is over, GAME OVER comes into view and
    ''' no monster can be attacked any more.
    ''' </summary>
    Sub verloren()
        If leben <= 0 Then
            Label16.Location = New Point(370, 330)
            Label16.Visible = True
            Panel3.Enabled = False
        End If
    End Sub

End Class
