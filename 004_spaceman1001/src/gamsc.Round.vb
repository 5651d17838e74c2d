' Runs one round of a click-to-attack fight on a Windows form. Each click on a monster control
' takes ang from its monNl value, and the monster strikes back for its monNa minus rust. A monster
' whose monNl drops to zero or below is hidden and pays its monNq into quell. The quell pool funds
' three shop buttons that buy ang, rust or a full refill of leben, and quelle and leb repaint the
' counter, label and bar after every change. All these values, plus angriffe and co, are shared
' fields read and written by every handler. After each monster click, ende decides whether to
' cover the board with the loss panel or the win panel, and each defeat starts a timer that floats
' the matching quell label upward before hiding it.
Partial Public Class gamsc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes only this form. Unlike Button3, it neither stops the looping sound nor shows Form1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Minimizes the window, then gives focus back to Button4, as every other game button here does
    ''' after acting.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.WindowState = FormWindowState.Minimized
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Returns to Form1 through its default instance. The background loop started in gamsc_Load is
    ''' stopped before closing; otherwise it would keep playing after this form is gone.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form1.Show()
        My.Computer.Audio.Stop()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Prepares the round on load. Focus goes to Button4, and the resource hitl12 loops in the
    ''' background until Audio.Stop is called. Each reward label quell1 to quell25 gets its text
    ''' from the matching monNq, so a floating reward already shows the right amount when it becomes
    ''' visible.
    ''' </summary>
    Private Sub gamsc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button4.Select()
        My.Computer.Audio.Play(My.Resources.hitl12, AudioPlayMode.BackgroundLoop)
        quell1.Text = "Quell +" & mon1q
        quell2.Text = "Quell +" & mon2q
        quell3.Text = "Quell +" & mon3q
        quell4.Text = "Quell +" & mon4q
        quell5.Text = "Quell +" & mon5q
        quell6.Text = "Quell +" & mon6q
        quell7.Text = "Quell +" & mon7q
        quell8.Text = "Quell +" & mon8q
        quell9.Text = "Quell +" & mon9q
        quell10.Text = "Quell +" & mon10q
        quell11.Text = "Quell +" & mon11q
        quell12.Text = "Quell +" & mon12q
        quell13.Text = "Quell +" & mon13q
        quell14.Text = "Quell +" & mon14q
        quell15.Text = "Quell +" & mon15q
        quell16.Text = "Quell +" & mon16q
        quell17.Text = "Quell +" & mon17q
        quell18.Text = "Quell +" & mon18q
        quell19.Text = "Quell +" & mon19q
        quell20.Text = "Quell +" & mon20q
        quell21.Text = "Quell +" & mon21q
        quell22.Text = "Quell +" & mon22q
        quell23.Text = "Quell +" & mon23q
        quell24.Text = "Quell +" & mon24q
        quell25.Text = "Quell +" & mon25q



    End Sub
    ''' <summary>
    ''' Repaints the quell counter. Call it after every change to quell, as the shop buttons and
    ''' defeat branches do, because nothing else updates this label.
    ''' </summary>
    Sub quelle()
        Label4.Text = "x " & quell
    End Sub
    ''' <summary>
    ''' Shows leben as text and as a bar two pixels wide per point and 29 pixels tall, so 100 gives
    ''' 200 pixels and 35 gives 70. The monster handlers clamp leben at zero before calling, so the
    ''' width is never negative from them.
    ''' </summary>
    Sub leb()
        Label7.Text = "Leben " & leben & "/100"
        PictureBox3.Size = New Size(2 * leben, 29)
    End Sub
    ''' <summary>
    ''' Checks for the end of the round after a monster click. The two tests exclude each other
    ''' because the second needs leben above zero. At 0, the loss panel Panel11 covers the board;
    ''' when co is 0 with life left, the win panel Panel2 does and shows the angriffe total. Either
    ''' way the three shop buttons are disabled so quell can no longer be spent.
    ''' </summary>
    Sub ende()
        If leben = 0 Then
            Panel11.Visible = True
            ' Both overlays use the same point and size, so whichever appears hides the whole
            ' playing area beneath it.
            Panel11.Location = New Point(16, 59)
            Panel11.Size = New Size(1330, 530)
            Button5.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
        End If
        ' co is lowered by one in each defeat branch. The win panel appears on the first check
        ' that finds it at zero while leben is still positive.
        If co = 0 And leben > 0 Then
            Panel2.Visible = True
            Panel2.Location = New Point(16, 59)
            Panel2.Size = New Size(1330, 530)
            Button5.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            Label13.Text = "Angriffe: " & angriffe
        End If
    End Sub


    ''' <summary>
    ''' Buys one point of ang for 40 quell; below 40 nothing changes. Example: quell 95 becomes 55
    ''' and ang 3 becomes 4, so every later monster click takes 4 from that monster's value.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If quell >= 40 Then
            quell = quell - 40
            quelle()
            ang = ang + 1
            Label10.Text = "Angriff: " & ang
        End If
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Buys one point of rust for 10 quell. rust is subtracted from each counter-strike, and once
    ''' it is above a monster's monNa, that monster no longer costs any leben.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If quell >= 10 Then
            quell = quell - 10
            quelle()
            rust = rust + 1
            Label11.Text = "Rüstung: " & rust
        End If
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Spends 50 quell to set leben straight to 100, whatever it was. Buying at 90 therefore only
    ''' gains 10, and leb redraws the bar at its full 200 pixels.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If quell >= 50 Then
            quell = quell - 50
            quelle()
            leben = 100
            leb()
        End If
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Resolves one attack on monster 1, in the same order every monkN_Click below follows: count
    ''' the attack, apply ang to mon1l, take the counter-strike, redraw leben, award the kill, then
    ''' call ende. Because the counter-strike comes before the kill check, the finishing click still
    ''' costs leben. If that drops leben to 0, the monster stays on the board and no quell is paid.
    ''' </summary>
    Private Sub monk1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk1.Click

        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon1l = mon1l - ang
        ' The /24 maximum is fixed text, not read from a field, so changing monster 1's starting
        ' value also means editing this string.
        stat1.Text = mon1l & "/24 Ang: " & mon1a
        ' Damage taken is mon1a minus rust, applied only when rust does not exceed mon1a. Example:
        ' with mon1a 7, rust 3 takes 4 from leben, rust 7 takes 0, and rust 8 skips the
        ' subtraction.
        If rust <= mon1a Then
            leben = leben - mon1a + rust
        End If
        ' Clamps leben at zero so leb and ende's leben = 0 test see exactly 0 after an overkill.
        ' Example: leben 3 hit for 5 becomes -2 and is reset to 0. Both branches redraw the bar.
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        ' A defeat needs the monster at or below zero and the player still alive. Hiding monk1
        ' stops further clicks on it, and the reward goes into quell. quell1 is revealed for the
        ' float-up in Timer1_Tick, and co is lowered for the win test in ende.
        If mon1l <= 0 And leben > 0 Then
            monk1.Visible = False
            stat1.Visible = False
            quell = quell + mon1q
            quelle()
            quell1.Visible = True
            Timer1.Enabled = True
            co = co - 1
        End If
        ' ende runs after the kill branch, so a last defeat that brings co to 0 shows the win
        ' panel on this same click.
        ende()
        ' Focus returns to Button4 after every monster click, as it does after every shop
        ' purchase.
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats the monster 1 reward label up one pixel per tick, rewriting its text on each tick.
    ''' When ti1 reaches 32, the label has risen 32 pixels and is hidden and the timer stopped. The
    ''' stop test is an exact match on 32.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        quell1.Text = "Quell +" & mon1q
        ti1 += 1
        quell1.Location = New Point(quell1.Location.X, quell1.Location.Y - 1)
        If ti1 = 32 Then
            Timer1.Enabled = False
            quell1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same attack sequence as monk1_Click for monster 2, using mon2l, mon2a and mon2q, with an /8
    ''' maximum in its status text.
    ''' </summary>
    Private Sub monk2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk2.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon2l = mon2l - ang
        stat2.Text = mon2l & "/8 Ang: " & mon2a
        ' Example: with mon2a 4 and rust 1, each click on this monster costs 3 leben, so a full
        ' 100 lasts 34 clicks before reaching zero.
        If rust <= mon2a Then
            leben = leben - mon2a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon2l <= 0 And leben > 0 Then
            monk2.Visible = False
            stat2.Visible = False
            quell = quell + mon2q
            quelle()
            quell2.Visible = True
            Timer2.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Same float-up as Timer1_Tick for quell2, except the text is not rewritten. It keeps the
    ''' value set in gamsc_Load.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ti2 += 1
        quell2.Location = New Point(quell2.Location.X, quell2.Location.Y - 1)
        If ti2 = 32 Then
            Timer2.Enabled = False
            quell2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 3 follows the monk1_Click sequence with mon3l, mon3a and mon3q and an /8 display.
    ''' </summary>
    Private Sub monk3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk3.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon3l = mon3l - ang
        stat3.Text = mon3l & "/8 Ang: " & mon3a
        If rust <= mon3a Then
            leben = leben - mon3a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon3l <= 0 And leben > 0 Then
            monk3.Visible = False
            stat3.Visible = False
            quell = quell + mon3q
            quelle()
            quell3.Visible = True
            Timer3.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell3 up 32 pixels, then hides it and stops Timer3, as Timer2_Tick does.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ti3 += 1
        quell3.Location = New Point(quell3.Location.X, quell3.Location.Y - 1)
        If ti3 = 32 Then
            Timer3.Enabled = False
            quell3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 4 follows the same sequence with its own fields and an /8 display.
    ''' </summary>
    Private Sub monk4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk4.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon4l = mon4l - ang
        stat4.Text = mon4l & "/8 Ang: " & mon4a
        If rust <= mon4a Then
            leben = leben - mon4a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon4l <= 0 And leben > 0 Then
            monk4.Visible = False
            stat4.Visible = False
            quell = quell + mon4q
            quelle()
            quell4.Visible = True
            Timer4.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell4 up 32 pixels, then hides it and stops Timer4.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ti4 += 1
        quell4.Location = New Point(quell4.Location.X, quell4.Location.Y - 1)
        If ti4 = 32 Then
            Timer4.Enabled = False
            quell4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 5 follows the same sequence with an /6 display. If mon5l starts at 6, ang 2 needs
    ''' three clicks: 4, 2, 0, and the third defeats it.
    ''' </summary>
    Private Sub monk5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk5.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon5l = mon5l - ang
        stat5.Text = mon5l & "/6 Ang: " & mon5a
        If rust <= mon5a Then
            leben = leben - mon5a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If
        
        If mon5l <= 0 And leben > 0 Then
            monk5.Visible = False
            stat5.Visible = False
            quell = quell + mon5q
            quelle()
            quell5.Visible = True
            Timer5.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell5 up 32 pixels, then hides it and stops Timer5.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ti5 += 1
        quell5.Location = New Point(quell5.Location.X, quell5.Location.Y - 1)
        If ti5 = 32 Then
            Timer5.Enabled = False
            quell5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 6 uses the same sequence and /6 display as monster 5.
    ''' </summary>
    Private Sub monk6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk6.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon6l = mon6l - ang
        stat6.Text = mon6l & "/6 Ang: " & mon6a
        If rust <= mon6a Then
            leben = leben - mon6a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon6l <= 0 And leben > 0 Then
            monk6.Visible = False
            stat6.Visible = False
            quell = quell + mon6q
            quelle()
            quell6.Visible = True
            Timer6.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell6 up 32 pixels, then hides it and stops Timer6.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ti6 += 1
        quell6.Location = New Point(quell6.Location.X, quell6.Location.Y - 1)
        If ti6 = 32 Then
            Timer6.Enabled = False
            quell6.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 7 shows an /2 maximum. If mon7l starts at 2, one click with ang 2 or more removes
    ''' it, yet that click still takes the counter-strike first.
    ''' </summary>
    Private Sub monk7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk7.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon7l = mon7l - ang
        stat7.Text = mon7l & "/2 Ang: " & mon7a
        If rust <= mon7a Then
            leben = leben - mon7a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon7l <= 0 And leben > 0 Then
            monk7.Visible = False
            stat7.Visible = False
            quell = quell + mon7q
            quelle()
            quell7.Visible = True
            Timer7.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell7 up 32 pixels, then hides it and stops Timer7.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ti7 += 1
        quell7.Location = New Point(quell7.Location.X, quell7.Location.Y - 1)
        If ti7 = 32 Then
            Timer7.Enabled = False
            quell7.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Monster 8 uses the same sequence and /2 display as monster 7.
    ''' </summary>
    Private Sub monk8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk8.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon8l = mon8l - ang
        stat8.Text = mon8l & "/2 Ang: " & mon8a
        If rust <= mon8a Then
            leben = leben - mon8a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon8l <= 0 And leben > 0 Then
            monk8.Visible = False
            stat8.Visible = False
            quell = quell + mon8q
            quelle()
            quell8.Visible = True
            Timer8.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell8 up 32 pixels, then hides it and stops Timer8.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        ti8 += 1
        quell8.Location = New Point(quell8.Location.X, quell8.Location.Y - 1)
        If ti8 = 32 Then
            Timer8.Enabled = False
            quell8.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 9 follows the same sequence with an /4 display.
    ''' </summary>
    Private Sub monk9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk9.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon9l = mon9l - ang
        stat9.Text = mon9l & "/4 Ang: " & mon9a
        If rust <= mon9a Then
            leben = leben - mon9a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon9l <= 0 And leben > 0 Then
            monk9.Visible = False
            stat9.Visible = False
            quell = quell + mon9q
            quelle()
            quell9.Visible = True
            Timer9.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell9 up 32 pixels, then hides it and stops Timer9.
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        ti9 += 1
        quell9.Location = New Point(quell9.Location.X, quell9.Location.Y - 1)
        If ti9 = 32 Then
            Timer9.Enabled = False
            quell9.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 10 follows the same sequence with an /4 display.
    ''' </summary>
    Private Sub monk10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk10.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon10l = mon10l - ang
        stat10.Text = mon10l & "/4 Ang: " & mon10a
        If rust <= mon10a Then
            leben = leben - mon10a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon10l <= 0 And leben > 0 Then
            monk10.Visible = False
            stat10.Visible = False
            quell = quell + mon10q
            quelle()
            quell10.Visible = True
            Timer10.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell10 up 32 pixels, then hides it and stops Timer10.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        ti10 += 1
        quell10.Location = New Point(quell10.Location.X, quell10.Location.Y - 1)
        If ti10 = 32 Then
            Timer10.Enabled = False
            quell10.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 11 follows the same sequence with an /4 display.
    ''' </summary>
    Private Sub monk11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk11.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon11l = mon11l - ang
        stat11.Text = mon11l & "/4 Ang: " & mon11a
        If rust <= mon11a Then
            leben = leben - mon11a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If
        If mon11l <= 0 And leben > 0 Then
            monk11.Visible = False
            stat11.Visible = False
            quell = quell + mon11q
            quelle()
            quell11.Visible = True
            Timer11.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell11 up 32 pixels, then hides it and stops Timer11.
    ''' </summary>
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        ti11 += 1
        quell11.Location = New Point(quell11.Location.X, quell11.Location.Y - 1)
        If ti11 = 32 Then
            Timer11.Enabled = False
            quell11.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 12 follows the same sequence with an /3 display. If mon12l starts at 3, ang 1 gives
    ''' 2, 1, 0, so three clicks are needed.
    ''' </summary>
    Private Sub monk12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk12.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon12l = mon12l - ang
        stat12.Text = mon12l & "/3 Ang: " & mon12a
        If rust <= mon12a Then
            leben = leben - mon12a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If
        If mon12l <= 0 And leben > 0 Then
            monk12.Visible = False
            stat12.Visible = False
            quell = quell + mon12q
            quelle()
            quell12.Visible = True
            Timer12.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell12 up 32 pixels, then hides it and stops Timer12.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        ti12 += 1
        quell12.Location = New Point(quell12.Location.X, quell12.Location.Y - 1)
        If ti12 = 32 Then
            Timer12.Enabled = False
            quell12.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 13 follows the same sequence with an /3 display.
    ''' </summary>
    Private Sub monk13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk13.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon13l = mon13l - ang
        stat13.Text = mon13l & "/3 Ang: " & mon13a
        If rust <= mon13a Then
            leben = leben - mon13a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon13l <= 0 And leben > 0 Then
            monk13.Visible = False
            stat13.Visible = False
            quell = quell + mon13q
            quelle()
            quell13.Visible = True
            Timer13.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell13 up 32 pixels, then hides it and stops Timer13.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        ti13 += 1
        quell13.Location = New Point(quell13.Location.X, quell13.Location.Y - 1)
        If ti13 = 32 Then
            Timer13.Enabled = False
            quell13.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 14 follows the same sequence with an /3 display.
    ''' </summary>
    Private Sub monk14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk14.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon14l = mon14l - ang
        stat14.Text = mon14l & "/3 Ang: " & mon14a
        If rust <= mon14a Then
            leben = leben - mon14a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon14l <= 0 And leben > 0 Then
            monk14.Visible = False
            stat14.Visible = False
            quell = quell + mon14q
            quelle()
            quell14.Visible = True
            Timer14.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell14 up 32 pixels, then hides it and stops Timer14.
    ''' </summary>
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        ti14 += 1
        quell14.Location = New Point(quell14.Location.X, quell14.Location.Y - 1)
        If ti14 = 32 Then
            Timer14.Enabled = False
            quell14.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 15 shows an /10 maximum. If mon15l starts at 10, ang 3 gives 7, 4, 1 and then -2, so
    ''' the fourth click defeats it and four counter-strikes are taken.
    ''' </summary>
    Private Sub monk15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk15.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon15l = mon15l - ang
        stat15.Text = mon15l & "/10 Ang: " & mon15a
        If rust <= mon15a Then
            leben = leben - mon15a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon15l <= 0 And leben > 0 Then
            monk15.Visible = False
            stat15.Visible = False
            quell = quell + mon15q
            quelle()
            quell15.Visible = True
            Timer15.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell15 up 32 pixels, then hides it and stops Timer15.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        ti15 += 1
        quell15.Location = New Point(quell15.Location.X, quell15.Location.Y - 1)
        If ti15 = 32 Then
            Timer15.Enabled = False
            quell15.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 16 uses the same sequence and /10 display as monster 15.
    ''' </summary>
    Private Sub monk16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk16.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon16l = mon16l - ang
        stat16.Text = mon16l & "/10 Ang: " & mon16a
        If rust <= mon16a Then
            leben = leben - mon16a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon16l <= 0 And leben > 0 Then
            monk16.Visible = False
            stat16.Visible = False
            quell = quell + mon16q
            quelle()
            quell16.Visible = True
            Timer16.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell16 up 32 pixels, then hides it and stops Timer16.
    ''' </summary>
    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        ti16 += 1
        quell16.Location = New Point(quell16.Location.X, quell16.Location.Y - 1)
        If ti16 = 32 Then
            Timer16.Enabled = False
            quell16.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Monster 17 follows the same sequence with an /5 display. It is the last monster with a click
    ''' handler in this class, though gamsc_Load prefills reward labels up to quell25.
    ''' </summary>
    Private Sub monk17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk17.Click
        angriffe = angriffe + 1
        Label9.Text = angriffe
        mon17l = mon17l - ang
        stat17.Text = mon17l & "/5 Ang: " & mon17a
        If rust <= mon17a Then
            leben = leben - mon17a + rust
        End If
        If leben > 0 Then
            leb()
        Else
            leben = 0
            leb()
        End If

        If mon17l <= 0 And leben > 0 Then
            monk17.Visible = False
            stat17.Visible = False
            quell = quell + mon17q
            quelle()
            quell17.Visible = True
            Timer17.Enabled = True
            co = co - 1
        End If
        ende()
        Button4.Select()
    End Sub

    ''' <summary>
    ''' Floats quell17 up 32 pixels, then hides it and stops Timer17. Like the other ticks, it moves
    ''' only the Y coordinate, so the label rises straight up from where it was placed.
    ''' </summary>
    Private Sub Timer17_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer17.Tick
        ti17 += 1
        quell17.Location = New Point(quell17.Location.X, quell17.Location.Y - 1)
        If ti17 = 32 Then
            Timer17.Enabled = False
            quell17.Visible = False
        End If
    End Sub
End Class
