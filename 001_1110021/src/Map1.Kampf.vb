Partial Public Class Map1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one attack on monster 17: the player hits first, the monster strikes back on the
    ''' same click even when its hit points have just reached zero, and the kill is checked only
    ''' after both, so one click can kill the monster and end the game.
    ''' </summary>
    Private Sub monknopf17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf17.Click
        ' angriffe counts every monster click in the round, killing blows included; Button7 adds
        ' (245 - angriffe) * 9 times the score, so each click lowers the final total.
        angriffe = angriffe + 1
        Label15.Text = angriffe

        ' Damage is the current angriff, which Button10 raises, and nothing stops montp17 from
        ' going below zero, e.g. 3 hit points minus an attack of 5 leaves -2.
        montp17 = montp17 - angriff

        ' The label reads current/maximum hit points then the monster's attack, e.g. "8/20 Ang:
        ' 6"; it is rewritten before the kill check, so a monster killed on the player's dying
        ' click keeps showing its negative value.
        mal17.Text = montp17 & "/" & monftp17 & " " & "Ang:" & " " & monang17

        ' Armour only blocks damage. Health drops only when the monster's attack exceeds armour,
        ' e.g. armour 3 against attack 5 loses 2.
        If rüstung >= monang17 Then
            leben = leben
        Else
            ' Health is not clamped here: it can reach zero or go below, and it is the call to
            ' verloren at the end of this handler that ends the game then.
            leben = leben + rüstung - monang17
        End If

        ' The maximum 240 is written as text and matches the value Button5 refills to, so changing
        ' one means changing the other.
        Label10.Text = leben & "/" & "240"
        ' The bar is one pixel wide per health point, so 240 health draws a 240-pixel bar.
        PictureBox2.Size = New Size(leben, 28)

        ' Gold and score are paid only if the player survives the counterstrike from the same
        ' click that kills the monster.
        If montp17 <= 0 And leben > 0 Then

            mal17.Visible = False
            gal17.Visible = True
            ' Hiding the button keeps the monster from being clicked again after this payout.
            monknopf17.Visible = False
            ' Starting ti17 begins the flight of coin gal17; this handler does not reset tim17 or
            ' gold17lly, so the animation continues from whatever values they hold.
            ti17.Enabled = True

            gold = gold + gold17
            Label3.Text = "x " & gold

            score = score + score17

            Label11.Text = score

        End If

        ' verloren runs after every attack, killing or not, because the counterstrike above can
        ' end the game on any click.
        verloren()
        ' Keyboard focus moves to Button4, so that a key press such as Space or Enter activates
        ' Button4 rather than the monster button just clicked.
        Button4.Select()

    End Sub

    ''' <summary>
    ''' Each tick draws the coin, then raises it one pixel, so its last position is 16 pixels above
    ''' the start, on tick 17.
    ''' </summary>
    Private Sub ti17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti17.Tick
        ' tim17 counts ticks since the kill started the timer; it is raised before the check, so
        ' the stop comes during the 17th tick.
        tim17 = tim17 + 1

        gal17.Location = New Point(gold17llx, gold17lly)
        ' gold17llx never changes, so the coin rises straight up.
        gold17lly = gold17lly - 1

        If tim17 = 17 Then
            ' Hiding gal17 and stopping ti17 happen together, leaving the coin neither shown nor
            ' moving after the 17th tick.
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


        ' Example: montp18 at 10 with angriff 4 becomes 6, then 2, then -2 on the third click,
        ' which is the killing one.
        montp18 = montp18 - angriff

        mal18.Text = montp18 & "/" & monftp18 & " " & "Ang:" & " " & monang18

        If rüstung >= monang18 Then
            leben = leben
        Else
            ' Example: rüstung 2 against monang18 7 takes 5, so 240 becomes 235.
            leben = leben + rüstung - monang18
        End If

        Label10.Text = leben & "/" & "240"
        ' With 235 health the bar becomes 235 pixels wide and 28 high.
        PictureBox2.Size = New Size(leben, 28)

        ' With montp18 at -2 and leben at 235 both conditions hold, so gold18 and score18 are
        ' added and the button is hidden.
        If montp18 <= 0 And leben > 0 Then

            mal18.Visible = False
            gal18.Visible = True
            monknopf18.Visible = False
            ' ti18 drives only coin gal18, independent of ti17, so both coins can rise at the same
            ' time.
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

        ' The first tick draws the coin at its starting gold18lly and every later tick one pixel
        ' higher.
        gal18.Location = New Point(gold18llx, gold18lly)
        gold18lly = gold18lly - 1

        If tim18 = 17 Then
            gal18.Visible = False
            ti18.Enabled = False
        End If



    End Sub


    ''' <summary>
    ''' Monsters 1 to 16: the same flow as monknopf17_Click and ti17_Tick, each with its own number.
    ''' </summary>
    Private Sub monknopf1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf1.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        ' Every monster loses the same angriff per click, so with angriff 5 a monster with 12 hit
        ' points needs three clicks: 7, 2, then -3.
        montp1 = montp1 - angriff

        mal1.Text = montp1 & "/" & monftp1 & " " & "Ang:" & " " & monang1

        If rüstung >= monang1 Then
            leben = leben
        Else
            leben = leben + rüstung - monang1
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        ' The kill test uses montp1 <= 0, so a monster brought to exactly 0 counts as killed just
        ' like one driven negative.
        If montp1 <= 0 And leben > 0 Then

            mal1.Visible = False
            gal1.Visible = True
            monknopf1.Visible = False
            ti1.Enabled = True

            gold = gold + gold1
            Label3.Text = "x " & gold

            score = score + score1

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti1.Tick
        tim1 = tim1 + 1

        ' Each monster has its own coin, timer, counter and position fields, so nothing here
        ' touches another monster's animation.
        gal1.Location = New Point(gold1llx, gold1lly)
        gold1lly = gold1lly - 1

        If tim1 = 17 Then
            gal1.Visible = False
            ti1.Enabled = False
        End If
    End Sub

    Private Sub monknopf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf2.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp2 = montp2 - angriff

        mal2.Text = montp2 & "/" & monftp2 & " " & "Ang:" & " " & monang2

        ' Equal armour and attack also cost nothing: rüstung 6 against monang2 6 leaves leben as
        ' it was.
        If rüstung >= monang2 Then
            leben = leben
        Else
            leben = leben + rüstung - monang2
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp2 <= 0 And leben > 0 Then

            mal2.Visible = False
            gal2.Visible = True
            monknopf2.Visible = False
            ti2.Enabled = True

            ' gold2 is added unchanged; this same gold total pays for Button5, Button9 and
            ' Button10.
            gold = gold + gold2
            Label3.Text = "x " & gold

            score = score + score2

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti2.Tick
        tim2 = tim2 + 1

        gal2.Location = New Point(gold2llx, gold2lly)
        gold2lly = gold2lly - 1

        If tim2 = 17 Then
            gal2.Visible = False
            ti2.Enabled = False
        End If
    End Sub

    Private Sub monknopf3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf3.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp3 = montp3 - angriff

        mal3.Text = montp3 & "/" & monftp3 & " " & "Ang:" & " " & monang3

        If rüstung >= monang3 Then
            leben = leben
        Else
            leben = leben + rüstung - monang3
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp3 <= 0 And leben > 0 Then

            mal3.Visible = False
            gal3.Visible = True
            monknopf3.Visible = False
            ti3.Enabled = True

            gold = gold + gold3
            ' Label3 shows the gold total after an "x ", e.g. "x 45".
            Label3.Text = "x " & gold

            score = score + score3

            ' Label11 shows the running score that Button7 later multiplies by the click bonus.
            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti3.Tick
        tim3 = tim3 + 1

        gal3.Location = New Point(gold3llx, gold3lly)
        gold3lly = gold3lly - 1

        If tim3 = 17 Then
            gal3.Visible = False
            ti3.Enabled = False
        End If
    End Sub

    Private Sub monknopf4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf4.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp4 = montp4 - angriff

        mal4.Text = montp4 & "/" & monftp4 & " " & "Ang:" & " " & monang4

        If rüstung >= monang4 Then
            leben = leben
        Else
            ' Example: rüstung 1 against monang4 9 gives leben + 1 - 9, a loss of 8.
            leben = leben + rüstung - monang4
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp4 <= 0 And leben > 0 Then

            mal4.Visible = False
            gal4.Visible = True
            monknopf4.Visible = False
            ti4.Enabled = True

            gold = gold + gold4
            Label3.Text = "x " & gold

            score = score + score4

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti4.Tick
        tim4 = tim4 + 1

        gal4.Location = New Point(gold4llx, gold4lly)
        gold4lly = gold4lly - 1

        If tim4 = 17 Then
            gal4.Visible = False
            ti4.Enabled = False
        End If
    End Sub

    Private Sub monknopf5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf5.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp5 = montp5 - angriff

        mal5.Text = montp5 & "/" & monftp5 & " " & "Ang:" & " " & monang5

        If rüstung >= monang5 Then
            leben = leben
        Else
            ' A monster's attack never changes from clicking it, so every click on monster 5 costs
            ' the player the same amount.
            leben = leben + rüstung - monang5
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp5 <= 0 And leben > 0 Then

            mal5.Visible = False
            gal5.Visible = True
            monknopf5.Visible = False
            ti5.Enabled = True

            gold = gold + gold5
            Label3.Text = "x " & gold

            score = score + score5

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti5.Tick
        tim5 = tim5 + 1

        ' With a starting gold5lly of 100 the coin is drawn at 100, 99, ... and last at 84 on the
        ' seventeenth tick.
        gal5.Location = New Point(gold5llx, gold5lly)
        gold5lly = gold5lly - 1

        If tim5 = 17 Then
            gal5.Visible = False
            ti5.Enabled = False
        End If
    End Sub

    Private Sub monknopf6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf6.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp6 = montp6 - angriff

        mal6.Text = montp6 & "/" & monftp6 & " " & "Ang:" & " " & monang6

        If rüstung >= monang6 Then
            leben = leben
        Else
            leben = leben + rüstung - monang6
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp6 <= 0 And leben > 0 Then

            mal6.Visible = False
            gal6.Visible = True
            monknopf6.Visible = False
            ti6.Enabled = True

            gold = gold + gold6
            Label3.Text = "x " & gold

            score = score + score6

            Label11.Text = score

        End If

        ' The game-over check comes after the payout, so a monster killed while the player
        ' survives still pays even if later clicks end the game.
        verloren()
        Button4.Select()

    End Sub

    Private Sub ti6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti6.Tick
        tim6 = tim6 + 1

        gal6.Location = New Point(gold6llx, gold6lly)
        gold6lly = gold6lly - 1

        If tim6 = 17 Then
            gal6.Visible = False
            ti6.Enabled = False
        End If
    End Sub

    Private Sub monknopf7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf7.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp7 = montp7 - angriff

        mal7.Text = montp7 & "/" & monftp7 & " " & "Ang:" & " " & monang7

        If rüstung >= monang7 Then
            leben = leben
        Else
            leben = leben + rüstung - monang7
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        ' If this monster was already at zero or below from an earlier dying click, the test is
        ' met again on the next click as soon as leben is above zero.
        If montp7 <= 0 And leben > 0 Then

            mal7.Visible = False
            gal7.Visible = True
            monknopf7.Visible = False
            ti7.Enabled = True

            gold = gold + gold7
            Label3.Text = "x " & gold

            score = score + score7

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti7.Tick
        tim7 = tim7 + 1

        gal7.Location = New Point(gold7llx, gold7lly)
        gold7lly = gold7lly - 1

        If tim7 = 17 Then
            gal7.Visible = False
            ti7.Enabled = False
        End If
    End Sub

    Private Sub monknopf8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf8.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp8 = montp8 - angriff

        mal8.Text = montp8 & "/" & monftp8 & " " & "Ang:" & " " & monang8

        If rüstung >= monang8 Then
            leben = leben
        Else
            leben = leben + rüstung - monang8
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp8 <= 0 And leben > 0 Then

            mal8.Visible = False
            gal8.Visible = True
            monknopf8.Visible = False
            ti8.Enabled = True

            gold = gold + gold8
            Label3.Text = "x " & gold

            score = score + score8

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti8.Tick
        tim8 = tim8 + 1

        gal8.Location = New Point(gold8llx, gold8lly)
        gold8lly = gold8lly - 1

        ' tim8 is compared with 17 by equality, so the timer stops exactly at the seventeenth tick
        ' counted from tim8's value when ti8 started.
        If tim8 = 17 Then
            gal8.Visible = False
            ti8.Enabled = False
        End If
    End Sub

    Private Sub monknopf9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf9.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp9 = montp9 - angriff

        mal9.Text = montp9 & "/" & monftp9 & " " & "Ang:" & " " & monang9

        If rüstung >= monang9 Then
            leben = leben
        Else
            leben = leben + rüstung - monang9
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp9 <= 0 And leben > 0 Then

            mal9.Visible = False
            gal9.Visible = True
            monknopf9.Visible = False
            ti9.Enabled = True

            gold = gold + gold9
            Label3.Text = "x " & gold

            score = score + score9

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti9.Tick
        tim9 = tim9 + 1

        gal9.Location = New Point(gold9llx, gold9lly)
        gold9lly = gold9lly - 1

        If tim9 = 17 Then
            gal9.Visible = False
            ti9.Enabled = False
        End If
    End Sub

    Private Sub monknopf10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf10.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp10 = montp10 - angriff

        mal10.Text = montp10 & "/" & monftp10 & " " & "Ang:" & " " & monang10

        If rüstung >= monang10 Then
            leben = leben
        Else
            leben = leben + rüstung - monang10
        End If

        Label10.Text = leben & "/" & "240"
        ' The bar width follows leben directly, so any change to leben elsewhere must redraw
        ' PictureBox2 the same way to keep bar and label in step.
        PictureBox2.Size = New Size(leben, 28)

        If montp10 <= 0 And leben > 0 Then

            mal10.Visible = False
            gal10.Visible = True
            monknopf10.Visible = False
            ti10.Enabled = True

            gold = gold + gold10
            Label3.Text = "x " & gold

            score = score + score10

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti10.Tick
        tim10 = tim10 + 1

        gal10.Location = New Point(gold10llx, gold10lly)
        gold10lly = gold10lly - 1

        If tim10 = 17 Then
            gal10.Visible = False
            ti10.Enabled = False
        End If
    End Sub

    Private Sub monknopf11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf11.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp11 = montp11 - angriff

        mal11.Text = montp11 & "/" & monftp11 & " " & "Ang:" & " " & monang11

        If rüstung >= monang11 Then
            leben = leben
        Else
            leben = leben + rüstung - monang11
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp11 <= 0 And leben > 0 Then

            mal11.Visible = False
            gal11.Visible = True
            monknopf11.Visible = False
            ' Enabling ti11 restarts ticking only for coin 11; the other coin timers keep their
            ' own state.
            ti11.Enabled = True

            gold = gold + gold11
            Label3.Text = "x " & gold

            score = score + score11

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti11.Tick
        tim11 = tim11 + 1

        gal11.Location = New Point(gold11llx, gold11lly)
        gold11lly = gold11lly - 1

        If tim11 = 17 Then
            gal11.Visible = False
            ti11.Enabled = False
        End If
    End Sub

    Private Sub monknopf12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf12.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp12 = montp12 - angriff

        mal12.Text = montp12 & "/" & monftp12 & " " & "Ang:" & " " & monang12

        If rüstung >= monang12 Then
            leben = leben
        Else
            leben = leben + rüstung - monang12
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp12 <= 0 And leben > 0 Then

            mal12.Visible = False
            gal12.Visible = True
            monknopf12.Visible = False
            ti12.Enabled = True

            gold = gold + gold12
            Label3.Text = "x " & gold

            score = score + score12

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti12.Tick
        tim12 = tim12 + 1

        gal12.Location = New Point(gold12llx, gold12lly)
        gold12lly = gold12lly - 1

        If tim12 = 17 Then
            gal12.Visible = False
            ti12.Enabled = False
        End If
    End Sub

    Private Sub monknopf13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf13.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp13 = montp13 - angriff

        mal13.Text = montp13 & "/" & monftp13 & " " & "Ang:" & " " & monang13

        If rüstung >= monang13 Then
            leben = leben
        Else
            ' The counterstrike uses monang13, the same value shown after "Ang:" in mal13.
            leben = leben + rüstung - monang13
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp13 <= 0 And leben > 0 Then

            mal13.Visible = False
            gal13.Visible = True
            monknopf13.Visible = False
            ti13.Enabled = True

            gold = gold + gold13
            Label3.Text = "x " & gold

            score = score + score13

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti13.Tick
        tim13 = tim13 + 1

        gal13.Location = New Point(gold13llx, gold13lly)
        gold13lly = gold13lly - 1

        If tim13 = 17 Then
            gal13.Visible = False
            ti13.Enabled = False
        End If
    End Sub

    Private Sub monknopf14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf14.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp14 = montp14 - angriff

        mal14.Text = montp14 & "/" & monftp14 & " " & "Ang:" & " " & monang14

        If rüstung >= monang14 Then
            leben = leben
        Else
            leben = leben + rüstung - monang14
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp14 <= 0 And leben > 0 Then

            mal14.Visible = False
            gal14.Visible = True
            monknopf14.Visible = False
            ti14.Enabled = True

            gold = gold + gold14
            Label3.Text = "x " & gold

            ' score14 is added once per kill; together with gold14 it is the only reward for
            ' monster 14.
            score = score + score14

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti14.Tick
        tim14 = tim14 + 1

        gal14.Location = New Point(gold14llx, gold14lly)
        gold14lly = gold14lly - 1

        If tim14 = 17 Then
            gal14.Visible = False
            ti14.Enabled = False
        End If
    End Sub

    Private Sub monknopf15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf15.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp15 = montp15 - angriff

        mal15.Text = montp15 & "/" & monftp15 & " " & "Ang:" & " " & monang15

        If rüstung >= monang15 Then
            leben = leben
        Else
            leben = leben + rüstung - monang15
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp15 <= 0 And leben > 0 Then

            mal15.Visible = False
            gal15.Visible = True
            monknopf15.Visible = False
            ti15.Enabled = True

            gold = gold + gold15
            Label3.Text = "x " & gold

            score = score + score15

            Label11.Text = score

        End If

        verloren()
        ' Button4 gets focus here as in every other handler of this form, after the game-over
        ' check.
        Button4.Select()

    End Sub

    Private Sub ti15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti15.Tick
        tim15 = tim15 + 1

        gal15.Location = New Point(gold15llx, gold15lly)
        gold15lly = gold15lly - 1

        If tim15 = 17 Then
            gal15.Visible = False
            ti15.Enabled = False
        End If
    End Sub

    Private Sub monknopf16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monknopf16.Click
        angriffe = angriffe + 1
        Label15.Text = angriffe

        montp16 = montp16 - angriff

        mal16.Text = montp16 & "/" & monftp16 & " " & "Ang:" & " " & monang16

        If rüstung >= monang16 Then
            leben = leben
        Else
            leben = leben + rüstung - monang16
        End If

        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)

        If montp16 <= 0 And leben > 0 Then

            mal16.Visible = False
            gal16.Visible = True
            monknopf16.Visible = False
            ti16.Enabled = True

            gold = gold + gold16
            Label3.Text = "x " & gold

            score = score + score16

            Label11.Text = score

        End If

        verloren()
        Button4.Select()

    End Sub

    Private Sub ti16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ti16.Tick
        tim16 = tim16 + 1

        gal16.Location = New Point(gold16llx, gold16lly)
        gold16lly = gold16lly - 1

        If tim16 = 17 Then
            gal16.Visible = False
            ti16.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs after every attack: with no life left the game is over, GAME OVER comes into view and
    ''' no monster can be attacked any more.
    ''' </summary>
    Sub verloren()
        ' Zero counts as dead as well as any negative value, e.g. 5 health against a counterstrike
        ' that gets 5 past armour.
        If leben <= 0 Then
            ' Label16 is moved to a fixed point before it is shown, so where it sits at design
            ' time does not matter.
            Label16.Location = New Point(370, 330)
            Label16.Visible = True
            ' Disabling Panel3 disables every control inside it in one step.
            Panel3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Leben auffüllen: for 50 gold, life back to full.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Without at least 50 gold nothing changes and no message is shown.
        If gold >= 50 Then
            gold = gold - 50
            Label3.Text = "x " & gold
            ' Health is set to 240 even when already full, and the 50 gold is still taken; Label16
            ' and Panel3 are left as verloren set them.
            leben = 240
            Label10.Text = leben & "/" & "240"
            PictureBox2.Size = New Size(leben, 28)
        End If
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Score Kaufen: costs 10 life and adds the score that Button6 shows for the mix.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' No check comes first: 10 health are taken even when that leaves zero or less, and the
        ' verloren call below then ends the game.
        leben = leben - 10
        Label10.Text = leben & "/" & "240"
        PictureBox2.Size = New Size(leben, 28)
        ' The amount is read from Button6's own text: with "Score +500" InStr finds the "+", Mid
        ' returns "500" and Val gives 500; without a "+" InStr returns 0, Mid takes the whole text
        ' and Val reads only its leading digits, giving 0 for text that starts with a letter.
        score = score + Val(Mid(Button6.Text, InStr(Button6.Text, "+") + 1))
        Label11.Text = score
        verloren()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Angriffkraft: pays angriffak1 gold for angriffa1 more attack.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Example: with 30 gold and angriffak1 at 20 the purchase goes through and leaves 10; with
        ' 19 gold nothing happens.
        If gold >= angriffak1 Then
            gold = gold - angriffak1
            Label3.Text = "x " & gold
            angriff = angriff + angriffa1
            ' angrifflvl only counts purchases here; neither the price angriffak1 nor the gain
            ' angriffa1 is changed by this handler.
            angrifflvl = angrifflvl + 1
            Label13.Text = angriff
        End If
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Rüstung: pays rüstungak1 gold for rüstunga1 more armour.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Armour bought here lowers every later counterstrike: rüstung 3 raised by a rüstunga1 of
        ' 2 turns a monster attack of 6 from 3 damage into 1.
        If gold >= rüstungak1 Then
            gold = gold - rüstungak1
            Label3.Text = "x " & gold
            rüstung = rüstung + rüstunga1
            rüstunglvl = rüstunglvl + 1
            Label12.Text = rüstung
        End If
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Runde Beenden: Panel10 covers the window and Label19 shows the score sheet.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Example: score 1000, 3 gold, 100 leben and 45 attacks give 1000 + 300000 + 2000000 +
        ' (200 * 9) * 1000 = 4101000; CLng makes each product a Long, e.g. 30000 gold gives
        ' 3000000000, and more than 245 attacks make the last term negative.
        Dim total As Long = score + CLng(gold) * 100000 + CLng(leben) * 20000 + ((245 - angriffe) * 9) * CLng(score)
        ' The text spells out the same formula as total, so a change to one must be copied to the
        ' other.
        Label19.Text = "   SCORE " & score & vbNewLine & "+ " & gold & " GOLD * 100000" & vbNewLine & _
            "+ " & leben & " LEBEN * 20000" & vbNewLine & "+ ((245 - " & angriffe & " Angriffe)*9) * " & score & " SCORE" & vbNewLine & _
            "______________________" & vbNewLine & "TOTAL SCORE " & total
        ' Panel10 is moved to the origin and sized 1366 by 768 before it is shown, so it covers
        ' the form regardless of its design-time place.
        Panel10.Location = New Point(0, 0)
        Panel10.Size = New Size(1366, 768)
        Panel10.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Resetter.res()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' hauptmenu is Visual Basic's default instance of the menu form; it is shown before this
        ' form closes.
        hauptmenu.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Application.Exit closes every open form, not only this one.
        Application.Exit()
    End Sub

End Class
