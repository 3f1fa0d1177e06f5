' Manages the first player's hand slots 1 to 5 on the game form. A click on any of a slot's six
' controls selects that card, but only while players and effect are both True. Selecting runs
' wahl1, highlights the slot's panel and copies the slot number, its picture and four numbers
' parsed from label text into the shared variables karte, img, zo, zl, zr and zu. Each slot also
' has its own timer: on a tick it hides that slot's panel and calls the evo routine whose number
' equals the shared brett value. hand resets the mouse cursor across the whole 4 by 5 grid and all
' twenty hand slots of both players.
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets Cursors.Default on the 20 grid controls x1y1pp to x5y4pp and on the six controls of
    ''' each of the ten slots of both players, 140 assignments in all. Only the cursor changes;
    ''' visibility, colour, text and the selection variables stay as they are, so it can run at any
    ''' point without disturbing a card that is already selected.
    ''' </summary>
    Sub hand()
        x1y1pp.Cursor = Cursors.Default
        x2y1pp.Cursor = Cursors.Default
        x3y1pp.Cursor = Cursors.Default
        x4y1pp.Cursor = Cursors.Default
        x5y1pp.Cursor = Cursors.Default

        ' Grid rows follow the y digit and columns the x digit; each row of five gets the same
        ' treatment, so a new row or column must be added here by hand to be reset too.
        x1y2pp.Cursor = Cursors.Default
        x2y2pp.Cursor = Cursors.Default
        x3y2pp.Cursor = Cursors.Default
        x4y2pp.Cursor = Cursors.Default
        x5y2pp.Cursor = Cursors.Default

        x1y3pp.Cursor = Cursors.Default
        x2y3pp.Cursor = Cursors.Default
        x3y3pp.Cursor = Cursors.Default
        x4y3pp.Cursor = Cursors.Default
        x5y3pp.Cursor = Cursors.Default

        x1y4pp.Cursor = Cursors.Default
        x2y4pp.Cursor = Cursors.Default
        x3y4pp.Cursor = Cursors.Default
        x4y4pp.Cursor = Cursors.Default
        x5y4pp.Cursor = Cursors.Default

        ' A hand slot consists of six controls: pp1mN, p1mN and the four number labels zop1kN,
        ' zlp1kN, zrp1kN and zupl1kN. These are the same six whose Click events lead to
        ' handkarteN, so every clickable part of the slot loses its special cursor.
        pp1m1.Cursor = Cursors.Default
        p1m1.Cursor = Cursors.Default
        zop1k1.Cursor = Cursors.Default
        zlp1k1.Cursor = Cursors.Default
        zrp1k1.Cursor = Cursors.Default
        zup1k1.Cursor = Cursors.Default

        pp1m2.Cursor = Cursors.Default
        p1m2.Cursor = Cursors.Default
        zop1k2.Cursor = Cursors.Default
        zlp1k2.Cursor = Cursors.Default
        zrp1k2.Cursor = Cursors.Default
        zup1k2.Cursor = Cursors.Default

        pp1m3.Cursor = Cursors.Default
        p1m3.Cursor = Cursors.Default
        zop1k3.Cursor = Cursors.Default
        zlp1k3.Cursor = Cursors.Default
        zrp1k3.Cursor = Cursors.Default
        zup1k3.Cursor = Cursors.Default

        pp1m4.Cursor = Cursors.Default
        p1m4.Cursor = Cursors.Default
        zop1k4.Cursor = Cursors.Default
        zlp1k4.Cursor = Cursors.Default
        zrp1k4.Cursor = Cursors.Default
        zup1k4.Cursor = Cursors.Default

        pp1m5.Cursor = Cursors.Default
        p1m5.Cursor = Cursors.Default
        zop1k5.Cursor = Cursors.Default
        zlp1k5.Cursor = Cursors.Default
        zrp1k5.Cursor = Cursors.Default
        zup1k5.Cursor = Cursors.Default

        pp1m6.Cursor = Cursors.Default
        p1m6.Cursor = Cursors.Default
        zop1k6.Cursor = Cursors.Default
        zlp1k6.Cursor = Cursors.Default
        zrp1k6.Cursor = Cursors.Default
        zup1k6.Cursor = Cursors.Default

        pp1m7.Cursor = Cursors.Default
        p1m7.Cursor = Cursors.Default
        zop1k7.Cursor = Cursors.Default
        zlp1k7.Cursor = Cursors.Default
        zrp1k7.Cursor = Cursors.Default
        zup1k7.Cursor = Cursors.Default

        pp1m8.Cursor = Cursors.Default
        p1m8.Cursor = Cursors.Default
        zop1k8.Cursor = Cursors.Default
        zlp1k8.Cursor = Cursors.Default
        zrp1k8.Cursor = Cursors.Default
        zup1k8.Cursor = Cursors.Default

        pp1m9.Cursor = Cursors.Default
        p1m9.Cursor = Cursors.Default
        zop1k9.Cursor = Cursors.Default
        zlp1k9.Cursor = Cursors.Default
        zrp1k9.Cursor = Cursors.Default
        zup1k9.Cursor = Cursors.Default

        pp1m10.Cursor = Cursors.Default
        p1m10.Cursor = Cursors.Default
        zop1k10.Cursor = Cursors.Default
        zlp1k10.Cursor = Cursors.Default
        zrp1k10.Cursor = Cursors.Default
        zup1k10.Cursor = Cursors.Default

        ' Player two's ten slots repeat the six-control pattern and are reset the same way,
        ' although the Click handlers below cover only player one's slots 1 to 5.
        pp2m1.Cursor = Cursors.Default
        p2m1.Cursor = Cursors.Default
        zop2k1.Cursor = Cursors.Default
        zlp2k1.Cursor = Cursors.Default
        zrp2k1.Cursor = Cursors.Default
        zup2k1.Cursor = Cursors.Default

        pp2m2.Cursor = Cursors.Default
        p2m2.Cursor = Cursors.Default
        zop2k2.Cursor = Cursors.Default
        zlp2k2.Cursor = Cursors.Default
        zrp2k2.Cursor = Cursors.Default
        zup2k2.Cursor = Cursors.Default

        pp2m3.Cursor = Cursors.Default
        p2m3.Cursor = Cursors.Default
        zop2k3.Cursor = Cursors.Default
        zlp2k3.Cursor = Cursors.Default
        zrp2k3.Cursor = Cursors.Default
        zup2k3.Cursor = Cursors.Default

        pp2m4.Cursor = Cursors.Default
        p2m4.Cursor = Cursors.Default
        zop2k4.Cursor = Cursors.Default
        zlp2k4.Cursor = Cursors.Default
        zrp2k4.Cursor = Cursors.Default
        zup2k4.Cursor = Cursors.Default

        pp2m5.Cursor = Cursors.Default
        p2m5.Cursor = Cursors.Default
        zop2k5.Cursor = Cursors.Default
        zlp2k5.Cursor = Cursors.Default
        zrp2k5.Cursor = Cursors.Default
        zup2k5.Cursor = Cursors.Default

        pp2m6.Cursor = Cursors.Default
        p2m6.Cursor = Cursors.Default
        zop2k6.Cursor = Cursors.Default
        zlp2k6.Cursor = Cursors.Default
        zrp2k6.Cursor = Cursors.Default
        zup2k6.Cursor = Cursors.Default

        pp2m7.Cursor = Cursors.Default
        p2m7.Cursor = Cursors.Default
        zop2k7.Cursor = Cursors.Default
        zlp2k7.Cursor = Cursors.Default
        zrp2k7.Cursor = Cursors.Default
        zup2k7.Cursor = Cursors.Default

        pp2m8.Cursor = Cursors.Default
        p2m8.Cursor = Cursors.Default
        zop2k8.Cursor = Cursors.Default
        zlp2k8.Cursor = Cursors.Default
        zrp2k8.Cursor = Cursors.Default
        zup2k8.Cursor = Cursors.Default

        pp2m9.Cursor = Cursors.Default
        p2m9.Cursor = Cursors.Default
        zop2k9.Cursor = Cursors.Default
        zlp2k9.Cursor = Cursors.Default
        zrp2k9.Cursor = Cursors.Default
        zup2k9.Cursor = Cursors.Default

        pp2m10.Cursor = Cursors.Default
        p2m10.Cursor = Cursors.Default
        zop2k10.Cursor = Cursors.Default
        zlp2k10.Cursor = Cursors.Default
        zrp2k10.Cursor = Cursors.Default
        zup2k10.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The six handlers for slot 1 all call handkarte1, so clicking the picture or any of its
    ''' number labels gives the same selection. Example: a click on zrp1k1 sets karte = 1, just as a
    ''' click on p1m1 does.
    ''' </summary>
    Private Sub p1m1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1m1.Click
        handkarte1()
    End Sub

    Private Sub pp1m1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pp1m1.Click
        handkarte1()
    End Sub

    Private Sub zop1k1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zop1k1.Click
        handkarte1()
    End Sub

    Private Sub zlp1k1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zlp1k1.Click
        handkarte1()
    End Sub

    Private Sub zrp1k1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zrp1k1.Click
        handkarte1()
    End Sub

    Private Sub zup1k1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zup1k1.Click
        handkarte1()
    End Sub

    ''' <summary>
    ''' Acts once for slot 1. When brett is between 1 and 20, it stops Timer1, hides panel p1k1 and
    ''' runs the evo routine with the same number. Example: brett = 7 hides p1k1 and calls evo7. For
    ''' brett = 0 or 21, no block matches, so the timer stays enabled, the card stays visible, and
    ''' the test repeats on every later tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The tests are separate If blocks, not ElseIf, so brett is read again after each block
        ' has run. If an evo routine changed brett to a higher number, a later block would also
        ' run for the same tick. Keep this in mind before merging the blocks into a Select Case.
        If brett = 1 Then
            ' Disabling the timer first makes the tick a one-shot, so the evo call does not repeat
            ' at the next interval while the board routine is still in effect.
            Timer1.Enabled = False
            ' Hiding only p1k1 removes slot 1 from view. The selection variables written by
            ' handkarte1 are not cleared here.
            p1k1.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer1.Enabled = False
            p1k1.Visible = False
            ' brett = 20 is the last value handled; every board number from 1 to 20 has its own
            ' block calling its own evo routine.
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selects hand slot 1 as the active card. It does nothing at all, not even a cursor change,
    ''' unless players and effect are both True.
    ''' </summary>
    Sub handkarte1()
        ' VB's And evaluates both sides, which does no harm here since both sides are plain
        ' comparisons. A False in either flag means the click is ignored entirely.
        If players = True And effect = True Then
            ' wahl1 runs before the white highlight is set. Any BackColor that wahl1 leaves on
            ' p1k1 is therefore overwritten, and the selected slot always ends up white.
            wahl1()
            p1k1.BackColor = Color.White
            ' karte holds the slot number of the current selection. A later selection of another
            ' slot overwrites it, so only one card is selected at a time.
            karte = 1
            ' Image is a reference type, so img refers to the same Image object that p1m1 shows,
            ' not to a new one.
            img = p1m1.BackgroundImage
            ' CInt parses each label's text. Text "7" gives 7, and "2.5" gives 2 because CInt
            ' rounds halves to the even integer. Empty or non-numeric text throws
            ' InvalidCastException. Because karte and img are assigned first, they already hold
            ' the new card when that happens, while zo to zu keep their old values.
            zo = CInt(zop1k1.Text)
            zl = CInt(zlp1k1.Text)
            zr = CInt(zrp1k1.Text)
            zu = CInt(zup1k1.Text)

            ' Only this slot's six controls get the default cursor back. Other slots keep whatever
            ' cursor they had until hand runs.
            pp1m1.Cursor = Cursors.Default
            p1m1.Cursor = Cursors.Default
            zop1k1.Cursor = Cursors.Default
            zlp1k1.Cursor = Cursors.Default
            zrp1k1.Cursor = Cursors.Default
            zup1k1.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Slot 2's six controls all route to handkarte2, mirroring slot 1.
    ''' </summary>
    Private Sub pp1m2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp1m2.Click
        handkarte2()
    End Sub

    Private Sub p1m2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1m2.Click
        handkarte2()
    End Sub

    Private Sub zop1k2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zop1k2.Click
        handkarte2()
    End Sub

    Private Sub zlp1k2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zlp1k2.Click
        handkarte2()
    End Sub

    Private Sub zrp1k2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zrp1k2.Click
        handkarte2()
    End Sub

    Private Sub zup1k2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zup1k2.Click
        handkarte2()
    End Sub

    ''' <summary>
    ''' Same dispatch as Timer1_Tick, but for slot 2: it stops Timer2, hides p1k2 and calls the evo
    ''' routine chosen by brett. Each slot has its own timer, so removals pending for different
    ''' slots run independently, and each one hides only its own panel.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' As in Timer1_Tick, the blocks are not exclusive if an evo call changes brett. A brett
        ' value outside 1 to 20 leaves Timer2 running.
        If brett = 1 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer2.Enabled = False
            p1k2.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selection for slot 2. It writes the same shared variables as handkarte1, so karte becomes 2
    ''' and zo to zu take slot 2's label values, replacing any earlier selection.
    ''' </summary>
    Sub handkarte2()
        ' Both flags must be True. Otherwise the click leaves karte, img and zo to zu unchanged.
        If players = True And effect = True Then
            wahl1()
            p1k2.BackColor = Color.White
            karte = 2
            img = p1m2.BackgroundImage
            ' An invalid label text throws here, after karte = 2 and img have already been
            ' updated.
            zo = CInt(zop1k2.Text)
            zl = CInt(zlp1k2.Text)
            zr = CInt(zrp1k2.Text)
            zu = CInt(zup1k2.Text)

            pp1m2.Cursor = Cursors.Default
            p1m2.Cursor = Cursors.Default
            zop1k2.Cursor = Cursors.Default
            zlp1k2.Cursor = Cursors.Default
            zrp1k2.Cursor = Cursors.Default
            zup1k2.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Slot 3's six controls all route to handkarte3.
    ''' </summary>
    Private Sub pp1m3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp1m3.Click
        handkarte3()
    End Sub

    Private Sub p1m3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1m3.Click
        handkarte3()
    End Sub

    Private Sub zop1k3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zop1k3.Click
        handkarte3()
    End Sub

    Private Sub zlp1k3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zlp1k3.Click
        handkarte3()
    End Sub

    Private Sub zrp1k3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zrp1k3.Click
        handkarte3()
    End Sub

    Private Sub zup1k3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zup1k3.Click
        handkarte3()
    End Sub

    ''' <summary>
    ''' Slot 3's timer: for brett from 1 to 20 it disables Timer3, hides p1k3 and calls the matching
    ''' evo routine. Example: brett = 12 calls evo12 once and leaves the timer off.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Values of brett outside 1 to 20 match nothing, so Timer3 keeps ticking and p1k3 stays
        ' visible.
        If brett = 1 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer3.Enabled = False
            p1k3.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selection for slot 3, identical in order to handkarte1: wahl1, white highlight, karte = 3,
    ''' picture, the four parsed numbers, then the cursor reset for this slot.
    ''' </summary>
    Sub handkarte3()
        If players = True And effect = True Then
            wahl1()
            p1k3.BackColor = Color.White
            karte = 3
            img = p1m3.BackgroundImage
            ' Any of the four CInt calls can throw on non-numeric text. The remaining numbers and
            ' the cursor reset are then skipped.
            zo = CInt(zop1k3.Text)
            zl = CInt(zlp1k3.Text)
            zr = CInt(zrp1k3.Text)
            zu = CInt(zup1k3.Text)

            pp1m3.Cursor = Cursors.Default
            p1m3.Cursor = Cursors.Default
            zop1k3.Cursor = Cursors.Default
            zlp1k3.Cursor = Cursors.Default
            zrp1k3.Cursor = Cursors.Default
            zup1k3.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Slot 4's six controls all route to handkarte4.
    ''' </summary>
    Private Sub pp1m4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp1m4.Click
        handkarte4()
    End Sub

    Private Sub p1m4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1m4.Click
        handkarte4()
    End Sub

    Private Sub zop1k4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zop1k4.Click
        handkarte4()
    End Sub

    Private Sub zlp1k4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zlp1k4.Click
        handkarte4()
    End Sub

    Private Sub zrp1k4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zrp1k4.Click
        handkarte4()
    End Sub

    Private Sub zup1k4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zup1k4.Click
        handkarte4()
    End Sub

    ''' <summary>
    ''' Slot 4's timer dispatch. It hides p1k4, stops Timer4 and calls the evo routine numbered by
    ''' brett, with the same non-exclusive If chain and the same do-nothing case outside 1 to 20.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' Each block repeats the disable-hide-call order; the timer is stopped before the evo
        ' routine runs.
        If brett = 1 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo19()
        End If
        If brett = 20 Then
            Timer4.Enabled = False
            p1k4.Visible = False
            evo20()
        End If
    End Sub
    ''' <summary>
    ''' Selection for slot 4. It needs players and effect both True and sets karte = 4, with img and
    ''' zo to zu taken from slot 4's controls.
    ''' </summary>
    Sub handkarte4()
        If players = True And effect = True Then
            ' wahl1 runs first, so the white BackColor set on p1k4 afterwards takes effect.
            wahl1()
            p1k4.BackColor = Color.White
            karte = 4
            img = p1m4.BackgroundImage
            ' The numbers come only from the label text, so whatever text the four slot-4 labels
            ' show at click time becomes zo, zl, zr and zu.
            zo = CInt(zop1k4.Text)
            zl = CInt(zlp1k4.Text)
            zr = CInt(zrp1k4.Text)
            zu = CInt(zup1k4.Text)

            ' This resets only slot 4's six cursors; the grid and other slots are reset only by
            ' hand.
            pp1m4.Cursor = Cursors.Default
            p1m4.Cursor = Cursors.Default
            zop1k4.Cursor = Cursors.Default
            zlp1k4.Cursor = Cursors.Default
            zrp1k4.Cursor = Cursors.Default
            zup1k4.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Slot 5's six controls all route to handkarte5, the last slot with Click handlers here.
    ''' </summary>
    Private Sub pp1m5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pp1m5.Click
        handkarte5()
    End Sub

    Private Sub p1m5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1m5.Click
        handkarte5()
    End Sub

    Private Sub zop1k5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zop1k5.Click
        handkarte5()
    End Sub

    Private Sub zlp1k5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zlp1k5.Click
        handkarte5()
    End Sub

    Private Sub zrp1k5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zrp1k5.Click
        handkarte5()
    End Sub

    Private Sub zup1k5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles zup1k5.Click
        handkarte5()
    End Sub

    ''' <summary>
    ''' Slot 5's timer: for brett from 1 to 20 it stops Timer5, hides p1k5 and calls the matching
    ''' evo routine. For any other value nothing happens and the tick repeats. Example: brett = 20
    ''' hides p1k5 and calls evo20.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' The same separate-If pattern applies: brett is re-read before each test, so an evo call
        ' that changes brett can let a later block run in the same tick.
        If brett = 1 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo1()
        End If
        If brett = 2 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo2()
        End If
        If brett = 3 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo3()
        End If
        If brett = 4 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo4()
        End If
        If brett = 5 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo5()
        End If
        If brett = 6 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo6()
        End If
        If brett = 7 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo7()
        End If
        If brett = 8 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo8()
        End If
        If brett = 9 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo9()
        End If
        If brett = 10 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo10()
        End If
        If brett = 11 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo11()
        End If
        If brett = 12 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo12()
        End If
        If brett = 13 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo13()
        End If
        If brett = 14 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo14()
        End If
        If brett = 15 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo15()
        End If
        If brett = 16 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo16()
        End If
        If brett = 17 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo17()
        End If
        If brett = 18 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo18()
        End If
        If brett = 19 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo19()
        End If
        ' brett = 20 is the final case; there is no fallback for values above it.
        If brett = 20 Then
            Timer5.Enabled = False
            p1k5.Visible = False
            evo20()
        End If
    End Sub
End Class
