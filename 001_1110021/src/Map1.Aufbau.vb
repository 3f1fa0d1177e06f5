Partial Public Class Map1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only MIXES values 1, 2, 3 and 6 pick a mix. Any other value gets just the background, and
    ''' Label17, the prices and the score text keep their designer values.
    ''' </summary>
    Private Sub Map1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Panel1 is placed at the form's top-left corner and sized 1366 by 768 before the timer
        ' starts, so it covers the map while Timer1_Tick counts. The tick handler hides it once
        ' the count reaches 20.
        Panel1.Location = New Point(0, 0)
        Panel1.Size = New Size(1366, 768)
        ' Timer1_Tick adds one to la1 on each tick and acts only when la1 equals 5, 10, 15 or 20.
        ' The panel is hidden only if la1 is below 20 when the timer is enabled here.
        Timer1.Enabled = True
        Button4.Select()
        ' maperstellung runs before any mix block and looks only at the range of Resetter.MIXES.
        ' For example, MIXES = 4 gets background ww1 although no block below handles 4.
        maperstellung()
        ' The four checks are separate Ifs, but each tests a different value of Resetter.MIXES and
        ' none of the shown mixen routines changes it, so at most one block runs. In each block
        ' the mixenN call must come before mixerstellung, because mixerstellung only copies the
        ' fields that mixenN has just set onto the controls.
        If Resetter.MIXES = 1 Then
            ' mixen1 takes the pictures of monsters 1, 2, 4 and 17 from those buttons' current
            ' BackgroundImage, so mix 1 shows whatever images the buttons hold at this moment.
            mixen1()
            Label17.Text = "Map: Borgmixes Fels Borb Map1 - MIX1"
            ' Mix 1 leaves Button6, Button9 and Button10 untouched, and so does mix 6, so both
            ' keep the designer's score text and prices.
            mixerstellung()
        End If
        If Resetter.MIXES = 2 Then
            mixen2()
            Label17.Text = "Map: Borgmixes Fels Borb Map1 - MIX2"
            mixerstellung()
            ' vbNewLine splits the button text into two lines, "SCORE" above "  +10". Mix 3 builds
            ' the same text with "  +3".
            Button6.Text = "SCORE" & vbNewLine & "  +10"
            ' For example, mix 2 shows attack as "+1   50 Gold" and armour as "+2   20 Gold".
            angriffa1 = 1
            ' angriffa1 and rüstunga1 fill the number after "+", and angriffak1 and rüstungak1
            ' fill the gold figure. The fields are set before Button10 and Button9 are built from
            ' them, so the button text matches the values.
            angriffak1 = 50
            rüstunga1 = 2
            rüstungak1 = 20
            ' Three spaces separate the two numbers. Any later change to these four fields needs
            ' this same concatenation repeated, or the buttons keep showing the old values.
            Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            Button9.Text = "+" & rüstunga1 & "   " & rüstungak1 & " Gold"
        End If
        If Resetter.MIXES = 3 Then
            mixen3()
            Label17.Text = "Map: Borgmixes Fels Borb Map1 - MIX3"
            mixerstellung()
            Button6.Text = "SCORE" & vbNewLine & "  +3"
            ' Compared with mix 2, mix 3 doubles the attack price to 100 and sets armour to +4 for
            ' 50 Gold. Button10 then reads "+1   100 Gold" and Button9 reads "+4   50 Gold".
            angriffa1 = 1
            angriffak1 = 100
            rüstunga1 = 4
            rüstungak1 = 50
            Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            Button9.Text = "+" & rüstunga1 & "   " & rüstungak1 & " Gold"
        End If
        If Resetter.MIXES = 6 Then
            ' mixen6 belongs to map 2, so the label says Map2. maperstellung has already given
            ' Panel3 the ww11 background, because 6 lies in the range 6 to 10.
            mixen6()
            Label17.Text = "Map: Borgmixes Fels Borb Map2 - MIX1"
            mixerstellung()
        End If
    End Sub

    ''' <summary>
    ''' The label gains a dot at counts 5, 10 and 15. At 20 the timer is disabled, so the count
    ''' stops there, the overlay is hidden and the music starts. The overlay thus lasts 20 times
    ''' Timer1's interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' la1 is a form field, so the count carries over from tick to tick. With an interval of
        ' 100 milliseconds, the dots would appear after 0.5, 1 and 1.5 seconds and the panel would
        ' close after 2 seconds.
        la1 += 1
        ' Ticks between the marks leave Label1 unchanged, so on ticks 1 to 4 the label keeps its
        ' earlier text.
        If la1 = 5 Then Label1.Text = "Lädt."
        If la1 = 10 Then Label1.Text = "Lädt.."
        If la1 = 15 Then Label1.Text = "Lädt..."
        ' All three la1 = 20 checks run in the same tick. Because the timer is disabled first, no
        ' later tick can push la1 past 20 and repeat them.
        If la1 = 20 Then Timer1.Enabled = False
        If la1 = 20 Then Panel1.Visible = False
        ' BackgroundLoop plays asynchronously and repeats until stopped or until another
        ' My.Computer.Audio.Play call replaces it.
        If la1 = 20 Then My.Computer.Audio.Play(My.Resources.voghit33, AudioPlayMode.BackgroundLoop)
    End Sub

    ''' <summary>
    ''' Mixes 1 to 5 share background ww1 and mixes 6 to 10 share ww11. Any other value leaves
    ''' Panel3's background unchanged.
    ''' </summary>
    Sub maperstellung()
        ' The two ranges do not overlap, so at most one assignment happens. And evaluates both
        ' comparisons, which only read a field. Values of 0, below 0 or above 10 match neither
        ' line.
        If Resetter.MIXES >= 1 And Resetter.MIXES <= 5 Then Panel3.BackgroundImage = My.Resources.ww1
        If Resetter.MIXES >= 6 And Resetter.MIXES <= 10 Then Panel3.BackgroundImage = My.Resources.ww11
    End Sub

    ''' <summary>
    ''' MIX1 of map 1: the values of the designer's layout.
    ''' </summary>
    Sub mixen1()
        ' Each monster N has four lines. The first holds the button's width, height and position.
        ' The second holds goldN and its label's width and position. The third holds montpN,
        ' monftpN, monangN and the width and position of the malN label. The last holds the
        ' picture, the score and two visibility flags. mixerstellung reads these fields in the
        ' same order.
        but1sx = 38 : but1sy = 38 : but1lx = 922 : but1ly = 100
        ' gold1 becomes the text "Gold +60" in mixerstellung. In this mix it also equals score1,
        ' and every block of mixen1 keeps goldN and scoreN equal. The gold label width is 70 in
        ' every block of all four mixes.
        gold1 = 60 : gold1lsx = 70 : gold1llx = 907 : gold1lly = 114
        ' montp1 and monftp1 start equal, so mal1 reads "3/3 Ang: 20". In all four mixes, labtpNsx
        ' is 64 where montpN has one digit and 76 where it has two. Keep that pairing when
        ' changing montpN so the text fits.
        montp1 = 3 : monftp1 = 3 : monang1 = 20 : labtp1sx = 64 : labtp1lx = 908 : labtp1ly = 139
        ' monkn1 sets whether the button is visible and monwe1 whether its mal label is. Both are
        ' True in every block of every mix, so all eighteen monsters start shown.
        monster1 = monknopf1.BackgroundImage : score1 = 60 : monkn1 = True : monwe1 = True
        but2sx = 38 : but2sy = 38 : but2lx = 954 : but2ly = 165
        gold2 = 52 : gold2lsx = 70 : gold2llx = 938 : gold2lly = 180
        montp2 = 2 : monftp2 = 2 : monang2 = 25 : labtp2sx = 64 : labtp2lx = 939 : labtp2ly = 204
        monster2 = monknopf2.BackgroundImage : score2 = 52 : monkn2 = True : monwe2 = True
        but3sx = 38 : but3sy = 38 : but3lx = 137 : but3ly = 112
        gold3 = 98 : gold3lsx = 70 : gold3llx = 122 : gold3lly = 126
        montp3 = 16 : monftp3 = 16 : monang3 = 34 : labtp3sx = 76 : labtp3lx = 118 : labtp3ly = 151
        ' bob1 is used for monsters 3, 11 and 12 in this mix. mixen2 and mixen3 give these three
        ' bob11 instead.
        monster3 = My.Resources.bob1 : score3 = 98 : monkn3 = True : monwe3 = True
        but4sx = 49 : but4sy = 45 : but4lx = 102 : but4ly = 204
        gold4 = 151 : gold4lsx = 70 : gold4llx = 92 : gold4lly = 229
        montp4 = 20 : monftp4 = 20 : monang4 = 31 : labtp4sx = 76 : labtp4lx = 89 : labtp4ly = 249
        monster4 = monknopf4.BackgroundImage : score4 = 151 : monkn4 = True : monwe4 = True
        but5sx = 49 : but5sy = 45 : but5lx = 410 : but5ly = 285
        gold5 = 180 : gold5lsx = 70 : gold5llx = 399 : gold5lly = 309
        montp5 = 22 : monftp5 = 22 : monang5 = 32 : labtp5sx = 76 : labtp5lx = 396 : labtp5ly = 334
        monster5 = My.Resources.mox3 : score5 = 180 : monkn5 = True : monwe5 = True
        ' Monsters 6 and 7 have tall buttons, 38 by 62. Their gold labels start 33 pixels below
        ' the button's top, against 14 for the 38 by 38 buttons such as monster 1.
        but6sx = 38 : but6sy = 62 : but6lx = 928 : but6ly = 232
        gold6 = 90 : gold6lsx = 70 : gold6llx = 912 : gold6lly = 265
        montp6 = 6 : monftp6 = 6 : monang6 = 33 : labtp6sx = 64 : labtp6lx = 916 : labtp6ly = 295
        monster6 = My.Resources.ge1 : score6 = 90 : monkn6 = True : monwe6 = True
        but7sx = 38 : but7sy = 62 : but7lx = 845 : but7ly = 246
        gold7 = 102 : gold7lsx = 70 : gold7llx = 830 : gold7lly = 279
        montp7 = 5 : monftp7 = 5 : monang7 = 33 : labtp7sx = 64 : labtp7lx = 833 : labtp7ly = 309
        monster7 = My.Resources.ge1 : score7 = 102 : monkn7 = True : monwe7 = True
        ' Monster 8 has the largest gold value of this mix, 448, and the widest button, 67 by 60.
        but8sx = 67 : but8sy = 60 : but8lx = 308 : but8ly = 264
        gold8 = 448 : gold8lsx = 70 : gold8llx = 306 : gold8lly = 294
        montp8 = 30 : monftp8 = 30 : monang8 = 42 : labtp8sx = 76 : labtp8lx = 303 : labtp8ly = 325
        monster8 = My.Resources.Exdinomini1 : score8 = 448 : monkn8 = True : monwe8 = True
        but9sx = 38 : but9sy = 38 : but9lx = 833 : but9ly = 65
        gold9 = 65 : gold9lsx = 70 : gold9llx = 818 : gold9lly = 79
        montp9 = 3 : monftp9 = 3 : monang9 = 22 : labtp9sx = 64 : labtp9lx = 821 : labtp9ly = 104
        monster9 = My.Resources.mouse41 : score9 = 65 : monkn9 = True : monwe9 = True
        but10sx = 38 : but10sy = 38 : but10lx = 734 : but10ly = 69
        gold10 = 56 : gold10lsx = 70 : gold10llx = 719 : gold10lly = 83
        montp10 = 3 : monftp10 = 3 : monang10 = 22 : labtp10sx = 64 : labtp10lx = 722 : labtp10ly = 108
        monster10 = My.Resources.mouse41 : score10 = 56 : monkn10 = True : monwe10 = True
        but11sx = 38 : but11sy = 38 : but11lx = 277 : but11ly = 90
        gold11 = 148 : gold11lsx = 70 : gold11llx = 261 : gold11lly = 104
        montp11 = 14 : monftp11 = 14 : monang11 = 33 : labtp11sx = 76 : labtp11lx = 259 : labtp11ly = 129
        monster11 = My.Resources.bob1 : score11 = 148 : monkn11 = True : monwe11 = True
        but12sx = 38 : but12sy = 38 : but12lx = 210 : but12ly = 139
        gold12 = 112 : gold12lsx = 70 : gold12llx = 195 : gold12lly = 153
        montp12 = 13 : monftp12 = 13 : monang12 = 32 : labtp12sx = 76 : labtp12lx = 191 : labtp12ly = 178
        monster12 = My.Resources.bob1 : score12 = 112 : monkn12 = True : monwe12 = True
        ' Monster 13's button is 56 by 56. Its gold label sits 33 pixels below the button's top
        ' and its mal label 57 below.
        but13sx = 56 : but13sy = 56 : but13lx = 616 : but13ly = 277
        gold13 = 322 : gold13lsx = 70 : gold13llx = 609 : gold13lly = 310
        montp13 = 32 : monftp13 = 32 : monang13 = 54 : labtp13sx = 76 : labtp13lx = 606 : labtp13ly = 334
        monster13 = My.Resources.Borg : score13 = 322 : monkn13 = True : monwe13 = True
        but14sx = 38 : but14sy = 38 : but14lx = 545 : but14ly = 268
        gold14 = 144 : gold14lsx = 70 : gold14llx = 530 : gold14lly = 282
        montp14 = 9 : monftp14 = 9 : monang14 = 38 : labtp14sx = 64 : labtp14lx = 533 : labtp14ly = 307
        monster14 = My.Resources.Borg : score14 = 144 : monkn14 = True : monwe14 = True
        but15sx = 38 : but15sy = 38 : but15lx = 709 : but15ly = 268
        gold15 = 156 : gold15lsx = 70 : gold15llx = 694 : gold15lly = 282
        montp15 = 8 : monftp15 = 8 : monang15 = 41 : labtp15sx = 64 : labtp15lx = 697 : labtp15ly = 307
        monster15 = My.Resources.Borg : score15 = 156 : monkn15 = True : monwe15 = True
        ' Monsters 16 and 18 share the picture fip2, the size 44 by 55, montp 21 of 21 and Ang 64.
        ' They differ only in position, gold and score.
        but16sx = 44 : but16sy = 55 : but16lx = 571 : but16ly = 73
        gold16 = 232 : gold16lsx = 70 : gold16llx = 558 : gold16lly = 104
        montp16 = 21 : monftp16 = 21 : monang16 = 64 : labtp16sx = 76 : labtp16lx = 555 : labtp16ly = 130
        monster16 = My.Resources.fip2 : score16 = 232 : monkn16 = True : monwe16 = True
        but17sx = 49 : but17sy = 45 : but17lx = 145 : but17ly = 275
        gold17 = 175 : gold17lsx = 70 : gold17llx = 133 : gold17lly = 300
        montp17 = 22 : monftp17 = 22 : monang17 = 33 : labtp17sx = 76 : labtp17lx = 129 : labtp17ly = 320
        ' Like monsters 1, 2 and 4, monster 17 reuses its button's current picture. If mixen1 ran
        ' after mixerstellung had shown another mix, it would pick up that mix's picture.
        monster17 = monknopf17.BackgroundImage : score17 = 175 : monkn17 = True : monwe17 = True
        but18sx = 44 : but18sy = 55 : but18lx = 464 : but18ly = 69
        gold18 = 208 : gold18lsx = 70 : gold18llx = 451 : gold18lly = 100
        montp18 = 21 : monftp18 = 21 : monang18 = 64 : labtp18sx = 76 : labtp18lx = 447 : labtp18ly = 126
        monster18 = My.Resources.fip2 : score18 = 208 : monkn18 = True : monwe18 = True
    End Sub

    ''' <summary>
    ''' MIX2 of map 1, on MIX1's places.
    ''' </summary>
    Sub mixen2()
        ' Positions, sizes, gold values and label places repeat mixen1 block for block, and only
        ' montp, Ang, pictures and scores change. The exception is the mal widths of monsters 14
        ' and 15, which grow to 76 because their montp reaches two digits.
        but1sx = 38 : but1sy = 38 : but1lx = 922 : but1ly = 100
        gold1 = 60 : gold1lsx = 70 : gold1llx = 907 : gold1lly = 114
        ' Against mixen1, every monster here has montpN and monftpN raised by 2 and monangN
        ' lowered by 5. Monster 1 goes from "3/3 Ang: 20" to "5/5 Ang: 15".
        montp1 = 5 : monftp1 = 5 : monang1 = 15 : labtp1sx = 64 : labtp1lx = 908 : labtp1ly = 139
        ' In this mix scoreN equals montpN instead of goldN, so monster 1 scores 5 while its gold
        ' label still reads "Gold +60".
        monster1 = My.Resources.rob1 : score1 = 5 : monkn1 = True : monwe1 = True
        but2sx = 38 : but2sy = 38 : but2lx = 954 : but2ly = 165
        gold2 = 52 : gold2lsx = 70 : gold2llx = 938 : gold2lly = 180
        montp2 = 4 : monftp2 = 4 : monang2 = 20 : labtp2sx = 64 : labtp2lx = 939 : labtp2ly = 204
        monster2 = My.Resources.rob1 : score2 = 4 : monkn2 = True : monwe2 = True
        but3sx = 38 : but3sy = 38 : but3lx = 137 : but3ly = 112
        gold3 = 98 : gold3lsx = 70 : gold3llx = 122 : gold3lly = 126
        montp3 = 18 : monftp3 = 18 : monang3 = 29 : labtp3sx = 76 : labtp3lx = 118 : labtp3ly = 151
        monster3 = My.Resources.rod2 : score3 = 18 : monkn3 = True : monwe3 = True
        but4sx = 49 : but4sy = 45 : but4lx = 102 : but4ly = 204
        gold4 = 151 : gold4lsx = 70 : gold4llx = 92 : gold4lly = 229
        montp4 = 22 : monftp4 = 22 : monang4 = 26 : labtp4sx = 76 : labtp4lx = 89 : labtp4ly = 249
        monster4 = My.Resources.rod21 : score4 = 22 : monkn4 = True : monwe4 = True
        but5sx = 49 : but5sy = 45 : but5lx = 410 : but5ly = 285
        gold5 = 180 : gold5lsx = 70 : gold5llx = 399 : gold5lly = 309
        montp5 = 24 : monftp5 = 24 : monang5 = 27 : labtp5sx = 76 : labtp5lx = 396 : labtp5ly = 334
        monster5 = My.Resources.mox21 : score5 = 24 : monkn5 = True : monwe5 = True
        but6sx = 38 : but6sy = 62 : but6lx = 928 : but6ly = 232
        gold6 = 90 : gold6lsx = 70 : gold6llx = 912 : gold6lly = 265
        montp6 = 8 : monftp6 = 8 : monang6 = 28 : labtp6sx = 64 : labtp6lx = 916 : labtp6ly = 295
        monster6 = My.Resources.gob1 : score6 = 8 : monkn6 = True : monwe6 = True
        but7sx = 38 : but7sy = 62 : but7lx = 845 : but7ly = 246
        gold7 = 102 : gold7lsx = 70 : gold7llx = 830 : gold7lly = 279
        montp7 = 7 : monftp7 = 7 : monang7 = 28 : labtp7sx = 64 : labtp7lx = 833 : labtp7ly = 309
        monster7 = My.Resources.gob1 : score7 = 7 : monkn7 = True : monwe7 = True
        but8sx = 67 : but8sy = 60 : but8lx = 308 : but8ly = 264
        gold8 = 448 : gold8lsx = 70 : gold8llx = 306 : gold8lly = 294
        montp8 = 32 : monftp8 = 32 : monang8 = 37 : labtp8sx = 76 : labtp8lx = 303 : labtp8ly = 325
        ' Monster 8 keeps Exdinomini1, the one picture that every mix gives to the same monster.
        monster8 = My.Resources.Exdinomini1 : score8 = 32 : monkn8 = True : monwe8 = True
        but9sx = 38 : but9sy = 38 : but9lx = 833 : but9ly = 65
        gold9 = 65 : gold9lsx = 70 : gold9llx = 818 : gold9lly = 79
        montp9 = 5 : monftp9 = 5 : monang9 = 17 : labtp9sx = 64 : labtp9lx = 821 : labtp9ly = 104
        monster9 = My.Resources.schab1 : score9 = 5 : monkn9 = True : monwe9 = True
        but10sx = 38 : but10sy = 38 : but10lx = 734 : but10ly = 69
        gold10 = 56 : gold10lsx = 70 : gold10llx = 719 : gold10lly = 83
        montp10 = 5 : monftp10 = 5 : monang10 = 17 : labtp10sx = 64 : labtp10lx = 722 : labtp10ly = 108
        monster10 = My.Resources.schab1 : score10 = 5 : monkn10 = True : monwe10 = True
        but11sx = 38 : but11sy = 38 : but11lx = 277 : but11ly = 90
        gold11 = 148 : gold11lsx = 70 : gold11llx = 261 : gold11lly = 104
        montp11 = 16 : monftp11 = 16 : monang11 = 28 : labtp11sx = 76 : labtp11lx = 259 : labtp11ly = 129
        monster11 = My.Resources.bob11 : score11 = 16 : monkn11 = True : monwe11 = True
        but12sx = 38 : but12sy = 38 : but12lx = 210 : but12ly = 139
        gold12 = 112 : gold12lsx = 70 : gold12llx = 195 : gold12lly = 153
        montp12 = 15 : monftp12 = 15 : monang12 = 27 : labtp12sx = 76 : labtp12lx = 191 : labtp12ly = 178
        monster12 = My.Resources.bob11 : score12 = 15 : monkn12 = True : monwe12 = True
        but13sx = 56 : but13sy = 56 : but13lx = 616 : but13ly = 277
        gold13 = 322 : gold13lsx = 70 : gold13llx = 609 : gold13lly = 310
        montp13 = 34 : monftp13 = 34 : monang13 = 49 : labtp13sx = 76 : labtp13lx = 606 : labtp13ly = 334
        ' Monster 13 gets Borg1 with 34/34 and Ang 49, and its score of 34 again matches montp13.
        monster13 = My.Resources.Borg1 : score13 = 34 : monkn13 = True : monwe13 = True
        but14sx = 38 : but14sy = 38 : but14lx = 545 : but14ly = 268
        gold14 = 144 : gold14lsx = 70 : gold14llx = 530 : gold14lly = 282
        montp14 = 11 : monftp14 = 11 : monang14 = 33 : labtp14sx = 76 : labtp14lx = 533 : labtp14ly = 307
        monster14 = My.Resources.brg1 : score14 = 11 : monkn14 = True : monwe14 = True
        but15sx = 38 : but15sy = 38 : but15lx = 709 : but15ly = 268
        gold15 = 156 : gold15lsx = 70 : gold15llx = 694 : gold15lly = 282
        montp15 = 10 : monftp15 = 10 : monang15 = 36 : labtp15sx = 76 : labtp15lx = 697 : labtp15ly = 307
        monster15 = My.Resources.brg1 : score15 = 10 : monkn15 = True : monwe15 = True
        but16sx = 44 : but16sy = 55 : but16lx = 571 : but16ly = 73
        gold16 = 232 : gold16lsx = 70 : gold16llx = 558 : gold16lly = 104
        montp16 = 23 : monftp16 = 23 : monang16 = 59 : labtp16sx = 76 : labtp16lx = 555 : labtp16ly = 130
        monster16 = My.Resources.Roger : score16 = 23 : monkn16 = True : monwe16 = True
        but17sx = 49 : but17sy = 45 : but17lx = 145 : but17ly = 275
        gold17 = 175 : gold17lsx = 70 : gold17llx = 133 : gold17lly = 300
        montp17 = 24 : monftp17 = 24 : monang17 = 28 : labtp17sx = 76 : labtp17lx = 129 : labtp17ly = 320
        ' Flutch appears only at monster 17 in this mix, while Roger covers monsters 16 and 18.
        monster17 = My.Resources.Flutch : score17 = 24 : monkn17 = True : monwe17 = True
        but18sx = 44 : but18sy = 55 : but18lx = 464 : but18ly = 69
        gold18 = 208 : gold18lsx = 70 : gold18llx = 451 : gold18lly = 100
        montp18 = 23 : monftp18 = 23 : monang18 = 59 : labtp18sx = 76 : labtp18lx = 447 : labtp18ly = 126
        ' Monster 18 mirrors monster 16 here too. Both have Roger, 23/23, Ang 59 and score 23, and
        ' only the gold differs: 208 against 232.
        monster18 = My.Resources.Roger : score18 = 23 : monkn18 = True : monwe18 = True
    End Sub

    ''' <summary>
    ''' MIX3 of map 1, on MIX1's places.
    ''' </summary>
    Sub mixen3()
        ' mixen3 uses mixen2's pictures monster for monster. Its numbers come from mixen1: gold
        ' and montp are doubled and Ang is raised by 5.
        but1sx = 38 : but1sy = 38 : but1lx = 922 : but1ly = 100
        ' gold1 = 120 is twice mixen1's 60. The same doubling holds in every block, up to 896 for
        ' monster 8.
        gold1 = 120 : gold1lsx = 70 : gold1llx = 907 : gold1lly = 114
        ' Doubling mixen1's 3 and adding 5 to its 20 gives mal1 the text "6/6 Ang: 25".
        montp1 = 6 : monftp1 = 6 : monang1 = 25 : labtp1sx = 64 : labtp1lx = 908 : labtp1ly = 139
        ' Scores here run 1, 2, 3 and repeat six times down the eighteen monsters. They follow
        ' neither gold nor montp.
        monster1 = My.Resources.rob1 : score1 = 1 : monkn1 = True : monwe1 = True
        but2sx = 38 : but2sy = 38 : but2lx = 954 : but2ly = 165
        gold2 = 104 : gold2lsx = 70 : gold2llx = 938 : gold2lly = 180
        montp2 = 4 : monftp2 = 4 : monang2 = 30 : labtp2sx = 64 : labtp2lx = 939 : labtp2ly = 204
        monster2 = My.Resources.rob1 : score2 = 2 : monkn2 = True : monwe2 = True
        but3sx = 38 : but3sy = 38 : but3lx = 137 : but3ly = 112
        gold3 = 196 : gold3lsx = 70 : gold3llx = 122 : gold3lly = 126
        montp3 = 32 : monftp3 = 32 : monang3 = 39 : labtp3sx = 76 : labtp3lx = 118 : labtp3ly = 151
        monster3 = My.Resources.rod2 : score3 = 3 : monkn3 = True : monwe3 = True
        but4sx = 49 : but4sy = 45 : but4lx = 102 : but4ly = 204
        gold4 = 302 : gold4lsx = 70 : gold4llx = 92 : gold4lly = 229
        montp4 = 40 : monftp4 = 40 : monang4 = 36 : labtp4sx = 76 : labtp4lx = 89 : labtp4ly = 249
        monster4 = My.Resources.rod21 : score4 = 1 : monkn4 = True : monwe4 = True
        but5sx = 49 : but5sy = 45 : but5lx = 410 : but5ly = 285
        gold5 = 360 : gold5lsx = 70 : gold5llx = 399 : gold5lly = 309
        montp5 = 44 : monftp5 = 44 : monang5 = 37 : labtp5sx = 76 : labtp5lx = 396 : labtp5ly = 334
        monster5 = My.Resources.mox21 : score5 = 2 : monkn5 = True : monwe5 = True
        but6sx = 38 : but6sy = 62 : but6lx = 928 : but6ly = 232
        gold6 = 180 : gold6lsx = 70 : gold6llx = 912 : gold6lly = 265
        ' Monster 6's montp reaches 12, so its mal width becomes 76. Monster 7's does too, at 10.
        montp6 = 12 : monftp6 = 12 : monang6 = 38 : labtp6sx = 76 : labtp6lx = 916 : labtp6ly = 295
        monster6 = My.Resources.gob1 : score6 = 3 : monkn6 = True : monwe6 = True
        but7sx = 38 : but7sy = 62 : but7lx = 845 : but7ly = 246
        gold7 = 204 : gold7lsx = 70 : gold7llx = 830 : gold7lly = 279
        montp7 = 10 : monftp7 = 10 : monang7 = 38 : labtp7sx = 76 : labtp7lx = 833 : labtp7ly = 309
        monster7 = My.Resources.gob1 : score7 = 1 : monkn7 = True : monwe7 = True
        but8sx = 67 : but8sy = 60 : but8lx = 308 : but8ly = 264
        ' 896 is the highest gold value in the four mixes. It pairs with montp 60 and Ang 47.
        gold8 = 896 : gold8lsx = 70 : gold8llx = 306 : gold8lly = 294
        montp8 = 60 : monftp8 = 60 : monang8 = 47 : labtp8sx = 76 : labtp8lx = 303 : labtp8ly = 325
        monster8 = My.Resources.Exdinomini1 : score8 = 2 : monkn8 = True : monwe8 = True
        but9sx = 38 : but9sy = 38 : but9lx = 833 : but9ly = 65
        gold9 = 130 : gold9lsx = 70 : gold9llx = 818 : gold9lly = 79
        montp9 = 6 : monftp9 = 6 : monang9 = 27 : labtp9sx = 64 : labtp9lx = 821 : labtp9ly = 104
        monster9 = My.Resources.schab1 : score9 = 3 : monkn9 = True : monwe9 = True
        but10sx = 38 : but10sy = 38 : but10lx = 734 : but10ly = 69
        gold10 = 112 : gold10lsx = 70 : gold10llx = 719 : gold10lly = 83
        montp10 = 6 : monftp10 = 6 : monang10 = 27 : labtp10sx = 64 : labtp10lx = 722 : labtp10ly = 108
        monster10 = My.Resources.schab1 : score10 = 1 : monkn10 = True : monwe10 = True
        but11sx = 38 : but11sy = 38 : but11lx = 277 : but11ly = 90
        gold11 = 296 : gold11lsx = 70 : gold11llx = 261 : gold11lly = 104
        montp11 = 28 : monftp11 = 28 : monang11 = 38 : labtp11sx = 76 : labtp11lx = 259 : labtp11ly = 129
        monster11 = My.Resources.bob11 : score11 = 2 : monkn11 = True : monwe11 = True
        but12sx = 38 : but12sy = 38 : but12lx = 210 : but12ly = 139
        gold12 = 224 : gold12lsx = 70 : gold12llx = 195 : gold12lly = 153
        montp12 = 26 : monftp12 = 26 : monang12 = 37 : labtp12sx = 76 : labtp12lx = 191 : labtp12ly = 178
        monster12 = My.Resources.bob11 : score12 = 3 : monkn12 = True : monwe12 = True
        but13sx = 56 : but13sy = 56 : but13lx = 616 : but13ly = 277
        gold13 = 644 : gold13lsx = 70 : gold13llx = 609 : gold13lly = 310
        ' montp13 = 64 is the largest montp of any monster in the four mixes.
        montp13 = 64 : monftp13 = 64 : monang13 = 59 : labtp13sx = 76 : labtp13lx = 606 : labtp13ly = 334
        monster13 = My.Resources.Borg1 : score13 = 1 : monkn13 = True : monwe13 = True
        but14sx = 38 : but14sy = 38 : but14lx = 545 : but14ly = 268
        gold14 = 288 : gold14lsx = 70 : gold14llx = 530 : gold14lly = 282
        montp14 = 18 : monftp14 = 18 : monang14 = 43 : labtp14sx = 76 : labtp14lx = 533 : labtp14ly = 307
        monster14 = My.Resources.brg1 : score14 = 2 : monkn14 = True : monwe14 = True
        but15sx = 38 : but15sy = 38 : but15lx = 709 : but15ly = 268
        gold15 = 312 : gold15lsx = 70 : gold15llx = 694 : gold15lly = 282
        montp15 = 16 : monftp15 = 16 : monang15 = 46 : labtp15sx = 76 : labtp15lx = 697 : labtp15ly = 307
        monster15 = My.Resources.brg1 : score15 = 3 : monkn15 = True : monwe15 = True
        but16sx = 44 : but16sy = 55 : but16lx = 571 : but16ly = 73
        gold16 = 464 : gold16lsx = 70 : gold16llx = 558 : gold16lly = 104
        montp16 = 42 : monftp16 = 42 : monang16 = 69 : labtp16sx = 76 : labtp16lx = 555 : labtp16ly = 130
        monster16 = My.Resources.Roger : score16 = 1 : monkn16 = True : monwe16 = True
        but17sx = 49 : but17sy = 45 : but17lx = 145 : but17ly = 275
        gold17 = 350 : gold17lsx = 70 : gold17llx = 133 : gold17lly = 300
        montp17 = 44 : monftp17 = 44 : monang17 = 38 : labtp17sx = 76 : labtp17lx = 129 : labtp17ly = 320
        monster17 = My.Resources.Flutch : score17 = 2 : monkn17 = True : monwe17 = True
        but18sx = 44 : but18sy = 55 : but18lx = 464 : but18ly = 69
        gold18 = 416 : gold18lsx = 70 : gold18llx = 451 : gold18lly = 100
        montp18 = 42 : monftp18 = 42 : monang18 = 69 : labtp18sx = 76 : labtp18lx = 447 : labtp18ly = 126
        ' Monster 18's score of 3 closes the sixth run of 1, 2, 3.
        monster18 = My.Resources.Roger : score18 = 3 : monkn18 = True : monwe18 = True
    End Sub

    ''' <summary>
    ''' MIX1 of map 2, on the places of map 1's MIX1.
    ''' </summary>
    Sub mixen6()
        ' Places, sizes and label places repeat mixen1. Each gold value is mixen1's plus 20, each
        ' montp plus 4 and each Ang plus 10.
        but1sx = 38 : but1sy = 38 : but1lx = 922 : but1ly = 100
        gold1 = 80 : gold1lsx = 70 : gold1llx = 907 : gold1lly = 114
        ' With those offsets, monster 1 reads "7/7 Ang: 30" and its gold label reads "Gold +80".
        montp1 = 7 : monftp1 = 7 : monang1 = 30 : labtp1sx = 64 : labtp1lx = 908 : labtp1ly = 139
        ' As in mixen1, each scoreN equals goldN, so monster 1 scores 80.
        monster1 = My.Resources.Spacebam : score1 = 80 : monkn1 = True : monwe1 = True
        but2sx = 38 : but2sy = 38 : but2lx = 954 : but2ly = 165
        gold2 = 72 : gold2lsx = 70 : gold2llx = 938 : gold2lly = 180
        montp2 = 6 : monftp2 = 6 : monang2 = 35 : labtp2sx = 64 : labtp2lx = 939 : labtp2ly = 204
        monster2 = My.Resources.Spacebam : score2 = 72 : monkn2 = True : monwe2 = True
        but3sx = 38 : but3sy = 38 : but3lx = 137 : but3ly = 112
        gold3 = 118 : gold3lsx = 70 : gold3llx = 122 : gold3lly = 126
        montp3 = 20 : monftp3 = 20 : monang3 = 44 : labtp3sx = 76 : labtp3lx = 118 : labtp3ly = 151
        monster3 = My.Resources.kup : score3 = 118 : monkn3 = True : monwe3 = True
        but4sx = 49 : but4sy = 45 : but4lx = 102 : but4ly = 204
        gold4 = 171 : gold4lsx = 70 : gold4llx = 92 : gold4lly = 229
        montp4 = 24 : monftp4 = 24 : monang4 = 41 : labtp4sx = 76 : labtp4lx = 89 : labtp4ly = 249
        monster4 = My.Resources.kup : score4 = 171 : monkn4 = True : monwe4 = True
        but5sx = 49 : but5sy = 45 : but5lx = 410 : but5ly = 285
        gold5 = 200 : gold5lsx = 70 : gold5llx = 399 : gold5lly = 309
        montp5 = 26 : monftp5 = 26 : monang5 = 42 : labtp5sx = 76 : labtp5lx = 396 : labtp5ly = 334
        monster5 = My.Resources.rob2 : score5 = 200 : monkn5 = True : monwe5 = True
        but6sx = 38 : but6sy = 62 : but6lx = 928 : but6ly = 232
        gold6 = 110 : gold6lsx = 70 : gold6llx = 912 : gold6lly = 265
        ' montp6 = 10 needs the 76-wide label, while monster 7 with 9 keeps 64 at its own place.
        montp6 = 10 : monftp6 = 10 : monang6 = 43 : labtp6sx = 76 : labtp6lx = 916 : labtp6ly = 295
        monster6 = My.Resources.rod2 : score6 = 110 : monkn6 = True : monwe6 = True
        but7sx = 38 : but7sy = 62 : but7lx = 845 : but7ly = 246
        gold7 = 122 : gold7lsx = 70 : gold7llx = 830 : gold7lly = 279
        montp7 = 9 : monftp7 = 9 : monang7 = 43 : labtp7sx = 64 : labtp7lx = 833 : labtp7ly = 309
        monster7 = My.Resources.rod2 : score7 = 122 : monkn7 = True : monwe7 = True
        but8sx = 67 : but8sy = 60 : but8lx = 308 : but8ly = 264
        gold8 = 468 : gold8lsx = 70 : gold8llx = 306 : gold8lly = 294
        montp8 = 34 : monftp8 = 34 : monang8 = 52 : labtp8sx = 76 : labtp8lx = 303 : labtp8ly = 325
        ' Monster 8 moves from 448 to 468 gold and from 30 to 34 montp, the same +20 and +4 as
        ' every other block.
        monster8 = My.Resources.Exdinomini1 : score8 = 468 : monkn8 = True : monwe8 = True
        but9sx = 38 : but9sy = 38 : but9lx = 833 : but9ly = 65
        gold9 = 85 : gold9lsx = 70 : gold9llx = 818 : gold9lly = 79
        montp9 = 7 : monftp9 = 7 : monang9 = 32 : labtp9sx = 64 : labtp9lx = 821 : labtp9ly = 104
        monster9 = My.Resources.mox21 : score9 = 85 : monkn9 = True : monwe9 = True
        but10sx = 38 : but10sy = 38 : but10lx = 734 : but10ly = 69
        gold10 = 76 : gold10lsx = 70 : gold10llx = 719 : gold10lly = 83
        montp10 = 7 : monftp10 = 7 : monang10 = 32 : labtp10sx = 64 : labtp10lx = 722 : labtp10ly = 108
        monster10 = My.Resources.mox21 : score10 = 76 : monkn10 = True : monwe10 = True
        but11sx = 38 : but11sy = 38 : but11lx = 277 : but11ly = 90
        gold11 = 168 : gold11lsx = 70 : gold11llx = 261 : gold11lly = 104
        montp11 = 18 : monftp11 = 18 : monang11 = 43 : labtp11sx = 76 : labtp11lx = 259 : labtp11ly = 129
        monster11 = My.Resources.gob1 : score11 = 168 : monkn11 = True : monwe11 = True
        but12sx = 38 : but12sy = 38 : but12lx = 210 : but12ly = 139
        gold12 = 132 : gold12lsx = 70 : gold12llx = 195 : gold12lly = 153
        montp12 = 17 : monftp12 = 17 : monang12 = 42 : labtp12sx = 76 : labtp12lx = 191 : labtp12ly = 178
        monster12 = My.Resources.gob1 : score12 = 132 : monkn12 = True : monwe12 = True
        but13sx = 56 : but13sy = 56 : but13lx = 616 : but13ly = 277
        gold13 = 342 : gold13lsx = 70 : gold13llx = 609 : gold13lly = 310
        montp13 = 36 : monftp13 = 36 : monang13 = 64 : labtp13sx = 76 : labtp13lx = 606 : labtp13ly = 334
        monster13 = My.Resources.Borg1 : score13 = 342 : monkn13 = True : monwe13 = True
        but14sx = 38 : but14sy = 38 : but14lx = 545 : but14ly = 268
        gold14 = 164 : gold14lsx = 70 : gold14llx = 530 : gold14lly = 282
        montp14 = 13 : monftp14 = 13 : monang14 = 48 : labtp14sx = 76 : labtp14lx = 533 : labtp14ly = 307
        monster14 = My.Resources.schab1 : score14 = 164 : monkn14 = True : monwe14 = True
        but15sx = 38 : but15sy = 38 : but15lx = 709 : but15ly = 268
        gold15 = 176 : gold15lsx = 70 : gold15llx = 694 : gold15lly = 282
        montp15 = 12 : monftp15 = 12 : monang15 = 51 : labtp15sx = 76 : labtp15lx = 697 : labtp15ly = 307
        monster15 = My.Resources.schab1 : score15 = 176 : monkn15 = True : monwe15 = True
        but16sx = 44 : but16sy = 55 : but16lx = 571 : but16ly = 73
        gold16 = 252 : gold16lsx = 70 : gold16llx = 558 : gold16lly = 104
        montp16 = 25 : monftp16 = 25 : monang16 = 74 : labtp16sx = 76 : labtp16lx = 555 : labtp16ly = 130
        monster16 = My.Resources.Flutch : score16 = 252 : monkn16 = True : monwe16 = True
        but17sx = 49 : but17sy = 45 : but17lx = 145 : but17ly = 275
        gold17 = 195 : gold17lsx = 70 : gold17llx = 133 : gold17lly = 300
        montp17 = 26 : monftp17 = 26 : monang17 = 43 : labtp17sx = 76 : labtp17lx = 129 : labtp17ly = 320
        monster17 = My.Resources.Roger : score17 = 195 : monkn17 = True : monwe17 = True
        but18sx = 44 : but18sy = 55 : but18lx = 464 : but18ly = 69
        gold18 = 228 : gold18lsx = 70 : gold18llx = 451 : gold18lly = 100
        montp18 = 25 : monftp18 = 25 : monang18 = 74 : labtp18sx = 76 : labtp18lx = 447 : labtp18ly = 126
        ' Monster 18 mirrors monster 16 again: Flutch, 25/25 and Ang 74. Only place, gold and
        ' score differ, 228 against 252.
        monster18 = My.Resources.Flutch : score18 = 228 : monkn18 = True : monwe18 = True
    End Sub

    ''' <summary>
    ''' Puts the fields of the eighteen monster blocks onto monknopfN, malN and galN.
    ''' </summary>
    Sub mixerstellung()
        ' Each monster N drives three controls. monknopfN takes the button fields, malN the montp
        ' text and width, and galN the gold text. Both labels are always 13 pixels high.
        monknopf1.Size = New Size(but1sx, but1sy) : monknopf1.Location = New Point(but1lx, but1ly)
        ' The button shows the picture chosen by the mixenN routine. Its visibility follows
        ' monkn1, so False would hide the button while its size and place are still applied.
        monknopf1.BackgroundImage = monster1 : monknopf1.Visible = monkn1
        mal1.Size = New Size(labtp1sx, 13) : mal1.Location = New Point(labtp1lx, labtp1ly)
        ' & turns the integers into text, so mix 2 gives "5/5 Ang: 15". The first number is montp1
        ' and the second monftp1, which every shown mixen routine sets equal.
        mal1.Text = montp1 & "/" & monftp1 & " " & "Ang:" & " " & monang1 : mal1.Visible = monwe1
        ' Only galN's size, place and text are set here. This routine never changes the gold
        ' label's visibility.
        gal1.Size = New Size(gold1lsx, 13) : gal1.Location = New Point(gold1llx, gold1lly)
        ' Mix 3 gives "Gold +120" here and mix 6 gives "Gold +80".
        gal1.Text = "Gold +" & gold1
        monknopf2.Size = New Size(but2sx, but2sy) : monknopf2.Location = New Point(but2lx, but2ly)
        monknopf2.BackgroundImage = monster2 : monknopf2.Visible = monkn2
        mal2.Size = New Size(labtp2sx, 13) : mal2.Location = New Point(labtp2lx, labtp2ly)
        mal2.Text = montp2 & "/" & monftp2 & " " & "Ang:" & " " & monang2 : mal2.Visible = monwe2
        gal2.Size = New Size(gold2lsx, 13) : gal2.Location = New Point(gold2llx, gold2lly)
        gal2.Text = "Gold +" & gold2
        monknopf3.Size = New Size(but3sx, but3sy) : monknopf3.Location = New Point(but3lx, but3ly)
        monknopf3.BackgroundImage = monster3 : monknopf3.Visible = monkn3
        mal3.Size = New Size(labtp3sx, 13) : mal3.Location = New Point(labtp3lx, labtp3ly)
        mal3.Text = montp3 & "/" & monftp3 & " " & "Ang:" & " " & monang3 : mal3.Visible = monwe3
        gal3.Size = New Size(gold3lsx, 13) : gal3.Location = New Point(gold3llx, gold3lly)
        gal3.Text = "Gold +" & gold3
        monknopf4.Size = New Size(but4sx, but4sy) : monknopf4.Location = New Point(but4lx, but4ly)
        monknopf4.BackgroundImage = monster4 : monknopf4.Visible = monkn4
        mal4.Size = New Size(labtp4sx, 13) : mal4.Location = New Point(labtp4lx, labtp4ly)
        mal4.Text = montp4 & "/" & monftp4 & " " & "Ang:" & " " & monang4 : mal4.Visible = monwe4
        gal4.Size = New Size(gold4lsx, 13) : gal4.Location = New Point(gold4llx, gold4lly)
        gal4.Text = "Gold +" & gold4
        monknopf5.Size = New Size(but5sx, but5sy) : monknopf5.Location = New Point(but5lx, but5ly)
        monknopf5.BackgroundImage = monster5 : monknopf5.Visible = monkn5
        mal5.Size = New Size(labtp5sx, 13) : mal5.Location = New Point(labtp5lx, labtp5ly)
        mal5.Text = montp5 & "/" & monftp5 & " " & "Ang:" & " " & monang5 : mal5.Visible = monwe5
        gal5.Size = New Size(gold5lsx, 13) : gal5.Location = New Point(gold5llx, gold5lly)
        gal5.Text = "Gold +" & gold5
        monknopf6.Size = New Size(but6sx, but6sy) : monknopf6.Location = New Point(but6lx, but6ly)
        monknopf6.BackgroundImage = monster6 : monknopf6.Visible = monkn6
        mal6.Size = New Size(labtp6sx, 13) : mal6.Location = New Point(labtp6lx, labtp6ly)
        mal6.Text = montp6 & "/" & monftp6 & " " & "Ang:" & " " & monang6 : mal6.Visible = monwe6
        gal6.Size = New Size(gold6lsx, 13) : gal6.Location = New Point(gold6llx, gold6lly)
        gal6.Text = "Gold +" & gold6
        monknopf7.Size = New Size(but7sx, but7sy) : monknopf7.Location = New Point(but7lx, but7ly)
        monknopf7.BackgroundImage = monster7 : monknopf7.Visible = monkn7
        mal7.Size = New Size(labtp7sx, 13) : mal7.Location = New Point(labtp7lx, labtp7ly)
        mal7.Text = montp7 & "/" & monftp7 & " " & "Ang:" & " " & monang7 : mal7.Visible = monwe7
        gal7.Size = New Size(gold7lsx, 13) : gal7.Location = New Point(gold7llx, gold7lly)
        gal7.Text = "Gold +" & gold7
        ' Monster 8's button at 67 by 60 is the only one wider than 56 pixels in any mix.
        monknopf8.Size = New Size(but8sx, but8sy) : monknopf8.Location = New Point(but8lx, but8ly)
        monknopf8.BackgroundImage = monster8 : monknopf8.Visible = monkn8
        mal8.Size = New Size(labtp8sx, 13) : mal8.Location = New Point(labtp8lx, labtp8ly)
        mal8.Text = montp8 & "/" & monftp8 & " " & "Ang:" & " " & monang8 : mal8.Visible = monwe8
        gal8.Size = New Size(gold8lsx, 13) : gal8.Location = New Point(gold8llx, gold8lly)
        gal8.Text = "Gold +" & gold8
        monknopf9.Size = New Size(but9sx, but9sy) : monknopf9.Location = New Point(but9lx, but9ly)
        monknopf9.BackgroundImage = monster9 : monknopf9.Visible = monkn9
        mal9.Size = New Size(labtp9sx, 13) : mal9.Location = New Point(labtp9lx, labtp9ly)
        mal9.Text = montp9 & "/" & monftp9 & " " & "Ang:" & " " & monang9 : mal9.Visible = monwe9
        gal9.Size = New Size(gold9lsx, 13) : gal9.Location = New Point(gold9llx, gold9lly)
        gal9.Text = "Gold +" & gold9
        monknopf10.Size = New Size(but10sx, but10sy) : monknopf10.Location = New Point(but10lx, but10ly)
        monknopf10.BackgroundImage = monster10 : monknopf10.Visible = monkn10
        mal10.Size = New Size(labtp10sx, 13) : mal10.Location = New Point(labtp10lx, labtp10ly)
        mal10.Text = montp10 & "/" & monftp10 & " " & "Ang:" & " " & monang10 : mal10.Visible = monwe10
        gal10.Size = New Size(gold10lsx, 13) : gal10.Location = New Point(gold10llx, gold10lly)
        gal10.Text = "Gold +" & gold10
        monknopf11.Size = New Size(but11sx, but11sy) : monknopf11.Location = New Point(but11lx, but11ly)
        monknopf11.BackgroundImage = monster11 : monknopf11.Visible = monkn11
        mal11.Size = New Size(labtp11sx, 13) : mal11.Location = New Point(labtp11lx, labtp11ly)
        mal11.Text = montp11 & "/" & monftp11 & " " & "Ang:" & " " & monang11 : mal11.Visible = monwe11
        gal11.Size = New Size(gold11lsx, 13) : gal11.Location = New Point(gold11llx, gold11lly)
        gal11.Text = "Gold +" & gold11
        monknopf12.Size = New Size(but12sx, but12sy) : monknopf12.Location = New Point(but12lx, but12ly)
        monknopf12.BackgroundImage = monster12 : monknopf12.Visible = monkn12
        mal12.Size = New Size(labtp12sx, 13) : mal12.Location = New Point(labtp12lx, labtp12ly)
        mal12.Text = montp12 & "/" & monftp12 & " " & "Ang:" & " " & monang12 : mal12.Visible = monwe12
        gal12.Size = New Size(gold12lsx, 13) : gal12.Location = New Point(gold12llx, gold12lly)
        gal12.Text = "Gold +" & gold12
        ' Each block touches only its own three controls, so the order of the eighteen blocks has
        ' no effect on the result.
        monknopf13.Size = New Size(but13sx, but13sy) : monknopf13.Location = New Point(but13lx, but13ly)
        monknopf13.BackgroundImage = monster13 : monknopf13.Visible = monkn13
        mal13.Size = New Size(labtp13sx, 13) : mal13.Location = New Point(labtp13lx, labtp13ly)
        mal13.Text = montp13 & "/" & monftp13 & " " & "Ang:" & " " & monang13 : mal13.Visible = monwe13
        gal13.Size = New Size(gold13lsx, 13) : gal13.Location = New Point(gold13llx, gold13lly)
        gal13.Text = "Gold +" & gold13
        monknopf14.Size = New Size(but14sx, but14sy) : monknopf14.Location = New Point(but14lx, but14ly)
        monknopf14.BackgroundImage = monster14 : monknopf14.Visible = monkn14
        mal14.Size = New Size(labtp14sx, 13) : mal14.Location = New Point(labtp14lx, labtp14ly)
        mal14.Text = montp14 & "/" & monftp14 & " " & "Ang:" & " " & monang14 : mal14.Visible = monwe14
        gal14.Size = New Size(gold14lsx, 13) : gal14.Location = New Point(gold14llx, gold14lly)
        gal14.Text = "Gold +" & gold14
        monknopf15.Size = New Size(but15sx, but15sy) : monknopf15.Location = New Point(but15lx, but15ly)
        monknopf15.BackgroundImage = monster15 : monknopf15.Visible = monkn15
        mal15.Size = New Size(labtp15sx, 13) : mal15.Location = New Point(labtp15lx, labtp15ly)
        mal15.Text = montp15 & "/" & monftp15 & " " & "Ang:" & " " & monang15 : mal15.Visible = monwe15
        gal15.Size = New Size(gold15lsx, 13) : gal15.Location = New Point(gold15llx, gold15lly)
        gal15.Text = "Gold +" & gold15
        monknopf16.Size = New Size(but16sx, but16sy) : monknopf16.Location = New Point(but16lx, but16ly)
        monknopf16.BackgroundImage = monster16 : monknopf16.Visible = monkn16
        mal16.Size = New Size(labtp16sx, 13) : mal16.Location = New Point(labtp16lx, labtp16ly)
        mal16.Text = montp16 & "/" & monftp16 & " " & "Ang:" & " " & monang16 : mal16.Visible = monwe16
        gal16.Size = New Size(gold16lsx, 13) : gal16.Location = New Point(gold16llx, gold16lly)
        gal16.Text = "Gold +" & gold16
        monknopf17.Size = New Size(but17sx, but17sy) : monknopf17.Location = New Point(but17lx, but17ly)
        monknopf17.BackgroundImage = monster17 : monknopf17.Visible = monkn17
        mal17.Size = New Size(labtp17sx, 13) : mal17.Location = New Point(labtp17lx, labtp17ly)
        mal17.Text = montp17 & "/" & monftp17 & " " & "Ang:" & " " & monang17 : mal17.Visible = monwe17
        gal17.Size = New Size(gold17lsx, 13) : gal17.Location = New Point(gold17llx, gold17lly)
        gal17.Text = "Gold +" & gold17
        ' Block 18 is the last one. Each monster needs its fields set in every mixenN routine as
        ' well as a block here, or its controls keep stale values.
        monknopf18.Size = New Size(but18sx, but18sy) : monknopf18.Location = New Point(but18lx, but18ly)
        monknopf18.BackgroundImage = monster18 : monknopf18.Visible = monkn18
        mal18.Size = New Size(labtp18sx, 13) : mal18.Location = New Point(labtp18lx, labtp18ly)
        mal18.Text = montp18 & "/" & monftp18 & " " & "Ang:" & " " & monang18 : mal18.Visible = monwe18
        gal18.Size = New Size(gold18lsx, 13) : gal18.Location = New Point(gold18llx, gold18lly)
        gal18.Text = "Gold +" & gold18
    End Sub
End Class
