' Handles a click on one of three board fields and applies a card once it is placed on one of
' three other fields. A click on x3y4pp, x4y4pp or x5y4pp records field number 18, 19 or 20 in
' brett, calls hand(), clears effect and starts the timer whose number equals karte. evo1, evo2
' and evo3 put the card on x1y1, x2y1 or x3y1. They copy img and zo, zl, zr and zu onto the field
' and give it to the player in turn. They take over neighbouring opponent fields whose facing
' value is lower, adjust the cp1 and cp2 counters, pass the turn, then reset karte to 0 and effect
' to True before calling spielerwechsel. The shared state is karte, effect, players, brett and the
' per-field panel integers, which the clicks only accept at 0 and the evo methods set to 1 or 2.
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

#Region "Labels needed"
#End Region
#Region "Needed Patls and Events"
    ''' <summary>
    ''' Reacts to a click on field x3y4 (board number 18). The twenty blocks differ only in which
    ''' karte value they test and which timer they start, so karte picks Timer1 through Timer20. For
    ''' example, karte = 7 on an x3y4panel of 0 while effect is True sets brett to 18, calls hand()
    ''' and starts Timer7. If karte is 0, as every evo method leaves it, or is outside 1 to 20, the
    ''' click does nothing.
    ''' </summary>
    Private Sub x3y4pp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles x3y4pp.Click
        ' All three conditions must hold. x3y4panel must still be 0, because the evo methods set a
        ' placed field's panel to 1 or 2, and effect must be True.
        If karte = 1 And x3y4panel = 0 And effect = True Then
            ' brett must be set before hand() runs and before the timer starts, so later code can
            ' tell which field was chosen.
            brett = 18
            hand()
            ' Clearing effect makes every later block in this handler fail even if karte matched
            ' again. It also makes further clicks on these three fields do nothing until an evo
            ' method sets effect back to True.
            effect = False
            ' Each timer is only switched on here. Nothing in these handlers turns a timer off.
            Timer1.Enabled = True
        End If
        If karte = 2 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x3y4panel = 0 And effect = True Then
            brett = 18
            hand()
            effect = False
            ' The last block covers karte = 20. A karte above 20 matches no block.
            Timer20.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same dispatch as the x3y4pp handler, but for field x4y4. It writes 19 into brett and checks
    ''' x4y4panel instead.
    ''' </summary>
    Private Sub x4y4pp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles x4y4pp.Click
        ' Example: karte = 3, x4y4panel = 0 and effect True give brett = 19, a call to hand(),
        ' effect False and Timer3 enabled.
        If karte = 1 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x4y4panel = 0 And effect = True Then
            brett = 19
            hand()
            effect = False
            Timer20.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same dispatch again for field x5y4. It writes 20 into brett and checks x5y4panel.
    ''' </summary>
    Private Sub x5y4pp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles x5y4pp.Click
        ' Example: karte = 12 with x5y4panel = 0 and effect True gives brett = 20 and starts
        ' Timer12. Any non-zero x5y4panel blocks every branch.
        If karte = 1 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x5y4panel = 0 And effect = True Then
            brett = 20
            hand()
            effect = False
            Timer20.Enabled = True
        End If
    End Sub
