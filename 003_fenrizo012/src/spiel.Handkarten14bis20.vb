' Implements selection and timed removal for the p2 hand-card controls numbered 3 to 10 on this
' Windows Forms form. Clicking any of the six controls that make up one card (pp2mN, p2mN, zop2kN,
' zlp2kN, zrp2kN, zup2kN) calls the matching handkarte routine, numbered N plus 10. That routine
' acts only while players is False and effect is True: it calls wahl2, whitens p2kN, and copies
' the card's number, background image and four parsed texts into the shared fields karte, img, zo,
' zl, zr and zu. Separately, each timer numbered N plus 10 acts as a one-shot: on a tick it
' disables itself, hides p2kN and calls the evo routine whose number equals brett.
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ends the timed step for p2k3. Each If is independent rather than an ElseIf chain, so brett
    ''' is read again after every evo call; if an evo routine changes brett to a higher value, a
    ''' later block also runs in the same tick. Rewriting this as Select Case would change that
    ''' behaviour. If brett is outside 1 to 20, no block matches, Timer13 stays enabled, and the
    ''' handler runs again on the next tick.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        ' Worked case: with brett = 1, Timer13 is switched off, p2k3 is hidden and evo1 runs. The
        ' nineteen comparisons below then fail unless evo1 has changed brett.
        If brett = 1 Then
            ' The timer is disabled before evo runs, so the tick is handled once. If the evo
            ' routine enables Timer13 again, that later setting is the one that sticks.
            Timer13.Enabled = False
            ' The card is hidden before the evo routine is called, so evo already sees p2k3 with
            ' Visible = False.
            p2k3.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo19()
        End If
        ' This is the last value handled. Any brett above 20 falls through every block and leaves
        ' the timer running.
        If brett = 20 Then
            Timer13.Enabled = False
            p2k3.Visible = False
            evo20()
        End If
    End Sub

    ''' <summary>
    ''' Selects hand card 13, which is built from the controls numbered 3. In this file the routine
    ''' is only defined; its six click handlers are not among the handlers here. It writes the same
    ''' shared fields as handkarte14 to handkarte19, so the most recent successful call decides what
    ''' karte, img, zo, zl, zr and zu hold.
    ''' </summary>
    Public Sub handkarte13()
        ' Both comparisons are always evaluated, because VB's And does not short-circuit. The body
        ' runs only for the single combination players = False with effect = True; any other
        ' combination leaves every field and control unchanged.
        If players = False And effect = True Then
            ' wahl2 runs before the highlight is applied. Any BackColor it gives p2k3 is therefore
            ' replaced by White on the next line.
            wahl2()
            p2k3.BackColor = Color.White
            ' The card number is the control suffix plus 10: suffix 3 gives 13. The other routines
            ' keep this offset, as in suffix 4 giving 14 and suffix 9 giving 19.
            karte = 13
            img = p2m3.BackgroundImage
            ' CInt converts each text to an integer. A text of "5" gives 5, and "2.5" rounds to
            ' even, giving 2. Text that is not numeric makes CInt throw. In that case the
            ' highlight, karte, img and any of zo, zl, zr and zu already assigned keep their new
            ' values, while the later assignments and the cursor resets below are skipped.
            zo = CInt(zop2k3.Text)
            zl = CInt(zlp2k3.Text)
            zr = CInt(zrp2k3.Text)
            zu = CInt(zup2k3.Text)
            ' The six controls that make up card 3 get the default cursor only after every value
            ' has been copied. They keep their previous cursor if a parse above failed.
            pp2m3.Cursor = Cursors.Default
            p2m3.Cursor = Cursors.Default
            zop2k3.Cursor = Cursors.Default
            zlp2k3.Cursor = Cursors.Default
            zrp2k3.Cursor = Cursors.Default
            zup2k3.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The six handlers from here through zup2k4_Click let a click on any part of card 4 select it.
    ''' Each one calls handkarte14, so the guard there decides whether the click has any effect.
    ''' </summary>
    Private Sub pp2m4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp2m4.Click
        handkarte14()
    End Sub

    Private Sub p2m4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2m4.Click
        handkarte14()
    End Sub

    Private Sub zop2k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zop2k4.Click
        handkarte14()
    End Sub

    Private Sub zlp2k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zlp2k4.Click
        handkarte14()
    End Sub

    Private Sub zrp2k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zrp2k4.Click
        handkarte14()
    End Sub

    Private Sub zup2k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zup2k4.Click
        handkarte14()
    End Sub

    ''' <summary>
    ''' Same one-shot pattern as Timer13_Tick, here tied to p2k4. Timer14 stops and p2k4 hides only
    ''' when brett is between 1 and 20.
    ''' </summary>
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        ' Worked case: with brett = 1, the tick runs Timer14.Enabled = False, then p2k4.Visible =
        ' False, then evo1. No other block matches unless evo1 changes brett.
        If brett = 1 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo19()
        End If
        ' Last block for Timer14. A brett of 0 or 21 leaves Timer14 enabled and p2k4 visible.
        If brett = 20 Then
            Timer14.Enabled = False
            p2k4.Visible = False
            evo20()
        End If
    End Sub

    ''' <summary>
    ''' Selects hand card 14 from the controls numbered 4, using the same guard and step order as
    ''' handkarte13. It overwrites whatever an earlier selection left in the shared fields.
    ''' </summary>
    Public Sub handkarte14()
        If players = False And effect = True Then
            wahl2()
            ' The white highlight is set before any text is parsed. It therefore stays even if one
            ' of the CInt calls below throws.
            p2k4.BackColor = Color.White
            ' Suffix 4 plus 10 gives 14, the value later code will find in karte.
            karte = 14
            img = p2m4.BackgroundImage
            ' The four texts are parsed in a fixed order: zo, then zl, then zr, then zu. For
            ' example, if zrp2k4.Text is not numeric, zo and zl are updated while zr and zu keep
            ' the values from the previous selection.
            zo = CInt(zop2k4.Text)
            zl = CInt(zlp2k4.Text)
            zr = CInt(zrp2k4.Text)
            zu = CInt(zup2k4.Text)
            pp2m4.Cursor = Cursors.Default
            p2m4.Cursor = Cursors.Default
            zop2k4.Cursor = Cursors.Default
            zlp2k4.Cursor = Cursors.Default
            zrp2k4.Cursor = Cursors.Default
            zup2k4.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' All six parts of card 5 route to handkarte15. Clicking the image control or any of the four
    ''' number controls has the same result.
    ''' </summary>
    Private Sub pp2m5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp2m5.Click
        handkarte15()
    End Sub

    Private Sub p2m5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2m5.Click
        handkarte15()
    End Sub

    Private Sub zop2k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zop2k5.Click
        handkarte15()
    End Sub

    Private Sub zlp2k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zlp2k5.Click
        handkarte15()
    End Sub

    Private Sub zrp2k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zrp2k5.Click
        handkarte15()
    End Sub

    Private Sub zup2k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zup2k5.Click
        handkarte15()
    End Sub

    ''' <summary>
    ''' One-shot timer for p2k5. It follows the same brett dispatch as Timer13_Tick, including the
    ''' re-read of brett between blocks.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        ' Worked case: with brett = 7, the first six comparisons fail. The block for 7 then
        ' disables Timer15, hides p2k5 and calls evo7.
        If brett = 1 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer15.Enabled = False
            p2k5.Visible = False
            evo20()
        End If
    End Sub

    ''' <summary>
    ''' Selects hand card 15 from the controls numbered 5, under the same guard and step order as
    ''' the other handkarte routines.
    ''' </summary>
    Public Sub handkarte15()
        If players = False And effect = True Then
            wahl2()
            p2k5.BackColor = Color.White
            ' Suffix 5 plus 10 gives 15.
            karte = 15
            img = p2m5.BackgroundImage
            ' Example: with zop2k5.Text = "3", zlp2k5.Text = "0", zrp2k5.Text = "7" and
            ' zup2k5.Text = "2", the fields become zo = 3, zl = 0, zr = 7 and zu = 2.
            zo = CInt(zop2k5.Text)
            zl = CInt(zlp2k5.Text)
            zr = CInt(zrp2k5.Text)
            zu = CInt(zup2k5.Text)
            pp2m5.Cursor = Cursors.Default
            p2m5.Cursor = Cursors.Default
            zop2k5.Cursor = Cursors.Default
            zlp2k5.Cursor = Cursors.Default
            zrp2k5.Cursor = Cursors.Default
            zup2k5.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The six click handlers for card 6 all forward to handkarte16. No handler acts on its own
    ''' sender or event arguments.
    ''' </summary>
    Private Sub pp2m6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp2m6.Click
        handkarte16()
    End Sub

    Private Sub p2m6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2m6.Click
        handkarte16()
    End Sub

    Private Sub zop2k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zop2k6.Click
        handkarte16()
    End Sub

    Private Sub zlp2k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zlp2k6.Click
        handkarte16()
    End Sub

    Private Sub zrp2k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zrp2k6.Click
        handkarte16()
    End Sub

    Private Sub zup2k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zup2k6.Click
        handkarte16()
    End Sub

    ''' <summary>
    ''' One-shot timer for p2k6. As with the other timers, the chosen evo routine is the one whose
    ''' number equals brett, and an out-of-range brett leaves the timer running.
    ''' </summary>
    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        ' Timer16 is only switched off inside a matching block. It therefore keeps ticking until
        ' brett holds a value from 1 to 20.
        If brett = 1 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer16.Enabled = False
            p2k6.Visible = False
            evo20()
        End If
    End Sub

    ''' <summary>
    ''' Selects hand card 16 from the controls numbered 6. The guard, wahl2 call, highlight, value
    ''' copy and cursor reset run in the same order as handkarte13.
    ''' </summary>
    Public Sub handkarte16()
        If players = False And effect = True Then
            wahl2()
            p2k6.BackColor = Color.White
            ' Suffix 6 plus 10 gives 16.
            karte = 16
            img = p2m6.BackgroundImage
            ' Values are taken from the current Text of the four controls at click time, so edits
            ' made to those texts before the click are what get copied.
            zo = CInt(zop2k6.Text)
            zl = CInt(zlp2k6.Text)
            zr = CInt(zrp2k6.Text)
            zu = CInt(zup2k6.Text)
            pp2m6.Cursor = Cursors.Default
            p2m6.Cursor = Cursors.Default
            zop2k6.Cursor = Cursors.Default
            zlp2k6.Cursor = Cursors.Default
            zrp2k6.Cursor = Cursors.Default
            zup2k6.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The six parts of card 7 share one entry point, handkarte17. Renaming any of these controls
    ''' requires updating its Handles clause.
    ''' </summary>
    Private Sub pp2m7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp2m7.Click
        handkarte17()
    End Sub

    Private Sub p2m7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2m7.Click
        handkarte17()
    End Sub

    Private Sub zop2k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zop2k7.Click
        handkarte17()
    End Sub

    Private Sub zlp2k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zlp2k7.Click
        handkarte17()
    End Sub

    Private Sub zrp2k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zrp2k7.Click
        handkarte17()
    End Sub

    Private Sub zup2k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zup2k7.Click
        handkarte17()
    End Sub

    ''' <summary>
    ''' One-shot timer for p2k7. It hides only p2k7; the evo routine is chosen by brett alone,
    ''' whichever card's timer fired.
    ''' </summary>
    Private Sub Timer17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer17.Tick
        ' The same evo routine runs for a given brett no matter which of these timers ticks. For
        ' example, with brett = 2, both Timer17 and Timer13 end by calling evo2, differing only in
        ' which card they hide.
        If brett = 1 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer17.Enabled = False
            p2k7.Visible = False
            evo20()
        End If
    End Sub

    ''' <summary>
    ''' Selects hand card 17 from the controls numbered 7, using the same guard and step order as
    ''' the other handkarte routines.
    ''' </summary>
    Public Sub handkarte17()
        If players = False And effect = True Then
            wahl2()
            p2k7.BackColor = Color.White
            ' Suffix 7 plus 10 gives 17.
            karte = 17
            img = p2m7.BackgroundImage
            ' If this text is not numeric, CInt throws here, and karte = 17 and img are already
            ' set before any of the four values change.
            zo = CInt(zop2k7.Text)
            zl = CInt(zlp2k7.Text)
            zr = CInt(zrp2k7.Text)
            zu = CInt(zup2k7.Text)
            pp2m7.Cursor = Cursors.Default
            p2m7.Cursor = Cursors.Default
            zop2k7.Cursor = Cursors.Default
            zlp2k7.Cursor = Cursors.Default
            zrp2k7.Cursor = Cursors.Default
            zup2k7.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' All six parts of card 8 call handkarte18, so any of them can start the selection.
    ''' </summary>
    Private Sub pp2m8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp2m8.Click
        handkarte18()
    End Sub

    Private Sub p2m8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2m8.Click
        handkarte18()
    End Sub

    Private Sub zop2k8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zop2k8.Click
        handkarte18()
    End Sub

    Private Sub zlp2k8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zlp2k8.Click
        handkarte18()
    End Sub

    Private Sub zrp2k8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zrp2k8.Click
        handkarte18()
    End Sub

    Private Sub zup2k8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zup2k8.Click
        handkarte18()
    End Sub

    ''' <summary>
    ''' One-shot timer for p2k8, following the same dispatch rules as Timer13_Tick.
    ''' </summary>
    Private Sub Timer18_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer18.Tick
        If brett = 1 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo19()
        End If
        ' Last block for Timer18. Anything above 20 leaves Timer18 enabled and p2k8 visible.
        If brett = 20 Then
            Timer18.Enabled = False
            p2k8.Visible = False
            evo20()
        End If
    End Sub

    ''' <summary>
    ''' Selects hand card 18 from the controls numbered 8. Nothing happens unless players is False
    ''' and effect is True.
    ''' </summary>
    Public Sub handkarte18()
        If players = False And effect = True Then
            wahl2()
            p2k8.BackColor = Color.White
            ' Suffix 8 plus 10 gives 18.
            karte = 18
            img = p2m8.BackgroundImage
            zo = CInt(zop2k8.Text)
            zl = CInt(zlp2k8.Text)
            zr = CInt(zrp2k8.Text)
            zu = CInt(zup2k8.Text)
            ' The cursor reset covers exactly the six controls whose clicks lead here.
            pp2m8.Cursor = Cursors.Default
            p2m8.Cursor = Cursors.Default
            zop2k8.Cursor = Cursors.Default
            zlp2k8.Cursor = Cursors.Default
            zrp2k8.Cursor = Cursors.Default
            zup2k8.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The six click handlers for card 9 all forward to handkarte19.
    ''' </summary>
    Private Sub pp2m9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp2m9.Click
        handkarte19()
    End Sub

    Private Sub p2m9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2m9.Click
        handkarte19()
    End Sub

    Private Sub zop2k9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zop2k9.Click
        handkarte19()
    End Sub

    Private Sub zlp2k9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zlp2k9.Click
        handkarte19()
    End Sub

    Private Sub zrp2k9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zrp2k9.Click
        handkarte19()
    End Sub

    Private Sub zup2k9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zup2k9.Click
        handkarte19()
    End Sub

    ''' <summary>
    ''' One-shot timer for p2k9, with the same brett dispatch and the same out-of-range behaviour as
    ''' the other timers in this file.
    ''' </summary>
    Private Sub Timer19_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer19.Tick
        ' Worked case: with brett = 19, eighteen comparisons fail before the block for 19 disables
        ' Timer19, hides p2k9 and calls evo19. The block for 20 then fails unless evo19 sets brett
        ' to 20.
        If brett = 1 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo19()
        End If
        ' With brett = 20 this is the only matching block, so evo20 is the last call in the tick.
        If brett = 20 Then
            Timer19.Enabled = False
            p2k9.Visible = False
            evo20()
        End If
    End Sub

    ''' <summary>
    ''' Selects hand card 19 from the controls numbered 9. It uses the same guard, the same wahl2
    ''' call before the highlight, and the same parse order as the earlier routines.
    ''' </summary>
    Public Sub handkarte19()
        If players = False And effect = True Then
            wahl2()
            p2k9.BackColor = Color.White
            ' Suffix 9 plus 10 gives 19.
            karte = 19
            img = p2m9.BackgroundImage
            ' The zo, zl, zr and zu values written here replace those from any earlier selection.
            ' A failed parse part-way leaves a mix of old and new values.
            zo = CInt(zop2k9.Text)
            zl = CInt(zlp2k9.Text)
            zr = CInt(zrp2k9.Text)
            zu = CInt(zup2k9.Text)
            pp2m9.Cursor = Cursors.Default
            p2m9.Cursor = Cursors.Default
            zop2k9.Cursor = Cursors.Default
            zlp2k9.Cursor = Cursors.Default
            zrp2k9.Cursor = Cursors.Default
            zup2k9.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The six handlers from here down let a click on any part of card 10 call handkarte20. That
    ''' keeps the suffix-plus-10 numbering used by every card above.
    ''' </summary>
    Private Sub pp2m10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp2m10.Click
        handkarte20()
    End Sub

    Private Sub p2m10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2m10.Click
        handkarte20()
    End Sub

    Private Sub zop2k10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zop2k10.Click
        handkarte20()
    End Sub

    Private Sub zlp2k10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zlp2k10.Click
        handkarte20()
    End Sub

    Private Sub zrp2k10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zrp2k10.Click
        handkarte20()
    End Sub

    Private Sub zup2k10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zup2k10.Click
        handkarte20()
    End Sub

End Class
