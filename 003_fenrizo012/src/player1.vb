''' <summary>
''' Fills ten card slots, each with a picture from the project resources and four random integers,
''' all drawn from one shared Random instance. karten runs karte1 through karte10 in order. Each of
''' those methods draws a number from 1 to 41 into monzahl, and the band that number falls in picks
''' one of ten resource pictures along with the ranges for that slot's four values. The results are
''' public module fields, so other code reads monsterN, aoN, alN, arN and auN directly after karten,
''' or a single karteN, has run. Until a slot's method has run, its picture is Nothing and its four
''' values are 0.
''' </summary>
Module player1

    ''' <summary>
    ''' Scratch value holding the latest draw of 1 to 41. Every karteN overwrites it before reading
    ''' it, so whatever it holds between calls has no effect on the next card.
    ''' </summary>
    Dim monzahl As Integer

    ''' <summary>
    ''' One Random shared by all ten card methods and created once with the module. Draws made in
    ''' quick succession therefore continue a single sequence instead of restarting from a fresh
    ''' seed on each call.
    ''' </summary>
    Dim ran As New Random


    ''' <summary>
    ''' Picture for slot 1. Only karte1 sets it, to one of the ten resource images chosen by the
    ''' band that monzahl falls in.
    ''' </summary>
    Public monster1 As Image
    ''' <summary>
    ''' Four values for slot 1, each redrawn by karte1 within the range of the chosen branch. Across
    ''' all branches, ao1 lies in 0 to 9, al1 in 0 to 7, ar1 in 0 to 8 and au1 in 0 to 8.
    ''' </summary>
    Public ao1 As Integer
    Public al1 As Integer
    Public ar1 As Integer
    Public au1 As Integer

    ''' <summary>
    ''' Slots 2 to 10 repeat this layout. Each group of one picture and four values is written only
    ''' by the karteN whose number matches the slot.
    ''' </summary>
    Public monster2 As Image
    Public ao2 As Integer
    Public al2 As Integer
    Public ar2 As Integer
    Public au2 As Integer

    Public monster3 As Image
    Public ao3 As Integer
    Public al3 As Integer
    Public ar3 As Integer
    Public au3 As Integer

    Public monster4 As Image
    Public ao4 As Integer
    Public al4 As Integer
    Public ar4 As Integer
    Public au4 As Integer

    Public monster5 As Image
    Public ao5 As Integer
    Public al5 As Integer
    Public ar5 As Integer
    Public au5 As Integer

    Public monster6 As Image
    Public ao6 As Integer
    Public al6 As Integer
    Public ar6 As Integer
    Public au6 As Integer

    Public monster7 As Image
    Public ao7 As Integer
    Public al7 As Integer
    Public ar7 As Integer
    Public au7 As Integer

    Public monster8 As Image
    Public ao8 As Integer
    Public al8 As Integer
    Public ar8 As Integer
    Public au8 As Integer

    Public monster9 As Image
    Public ao9 As Integer
    Public al9 As Integer
    Public ar9 As Integer
    Public au9 As Integer

    ''' <summary>
    ''' Last slot; karten fills it after the other nine.
    ''' </summary>
    Public monster10 As Image
    Public ao10 As Integer
    Public al10 As Integer
    Public ar10 As Integer
    Public au10 As Integer

    ''' <summary>
    ''' Rolls all ten slots in order, one karteN after another. Each slot draws independently, so
    ''' the same picture and even the same values can appear in several slots. Calling a single
    ''' karteN instead rerolls only that slot and leaves the others as they were.
    ''' </summary>
    Sub karten()
        karte1()
        karte2()
        karte3()
        karte4()
        karte5()
        karte6()
        karte7()
        karte8()
        karte9()
        karte10()

    End Sub

    ''' <summary>
    ''' Rolls slot 1: one draw of 1 to 41 picks the picture, then four more draws inside the chosen
    ''' branch set ao1, al1, ar1 and au1. The ten bands cover 1 to 41 without gaps or overlap, so
    ''' exactly one If body runs and all five fields are replaced on every call.
    ''' </summary>
    Sub karte1()

        ' Random.Next excludes its upper bound, so this yields 1 to 41. The band widths below add
        ' up to 41, so each band's chance is its width in 41. Raising the 42 without adding a band
        ' would leave some draws with no branch, and the slot would keep its previous picture and
        ' values.
        monzahl = ran.Next(1, 42)

        ' Band 1 only: borg1 comes up with a chance of 1 in 41, about 2.4 percent. Each band's
        ' lower test is one below its first value and its upper test one above its last, so > 0
        ' And < 2 admits only 1.
        If monzahl > 0 And monzahl < 2 Then
            monster1 = My.Resources.borg1


            ' Next(3, 7) yields 3, 4, 5 or 6 for ao1. Every range in this module reads the same
            ' way: lower bound included, upper bound left out.
            ao1 = ran.Next(3, 7)

            al1 = ran.Next(3, 6)

            ar1 = ran.Next(3, 6)

            au1 = ran.Next(5, 9)

        End If


        ' Band 2 to 7, six values, so mouse111 has a chance of 6 in 41. Its values stay small: ao1
        ' and au1 are only 0 or 1, al1 is 1 or 2, and ar1 is 1 to 3.
        If monzahl > 1 And monzahl < 8 Then
            monster1 = My.Resources.mouse111


            ao1 = ran.Next(0, 2)

            al1 = ran.Next(1, 3)

            ar1 = ran.Next(1, 4)

            au1 = ran.Next(0, 2)

        End If


        ' Band 8 to 14 has seven values, tying with bast11 for the best odds. flutch1111 keeps
        ' ao1, al1 and ar1 at 1 or 2 and au1 at 0 to 2.
        If monzahl > 7 And monzahl < 15 Then
            monster1 = My.Resources.flutch1111


            ao1 = ran.Next(1, 3)

            al1 = ran.Next(1, 3)

            ar1 = ran.Next(1, 3)

            au1 = ran.Next(0, 3)

        End If


        ' Band 15 to 18, four values. bob11 has the widest spread: ao1, al1 and ar1 are each 1 to
        ' 6 and au1 is 0 to 4, so the four values sum to between 3 and 22.
        If monzahl > 14 And monzahl < 19 Then
            monster1 = My.Resources.bob11


            ao1 = ran.Next(1, 7)

            al1 = ran.Next(1, 7)

            ar1 = ran.Next(1, 7)

            au1 = ran.Next(0, 5)

        End If


        ' Band 19 to 22. For example, a draw of 20 passes 20 > 18 and 20 < 23 and lands here,
        ' giving kup11 with ao1 of 1 to 3, al1 and ar1 of 3 to 5, and au1 of 2 or 3.
        If monzahl > 18 And monzahl < 23 Then
            monster1 = My.Resources.kup11


            ao1 = ran.Next(1, 4)

            al1 = ran.Next(3, 6)

            ar1 = ran.Next(3, 6)

            au1 = ran.Next(2, 4)

        End If


        ' Band 23 to 24, two values, so spob11 has a chance of 2 in 41. Its ao1 is 3 or 4 and its
        ' ar1 is 2 or 3, while al1 spans 3 to 6 and au1 spans 3 to 5.
        If monzahl > 22 And monzahl < 25 Then
            monster1 = My.Resources.spob11


            ao1 = ran.Next(3, 5)

            al1 = ran.Next(3, 7)

            ar1 = ran.Next(2, 4)

            au1 = ran.Next(3, 6)

        End If

        ' Band 25 to 31, seven values. This is the only branch in which ar1 can be 0.
        If monzahl > 24 And monzahl < 32 Then
            monster1 = My.Resources.bast11


            ao1 = ran.Next(0, 3)

            al1 = ran.Next(0, 4)

            ar1 = ran.Next(0, 4)

            au1 = ran.Next(1, 4)

        End If


        ' Band 32 alone, which like band 1 is a 1-in-41 pick. exo11 has the highest values: ao1 up
        ' to 9, al1 up to 7 and ar1 up to 8.
        If monzahl > 31 And monzahl < 33 Then
            monster1 = My.Resources.exo11


            ao1 = ran.Next(5, 10)

            al1 = ran.Next(4, 8)

            ar1 = ran.Next(5, 9)

            au1 = ran.Next(3, 7)

        End If


        ' Band 33 to 37. mox22 draws all four values from the same range, 3 to 5, so their sum
        ' lies between 12 and 20.
        If monzahl > 32 And monzahl < 38 Then
            monster1 = My.Resources.mox22


            ao1 = ran.Next(3, 6)

            al1 = ran.Next(3, 6)

            ar1 = ran.Next(3, 6)

            au1 = ran.Next(3, 6)

        End If

        ' Band 38 to 41 ends at 41, the largest value Next(1, 42) can return. te11 pairs a high
        ' ao1 of 6 or 7 with al1 and au1 of 0 or 1.
        If monzahl > 37 And monzahl < 42 Then
            monster1 = My.Resources.te11


            ao1 = ran.Next(6, 8)

            al1 = ran.Next(0, 2)

            ar1 = ran.Next(1, 4)

            au1 = ran.Next(0, 2)

        End If

    End Sub
    ''' <summary>
    ''' Rolls slot 2 with the same bands and ranges as karte1, writing only monster2 and its four
    ''' values. It shares ran and monzahl with the other slots, so it differs from slot 1 only
    ''' through the draws. A change to the odds or ranges has to be made in all ten karteN methods
    ''' to keep the slots alike.
    ''' </summary>
    Sub karte2()

        ' Each karteN consumes one draw here plus exactly four in its branch, five in all, so one
        ' karten call advances ran by 50 draws.
        monzahl = ran.Next(1, 42)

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

        If monzahl > 37 And monzahl < 42 Then
            monster2 = My.Resources.te11


            ao2 = ran.Next(6, 8)

            al2 = ran.Next(0, 2)

            ar2 = ran.Next(1, 4)

            au2 = ran.Next(0, 2)

        End If

    End Sub
    ''' <summary>
    ''' Rolls slot 3 only, filling monster3 and ao3, al3, ar3 and au3 by the band scheme of karte1.
    ''' </summary>
    Sub karte3()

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


        ' With all four values drawn from Next(3, 6), mox22 can give, for example, ao3 = 4, al3 =
        ' 3, ar3 = 5 and au3 = 4; none of them can be 0 or above 5.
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
    ''' Rolls slot 4 by the same scheme, writing monster4 and its four values.
    ''' </summary>
    Sub karte4()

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

        ' A draw of 41, the highest possible, lands here because 41 > 37 and 41 < 42. ao4 then
        ' comes from Next(6, 8), so it is 6 or 7.
        If monzahl > 37 And monzahl < 42 Then
            monster4 = My.Resources.te11


            ao4 = ran.Next(6, 8)

            al4 = ran.Next(0, 2)

            ar4 = ran.Next(1, 4)

            au4 = ran.Next(0, 2)

        End If

    End Sub

    ''' <summary>
    ''' Rolls slot 5 by the same scheme, writing monster5 and its four values.
    ''' </summary>
    Sub karte5()

        monzahl = ran.Next(1, 42)

        ' A draw of 1 is the only one that reaches this branch. Any other value fails the < 2 test
        ' and falls through to a later band.
        If monzahl > 0 And monzahl < 2 Then
            monster5 = My.Resources.borg1


            ao5 = ran.Next(3, 7)

            al5 = ran.Next(3, 6)

            ar5 = ran.Next(3, 6)

            au5 = ran.Next(5, 9)

        End If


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
    ''' Rolls slot 6 by the same scheme, writing monster6 and its four values.
    ''' </summary>
    Sub karte6()

        monzahl = ran.Next(1, 42)

        If monzahl > 0 And monzahl < 2 Then
            monster6 = My.Resources.borg1


            ao6 = ran.Next(3, 7)

            al6 = ran.Next(3, 6)

            ar6 = ran.Next(3, 6)

            ' Next(5, 9) gives 5 to 8 for au6, the highest au range of any branch; exo11's au
            ' reaches only 6.
            au6 = ran.Next(5, 9)

        End If


        If monzahl > 1 And monzahl < 8 Then
            monster6 = My.Resources.mouse111


            ao6 = ran.Next(0, 2)

            al6 = ran.Next(1, 3)

            ar6 = ran.Next(1, 4)

            au6 = ran.Next(0, 2)

        End If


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
    ''' Rolls slot 7 by the same scheme, writing monster7 and its four values.
    ''' </summary>
    Sub karte7()

        monzahl = ran.Next(1, 42)

        If monzahl > 0 And monzahl < 2 Then
            monster7 = My.Resources.borg1


            ao7 = ran.Next(3, 7)

            al7 = ran.Next(3, 6)

            ar7 = ran.Next(3, 6)

            au7 = ran.Next(5, 9)

        End If


        ' A draw of 2 is the lowest value that misses the borg1 band and lands here, and 7 is the
        ' highest.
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

        If monzahl > 37 And monzahl < 42 Then
            monster7 = My.Resources.te11


            ao7 = ran.Next(6, 8)

            al7 = ran.Next(0, 2)

            ar7 = ran.Next(1, 4)

            au7 = ran.Next(0, 2)

        End If

    End Sub
    ''' <summary>
    ''' Rolls slot 8 by the same scheme, writing monster8 and its four values.
    ''' </summary>
    Sub karte8()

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


        ' exo11 is reached only by a draw of 32. ao8 from Next(5, 10) spans 5 to 9, the highest ao
        ' values of any branch.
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
    ''' Rolls slot 9 by the same scheme, writing monster9 and its four values.
    ''' </summary>
    Sub karte9()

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

        ' bast11's ao9, al9 and ar9 all start at 0, so all three can be 0 at once, while au9 from
        ' Next(1, 4) is always at least 1.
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
    ''' Rolls slot 10, the last one karten fills, by the same scheme, writing monster10 and its four
    ''' values.
    ''' </summary>
    Sub karte10()

        monzahl = ran.Next(1, 42)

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


        ' bob11 draws ao10, al10 and ar10 each from Next(1, 7), giving 1 to 6 like a six-sided
        ' die, and au10 from Next(0, 5), giving 0 to 4.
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

        ' This is the last band. Because the bands cover every draw from 1 to 41, slot 10 never
        ' keeps its previous picture or values once this method has run.
        If monzahl > 37 And monzahl < 42 Then
            monster10 = My.Resources.te11


            ao10 = ran.Next(6, 8)

            al10 = ran.Next(0, 2)

            ar10 = ran.Next(1, 4)

            au10 = ran.Next(0, 2)

        End If

    End Sub

End Module
