' Handles clicks on hand cards and the timer ticks that take a card panel away. Each card is drawn
' by six controls: pp..m, p..m and the zo, zl, zr and zu labels. All six Click events of one card
' call the same handkarteN method. That method acts only when effect is True and players matches
' the card's side: True for player one's cards 5 to 10, False for player two's cards. A selection
' writes karte, img and four label texts into shared fields. Each TimerN tick hides its card panel
' and calls evo1 to evo20, chosen by brett.
Partial Public Class spiel
    Inherits Form

    ''' <summary>
    ''' Selects player one's fifth hand card. Nothing happens unless players is True and effect is
    ''' True. A click at any other time is ignored and leaves karte, img and the four texts from the
    ''' last selection in place.
    ''' </summary>
    Sub handkarte5()
        ' And evaluates both operands, unlike AndAlso. With two plain Boolean fields the result is
        ' the same: True only when both are True, so any other combination skips the whole block.
        If players = True And effect = True Then ' Spieler1
            ' wahl1 is called before this card is marked. Whatever it changes on the form happens
            ' first, and any BackColor it gives p1k5 is then replaced by the white set on the next
            ' line.
            wahl1()
            p1k5.BackColor = Color.White
            ' karte records which slot was chosen. Player one's cards use their own slot number,
            ' so this is 5. Player two's cards further down are offset by ten.
            karte = 5
            ' karte, img and the four texts below are shared fields. Each successful selection
            ' overwrites all six, so only the most recently selected card is held at any time.
            img = p1m5.BackgroundImage
            ' Each text is read from the label with the same prefix on this card, so zo always
            ' comes from zop1k5, zl from zlp1k5 and so on. Swapping any pair here would assign one
            ' label's text to another field.
            zo = zop1k5.Text
            zl = zlp1k5.Text
            zr = zrp1k5.Text
            zu = zup1k5.Text
            ' After selection, all six controls of the card get the default cursor, whatever
            ' cursor they showed before. These are exactly the six controls wired to this card's
            ' click handlers.
            pp1m5.Cursor = Cursors.Default
            p1m5.Cursor = Cursors.Default
            zop1k5.Cursor = Cursors.Default
            zlp1k5.Cursor = Cursors.Default
            zrp1k5.Cursor = Cursors.Default
            zup1k5.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' All six click handlers for card 6 just call handkarte6, so the turn check and the selection
    ''' steps live in one place. A further control on this card would need its own handler calling
    ''' handkarte6 to behave the same.
    ''' </summary>
    Private Sub pp1m6_Click(sender As Object, e As EventArgs) Handles pp1m6.Click
        handkarte6()
    End Sub
    Private Sub p1m6_Click(sender As Object, e As EventArgs) Handles p1m6.Click
        handkarte6()
    End Sub
    Private Sub zop1k6_Click(sender As Object, e As EventArgs) Handles zop1k6.Click
        handkarte6()
    End Sub
    Private Sub zlp1k6_Click(sender As Object, e As EventArgs) Handles zlp1k6.Click
        handkarte6()
    End Sub
    Private Sub zrp1k6_Click(sender As Object, e As EventArgs) Handles zrp1k6.Click
        handkarte6()
    End Sub
    Private Sub zup1k6_Click(sender As Object, e As EventArgs) Handles zup1k6.Click
        handkarte6()
    End Sub
    ''' <summary>
    ''' Runs when Timer6 fires. If brett is between 1 and 20, it stops the timer, hides card panel
    ''' p1k6, then calls the evo routine with the same number as brett. For example, brett = 7 leads
    ''' to evo7.
    ''' </summary>
    Private Sub Timer6_Tick(sender As Object, e As EventArgs) Handles Timer6.Tick
        ' Each block stops the timer before anything else, so a matching tick does its work only
        ' once per start. If brett is outside 1 to 20, no block matches, the timer stays enabled
        ' and the tick runs again at the next interval.
        If brett = 1 Then
            Timer6.Enabled = False
            ' The panel is hidden before the evo call, so the routine runs with p1k6 already
            ' invisible on the form.
            p1k6.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo3()
        End If
        ' These are separate If blocks, not ElseIf, and brett is read again at every test. If an
        ' evo call changed brett to a higher number, a later block would also run in the same
        ' tick; for instance, evo4 setting brett to 9 would lead to evo9 as well.
        If brett = 4 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer6.Enabled = False
            p1k6.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Same selection as handkarte5, for slot 6. Guarded by players True and effect True, it calls
    ''' wahl1, sets p1k6 to white and sets karte to 6. It then takes p1m6's background image and the
    ''' texts of zop1k6, zlp1k6, zrp1k6 and zup1k6.
    ''' </summary>
    Sub handkarte6()
        If players = True And effect = True Then ' Spieler1
            wahl1()
            p1k6.BackColor = Color.White
            karte = 6
            img = p1m6.BackgroundImage
            zo = zop1k6.Text
            zl = zlp1k6.Text
            zr = zrp1k6.Text
            zu = zup1k6.Text
            pp1m6.Cursor = Cursors.Default
            p1m6.Cursor = Cursors.Default
            zop1k6.Cursor = Cursors.Default
            zlp1k6.Cursor = Cursors.Default
            zrp1k6.Cursor = Cursors.Default
            zup1k6.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Card 7 is wired like card 6: clicking the picture, its frame or any of the four labels calls
    ''' handkarte7, so the turn check runs the same way whichever part is hit.
    ''' </summary>
    Private Sub pp1m7_Click(sender As Object, e As EventArgs) Handles pp1m7.Click
        handkarte7()
    End Sub
    Private Sub p1m7_Click(sender As Object, e As EventArgs) Handles p1m7.Click
        handkarte7()
    End Sub
    Private Sub zop1k7_Click(sender As Object, e As EventArgs) Handles zop1k7.Click
        handkarte7()
    End Sub
    Private Sub zlp1k7_Click(sender As Object, e As EventArgs) Handles zlp1k7.Click
        handkarte7()
    End Sub
    Private Sub zrp1k7_Click(sender As Object, e As EventArgs) Handles zrp1k7.Click
        handkarte7()
    End Sub
    Private Sub zup1k7_Click(sender As Object, e As EventArgs) Handles zup1k7.Click
        handkarte7()
    End Sub
    ''' <summary>
    ''' Tick for card 7. It follows the same pattern as Timer6 but stops Timer7 and hides p1k7. The
    ''' evo routine that follows depends only on brett, not on which card's timer fired.
    ''' </summary>
    Private Sub Timer7_Tick(sender As Object, e As EventArgs) Handles Timer7.Tick
        If brett = 1 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer7.Enabled = False
            p1k7.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selects player one's seventh card. After wahl1 runs, karte becomes 7, img takes p1m7's
    ''' background image, and the four texts come from card 7's own labels.
    ''' </summary>
    Sub handkarte7()
        If players = True And effect = True Then ' Spieler1
            wahl1()
            p1k7.BackColor = Color.White
            karte = 7
            img = p1m7.BackgroundImage
            zo = zop1k7.Text
            zl = zlp1k7.Text
            zr = zrp1k7.Text
            zu = zup1k7.Text
            pp1m7.Cursor = Cursors.Default
            p1m7.Cursor = Cursors.Default
            zop1k7.Cursor = Cursors.Default
            zlp1k7.Cursor = Cursors.Default
            zrp1k7.Cursor = Cursors.Default
            zup1k7.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Trace: clicking zrp1k8 while players and effect are both True ends with karte = 8 and zr
    ''' holding zrp1k8's text. Clicking any of the other five controls of this card gives the same
    ''' result.
    ''' </summary>
    Private Sub pp1m8_Click(sender As Object, e As EventArgs) Handles pp1m8.Click
        handkarte8()
    End Sub
    Private Sub p1m8_Click(sender As Object, e As EventArgs) Handles p1m8.Click
        handkarte8()
    End Sub
    Private Sub zop1k8_Click(sender As Object, e As EventArgs) Handles zop1k8.Click
        handkarte8()
    End Sub
    Private Sub zlp1k8_Click(sender As Object, e As EventArgs) Handles zlp1k8.Click
        handkarte8()
    End Sub
    Private Sub zrp1k8_Click(sender As Object, e As EventArgs) Handles zrp1k8.Click
        handkarte8()
    End Sub
    Private Sub zup1k8_Click(sender As Object, e As EventArgs) Handles zup1k8.Click
        handkarte8()
    End Sub
    ''' <summary>
    ''' Tick for card 8. When brett is 1 to 20, Timer8 is stopped first and p1k8 hidden, then the
    ''' matching evo routine runs. For any other brett, Timer8 keeps firing.
    ''' </summary>
    Private Sub Timer8_Tick(sender As Object, e As EventArgs) Handles Timer8.Tick
        If brett = 1 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer8.Enabled = False
            p1k8.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selects player one's eighth card under the players True and effect True guard. The white
    ''' highlight goes on p1k8, while the image is read from p1m8; the two are different controls of
    ''' the same card.
    ''' </summary>
    Sub handkarte8()
        If players = True And effect = True Then ' Spieler1
            wahl1()
            p1k8.BackColor = Color.White
            karte = 8
            img = p1m8.BackgroundImage
            zo = zop1k8.Text
            zl = zlp1k8.Text
            zr = zrp1k8.Text
            zu = zup1k8.Text
            pp1m8.Cursor = Cursors.Default
            p1m8.Cursor = Cursors.Default
            zop1k8.Cursor = Cursors.Default
            zlp1k8.Cursor = Cursors.Default
            zrp1k8.Cursor = Cursors.Default
            zup1k8.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Card 9's six controls all route to handkarte9, so the selection happens no matter which of
    ''' the card's labels or pictures is clicked.
    ''' </summary>
    Private Sub pp1m9_Click(sender As Object, e As EventArgs) Handles pp1m9.Click
        handkarte9()
    End Sub
    Private Sub p1m9_Click(sender As Object, e As EventArgs) Handles p1m9.Click
        handkarte9()
    End Sub
    Private Sub zop1k9_Click(sender As Object, e As EventArgs) Handles zop1k9.Click
        handkarte9()
    End Sub
    Private Sub zlp1k9_Click(sender As Object, e As EventArgs) Handles zlp1k9.Click
        handkarte9()
    End Sub
    Private Sub zrp1k9_Click(sender As Object, e As EventArgs) Handles zrp1k9.Click
        handkarte9()
    End Sub
    Private Sub zup1k9_Click(sender As Object, e As EventArgs) Handles zup1k9.Click
        handkarte9()
    End Sub
    ''' <summary>
    ''' Tick for card 9. It stops Timer9 and hides p1k9 before calling evo1 to evo20, matched one to
    ''' one with brett: brett = 15 calls evo15.
    ''' </summary>
    Private Sub Timer9_Tick(sender As Object, e As EventArgs) Handles Timer9.Tick
        If brett = 1 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer9.Enabled = False
            p1k9.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selects player one's ninth card. karte becomes 9, and the shared fields now describe card 9
    ''' until another selection overwrites them.
    ''' </summary>
    Sub handkarte9()
        If players = True And effect = True Then ' Spieler1
            wahl1()
            p1k9.BackColor = Color.White
            karte = 9
            img = p1m9.BackgroundImage
            zo = zop1k9.Text
            zl = zlp1k9.Text
            zr = zrp1k9.Text
            zu = zup1k9.Text
            pp1m9.Cursor = Cursors.Default
            p1m9.Cursor = Cursors.Default
            zop1k9.Cursor = Cursors.Default
            zlp1k9.Cursor = Cursors.Default
            zrp1k9.Cursor = Cursors.Default
            zup1k9.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Card 10's controls route to handkarte10. This is the last of player one's cards in this
    ''' file.
    ''' </summary>
    Private Sub pp1m10_Click(sender As Object, e As EventArgs) Handles pp1m10.Click
        handkarte10()
    End Sub
    Private Sub p1m10_Click(sender As Object, e As EventArgs) Handles p1m10.Click
        handkarte10()
    End Sub
    Private Sub zop1k10_Click(sender As Object, e As EventArgs) Handles zop1k10.Click
        handkarte10()
    End Sub
    Private Sub zlp1k10_Click(sender As Object, e As EventArgs) Handles zlp1k10.Click
        handkarte10()
    End Sub
    Private Sub zrp1k10_Click(sender As Object, e As EventArgs) Handles zrp1k10.Click
        handkarte10()
    End Sub
    Private Sub zup1k10_Click(sender As Object, e As EventArgs) Handles zup1k10.Click
        handkarte10()
    End Sub
    ''' <summary>
    ''' Tick for card 10. It stops Timer10 and hides p1k10 when brett is 1 to 20. A brett of 0 or 21
    ''' matches no block and leaves Timer10 running.
    ''' </summary>
    Private Sub Timer10_Tick(sender As Object, e As EventArgs) Handles Timer10.Tick
        If brett = 1 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer10.Enabled = False
            p1k10.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selects player one's tenth card. karte = 10 is the highest slot value used on the players
    ''' True side; player two's values start at 11.
    ''' </summary>
    Sub handkarte10()
        If players = True And effect = True Then ' Spieler1
            wahl1()
            p1k10.BackColor = Color.White
            karte = 10
            img = p1m10.BackgroundImage
            zo = zop1k10.Text
            zl = zlp1k10.Text
            zr = zrp1k10.Text
            zu = zup1k10.Text
            pp1m10.Cursor = Cursors.Default
            p1m10.Cursor = Cursors.Default
            zop1k10.Cursor = Cursors.Default
            zlp1k10.Cursor = Cursors.Default
            zrp1k10.Cursor = Cursors.Default
            zup1k10.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Player two's first card: its controls carry the p2 prefix with slot 1 but route to
    ''' handkarte11, because player two's cards are numbered from 11 onward.
    ''' </summary>
    Private Sub pp2m1_Click(sender As Object, e As EventArgs) Handles pp2m1.Click
        handkarte11()
    End Sub
    Private Sub p2m1_Click(sender As Object, e As EventArgs) Handles p2m1.Click
        handkarte11()
    End Sub
    Private Sub zop2k1_Click(sender As Object, e As EventArgs) Handles zop2k1.Click
        handkarte11()
    End Sub
    Private Sub zlp2k1_Click(sender As Object, e As EventArgs) Handles zlp2k1.Click
        handkarte11()
    End Sub
    Private Sub zrp2k1_Click(sender As Object, e As EventArgs) Handles zrp2k1.Click
        handkarte11()
    End Sub
    Private Sub zup2k1_Click(sender As Object, e As EventArgs) Handles zup2k1.Click
        handkarte11()
    End Sub
    ''' <summary>
    ''' Tick for player two's first card. It stops Timer11 and hides p2k1. The evo choice uses the
    ''' same brett mapping as player one's timers, so both players' cards lead to the same twenty
    ''' routines.
    ''' </summary>
    Private Sub Timer11_Tick(sender As Object, e As EventArgs) Handles Timer11.Tick
        If brett = 1 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer11.Enabled = False
            p2k1.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Player two's side of the turn check requires players False. While players is True, clicks on
    ''' p2 cards do nothing. It calls wahl2 instead of wahl1 before marking the card.
    ''' </summary>
    Sub handkarte11()
        If players = False And effect = True Then ' Spieler2
            wahl2()
            p2k1.BackColor = Color.White
            ' karte is ten plus the p2 slot: p2k1 gives 11 and p2k2 gives 12. One karte value
            ' therefore tells both the player and the slot.
            karte = 11
            img = p2m1.BackgroundImage
            zo = zop2k1.Text
            zl = zlp2k1.Text
            zr = zrp2k1.Text
            zu = zup2k1.Text
            pp2m1.Cursor = Cursors.Default
            p2m1.Cursor = Cursors.Default
            zop2k1.Cursor = Cursors.Default
            zlp2k1.Cursor = Cursors.Default
            zrp2k1.Cursor = Cursors.Default
            zup2k1.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Player two's second card: each of its six controls calls handkarte12.
    ''' </summary>
    Private Sub pp2m2_Click(sender As Object, e As EventArgs) Handles pp2m2.Click
        handkarte12()
    End Sub
    Private Sub p2m2_Click(sender As Object, e As EventArgs) Handles p2m2.Click
        handkarte12()
    End Sub
    Private Sub zop2k2_Click(sender As Object, e As EventArgs) Handles zop2k2.Click
        handkarte12()
    End Sub
    Private Sub zlp2k2_Click(sender As Object, e As EventArgs) Handles zlp2k2.Click
        handkarte12()
    End Sub
    Private Sub zrp2k2_Click(sender As Object, e As EventArgs) Handles zrp2k2.Click
        handkarte12()
    End Sub
    Private Sub zup2k2_Click(sender As Object, e As EventArgs) Handles zup2k2.Click
        handkarte12()
    End Sub
    ''' <summary>
    ''' Tick for player two's second card. It stops Timer12 and hides p2k2 before the brett-selected
    ''' evo call.
    ''' </summary>
    Private Sub Timer12_Tick(sender As Object, e As EventArgs) Handles Timer12.Tick
        If brett = 1 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer12.Enabled = False
            p2k2.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selects player two's second card under players False and effect True. After wahl2, karte
    ''' becomes 12, img takes p2m2's background image, and the four texts come from card p2k2's
    ''' labels.
    ''' </summary>
    Sub handkarte12()
        If players = False And effect = True Then ' Spieler2
            wahl2()
            p2k2.BackColor = Color.White
            karte = 12
            img = p2m2.BackgroundImage
            zo = zop2k2.Text
            zl = zlp2k2.Text
            zr = zrp2k2.Text
            zu = zup2k2.Text
            pp2m2.Cursor = Cursors.Default
            p2m2.Cursor = Cursors.Default
            zop2k2.Cursor = Cursors.Default
            zlp2k2.Cursor = Cursors.Default
            zrp2k2.Cursor = Cursors.Default
            zup2k2.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Player two's third card follows the same wiring: each of its six controls hands the click to
    ''' handkarte13, so the card reacts identically whichever part is clicked.
    ''' </summary>
    Private Sub pp2m3_Click(sender As Object, e As EventArgs) Handles pp2m3.Click
        handkarte13()
    End Sub
    Private Sub p2m3_Click(sender As Object, e As EventArgs) Handles p2m3.Click
        handkarte13()
    End Sub
    Private Sub zop2k3_Click(sender As Object, e As EventArgs) Handles zop2k3.Click
        handkarte13()
    End Sub
    Private Sub zlp2k3_Click(sender As Object, e As EventArgs) Handles zlp2k3.Click
        handkarte13()
    End Sub
    Private Sub zrp2k3_Click(sender As Object, e As EventArgs) Handles zrp2k3.Click
        handkarte13()
    End Sub
    Private Sub zup2k3_Click(sender As Object, e As EventArgs) Handles zup2k3.Click
        handkarte13()
    End Sub
End Class
