' Places a card on one of the five cells of the y4 row and resolves captures against the cells
' next to it; evo16 through evo20 handle columns x1 to x5 and all follow one pattern. Each method
' shows the cell's controls and copies the card held in the form's img, zo, zl, zr and zu into
' them. It then marks the cell for whichever side players names and compares facing edge values
' with the y3 cell above and the cells on the left and right. Any opposing neighbour whose facing
' value is lower is flipped. Ownership lives in the xNyMpanel fields (1 or 2), mirrored by the pt1
' or pt2 image on the xNyMpp control, and the running scores live as text in cp1 and cp2. Each
' method ends by inverting players, setting karte to 0 and effect to True, and only then calling
' spielerwechsel.
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Places the pending card in column x1, which has no left neighbour, so only the x1y3 cell
    ''' above and x2y4 on the right are checked.
    ''' </summary>
    Public Sub evo16()

        ' All seven controls of the cell are made visible before they get values; img, zo, zl, zr
        ' and zu must already hold the card being placed.
        x1y4pp.Visible = True
        x1y4picu.Visible = True
        x1y4pico.Visible = True
        x1y4zo.Visible = True
        x1y4zl.Visible = True
        x1y4zr.Visible = True
        x1y4zu.Visible = True
        x1y4pico.BackgroundImage = img
        x1y4zo.Text = zo
        x1y4zl.Text = zl
        x1y4zr.Text = zr
        x1y4zu.Text = zu
        ' The placed card always counts for the side to move: players True gives panel 1 and the
        ' pt1 image, False gives panel 2 and pt2. cp1 and cp2 hold numbers as text, so each + 1 or
        ' - 1 converts the text to a number and writes the result back.
        If players = True Then
            x1y4pp.BackgroundImage = My.Resources.pt1
            x1y4panel = 1
            cp1.Text = cp1.Text + 1
        End If
        ' A neighbour flips only when it belongs to the opponent and its edge facing this cell is
        ' lower than this card's facing edge; here x2y4zl faces x1y4zr. Example: x2y4panel = 2,
        ' x2y4zl "3", x1y4zr "5" gives "3" < "5", so x2y4 turns to player 1, cp1 rises by one and
        ' cp2 falls by one.
        If players = True And x2y4panel = 2 And x2y4zl.Text < x1y4zr.Text Then
            x2y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y4panel = 1
        End If
        ' The cell above is compared by its zu against this card's zo.
        If players = True And x1y3panel = 2 And x1y3zu.Text < x1y4zo.Text Then
            x1y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x1y3panel = 1
        End If
        ' This block and the two below mirror the player 1 blocks for player 2. Because players is
        ' not changed until after all the checks, exactly one of the two groups runs per call.
        If players = False Then
            x1y4pp.BackgroundImage = My.Resources.pt2
            x1y4panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x2y4panel = 1 And x2y4zl.Text < x1y4zr.Text Then
            x2y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y4panel = 2
        End If
        If players = False And x1y3panel = 1 And x1y3zu.Text < x1y4zo.Text Then
            x1y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x1y3panel = 2
        End If
        ' Toggling must come after the capture checks: if it came before the player 2 group, a
        ' player 1 move would also run that group and overwrite its own placement with player 2.
        If players = False Then
            players = True
        Else
            players = False
        End If
        ' karte and effect are reset before spielerwechsel is called, so spielerwechsel sees these
        ' values together with the already inverted players.
        karte = 0
        effect = True
        spielerwechsel()
    End Sub
    ''' <summary>
    ''' Column x2 sits between x1y4 and x3y4, so three neighbours are checked: x2y3 above, x1y4 on
    ''' the left and x3y4 on the right.
    ''' </summary>
    Public Sub evo17()

        x2y4pp.Visible = True
        x2y4picu.Visible = True
        x2y4pico.Visible = True
        x2y4zo.Visible = True
        x2y4zl.Visible = True
        x2y4zr.Visible = True
        x2y4zu.Visible = True
        x2y4pico.BackgroundImage = img
        x2y4zo.Text = zo
        x2y4zl.Text = zl
        x2y4zr.Text = zr
        x2y4zu.Text = zu
        If players = True Then
            x2y4pp.BackgroundImage = My.Resources.pt1
            x2y4panel = 1
            cp1.Text = cp1.Text + 1
        End If
        If players = True And x2y3panel = 2 And x2y3zu.Text < x2y4zo.Text Then
            x2y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y3panel = 1
        End If
        ' Left neighbour: its zr faces this card's zl. Example: players True, x1y4panel = 2,
        ' x1y4zr "4", x2y4zl "6" gives "4" < "6", so x1y4 becomes player 1's.
        If players = True And x1y4panel = 2 And x1y4zr.Text < x2y4zl.Text Then
            x1y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x1y4panel = 1
        End If
        ' Each flip adds one to one counter and takes one from the other, so the sum of cp1 and
        ' cp2 grows by exactly one per call, from the placed card alone.
        If players = True And x3y4panel = 2 And x3y4zl.Text < x2y4zr.Text Then
            x3y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y4panel = 1
        End If
        ' Player 2 branch: same three neighbours, but a neighbour is taken only if its panel is 1.
        If players = False Then
            x2y4pp.BackgroundImage = My.Resources.pt2
            x2y4panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x2y3panel = 1 And x2y3zu.Text < x2y4zo.Text Then
            x2y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y3panel = 2
        End If
        If players = False And x1y4panel = 1 And x1y4zr.Text < x2y4zl.Text Then
            x1y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x1y4panel = 2
        End If
        If players = False And x3y4panel = 1 And x3y4zl.Text < x2y4zr.Text Then
            x3y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y4panel = 2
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
    ''' Column x3, checked against x3y3 above, x2y4 on the left and x4y4 on the right.
    ''' </summary>
    Public Sub evo18()

        x3y4pp.Visible = True
        x3y4picu.Visible = True
        x3y4pico.Visible = True
        x3y4zo.Visible = True
        x3y4zl.Visible = True
        x3y4zr.Visible = True
        x3y4zu.Visible = True
        x3y4pico.BackgroundImage = img
        x3y4zo.Text = zo
        x3y4zl.Text = zl
        x3y4zr.Text = zr
        x3y4zu.Text = zu
        If players = True Then
            x3y4pp.BackgroundImage = My.Resources.pt1
            x3y4panel = 1
            cp1.Text = cp1.Text + 1
        End If
        If players = True And x3y3panel = 2 And x3y3zu.Text < x3y4zo.Text Then
            x3y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y3panel = 1
        End If
        ' An equal facing value never flips, since the test is a strict <; both cards then keep
        ' their owners.
        If players = True And x2y4panel = 2 And x2y4zr.Text < x3y4zl.Text Then
            x2y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y4panel = 1
        End If
        If players = True And x4y4panel = 2 And x4y4zl.Text < x3y4zr.Text Then
            x4y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y4panel = 1
        End If
        If players = False Then
            x3y4pp.BackgroundImage = My.Resources.pt2
            x3y4panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x3y3panel = 1 And x3y3zu.Text < x3y4zo.Text Then
            x3y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y3panel = 2
        End If
        If players = False And x2y4panel = 1 And x2y4zr.Text < x3y4zl.Text Then
            x2y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y4panel = 2
        End If
        If players = False And x4y4panel = 1 And x4y4zl.Text < x3y4zr.Text Then
            x4y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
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
    ''' Column x4; its right neighbour is x5y4, the last column handled in these methods.
    ''' </summary>
    Public Sub evo19()

        x4y4pp.Visible = True
        x4y4picu.Visible = True
        x4y4pico.Visible = True
        x4y4zo.Visible = True
        x4y4zl.Visible = True
        x4y4zr.Visible = True
        x4y4zu.Visible = True
        x4y4pico.BackgroundImage = img
        x4y4zo.Text = zo
        x4y4zl.Text = zl
        x4y4zr.Text = zr
        x4y4zu.Text = zu
        If players = True Then
            x4y4pp.BackgroundImage = My.Resources.pt1
            x4y4panel = 1
            cp1.Text = cp1.Text + 1
        End If
        If players = True And x4y3panel = 2 And x4y3zu.Text < x4y4zo.Text Then
            x4y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y3panel = 1
        End If
        If players = True And x3y4panel = 2 And x3y4zr.Text < x4y4zl.Text Then
            x3y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y4panel = 1
        End If
        ' Only the panel field is tested, not whether x5y4 is visible, so whether x5y4 can be
        ' flipped here depends on x5y4panel alone.
        If players = True And x5y4panel = 2 And x5y4zl.Text < x4y4zr.Text Then
            x5y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x5y4panel = 1
        End If
        If players = False Then
            x4y4pp.BackgroundImage = My.Resources.pt2
            x4y4panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x4y3panel = 1 And x4y3zu.Text < x4y4zo.Text Then
            x4y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x4y3panel = 2
        End If
        If players = False And x3y4panel = 1 And x3y4zr.Text < x4y4zl.Text Then
            x3y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y4panel = 2
        End If
        If players = False And x5y4panel = 1 And x5y4zl.Text < x4y4zr.Text Then
            x5y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x5y4panel = 2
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
    ''' Column x5 has no right neighbour, so only x5y3 above and x4y4 on the left are checked.
    ''' </summary>
    Public Sub evo20()

        x5y4pp.Visible = True
        x5y4picu.Visible = True
        x5y4pico.Visible = True
        x5y4zo.Visible = True
        x5y4zl.Visible = True
        x5y4zr.Visible = True
        x5y4zu.Visible = True
        x5y4pico.BackgroundImage = img
        x5y4zo.Text = zo
        x5y4zl.Text = zl
        x5y4zr.Text = zr
        x5y4zu.Text = zu
        If players = True Then
            x5y4pp.BackgroundImage = My.Resources.pt1
            x5y4panel = 1
            cp1.Text = cp1.Text + 1
        End If
        If players = True And x5y3panel = 2 And x5y3zu.Text < x5y4zo.Text Then
            x5y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x5y3panel = 1
        End If
        ' x4y4zr is the edge facing this card's zl.
        If players = True And x4y4panel = 2 And x4y4zr.Text < x5y4zl.Text Then
            x4y4pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y4panel = 1
        End If
        If players = False Then
            x5y4pp.BackgroundImage = My.Resources.pt2
            x5y4panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x5y3panel = 1 And x5y3zu.Text < x5y4zo.Text Then
            x5y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x5y3panel = 2
        End If
        If players = False And x4y4panel = 1 And x4y4zr.Text < x5y4zl.Text Then
            x4y4pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x4y4panel = 2
        End If
        If players = False Then
            players = True
        Else
            players = False
        End If
        karte = 0
        effect = True
        ' spielerwechsel runs last, after this cell and any captured neighbours have their images,
        ' panel fields and counters fully updated.
        spielerwechsel()
    End Sub
End Class
