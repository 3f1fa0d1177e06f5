''' <summary>
''' Deals ten random monster cards into fixed numbered slots. Each slot is one image field plus four
''' integer stats (aoN, alN, arN, auN), filled by its own karteN routine. karten fills slots 1 to 10
''' in order. Every routine rolls 1 to 41 on a shared Random, maps the roll through the same ten
''' disjoint ranges to one resource image, then draws that monster's four stats from its own fixed
''' ranges. The slots start as Nothing and 0 until their routine runs, so callers must deal before
''' reading any slot, and calling karten again re-rolls every slot.
''' </summary>
Module Player2
    ''' <summary>
    ''' Image for slot 1, assigned only by karte1; it stays Nothing until karte1 has run once.
    ''' </summary>
    Public monster1 As Image
    ''' <summary>
    ''' Scratch roll shared by all ten karteN routines and overwritten at the start of each; its
    ''' value only has meaning inside the routine that just set it.
    ''' </summary>
    Dim monzahl As Integer
    ''' <summary>
    ''' ao1, al1, ar1 and au1 are the four stats of slot 1; across all ten monster ranges below, any
    ''' one of them lands between 0 and 9.
    ''' </summary>
    Public ao1 As Integer
    Public al1 As Integer
    Public ar1 As Integer
    Public au1 As Integer
    ''' <summary>
    ''' One Random for the whole module, so all cards draw from a single sequence; each card's
    ''' values depend on how many draws earlier cards consumed.
    ''' </summary>
    Dim ran As New Random
    ''' <summary>
    ''' Deals in fixed order 1 to 10; each karteN makes five draws (one roll, four stats), except
    ''' karte1, which makes six.
    ''' </summary>
    Public Sub karten()
        Call karte1()
        Call karte2()
        Call karte3()
        Call karte4()
        Call karte5()
        Call karte6()
        Call karte7()
        Call karte8()
        Call karte9()
        Call karte10()
    End Sub
    ''' <summary>
    ''' Picks the monster for slot 1 and its stats; uses the same ten-range table as every other
    ''' karteN, but writes only the slot-1 fields.
    ''' </summary>
    Public Sub karte1()
        monzahl = ran.Next(1, 42)
        ' ran.Next(1, 42) excludes its upper bound, so the roll is 1 to 41; the If blocks below
        ' test the value assigned on this line.
        monzahl = ran.Next(1, 42)
        ' Only roll 1 falls in this range, a 1 in 41 chance (about 2.4%), the rarest outcome along
        ' with roll 32.
        If monzahl > 0 And monzahl < 2 Then
            monster1 = My.Resources.borg1
            ' Next(3, 7) yields 3, 4, 5 or 6; au1 from Next(5, 9) yields 5 to 8, the highest floor
            ' of any stat in the mouse-to-bob group.
            ao1 = ran.Next(3, 7)
            al1 = ran.Next(3, 6)
            ar1 = ran.Next(3, 6)
            au1 = ran.Next(5, 9)
        End If
        ' Rolls 2 to 7 give six values, so 6/41 (about 14.6%); this monster's stats are the
        ' lowest, summing only 2 to 7 in total.
        If monzahl > 1 And monzahl < 8 Then
            monster1 = My.Resources.mouse111
            ao1 = ran.Next(0, 2)
            al1 = ran.Next(1, 3)
            ar1 = ran.Next(1, 4)
            au1 = ran.Next(0, 2)
        End If
        ' Rolls 8 to 14 give seven values (7/41, about 17.1%), tied with bast11 as the most common
        ' result; ao1, al1 and ar1 are each 1 or 2.
        If monzahl > 7 And monzahl < 15 Then
            monster1 = My.Resources.flutch1111
            ao1 = ran.Next(1, 3)
            al1 = ran.Next(1, 3)
            ar1 = ran.Next(1, 3)
            au1 = ran.Next(0, 3)
        End If
        ' Rolls 15 to 18 give 4/41; the three stats from Next(1, 7) span 1 to 6, the widest spread
        ' in the table.
        If monzahl > 14 And monzahl < 19 Then
            monster1 = My.Resources.bob11
            ao1 = ran.Next(1, 7)
            al1 = ran.Next(1, 7)
            ar1 = ran.Next(1, 7)
            au1 = ran.Next(0, 5)
        End If
        ' Rolls 19 to 22 give 4/41; for example, roll 20 passes 20 > 18 and 20 < 23, so only this
        ' block runs.
        If monzahl > 18 And monzahl < 23 Then
            monster1 = My.Resources.kup11
            ao1 = ran.Next(1, 4)
            al1 = ran.Next(3, 6)
            ar1 = ran.Next(3, 6)
            au1 = ran.Next(2, 4)
        End If
        ' Rolls 23 and 24 only, 2/41 (about 4.9%).
        If monzahl > 22 And monzahl < 25 Then
            monster1 = My.Resources.spob11
            ao1 = ran.Next(3, 5)
            al1 = ran.Next(3, 7)
            ar1 = ran.Next(2, 4)
            au1 = ran.Next(3, 6)
        End If
        ' Rolls 25 to 31 give 7/41; this is the only monster whose first three stats can all be 0.
        If monzahl > 24 And monzahl < 32 Then
            monster1 = My.Resources.bast11
            ao1 = ran.Next(0, 3)
            al1 = ran.Next(0, 4)
            ar1 = ran.Next(0, 4)
            au1 = ran.Next(1, 4)
        End If
        ' Only roll 32 matches (1/41); its stats sum to 17 to 30 (ao 5-9, al 4-7, ar 5-8, au 3-6),
        ' the strongest result.
        If monzahl > 31 And monzahl < 33 Then
            monster1 = My.Resources.exo11
            ao1 = ran.Next(5, 10)
            al1 = ran.Next(4, 8)
            ar1 = ran.Next(5, 9)
            au1 = ran.Next(3, 7)
        End If
        ' Rolls 33 to 37 give 5/41; all four stats come from Next(3, 6), so each is 3, 4 or 5.
        If monzahl > 32 And monzahl < 38 Then
            monster1 = My.Resources.mox22
            ao1 = ran.Next(3, 6)
            al1 = ran.Next(3, 6)
            ar1 = ran.Next(3, 6)
            au1 = ran.Next(3, 6)
        End If
        ' Rolls 38 to 41 give 4/41; the upper test < 42 matches Next's exclusive bound, so roll 41
        ' is still caught here.
        If monzahl > 37 And monzahl < 42 Then
            monster1 = My.Resources.te11
            ' ao1 is always 6 or 7 here, while al1 and au1 stay 0 or 1.
            ao1 = ran.Next(6, 8)
            al1 = ran.Next(0, 2)
            ar1 = ran.Next(1, 4)
            au1 = ran.Next(0, 2)
        End If
    End Sub
    ''' <summary>
    ''' Slot 2 fields, same layout as slot 1, written only by karte2.
    ''' </summary>
    Public monster2 As Image
    Public ao2 As Integer
    Public al2 As Integer
    Public ar2 As Integer
    Public au2 As Integer
    ''' <summary>
    ''' Same table as karte1. The ranges are disjoint and together cover 1 to 41, so exactly one of
    ''' the separate If blocks runs and all five slot-2 fields are overwritten on every call.
    ''' </summary>
    Public Sub karte2()
        ' A single draw here decides the monster; the four stat draws that follow come from the
        ' same shared Random.
        monzahl = ran.Next(1, 42)
        ' All ten Ifs are tested, not ElseIf; VB's And evaluates both comparisons, which is
        ' harmless here because both are plain integer tests.
        If monzahl > 0 And monzahl < 2 Then
            monster2 = My.Resources.borg1
            ao2 = ran.Next(3, 7)
            al2 = ran.Next(3, 6)
            ar2 = ran.Next(3, 6)
            au2 = ran.Next(5, 9)
        End If
        If monzahl > 1 And monzahl < 8 Then
            monster2 = My.Resources.mouse111
            ao2 = ran.Next(0, 2)
            al2 = ran.Next(1, 3)
            ar2 = ran.Next(1, 4)
            au2 = ran.Next(0, 2)
        End If
        If monzahl > 7 And monzahl < 15 Then
            monster2 = My.Resources.flutch1111
            ao2 = ran.Next(1, 3)
            al2 = ran.Next(1, 3)
            ar2 = ran.Next(1, 3)
            au2 = ran.Next(0, 3)
        End If
        ' Example: a roll of 16 selects bob11, and the next three draws each give 1 to 6 for ao2,
        ' al2 and ar2, then 0 to 4 for au2.
        If monzahl > 14 And monzahl < 19 Then
            monster2 = My.Resources.bob11
            ao2 = ran.Next(1, 7)
            al2 = ran.Next(1, 7)
            ar2 = ran.Next(1, 7)
            au2 = ran.Next(0, 5)
        End If
        If monzahl > 18 And monzahl < 23 Then
            monster2 = My.Resources.kup11
            ao2 = ran.Next(1, 4)
            al2 = ran.Next(3, 6)
            ar2 = ran.Next(3, 6)
            au2 = ran.Next(2, 4)
        End If
        If monzahl > 22 And monzahl < 25 Then
            monster2 = My.Resources.spob11
            ao2 = ran.Next(3, 5)
            al2 = ran.Next(3, 7)
            ar2 = ran.Next(2, 4)
            au2 = ran.Next(3, 6)
        End If
        If monzahl > 24 And monzahl < 32 Then
            monster2 = My.Resources.bast11
            ao2 = ran.Next(0, 3)
            al2 = ran.Next(0, 4)
            ar2 = ran.Next(0, 4)
            au2 = ran.Next(1, 4)
        End If
        If monzahl > 31 And monzahl < 33 Then
            monster2 = My.Resources.exo11
            ao2 = ran.Next(5, 10)
            al2 = ran.Next(4, 8)
            ar2 = ran.Next(5, 9)
            au2 = ran.Next(3, 7)
        End If
        If monzahl > 32 And monzahl < 38 Then
            monster2 = My.Resources.mox22
            ao2 = ran.Next(3, 6)
            al2 = ran.Next(3, 6)
            ar2 = ran.Next(3, 6)
            au2 = ran.Next(3, 6)
        End If
        ' The last range closes the table; with no Else, a roll outside every range would leave
        ' the slot's previous values in place.
        If monzahl > 37 And monzahl < 42 Then
            monster2 = My.Resources.te11
            ao2 = ran.Next(6, 8)
            al2 = ran.Next(0, 2)
            ar2 = ran.Next(1, 4)
            au2 = ran.Next(0, 2)
        End If
    End Sub
    ''' <summary>
    ''' Slot 3 fields; before karte3 first runs, monster3 is Nothing and the stats are 0.
    ''' </summary>
    Public monster3 As Image
    Public ao3 As Integer
    Public al3 As Integer
    Public ar3 As Integer
    Public au3 As Integer
    ''' <summary>
    ''' The table is repeated verbatim in all ten routines, so any change to a range edge or stat
    ''' bound must be made in each copy to keep the cards dealt alike.
    ''' </summary>
    Public Sub karte3()
        ' The ranges must stay contiguous from 1 to 41; a gap would let a roll skip every If and
        ' keep the last dealt card, or Nothing and zeros on a first call.
        monzahl = ran.Next(1, 42)
        If monzahl > 0 And monzahl < 2 Then
            monster3 = My.Resources.borg1
            ao3 = ran.Next(3, 7)
            al3 = ran.Next(3, 6)
            ar3 = ran.Next(3, 6)
            au3 = ran.Next(5, 9)
        End If
        If monzahl > 1 And monzahl < 8 Then
            monster3 = My.Resources.mouse111
            ao3 = ran.Next(0, 2)
            al3 = ran.Next(1, 3)
            ar3 = ran.Next(1, 4)
            au3 = ran.Next(0, 2)
        End If
        If monzahl > 7 And monzahl < 15 Then
            monster3 = My.Resources.flutch1111
            ao3 = ran.Next(1, 3)
            al3 = ran.Next(1, 3)
            ar3 = ran.Next(1, 3)
            au3 = ran.Next(0, 3)
        End If
        ' bob11's ranges (1 to 6 for three stats) give it the same 4/41 chance as kup11 but a
        ' wider stat spread.
        If monzahl > 14 And monzahl < 19 Then
            monster3 = My.Resources.bob11
            ao3 = ran.Next(1, 7)
            al3 = ran.Next(1, 7)
            ar3 = ran.Next(1, 7)
            au3 = ran.Next(0, 5)
        End If
        If monzahl > 18 And monzahl < 23 Then
            monster3 = My.Resources.kup11
            ao3 = ran.Next(1, 4)
            al3 = ran.Next(3, 6)
            ar3 = ran.Next(3, 6)
            au3 = ran.Next(2, 4)
        End If
        If monzahl > 22 And monzahl < 25 Then
            monster3 = My.Resources.spob11
            ao3 = ran.Next(3, 5)
            al3 = ran.Next(3, 7)
            ar3 = ran.Next(2, 4)
            au3 = ran.Next(3, 6)
        End If
        If monzahl > 24 And monzahl < 32 Then
            monster3 = My.Resources.bast11
            ao3 = ran.Next(0, 3)
            al3 = ran.Next(0, 4)
            ar3 = ran.Next(0, 4)
            au3 = ran.Next(1, 4)
        End If
        If monzahl > 31 And monzahl < 33 Then
            monster3 = My.Resources.exo11
            ao3 = ran.Next(5, 10)
            al3 = ran.Next(4, 8)
            ar3 = ran.Next(5, 9)
            au3 = ran.Next(3, 7)
        End If
        If monzahl > 32 And monzahl < 38 Then
            monster3 = My.Resources.mox22
            ao3 = ran.Next(3, 6)
            al3 = ran.Next(3, 6)
            ar3 = ran.Next(3, 6)
            au3 = ran.Next(3, 6)
        End If
        If monzahl > 37 And monzahl < 42 Then
            monster3 = My.Resources.te11
            ao3 = ran.Next(6, 8)
            al3 = ran.Next(0, 2)
            ar3 = ran.Next(1, 4)
            au3 = ran.Next(0, 2)
        End If
    End Sub

    ''' <summary>
    ''' Slot 4 fields, written only by karte4.
    ''' </summary>
    Public monster4 As Image
    Public ao4 As Integer
    Public al4 As Integer
    Public ar4 As Integer
    Public au4 As Integer
    ''' <summary>
    ''' Draw order inside each routine is fixed: roll, then ao, al, ar, au. Reordering the draws
    ''' changes every later card's values for the same Random sequence.
    ''' </summary>
    Public Sub karte4()
        ' Roll 1 to 41; the monster chances are 1, 6, 7, 4, 4, 2, 7, 1, 5 and 4 out of 41, in
        ' table order.
        monzahl = ran.Next(1, 42)
        If monzahl > 0 And monzahl < 2 Then
            monster4 = My.Resources.borg1
            ao4 = ran.Next(3, 7)
            al4 = ran.Next(3, 6)
            ar4 = ran.Next(3, 6)
            au4 = ran.Next(5, 9)
        End If
        If monzahl > 1 And monzahl < 8 Then
            monster4 = My.Resources.mouse111
            ao4 = ran.Next(0, 2)
            al4 = ran.Next(1, 3)
            ar4 = ran.Next(1, 4)
            au4 = ran.Next(0, 2)
        End If
        If monzahl > 7 And monzahl < 15 Then
            monster4 = My.Resources.flutch1111
            ao4 = ran.Next(1, 3)
            al4 = ran.Next(1, 3)
            ar4 = ran.Next(1, 3)
            au4 = ran.Next(0, 3)
        End If
        If monzahl > 14 And monzahl < 19 Then
            monster4 = My.Resources.bob11
            ao4 = ran.Next(1, 7)
            al4 = ran.Next(1, 7)
            ar4 = ran.Next(1, 7)
            au4 = ran.Next(0, 5)
        End If
        If monzahl > 18 And monzahl < 23 Then
            monster4 = My.Resources.kup11
            ao4 = ran.Next(1, 4)
            al4 = ran.Next(3, 6)
            ar4 = ran.Next(3, 6)
            au4 = ran.Next(2, 4)
        End If
        If monzahl > 22 And monzahl < 25 Then
            monster4 = My.Resources.spob11
            ao4 = ran.Next(3, 5)
            al4 = ran.Next(3, 7)
            ar4 = ran.Next(2, 4)
            au4 = ran.Next(3, 6)
        End If
        If monzahl > 24 And monzahl < 32 Then
            monster4 = My.Resources.bast11
            ao4 = ran.Next(0, 3)
            al4 = ran.Next(0, 4)
            ar4 = ran.Next(0, 4)
            au4 = ran.Next(1, 4)
        End If
        ' Roll 32 only; ao4 from Next(5, 10) can reach 9, the single largest stat value any card
        ' can get.
        If monzahl > 31 And monzahl < 33 Then
            monster4 = My.Resources.exo11
            ao4 = ran.Next(5, 10)
            al4 = ran.Next(4, 8)
            ar4 = ran.Next(5, 9)
            au4 = ran.Next(3, 7)
        End If
        If monzahl > 32 And monzahl < 38 Then
            monster4 = My.Resources.mox22
            ao4 = ran.Next(3, 6)
            al4 = ran.Next(3, 6)
            ar4 = ran.Next(3, 6)
            au4 = ran.Next(3, 6)
        End If
        If monzahl > 37 And monzahl < 42 Then
            monster4 = My.Resources.te11
            ao4 = ran.Next(6, 8)
            al4 = ran.Next(0, 2)
            ar4 = ran.Next(1, 4)
            au4 = ran.Next(0, 2)
        End If
    End Sub
    ''' <summary>
    ''' Slot 5 fields, written only by karte5.
    ''' </summary>
    Public monster5 As Image
    Public ao5 As Integer
    Public al5 As Integer
    Public ar5 As Integer
    Public au5 As Integer
    ''' <summary>
    ''' Follows the same roll-then-stats path as the other routines; only the target fields differ.
    ''' </summary>
    Public Sub karte5()
        monzahl = ran.Next(1, 42)
        If monzahl > 0 And monzahl < 2 Then
            monster5 = My.Resources.borg1
            ao5 = ran.Next(3, 7)
            al5 = ran.Next(3, 6)
            ar5 = ran.Next(3, 6)
            au5 = ran.Next(5, 9)
        End If
        ' Example: roll 5 passes 5 > 1 and 5 < 8, so mouse111 is chosen; ao5 and au5 are then 0 or
        ' 1, al5 is 1 or 2, and ar5 is 1 to 3.
        If monzahl > 1 And monzahl < 8 Then
            monster5 = My.Resources.mouse111
            ao5 = ran.Next(0, 2)
            al5 = ran.Next(1, 3)
            ar5 = ran.Next(1, 4)
            au5 = ran.Next(0, 2)
        End If
        If monzahl > 7 And monzahl < 15 Then
            monster5 = My.Resources.flutch1111
            ao5 = ran.Next(1, 3)
            al5 = ran.Next(1, 3)
            ar5 = ran.Next(1, 3)
            au5 = ran.Next(0, 3)
        End If
        If monzahl > 14 And monzahl < 19 Then
            monster5 = My.Resources.bob11
            ao5 = ran.Next(1, 7)
            al5 = ran.Next(1, 7)
            ar5 = ran.Next(1, 7)
            au5 = ran.Next(0, 5)
        End If
        If monzahl > 18 And monzahl < 23 Then
            monster5 = My.Resources.kup11
            ao5 = ran.Next(1, 4)
            al5 = ran.Next(3, 6)
            ar5 = ran.Next(3, 6)
            au5 = ran.Next(2, 4)
        End If
        If monzahl > 22 And monzahl < 25 Then
            monster5 = My.Resources.spob11
            ao5 = ran.Next(3, 5)
            al5 = ran.Next(3, 7)
            ar5 = ran.Next(2, 4)
            au5 = ran.Next(3, 6)
        End If
        ' Rolls 25 to 31; each stat here can be 0 except au5, which is at least 1.
        If monzahl > 24 And monzahl < 32 Then
            monster5 = My.Resources.bast11
            ao5 = ran.Next(0, 3)
            al5 = ran.Next(0, 4)
            ar5 = ran.Next(0, 4)
            au5 = ran.Next(1, 4)
        End If
        If monzahl > 31 And monzahl < 33 Then
            monster5 = My.Resources.exo11
            ao5 = ran.Next(5, 10)
            al5 = ran.Next(4, 8)
            ar5 = ran.Next(5, 9)
            au5 = ran.Next(3, 7)
        End If
        If monzahl > 32 And monzahl < 38 Then
            monster5 = My.Resources.mox22
            ao5 = ran.Next(3, 6)
            al5 = ran.Next(3, 6)
            ar5 = ran.Next(3, 6)
            au5 = ran.Next(3, 6)
        End If
        If monzahl > 37 And monzahl < 42 Then
            monster5 = My.Resources.te11
            ao5 = ran.Next(6, 8)
            al5 = ran.Next(0, 2)
            ar5 = ran.Next(1, 4)
            au5 = ran.Next(0, 2)
        End If
    End Sub
    ''' <summary>
    ''' Slot 6 fields, written only by karte6.
    ''' </summary>
    Public monster6 As Image
    Public ao6 As Integer
    Public al6 As Integer
    Public ar6 As Integer
    Public au6 As Integer
    ''' <summary>
    ''' Deals slot 6 from the shared table; the chance of any given monster is independent of what
    ''' earlier slots received, since duplicates across slots are allowed.
    ''' </summary>
    Public Sub karte6()
        monzahl = ran.Next(1, 42)
        If monzahl > 0 And monzahl < 2 Then
            monster6 = My.Resources.borg1
            ao6 = ran.Next(3, 7)
            al6 = ran.Next(3, 6)
            ar6 = ran.Next(3, 6)
            au6 = ran.Next(5, 9)
        End If
        If monzahl > 1 And monzahl < 8 Then
            monster6 = My.Resources.mouse111
            ao6 = ran.Next(0, 2)
            al6 = ran.Next(1, 3)
            ar6 = ran.Next(1, 4)
            au6 = ran.Next(0, 2)
        End If
        ' Rolls 8 to 14; the stat sum here runs from 3 (1+1+1+0) to 8 (2+2+2+2).
        If monzahl > 7 And monzahl < 15 Then
            monster6 = My.Resources.flutch1111
            ao6 = ran.Next(1, 3)
            al6 = ran.Next(1, 3)
            ar6 = ran.Next(1, 3)
            au6 = ran.Next(0, 3)
        End If
        If monzahl > 14 And monzahl < 19 Then
            monster6 = My.Resources.bob11
            ao6 = ran.Next(1, 7)
            al6 = ran.Next(1, 7)
            ar6 = ran.Next(1, 7)
            au6 = ran.Next(0, 5)
        End If
        If monzahl > 18 And monzahl < 23 Then
            monster6 = My.Resources.kup11
            ao6 = ran.Next(1, 4)
            al6 = ran.Next(3, 6)
            ar6 = ran.Next(3, 6)
            au6 = ran.Next(2, 4)
        End If
        If monzahl > 22 And monzahl < 25 Then
            monster6 = My.Resources.spob11
            ao6 = ran.Next(3, 5)
            al6 = ran.Next(3, 7)
            ar6 = ran.Next(2, 4)
            au6 = ran.Next(3, 6)
        End If
        If monzahl > 24 And monzahl < 32 Then
            monster6 = My.Resources.bast11
            ao6 = ran.Next(0, 3)
            al6 = ran.Next(0, 4)
            ar6 = ran.Next(0, 4)
            au6 = ran.Next(1, 4)
        End If
        If monzahl > 31 And monzahl < 33 Then
            monster6 = My.Resources.exo11
            ao6 = ran.Next(5, 10)
            al6 = ran.Next(4, 8)
            ar6 = ran.Next(5, 9)
            au6 = ran.Next(3, 7)
        End If
        ' Rolls 33 to 37; all four stats share Next(3, 6), so the sum is 12 to 20.
        If monzahl > 32 And monzahl < 38 Then
            monster6 = My.Resources.mox22
            ao6 = ran.Next(3, 6)
            al6 = ran.Next(3, 6)
            ar6 = ran.Next(3, 6)
            au6 = ran.Next(3, 6)
        End If
        If monzahl > 37 And monzahl < 42 Then
            monster6 = My.Resources.te11
            ao6 = ran.Next(6, 8)
            al6 = ran.Next(0, 2)
            ar6 = ran.Next(1, 4)
            au6 = ran.Next(0, 2)
        End If
    End Sub
    ''' <summary>
    ''' Slot 7 fields, written only by karte7.
    ''' </summary>
    Public monster7 As Image
    Public ao7 As Integer
    Public al7 As Integer
    Public ar7 As Integer
    Public au7 As Integer
    ''' <summary>
    ''' Same mapping as the other karteN routines; the result lands only in the slot-7 fields.
    ''' </summary>
    Public Sub karte7()
        monzahl = ran.Next(1, 42)
        If monzahl > 0 And monzahl < 2 Then
            monster7 = My.Resources.borg1
            ao7 = ran.Next(3, 7)
            al7 = ran.Next(3, 6)
            ar7 = ran.Next(3, 6)
            au7 = ran.Next(5, 9)
        End If
        If monzahl > 1 And monzahl < 8 Then
            monster7 = My.Resources.mouse111
            ao7 = ran.Next(0, 2)
            al7 = ran.Next(1, 3)
            ar7 = ran.Next(1, 4)
            au7 = ran.Next(0, 2)
        End If
        If monzahl > 7 And monzahl < 15 Then
            monster7 = My.Resources.flutch1111
            ao7 = ran.Next(1, 3)
            al7 = ran.Next(1, 3)
            ar7 = ran.Next(1, 3)
            au7 = ran.Next(0, 3)
        End If
        If monzahl > 14 And monzahl < 19 Then
            monster7 = My.Resources.bob11
            ao7 = ran.Next(1, 7)
            al7 = ran.Next(1, 7)
            ar7 = ran.Next(1, 7)
            au7 = ran.Next(0, 5)
        End If
        If monzahl > 18 And monzahl < 23 Then
            monster7 = My.Resources.kup11
            ao7 = ran.Next(1, 4)
            al7 = ran.Next(3, 6)
            ar7 = ran.Next(3, 6)
            au7 = ran.Next(2, 4)
        End If
        ' Rolls 23 and 24; spob11's al7 from Next(3, 7) ranges 3 to 6, while ar7 is only 2 or 3.
        If monzahl > 22 And monzahl < 25 Then
            monster7 = My.Resources.spob11
            ao7 = ran.Next(3, 5)
            al7 = ran.Next(3, 7)
            ar7 = ran.Next(2, 4)
            au7 = ran.Next(3, 6)
        End If
        If monzahl > 24 And monzahl < 32 Then
            monster7 = My.Resources.bast11
            ao7 = ran.Next(0, 3)
            al7 = ran.Next(0, 4)
            ar7 = ran.Next(0, 4)
            au7 = ran.Next(1, 4)
        End If
        If monzahl > 31 And monzahl < 33 Then
            monster7 = My.Resources.exo11
            ao7 = ran.Next(5, 10)
            al7 = ran.Next(4, 8)
            ar7 = ran.Next(5, 9)
            au7 = ran.Next(3, 7)
        End If
        If monzahl > 32 And monzahl < 38 Then
            monster7 = My.Resources.mox22
            ao7 = ran.Next(3, 6)
            al7 = ran.Next(3, 6)
            ar7 = ran.Next(3, 6)
            au7 = ran.Next(3, 6)
        End If
        ' Rolls 38 to 41; te11 is lopsided, with ao7 at 6 or 7 but al7 and au7 at most 1.
        If monzahl > 37 And monzahl < 42 Then
            monster7 = My.Resources.te11
            ao7 = ran.Next(6, 8)
            al7 = ran.Next(0, 2)
            ar7 = ran.Next(1, 4)
            au7 = ran.Next(0, 2)
        End If
    End Sub
    ''' <summary>
    ''' Slot 8 fields, written only by karte8.
    ''' </summary>
    Public monster8 As Image
    Public ao8 As Integer
    Public al8 As Integer
    Public ar8 As Integer
    Public au8 As Integer
    ''' <summary>
    ''' Deals slot 8; since ran is never reseeded here, two cards in one deal can still share the
    ''' same monster and stats.
    ''' </summary>
    Public Sub karte8()
        monzahl = ran.Next(1, 42)
        If monzahl > 0 And monzahl < 2 Then
            monster8 = My.Resources.borg1
            ao8 = ran.Next(3, 7)
            al8 = ran.Next(3, 6)
            ar8 = ran.Next(3, 6)
            au8 = ran.Next(5, 9)
        End If
        If monzahl > 1 And monzahl < 8 Then
            monster8 = My.Resources.mouse111
            ao8 = ran.Next(0, 2)
            al8 = ran.Next(1, 3)
            ar8 = ran.Next(1, 4)
            au8 = ran.Next(0, 2)
        End If
        If monzahl > 7 And monzahl < 15 Then
            monster8 = My.Resources.flutch1111
            ao8 = ran.Next(1, 3)
            al8 = ran.Next(1, 3)
            ar8 = ran.Next(1, 3)
            au8 = ran.Next(0, 3)
        End If
        If monzahl > 14 And monzahl < 19 Then
            ' Example: roll 18 passes 18 > 14 and 18 < 19 and is the last value mapped to bob11;
            ' roll 19 would go to kup11.
            monster8 = My.Resources.bob11
            ao8 = ran.Next(1, 7)
            al8 = ran.Next(1, 7)
            ar8 = ran.Next(1, 7)
            au8 = ran.Next(0, 5)
        End If
        If monzahl > 18 And monzahl < 23 Then
            monster8 = My.Resources.kup11
            ao8 = ran.Next(1, 4)
            al8 = ran.Next(3, 6)
            ar8 = ran.Next(3, 6)
            au8 = ran.Next(2, 4)
        End If
        If monzahl > 22 And monzahl < 25 Then
            monster8 = My.Resources.spob11
            ao8 = ran.Next(3, 5)
            al8 = ran.Next(3, 7)
            ar8 = ran.Next(2, 4)
            au8 = ran.Next(3, 6)
        End If
        If monzahl > 24 And monzahl < 32 Then
            monster8 = My.Resources.bast11
            ao8 = ran.Next(0, 3)
            al8 = ran.Next(0, 4)
            ar8 = ran.Next(0, 4)
            au8 = ran.Next(1, 4)
        End If
        If monzahl > 31 And monzahl < 33 Then
            monster8 = My.Resources.exo11
            ao8 = ran.Next(5, 10)
            al8 = ran.Next(4, 8)
            ar8 = ran.Next(5, 9)
            au8 = ran.Next(3, 7)
        End If
        If monzahl > 32 And monzahl < 38 Then
            monster8 = My.Resources.mox22
            ao8 = ran.Next(3, 6)
            al8 = ran.Next(3, 6)
            ar8 = ran.Next(3, 6)
            au8 = ran.Next(3, 6)
        End If
        If monzahl > 37 And monzahl < 42 Then
            monster8 = My.Resources.te11
            ao8 = ran.Next(6, 8)
            al8 = ran.Next(0, 2)
            ar8 = ran.Next(1, 4)
            au8 = ran.Next(0, 2)
        End If
    End Sub
    ''' <summary>
    ''' Slot 9 fields, written only by karte9.
    ''' </summary>
    Public monster9 As Image
    Public ao9 As Integer
    Public al9 As Integer
    Public ar9 As Integer
    Public au9 As Integer
    ''' <summary>
    ''' Same roll-and-stats sequence as the other slots; karte9 only writes slot-9 fields.
    ''' </summary>
    Public Sub karte9()
        monzahl = ran.Next(1, 42)
        If monzahl > 0 And monzahl < 2 Then
            monster9 = My.Resources.borg1
            ao9 = ran.Next(3, 7)
            al9 = ran.Next(3, 6)
            ar9 = ran.Next(3, 6)
            au9 = ran.Next(5, 9)
        End If
        If monzahl > 1 And monzahl < 8 Then
            monster9 = My.Resources.mouse111
            ao9 = ran.Next(0, 2)
            al9 = ran.Next(1, 3)
            ar9 = ran.Next(1, 4)
            au9 = ran.Next(0, 2)
        End If
        If monzahl > 7 And monzahl < 15 Then
            monster9 = My.Resources.flutch1111
            ao9 = ran.Next(1, 3)
            al9 = ran.Next(1, 3)
            ar9 = ran.Next(1, 3)
            au9 = ran.Next(0, 3)
        End If
        If monzahl > 14 And monzahl < 19 Then
            monster9 = My.Resources.bob11
            ao9 = ran.Next(1, 7)
            al9 = ran.Next(1, 7)
            ar9 = ran.Next(1, 7)
            au9 = ran.Next(0, 5)
        End If
        ' Rolls 19 to 22; kup11's al9 and ar9 are 3 to 5, and au9 is 2 or 3.
        If monzahl > 18 And monzahl < 23 Then
            monster9 = My.Resources.kup11
            ao9 = ran.Next(1, 4)
            al9 = ran.Next(3, 6)
            ar9 = ran.Next(3, 6)
            au9 = ran.Next(2, 4)
        End If
        If monzahl > 22 And monzahl < 25 Then
            monster9 = My.Resources.spob11
            ao9 = ran.Next(3, 5)
            al9 = ran.Next(3, 7)
            ar9 = ran.Next(2, 4)
            au9 = ran.Next(3, 6)
        End If
        If monzahl > 24 And monzahl < 32 Then
            monster9 = My.Resources.bast11
            ao9 = ran.Next(0, 3)
            al9 = ran.Next(0, 4)
            ar9 = ran.Next(0, 4)
            au9 = ran.Next(1, 4)
        End If
        If monzahl > 31 And monzahl < 33 Then
            monster9 = My.Resources.exo11
            ao9 = ran.Next(5, 10)
            al9 = ran.Next(4, 8)
            ar9 = ran.Next(5, 9)
            au9 = ran.Next(3, 7)
        End If
        If monzahl > 32 And monzahl < 38 Then
            monster9 = My.Resources.mox22
            ao9 = ran.Next(3, 6)
            al9 = ran.Next(3, 6)
            ar9 = ran.Next(3, 6)
            au9 = ran.Next(3, 6)
        End If
        If monzahl > 37 And monzahl < 42 Then
            monster9 = My.Resources.te11
            ao9 = ran.Next(6, 8)
            al9 = ran.Next(0, 2)
            ar9 = ran.Next(1, 4)
            au9 = ran.Next(0, 2)
        End If
    End Sub
    ''' <summary>
    ''' Slot 10 fields, the last slot karten fills.
    ''' </summary>
    Public monster10 As Image
    Public ao10 As Integer
    Public al10 As Integer
    Public ar10 As Integer
    Public au10 As Integer
    ''' <summary>
    ''' Final routine called by karten; once it returns, all ten slots hold a freshly dealt monster
    ''' and stats.
    ''' </summary>
    Public Sub karte10()
        monzahl = ran.Next(1, 42)
        ' Roll 1 gives borg1; for example, ao10 3 to 6, al10 and ar10 3 to 5, and au10 5 to 8, for
        ' a sum of 14 to 25.
        If monzahl > 0 And monzahl < 2 Then
            monster10 = My.Resources.borg1
            ao10 = ran.Next(3, 7)
            al10 = ran.Next(3, 6)
            ar10 = ran.Next(3, 6)
            au10 = ran.Next(5, 9)
        End If
        If monzahl > 1 And monzahl < 8 Then
            monster10 = My.Resources.mouse111
            ao10 = ran.Next(0, 2)
            al10 = ran.Next(1, 3)
            ar10 = ran.Next(1, 4)
            au10 = ran.Next(0, 2)
        End If
        If monzahl > 7 And monzahl < 15 Then
            monster10 = My.Resources.flutch1111
            ao10 = ran.Next(1, 3)
            al10 = ran.Next(1, 3)
            ar10 = ran.Next(1, 3)
            au10 = ran.Next(0, 3)
        End If
        If monzahl > 14 And monzahl < 19 Then
            monster10 = My.Resources.bob11
            ao10 = ran.Next(1, 7)
            al10 = ran.Next(1, 7)
            ar10 = ran.Next(1, 7)
            au10 = ran.Next(0, 5)
        End If
        If monzahl > 18 And monzahl < 23 Then
            monster10 = My.Resources.kup11
            ao10 = ran.Next(1, 4)
            al10 = ran.Next(3, 6)
            ar10 = ran.Next(3, 6)
            au10 = ran.Next(2, 4)
        End If
        If monzahl > 22 And monzahl < 25 Then
            monster10 = My.Resources.spob11
            ao10 = ran.Next(3, 5)
            al10 = ran.Next(3, 7)
            ar10 = ran.Next(2, 4)
            au10 = ran.Next(3, 6)
        End If
        If monzahl > 24 And monzahl < 32 Then
            monster10 = My.Resources.bast11
            ao10 = ran.Next(0, 3)
            al10 = ran.Next(0, 4)
            ar10 = ran.Next(0, 4)
            au10 = ran.Next(1, 4)
        End If
        If monzahl > 31 And monzahl < 33 Then
            monster10 = My.Resources.exo11
            ao10 = ran.Next(5, 10)
            al10 = ran.Next(4, 8)
            ar10 = ran.Next(5, 9)
            au10 = ran.Next(3, 7)
        End If
        If monzahl > 32 And monzahl < 38 Then
            monster10 = My.Resources.mox22
            ao10 = ran.Next(3, 6)
            al10 = ran.Next(3, 6)
            ar10 = ran.Next(3, 6)
            au10 = ran.Next(3, 6)
        End If
        ' Rolls 38 to 41 end the table; with 4/41 this is about 9.8% per slot.
        If monzahl > 37 And monzahl < 42 Then
            monster10 = My.Resources.te11
            ao10 = ran.Next(6, 8)
            al10 = ran.Next(0, 2)
            ar10 = ran.Next(1, 4)
            au10 = ran.Next(0, 2)
        End If
    End Sub
End Module
