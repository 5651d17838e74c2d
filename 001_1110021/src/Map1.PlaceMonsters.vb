' Copies the state of eighteen numbered monster slots from the form's fields onto their controls.
' For each slot N, it sizes, places and sets the background image of the button monknopfN, then
' fills and places the gold label galN and the label malN, and finally sets visibility. The method
' only reads fields and writes control properties: it computes no game values and calls no other
' method of the form. Running it again after those fields change is what brings the controls up to
' date. Each slot reads only fields carrying its own number, so the eighteen blocks are
' independent, and their order does not matter.
Partial Public Class Map1
    Inherits Form

    ''' <summary>
    ''' Each block follows the same fixed pattern, and only the number in the field and control
    ''' names changes. A change to one slot's layout or text format has to be repeated in all
    ''' eighteen blocks, or the slots will drift apart.
    ''' </summary>
    Sub mixerstellung()
        ' The button's width and height come from separate fields, so a slot's button can take a
        ' different size from the others.
        monknopf1.Size = New Size(but1sx, but1sy)
        monknopf1.Location = New Point(but1lx, but1ly)
        ' The image is assigned as a background, so the button draws it behind any text, using the
        ' button's own layout setting.
        monknopf1.BackgroundImage = monster1
        ' The gold amount is appended with the & operator, which turns it into text. For example,
        ' if gold1 holds 25, the label reads "Gold +25".
        gal1.Text = "Gold +" & gold1
        gal1.Location = New Point(gold1llx, gold1lly)
        ' Only the width is taken from a field. The label's current height is fed back in, so its
        ' height never changes here.
        gal1.Size = New Size(gold1lsx, gal1.Height)
        mal1.Location = New Point(labtp1lx, labtp1ly)
        ' The width comes from labtp1sx and the height from the label itself, as with the gold
        ' label.
        mal1.Size = New Size(labtp1sx, mal1.Height)
        ' The label text joins three values. For example, with montp1 = 30, monftp1 = 50 and
        ' monang1 = 7, the label reads "30/50 Ang: 7".
        mal1.Text = montp1 & "/" & monftp1 & " Ang: " & monang1
        ' The label's visibility follows monwe1 alone. Its text and position are updated even when
        ' it stays hidden, so it shows current values as soon as monwe1 turns true.
        mal1.Visible = monwe1
        ' The button's visibility comes from a different flag than the label's, so either can be
        ' shown without the other. No visibility is set for gal1, so the gold label keeps whatever
        ' visibility it had before.
        monknopf1.Visible = monkn1

        ' The second slot repeats the first with the fields numbered 2. Its button, gold label and
        ' text label never read slot 1's fields.
        monknopf2.Size = New Size(but2sx, but2sy)
        monknopf2.Location = New Point(but2lx, but2ly)
        monknopf2.BackgroundImage = monster2
        gal2.Text = "Gold +" & gold2
        gal2.Location = New Point(gold2llx, gold2lly)
        gal2.Size = New Size(gold2lsx, gal2.Height)
        mal2.Location = New Point(labtp2lx, labtp2ly)
        mal2.Size = New Size(labtp2sx, mal2.Height)
        mal2.Text = montp2 & "/" & monftp2 & " Ang: " & monang2
        mal2.Visible = monwe2
        monknopf2.Visible = monkn2

        monknopf3.Size = New Size(but3sx, but3sy)
        monknopf3.Location = New Point(but3lx, but3ly)
        monknopf3.BackgroundImage = monster3
        gal3.Text = "Gold +" & gold3
        gal3.Location = New Point(gold3llx, gold3lly)
        gal3.Size = New Size(gold3lsx, gal3.Height)
        mal3.Location = New Point(labtp3lx, labtp3ly)
        mal3.Size = New Size(labtp3sx, mal3.Height)
        mal3.Text = montp3 & "/" & monftp3 & " Ang: " & monang3
        mal3.Visible = monwe3
        monknopf3.Visible = monkn3

        ' In the fourth slot, as in every slot, the text label's format is built from that slot's
        ' own fields. A value of Nothing in a string field just leaves that part of the text
        ' empty.
        monknopf4.Size = New Size(but4sx, but4sy)
        monknopf4.Location = New Point(but4lx, but4ly)
        monknopf4.BackgroundImage = monster4
        gal4.Text = "Gold +" & gold4
        gal4.Location = New Point(gold4llx, gold4lly)
        gal4.Size = New Size(gold4lsx, gal4.Height)
        mal4.Location = New Point(labtp4lx, labtp4ly)
        mal4.Size = New Size(labtp4sx, mal4.Height)
        mal4.Text = montp4 & "/" & monftp4 & " Ang: " & monang4
        mal4.Visible = monwe4
        monknopf4.Visible = monkn4

        monknopf5.Size = New Size(but5sx, but5sy)
        monknopf5.Location = New Point(but5lx, but5ly)
        monknopf5.BackgroundImage = monster5
        gal5.Text = "Gold +" & gold5
        gal5.Location = New Point(gold5llx, gold5lly)
        gal5.Size = New Size(gold5lsx, gal5.Height)
        mal5.Location = New Point(labtp5lx, labtp5ly)
        mal5.Size = New Size(labtp5sx, mal5.Height)
        mal5.Text = montp5 & "/" & monftp5 & " Ang: " & monang5
        mal5.Visible = monwe5
        monknopf5.Visible = monkn5

        monknopf6.Size = New Size(but6sx, but6sy)
        monknopf6.Location = New Point(but6lx, but6ly)
        monknopf6.BackgroundImage = monster6
        gal6.Text = "Gold +" & gold6
        gal6.Location = New Point(gold6llx, gold6lly)
        gal6.Size = New Size(gold6lsx, gal6.Height)
        mal6.Location = New Point(labtp6lx, labtp6ly)
        mal6.Size = New Size(labtp6sx, mal6.Height)
        mal6.Text = montp6 & "/" & monftp6 & " Ang: " & monang6
        mal6.Visible = monwe6
        monknopf6.Visible = monkn6

        ' In the seventh slot, positions are absolute coordinates on the form. They are not
        ' offsets from earlier slots, so moving one slot does not shift any other.
        monknopf7.Size = New Size(but7sx, but7sy)
        monknopf7.Location = New Point(but7lx, but7ly)
        monknopf7.BackgroundImage = monster7
        gal7.Text = "Gold +" & gold7
        gal7.Location = New Point(gold7llx, gold7lly)
        gal7.Size = New Size(gold7lsx, gal7.Height)
        mal7.Location = New Point(labtp7lx, labtp7ly)
        mal7.Size = New Size(labtp7sx, mal7.Height)
        mal7.Text = montp7 & "/" & monftp7 & " Ang: " & monang7
        mal7.Visible = monwe7
        monknopf7.Visible = monkn7

        monknopf8.Size = New Size(but8sx, but8sy)
        monknopf8.Location = New Point(but8lx, but8ly)
        monknopf8.BackgroundImage = monster8
        gal8.Text = "Gold +" & gold8
        gal8.Location = New Point(gold8llx, gold8lly)
        gal8.Size = New Size(gold8lsx, gal8.Height)
        mal8.Location = New Point(labtp8lx, labtp8ly)
        mal8.Size = New Size(labtp8sx, mal8.Height)
        mal8.Text = montp8 & "/" & monftp8 & " Ang: " & monang8
        mal8.Visible = monwe8
        monknopf8.Visible = monkn8

        monknopf9.Size = New Size(but9sx, but9sy)
        monknopf9.Location = New Point(but9lx, but9ly)
        monknopf9.BackgroundImage = monster9
        gal9.Text = "Gold +" & gold9
        gal9.Location = New Point(gold9llx, gold9lly)
        gal9.Size = New Size(gold9lsx, gal9.Height)
        mal9.Location = New Point(labtp9lx, labtp9ly)
        mal9.Size = New Size(labtp9sx, mal9.Height)
        mal9.Text = montp9 & "/" & monftp9 & " Ang: " & monang9
        mal9.Visible = monwe9
        monknopf9.Visible = monkn9

        ' The tenth slot uses two-digit suffixes. Names such as but10sx follow the same pattern,
        ' with the number placed before the sx/sy or lx/ly ending.
        monknopf10.Size = New Size(but10sx, but10sy)
        monknopf10.Location = New Point(but10lx, but10ly)
        monknopf10.BackgroundImage = monster10
        gal10.Text = "Gold +" & gold10
        gal10.Location = New Point(gold10llx, gold10lly)
        gal10.Size = New Size(gold10lsx, gal10.Height)
        mal10.Location = New Point(labtp10lx, labtp10ly)
        mal10.Size = New Size(labtp10sx, mal10.Height)
        mal10.Text = montp10 & "/" & monftp10 & " Ang: " & monang10
        mal10.Visible = monwe10
        monknopf10.Visible = monkn10

        monknopf11.Size = New Size(but11sx, but11sy)
        monknopf11.Location = New Point(but11lx, but11ly)
        monknopf11.BackgroundImage = monster11
        gal11.Text = "Gold +" & gold11
        gal11.Location = New Point(gold11llx, gold11lly)
        gal11.Size = New Size(gold11lsx, gal11.Height)
        mal11.Location = New Point(labtp11lx, labtp11ly)
        mal11.Size = New Size(labtp11sx, mal11.Height)
        mal11.Text = montp11 & "/" & monftp11 & " Ang: " & monang11
        mal11.Visible = monwe11
        monknopf11.Visible = monkn11

        monknopf12.Size = New Size(but12sx, but12sy)
        monknopf12.Location = New Point(but12lx, but12ly)
        monknopf12.BackgroundImage = monster12
        gal12.Text = "Gold +" & gold12
        gal12.Location = New Point(gold12llx, gold12lly)
        gal12.Size = New Size(gold12lsx, gal12.Height)
        mal12.Location = New Point(labtp12lx, labtp12ly)
        mal12.Size = New Size(labtp12sx, mal12.Height)
        mal12.Text = montp12 & "/" & monftp12 & " Ang: " & monang12
        mal12.Visible = monwe12
        monknopf12.Visible = monkn12

        ' In the thirteenth slot, the gold label's position uses the llx/lly fields and its width
        ' uses lsx. These names differ from the button's lx/ly/sx/sy fields.
        monknopf13.Size = New Size(but13sx, but13sy)
        monknopf13.Location = New Point(but13lx, but13ly)
        monknopf13.BackgroundImage = monster13
        gal13.Text = "Gold +" & gold13
        gal13.Location = New Point(gold13llx, gold13lly)
        gal13.Size = New Size(gold13lsx, gal13.Height)
        mal13.Location = New Point(labtp13lx, labtp13ly)
        mal13.Size = New Size(labtp13sx, mal13.Height)
        mal13.Text = montp13 & "/" & monftp13 & " Ang: " & monang13
        mal13.Visible = monwe13
        monknopf13.Visible = monkn13

        monknopf14.Size = New Size(but14sx, but14sy)
        monknopf14.Location = New Point(but14lx, but14ly)
        monknopf14.BackgroundImage = monster14
        gal14.Text = "Gold +" & gold14
        gal14.Location = New Point(gold14llx, gold14lly)
        gal14.Size = New Size(gold14lsx, gal14.Height)
        mal14.Location = New Point(labtp14lx, labtp14ly)
        mal14.Size = New Size(labtp14sx, mal14.Height)
        mal14.Text = montp14 & "/" & monftp14 & " Ang: " & monang14
        mal14.Visible = monwe14
        monknopf14.Visible = monkn14

        monknopf15.Size = New Size(but15sx, but15sy)
        monknopf15.Location = New Point(but15lx, but15ly)
        monknopf15.BackgroundImage = monster15
        gal15.Text = "Gold +" & gold15
        gal15.Location = New Point(gold15llx, gold15lly)
        gal15.Size = New Size(gold15lsx, gal15.Height)
        mal15.Location = New Point(labtp15lx, labtp15ly)
        mal15.Size = New Size(labtp15sx, mal15.Height)
        mal15.Text = montp15 & "/" & monftp15 & " Ang: " & monang15
        mal15.Visible = monwe15
        monknopf15.Visible = monkn15

        ' In the sixteenth slot, as in the others, the background image is assigned again on every
        ' run even if it has not changed.
        monknopf16.Size = New Size(but16sx, but16sy)
        monknopf16.Location = New Point(but16lx, but16ly)
        monknopf16.BackgroundImage = monster16
        gal16.Text = "Gold +" & gold16
        gal16.Location = New Point(gold16llx, gold16lly)
        gal16.Size = New Size(gold16lsx, gal16.Height)
        mal16.Location = New Point(labtp16lx, labtp16ly)
        mal16.Size = New Size(labtp16sx, mal16.Height)
        mal16.Text = montp16 & "/" & monftp16 & " Ang: " & monang16
        mal16.Visible = monwe16
        monknopf16.Visible = monkn16

        monknopf17.Size = New Size(but17sx, but17sy)
        monknopf17.Location = New Point(but17lx, but17ly)
        monknopf17.BackgroundImage = monster17
        gal17.Text = "Gold +" & gold17
        gal17.Location = New Point(gold17llx, gold17lly)
        gal17.Size = New Size(gold17lsx, gal17.Height)
        mal17.Location = New Point(labtp17lx, labtp17ly)
        mal17.Size = New Size(labtp17sx, mal17.Height)
        mal17.Text = montp17 & "/" & monftp17 & " Ang: " & monang17
        mal17.Visible = monwe17
        monknopf17.Visible = monkn17

        ' The eighteenth block is the last. The method touches no control numbered above 18.
        monknopf18.Size = New Size(but18sx, but18sy)
        monknopf18.Location = New Point(but18lx, but18ly)
        monknopf18.BackgroundImage = monster18
        gal18.Text = "Gold +" & gold18
        gal18.Location = New Point(gold18llx, gold18lly)
        gal18.Size = New Size(gold18lsx, gal18.Height)
        mal18.Location = New Point(labtp18lx, labtp18ly)
        mal18.Size = New Size(labtp18sx, mal18.Height)
        mal18.Text = montp18 & "/" & monftp18 & " Ang: " & monang18
        ' This sets the last text label's visibility.
        mal18.Visible = monwe18
        ' This sets the last button's visibility, and nothing is written after it.
        monknopf18.Visible = monkn18
    End Sub

End Class