#End Region
#Region "EvoPatterns"
    ''' <summary>
    ''' Puts the current card on field x1y1. Its only neighbours checked here are x2y1 and x1y2.
    ''' </summary>
    Public Sub evo1()
        x1y1pp.Visible = True
        x1y1picu.Visible = True
        x1y1pico.Visible = True
        x1y1zo.Visible = True
        x1y1zl.Visible = True
        x1y1zr.Visible = True
        x1y1zu.Visible = True
        ' The field takes the card's picture and four values from the shared img, zo, zl, zr and
        ' zu, so these must be filled in before the call.
        x1y1pico.BackgroundImage = img
        x1y1zo.Text = zo
        x1y1zl.Text = zl
        x1y1zr.Text = zr
        x1y1zu.Text = zu
        ' The mover's counter rises by one per placement. cp1.Text is a string, and the + turns it
        ' into a number and back, so "3" becomes "4".
        If players = True Then
            x1y1pp.BackgroundImage = My.Resources.pt1
            x1y1panel = 1
            cp1.Text = cp1.Text + 1
        End If
        ' Takes over x2y1 only if player 2 owns it and its zl is lower than this card's zr. Both
        ' are Text values, so they are compared as strings character by character: "3" < "7"
        ' holds, equal values do not. An empty neighbour (panel 0) is never taken.
        If players = True And x2y1panel = 2 And x2y1zl.Text < x1y1zr.Text Then
            x2y1pp.BackgroundImage = My.Resources.pt1
            ' Each takeover moves one point from the opponent to the mover, so cp1 plus cp2 grows
            ' by exactly one per placement.
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y1panel = 1
        End If
        ' Against x1y2 the pair compared is that field's zo against this card's zu.
        If players = True And x1y2panel = 2 And x1y2zo.Text < x1y1zu.Text Then
            x1y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x1y2panel = 1
        End If
        ' players is not changed until after all checks, so only one of the two owner groups runs
        ' for a placement.
        If players = False Then
            x1y1pp.BackgroundImage = My.Resources.pt2
            x1y1panel = 2
            cp2.Text = cp2.Text + 1
        End If
        ' These are the same two checks from player 2's side. They take a field owned by player 1
        ' (panel 1) and set it to 2.
        If players = False And x2y1panel = 1 And x2y1zl.Text < x1y1zr.Text Then
            x2y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y1panel = 2
        End If
        If players = False And x1y2panel = 1 And x1y2zo.Text < x1y1zu.Text Then
            x1y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x1y2panel = 2
        End If
        ' The turn toggles only after every capture check. If it toggled earlier, the other
        ' player's blocks would run in the same call and undo or double the changes.
        If players = False Then
            players = True
        Else
            players = False
        End If
        ' Resetting karte to 0 makes every click handler branch fail until karte is set again, and
        ' restoring effect re-enables the clicks.
        karte = 0
        effect = True
        spielerwechsel()
    End Sub
    ''' <summary>
    ''' Puts the current card on field x2y1 and checks three neighbours: x1y1, x3y1 and x2y2.
    ''' </summary>
    Public Sub evo2()
        x2y1pp.Visible = True
        x2y1picu.Visible = True
        x2y1pico.Visible = True
        x2y1zo.Visible = True
        x2y1zl.Visible = True
        x2y1zr.Visible = True
        x2y1zu.Visible = True
        x2y1pico.BackgroundImage = img
        x2y1zo.Text = zo
        x2y1zl.Text = zl
        x2y1zr.Text = zr
        x2y1zu.Text = zu
        If players = True Then
            x2y1pp.BackgroundImage = My.Resources.pt1
            x2y1panel = 1
            ' Worked example: cp1 "2" and cp2 "3", player 1 places here and takes both x1y1 and
            ' x3y1. cp1 becomes 3, 4 and then 5, and cp2 becomes 2 and then 1, so the total rises
            ' from 5 to 6.
            cp1.Text = cp1.Text + 1
        End If
        ' Against x1y1 the new card's zl faces that field's zr. The neighbour is taken when its zr
        ' is the lower text.
        If players = True And x1y1panel = 2 And x1y1zr.Text < x2y1zl.Text Then
            x1y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x1y1panel = 1
        End If
        ' Against x3y1 the new card's zr faces that field's zl.
        If players = True And x3y1panel = 2 And x3y1zl.Text < x2y1zr.Text Then
            x3y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y1panel = 1
        End If
        ' Against x2y2 the new card's zu faces that field's zo.
        If players = True And x2y2panel = 2 And x2y2zo.Text < x2y1zu.Text Then
            x2y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y2panel = 1
        End If
        If players = False Then
            x2y1pp.BackgroundImage = My.Resources.pt2
            x2y1panel = 2
            cp2.Text = cp2.Text + 1
        End If
        ' These are the mirror checks for player 2. Each needs the neighbour's panel to be 1, so
        ' fields already owned by player 2 or still empty are left as they are.
        If players = False And x1y1panel = 1 And x1y1zr.Text < x2y1zl.Text Then
            x1y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x1y1panel = 2
        End If
        If players = False And x3y1panel = 1 And x3y1zl.Text < x2y1zr.Text Then
            x3y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y1panel = 2
        End If
        If players = False And x2y2panel = 1 And x2y2zo.Text < x2y1zu.Text Then
            x2y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y2panel = 2
        End If
        ' The turn toggles after all checks, for the same ordering reason as in evo1.
        If players = False Then
            players = True
        Else
            players = False
        End If
        karte = 0
        effect = True
        spielerwechsel()
    End Sub
    ''' <summary>
    ''' Puts the current card on field x3y1. It compares against x2y1, x4y1 and x3y2 in the same way
    ''' as evo2 does for its row neighbours.
    ''' </summary>
    Public Sub evo3()
        x3y1pp.Visible = True
        x3y1picu.Visible = True
        x3y1pico.Visible = True
        x3y1zo.Visible = True
        x3y1zl.Visible = True
        x3y1zr.Visible = True
        x3y1zu.Visible = True
        x3y1pico.BackgroundImage = img
        x3y1zo.Text = zo
        x3y1zl.Text = zl
        x3y1zr.Text = zr
        x3y1zu.Text = zu
        If players = True Then
            x3y1pp.BackgroundImage = My.Resources.pt1
            x3y1panel = 1
            cp1.Text = cp1.Text + 1
        End If
        ' Against x2y1 the new card's zl faces that field's zr. A tie in text leaves the neighbour
        ' unchanged.
        If players = True And x2y1panel = 2 And x2y1zr.Text < x3y1zl.Text Then
            x2y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y1panel = 1
        End If
        ' Against x4y1 the new card's zr faces that field's zl.
        If players = True And x4y1panel = 2 And x4y1zl.Text < x3y1zr.Text Then
            x4y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y1panel = 1
        End If
        ' Against x3y2 the new card's zu faces that field's zo.
        If players = True And x3y2panel = 2 And x3y2zo.Text < x3y1zu.Text Then
            x3y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y2panel = 1
        End If
        If players = False Then
            x3y1pp.BackgroundImage = My.Resources.pt2
            x3y1panel = 2
            cp2.Text = cp2.Text + 1
        End If
        ' Player 2 takes a neighbour only if it is currently 1, so each neighbour changes hands at
        ' most once per call.
        If players = False And x2y1panel = 1 And x2y1zr.Text < x3y1zl.Text Then
            x2y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y1panel = 2
        End If
        If players = False And x4y1panel = 1 And x4y1zl.Text < x3y1zr.Text Then
            x4y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x4y1panel = 2
        End If
        If players = False And x3y2panel = 1 And x3y2zo.Text < x3y1zu.Text Then
            x3y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y2panel = 2
        End If
        ' The turn toggles after the last check. Then karte is cleared and effect restored before
        ' spielerwechsel runs, so it sees the new player and unlocked clicks.
        If players = False Then
            players = True
        Else
            players = False
        End If
        karte = 0
        effect = True
        spielerwechsel()
    End Sub
#End Region
End Class
