' Runs a click-based fight against twelve monsters on one form. Each monster has a button, a life
' label, a reward label and a timer. A click costs the monster ang life and costs the player
' whatever the monster's attack exceeds rüs. A kill hides the button, pays gold and score, and
' starts the timer that floats the reward label up 14 pixels. Every click ends in loose(), which
' locks the buttons once leben reaches 0, and every finished reward animation ends in win(), which
' counts kills in wc. Map1_Load must run before any click, since all monster stats are set there.
Partial Public Class Map1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sum of the s values of beaten monsters, written into Label5 after each kill and again by
    ''' win().
    ''' </summary>
    Dim score As Integer
    ''' <summary>
    ''' Player life. A click on a monster whose attack is above rüs lowers it, and it drives both
    ''' Label12 and the width of lebenpicbox.
    ''' </summary>
    Dim leben As Integer
    ''' <summary>
    ''' Read by every click handler as the life the clicked monster loses per click.
    ''' </summary>
    Dim ang As Integer
    ''' <summary>
    ''' Subtracted from each monster's attack; an attack equal to or below it deals no damage, since
    ''' the handlers test for a strictly greater attack.
    ''' </summary>
    Dim rüs As Integer
    ''' <summary>
    ''' Sum of the g values of beaten monsters, shown as text in goldlabel.
    ''' </summary>
    Dim gold As Integer
    ''' <summary>
    ''' Count of reward animations that have run to their end; win() treats 12 as every monster
    ''' beaten.
    ''' </summary>
    Dim wc As Integer
    ''' <summary>
    ''' Monsters 12 to 23 each have five fields used the same way: l loses ang per click and a value
    ''' &lt;= 0 kills the monster, a is compared with rüs, g goes to gold, s goes to score, and t
    ''' counts reward-timer ticks up to 14.
    ''' </summary>
    Dim mon12l As Integer
    Dim mon12a As Integer
    Dim mon12g As Integer
    Dim mon12t As Integer
    Dim mon12s As Integer
    Dim mon13l As Integer
    Dim mon13a As Integer
    Dim mon13g As Integer
    Dim mon13t As Integer
    Dim mon13s As Integer
    Dim mon14l As Integer
    Dim mon14a As Integer
    Dim mon14g As Integer
    Dim mon14t As Integer
    Dim mon14s As Integer
    Dim mon15l As Integer
    Dim mon15a As Integer
    Dim mon15g As Integer
    Dim mon15t As Integer
    Dim mon15s As Integer
    Dim mon16l As Integer
    Dim mon16a As Integer
    Dim mon16g As Integer
    Dim mon16t As Integer
    Dim mon16s As Integer
    Dim mon17l As Integer
    Dim mon17a As Integer
    Dim mon17g As Integer
    Dim mon17t As Integer
    Dim mon17s As Integer
    Dim mon18l As Integer
    Dim mon18a As Integer
    Dim mon18g As Integer
    Dim mon18t As Integer
    Dim mon18s As Integer
    Dim mon19l As Integer
    Dim mon19a As Integer
    Dim mon19g As Integer
    Dim mon19t As Integer
    Dim mon19s As Integer
    Dim mon20l As Integer
    Dim mon20a As Integer
    Dim mon20g As Integer
    Dim mon20t As Integer
    Dim mon20s As Integer
    Dim mon21l As Integer
    Dim mon21a As Integer
    Dim mon21g As Integer
    Dim mon21t As Integer
    Dim mon21s As Integer
    Dim mon22l As Integer
    Dim mon22a As Integer
    Dim mon22g As Integer
    Dim mon22t As Integer
    Dim mon22s As Integer
    Dim mon23l As Integer
    Dim mon23a As Integer
    Dim mon23g As Integer
    Dim mon23t As Integer
    Dim mon23s As Integer

    ''' <summary>
    ''' Takes the focus after every monster click.
    ''' </summary>
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents goldlabel As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lebenpicbox As System.Windows.Forms.PictureBox
    Friend WithEvents angriffelabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Button33 As System.Windows.Forms.Button
    ''' <summary>
    ''' Timers 13 to 24 each drive the reward label of one monster, offset by one: Timer13 belongs
    ''' to mon12 and Timer24 to mon23.
    ''' </summary>
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents Timer17 As System.Windows.Forms.Timer
    Friend WithEvents Timer18 As System.Windows.Forms.Timer
    Friend WithEvents Timer19 As System.Windows.Forms.Timer
    Friend WithEvents Timer20 As System.Windows.Forms.Timer
    Friend WithEvents Timer21 As System.Windows.Forms.Timer
    Friend WithEvents Timer22 As System.Windows.Forms.Timer
    Friend WithEvents Timer23 As System.Windows.Forms.Timer
    Friend WithEvents Timer24 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Attacks mon12 (16 life, attack 8). With ang 6 it takes three clicks, 16 to 10 to 4 to -2,
    ''' and since 8 is not above rüs 10 the player loses nothing. The eleven handlers below follow
    ''' the same steps with their own fields, labels and timer.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click

        ' The label's text is used as a number, so it must hold numeric text or the click throws
        ' before any damage is dealt. The sum is written back as text and counts clicks, not
        ' damage.
        angriffelabel.Text = angriffelabel.Text + 1
        mon12l = mon12l - ang
        ' The maximum life and attack in this text are fixed strings, so they must be kept in step
        ' with Map1_Load by hand. A negative life never shows, because the label is hidden in the
        ' same click.
        Label52.Text = mon12l & "/16 Ang. 8"
        If mon12a > rüs Then
            ' Equal to leben - (mon12a - rüs), so only the excess of the attack over the armour is
            ' lost. This runs before the kill check, so the killing click also costs life.
            leben = leben - mon12a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            ' Four pixels per life point, so 60 life gives a 240 px bar.
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        ' The button is hidden in this branch, so the payout below can happen only once per
        ' monster.
        If mon12l <= 0 Then
            Button30.Visible = False
            Label52.Visible = False
            ' wc is not raised here but in Timer13_Tick, so win() cannot fire before the reward
            ' label has finished rising.
            Timer13.Enabled = True
            gold = gold + mon12g
            goldlabel.Text = gold
            Label51.Visible = True
            score = score + mon12s
            Label5.Text = "SCORE " & score
        End If
        ' Runs after the payout, so a click that kills the monster and also drops leben to 0 still
        ' pays gold and score. The round still counts as lost, because win() also needs leben
        ' above 0.
        loose()
        ' Moves the focus off the clicked button, so keyboard input such as Space or Enter goes to
        ' Button9 instead of repeating this attack.
        Button9.Select()
    End Sub

    ''' <summary>
    ''' Moves Label51 up 1 px per tick. mon12t starts at 0 and is never reset, so after 14 ticks the
    ''' label has risen 14 px, the timer stops, and wc counts this kill once.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        mon12t = mon12t + 1
        Label51.Location = New Point(Label51.Location.X, Label51.Location.Y - 1)
        If mon12t = 14 Then
            Timer13.Enabled = False
            Label51.Visible = False
            wc = wc + 1
            ' All twelve timers call win(), so whichever of them brings wc to 12 decides the
            ' result.
            win()
        End If
    End Sub

    ''' <summary>
    ''' mon13 has 14 life and attack 6: three clicks (14, 8, 2, -4) and no damage, since 6 is not
    ''' above 10.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon13l = mon13l - ang
        Label54.Text = mon13l & "/14 Ang. 6"
        If mon13a > rüs Then
            leben = leben - mon13a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon13l <= 0 Then
            Button31.Visible = False
            Label54.Visible = False
            Timer14.Enabled = True
            gold = gold + mon13g
            goldlabel.Text = gold
            Label53.Visible = True
            score = score + mon13s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    ''' <summary>
    ''' Same 14-tick rise as Timer13_Tick, here for Label53 and mon13t.
    ''' </summary>
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        mon13t = mon13t + 1
        Label53.Location = New Point(Label53.Location.X, Label53.Location.Y - 1)
        If mon13t = 14 Then
            Timer14.Enabled = False
            Label53.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub

    ''' <summary>
    ''' mon14 has 11 life and attack 11: two clicks (11, 5, -1), each costing 11 - 10 = 1 life, so 2
    ''' in all.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon14l = mon14l - ang
        Label15.Text = mon14l & "/11 Ang. 11"
        If mon14a > rüs Then
            leben = leben - mon14a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon14l <= 0 Then
            Button14.Visible = False
            Label15.Visible = False
            Timer15.Enabled = True
            gold = gold + mon14g
            goldlabel.Text = gold
            Label16.Visible = True
            score = score + mon14s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        mon14t = mon14t + 1
        Label16.Location = New Point(Label16.Location.X, Label16.Location.Y - 1)
        If mon14t = 14 Then
            Timer15.Enabled = False
            Label16.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub

    ''' <summary>
    ''' mon15 has 12 life and attack 9: two clicks leave exactly 0, which counts as a kill because
    ''' the test is &lt;= 0. It deals no damage.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon15l = mon15l - ang
        Label22.Text = mon15l & "/12 Ang. 9"
        If mon15a > rüs Then
            leben = leben - mon15a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon15l <= 0 Then
            Button15.Visible = False
            Label22.Visible = False
            Timer16.Enabled = True
            gold = gold + mon15g
            goldlabel.Text = gold
            Label21.Visible = True
            score = score + mon15s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub

    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        mon15t = mon15t + 1
        Label21.Location = New Point(Label21.Location.X, Label21.Location.Y - 1)
        If mon15t = 14 Then
            Timer16.Enabled = False
            Label21.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub

    ''' <summary>
    ''' mon16 has 12 life and attack 11: two clicks (12, 6, 0) at 1 life each.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon16l = mon16l - ang
        Label34.Text = mon16l & "/12 Ang. 11"
        If mon16a > rüs Then
            leben = leben - mon16a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon16l <= 0 Then
            Button21.Visible = False
            Label34.Visible = False
            Timer17.Enabled = True
            gold = gold + mon16g
            goldlabel.Text = gold
            Label33.Visible = True
            score = score + mon16s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    Private Sub Timer17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer17.Tick
        mon16t = mon16t + 1
        Label33.Location = New Point(Label33.Location.X, Label33.Location.Y - 1)
        If mon16t = 14 Then
            Timer17.Enabled = False
            Label33.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub


    ''' <summary>
    ''' mon17's attack of 10 only equals rüs 10, so the strict &gt; test fails and its two clicks
    ''' cost nothing.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon17l = mon17l - ang
        Label32.Text = mon17l & "/12 Ang. 10"
        If mon17a > rüs Then
            leben = leben - mon17a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon17l <= 0 Then
            Button20.Visible = False
            Label32.Visible = False
            Timer18.Enabled = True
            gold = gold + mon17g
            goldlabel.Text = gold
            Label31.Visible = True
            score = score + mon17s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    Private Sub Timer18_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer18.Tick
        mon17t = mon17t + 1
        Label31.Location = New Point(Label31.Location.X, Label31.Location.Y - 1)
        If mon17t = 14 Then
            Timer18.Enabled = False
            Label31.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub


    ''' <summary>
    ''' mon18 has 46 life, which needs eight clicks (down to 4, then -2). Each click costs 16 - 10 =
    ''' 6 life, 48 in all, so from full life leben falls to 12 and the bar to 48 px.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon18l = mon18l - ang
        Label44.Text = mon18l & "/46 Ang. 16"
        If mon18a > rüs Then
            leben = leben - mon18a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon18l <= 0 Then
            Button26.Visible = False
            Label44.Visible = False
            Timer19.Enabled = True
            gold = gold + mon18g
            goldlabel.Text = gold
            Label43.Visible = True
            score = score + mon18s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    ''' <summary>
    ''' Every timer counts its own t field, so the reward animations of several quick kills can run
    ''' at the same time without disturbing each other.
    ''' </summary>
    Private Sub Timer19_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer19.Tick
        mon18t = mon18t + 1
        Label43.Location = New Point(Label43.Location.X, Label43.Location.Y - 1)
        If mon18t = 14 Then
            Timer19.Enabled = False
            Label43.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub

    ''' <summary>
    ''' mon19 has 10 life and attack 9: two clicks (10, 4, -2) and no damage.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon19l = mon19l - ang
        Label56.Text = mon19l & "/10 Ang. 9"
        If mon19a > rüs Then
            leben = leben - mon19a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon19l <= 0 Then
            Button32.Visible = False
            Label56.Visible = False
            Timer20.Enabled = True
            gold = gold + mon19g
            goldlabel.Text = gold
            Label55.Visible = True
            score = score + mon19s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    Private Sub Timer20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer20.Tick
        mon19t = mon19t + 1
        Label55.Location = New Point(Label55.Location.X, Label55.Location.Y - 1)
        If mon19t = 14 Then
            Timer20.Enabled = False
            Label55.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub

    ''' <summary>
    ''' mon20 has 9 life and attack 9: two clicks (9, 3, -3) and no damage.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon20l = mon20l - ang
        Label58.Text = mon20l & "/9 Ang. 9"
        If mon20a > rüs Then
            leben = leben - mon20a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon20l <= 0 Then
            Button33.Visible = False
            Label58.Visible = False
            Timer21.Enabled = True
            gold = gold + mon20g
            goldlabel.Text = gold
            Label57.Visible = True
            score = score + mon20s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    Private Sub Timer21_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer21.Tick
        mon20t = mon20t + 1
        Label57.Location = New Point(Label57.Location.X, Label57.Location.Y - 1)
        If mon20t = 14 Then
            Timer21.Enabled = False
            Label57.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub

    ''' <summary>
    ''' mon21 has 12 life and attack 8: two clicks to exactly 0 and no damage.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon21l = mon21l - ang
        Label60.Text = mon21l & "/12 Ang. 8"
        If mon21a > rüs Then
            leben = leben - mon21a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon21l <= 0 Then
            Button34.Visible = False
            Label60.Visible = False
            Timer22.Enabled = True
            gold = gold + mon21g
            goldlabel.Text = gold
            Label59.Visible = True
            score = score + mon21s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    Private Sub Timer22_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer22.Tick
        mon21t = mon21t + 1
        Label59.Location = New Point(Label59.Location.X, Label59.Location.Y - 1)
        If mon21t = 14 Then
            Timer22.Enabled = False
            Label59.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub

    ''' <summary>
    ''' mon22 has 9 life and attack 10: two clicks, and as with mon17 its attack only equals rüs, so
    ''' it deals no damage.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon22l = mon22l - ang
        Label62.Text = mon22l & "/9 Ang. 10"
        If mon22a > rüs Then
            leben = leben - mon22a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon22l <= 0 Then
            Button35.Visible = False
            Label62.Visible = False
            Timer23.Enabled = True
            gold = gold + mon22g
            goldlabel.Text = gold
            Label61.Visible = True
            score = score + mon22s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    Private Sub Timer23_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer23.Tick
        mon22t = mon22t + 1
        Label61.Location = New Point(Label61.Location.X, Label61.Location.Y - 1)
        If mon22t = 14 Then
            Timer23.Enabled = False
            Label61.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub

    ''' <summary>
    ''' mon23 has 11 life and attack 7: two clicks (11, 5, -1) and no damage. Over all twelve
    ''' monsters a full clear takes 32 clicks.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click

        angriffelabel.Text = angriffelabel.Text + 1
        mon23l = mon23l - ang
        Label64.Text = mon23l & "/11 Ang. 7"
        If mon23a > rüs Then
            leben = leben - mon23a + rüs
            Label12.Text = "LEBEN " & leben & "/60"
            lebenpicbox.Size = New Size((leben * 4), 28)

        End If
        If mon23l <= 0 Then
            Button36.Visible = False
            Label64.Visible = False
            Timer24.Enabled = True
            gold = gold + mon23g
            goldlabel.Text = gold
            Label63.Visible = True
            score = score + mon23s
            Label5.Text = "SCORE " & score
        End If
        loose()
        Button9.Select()
    End Sub
    ''' <summary>
    ''' The last timer in the set, but not necessarily the last to finish; the win shows from
    ''' whichever timer raises wc to 12.
    ''' </summary>
    Private Sub Timer24_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer24.Tick
        mon23t = mon23t + 1
        Label63.Location = New Point(Label63.Location.X, Label63.Location.Y - 1)
        If mon23t = 14 Then
            Timer24.Enabled = False
            Label63.Visible = False
            wc = wc + 1
            win()
        End If
    End Sub

    ''' <summary>
    ''' The start values of a round, all in one place. Each monster's life and attack are the ones
    ''' its click handler writes into its label, and leben 60 is the "/60" and the 240 px bar. ang 6
    ''' and rüs 10 are plain choices: only mon14, mon16 and mon18 hit harder than the armour, and
    ''' clearing the map costs 52 of the 60 life points. Each kill pays 10 gold and 100 score.
    ''' </summary>
    Private Sub Map1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' gold, score, wc and the t counters are not set here and start at the Integer default 0;
        ' angriffelabel keeps its own text.
        leben = 60
        ang = 6
        rüs = 10
        mon12l = 16
        mon12a = 8
        mon12g = 10
        mon12s = 100
        mon13l = 14
        mon13a = 6
        mon13g = 10
        mon13s = 100
        mon14l = 11
        mon14a = 11
        mon14g = 10
        mon14s = 100
        mon15l = 12
        mon15a = 9
        mon15g = 10
        mon15s = 100
        mon16l = 12
        mon16a = 11
        mon16g = 10
        mon16s = 100
        mon17l = 12
        mon17a = 10
        mon17g = 10
        mon17s = 100
        mon18l = 46
        mon18a = 16
        mon18g = 10
        mon18s = 100
        mon19l = 10
        mon19a = 9
        mon19g = 10
        mon19s = 100
        mon20l = 9
        mon20a = 9
        mon20g = 10
        mon20s = 100
        mon21l = 12
        mon21a = 8
        mon21g = 10
        mon21s = 100
        mon22l = 9
        mon22a = 10
        mon22g = 10
        mon22s = 100
        mon23l = 11
        mon23a = 7
        mon23g = 10
        mon23s = 100
    End Sub

    ''' <summary>
    ''' Called after each reward animation: once all twelve monsters are beaten (wc 12) and leben
    ''' is still above 0, the round is won and the score label shows the result. As in gamsc.ende()
    ''' of 004, a win needs life left, so a lost round never shows as won.
    ''' </summary>
    Sub win()
        ' wc reaches 12 only after all twelve reward timers have run their 14 ticks, so the win
        ' text appears 14 ticks after the last kill rather than on the click.
        If wc = 12 And leben > 0 Then
            Label5.Text = "GEWONNEN - SCORE " & score
        End If
    End Sub

    ''' <summary>
    ''' Called after each click: once leben reaches 0 the round is lost, the life label shows GAME
    ''' OVER and the monster buttons take no more clicks, as gamsc.ende() ends the round in 004.
    ''' </summary>
    Sub loose()
        ' With the start values a full clear costs at most 52 life, so leben stays at 8 or above
        ' and this branch runs only if the values in Map1_Load change.
        If leben <= 0 Then
            Label12.Text = "GAME OVER"
            ' Buttons of beaten monsters are already hidden; disabling stops the ones still
            ' standing. Reward timers keep running and may still call win(), which then refuses
            ' because leben is not above 0.
            Button30.Enabled = False
            Button31.Enabled = False
            Button14.Enabled = False
            Button15.Enabled = False
            Button21.Enabled = False
            Button20.Enabled = False
            Button26.Enabled = False
            Button32.Enabled = False
            Button33.Enabled = False
            Button34.Enabled = False
            Button35.Enabled = False
            Button36.Enabled = False
        End If
    End Sub

End Class
