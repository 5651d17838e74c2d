' Three subs of the Windows Forms class Map1 each load a fixed table of literal values into the
' same eighteen numbered slots of Map1 fields, reading none of those fields and computing nothing.
' Every slot gets the same eighteen assignments: but sx, sy, lx and ly; gold lsx, the gold value,
' gold llx and lly; montp, monftp and monang; labtp sx, lx and ly; a monster object from
' My.Resources; a score; and the monwe and monkn flags. Each sub writes every one of these fields
' in all eighteen slots, so whichever of mixen1, mixen2 or mixen3 ran last alone decides their
' values. No call order among the three is required. The offsets between a slot's but, gold and
' labtp coordinates are kept by hand in the literals, so editing one coordinate means checking the
' matching ones.
Partial Public Class Map1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills slots 1 to 18 with scores between 806 and 11100, far above the 40 to 600 used by the
    ''' other two subs. It is also the only one of the three that leaves slot 5's monwe and monkn
    ''' True.
    ''' </summary>
    Sub mixen1()
        ' Slot 1 shows the offset pattern used by the 56-by-56 slots here and in the other subs:
        ' gold1llx 83 is 7 below but1lx 90, and labtp1lx 80 is 10 below. gold1lly 190 is 33 above
        ' but1ly 157, and labtp1ly 214 is 57 above.
        but1sx = 56
        but1sy = 56
        but1lx = 90
        but1ly = 157
        ' gold lsx is 70 in every slot of all three subs, unlike the per-slot gold, llx and lly
        ' values that follow.
        gold1lsx = 70
        gold1 = 150
        gold1llx = 83
        gold1lly = 190
        ' montp and monftp get the same number in every slot of all three subs. Changing one alone
        ' breaks that match.
        montp1 = 28
        monftp1 = 28
        monang1 = 42
        ' labtp sx takes only 64 or 76 anywhere in these subs. Here the 56-wide slot gets 76 and
        ' the 38-by-38 slots get 64.
        labtp1sx = 76
        labtp1lx = 80
        labtp1ly = 214

        ' Several slots share one resource name. In this sub Borg appears in slots 1 to 3 and 13
        ' to 15, Flutch in 4, 9 and 10, rod2 in 6 to 8, bob1 in 11 and 12, and Roger in 16 to 18.
        monster1 = My.Resources.Borg
        score1 = 7900
        ' monwe and monkn are set together and always to the same value in every slot of the three
        ' subs.
        monwe1 = True
        monkn1 = True

        ' Worked example for the 38-by-38 slots: from but2lx 122, gold2llx 107 is 15 lower and
        ' labtp2lx 110 is 12 lower. From but2ly 101, gold2lly 115 is 14 higher and labtp2ly 140 is
        ' 39 higher.
        but2sx = 38
        but2sy = 38
        but2lx = 122
        but2ly = 101
        gold2lsx = 70
        gold2 = 42
        gold2llx = 107
        gold2lly = 115
        montp2 = 10
        monftp2 = 10
        monang2 = 23
        labtp2sx = 64
        labtp2lx = 110
        labtp2ly = 140

        monster2 = My.Resources.Borg
        score2 = 2346
        monwe2 = True
        monkn2 = True

        but3sx = 38
        but3sy = 38
        but3lx = 91
        but3ly = 236
        gold3lsx = 70
        gold3 = 47
        gold3llx = 76
        gold3lly = 250
        montp3 = 8
        monftp3 = 8
        monang3 = 26
        labtp3sx = 64
        labtp3lx = 79
        labtp3ly = 275

        monster3 = My.Resources.Borg
        score3 = 2596
        monwe3 = True
        monkn3 = True

        ' Slot 4 keeps the 38-by-38 offsets at a different spot: 409 gives 394 and 397, and 127
        ' gives 141 and 166.
        but4sx = 38
        but4sy = 38
        but4lx = 409
        but4ly = 127
        gold4lsx = 70
        gold4 = 18
        gold4llx = 394
        gold4lly = 141
        montp4 = 4
        monftp4 = 4
        monang4 = 17
        labtp4sx = 64
        labtp4lx = 397
        labtp4ly = 166

        monster4 = My.Resources.Flutch
        score4 = 1074
        monwe4 = True
        monkn4 = True

        ' Slot 5 has the same size, position, gold, montp, monang, labtp, Spacebam image and score
        ' 11100 in all three subs. Only its monwe and monkn flags differ.
        but5sx = 51
        but5sy = 69
        but5lx = 243
        but5ly = 141
        gold5lsx = 70
        gold5 = 215
        gold5llx = 234
        gold5lly = 174
        montp5 = 40
        monftp5 = 40
        monang5 = 38
        labtp5sx = 76
        labtp5lx = 231
        labtp5ly = 211

        monster5 = My.Resources.Spacebam
        score5 = 11100
        ' True for slot 5 only in this sub. mixen2 and mixen3 set both flags False for the same
        ' slot.
        monwe5 = True
        monkn5 = True

        ' Slots 6 to 8 put gold llx 16 below but lx rather than 15 (739 to 723), while labtp lx
        ' stays 12 below (727). The y offsets stay +14 and +39.
        but6sx = 38
        but6sy = 38
        but6lx = 739
        but6ly = 190
        gold6lsx = 70
        gold6 = 15
        gold6llx = 723
        gold6lly = 204
        montp6 = 8
        monftp6 = 8
        monang6 = 12
        labtp6sx = 64
        labtp6lx = 727
        labtp6ly = 229

        monster6 = My.Resources.rod2
        score6 = 1016
        monwe6 = True
        monkn6 = True

        but7sx = 38
        but7sy = 38
        but7lx = 732
        but7ly = 101
        gold7lsx = 70
        gold7 = 18
        gold7llx = 716
        gold7lly = 115
        montp7 = 9
        monftp7 = 9
        monang7 = 11
        labtp7sx = 64
        labtp7lx = 720
        labtp7ly = 140

        monster7 = My.Resources.rod2
        score7 = 1064
        monwe7 = True
        monkn7 = True

        but8sx = 38
        but8sy = 38
        but8lx = 794
        but8ly = 65
        gold8lsx = 70
        gold8 = 17
        gold8llx = 778
        gold8lly = 79
        montp8 = 8
        monftp8 = 8
        monang8 = 12
        labtp8sx = 64
        labtp8lx = 782
        labtp8ly = 104

        monster8 = My.Resources.rod2
        score8 = 1016
        monwe8 = True
        monkn8 = True

        ' Slots 9 and 10 go back to the 15-lower gold llx offset: 479 gives 464, and 498 gives
        ' 483.
        but9sx = 38
        but9sy = 38
        but9lx = 479
        but9ly = 149
        gold9lsx = 70
        gold9 = 12
        gold9llx = 464
        gold9lly = 163
        montp9 = 4
        monftp9 = 4
        monang9 = 19
        labtp9sx = 64
        labtp9lx = 467
        labtp9ly = 188
        monster9 = My.Resources.Flutch
        score9 = 806
        monwe9 = True
        monkn9 = True

        but10sx = 38
        but10sy = 38
        but10lx = 498
        but10ly = 211
        gold10lsx = 70
        gold10 = 15
        gold10llx = 483
        gold10lly = 225
        montp10 = 5
        monftp10 = 5
        monang10 = 16
        labtp10sx = 64
        labtp10lx = 486
        labtp10ly = 250
        monster10 = My.Resources.Flutch
        score10 = 930
        monwe10 = True
        monkn10 = True

        ' Slots 11 and 12 carry identical gold, montp, monang, image and score values and differ
        ' only in coordinates.
        but11sx = 38
        but11sy = 38
        but11lx = 569
        but11ly = 45
        gold11lsx = 70
        gold11 = 22
        gold11llx = 554
        gold11lly = 59
        montp11 = 6
        monftp11 = 6
        monang11 = 26
        labtp11sx = 64
        labtp11lx = 557
        labtp11ly = 84
        monster11 = My.Resources.bob1
        score11 = 1366
        monwe11 = True
        monkn11 = True


        ' Slot 12 sits 73 to the left of slot 11 (569 to 496, 554 to 481, 557 to 484) and 2 higher
        ' in every y value (45 to 43, 59 to 57, 84 to 82).
        but12sx = 38
        but12sy = 38
        but12lx = 496
        but12ly = 43
        gold12lsx = 70
        gold12 = 22
        gold12llx = 481
        gold12lly = 57
        montp12 = 6
        monftp12 = 6
        monang12 = 26
        labtp12sx = 64
        labtp12lx = 484
        labtp12ly = 82
        monster12 = My.Resources.bob1
        score12 = 1366
        monwe12 = True
        monkn12 = True


        ' Slot 13 repeats slot 1's 56-by-56 offsets: 930 gives 923 and 920, and 109 gives 142 and
        ' 166.
        but13sx = 56
        but13sy = 56
        but13lx = 930
        but13ly = 109
        gold13lsx = 70
        gold13 = 180
        gold13llx = 923
        gold13lly = 142
        montp13 = 30
        monftp13 = 30
        monang13 = 46
        labtp13sx = 76
        labtp13lx = 920
        labtp13ly = 166

        monster13 = My.Resources.Borg
        score13 = 9400
        monwe13 = True
        monkn13 = True

        but14sx = 38
        but14sy = 38
        but14lx = 909
        but14ly = 183
        gold14lsx = 70
        gold14 = 39
        gold14llx = 894
        gold14lly = 197
        montp14 = 9
        monftp14 = 9
        monang14 = 25
        labtp14sx = 64
        labtp14lx = 897
        labtp14ly = 222

        monster14 = My.Resources.Borg
        score14 = 2212
        monwe14 = True
        monkn14 = True

        but15sx = 38
        but15sy = 38
        but15lx = 983
        but15ly = 182
        gold15lsx = 70
        gold15 = 45
        gold15llx = 968
        gold15lly = 196
        montp15 = 8
        monftp15 = 8
        monang15 = 26
        labtp15sx = 64
        labtp15lx = 971
        labtp15ly = 221

        monster15 = My.Resources.Borg
        score15 = 2500
        monwe15 = True
        monkn15 = True

        ' The 44-by-55 slots 16 to 18 share one offset set in every sub: gold llx is 13 below but
        ' lx, labtp lx 16 below, gold lly 31 above but ly, and labtp ly 57 above. For example 314
        ' and 268 give 301, 298, 299 and 325.
        but16sx = 44
        but16sy = 55
        but16lx = 314
        but16ly = 268
        gold16lsx = 70
        gold16 = 92
        gold16llx = 301
        gold16lly = 299
        montp16 = 20
        monftp16 = 20
        monang16 = 34
        labtp16sx = 76
        labtp16lx = 298
        labtp16ly = 325

        monster16 = My.Resources.Roger
        score16 = 4956
        monwe16 = True
        monkn16 = True

        but17sx = 44
        but17sy = 55
        but17lx = 420
        but17ly = 286
        gold17lsx = 70
        gold17 = 98
        gold17llx = 407
        gold17lly = 317
        montp17 = 22
        monftp17 = 22
        monang17 = 33
        labtp17sx = 76
        labtp17lx = 404
        labtp17ly = 343

        monster17 = My.Resources.Roger
        score17 = 5254
        monwe17 = True
        monkn17 = True

        but18sx = 44
        but18sy = 55
        but18lx = 628
        but18ly = 262
        gold18lsx = 70
        gold18 = 95
        gold18llx = 615
        gold18lly = 293
        montp18 = 20
        monftp18 = 20
        monang18 = 34
        labtp18sx = 76
        labtp18lx = 612
        labtp18ly = 319

        monster18 = My.Resources.Roger
        score18 = 5100
        monwe18 = True
        monkn18 = True

    End Sub
    ''' <summary>
    ''' Overwrites the same eighteen slots with smaller scores (40 to 600) and a new mix of images.
    ''' Slot 5 keeps mixen1's numbers but both of its flags are turned False.
    ''' </summary>
    Sub mixen2()
        ' The 38-by-62 slots (1, 2 and 6 to 8) use their own y offsets: from but1ly 165, gold1lly
        ' 198 is 33 higher and labtp1ly 228 is 63 higher. Their gold llx lies 15 to 17 below but
        ' lx, and labtp lx lies 12 below.
        but1sx = 38
        but1sy = 62
        but1lx = 893
        but1ly = 165
        gold1lsx = 70
        gold1 = 12
        gold1llx = 877
        gold1lly = 198
        montp1 = 5
        monftp1 = 5
        monang1 = 11
        labtp1sx = 64
        labtp1lx = 881
        labtp1ly = 228
        monster1 = My.Resources.ge1
        score1 = 50
        monwe1 = True
        monkn1 = True

        but2sx = 38
        but2sy = 62
        but2lx = 840
        but2ly = 216
        gold2lsx = 70
        gold2 = 13
        gold2llx = 823
        gold2lly = 249
        montp2 = 5
        monftp2 = 5
        monang2 = 10
        labtp2sx = 64
        labtp2lx = 828
        labtp2ly = 279
        monster2 = My.Resources.ge1
        score2 = 50
        monwe2 = True
        monkn2 = True

        ' Slots 3, 11 and 12 are 38-by-38 bob1 slots whose labtp sx is 76, not the 64 used by the
        ' other 38-by-38 slots in this sub.
        but3sx = 38
        but3sy = 38
        but3lx = 137
        but3ly = 112
        gold3lsx = 70
        gold3 = 45
        gold3llx = 122
        gold3lly = 126
        montp3 = 12
        monftp3 = 12
        monang3 = 23
        labtp3sx = 76
        labtp3lx = 118
        labtp3ly = 151
        monster3 = My.Resources.bob1
        score3 = 180
        monwe3 = True
        monkn3 = True

        ' Slots 4, 9 and 10 use schab1 with score 40 and the 38-by-38 offsets: 179 and 240 give
        ' 164, 167, 254 and 279.
        but4sx = 38
        but4sy = 38
        but4lx = 179
        but4ly = 240
        gold4lsx = 70
        gold4 = 12
        gold4llx = 164
        gold4lly = 254
        montp4 = 2
        monftp4 = 2
        monang4 = 17
        labtp4sx = 64
        labtp4lx = 167
        labtp4ly = 279
        monster4 = My.Resources.schab1
        score4 = 40
        monwe4 = True
        monkn4 = True

        ' Slot 5 repeats mixen1's slot 5 value for value up to the score.
        but5sx = 51
        but5sy = 69
        but5lx = 243
        but5ly = 141
        gold5lsx = 70
        gold5 = 215
        gold5llx = 234
        gold5lly = 174
        montp5 = 40
        monftp5 = 40
        monang5 = 38
        labtp5sx = 76
        labtp5lx = 231
        labtp5ly = 211
        monster5 = My.Resources.Spacebam
        score5 = 11100
        ' Both flags False here and in mixen3, the only False values in these subs.
        monwe5 = False
        monkn5 = False

        but6sx = 38
        but6sy = 62
        but6lx = 477
        but6ly = 234
        gold6lsx = 70
        gold6 = 12
        gold6llx = 461
        gold6lly = 267
        montp6 = 6
        monftp6 = 6
        monang6 = 10
        labtp6sx = 64
        labtp6lx = 465
        labtp6ly = 297
        monster6 = My.Resources.ge1
        score6 = 50
        monwe6 = True
        monkn6 = True

        but7sx = 38
        but7sy = 62
        but7lx = 395
        but7ly = 240
        gold7lsx = 70
        gold7 = 10
        gold7llx = 380
        gold7lly = 273
        montp7 = 5
        monftp7 = 5
        monang7 = 10
        labtp7sx = 64
        labtp7lx = 383
        labtp7ly = 303
        monster7 = My.Resources.ge1
        score7 = 50
        monwe7 = True
        monkn7 = True

        but8sx = 38
        but8sy = 62
        but8lx = 316
        but8ly = 224
        gold8lsx = 70
        gold8 = 14
        gold8llx = 300
        gold8lly = 257
        montp8 = 6
        monftp8 = 6
        monang8 = 11
        labtp8sx = 64
        labtp8lx = 303
        labtp8ly = 287
        monster8 = My.Resources.ge1
        score8 = 50
        monwe8 = True
        monkn8 = True

        but9sx = 38
        but9sy = 38
        but9lx = 833
        but9ly = 65
        gold9lsx = 70
        gold9 = 12
        gold9llx = 818
        gold9lly = 79
        montp9 = 3
        monftp9 = 3
        monang9 = 15
        labtp9sx = 64
        labtp9lx = 821
        labtp9ly = 104
        monster9 = My.Resources.schab1
        score9 = 40
        monwe9 = True
        monkn9 = True

        but10sx = 38
        but10sy = 38
        but10lx = 734
        but10ly = 69
        gold10lsx = 70
        gold10 = 13
        gold10llx = 719
        gold10lly = 83
        montp10 = 3
        monftp10 = 3
        monang10 = 16
        labtp10sx = 64
        labtp10lx = 722
        labtp10ly = 108
        monster10 = My.Resources.schab1
        score10 = 40
        monwe10 = True
        monkn10 = True

        but11sx = 38
        but11sy = 38
        but11lx = 277
        but11ly = 90
        gold11lsx = 70
        gold11 = 48
        gold11llx = 263
        gold11lly = 104
        montp11 = 11
        monftp11 = 11
        monang11 = 24
        labtp11sx = 76
        labtp11lx = 259
        labtp11ly = 129
        monster11 = My.Resources.bob1
        score11 = 180
        monwe11 = True
        monkn11 = True

        but12sx = 38
        but12sy = 38
        but12lx = 210
        but12ly = 139
        gold12lsx = 70
        gold12 = 42
        gold12llx = 195
        gold12lly = 153
        montp12 = 12
        monftp12 = 12
        monang12 = 25
        labtp12sx = 76
        labtp12lx = 191
        labtp12ly = 178
        monster12 = My.Resources.bob1
        score12 = 180
        monwe12 = True
        monkn12 = True

        ' Slots 13 to 18 from here down reuse mixen1's slot sizes and offsets at new coordinates,
        ' and mixen3 copies them exactly.
        but13sx = 56
        but13sy = 56
        but13lx = 614
        but13ly = 195
        gold13lsx = 70
        gold13 = 122
        gold13llx = 607
        gold13lly = 228
        montp13 = 28
        monftp13 = 28
        monang13 = 42
        labtp13sx = 76
        labtp13lx = 604
        labtp13ly = 252
        monster13 = My.Resources.Borg
        score13 = 600
        monwe13 = True
        monkn13 = True

        but14sx = 38
        but14sy = 38
        but14lx = 603
        but14ly = 278
        gold14lsx = 70
        gold14 = 39
        gold14llx = 588
        gold14lly = 292
        montp14 = 9
        monftp14 = 9
        monang14 = 26
        labtp14sx = 64
        labtp14lx = 591
        labtp14ly = 317
        monster14 = My.Resources.Borg
        score14 = 150
        monwe14 = True
        monkn14 = True

        but15sx = 38
        but15sy = 38
        but15lx = 696
        but15ly = 252
        gold15lsx = 70
        gold15 = 37
        gold15llx = 681
        gold15lly = 266
        montp15 = 8
        monftp15 = 8
        monang15 = 26
        labtp15sx = 64
        labtp15lx = 684
        labtp15ly = 291
        monster15 = My.Resources.Borg
        score15 = 150
        monwe15 = True
        monkn15 = True

        but16sx = 44
        but16sy = 55
        but16lx = 571
        but16ly = 73
        gold16lsx = 70
        gold16 = 82
        gold16llx = 558
        gold16lly = 104
        montp16 = 20
        monftp16 = 20
        monang16 = 34
        labtp16sx = 76
        labtp16lx = 555
        labtp16ly = 130
        monster16 = My.Resources.Roger
        score16 = 300
        monwe16 = True
        monkn16 = True


        but17sx = 44
        but17sy = 55
        but17lx = 96
        but17ly = 252
        gold17lsx = 70
        gold17 = 85
        gold17llx = 83
        gold17lly = 283
        montp17 = 22
        monftp17 = 22
        monang17 = 33
        labtp17sx = 76
        labtp17lx = 80
        labtp17ly = 309
        monster17 = My.Resources.Roger
        score17 = 300
        monwe17 = True
        monkn17 = True

        but18sx = 44
        but18sy = 55
        but18lx = 464
        but18ly = 69
        gold18lsx = 70
        gold18 = 78
        gold18llx = 451
        gold18lly = 100
        montp18 = 21
        monftp18 = 21
        monang18 = 33
        labtp18sx = 76
        labtp18lx = 448
        labtp18ly = 126
        monster18 = My.Resources.Roger
        score18 = 300
        monwe18 = True
        monkn18 = True

    End Sub

    ''' <summary>
    ''' Writes the same eighteen slots a third time. Slots 5 to 18 match mixen2 value for value.
    ''' Slot 3 keeps mixen2's coordinates but raises gold to 98, montp and monftp to 16, monang to
    ''' 34 and score to 250. Only slots 1, 2 and 4 change position.
    ''' </summary>
    Sub mixen3()
        ' Slots 1 and 2 switch to mouse41 at 38-by-38 with score 50 and montp values of only 3 and
        ' 2.
        but1sx = 38
        but1sy = 38
        but1lx = 922
        but1ly = 100
        gold1lsx = 70
        gold1 = 60
        gold1llx = 907
        gold1lly = 114
        montp1 = 3
        monftp1 = 3
        monang1 = 20
        labtp1sx = 64
        labtp1lx = 908
        labtp1ly = 139
        monster1 = My.Resources.mouse41
        score1 = 50
        monwe1 = True
        monkn1 = True

        but2sx = 38
        but2sy = 38
        but2lx = 954
        but2ly = 165
        gold2lsx = 70
        gold2 = 52
        gold2llx = 938
        gold2lly = 180
        montp2 = 2
        monftp2 = 2
        monang2 = 25
        labtp2sx = 64
        labtp2lx = 939
        labtp2ly = 204
        monster2 = My.Resources.mouse41
        score2 = 50
        monwe2 = True
        monkn2 = True

        ' Coordinates equal mixen2's slot 3 (137, 112, 122, 126, 118, 151). Only the gold, montp,
        ' monftp, monang and score values differ.
        but3sx = 38
        but3sy = 38
        but3lx = 137
        but3ly = 112
        gold3lsx = 70
        gold3 = 98
        gold3llx = 122
        gold3lly = 126
        montp3 = 16
        monftp3 = 16
        monang3 = 34
        labtp3sx = 76
        labtp3lx = 118
        labtp3ly = 151
        monster3 = My.Resources.bob1
        score3 = 250
        monwe3 = True
        monkn3 = True

        ' Slot 4 is the only 49-by-45 slot: 102 gives gold4llx 92 and labtp4lx 89, and 204 gives
        ' gold4lly 229 and labtp4ly 249.
        but4sx = 49
        but4sy = 45
        but4lx = 102
        but4ly = 204
        gold4lsx = 70
        gold4 = 151
        gold4llx = 92
        gold4lly = 229
        montp4 = 20
        monftp4 = 20
        monang4 = 31
        labtp4sx = 76
        labtp4lx = 89
        labtp4ly = 249
        monster4 = My.Resources.mox21
        score4 = 300
        monwe4 = True
        monkn4 = True

        but5sx = 51
        but5sy = 69
        but5lx = 243
        but5ly = 141
        gold5lsx = 70
        gold5 = 215
        gold5llx = 234
        gold5lly = 174
        montp5 = 40
        monftp5 = 40
        monang5 = 38
        labtp5sx = 76
        labtp5lx = 231
        labtp5ly = 211
        monster5 = My.Resources.Spacebam
        score5 = 11100
        ' Slot 5's flags stay False, as in mixen2, so mixen1 is still the only sub that sets them
        ' True.
        monwe5 = False
        monkn5 = False

        ' Slots 6 through 18 from here are literal copies of mixen2's, so a change meant for both
        ' subs has to be made in each place.
        but6sx = 38
        but6sy = 62
        but6lx = 477
        but6ly = 234
        gold6lsx = 70
        gold6 = 12
        gold6llx = 461
        gold6lly = 267
        montp6 = 6
        monftp6 = 6
        monang6 = 10
        labtp6sx = 64
        labtp6lx = 465
        labtp6ly = 297
        monster6 = My.Resources.ge1
        score6 = 50
        monwe6 = True
        monkn6 = True

        but7sx = 38
        but7sy = 62
        but7lx = 395
        but7ly = 240
        gold7lsx = 70
        gold7 = 10
        gold7llx = 380
        gold7lly = 273
        montp7 = 5
        monftp7 = 5
        monang7 = 10
        labtp7sx = 64
        labtp7lx = 383
        labtp7ly = 303
        monster7 = My.Resources.ge1
        score7 = 50
        monwe7 = True
        monkn7 = True

        but8sx = 38
        but8sy = 62
        but8lx = 316
        but8ly = 224
        gold8lsx = 70
        gold8 = 14
        gold8llx = 300
        gold8lly = 257
        montp8 = 6
        monftp8 = 6
        monang8 = 11
        labtp8sx = 64
        labtp8lx = 303
        labtp8ly = 287
        monster8 = My.Resources.ge1
        score8 = 50
        monwe8 = True
        monkn8 = True

        but9sx = 38
        but9sy = 38
        but9lx = 833
        but9ly = 65
        gold9lsx = 70
        gold9 = 12
        gold9llx = 818
        gold9lly = 79
        montp9 = 3
        monftp9 = 3
        monang9 = 15
        labtp9sx = 64
        labtp9lx = 821
        labtp9ly = 104
        monster9 = My.Resources.schab1
        score9 = 40
        monwe9 = True
        monkn9 = True

        but10sx = 38
        but10sy = 38
        but10lx = 734
        but10ly = 69
        gold10lsx = 70
        gold10 = 13
        gold10llx = 719
        gold10lly = 83
        montp10 = 3
        monftp10 = 3
        monang10 = 16
        labtp10sx = 64
        labtp10lx = 722
        labtp10ly = 108
        monster10 = My.Resources.schab1
        score10 = 40
        monwe10 = True
        monkn10 = True

        but11sx = 38
        but11sy = 38
        but11lx = 277
        but11ly = 90
        gold11lsx = 70
        gold11 = 48
        gold11llx = 263
        gold11lly = 104
        montp11 = 11
        monftp11 = 11
        monang11 = 24
        labtp11sx = 76
        labtp11lx = 259
        labtp11ly = 129
        monster11 = My.Resources.bob1
        score11 = 180
        monwe11 = True
        monkn11 = True

        but12sx = 38
        but12sy = 38
        but12lx = 210
        but12ly = 139
        gold12lsx = 70
        gold12 = 42
        gold12llx = 195
        gold12lly = 153
        montp12 = 12
        monftp12 = 12
        monang12 = 25
        labtp12sx = 76
        labtp12lx = 191
        labtp12ly = 178
        monster12 = My.Resources.bob1
        score12 = 180
        monwe12 = True
        monkn12 = True

        but13sx = 56
        but13sy = 56
        but13lx = 614
        but13ly = 195
        gold13lsx = 70
        gold13 = 122
        gold13llx = 607
        gold13lly = 228
        montp13 = 28
        monftp13 = 28
        monang13 = 42
        labtp13sx = 76
        labtp13lx = 604
        labtp13ly = 252
        monster13 = My.Resources.Borg
        score13 = 600
        monwe13 = True
        monkn13 = True

        but14sx = 38
        but14sy = 38
        but14lx = 603
        but14ly = 278
        gold14lsx = 70
        gold14 = 39
        gold14llx = 588
        gold14lly = 292
        montp14 = 9
        monftp14 = 9
        monang14 = 26
        labtp14sx = 64
        labtp14lx = 591
        labtp14ly = 317
        monster14 = My.Resources.Borg
        score14 = 150
        monwe14 = True
        monkn14 = True

        but15sx = 38
        but15sy = 38
        but15lx = 696
        but15ly = 252
        gold15lsx = 70
        gold15 = 37
        gold15llx = 681
        gold15lly = 266
        montp15 = 8
        monftp15 = 8
        monang15 = 26
        labtp15sx = 64
        labtp15lx = 684
        labtp15ly = 291
        monster15 = My.Resources.Borg
        score15 = 150
        monwe15 = True
        monkn15 = True

        but16sx = 44
        but16sy = 55
        but16lx = 571
        but16ly = 73
        gold16lsx = 70
        gold16 = 82
        gold16llx = 558
        gold16lly = 104
        montp16 = 20
        monftp16 = 20
        monang16 = 34
        labtp16sx = 76
        labtp16lx = 555
        labtp16ly = 130
        monster16 = My.Resources.Roger
        score16 = 300
        monwe16 = True
        monkn16 = True


        but17sx = 44
        but17sy = 55
        but17lx = 96
        but17ly = 252
        gold17lsx = 70
        gold17 = 85
        gold17llx = 83
        gold17lly = 283
        montp17 = 22
        monftp17 = 22
        monang17 = 33
        labtp17sx = 76
        labtp17lx = 80
        labtp17ly = 309
        monster17 = My.Resources.Roger
        score17 = 300
        monwe17 = True
        monkn17 = True

        ' Slot 18 closes with the 44-by-55 offsets again: 464 gives 451 and 448, and 69 gives 100
        ' and 126. This is the last field group these subs write.
        but18sx = 44
        but18sy = 55
        but18lx = 464
        but18ly = 69
        gold18lsx = 70
        gold18 = 78
        gold18llx = 451
        gold18lly = 100
        montp18 = 21
        monftp18 = 21
        monang18 = 33
        labtp18sx = 76
        labtp18lx = 448
        labtp18ly = 126
        monster18 = My.Resources.Roger
        score18 = 300
        monwe18 = True
        monkn18 = True


    End Sub


End Class
