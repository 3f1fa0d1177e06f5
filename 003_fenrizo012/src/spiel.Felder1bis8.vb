Partial Public Class spiel
    Inherits System.Windows.Forms.Form

    'Variables
    'Zahl
    'check Panels_Variables

    ''' <summary>
    ''' Runs when the timed step for card 20 ends and resolves the card on the square stored in
    ''' brett: squares 1 to 20 call evo1 to evo20. Every branch hides p2k10, so card 20 leaves the
    ''' hand whichever square it went to. In the click handlers, brett is always set before Timer20
    ''' is enabled, so the tick sees the square of the latest placement.
    ''' </summary>
    Private Sub Timer20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer20.Tick
        ' These are separate If blocks, not ElseIf, so each test reads brett again after the
        ' previous evo call has returned. Only one evo runs per tick as long as the evo that was
        ' called leaves brett as it is.
        If brett = 1 Then
            ' The timer is switched off before evo runs, so the tick resolves the card once per
            ' placement. If the evo call throws, the timer is already off and the tick does not
            ' repeat.
            Timer20.Enabled = False
            ' p2k10 is hidden before evo runs. evo1 to evo3 each end by calling spielerwechsel, so
            ' the card is already gone from the hand when the turn passes to the other player.
            p2k10.Visible = False
            ' Square 1. Each branch below differs only in the value of brett it tests and the evo
            ' it calls.
            evo1()
        End If
        ' evo1 to evo3 change karte, effect, players and the two scores but never assign brett.
        ' After evo1 returns, this test and every later one fail, and the tick ends having
        ' resolved only square 1.
        If brett = 2 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            ' The x2y1 handler sets brett to 2. evo2 then shows card 20 on x2y1, claims it for the
            ' mover and tests x1y1, x3y1 and x2y2 for captures.
            evo2()
        End If
        If brett = 3 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            ' brett 3 comes from the x3y1 handler. evo3 claims x3y1 and tests x2y1, x4y1 and x3y2,
            ' the same neighbour pattern as evo2 shifted one column to the right.
            evo3()
        End If
        ' This tick resolves card 20 only. A click on x4y1 with karte 20 sets brett to 4 and
        ' starts Timer20. Any other card on the same square starts its own timer, so this branch
        ' never sees it.
        If brett = 4 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo4()
        End If
        ' Square 5 is x5y1, the end of the first row. The next branch, brett 6, is the first value
        ' that a square in the second row produces.
        If brett = 5 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo5()
        End If
        ' brett 6 comes from x1y2, (2 - 1) * 5 + 1, the square directly below x1y1.
        If brett = 6 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo6()
        End If
        ' brett 7 is set by the x2y2 handler. The 8 in the next branch is set by x3y2, following
        ' the same row formula.
        If brett = 7 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo7()
        End If
        ' The squares x1y1 to x5y1 and x1y2 to x3y2 set brett to 1 through 8. A click on any of
        ' them with karte 20 ends in one of the first eight branches of this tick.
        If brett = 8 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo8()
        End If
        ' Nothing in these branches resets brett after the evo call, and evo1 to evo3 leave it
        ' unchanged. brett therefore keeps the last placed square until the next accepted click
        ' overwrites it, which happens before that click enables a timer.
        If brett = 9 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo10()
        End If
        ' Row three starts here: (3 - 1) * 5 + 1 = 11. By the same formula, 11 to 15 cover that
        ' row and 16 to 20 the last one.
        If brett = 11 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo15()
        End If
        ' 16 starts the fourth row, (4 - 1) * 5 + 1.
        If brett = 16 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo17()
        End If
        ' brett 18 is set by the x3y4 handler, (4 - 1) * 5 + 3 = 18, so this branch completes card
        ' 20 placed there.
        If brett = 18 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo18()
        End If
        ' 19 comes from x4y4, (4 - 1) * 5 + 4.
        If brett = 19 Then
            Timer20.Enabled = False
            p2k10.Visible = False
            evo19()
        End If
        ' 20 is the highest square handled here. For any other value of brett, including 0, no
        ' branch runs, Timer20 stays enabled and the tick repeats at the timer's interval.
        If brett = 20 Then
            ' 20 comes from x5y4, (4 - 1) * 5 + 5. Five columns by four rows give no square above
            ' 20, so the branches stop here.
            Timer20.Enabled = False
            p2k10.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selects hand card 20. It acts only while players is False and effect is True. Because a
    ''' placement clears effect, no card can be picked between a placement and the point where
    ''' effect is set True again. Calling it again overwrites karte, img and the four values, so
    ''' only the latest choice counts.
    ''' </summary>
    Public Sub handkarte20()
        ' Both tests use And, so both are always evaluated. If either fails, the method changes
        ' nothing: karte, img and the four edge values of the previous selection stay in place. A
        ' click on this card while players is True is therefore ignored.
        If players = False And effect = True Then
            ' wahl2 runs first, and p2k10's BackColor is set right after it. White is the colour
            ' this slot keeps, whatever wahl2 did to it.
            wahl2()
            p2k10.BackColor = Color.White
            ' With karte at 20, the next board click that passes the checks starts Timer20, whose
            ' tick hides p2k10 and resolves this card.
            karte = 20
            ' img holds a reference to the card's background image object, not a copy of its
            ' pixels.
            img = p2m10.BackgroundImage
            'Zahl
            zo = zop2k10.Text
            ' The four reads run in this order. If one conversion fails, the values after it still
            ' hold the previous card's numbers.
            zl = zlp2k10.Text
            ' zr is later written to the zr label of the placed square, where evo compares it with
            ' the zl label of the right-hand neighbour. zl is used the same way against the left
            ' neighbour's zr.
            zr = zrp2k10.Text
            ' zu is tested against the zo label of the square below. Example: this card is picked
            ' with zup2k10 showing 7 and placed on x1y1 while x1y2 is owned by 1 and shows zo 3.
            ' With players False when evo1 runs, evo1 writes 7 to x1y1zu, finds 3 lower than 7,
            ' sets x1y2panel to 2 and moves one point from cp1 to cp2.
            zu = zup2k10.Text
            'Cursor
            pp2m10.Cursor = Cursors.Default
            ' Cursors are reset only inside the If. A refused pick leaves these six controls with
            ' whatever cursor they had before.
            p2m10.Cursor = Cursors.Default
            zop2k10.Cursor = Cursors.Default
            zlp2k10.Cursor = Cursors.Default
            zrp2k10.Cursor = Cursors.Default
            zup2k10.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Places the chosen card on square x1y1, board square 1. Each block needs three things: karte
    ''' equal to its card number, x1y1panel at 0 and effect True. While karte is still 0, its
    ''' default before any card is picked, no block matches and the click does nothing. A click on a
    ''' square that is not 0 does nothing either.
    ''' </summary>
    Private Sub x1y1pp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x1y1pp.Click
        ' karte alone picks which of the twenty timers starts; the square only fixes brett. All
        ' three tests use And, so each one is evaluated, and a karte outside 1 to 20 matches no
        ' block.
        If karte = 1 And x1y1panel = 0 And effect = True Then
            ' brett is set before the timer starts because the tick handler reads it to choose the
            ' evo step for this square.
            brett = 1
            ' hand runs after brett is set, while effect is still True and before the timer is
            ' enabled. It sees the square and card of this placement, but it runs before the card
            ' is resolved.
            hand()
            ' effect is cleared before the later blocks of this handler are tested, so none of
            ' them can match on the same click. It also blocks handkarte20 and every other square
            ' until effect is set True again.
            effect = False
            ' A Windows Forms timer raises Tick on the UI thread through the message loop, so
            ' Timer1's tick cannot start before this handler returns. The card is resolved on a
            ' later tick, not during the click.
            Timer1.Enabled = True
        End If
        ' Card N always pairs with TimerN, both here and in every other square handler.
        ' Renumbering a hand card means changing the matching block in each handler together with
        ' that timer's tick.
        If karte = 2 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x1y1panel = 0 And effect = True Then
            brett = 1
            hand()
            effect = False
            ' Card 20 on square 1: Timer20's tick sees brett = 1, hides p2k10 and calls evo1. evo1
            ' claims x1y1 and tests only x2y1 and x1y2.
            Timer20.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Square x2y1, board square 2 in the first row, where brett equals the column number. Only the
    ''' square variable and the value of brett differ from x1y1.
    ''' </summary>
    Private Sub x2y1pp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x2y1pp.Click
        ' Only x2y1panel decides whether this square accepts a card. The neighbours' panel values
        ' play no part here; they matter only later, when evo2 tests them for captures.
        If karte = 1 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            ' No block enables a timer and also disables one. Switching the timer off is left to
            ' its tick, as Timer20_Tick does in each of its branches.
            Timer5.Enabled = True
        End If
        If karte = 6 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        ' If a card is selected but x2y1 is already owned, every block fails on the panel test.
        ' karte, effect and brett stay as they were, so the same card can still be placed on
        ' another empty square.
        If karte = 12 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x2y1panel = 0 And effect = True Then
            brett = 2
            hand()
            effect = False
            ' With card 20 here, Timer20's tick sees brett 2, hides p2k10 and calls evo2.
            Timer20.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Square x3y1, board square 3. The rules are the same as for x1y1.
    ''' </summary>
    Private Sub x3y1pp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x3y1pp.Click
        ' The click itself changes no ownership and no score. x3y1panel, cp1 and cp2 are updated
        ' only when evo3 runs from the chosen timer's tick.
        If karte = 1 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            ' x3y1panel is still 0 between this click and the tick. effect = False alone stops a
            ' second click on x3y1 from starting another placement in that gap.
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            ' karte is not cleared here. It keeps the placed card's number until the evo step sets
            ' it to 0, so during the wait the selection still names the card being placed.
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x3y1panel = 0 And effect = True Then
            brett = 3
            hand()
            effect = False
            ' Card 20 here leads Timer20's tick to brett 3 and evo3.
            Timer20.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Square x4y1, board square 4. The rules are the same as for x1y1.
    ''' </summary>
    Private Sub x4y1pp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x4y1pp.Click
        ' x4y1 sits between x3y1 and x5y1 in the top row. evo3's right-hand test reads this
        ' square's zl label against x3y1's zr, so a card placed here can later be captured from
        ' the left.
        If karte = 1 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        ' hand is called only inside a matching block. A click that fails any of the three tests
        ' never reaches it.
        If karte = 11 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        ' The click does not touch cp1 or cp2. In evo1 to evo3 the scores change only after the
        ' timer fires, so the score labels lag the click by at least one tick.
        If karte = 15 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x4y1panel = 0 And effect = True Then
            brett = 4
            hand()
            effect = False
            ' Card 20 on x4y1: the tick sees brett 4 and calls evo4.
            Timer20.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Square x5y1, board square 5, the last square of the first row. The next row starts at 6.
    ''' </summary>
    Private Sub x5y1pp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x5y1pp.Click
        ' x5y1 is the last square of the top row. Its column, 5, is the row length in the brett
        ' formula, so each row down adds 5 to brett.
        If karte = 1 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        ' Example: with karte 5, x5y1panel 0 and effect True, this block sets brett 5, calls hand,
        ' clears effect and starts Timer5. The remaining fifteen blocks then fail on effect.
        If karte = 5 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            ' effect is cleared in the same block that starts the timer. It is therefore cleared
            ' only when a placement is accepted, never on a refused click.
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x5y1panel = 0 And effect = True Then
            brett = 5
            hand()
            effect = False
            ' Card 20 here resolves through brett 5 and evo5.
            Timer20.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' First square of the second row, so the numbering continues from the first row: brett = (y -
    ''' 1) * 5 + x, here (2 - 1) * 5 + 1 = 6. The card, square and effect rules are the same as for
    ''' x1y1.
    ''' </summary>
    Private Sub x1y2pp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x1y2pp.Click
        ' x1y2 lies below x1y1. evo1 compares this square's zo label with x1y1's zu label, so a
        ' card placed here can later be captured from above.
        If karte = 1 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        ' The karte values tested here run from 1 to 20, one block each. A selection routine such
        ' as handkarte20 has to store one of these numbers for the square to accept the card.
        If karte = 11 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x1y2panel = 0 And effect = True Then
            brett = 6
            hand()
            effect = False
            ' Card 20 on x1y2 reaches evo6 through Timer20's tick with brett 6.
            Timer20.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Square x2y2: (2 - 1) * 5 + 2 = 7. The same three conditions apply, and card N still starts
    ''' TimerN.
    ''' </summary>
    Private Sub x2y2pp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x2y2pp.Click
        ' x2y2 lies below x2y1. evo2 compares this square's zo label with x2y1's zu, so a card
        ' here can be captured by a later card on x2y1 whose lower edge compares higher.
        If karte = 1 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        ' Once x2y2 is claimed, the captures in evo1 to evo3, such as evo2's lower test, only swap
        ' its panel value between 1 and 2 and never set it back to 0. In those routines, the panel
        ' test here keeps failing after the first placement.
        If karte = 7 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x2y2panel = 0 And effect = True Then
            brett = 7
            hand()
            effect = False
            ' Card 20 here gives brett 7 and evo7.
            Timer20.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Square x3y2: (2 - 1) * 5 + 3 = 8. The same three conditions apply, and card N still starts
    ''' TimerN.
    ''' </summary>
    Private Sub x3y2pp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles x3y2pp.Click
        ' x3y2 lies below x3y1. evo3 compares this square's zo label with x3y1's zu label when a
        ' card lands on x3y1 after this one.
        If karte = 1 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x3y2panel = 0 And effect = True Then
            brett = 8
            hand()
            effect = False
            ' Card 20 on x3y2: Timer20's tick sees brett 8, hides p2k10 and calls evo8.
            Timer20.Enabled = True
        End If
    End Sub
End Class
