' Places a card on one of four cells in row y3 (x2 to x5) for whichever side the players flag
' marks, then flips neighbouring opponent cells that the new card beats. Each evo method reads the
' pending card from the shared fields img, zo, zl, zr and zu, so those must be set before the
' call. Ownership lives in the xNyMpanel integers (1 or 2) and is mirrored by the pt1 or pt2 image
' on the cell's pp control, while cp1 and cp2 hold each side's cell count as label text. After
' scoring, each method inverts players, resets karte, sets effect and calls spielerwechsel, so
' that call sees the new player.
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the seven controls of cell x2y3 and copies the pending card into them; the edge labels
    ''' keep the zo, zl, zr and zu texts, which later placements beside this cell read back for
    ''' their own comparisons.
    ''' </summary>
    Public Sub evo12() 'placing a card and changing the players
        x2y3pp.Visible = True
        x2y3picu.Visible = True
        x2y3pico.Visible = True
        x2y3zo.Visible = True
        x2y3zl.Visible = True
        x2y3zr.Visible = True
        x2y3zu.Visible = True
        x2y3pico.BackgroundImage = img
        x2y3zo.Text = zo
        x2y3zl.Text = zl
        x2y3zr.Text = zr
        x2y3zu.Text = zu

        ' The new cell is claimed by side 1 and cp1 grows by one; cp1.Text += 1 adds numerically
        ' because VB converts the label text, so the label must hold a number or the step throws.
        If players = True Then 'change panels if eliminable
            x2y3pp.BackgroundImage = My.Resources.pt1
            x2y3panel = 1
            cp1.Text += 1
        End If
        ' Each neighbour check compares the two facing edge labels as strings, not numbers, and
        ' flips the neighbour only if the opponent owns it; e.g. with cp1 "3", cp2 "4", x2y2zu "2"
        ' and new zo "5", cp1 ends at "5" and cp2 at "3".
        If players = True And x2y2panel = 2 And x2y2zu.Text < x2y3zo.Text Then
            x2y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x2y2panel = 1
        End If

        ' A neighbour whose panel value is neither 1 nor 2 matches no branch, so cells never
        ' filled are left alone; equal edge texts also leave the neighbour unchanged.
        If players = True And x1y3panel = 2 And x1y3zr.Text < x2y3zl.Text Then
            x1y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x1y3panel = 1
        End If

        If players = True And x3y3panel = 2 And x3y3zl.Text < x2y3zr.Text Then
            x3y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x3y3panel = 1
        End If

        If players = True And x2y4panel = 2 And x2y4zo.Text < x2y3zu.Text Then
            x2y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x2y4panel = 1
        End If

        ' other player
        If players = False Then
            ' Mirror of the side 1 branch; both blocks test players, which stays unchanged until
            ' the end, so only one set of branches can fire per call.
            x2y3pp.BackgroundImage = My.Resources.pt2
            x2y3panel = 2
            cp2.Text += 1
        End If

        ' A flip moves one cell from one counter to the other, so cp1 plus cp2 grows by exactly
        ' one per placement however many neighbours flip.
        If players = False And x2y2panel = 1 And x2y2zu.Text < x2y3zo.Text Then
            x2y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x2y2panel = 2
        End If
        If players = False And x1y3panel = 1 And x1y3zr.Text < x2y3zl.Text Then
            x1y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x1y3panel = 2
        End If

        If players = False And x3y3panel = 1 And x3y3zl.Text < x2y3zr.Text Then
            x3y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x3y3panel = 2
        End If

        If players = False And x2y4panel = 1 And x2y4zo.Text < x2y3zu.Text Then
            x2y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x2y4panel = 2
        End If

        ' The flag is inverted only after all checks, since every condition above reads it;
        ' inverting earlier would let both branch sets run.
        If players = False Then
            players = True
        Else
            players = False
        End If
        ' karte and effect are set before spielerwechsel, so that call sees them together with the
        ' new player.
        karte = 0
        effect = True
        spielerwechsel()
    End Sub

    ''' <summary>
    ''' Same placement for cell x3y3; its neighbour x2y3 may have been filled by evo12, and a flip
    ''' here rewrites x2y3panel, state that evo12 and evo14 also read and write.
    ''' </summary>
    Public Sub evo13()
        x3y3pp.Visible = True
        x3y3picu.Visible = True
        x3y3pico.Visible = True
        x3y3zo.Visible = True
        x3y3zl.Visible = True
        x3y3zr.Visible = True
        x3y3zu.Visible = True
        x3y3pico.BackgroundImage = img
        x3y3zo.Text = zo
        x3y3zl.Text = zl
        x3y3zr.Text = zr
        x3y3zu.Text = zu

        If players = True Then
            x3y3pp.BackgroundImage = My.Resources.pt1
            x3y3panel = 1

            cp1.Text += 1
        End If
        If players = True And x3y2panel = 2 And x3y2zu.Text < x3y3zo.Text Then
            x3y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x3y2panel = 1
        End If

        ' x2y3 is beaten when its zr text sorts below this card's zl; evo12 makes the mirror test
        ' of x3y3zl against x2y3zr, so each shared edge is judged only by whichever card is placed
        ' later.
        If players = True And x2y3panel = 2 And x2y3zr.Text < x3y3zl.Text Then
            x2y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x2y3panel = 1
        End If

        If players = True And x4y3panel = 2 And x4y3zl.Text < x3y3zr.Text Then
            x4y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x4y3panel = 1
        End If

        If players = True And x3y4panel = 2 And x3y4zo.Text < x3y3zu.Text Then
            x3y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x3y4panel = 1
        End If

        ' other player
        If players = False Then 'Change every ppl bg if eliminable
            ' Side 2 claims the cell and cp2 grows by one, mirroring the side 1 branch above.
            x3y3pp.BackgroundImage = My.Resources.pt2
            x3y3panel = 2
            cp2.Text += 1
        End If

        If players = False And x3y2panel = 1 And x3y2zu.Text < x3y3zo.Text Then
            x3y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x3y2panel = 2
        End If

        If players = False And x2y3panel = 1 And x2y3zr.Text < x3y3zl.Text Then
            x2y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x2y3panel = 2
        End If

        If players = False And x4y3panel = 1 And x4y3zl.Text < x3y3zr.Text Then
            x4y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x4y3panel = 2
        End If

        If players = False And x3y4panel = 1 And x3y4zo.Text < x3y3zu.Text Then
            x3y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x3y4panel = 2
        End If

        ' Inverted here so spielerwechsel below reads the side that moves next.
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
    ''' Same placement for cell x4y3, testing x4y2, x3y3, x5y3 and x4y4; flipping x3y3 here
    ''' overrides the owner that evo13 or an earlier flip recorded.
    ''' </summary>
    Public Sub evo14()
        x4y3pp.Visible = True
        x4y3picu.Visible = True
        x4y3pico.Visible = True
        x4y3zo.Visible = True
        x4y3zl.Visible = True
        x4y3zr.Visible = True
        x4y3zu.Visible = True
        x4y3pico.BackgroundImage = img
        x4y3zo.Text = zo
        x4y3zl.Text = zl
        x4y3zr.Text = zr
        x4y3zu.Text = zu

        If players = True Then 'change every ppl bg if eliminable
            x4y3pp.BackgroundImage = My.Resources.pt1
            x4y3panel = 1
            cp1.Text += 1
        End If

        If players = True And x4y2panel = 2 And x4y2zu.Text < x4y3zo.Text Then
            x4y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x4y2panel = 1
        End If
        If players = True And x3y3panel = 2 And x3y3zr.Text < x4y3zl.Text Then
            x3y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x3y3panel = 1
        End If
        ' x5y3 is compared by its zl against this card's zr, the same edge evo15 tests from the
        ' other side.
        If players = True And x5y3panel = 2 And x5y3zl.Text < x4y3zr.Text Then
            x5y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x5y3panel = 1
        End If
        If players = True And x4y4panel = 2 And x4y4zo.Text < x4y3zu.Text Then
            x4y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x4y4panel = 1
        End If
        ' other player
        If players = False Then 'change every ppl bg if eliminable
            x4y3pp.BackgroundImage = My.Resources.pt2
            x4y3panel = 2
            cp2.Text += 1
        End If
        If players = False And x4y2panel = 1 And x4y2zu.Text < x4y3zo.Text Then
            x4y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x4y2panel = 2
        End If
        ' For side 2 the owner test is reversed: only cells marked 1 can flip to 2.
        If players = False And x3y3panel = 1 And x3y3zr.Text < x4y3zl.Text Then
            x3y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x3y3panel = 2
        End If
        If players = False And x5y3panel = 1 And x5y3zl.Text < x4y3zr.Text Then
            x5y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x5y3panel = 2
        End If
        If players = False And x4y4panel = 1 And x4y4zo.Text < x4y3zu.Text Then
            x4y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x4y4panel = 2
        End If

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
    ''' Same placement for cell x5y3, but only three neighbours are tested: x5y2, x4y3 and x5y4; no
    ''' cell with a higher x index is checked, so this card's zr text is stored but not compared
    ''' here.
    ''' </summary>
    Public Sub evo15()
        x5y3pp.Visible = True
        x5y3picu.Visible = True
        x5y3pico.Visible = True
        x5y3zo.Visible = True
        x5y3zl.Visible = True
        x5y3zr.Visible = True
        x5y3zu.Visible = True
        x5y3pico.BackgroundImage = img
        x5y3zo.Text = zo
        x5y3zl.Text = zl
        x5y3zr.Text = zr
        x5y3zu.Text = zu

        If players = True Then 'change every ppl bg if eliminable
            x5y3pp.BackgroundImage = My.Resources.pt1
            x5y3panel = 1
            cp1.Text += 1
        End If
        If players = True And x5y2panel = 2 And x5y2zu.Text < x5y3zo.Text Then
            x5y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x5y2panel = 1
        End If
        ' x4y3 flips when its zr text sorts below this card's zl, the reverse of evo14's test on
        ' x5y3.
        If players = True And x4y3panel = 2 And x4y3zr.Text < x5y3zl.Text Then
            x4y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x4y3panel = 1
        End If
        If players = True And x5y4panel = 2 And x5y4zo.Text < x5y3zu.Text Then
            x5y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text += 1
            cp2.Text -= 1
            x5y4panel = 1
        End If
        ' other player
        If players = False Then 'change every ppl bg if eliminable
            x5y3pp.BackgroundImage = My.Resources.pt2
            x5y3panel = 2
            cp2.Text += 1
        End If
        If players = False And x5y2panel = 1 And x5y2zu.Text < x5y3zo.Text Then
            x5y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x5y2panel = 2
        End If
        If players = False And x4y3panel = 1 And x4y3zr.Text < x5y3zl.Text Then
            x4y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x4y3panel = 2
        End If
        If players = False And x5y4panel = 1 And x5y4zo.Text < x5y3zu.Text Then
            x5y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text -= 1
            cp2.Text += 1
            x5y4panel = 2
        End If

        ' As in the other evo methods, the flag inverts only after every branch has read it.
        If players = False Then
            players = True
        Else
            players = False
        End If
        ' Same reset order as the other evo methods: karte, then effect, then spielerwechsel.
        karte = 0
        effect = True
        spielerwechsel()
    End Sub
End Class
