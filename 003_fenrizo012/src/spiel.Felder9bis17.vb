' Handles clicks on nine board fields, numbered 9 through 17. Each handler is tied by its Handles
' clause to a control named after a grid column x and row y. Every handler applies the same rule:
' when effect is True, the field's own panel value is 0 and karte is between 1 and 20, it stores
' the field number in brett, calls hand, clears effect and enables the timer whose number equals
' karte. Field numbers follow (y − 1) × 5 + x, so x4y2 gives 9 and x2y4 gives 17. The handlers
' share karte, effect and brett, and because effect is cleared, later clicks are ignored until
' effect is True again.
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field x4y2 is board field 9, because (2 − 1) × 5 + 4 = 9. Neither sender nor e is read, so
    ''' the outcome depends only on karte, x4y2panel and effect. The twenty blocks differ only in
    ''' the karte value they test and the timer they enable. karte can equal only one of the
    ''' constants 1 to 20, so at most one block runs per click.
    ''' </summary>
    Private Sub x4y2pp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles x4y2pp.Click
        ' All three tests must hold. VB's And evaluates every operand instead of stopping at the
        ' first False, which changes nothing here because none of them has side effects. With
        ' karte = 1, x4y2panel = 0 and effect True, this block runs. With x4y2panel = 3, this
        ' block and all the others are skipped, so a nonzero panel value makes the field ignore
        ' the click.
        If karte = 1 And x4y2panel = 0 And effect = True Then
            ' brett is assigned before hand is called, so any read of brett made during hand sees
            ' 9, the clicked field, and not the field from an earlier click.
            brett = 9
            hand()
            ' effect is cleared only after hand returns, so hand still sees it as True. Once it is
            ' False, every later block here and in every other field handler in this class fails
            ' its effect test. Further clicks therefore do nothing until effect is True again.
            effect = False
            ' The timer enabled matches karte, so karte 1 enables Timer1. A Windows Forms timer
            ' ticks on the UI thread, so its Tick cannot run before this handler returns, and by
            ' then brett and effect already hold their new values.
            Timer1.Enabled = True
        End If
        ' Same sequence for karte 2, which enables Timer2 instead. The pairing of karte n with
        ' Timern holds for every n from 1 to 20 in this handler.
        If karte = 2 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        ' karte is compared for exact equality, so only the whole values 1 to 20 ever reach a
        ' timer. Here karte = 10 enables Timer10.
        If karte = 10 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        ' karte = 20 is the highest value tested. A karte of 0, a negative value or a value above
        ' 20 matches no block, so the click leaves brett, effect and all timers unchanged and hand
        ' is not called.
        If karte = 20 And x4y2panel = 0 And effect = True Then
            brett = 9
            hand()
            effect = False
            Timer20.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Field x5y2 is board field 10, because (2 − 1) × 5 + 5 = 10, the last column of row 2. Its
    ''' guard is x5y2panel. In every other respect it matches the field 9 handler, including how
    ''' karte pairs with a timer.
    ''' </summary>
    Private Sub x5y2pp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles x5y2pp.Click
        ' Example: karte = 1, x5y2panel = 0 and effect True give brett = 10, a call to hand,
        ' effect False and Timer1 enabled. A second click on any field in this class then fails
        ' the effect test.
        If karte = 1 And x5y2panel = 0 And effect = True Then
            ' 10 is this field's fixed number. All twenty blocks in the handler write the same
            ' value, and only the timer differs.
            brett = 10
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        ' With karte = 10 this block both stores field 10 in brett and enables Timer10; the
        ' matching numbers are a coincidence of this field, since brett comes from the field and
        ' the timer from karte.
        If karte = 10 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        ' Last of the twenty blocks. If karte was 20, this is the only block whose test passes.
        If karte = 20 And x5y2panel = 0 And effect = True Then
            brett = 10
            hand()
            effect = False
            Timer20.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Field x1y3 is board field 11, the first column of row 3, because (3 − 1) × 5 + 1 = 11. The
    ''' numbering wraps here from 10, the end of row 2.
    ''' </summary>
    Private Sub x1y3pp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles x1y3pp.Click
        ' The panel test reads only this field's value. A nonzero x1y3panel blocks field 11 alone,
        ' while the other field handlers still depend only on their own panel values.
        If karte = 1 And x1y3panel = 0 And effect = True Then
            ' 11 is written into the shared brett, replacing whatever field number the previous
            ' accepted click stored there.
            brett = 11
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        ' With karte = 20, x1y3panel = 0 and effect True, brett becomes 11 and Timer20 is enabled.
        If karte = 20 And x1y3panel = 0 And effect = True Then
            brett = 11
            hand()
            effect = False
            Timer20.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Field x2y3 is board field 12, because (3 − 1) × 5 + 2 = 12. It follows the same pattern as
    ''' the handlers above, with x2y3panel as its guard.
    ''' </summary>
    Private Sub x2y3pp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles x2y3pp.Click
        ' The order of the blocks does not change the result. Only the block whose karte constant
        ' matches can pass, and the effect it clears would stop any later block anyway.
        If karte = 1 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            ' Enabling the timer is the only step that differs between blocks. brett, hand and
            ' effect are handled identically in all twenty.
            Timer1.Enabled = True
        End If
        If karte = 2 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        ' karte = 12 on field 12 again gives matching numbers: brett = 12 and Timer12. A different
        ' karte on this field still stores 12 but enables its own timer.
        If karte = 12 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x2y3panel = 0 And effect = True Then
            brett = 12
            hand()
            effect = False
            Timer20.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Field x3y3 is board field 13, the middle column of row 3, because (3 − 1) × 5 + 3 = 13. Its
    ''' guard is x3y3panel.
    ''' </summary>
    Private Sub x3y3pp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles x3y3pp.Click
        ' If x3y3panel is anything other than 0, none of the twenty tests can pass. The click is
        ' then dropped before brett, effect or any timer is touched.
        If karte = 1 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        ' Trace with karte = 7: only this block passes. Blocks 1 to 6 fail on karte, and blocks 8
        ' to 20 fail on karte and also on effect, which is now False.
        If karte = 7 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x3y3panel = 0 And effect = True Then
            brett = 13
            hand()
            effect = False
            Timer20.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Field x4y3 is board field 14, because (3 − 1) × 5 + 4 = 14. Its guard is x4y3panel.
    ''' </summary>
    Private Sub x4y3pp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles x4y3pp.Click
        ' If effect is already False when the click arrives, none of the twenty tests passes. The
        ' handler returns without changing brett or calling hand, whatever the values of karte and
        ' x4y3panel.
        If karte = 1 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            ' Clearing effect right after hand keeps a quick second click on this or any other
            ' field from storing a different brett before the started timer runs.
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x4y3panel = 0 And effect = True Then
            brett = 14
            hand()
            effect = False
            Timer20.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Field x5y3 is board field 15, the last column of row 3, because (3 − 1) × 5 + 5 = 15. The
    ''' next row starts at 16.
    ''' </summary>
    Private Sub x5y3pp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles x5y3pp.Click
        ' Example: karte = 1, x5y3panel = 0 and effect True give brett = 15 and Timer1 enabled.
        ' With karte = 21 nothing happens, because no block tests that value.
        If karte = 1 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        ' Only one timer is enabled per accepted click. Timers enabled by earlier clicks are not
        ' switched off here.
        If karte = 20 And x5y3panel = 0 And effect = True Then
            brett = 15
            hand()
            effect = False
            Timer20.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Field x1y4 is board field 16, the first column of row 4, because (4 − 1) × 5 + 1 = 16. Its
    ''' guard is x1y4panel.
    ''' </summary>
    Private Sub x1y4pp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles x1y4pp.Click
        ' As in every handler, x1y4panel, karte and effect are only read and never written here.
        ' Only brett, effect and the chosen timer's Enabled property change.
        If karte = 1 And x1y4panel = 0 And effect = True Then
            ' 16 is the value any later code reading brett will see after an accepted click on
            ' this field.
            brett = 16
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        If karte = 20 And x1y4panel = 0 And effect = True Then
            brett = 16
            hand()
            effect = False
            Timer20.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Field x2y4 is board field 17, because (4 − 1) × 5 + 2 = 17. It is the highest field number
    ''' handled in this class.
    ''' </summary>
    Private Sub x2y4pp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles x2y4pp.Click
        ' Same rule as every other field: effect True, x2y4panel exactly 0, and karte between 1
        ' and 20 to choose the timer.
        If karte = 1 And x2y4panel = 0 And effect = True Then
            ' 17 is the largest value any handler here stores in brett. Across all nine handlers,
            ' brett can take only the values 9 through 17.
            brett = 17
            hand()
            effect = False
            Timer1.Enabled = True
        End If
        If karte = 2 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer2.Enabled = True
        End If
        If karte = 3 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer3.Enabled = True
        End If
        If karte = 4 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer4.Enabled = True
        End If
        If karte = 5 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer5.Enabled = True
        End If
        If karte = 6 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer6.Enabled = True
        End If
        If karte = 7 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer7.Enabled = True
        End If
        If karte = 8 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer8.Enabled = True
        End If
        If karte = 9 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer9.Enabled = True
        End If
        If karte = 10 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer10.Enabled = True
        End If
        If karte = 11 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer11.Enabled = True
        End If
        If karte = 12 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer12.Enabled = True
        End If
        If karte = 13 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer13.Enabled = True
        End If
        If karte = 14 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer14.Enabled = True
        End If
        If karte = 15 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer15.Enabled = True
        End If
        If karte = 16 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer16.Enabled = True
        End If
        If karte = 17 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer17.Enabled = True
        End If
        If karte = 18 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer18.Enabled = True
        End If
        If karte = 19 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer19.Enabled = True
        End If
        ' karte = 20 enables Timer20, and this is the last block of the last handler. Any karte
        ' outside 1 to 20 leaves field 17 unchanged, just as on the other fields.
        If karte = 20 And x2y4panel = 0 And effect = True Then
            brett = 17
            hand()
            effect = False
            Timer20.Enabled = True
        End If
    End Sub
End Class
