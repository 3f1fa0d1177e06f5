' Plays the two-player card game on the spiel form by clicks and checks hand cards, board squares,
' counts and turn text. The constructor opens it from Form1's first button, which shows spiel and
' closes Form1. Controls are found by composed names: hand card n of player p has picture pPmN,
' panel pPkN and side labels zo, zl, zr and zu before pPkN, while board squares are xXyY with pp
' as the target. Placing a card runs on a timer, so Legen and the tests wait with Warten until the
' hand card hides.
Imports fenrizo._0._1._2

''' <summary>
''' 003_fenrizo012: the card game spiel, started from Form1.
''' </summary>
Public Class KartenspielTests
    Implements IDisposable

    Private ReadOnly formen = fenrizo._0._1._2.My.MyProject.Forms
    Private ReadOnly spielform As spiel

    Public Sub New()
        Dim start As Form1 = formen.Form1
        start.Show()
        start.Button1.PerformClick()
        spielform = formen.spiel
    End Sub

    Private Function Teil(ByVal name As String) As Control
        ' Searches nested containers too; Single throws if the name matches no control or more
        ' than one.
        Return spielform.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Chooses hand card n of player p by its picture and puts it on the square.</summary>
    Private Sub Legen(ByVal p As Integer, ByVal n As Integer, ByVal feld As String)
        Klick(Teil("p" & p & "m" & n))
        Klick(Teil(feld & "pp"))
        ' The placed card's hand panel hides only once the form's timer has run, so the next move
        ' must wait for it.
        Warten(Function() Not Teil("p" & p & "k" & n).Visible)
    End Sub

    <Fact>
    Public Sub AusteilenFuelltBeideHaende()
        Assert.True(spielform.Visible)
        For p = 1 To 2
            For n = 1 To 10
                Assert.NotNull(CType(Teil("p" & p & "m" & n), PictureBox).BackgroundImage)
                For Each seite In {"zo", "zl", "zr", "zu"}
                    ' Each of the four side values on every dealt card lies between 0 and 9.
                    Assert.InRange(CInt(Teil(seite & "p" & p & "k" & n).Text), 0, 9)
                Next
            Next
        Next
        Assert.Equal("Player 1 ist am Zug", spielform.Label7.Text)
    End Sub

    <Fact>
    Public Sub KarteLegenBelegtDasFeldUndGibtDenZugWeiter()
        Klick(spielform.zop1k2)
        Assert.Equal(Color.White, spielform.p1k2.BackColor)
        ' Choosing another card turns the previously chosen one back to Turquoise and marks the
        ' new one White.
        Klick(spielform.pp1m1)
        Assert.Equal(Color.Turquoise, spielform.p1k2.BackColor)
        Assert.Equal(Color.White, spielform.p1k1.BackColor)
        Klick(spielform.x3y2pp)
        Warten(Function() Not spielform.p1k1.Visible)
        Assert.False(spielform.p1k1.Visible)
        Assert.True(spielform.x3y2zo.Visible)
        Assert.Equal(spielform.zop1k1.Text, spielform.x3y2zo.Text)
        ' cp1 counts the squares player 1 holds.
        Assert.Equal("1", spielform.cp1.Text)
        Assert.Equal("Player 2 ist am Zug", spielform.Label7.Text)
        Assert.Equal(Cursors.Hand, spielform.p2m1.Cursor)
        ' Player 1's cards no longer answer, and a taken square takes no second card.
        Klick(spielform.p1m3)
        Assert.Equal(Color.Turquoise, spielform.p1k3.BackColor)
        Klick(spielform.p2m1)
        Klick(spielform.x3y2pp)
        ' The taken square starts no placing timer and leaves both counts unchanged.
        Assert.False(spielform.Timer11.Enabled)
        Assert.Equal("1", spielform.cp1.Text)
        Assert.Equal("0", spielform.cp2.Text)
    End Sub

    <Fact>
    Public Sub HoehererRandErobertDasNachbarfeld()
        ' Fixed edges: player 1's card shows 1 on its right and player 2's card 9 on its left, so
        ' placing at x2y1 beside x1y1 takes player 1's square, giving counts 0 and 2.
        spielform.zrp1k1.Text = "1"
        spielform.zlp2k1.Text = "9"
        Legen(1, 1, "x1y1")
        Legen(2, 1, "x2y1")
        Assert.Equal("0", spielform.cp1.Text)
        Assert.Equal("2", spielform.cp2.Text)
    End Sub

    <Fact>
    Public Sub FeldOhneGewaehlteKarteTutNichts()
        Klick(spielform.x3y3pp)
        Application.DoEvents()
        Assert.False(spielform.x3y3zo.Visible)
        Assert.Equal("0", spielform.cp1.Text)
        Assert.Equal("Player 1 ist am Zug", spielform.Label7.Text)
    End Sub

    <Fact>
    Public Sub NachZwanzigFeldernIstResetFrei()
        Dim n = 0
        For y = 1 To 4
            For x = 1 To 5
                Assert.False(spielform.Button4.Enabled)
                ' Even n gives player 1 and odd n player 2, and n \ 2 + 1 picks cards 1 to 10, so
                ' n = 19 is player 2's card 10 and the 5 by 4 board uses all twenty cards.
                Legen(If(n Mod 2 = 0, 1, 2), n \ 2 + 1, "x" & x & "y" & y)
                n += 1
            Next
        Next
        Assert.Equal(20, CInt(spielform.cp1.Text) + CInt(spielform.cp2.Text))
        ' Button4 is enabled only after the last square; it then disposes spiel and shows Form1
        ' again.
        Assert.True(spielform.Button4.Enabled)
        spielform.Button4.PerformClick()
        Assert.True(spielform.IsDisposed)
        Assert.True(formen.Form1.Visible)
    End Sub

    <Fact>
    Public Sub TafelnUndBeenden()
        ' Button5 opens Panel3, Button6 moves on to Panel16, Button8 and Button7 close them, and
        ' Button1 closes the game.
        spielform.Button5.PerformClick()
        Assert.True(spielform.Panel3.Visible)
        spielform.Button6.PerformClick()
        Assert.False(spielform.Panel3.Visible)
        Assert.True(spielform.Panel16.Visible)
        spielform.Button8.PerformClick()
        Assert.False(spielform.Panel16.Visible)
        spielform.Button5.PerformClick()
        spielform.Button7.PerformClick()
        Assert.False(spielform.Panel3.Visible)
        spielform.Button1.PerformClick()
        Assert.True(spielform.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        spielform.Close()
        ' Closes the current Form1 instance as well, including one shown again by Button4.
        formen.Form1.Close()
    End Sub

End Class
