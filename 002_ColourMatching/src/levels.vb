''' <summary>
''' Holds the whole game state as Shared fields, so the program has a single copy of it; each
''' level_N routine loads one level's settings by overwriting those fields.
''' </summary>
Public Class levels

    ''' <summary>
    ''' Set only by the level_N routines, each to the number in its own name, 1 to 99.
    ''' </summary>
    Public Shared level As Integer
    ''' <summary>
    ''' Number of colours in play: 3 for levels 1 to 4, 4 for 5 to 10, 5 for 11 to 15, and 6 from
    ''' level 16 on. No routine sets more than 6.
    ''' </summary>
    Public Shared colours As Integer
    ''' <summary>
    ''' No routine in this class writes highscore, score or currentExperience, so loading a level
    ''' leaves them as they were.
    ''' </summary>
    Public Shared highscore As Integer
    ''' <summary>
    ''' Written only by the level_N routines, each with a fixed constant. incrementValue is
    ''' different, because each call draws it again.
    ''' </summary>
    Public Shared experience_required As Integer  'amount of points needed before progressing to the next level
    ''' <summary>
    ''' One shared instance is used for every draw. A new Random made for each call in quick
    ''' succession can get the same time-based seed on .NET Framework and repeat its values.
    ''' </summary>
    Public Shared r As New Random  'declare type of random
    ''' <summary>
    ''' Every level passes a lower bound below its upper bound; Random.Next throws
    ''' ArgumentOutOfRangeException if the lower bound is greater, so keep that order when editing a
    ''' range.
    ''' </summary>
    Public Shared incrementValue As Integer  'pick a random number that increases the experience to be required and current exiperience
    ''' <summary>
    ''' Nothing here gives it an initial value, so it starts at the Integer default of 0 until code
    ''' outside this class writes it.
    ''' </summary>
    Public Shared score As Integer
    ''' <summary>
    ''' Also starts at 0. Because level_N leaves it alone, progress made before a level change is
    ''' still held when the next, larger experience_required is loaded. For example, a value of 430
    ''' left after level 1 stands against level 2's threshold of 700.
    ''' </summary>
    Public Shared currentExperience As Integer
    ''' <summary>
    ''' Is 60 for levels 1 to 10, then rises by 6 seconds at levels 11, 16, 20 and every fifth level
    ''' after that, reaching 168 for levels 95 to 99.
    ''' </summary>
    Public Shared timeMax As Integer  'time in seconds used by a subroutine to reset timer
    ''' <summary>
    ''' Each level_N routine writes the same five fields and nothing else. A new per-level field
    ''' must be set in all 99 routines, or the previous level's value is left in place.
    ''' </summary>
    Public Shared Sub level_1()
        ' Calling level_1 again, as on a restart, writes the same four constants back but draws a
        ' new incrementValue from the shared Random. So only that one field can differ between two
        ' loads of the same level.
        level = 1
        colours = 3
        timeMax = 60
        ' Holds only the threshold of the level just loaded. It rises with the level, from 400
        ' here to 1237700 at level 99, which still fits in an Integer.
        experience_required = 400
        ' Random.Next excludes the upper bound, so this gives 20 to 59. Reaching 400 takes between
        ' 7 matches (400 / 59 rounds up to 7) and 20 matches (400 / 20).
        incrementValue = r.Next(20, 60)

    End Sub

    Public Shared Sub level_2()
        level = 2
        colours = 3
        timeMax = 60
        experience_required = 700
        ' This draws 25 to 69. Reaching 700 in steps of the drawn value takes between 11 steps
        ' (700 / 69 is about 10.1, rounded up) and 28 steps (700 / 25).
        incrementValue = r.Next(25, 70)

    End Sub

    Public Shared Sub level_3()
        level = 3
        colours = 3
        timeMax = 60
        ' The gap between thresholds grows by 100 over the first levels. It is 300 from level 1 to
        ' 2 and 400 up to here, then 500 to level 4 and 600 to level 5.
        experience_required = 1100
        incrementValue = r.Next(30, 80)
    End Sub

    Public Shared Sub level_4()
        level = 4
        colours = 3
        timeMax = 60
        experience_required = 1600
        ' This draws 40 to 89. The draw is 50 wide at most levels up to 20, apart from level 1 at
        ' 40 and level 2 at 45.
        incrementValue = r.Next(40, 90)

    End Sub

    Public Shared Sub level_5()
        level = 5
        ' First rise in colours, from 3 to 4.
        colours = 4
        timeMax = 60
        experience_required = 2200
        ' This draws 50 to 99. Reaching 2200 takes between 23 steps (2200 / 99 is about 22.2,
        ' rounded up) and 44 steps (2200 / 50).
        incrementValue = r.Next(50, 100)


    End Sub

    Public Shared Sub level_6()
        level = 6
        colours = 4
        timeMax = 60
        experience_required = 2800
        incrementValue = r.Next(60, 110)
    End Sub

    Public Shared Sub level_7()
        level = 7
        colours = 4
        timeMax = 60
        experience_required = 3600
        incrementValue = r.Next(70, 120)
    End Sub

    Public Shared Sub level_8()
        level = 8
        colours = 4
        timeMax = 60
        experience_required = 4500
        incrementValue = r.Next(80, 130)
    End Sub

    Public Shared Sub level_9()
        level = 9
        colours = 4
        timeMax = 60
        experience_required = 5500
        incrementValue = r.Next(90, 140)
    End Sub

    Public Shared Sub level_10()
        level = 10
        colours = 4
        timeMax = 60
        experience_required = 6600
        ' Gives 100 to 149, so reaching 6600 takes between 45 matches (6600 / 149 is about 44.3)
        ' and 66 matches (6600 / 100).
        incrementValue = r.Next(100, 150)
    End Sub

    Public Shared Sub level_11()
        level = 11
        ' This is the second rise in colours, from 4 to 5. It comes at the same level as the first
        ' rise in timeMax, so level 11 changes both settings at once.
        colours = 5
        ' First rise in timeMax, from 60 to 66 seconds.
        timeMax = 66
        experience_required = 7800
        ' This draws 120 to 169. Reaching 7800 takes between 47 steps (7800 / 169 is about 46.2,
        ' rounded up) and 65 steps (7800 / 120).
        incrementValue = r.Next(120, 170)

    End Sub

    Public Shared Sub level_12()

        level = 12
        colours = 5
        timeMax = 66
        experience_required = 9100
        incrementValue = r.Next(140, 190)
    End Sub

    Public Shared Sub level_13()

        level = 13
        colours = 5
        timeMax = 66
        experience_required = 10500
        incrementValue = r.Next(160, 210)

    End Sub

    Public Shared Sub level_14()
        level = 14
        colours = 5
        timeMax = 66
        experience_required = 12000
        incrementValue = r.Next(180, 230)
    End Sub

    Public Shared Sub level_15()
        level = 15
        colours = 5
        timeMax = 66
        experience_required = 13600
        incrementValue = r.Next(200, 250)
    End Sub

    Public Shared Sub level_16()
        level = 16
        ' From here on colours stays at 6 for every remaining level.
        colours = 6
        timeMax = 72
        experience_required = 15300
        ' This draws 220 to 269. Reaching 15300 takes between 57 steps (269 × 56 is only 15064)
        ' and 70 steps (15300 / 220 is 69.5, rounded up).
        incrementValue = r.Next(220, 270)
    End Sub

    Public Shared Sub level_17()
        level = 17
        colours = 6
        timeMax = 72
        experience_required = 17100
        incrementValue = r.Next(240, 290)
    End Sub

    Public Shared Sub level_18()
        level = 18
        colours = 6
        timeMax = 72
        experience_required = 19000
        incrementValue = r.Next(260, 310)
    End Sub

    Public Shared Sub level_19()
        level = 19
        colours = 6
        timeMax = 72
        experience_required = 21000
        incrementValue = r.Next(280, 330)
    End Sub

    Public Shared Sub level_20()
        level = 20
        colours = 6
        timeMax = 78
        ' The gap from level 19 is 4000, twice the 2000 before it. It then grows by 200 per level:
        ' 4200 to level 21, 4400 to level 22, and up to 5000 at level 25.
        experience_required = 25000
        ' This draws 310 to 359. Reaching 25000 takes between 70 steps (359 × 69 is 24771, just
        ' short) and 81 steps (310 × 80 is 24800, also short).
        incrementValue = r.Next(310, 360)
    End Sub

    Public Shared Sub level_21()
        level = 21
        colours = 6
        timeMax = 78
        experience_required = 29200
        incrementValue = r.Next(340, 410)
    End Sub

    Public Shared Sub level_22()
        level = 22
        colours = 6
        timeMax = 78
        experience_required = 33600
        ' From this level to level 29 both bounds rise by 30 per level, from 370 to 420 here to
        ' 580 to 630 at level 29. Each range stays 50 wide.
        incrementValue = r.Next(370, 420)
    End Sub

    Public Shared Sub level_23()
        level = 23
        colours = 6
        timeMax = 78
        experience_required = 38200
        incrementValue = r.Next(400, 450)
    End Sub

    Public Shared Sub level_24()
        level = 24
        colours = 6
        timeMax = 78
        experience_required = 43000
        incrementValue = r.Next(430, 480)
    End Sub

    Public Shared Sub level_25()
        level = 25
        colours = 6
        timeMax = 84
        experience_required = 48000
        incrementValue = r.Next(460, 510)
    End Sub

    Public Shared Sub level_26()
        level = 26
        colours = 6
        timeMax = 84
        experience_required = 52200
        incrementValue = r.Next(490, 540)
    End Sub

    Public Shared Sub level_27()
        level = 27
        colours = 6
        timeMax = 84
        experience_required = 57600
        incrementValue = r.Next(520, 570)
    End Sub

    Public Shared Sub level_28()
        level = 28
        colours = 6
        timeMax = 84
        experience_required = 63400
        incrementValue = r.Next(550, 600)
    End Sub

    Public Shared Sub level_29()
        level = 29
        colours = 6
        timeMax = 84
        experience_required = 69200
        incrementValue = r.Next(580, 630)
    End Sub

    Public Shared Sub level_30()
        level = 30
        colours = 6
        timeMax = 90
        ' From here to level 39 each threshold gap is 200 larger than the one before. The gaps run
        ' 6200, 6400, and so on up to 7800 between level 38 and level 39.
        experience_required = 75200
        ' This draws 620 to 679. Reaching 75200 takes between 111 steps (679 × 110 is 74690) and
        ' 122 steps (620 × 121 is 75020).
        incrementValue = r.Next(620, 680)
    End Sub

    Public Shared Sub level_31()
        level = 31
        colours = 6
        timeMax = 90
        experience_required = 81400
        ' From level 30 the range widens by 10 each level. It is 60 wide at level 30, 70 here and
        ' 80 at level 32, reaching 210 wide at level 45 (1280 to 1489).
        incrementValue = r.Next(660, 730)
    End Sub

    Public Shared Sub level_32()
        level = 32
        colours = 6
        timeMax = 90
        experience_required = 87800
        incrementValue = r.Next(700, 780)
    End Sub

    Public Shared Sub level_33()
        level = 33
        colours = 6
        timeMax = 90
        experience_required = 94400
        incrementValue = r.Next(740, 830)
    End Sub

    Public Shared Sub level_34()
        level = 34
        colours = 6
        timeMax = 90
        ' This is the first threshold above 100000. From here on the numbers grow by thousands per
        ' level, so a typing slip in one routine is easy to miss.
        experience_required = 101200
        incrementValue = r.Next(780, 880)
    End Sub

    Public Shared Sub level_35()
        level = 35
        colours = 6
        timeMax = 96
        experience_required = 108200
        incrementValue = r.Next(820, 930)
    End Sub

    Public Shared Sub level_36()
        level = 36
        colours = 6
        timeMax = 96
        experience_required = 115400
        incrementValue = r.Next(860, 980)
    End Sub

    Public Shared Sub level_37()
        level = 37
        colours = 6
        timeMax = 96
        experience_required = 122800
        incrementValue = r.Next(900, 1030)
    End Sub

    Public Shared Sub level_38()
        level = 38
        colours = 6
        timeMax = 96
        experience_required = 130400
        incrementValue = r.Next(940, 1080)
    End Sub

    Public Shared Sub level_39()
        level = 39
        colours = 6
        timeMax = 96
        experience_required = 138200
        incrementValue = r.Next(980, 1130)
    End Sub

    Public Shared Sub level_40()
        level = 40
        colours = 6
        timeMax = 102
        experience_required = 138200
        incrementValue = r.Next(1030, 1190)
    End Sub

    Public Shared Sub level_41()
        level = 41
        colours = 6
        timeMax = 102
        ' From this level to level 79 the threshold gap grows by exactly 200 per level. It is 8200
        ' here and 8400 at level 42, reaching 15800 at level 79. A new value inserted in this band
        ' can be checked against that step.
        experience_required = 146400
        incrementValue = r.Next(1080, 1250)
    End Sub

    Public Shared Sub level_42()
        level = 42
        colours = 6
        timeMax = 102
        experience_required = 154800
        incrementValue = r.Next(1130, 1310)
    End Sub

    Public Shared Sub level_43()
        level = 43
        colours = 6
        timeMax = 102
        experience_required = 163400
        incrementValue = r.Next(1180, 1370)
    End Sub

    Public Shared Sub level_44()
        level = 44
        colours = 6
        timeMax = 102
        experience_required = 172200
        incrementValue = r.Next(1230, 1430)
    End Sub

    Public Shared Sub level_45()
        level = 45
        colours = 6
        timeMax = 108
        experience_required = 181200
        incrementValue = r.Next(1280, 1490)
    End Sub

    Public Shared Sub level_46()
        level = 46
        colours = 6
        timeMax = 108
        experience_required = 190400
        incrementValue = r.Next(1380, 1610)
    End Sub

    Public Shared Sub level_47()
        level = 47
        colours = 6
        timeMax = 108
        experience_required = 199800
        incrementValue = r.Next(1430, 1670)
    End Sub

    Public Shared Sub level_48()
        level = 48
        colours = 6
        timeMax = 108
        experience_required = 209400
        incrementValue = r.Next(1480, 1730)
    End Sub

    Public Shared Sub level_49()
        level = 49
        colours = 6
        timeMax = 108
        experience_required = 219200
        incrementValue = r.Next(1530, 1790)
    End Sub

    Public Shared Sub level_50()
        level = 50
        colours = 6
        timeMax = 114
        experience_required = 229200
        ' This draws 1590 to 1859. Reaching 229200 takes between 124 steps (1859 × 123 is 228657,
        ' short) and 145 steps (1590 × 144 is 228960, short).
        incrementValue = r.Next(1590, 1860)
    End Sub

    Public Shared Sub level_51()
        level = 51
        colours = 6
        timeMax = 114
        experience_required = 239400
        incrementValue = r.Next(1650, 1930)
    End Sub

    Public Shared Sub level_52()
        level = 52
        colours = 6
        timeMax = 114
        experience_required = 249800
        incrementValue = r.Next(1710, 2000)
    End Sub

    Public Shared Sub level_53()
        level = 53
        colours = 6
        timeMax = 114
        experience_required = 260400
        incrementValue = r.Next(1770, 2070)
    End Sub

    Public Shared Sub level_54()
        level = 54
        colours = 6
        timeMax = 114
        experience_required = 271200
        incrementValue = r.Next(1830, 2140)
    End Sub

    Public Shared Sub level_55()
        level = 55
        colours = 6
        timeMax = 120
        experience_required = 282200
        incrementValue = r.Next(1890, 2210)
    End Sub

    Public Shared Sub level_56()
        level = 56
        colours = 6
        timeMax = 120
        experience_required = 293400
        incrementValue = r.Next(1950, 2280)
    End Sub

    Public Shared Sub level_57()
        level = 57
        colours = 6
        timeMax = 120
        experience_required = 304800
        incrementValue = r.Next(2010, 2350)
    End Sub

    Public Shared Sub level_58()
        level = 58
        colours = 6
        timeMax = 120
        experience_required = 316400
        incrementValue = r.Next(2130, 2490)
    End Sub

    Public Shared Sub level_59()
        level = 59
        colours = 6
        timeMax = 120
        experience_required = 328200
        incrementValue = r.Next(2190, 2560)
    End Sub

    Public Shared Sub level_60()
        level = 60
        colours = 6
        timeMax = 126
        experience_required = 340200
        ' From here to level 69 the lower bound rises by 70 per level, from 2260 to 2890. The
        ' upper bound rises by 80 per level, from 2640 to 3360, so the range widens by 10 each
        ' level.
        incrementValue = r.Next(2260, 2640)
    End Sub

    Public Shared Sub level_61()
        level = 61
        colours = 6
        timeMax = 126
        experience_required = 352400
        incrementValue = r.Next(2330, 2720)
    End Sub

    Public Shared Sub level_62()
        level = 62
        colours = 6
        timeMax = 126
        experience_required = 364800
        incrementValue = r.Next(2400, 2800)
    End Sub

    Public Shared Sub level_63()
        level = 63
        colours = 6
        timeMax = 126
        experience_required = 377400
        incrementValue = r.Next(2470, 2880)
    End Sub

    Public Shared Sub level_64()
        level = 64
        colours = 6
        timeMax = 126
        experience_required = 390200
        incrementValue = r.Next(2540, 2960)
    End Sub

    Public Shared Sub level_65()
        level = 65
        colours = 6
        timeMax = 132
        experience_required = 403200
        incrementValue = r.Next(2610, 3040)
    End Sub

    Public Shared Sub level_66()
        level = 66
        colours = 6
        timeMax = 132
        experience_required = 416400
        incrementValue = r.Next(2680, 3120)
    End Sub

    Public Shared Sub level_67()
        level = 67
        colours = 6
        timeMax = 132
        experience_required = 429800
        incrementValue = r.Next(2750, 3200)
    End Sub

    Public Shared Sub level_68()
        level = 68
        colours = 6
        timeMax = 132
        experience_required = 443400
        incrementValue = r.Next(2820, 3280)
    End Sub

    Public Shared Sub level_69()
        level = 69
        colours = 6
        timeMax = 132
        experience_required = 457200
        incrementValue = r.Next(2890, 3360)
    End Sub

    Public Shared Sub level_70()
        level = 70
        colours = 6
        timeMax = 138
        experience_required = 471200
        ' From here to level 79 the lower bound rises by 80 per level, from 2970 to 3690.
        incrementValue = r.Next(2970, 3450)
    End Sub

    Public Shared Sub level_71()
        level = 71
        colours = 6
        timeMax = 138
        experience_required = 485400
        incrementValue = r.Next(3050, 3540)
    End Sub

    Public Shared Sub level_72()
        level = 72
        colours = 6
        timeMax = 138
        experience_required = 499800
        incrementValue = r.Next(3130, 3630)
    End Sub

    Public Shared Sub level_73()
        level = 73
        colours = 6
        timeMax = 138
        experience_required = 514400
        incrementValue = r.Next(3210, 3740)
    End Sub

    Public Shared Sub level_74()
        level = 74
        colours = 6
        timeMax = 138
        experience_required = 529200
        incrementValue = r.Next(3290, 3830)
    End Sub

    Public Shared Sub level_75()
        level = 75
        colours = 6
        timeMax = 144
        experience_required = 544200
        incrementValue = r.Next(3370, 3920)
    End Sub

    Public Shared Sub level_76()
        level = 76
        colours = 6
        timeMax = 144
        experience_required = 559400
        incrementValue = r.Next(3450, 4010)
    End Sub

    Public Shared Sub level_77()
        level = 77
        colours = 6
        timeMax = 144
        experience_required = 574800
        incrementValue = r.Next(3530, 4100)
    End Sub

    Public Shared Sub level_78()
        level = 78
        colours = 6
        timeMax = 144
        experience_required = 590400
        incrementValue = r.Next(3610, 4190)
    End Sub

    Public Shared Sub level_79()
        level = 79
        colours = 6
        timeMax = 144
        experience_required = 606200
        incrementValue = r.Next(3690, 4280)
    End Sub

    Public Shared Sub level_80()
        level = 80
        colours = 6
        timeMax = 150
        ' The gap from level 79 jumps to 24000, against 15800 the level before. It then grows by
        ' 300 per level, reaching 26700 between level 88 and level 89.
        experience_required = 630200
        ' This draws 3780 to 4379. Reaching 630200 takes between 144 steps (4379 × 143 is 626197)
        ' and 167 steps (3780 × 166 is 627480).
        incrementValue = r.Next(3780, 4380)
    End Sub

    Public Shared Sub level_81()
        level = 81
        colours = 6
        timeMax = 150
        experience_required = 654500
        incrementValue = r.Next(3870, 4480)
    End Sub

    Public Shared Sub level_82()
        level = 82
        colours = 6
        timeMax = 150
        experience_required = 679100
        incrementValue = r.Next(3960, 4580)
    End Sub

    Public Shared Sub level_83()
        level = 83
        colours = 6
        timeMax = 150
        experience_required = 704000
        incrementValue = r.Next(4050, 4680)
    End Sub

    Public Shared Sub level_84()
        level = 84
        colours = 6
        timeMax = 150
        experience_required = 729200
        incrementValue = r.Next(4140, 4780)
    End Sub

    Public Shared Sub level_85()
        level = 85
        colours = 6
        timeMax = 156
        experience_required = 754700
        incrementValue = r.Next(4230, 4880)
    End Sub

    Public Shared Sub level_86()
        level = 86
        colours = 6
        timeMax = 156
        experience_required = 780500
        incrementValue = r.Next(4320, 4980)
    End Sub

    Public Shared Sub level_87()
        level = 87
        colours = 6
        timeMax = 156
        experience_required = 806600
        incrementValue = r.Next(4410, 5080)
    End Sub

    Public Shared Sub level_88()
        level = 88
        colours = 6
        timeMax = 156
        experience_required = 833000
        incrementValue = r.Next(4500, 5180)
    End Sub

    Public Shared Sub level_89()
        level = 89
        colours = 6
        timeMax = 156
        experience_required = 859700
        incrementValue = r.Next(4590, 5280)
    End Sub

    Public Shared Sub level_90()
        level = 90
        colours = 6
        timeMax = 162
        ' The gap jumps again here, to 36000. It then grows by 400 per level through level 99,
        ' where it is 39600 (1237700 minus 1198100).
        experience_required = 895700
        ' Up to level 99 the lower bound rises by 100 per level, from 4690 to 5590. The upper
        ' bound rises by 110, from 5390 to 6380, so the range grows from 700 to 790 wide.
        incrementValue = r.Next(4690, 5390)
    End Sub

    Public Shared Sub level_91()
        level = 91
        colours = 6
        timeMax = 162
        experience_required = 932100
        incrementValue = r.Next(4790, 5500)
    End Sub

    Public Shared Sub level_92()
        level = 92
        colours = 6
        timeMax = 162
        experience_required = 968900
        incrementValue = r.Next(4890, 5610)
    End Sub

    Public Shared Sub level_93()
        level = 93
        colours = 6
        timeMax = 162
        ' This is the first threshold above one million. Even the last one, at level 99, is under
        ' a thousandth of Integer.MaxValue (2147483647), so adding levels at this pace will not
        ' overflow the field.
        experience_required = 1006100
        incrementValue = r.Next(4990, 5720)
    End Sub

    Public Shared Sub level_94()
        level = 94
        colours = 6
        timeMax = 162
        experience_required = 1043700
        incrementValue = r.Next(5090, 5830)
    End Sub

    Public Shared Sub level_95()
        level = 95
        colours = 6
        timeMax = 168
        experience_required = 1081700
        incrementValue = r.Next(5190, 5940)
    End Sub

    Public Shared Sub level_96()
        level = 96
        colours = 6
        timeMax = 168
        experience_required = 1120100
        incrementValue = r.Next(5290, 6050)
    End Sub

    Public Shared Sub level_97()
        level = 97
        colours = 6
        timeMax = 168
        experience_required = 1158900
        incrementValue = r.Next(5390, 6160)
    End Sub

    Public Shared Sub level_98()
        level = 98
        colours = 6
        timeMax = 168
        experience_required = 1198100
        ' This draws 5490 to 6269. Reaching 1198100 takes between 192 steps (6269 × 191 is
        ' 1197379) and 219 steps (5490 × 218 is 1196820).
        incrementValue = r.Next(5490, 6270)
    End Sub

    ''' <summary>
    ''' Last level defined in this class; there is no level_100 routine.
    ''' </summary>
    Public Shared Sub level_99()
        level = 99
        colours = 6
        ' timeMax stays at 168 for every level from 95, so the last band of equal times is five
        ' levels long, like the bands from level 20 upward.
        timeMax = 168
        experience_required = 1237700
        ' Gives 5590 to 6379. Reaching 1237700 takes between 195 matches (1237700 / 6379 is about
        ' 194.03) and 222 matches (1237700 / 5590 is about 221.4).
        incrementValue = r.Next(5590, 6380)
    End Sub


End Class
