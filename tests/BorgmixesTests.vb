Imports _1._1._100._21

''' <summary>
''' 001_1110021: the main menu starts a mix, and Map1 plays it.
''' </summary>
Public Class BorgmixesTests
    Implements IDisposable

    Private ReadOnly formen = _1._1._100._21.My.MyProject.Forms

    ''' <summary>Starts a mix from the main menu as a player does, and returns the map it opens.</summary>
    Private Function MixStarten(ByVal knopf As Func(Of hauptmenu, Button)) As Map1
        Dim menu As hauptmenu = formen.hauptmenu
        menu.Show()
        knopf(menu).PerformClick()
        Assert.True(menu.IsDisposed)
        Return formen.Map1
    End Function

    ''' <summary>Lets the form's timers run until the condition holds or five seconds pass.</summary>
    Private Shared Sub Warten(ByVal bedingung As Func(Of Boolean))
        Dim ende = Date.Now.AddSeconds(5)
        Do Until bedingung() OrElse Date.Now > ende
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    <Fact>
    Public Sub MenuStartetMix2MitSeinenPreisenUndMonstern()
        Dim karte = MixStarten(Function(m) m.Button2)
        Assert.True(karte.Visible)
        Assert.Equal("Map: Borgmixes Fels Borb Map1 - MIX2", karte.Label17.Text)
        Assert.Equal("+1   50 Gold", karte.Button10.Text)
        Assert.Equal("+2   20 Gold", karte.Button9.Text)
        Assert.Equal("5/5 Ang: 15", karte.mal1.Text)
        Assert.True(karte.monknopf1.Visible)
        Assert.True(karte.Panel1.Visible)
        Warten(Function() Not karte.Panel1.Visible)
        Assert.False(karte.Panel1.Visible)
        Assert.Equal("Lädt...", karte.Label1.Text)
    End Sub

    <Fact>
    Public Sub VerlorenErstWennKeinLebenMehrBleibt()
        Dim karte = MixStarten(Function(m) m.Button1)
        ' Monster 17 of MIX1 strikes back with 33 against armour 4: 29 life a click.
        For i = 1 To 8
            karte.monknopf17.PerformClick()
        Next
        Assert.Equal("8/240", karte.Label10.Text)
        Assert.False(karte.Label16.Visible)
        Assert.True(karte.Panel3.Enabled)
        karte.monknopf17.PerformClick()
        Assert.True(karte.Label16.Visible)
        Assert.False(karte.Panel3.Enabled)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        formen.Map1.Close()
    End Sub

End Class
