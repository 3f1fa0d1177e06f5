' Drives the Borgmixes map game through its own forms as a player would. Each test opens the main
' menu, presses one of its start buttons through MixStarten, and checks the Map1 form that appears
' by its labels, buttons and panels. Warten from Hilfen lets the map's timers run for the loading
' panel and the gold image. Forms come from the project's shared default instances, so a disposed
' form is replaced by a new one on the next read. Dispose closes the current map so each test
' starts from a fresh one.
Imports _1._1._100._21

''' <summary>
''' 001_1110021: the main menu starts a mix, and Map1 plays it.
''' </summary>
Public Class BorgmixesTests
    Implements IDisposable

    ''' <summary>
    ''' Default-instance collection of the game project; reading a form property after that form was
    ''' disposed yields a new instance, which the reset and menu tests rely on.
    ''' </summary>
    Private ReadOnly formen = _1._1._100._21.My.MyProject.Forms

    ''' <summary>Starts a mix from the main menu as a player does, and returns the map it opens.</summary>
    Private Function MixStarten(ByVal knopf As Func(Of hauptmenu, Button)) As Map1
        Dim menu As hauptmenu = formen.hauptmenu
        menu.Show()
        knopf(menu).PerformClick()
        ' Starting a mix closes the menu, so a later read of formen.hauptmenu gets a new menu
        ' rather than this one.
        Assert.True(menu.IsDisposed)
        Return formen.Map1
    End Function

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
        ' Panel1 covers the map at start and is hidden by a timer; Warten pumps events for up to
        ' five seconds until it is.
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
        ' 240 starting life minus eight hits of 29 (232) leaves 8, so the game is not lost yet.
        Assert.Equal("8/240", karte.Label10.Text)
        Assert.False(karte.Label16.Visible)
        Assert.True(karte.Panel3.Enabled)
        ' The ninth hit of 29 would take life below zero: the loss label shows and Panel3 is
        ' disabled.
        karte.monknopf17.PerformClick()
        Assert.True(karte.Label16.Visible)
        Assert.False(karte.Panel3.Enabled)
    End Sub

    <Fact>
    Public Sub MonsterToetenBringtGoldUndScore()
        Dim karte = MixStarten(Function(m) m.Button1)
        ' Monster 2 of MIX1: 2 hit points, attack 25 against armour 4, gold 52.
        karte.monknopf2.PerformClick()
        ' Attack 1 against 2 hit points leaves 1, so the monster stays on the map.
        Assert.Equal("1/2 Ang: 25", karte.mal2.Text)
        Assert.True(karte.monknopf2.Visible)
        karte.monknopf2.PerformClick()
        Assert.False(karte.monknopf2.Visible)
        Assert.True(karte.gal2.Visible)
        ' The kill gives 50 + 52 = 102 gold and a score of 52, and two strikes of 25 - 4 = 21 take
        ' life from 240 to 198; Label15 reads 2 after the two clicks.
        Assert.Equal("x 102", karte.Label3.Text)
        Assert.Equal("52", karte.Label11.Text)
        Assert.Equal("198/240", karte.Label10.Text)
        Assert.Equal("2", karte.Label15.Text)
        ' The gold image gal2 appears at the kill and is hidden again by a timer.
        Warten(Function() Not karte.gal2.Visible)
        Assert.False(karte.gal2.Visible)
    End Sub

    <Fact>
    Public Sub LadenHeiltKauftScoreUndStaerke()
        Dim karte = MixStarten(Function(m) m.Button3)
        karte.monknopf2.PerformClick()
        ' One strike from MIX3's monster 2 costs 26 life.
        Assert.Equal("214/240", karte.Label10.Text)
        karte.Button5.PerformClick()
        Assert.Equal("240/240", karte.Label10.Text)
        Assert.Equal("x 0", karte.Label3.Text)
        ' Healing restores full life and leaves no gold, and the life bar PictureBox2 is as wide
        ' as the life value.
        Assert.Equal(240, karte.PictureBox2.Width)
        ' Too little gold: neither heal nor upgrade changes anything.
        karte.Button5.PerformClick()
        karte.Button10.PerformClick()
        karte.Button9.PerformClick()
        Assert.Equal("x 0", karte.Label3.Text)
        Assert.Equal("1", karte.Label13.Text)
        Assert.Equal("4", karte.Label12.Text)
        ' MIX3's score purchase: +3 for 10 life.
        karte.Button6.PerformClick()
        Assert.Equal("3", karte.Label11.Text)
        Assert.Equal("230/240", karte.Label10.Text)
    End Sub

    <Fact>
    Public Sub AngriffUndRuestungKaufen()
        Dim karte = MixStarten(Function(m) m.Button2)
        ' MIX2: attack +1 for 50 gold, armour +2 for 20 gold; the game starts with 50 gold.
        karte.Button10.PerformClick()
        Assert.Equal("2", karte.Label13.Text)
        Assert.Equal("x 0", karte.Label3.Text)
        karte.monknopf2.PerformClick()
        ' With attack bought up to 2, MIX2's monster 2 drops from 4 to 2 hit points.
        Assert.Equal("2/4 Ang: 20", karte.mal2.Text)
        karte.monknopf2.PerformClick()
        ' The second hit kills it for 52 gold, so the 20-gold armour purchase leaves 32 and raises
        ' armour from 4 to 6.
        karte.Button9.PerformClick()
        Assert.Equal("6", karte.Label12.Text)
        Assert.Equal("x 32", karte.Label3.Text)
    End Sub

    <Fact>
    Public Sub RundeBeendenZeigtDieAbrechnung()
        Dim karte = MixStarten(Function(m) m.Button1)
        karte.monknopf2.PerformClick()
        karte.monknopf2.PerformClick()
        ' Same state as in MonsterToetenBringtGoldUndScore: 10200000 for gold, 3960000 for life,
        ' 243 * 9 = 2187 times 52 is 113724, plus the score 52 totals 14273776.
        karte.Button7.PerformClick()
        Assert.True(karte.Panel10.Visible)
        Assert.Equal(New Size(1366, 768), karte.Panel10.Size)
        ' 52 + 102 * 100000 + 198 * 20000 + ((245 - 2) * 9) * 52
        Assert.EndsWith("TOTAL SCORE 14273776", karte.Label19.Text)
    End Sub

    <Fact>
    Public Sub ResetStartetDenselbenMixNeu()
        Dim karte = MixStarten(Function(m) m.Button4)
        karte.monknopf2.PerformClick()
        ' Button3 disposes this map and opens a new Map1 for the same mix at full life, without
        ' showing a menu.
        karte.Button3.PerformClick()
        Assert.True(karte.IsDisposed)
        Dim neu As Map1 = formen.Map1
        Assert.NotSame(karte, neu)
        Assert.True(neu.Visible)
        Assert.Equal("Map: Borgmixes Fels Borb Map2 - MIX1", neu.Label17.Text)
        Assert.Equal("240/240", neu.Label10.Text)
        Assert.DoesNotContain(Application.OpenForms.OfType(Of hauptmenu)(), Function(f) f.Visible)
    End Sub

    <Fact>
    Public Sub ZurueckZumHauptmenu()
        Dim karte = MixStarten(Function(m) m.Button1)
        ' Button2 disposes the map and shows the main menu again; the test closes the menu itself
        ' because Dispose only closes Map1.
        karte.Button2.PerformClick()
        Assert.True(karte.IsDisposed)
        Assert.True(formen.hauptmenu.Visible)
        formen.hauptmenu.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Reading Map1 here reaches the current default instance, so whichever map a test left
        ' open is closed.
        formen.Map1.Close()
    End Sub

End Class
