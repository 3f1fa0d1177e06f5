' Places the current card on one fixed board cell per method, showing that cell's controls,
' copying the shared card image and four side values, and marking the cell for the player whose
' turn it is. Each method then compares the new card's sides with the touching sides of its
' orthogonal neighbours and takes over any opponent neighbour whose touching value is lower,
' moving one point from one counter label to the other. Ownership of a cell is kept in its
' xNyMpanel field (1 or 2) and shown by the pt1 or pt2 background on its xNyMpp control, while cp1
' and cp2 hold the running counts as text. Every method ends by switching players, clearing karte,
' setting effect and calling spielerwechsel, so img, zo, zl, zr, zu and players must be set before
' the call.
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Places the card at x3y2, an inner cell with four neighbours: x3y1 above, x2y2 left, x4y2
    ''' right and x3y3 below.
    ''' </summary>
    Public Sub evo8()
        x3y2pp.Visible = True
        x3y2picu.Visible = True
        x3y2pico.Visible = True
        x3y2zo.Visible = True
        x3y2zl.Visible = True
        x3y2zr.Visible = True
        x3y2zu.Visible = True
        ' img and the side strings zo, zl, zr and zu are shared fields holding the card being
        ' played; they are copied as they stand, so they must already describe that card.
        x3y2pico.BackgroundImage = img
        x3y2zo.Text = zo
        x3y2zl.Text = zl
        x3y2zr.Text = zr
        x3y2zu.Text = zu

        ' Claims the new cell for player 1 and counts it; the False block below mirrors this for
        ' player 2. players is not changed until the end, so only one of the two blocks and its
        ' capture checks runs.
        If players = True Then
            x3y2pp.BackgroundImage = My.Resources.pt1
            x3y2panel = 1
            ' cp1.Text + 1 converts the label text to a number, adds one and writes the result
            ' back as text, so the label has to hold a number.
            cp1.Text = cp1.Text + 1
        End If

        ' A neighbour is flipped only if the opponent owns it (panel 2) and its side facing the
        ' new card is lower, compared as Text. Example: x3y1zu "3" against x3y2zo "7" gives "3" <
        ' "7", so x3y1 turns to player 1, cp1 rises by one and cp2 falls by one, keeping the total
        ' unchanged. Equal values do not flip.
        If players = True And x3y1panel = 2 And x3y1zu.Text < x3y2zo.Text Then
            x3y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y1panel = 1
        End If
        ' For the left neighbour, its right side zr meets the new card's left side zl; the right
        ' and lower checks pair the facing sides the same way.
        If players = True And x2y2panel = 2 And x2y2zr.Text < x3y2zl.Text Then
            x2y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y2panel = 1
        End If
        If players = True And x4y2panel = 2 And x4y2zl.Text < x3y2zr.Text Then
            x4y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y2panel = 1
        End If
        If players = True And x3y3panel = 2 And x3y3zo.Text < x3y2zu.Text Then
            x3y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y3panel = 1
        End If

        If players = False Then
            x3y2pp.BackgroundImage = My.Resources.pt2
            x3y2panel = 2
            cp2.Text = cp2.Text + 1
        End If
        ' Player 2 captures only neighbours marked 1, using the same pairing of sides as the
        ' player 1 checks.
        If players = False And x3y1panel = 1 And x3y1zu.Text < x3y2zo.Text Then
            x3y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y1panel = 2
        End If
        If players = False And x2y2panel = 1 And x2y2zr.Text < x3y2zl.Text Then
            x2y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y2panel = 2
        End If
        If players = False And x4y2panel = 1 And x4y2zl.Text < x3y2zr.Text Then
            x4y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x4y2panel = 2
        End If
        If players = False And x3y3panel = 1 And x3y3zo.Text < x3y2zu.Text Then
            x3y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y3panel = 2
        End If

        ' The turn switch comes after both blocks; placed earlier, it would let the False block
        ' run in the same call right after the True block.
        If players = False Then
            players = True
        Else : players = False
        End If
        ' karte is cleared and effect set before spielerwechsel, which runs last so it sees the
        ' new owners and counts.
        karte = Nothing
        effect = True
        spielerwechsel()
    End Sub

    ''' <summary>
    ''' Same steps for x4y2, whose neighbours are x4y1, x3y2, x5y2 and x4y3; it can flip x3y2, the
    ''' cell evo8 places.
    ''' </summary>
    Public Sub evo9()

        x4y2pp.Visible = True
        x4y2picu.Visible = True
        x4y2pico.Visible = True
        x4y2zo.Visible = True
        x4y2zl.Visible = True
        x4y2zr.Visible = True
        x4y2zu.Visible = True
        x4y2pico.BackgroundImage = img
        x4y2zo.Text = zo
        x4y2zl.Text = zl
        x4y2zr.Text = zr
        x4y2zu.Text = zu

        If players = True Then
            x4y2pp.BackgroundImage = My.Resources.pt1
            x4y2panel = 1
            cp1.Text = cp1.Text + 1
        End If
        If players = True And x4y1panel = 2 And x4y1zu.Text < x4y2zo.Text Then
            x4y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y1panel = 1
        End If
        If players = True And x3y2panel = 2 And x3y2zr.Text < x4y2zl.Text Then
            x3y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y2panel = 1
        End If
        If players = True And x5y2panel = 2 And x5y2zl.Text < x4y2zr.Text Then
            x5y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x5y2panel = 1
        End If
        If players = True And x4y3panel = 2 And x4y3zo.Text < x4y2zu.Text Then
            x4y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y3panel = 1
        End If

        If players = False Then
            x4y2pp.BackgroundImage = My.Resources.pt2
            x4y2panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x4y1panel = 1 And x4y1zu.Text < x4y2zo.Text Then
            x4y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x4y1panel = 2
        End If
        If players = False And x3y2panel = 1 And x3y2zr.Text < x4y2zl.Text Then
            x3y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y2panel = 2
        End If
        If players = False And x5y2panel = 1 And x5y2zl.Text < x4y2zr.Text Then
            x5y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x5y2panel = 2
        End If
        If players = False And x4y3panel = 1 And x4y3zo.Text < x4y2zu.Text Then
            x4y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x4y3panel = 2
        End If

        If players = False Then
            players = True
        Else : players = False
        End If
        karte = Nothing
        effect = True
        spielerwechsel()
    End Sub

    ''' <summary>
    ''' Same steps for x5y2, but only three neighbours are checked: x5y1 above, x4y2 left and x5y3
    ''' below; no cell to the right is compared.
    ''' </summary>
    Public Sub evo10()
        x5y2pp.Visible = True
        x5y2picu.Visible = True
        x5y2pico.Visible = True
        x5y2zo.Visible = True
        x5y2zl.Visible = True
        x5y2zr.Visible = True
        x5y2zu.Visible = True
        x5y2pico.BackgroundImage = img
        x5y2zo.Text = zo
        x5y2zl.Text = zl
        x5y2zr.Text = zr
        x5y2zu.Text = zu

        ' Counts move by one per change, so a turn that flips all three neighbours raises cp1 by
        ' four (the placement plus three captures) and lowers cp2 by three.
        If players = True Then
            x5y2pp.BackgroundImage = My.Resources.pt1
            x5y2panel = 1
            cp1.Text = cp1.Text + 1
        End If
        If players = True And x5y1panel = 2 And x5y1zu.Text < x5y2zo.Text Then
            x5y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x5y1panel = 1
        End If
        If players = True And x4y2panel = 2 And x4y2zr.Text < x5y2zl.Text Then
            x4y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y2panel = 1
        End If
        If players = True And x5y3panel = 2 And x5y3zo.Text < x5y2zu.Text Then
            x5y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x5y3panel = 1
        End If

        If players = False Then
            x5y2pp.BackgroundImage = My.Resources.pt2
            x5y2panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x5y1panel = 1 And x5y1zu.Text < x5y2zo.Text Then
            x5y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x5y1panel = 2
        End If
        If players = False And x4y2panel = 1 And x4y2zr.Text < x5y2zl.Text Then
            x4y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x4y2panel = 2
        End If
        If players = False And x5y3panel = 1 And x5y3zo.Text < x5y2zu.Text Then
            x5y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x5y3panel = 2
        End If
        If players = False Then
            players = True
        Else : players = False
        End If
        karte = Nothing
        effect = True
        spielerwechsel()
    End Sub

    ''' <summary>
    ''' Same steps for x1y3, checking x1y2 above, x2y3 right and x1y4 below; no cell to the left is
    ''' compared.
    ''' </summary>
    Public Sub evo11()
        x1y3pp.Visible = True
        x1y3picu.Visible = True
        x1y3pico.Visible = True
        x1y3zo.Visible = True
        x1y3zl.Visible = True
        x1y3zr.Visible = True
        x1y3zu.Visible = True
        x1y3pico.BackgroundImage = img
        x1y3zo.Text = zo
        x1y3zl.Text = zl
        x1y3zr.Text = zr
        x1y3zu.Text = zu

        If players = True Then
            x1y3pp.BackgroundImage = My.Resources.pt1
            x1y3panel = 1
            cp1.Text = cp1.Text + 1
        End If
        If players = True And x1y2panel = 2 And x1y2zu.Text < x1y3zo.Text Then
            x1y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x1y2panel = 1
        End If
        ' The right neighbour's left side zl is set against the new card's right side zr.
        If players = True And x2y3panel = 2 And x2y3zl.Text < x1y3zr.Text Then
            x2y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y3panel = 1
        End If
        If players = True And x1y4panel = 2 And x1y4zo.Text < x1y3zu.Text Then
            x1y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x1y4panel = 1
        End If

        If players = False Then
            x1y3pp.BackgroundImage = My.Resources.pt2
            x1y3panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x1y2panel = 1 And x1y2zu.Text < x1y3zo.Text Then
            x1y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x1y2panel = 2
        End If
        If players = False And x2y3panel = 1 And x2y3zl.Text < x1y3zr.Text Then
            x2y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y3panel = 2
        End If
        If players = False And x1y4panel = 1 And x1y4zo.Text < x1y3zu.Text Then
            x1y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x1y4panel = 2
        End If
        ' As in the other methods, the turn passes only after every capture for the current player
        ' is done.
        If players = False Then
            players = True
        Else : players = False
        End If
        karte = Nothing
        effect = True
        spielerwechsel()
    End Sub

End Class
