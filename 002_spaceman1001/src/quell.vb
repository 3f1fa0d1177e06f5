''' <summary>
''' Shuffles fixed sets of integers among groups of public fields, then copies each group into the
''' same-named fields of gamsc. modusub runs eight steps; each draws from the shared Random rr and
''' overwrites the scratch fields r1 and r2. Pairs are swapped on a coin flip. Triples get one of
''' six orderings: r1 picks which value goes first and r2 picks the order of the other two. The last
''' step first picks which of two triples goes to mon17q–mon19q and which to mon20q–mon22q, then
''' shuffles within each; mon1q is never changed here.
''' </summary>
Module quell
    ''' <summary>
    ''' Scratch values for the current step; every step overwrites them before reading, so nothing
    ''' carries over between steps or calls.
    ''' </summary>
    Dim r1 As Integer
    Dim r2 As Integer
    ''' <summary>
    ''' One Random shared by every step, created once when the module is first used, so successive
    ''' calls continue a single sequence.
    ''' </summary>
    Dim rr As New Random

    ''' <summary>
    ''' The starting values equal the layout each step produces for r1 = 0 and r2 = 0 (for
    ''' mon17q–mon22q, the second layout), so fields read before any modusub call hold that
    ''' unshuffled arrangement.
    ''' </summary>
    Public mon1q As Integer = 256
    Public mon2q As Integer = 38
    Public mon3q As Integer = 42
    Public mon4q As Integer = 33
    Public mon5q As Integer = 21
    Public mon6q As Integer = 25
    Public mon7q As Integer = 9
    Public mon8q As Integer = 7
    Public mon9q As Integer = 15
    Public mon10q As Integer = 13
    Public mon11q As Integer = 16
    Public mon12q As Integer = 10
    Public mon13q As Integer = 11
    Public mon14q As Integer = 13
    Public mon15q As Integer = 62
    Public mon16q As Integer = 80
    Public mon17q As Integer = 35
    Public mon18q As Integer = 30
    Public mon19q As Integer = 27
    Public mon20q As Integer = 25
    Public mon21q As Integer = 31
    Public mon22q As Integer = 34
    Public mon23q As Integer = 92
    Public mon24q As Integer = 86
    Public mon25q As Integer = 121
    ''' <summary>
    ''' The steps write disjoint groups of fields, so none depends on another's result; their order
    ''' only decides which draws from rr each step receives.
    ''' </summary>
    Sub modusub()
        moduteil1()
        moduteil2()
        moduteil3()
        moduteil4()
        moduteil5()
        moduteil6()
        moduteil7()
        moduteil8()
    End Sub
    Sub moduteil1()
        ' Next(0, 2) excludes its upper bound and returns 0 or 1, so exactly one of the two Ifs
        ' below runs.
        r1 = rr.Next(0, 2)

        If r1 = 0 Then
            mon16q = 80
            mon15q = 62
        End If
        If r1 = 1 Then
            mon16q = 62
            mon15q = 80
        End If
        ' Copied after the choice so gamsc holds the same pair as this module.
        gamsc.mon16q = mon16q
        gamsc.mon15q = mon15q
    End Sub
    Sub moduteil2()
        ' Same coin flip as moduteil1, applied to the values 21 and 25.
        r1 = rr.Next(0, 2)
        If r1 = 0 Then
            mon5q = 21
            mon6q = 25
        End If
        If r1 = 1 Then
            mon6q = 21
            mon5q = 25
        End If
        gamsc.mon5q = mon5q
        gamsc.mon6q = mon6q
    End Sub
    Sub moduteil3()

        ' r1 in 0..2 picks the value placed in mon2q; r2 in 0..1 orders the remaining two. The 3 ×
        ' 2 draws map one-to-one onto the six permutations of 38, 42 and 33, so each is equally
        ' likely.
        r1 = rr.Next(0, 3)
        r2 = rr.Next(0, 2)

        ' Exactly one of the six conditions holds for any draw. Example: r1 = 1 and r2 = 1 matches
        ' the fourth block and gives mon2q = 42, mon3q = 33, mon4q = 38.
        If r1 = 0 And r2 = 0 Then
            mon2q = 38
            mon3q = 42
            mon4q = 33
        End If
        If r1 = 0 And r2 = 1 Then
            mon2q = 38
            mon3q = 33
            mon4q = 42
        End If
        If r1 = 1 And r2 = 0 Then
            mon2q = 42
            mon3q = 38
            mon4q = 33
        End If
        If r1 = 1 And r2 = 1 Then
            mon2q = 42
            mon3q = 33
            mon4q = 38
        End If
        If r1 = 2 And r2 = 0 Then
            mon2q = 33
            mon3q = 42
            mon4q = 38
        End If
        If r1 = 2 And r2 = 1 Then
            mon2q = 33
            mon3q = 38
            mon4q = 42
        End If

        gamsc.mon2q = mon2q
        gamsc.mon3q = mon3q
        gamsc.mon4q = mon4q
    End Sub
    Sub moduteil4()

        ' Same six-way scheme as moduteil3, over 15, 13 and 16; r1 = 2 puts 16 first.
        r1 = rr.Next(0, 3)
        r2 = rr.Next(0, 2)

        If r1 = 0 And r2 = 0 Then
            mon9q = 15
            mon10q = 13
            mon11q = 16
        End If
        If r1 = 0 And r2 = 1 Then
            mon9q = 15
            mon10q = 16
            mon11q = 13
        End If
        If r1 = 1 And r2 = 0 Then
            mon9q = 13
            mon10q = 15
            mon11q = 16
        End If
        If r1 = 1 And r2 = 1 Then
            mon9q = 13
            mon10q = 16
            mon11q = 15
        End If
        If r1 = 2 And r2 = 0 Then
            mon9q = 16
            mon10q = 13
            mon11q = 15
        End If
        If r1 = 2 And r2 = 1 Then
            mon9q = 16
            mon10q = 15
            mon11q = 13
        End If
        gamsc.mon9q = mon9q
        gamsc.mon10q = mon10q
        gamsc.mon11q = mon11q
    End Sub
    Sub moduteil5()

        ' Same scheme over 10, 11 and 13.
        r1 = rr.Next(0, 3)
        r2 = rr.Next(0, 2)

        If r1 = 0 And r2 = 0 Then
            mon12q = 10
            mon13q = 11
            mon14q = 13
        End If
        If r1 = 0 And r2 = 1 Then
            mon12q = 10
            mon13q = 13
            mon14q = 11
        End If
        If r1 = 1 And r2 = 0 Then
            mon12q = 11
            mon13q = 10
            mon14q = 13
        End If
        If r1 = 1 And r2 = 1 Then
            mon12q = 11
            mon13q = 13
            mon14q = 10
        End If
        If r1 = 2 And r2 = 0 Then
            mon12q = 13
            mon13q = 11
            mon14q = 10
        End If
        If r1 = 2 And r2 = 1 Then
            mon12q = 13
            mon13q = 10
            mon14q = 11
        End If

        gamsc.mon12q = mon12q
        gamsc.mon13q = mon13q
        gamsc.mon14q = mon14q
    End Sub
    ''' <summary>
    ''' Coin flip swapping 9 and 7 between mon7q and mon8q.
    ''' </summary>
    Sub moduteil6()
        r1 = rr.Next(0, 2)
        If r1 = 0 Then
            mon7q = 9
            mon8q = 7
        End If
        If r1 = 1 Then
            mon7q = 7
            mon8q = 9
        End If
        gamsc.mon7q = mon7q
        gamsc.mon8q = mon8q
    End Sub
    Sub moduteil7()
        ' Same six-way scheme over 92, 86 and 121; r1 = 2 with r2 = 0 gives 121, 92, 86.
        r1 = rr.Next(0, 3)
        r2 = rr.Next(0, 2)

        If r1 = 0 And r2 = 0 Then
            mon23q = 92
            mon24q = 86
            mon25q = 121
        End If
        If r1 = 0 And r2 = 1 Then
            mon23q = 92
            mon24q = 121
            mon25q = 86
        End If
        If r1 = 1 And r2 = 0 Then
            mon23q = 86
            mon24q = 92
            mon25q = 121
        End If
        If r1 = 1 And r2 = 1 Then
            mon23q = 86
            mon24q = 121
            mon25q = 92
        End If
        If r1 = 2 And r2 = 0 Then
            mon23q = 121
            mon24q = 92
            mon25q = 86
        End If
        If r1 = 2 And r2 = 1 Then
            mon23q = 121
            mon24q = 86
            mon25q = 92
        End If
        gamsc.mon23q = mon23q
        gamsc.mon24q = mon24q
        gamsc.mon25q = mon25q
    End Sub
    Sub moduteil8()
        ' Chooses the layout for mon17q–mon22q. Layout 1 puts {25, 31, 34} in mon17q–mon19q and
        ' {35, 30, 27} in mon20q–mon22q; layout 2 reverses that. Either way, all six values appear
        ' once across the six fields.
        r1 = rr.Next(0, 2)
        If r1 = 0 Then
            miniborgfeld1()
        End If
        If r1 = 1 Then
            miniborgfeld2()
        End If
    End Sub
    Sub miniborgfeld1()
        ' Each helper draws fresh r1 and r2, so the two triples are shuffled independently.
        minifeld1a()
        minifeld1b()
    End Sub
    Sub minifeld1a()

        ' Permutes 25, 31 and 34 with the same r1/r2 mapping as moduteil3.
        r1 = rr.Next(0, 3)
        r2 = rr.Next(0, 2)

        If r1 = 0 And r2 = 0 Then
            mon17q = 25
            mon18q = 31
            mon19q = 34
        End If
        If r1 = 0 And r2 = 1 Then
            mon17q = 25
            mon18q = 34
            mon19q = 31
        End If
        If r1 = 1 And r2 = 0 Then
            mon17q = 31
            mon18q = 25
            mon19q = 34
        End If
        If r1 = 1 And r2 = 1 Then
            mon17q = 31
            mon18q = 34
            mon19q = 25
        End If
        If r1 = 2 And r2 = 0 Then
            mon17q = 34
            mon18q = 31
            mon19q = 25
        End If
        If r1 = 2 And r2 = 1 Then
            mon17q = 34
            mon18q = 25
            mon19q = 31
        End If
        gamsc.mon17q = mon17q
        gamsc.mon18q = mon18q
        gamsc.mon19q = mon19q
    End Sub
    Sub minifeld1b()
        ' Permutes 35, 30 and 27 into the second triple of fields.
        r1 = rr.Next(0, 3)
        r2 = rr.Next(0, 2)

        If r1 = 0 And r2 = 0 Then
            mon20q = 35
            mon21q = 30
            mon22q = 27
        End If
        If r1 = 0 And r2 = 1 Then
            mon20q = 35
            mon21q = 27
            mon22q = 30
        End If
        If r1 = 1 And r2 = 0 Then
            mon20q = 30
            mon21q = 35
            mon22q = 27
        End If
        If r1 = 1 And r2 = 1 Then
            mon20q = 30
            mon21q = 27
            mon22q = 35
        End If
        If r1 = 2 And r2 = 0 Then
            mon20q = 27
            mon21q = 35
            mon22q = 30
        End If
        If r1 = 2 And r2 = 1 Then
            mon20q = 27
            mon21q = 30
            mon22q = 35
        End If

        gamsc.mon20q = mon20q
        gamsc.mon21q = mon21q
        gamsc.mon22q = mon22q
    End Sub
    Sub miniborgfeld2()
        ' Mirror of miniborgfeld1: the value sets trade places between the two triples.
        minifeld2a()
        minifeld2b()
    End Sub
    Sub minifeld2a()
        ' Permutes 35, 30 and 27 into mon17q–mon19q.
        r1 = rr.Next(0, 3)
        r2 = rr.Next(0, 2)

        If r1 = 0 And r2 = 0 Then
            mon17q = 35
            mon18q = 30
            mon19q = 27
        End If
        If r1 = 0 And r2 = 1 Then
            mon17q = 35
            mon18q = 27
            mon19q = 30
        End If
        If r1 = 1 And r2 = 0 Then
            mon17q = 30
            mon18q = 35
            mon19q = 27
        End If
        If r1 = 1 And r2 = 1 Then
            mon17q = 30
            mon18q = 27
            mon19q = 35
        End If
        If r1 = 2 And r2 = 0 Then
            mon17q = 27
            mon18q = 35
            mon19q = 30
        End If
        If r1 = 2 And r2 = 1 Then
            mon17q = 27
            mon18q = 30
            mon19q = 35
        End If
        gamsc.mon17q = mon17q
        gamsc.mon18q = mon18q
        gamsc.mon19q = mon19q
    End Sub
    Sub minifeld2b()
        ' Permutes 25, 31 and 34 into mon20q–mon22q; r1 = 1 with r2 = 0 gives 31, 25, 34.
        r1 = rr.Next(0, 3)
        r2 = rr.Next(0, 2)

        If r1 = 0 And r2 = 0 Then
            mon20q = 25
            mon21q = 31
            mon22q = 34
        End If
        If r1 = 0 And r2 = 1 Then
            mon20q = 25
            mon21q = 34
            mon22q = 31
        End If
        If r1 = 1 And r2 = 0 Then
            mon20q = 31
            mon21q = 25
            mon22q = 34
        End If
        If r1 = 1 And r2 = 1 Then
            mon20q = 31
            mon21q = 34
            mon22q = 25
        End If
        If r1 = 2 And r2 = 0 Then
            mon20q = 34
            mon21q = 31
            mon22q = 25
        End If
        If r1 = 2 And r2 = 1 Then
            mon20q = 34
            mon21q = 25
            mon22q = 31
        End If
        gamsc.mon20q = mon20q
        gamsc.mon21q = mon21q
        gamsc.mon22q = mon22q
    End Sub
End Module
