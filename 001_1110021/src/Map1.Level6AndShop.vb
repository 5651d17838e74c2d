' Part of the Map1 form that loads one stage's table of eighteen numbered value groups and handles
' three shop buttons paid with gold or leben. mixen6 only assigns fields, one block of the same
' field kinds per suffix 1 to 18, and nothing here reads them back. The click handlers share the
' gold, leben, score and angriff fields with the rest of the form. They keep Label3, Label10,
' Label11, Label13 and the PictureBox2 bar in step with every change. Button6 and Button10 take
' their rates from Resetter.MIXES and change nothing for a MIXES value they don't test. Every
' handler ends by giving focus to Button4, whether or not a purchase went through.
Partial Public Class Map1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills eighteen groups, suffix 1 to 18, each in the same field order, and nothing derives one
    ''' group from another, so changing a group means editing every field with its suffix. In all
    ''' eighteen groups montp and monftp get the same number, and monwe and monkn are set to True.
    ''' </summary>
    Sub mixen6()
        ' The sx/sy pair is 38 by 38 in most groups. The other pairs (56x56, 51x69, 44x55, 38x62)
        ' come with labtp sx 76 instead of 64, and their gold and labtp points sit further below
        ' ly. Resizing a group therefore usually means moving its matching coordinates too.
        but1sx = 56
        but1sy = 56
        but1lx = 929
        but1ly = 139
        ' gold lsx is 70 in all groups, and the llx/lly point sits close to the group's lx/ly
        ' point. For group 3 at 419,75 it is 404,89, which is 15 left and 14 down.
        gold1lsx = 70
        gold1 = 150
        gold1llx = 922
        gold1lly = 175
        montp1 = 28
        monftp1 = 28
        monang1 = 42
        ' In most 38x38 groups the labtp point is 12 left of and 39 below lx/ly; group 4 at
        ' 109,185 gives 97,224. Group 2 is 16 left, and the larger groups use other offsets.
        labtp1sx = 76
        labtp1lx = 919
        labtp1ly = 196
        ' monster fields hold image objects from My.Resources, and several groups reuse one
        ' resource; groups 1, 2, 13, 14 and 15 all take the same one.
        monster1 = My.Resources.Borg
        ' Across the eighteen groups, score rises with the group's gold value. It runs from 816
        ' with gold 12 (group 9) up to 9400 with gold 180 (group 13).
        score1 = 7900
        monwe1 = True
        monkn1 = True
        but2sx = 38
        but2sy = 38
        but2lx = 954
        but2ly = 213
        gold2lsx = 70
        gold2 = 42
        gold2llx = 939
        gold2lly = 227
        montp2 = 10
        monftp2 = 10
        monang2 = 23
        labtp2sx = 64
        labtp2lx = 938
        labtp2ly = 252
        monster2 = My.Resources.Borg
        score2 = 2346
        monwe2 = True
        monkn2 = True
        but3sx = 38
        but3sy = 38
        but3lx = 419
        but3ly = 75
        gold3lsx = 70
        gold3 = 28
        gold3llx = 404
        gold3lly = 89
        montp3 = 7
        monftp3 = 7
        monang3 = 23
        labtp3sx = 64
        labtp3lx = 407
        labtp3ly = 114
        monster3 = My.Resources.bob1
        score3 = 1664
        monwe3 = True
        monkn3 = True
        but4sx = 38
        but4sy = 38
        but4lx = 109
        but4ly = 185
        gold4lsx = 70
        gold4 = 17
        gold4llx = 94
        gold4lly = 199
        montp4 = 4
        monftp4 = 4
        monang4 = 19
        labtp4sx = 64
        labtp4lx = 97
        labtp4ly = 224
        monster4 = My.Resources.schab1
        score4 = 1046
        monwe4 = True
        monkn4 = True
        ' Group 5 has the largest montp here (36) and a 51x69 pair. Its gold and labtp points
        ' therefore sit 33 and 70 below ly, not 14 and 39 as in the 38x38 groups.
        but5sx = 51
        but5sy = 69
        but5lx = 439
        but5ly = 342
        gold5lsx = 70
        gold5 = 180
        gold5llx = 430
        gold5lly = 375
        montp5 = 36
        monftp5 = 36
        monang5 = 38
        labtp5sx = 76
        labtp5lx = 427
        labtp5ly = 412
        monster5 = My.Resources.Spacebam
        score5 = 9380
        monwe5 = True
        monkn5 = True
        but6sx = 38
        but6sy = 38
        but6lx = 106
        but6ly = 250
        gold6lsx = 70
        gold6 = 15
        gold6llx = 90
        gold6lly = 264
        montp6 = 8
        monftp6 = 8
        monang6 = 12
        labtp6sx = 64
        labtp6lx = 94
        labtp6ly = 289
        monster6 = My.Resources.rod2
        score6 = 920
        monwe6 = True
        monkn6 = True
        ' Group 7 keeps sx at 38 but has sy 62. Like the other pairs that are not 38x38, it uses
        ' labtp sx 76 and larger vertical offsets (31 and 63).
        but7sx = 38
        but7sy = 62
        but7lx = 272
        but7ly = 287
        gold7lsx = 70
        gold7 = 70
        gold7llx = 256
        gold7lly = 318
        montp7 = 16
        monftp7 = 16
        monang7 = 30
        labtp7sx = 76
        labtp7lx = 252
        labtp7ly = 350
        monster7 = My.Resources.rod21
        score7 = 4150
        monwe7 = True
        monkn7 = True
        but8sx = 38
        but8sy = 38
        but8lx = 193
        but8ly = 221
        gold8lsx = 70
        gold8 = 17
        gold8llx = 177
        gold8lly = 235
        montp8 = 8
        monftp8 = 8
        monang8 = 12
        labtp8sx = 64
        labtp8lx = 181
        labtp8ly = 260
        monster8 = My.Resources.rod2
        score8 = 1016
        monwe8 = True
        monkn8 = True
        but9sx = 38
        but9sy = 38
        but9lx = 185
        but9ly = 154
        gold9lsx = 70
        gold9 = 12
        gold9llx = 180
        gold9lly = 168
        montp9 = 4
        monftp9 = 4
        monang9 = 20
        labtp9sx = 64
        labtp9lx = 173
        labtp9ly = 193
        monster9 = My.Resources.schab1
        score9 = 816
        monwe9 = True
        monkn9 = True
        but10sx = 38
        but10sy = 38
        but10lx = 120
        but10ly = 118
        gold10lsx = 70
        gold10 = 15
        gold10llx = 105
        gold10lly = 132
        montp10 = 5
        monftp10 = 5
        monang10 = 21
        labtp10sx = 64
        labtp10lx = 108
        labtp10ly = 157
        monster10 = My.Resources.schab1
        score10 = 980
        monwe10 = True
        monkn10 = True
        but11sx = 38
        but11sy = 38
        but11lx = 570
        but11ly = 75
        gold11lsx = 70
        gold11 = 22
        gold11llx = 555
        gold11lly = 89
        montp11 = 6
        monftp11 = 6
        monang11 = 22
        labtp11sx = 64
        labtp11lx = 558
        labtp11ly = 114
        monster11 = My.Resources.bob1
        score11 = 1336
        monwe11 = True
        monkn11 = True
        but12sx = 38
        but12sy = 38
        but12lx = 497
        but12ly = 73
        gold12lsx = 70
        gold12 = 25
        gold12llx = 482
        gold12lly = 87
        montp12 = 6
        monftp12 = 6
        monang12 = 25
        labtp12sx = 64
        labtp12lx = 485
        labtp12ly = 112
        monster12 = My.Resources.bob1
        score12 = 1510
        monwe12 = True
        monkn12 = True
        but13sx = 56
        but13sy = 56
        but13lx = 841
        but13ly = 146
        gold13lsx = 70
        gold13 = 180
        gold13llx = 834
        gold13lly = 179
        montp13 = 30
        monftp13 = 30
        monang13 = 46
        labtp13sx = 76
        labtp13lx = 831
        labtp13ly = 203
        monster13 = My.Resources.Borg
        score13 = 9400
        monwe13 = True
        monkn13 = True
        but14sx = 38
        but14sy = 38
        but14lx = 790
        but14ly = 207
        gold14lsx = 70
        gold14 = 39
        gold14llx = 775
        gold14lly = 221
        montp14 = 9
        monftp14 = 9
        monang14 = 25
        labtp14sx = 64
        labtp14lx = 778
        labtp14ly = 246
        monster14 = My.Resources.Borg
        score14 = 2212
        monwe14 = True
        monkn14 = True
        but15sx = 38
        but15sy = 38
        but15lx = 870
        but15ly = 222
        gold15lsx = 70
        gold15 = 45
        gold15llx = 855
        gold15lly = 236
        montp15 = 8
        monftp15 = 8
        monang15 = 26
        labtp15sx = 64
        labtp15lx = 858
        labtp15ly = 261
        monster15 = My.Resources.Borg
        score15 = 2500
        monwe15 = True
        monkn15 = True
        but16sx = 44
        but16sy = 55
        but16lx = 577
        but16ly = 247
        gold16lsx = 70
        gold16 = 92
        gold16llx = 564
        gold16lly = 278
        montp16 = 20
        monftp16 = 20
        monang16 = 34
        labtp16sx = 76
        labtp16lx = 561
        labtp16ly = 304
        monster16 = My.Resources.Roger
        score16 = 4956
        monwe16 = True
        monkn16 = True
        but17sx = 44
        but17sy = 55
        but17lx = 395
        but17ly = 193
        gold17lsx = 70
        gold17 = 98
        gold17llx = 382
        gold17lly = 224
        montp17 = 22
        monftp17 = 22
        monang17 = 33
        labtp17sx = 76
        labtp17lx = 379
        labtp17ly = 250
        monster17 = My.Resources.Roger
        score17 = 5254
        monwe17 = True
        monkn17 = True
        but18sx = 44
        but18sy = 55
        but18lx = 490
        but18ly = 213
        gold18lsx = 70
        gold18 = 95
        gold18llx = 477
        gold18lly = 244
        montp18 = 20
        monftp18 = 20
        monang18 = 34
        labtp18sx = 76
        labtp18lx = 474
        labtp18ly = 270
        monster18 = My.Resources.Roger
        score18 = 5100
        monwe18 = True
        monkn18 = True
    End Sub

    ''' <summary>
    ''' Spends a flat 50 gold to set leben back to 240, the maximum shown in Label10. For example,
    ''' gold 73 becomes 23 and leben becomes 240 whatever it was before. With less than 50 gold
    ''' nothing changes.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If gold >= 50 Then
            gold = gold - 50
            Label3.Text = "x " & gold
            leben = 240
            ' The bar's width equals leben in pixels at a fixed height of 28, so a full bar is 240
            ' wide. Button6 shrinks it by the same rule.
            PictureBox2.Size = New Size(leben, 28)
            Label10.Text = leben & "/240"
        End If
        ' Runs whether or not the purchase happened, so focus always lands on Button4 after a
        ' click.
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Trades 10 leben for score at a rate chosen by Resetter.MIXES: 100 for MIXES 1 and 6, 10 for
    ''' 2, and 3 for 3. Any other MIXES value leaves everything as it is. MIXES doesn't change
    ''' inside the handler, so at most one block runs per click.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' leben > 10 keeps leben above zero: from 15 one click leaves 5, and at 10 or less no
        ' trade happens, so the bar never shrinks to zero width here. VB's And evaluates both
        ' sides, and neither side has side effects.
        If leben > 10 And Resetter.MIXES = 1 Then
            score = score + 100
            leben = leben - 10
            PictureBox2.Size = New Size(leben, 28)
            Label10.Text = leben & "/240"
            Label11.Text = score
        End If
        ' Same steps with 10 score per trade; leben 240 and score 500 become 230 and 510.
        If leben > 10 And Resetter.MIXES = 2 Then
            score = score + 10
            leben = leben - 10
            PictureBox2.Size = New Size(leben, 28)
            Label10.Text = leben & "/240"
            Label11.Text = score
        End If
        ' The lowest rate: 3 score for every 10 leben.
        If leben > 10 And Resetter.MIXES = 3 Then
            score = score + 3
            leben = leben - 10
            PictureBox2.Size = New Size(leben, 28)
            Label10.Text = leben & "/240"
            Label11.Text = score
        End If
        ' MIXES 6 uses the same +100 rate as MIXES 1.
        If leben > 10 And Resetter.MIXES = 6 Then
            score = score + 100
            leben = leben - 10
            PictureBox2.Size = New Size(leben, 28)
            Label10.Text = leben & "/240"
            Label11.Text = score
        End If
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Raises angriff one level per click for a gold price, with a separate price ladder and top
    ''' level for each Resetter.MIXES value. MIXES values other than 1, 2, 3 and 6 do nothing.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Resetter.MIXES = 1 Then
            ' Each chain is a single If/ElseIf, so only one step runs per click even though every
            ' branch raises angrifflvl. With gold below angriffak1 no branch matches and nothing
            ' is spent. Under MIXES 1 the level-5 purchase disables the button and leaves
            ' angrifflvl at 6, where no branch matches.
            If angrifflvl = 5 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                Button10.Enabled = False
                Button10.Text = "MAX"
            ElseIf angrifflvl = 4 And gold >= angriffak1 Then
                ' Order matters here. angriff and gold use the current angriffa1 and angriffak1
                ' before the lines below overwrite them with the next level's gain and price.
                ' Swapping the steps would charge the next level's price.
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                ' From the second purchase on, every step adds exactly 1; only the first purchase
                ' adds whatever angriffa1 held on entry. The next price here is 90, which the
                ' button shows as "+1   90 Gold".
                angriffa1 = 1
                angriffak1 = 90
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 3 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 90
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 2 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 80
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 1 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                ' After the first purchase the next price is 70. Reading the branches upward, the
                ' MIXES 1 ladder is 70, 80, 90, 90 and then MAX.
                angriffak1 = 70
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            End If
        End If
        ' MIXES 2 ends one level earlier, at level 4, with cheaper steps: 60, 70, 70, then MAX at
        ' angrifflvl 5. For example, at level 2 with angriffak1 60 and 100 gold, a click leaves 40
        ' gold, level 3 and a next price of 70, which 40 gold cannot pay.
        If Resetter.MIXES = 2 Then
            If angrifflvl = 4 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                Button10.Enabled = False
                Button10.Text = "MAX"
            ElseIf angrifflvl = 3 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 70
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 2 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 70
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 1 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 60
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            End If
        End If
        ' MIXES 3 also ends at level 4 but charges the most: 120, 130, 150, then MAX.
        If Resetter.MIXES = 3 Then
            If angrifflvl = 4 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                Button10.Enabled = False
                Button10.Text = "MAX"
            ElseIf angrifflvl = 3 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 150
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 2 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 130
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 1 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 120
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            End If
        End If
        ' MIXES 6 repeats the MIXES 1 ladder exactly: five levels with prices 70, 80, 90, 90.
        If Resetter.MIXES = 6 Then
            If angrifflvl = 5 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                Button10.Enabled = False
                Button10.Text = "MAX"
            ElseIf angrifflvl = 4 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 90
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 3 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 90
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 2 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 80
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            ElseIf angrifflvl = 1 And gold >= angriffak1 Then
                angriff = angriff + angriffa1
                Label13.Text = angriff
                gold = gold - angriffak1
                Label3.Text = "x " & gold
                angrifflvl = angrifflvl + 1
                angriffa1 = 1
                angriffak1 = 70
                Button10.Text = "+" & angriffa1 & "   " & angriffak1 & " Gold"
            End If
        End If
        ' Runs after whichever chain applied, bought or not, so focus returns to Button4.
        Button4.Select()
    End Sub

End Class
