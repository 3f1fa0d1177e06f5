' Places a card on one board cell per method, named for the cell's x/y position, and resolves
' captures against whichever orthogonal neighbours that cell has. Each method reads the pending
' card from the shared fields img, zo, zl, zr and zu and claims the cell for the side chosen by
' players. It then flips each adjacent opponent cell whose facing value is lower than the new
' card's value on that side, moving one point between the counters cp1 and cp2 per flip. Ownership
' is kept in the xNyMpanel fields (1 or 2) and shown by the pt1/pt2 images on the xNyMpp controls.
' Afterwards each method toggles players, resets karte to 0, sets effect to True and calls
' spielerwechsel, so the card fields must be filled before the call.
Partial Public Class spiel
    Inherits System.Windows.Forms.Form

#Region "Evos"
    ''' <summary>
    ''' Cell x4y1 is in the top row, so only its left (x3y1), right (x5y1) and lower (x4y2)
    ''' neighbours are checked.
    ''' </summary>
    Public Sub evo4()
        x4y1pp.Visible = True
        x4y1picu.Visible = True
        x4y1pico.Visible = True
        x4y1zo.Visible = True
        x4y1zl.Visible = True
        x4y1zr.Visible = True
        x4y1zu.Visible = True
        ' Copies the pending card into the cell, and later placements on neighbouring cells
        ' compare against these values.
        x4y1pico.BackgroundImage = img
        x4y1zo.Text = zo
        x4y1zl.Text = zl
        x4y1zr.Text = zr
        x4y1zu.Text = zu
        ' Only one of the True and False groups runs per call, because players does not change
        ' until both groups are done.
        If players = True Then
            x4y1pp.BackgroundImage = My.Resources.pt1
            x4y1panel = 1
            ' cp1.Text holds a number as text: the late-bound + converts it to a number, adds one
            ' and writes the result back as text, so a non-numeric value fails at run time.
            cp1.Text = cp1.Text + 1
        End If
        ' A capture needs the neighbour to belong to side 2 and its facing zr to compare lower
        ' than this card's zl. For example, "4" against "7" flips x3y1 to side 1, raising cp1 by
        ' one and lowering cp2 by one, so the total is unchanged. The comparison is between
        ' strings, so it goes character by character rather than numerically.
        If players = True And x3y1panel = 2 And x3y1zr.Text < x4y1zl.Text Then
            x3y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y1panel = 1
        End If
        If players = True And x5y1panel = 2 And x5y1zl.Text < x4y1zr.Text Then
            x5y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x5y1panel = 1
        End If
        ' The lower neighbour's zo faces this card's zu.
        If players = True And x4y2panel = 2 And x4y2zo.Text < x4y1zu.Text Then
            x4y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y2panel = 1
        End If
        ' Mirrors the block above for side 2: the cell is claimed with pt2 and counted in cp2.
        If players = False Then
            x4y1pp.BackgroundImage = My.Resources.pt2
            x4y1panel = 2
            cp2.Text = cp2.Text + 1
        End If
        ' A cell whose panel is neither 1 nor 2 matches no capture condition, so such neighbours
        ' are never flipped.
        If players = False And x3y1panel = 1 And x3y1zr.Text < x4y1zl.Text Then
            x3y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y1panel = 2
        End If
        If players = False And x5y1panel = 1 And x5y1zl.Text < x4y1zr.Text Then
            x5y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x5y1panel = 2
        End If
        If players = False And x4y2panel = 1 And x4y2zo.Text < x4y1zu.Text Then
            x4y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x4y2panel = 2
        End If
        ' Toggled only after all captures, because toggling earlier would let the second group of
        ' checks run in the same call.
        If players = False Then
            players = True
        Else
            players = False
        End If
        ' Clearing karte and setting effect before spielerwechsel hands the turn over with no card
        ' pending.
        karte = 0
        effect = True
        spielerwechsel()
    End Sub
    ''' <summary>
    ''' Cell x5y1 is checked only against x4y1 on its left and x5y2 below.
    ''' </summary>
    Public Sub evo5()
        x5y1pp.Visible = True
        x5y1picu.Visible = True
        x5y1pico.Visible = True
        x5y1zo.Visible = True
        x5y1zl.Visible = True
        x5y1zr.Visible = True
        x5y1zu.Visible = True
        x5y1pico.BackgroundImage = img
        x5y1zo.Text = zo
        x5y1zl.Text = zl
        x5y1zr.Text = zr
        x5y1zu.Text = zu
        If players = True Then
            x5y1pp.BackgroundImage = My.Resources.pt1
            x5y1panel = 1
            cp1.Text = cp1.Text + 1
        End If
        ' Compares x4y1's zr with this card's zl, and ties do not flip because the test is
        ' strictly less than.
        If players = True And x4y1panel = 2 And x4y1zr.Text < x5y1zl.Text Then
            x4y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x4y1panel = 1
        End If
        If players = True And x5y2panel = 2 And x5y2zo.Text < x5y1zu.Text Then
            x5y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x5y2panel = 1
        End If
        If players = False Then
            x5y1pp.BackgroundImage = My.Resources.pt2
            x5y1panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x4y1panel = 1 And x4y1zr.Text < x5y1zl.Text Then
            x4y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x4y1panel = 2
        End If
        If players = False And x5y2panel = 1 And x5y2zo.Text < x5y1zu.Text Then
            x5y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x5y2panel = 2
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
    ''' Cell x1y2 is on the left edge, so it checks x1y1 above, x2y2 to the right and x1y3 below.
    ''' </summary>
    Public Sub evo6()
        x1y2pp.Visible = True
        x1y2picu.Visible = True
        x1y2pico.Visible = True
        x1y2zo.Visible = True
        x1y2zl.Visible = True
        x1y2zr.Visible = True
        x1y2zu.Visible = True
        x1y2pico.BackgroundImage = img
        x1y2zo.Text = zo
        x1y2zl.Text = zl
        x1y2zr.Text = zr
        x1y2zu.Text = zu
        If players = True Then
            x1y2pp.BackgroundImage = My.Resources.pt1
            x1y2panel = 1
            cp1.Text = cp1.Text + 1
        End If
        ' The upper neighbour's zu faces this card's zo.
        If players = True And x1y1panel = 2 And x1y1zu.Text < x1y2zo.Text Then
            x1y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x1y1panel = 1
        End If
        If players = True And x2y2panel = 2 And x2y2zl.Text < x1y2zr.Text Then
            x2y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y2panel = 1
        End If
        If players = True And x1y3panel = 2 And x1y3zo.Text < x1y2zu.Text Then
            x1y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x1y3panel = 1
        End If
        If players = False Then
            x1y2pp.BackgroundImage = My.Resources.pt2
            x1y2panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x1y1panel = 1 And x1y1zu.Text < x1y2zo.Text Then
            x1y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x1y1panel = 2
        End If
        If players = False And x2y2panel = 1 And x2y2zl.Text < x1y2zr.Text Then
            x2y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y2panel = 2
        End If
        If players = False And x1y3panel = 1 And x1y3zo.Text < x1y2zu.Text Then
            x1y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x1y3panel = 2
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
    ''' Cell x2y2 has all four neighbours, so one placement can capture up to four cells.
    ''' </summary>
    Public Sub evo7()
        x2y2pp.Visible = True
        x2y2picu.Visible = True
        x2y2pico.Visible = True
        x2y2zo.Visible = True
        x2y2zl.Visible = True
        x2y2zr.Visible = True
        x2y2zu.Visible = True
        x2y2pico.BackgroundImage = img
        x2y2zo.Text = zo
        x2y2zl.Text = zl
        x2y2zr.Text = zr
        x2y2zu.Text = zu
        If players = True Then
            x2y2pp.BackgroundImage = My.Resources.pt1
            x2y2panel = 1
            cp1.Text = cp1.Text + 1
        End If
        ' Every test involves the new cell and one neighbour. A neighbour flipped here is not
        ' re-checked against its own neighbours, so captures do not chain.
        If players = True And x2y1panel = 2 And x2y1zu.Text < x2y2zo.Text Then
            x2y1pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y1panel = 1
        End If
        If players = True And x1y2panel = 2 And x1y2zr.Text < x2y2zl.Text Then
            x1y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x1y2panel = 1
        End If
        If players = True And x3y2panel = 2 And x3y2zl.Text < x2y2zr.Text Then
            x3y2pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x3y2panel = 1
        End If
        If players = True And x2y3panel = 2 And x2y3zo.Text < x2y2zu.Text Then
            x2y3pp.BackgroundImage = My.Resources.pt1
            cp1.Text = cp1.Text + 1
            cp2.Text = cp2.Text - 1
            x2y3panel = 1
        End If
        If players = False Then
            x2y2pp.BackgroundImage = My.Resources.pt2
            x2y2panel = 2
            cp2.Text = cp2.Text + 1
        End If
        If players = False And x2y1panel = 1 And x2y1zu.Text < x2y2zo.Text Then
            x2y1pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y1panel = 2
        End If
        If players = False And x1y2panel = 1 And x1y2zr.Text < x2y2zl.Text Then
            x1y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x1y2panel = 2
        End If
        If players = False And x3y2panel = 1 And x3y2zl.Text < x2y2zr.Text Then
            x3y2pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x3y2panel = 2
        End If
        ' If all four captures happen for side 2, cp2 rises by five (one for the new cell and one
        ' per flipped neighbour) and cp1 falls by four.
        If players = False And x2y3panel = 1 And x2y3zo.Text < x2y2zu.Text Then
            x2y3pp.BackgroundImage = My.Resources.pt2
            cp1.Text = cp1.Text - 1
            cp2.Text = cp2.Text + 1
            x2y3panel = 2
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
#End Region

End Class
