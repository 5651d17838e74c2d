' Runs click combat and the reward animation for monster slots 18 through 25 on this form. A click
' on a monster control subtracts the player's attack from that monster's life field. The monster
' then strikes back, reduced by armour, and leb() refreshes the player's life. If the monster
' falls while the player still lives, its controls are hidden, its reward is added to the quell
' total that quelle() shows, co drops by one, and that slot's timer floats the reward label
' upward. Every click ends with ende() and moves focus to Button4.
Partial Public Class gamsc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one attack on monster 18. The monster loses life before the counterattack is
    ''' applied, so the kill check below sees both results of the same click.
    ''' </summary>
    Private Sub monk18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk18.Click
        angriffe += 1
        Label9.Text = angriffe
        ' This subtraction is not clamped, so mon18l can go below zero, and the kill test
        ' therefore uses <= 0.
        mon18l = mon18l - ang
        ' The maximum after the slash is the fixed text 5; it is not read from a field.
        stat18.Text = mon18l & "/5" & " Ang: " & mon18a
        ' Counterattack damage is mon18a minus rust, so with rust 2 and mon18a 5 the player loses
        ' 3. When the two are equal the player loses 0. When rust exceeds mon18a the line is
        ' skipped, so armour never adds life.
        If rust <= mon18a Then leben = leben - mon18a + rust
        ' Life is clamped to 0 before leb() runs, so leb() never receives a negative value; it is
        ' called in both branches.
        If leben > 0 Then leb() Else leben = 0 : leb()
        ' If the same click brings the monster to 0 and the player to 0, the monster stays visible
        ' and gives no reward, because the test also needs leben > 0.
        If mon18l <= 0 And leben > 0 Then
            monk18.Visible = False
            stat18.Visible = False
            quell += mon18q
            Call quelle()
            quell18.Visible = True
            ' Enabling the timer hands the reward label to Timer18_Tick, which moves it and hides
            ' it again.
            Timer18.Enabled = True
            co -= 1
        End If
        ' ende() runs after every click, kill or not, and sees the updated leben and co.
        Call ende()
        ' Focus moves to Button4 after each attack.
        Button4.Select()
    End Sub
    ''' <summary>
    ''' Each tick raises quell18 by one pixel. The timer stops only when ti18 equals 32 exactly, so
    ''' a counter starting at 0 gives 32 ticks and 32 pixels of rise.
    ''' </summary>
    Private Sub Timer18_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer18.Tick
        ti18 = ti18 + 1
        quell18.Location = New Point(quell18.Location.X, quell18.Location.Y - 1)
        If ti18 = 32 Then
            Timer18.Enabled = False
            quell18.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Same steps as monk18_Click, using the mon19 fields, stat19, quell19 and Timer19.
    ''' </summary>
    Private Sub monk19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk19.Click
        angriffe += 1
        Label9.Text = angriffe
        mon19l = mon19l - ang
        stat19.Text = mon19l & "/5" & " Ang: " & mon19a
        If rust <= mon19a Then leben = leben - mon19a + rust
        If leben > 0 Then leb() Else leben = 0 : leb()
        ' And does not short-circuit, so both comparisons are evaluated; for these plain tests the
        ' result matches AndAlso.
        If mon19l <= 0 And leben > 0 Then
            monk19.Visible = False
            stat19.Visible = False
            quell += mon19q
            Call quelle()
            quell19.Visible = True
            Timer19.Enabled = True
            ' co is lowered only on a kill. The monster control is hidden in the same step, and a
            ' hidden control takes no clicks, so one monster cannot lower co twice.
            co -= 1
        End If
        Call ende()
        Button4.Select()
    End Sub
    Private Sub Timer19_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer19.Tick
        ti19 = ti19 + 1
        quell19.Location = New Point(quell19.Location.X, quell19.Location.Y - 1)
        ' Same stop rule as Timer18_Tick: the label hides once the counter reaches exactly 32.
        If ti19 = 32 Then
            Timer19.Enabled = False
            quell19.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same steps for slot 20.
    ''' </summary>
    Private Sub monk20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk20.Click
        angriffe += 1
        Label9.Text = angriffe
        mon20l = mon20l - ang
        stat20.Text = mon20l & "/5" & " Ang: " & mon20a
        If rust <= mon20a Then leben = leben - mon20a + rust
        If leben > 0 Then leb() Else leben = 0 : leb()
        If mon20l <= 0 And leben > 0 Then
            monk20.Visible = False
            stat20.Visible = False
            ' The reward is added to the running quell total, and quelle() is called right after
            ' so the shown value stays in step.
            quell += mon20q
            Call quelle()
            quell20.Visible = True
            Timer20.Enabled = True
            co -= 1
        End If
        Call ende()
        Button4.Select()
    End Sub
    Private Sub Timer20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer20.Tick
        ti20 = ti20 + 1
        quell20.Location = New Point(quell20.Location.X, quell20.Location.Y - 1)
        If ti20 = 32 Then
            Timer20.Enabled = False
            quell20.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same steps for slot 21.
    ''' </summary>
    Private Sub monk21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk21.Click
        angriffe += 1
        Label9.Text = angriffe
        mon21l = mon21l - ang
        stat21.Text = mon21l & "/5" & " Ang: " & mon21a
        If rust <= mon21a Then leben = leben - mon21a + rust
        If leben > 0 Then leb() Else leben = 0 : leb()
        If mon21l <= 0 And leben > 0 Then
            monk21.Visible = False
            stat21.Visible = False
            quell += mon21q
            Call quelle()
            quell21.Visible = True
            Timer21.Enabled = True
            co -= 1
        End If
        Call ende()
        Button4.Select()
    End Sub
    Private Sub Timer21_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer21.Tick
        ti21 = ti21 + 1
        quell21.Location = New Point(quell21.Location.X, quell21.Location.Y - 1)
        If ti21 = 32 Then
            Timer21.Enabled = False
            quell21.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same steps for slot 22.
    ''' </summary>
    Private Sub monk22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk22.Click
        angriffe += 1
        Label9.Text = angriffe
        mon22l = mon22l - ang
        stat22.Text = mon22l & "/5" & " Ang: " & mon22a
        If rust <= mon22a Then leben = leben - mon22a + rust
        If leben > 0 Then leb() Else leben = 0 : leb()
        If mon22l <= 0 And leben > 0 Then
            monk22.Visible = False
            stat22.Visible = False
            quell += mon22q
            Call quelle()
            quell22.Visible = True
            Timer22.Enabled = True
            co -= 1
        End If
        Call ende()
        Button4.Select()
    End Sub
    Private Sub Timer22_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer22.Tick
        ti22 = ti22 + 1
        quell22.Location = New Point(quell22.Location.X, quell22.Location.Y - 1)
        If ti22 = 32 Then
            Timer22.Enabled = False
            quell22.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Slot 23 uses the same steps, but its display shows 12 as the maximum.
    ''' </summary>
    Private Sub monk23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk23.Click
        angriffe += 1
        Label9.Text = angriffe
        mon23l = mon23l - ang
        ' The fixed 12 here, like the 5 in slots 18 to 22, is text only; the kill test does not
        ' compare against it.
        stat23.Text = mon23l & "/12" & " Ang: " & mon23a
        If rust <= mon23a Then leben = leben - mon23a + rust
        If leben > 0 Then leb() Else leben = 0 : leb()
        If mon23l <= 0 And leben > 0 Then
            monk23.Visible = False
            stat23.Visible = False
            quell += mon23q
            Call quelle()
            quell23.Visible = True
            Timer23.Enabled = True
            co -= 1
        End If
        Call ende()
        Button4.Select()
    End Sub
    Private Sub Timer23_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer23.Tick
        ti23 = ti23 + 1
        quell23.Location = New Point(quell23.Location.X, quell23.Location.Y - 1)
        If ti23 = 32 Then
            Timer23.Enabled = False
            quell23.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same steps for slot 24, also shown against a maximum of 12.
    ''' </summary>
    Private Sub monk24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk24.Click
        angriffe += 1
        Label9.Text = angriffe
        mon24l = mon24l - ang
        stat24.Text = mon24l & "/12" & " Ang: " & mon24a
        If rust <= mon24a Then leben = leben - mon24a + rust
        If leben > 0 Then leb() Else leben = 0 : leb()
        If mon24l <= 0 And leben > 0 Then
            monk24.Visible = False
            stat24.Visible = False
            quell += mon24q
            Call quelle()
            quell24.Visible = True
            Timer24.Enabled = True
            co -= 1
        End If
        Call ende()
        Button4.Select()
    End Sub
    Private Sub Timer24_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer24.Tick
        ti24 = ti24 + 1
        quell24.Location = New Point(quell24.Location.X, quell24.Location.Y - 1)
        If ti24 = 32 Then
            Timer24.Enabled = False
            quell24.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same steps for slot 25, also shown against a maximum of 12.
    ''' </summary>
    Private Sub monk25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles monk25.Click
        angriffe += 1
        Label9.Text = angriffe
        mon25l = mon25l - ang
        stat25.Text = mon25l & "/12" & " Ang: " & mon25a
        If rust <= mon25a Then leben = leben - mon25a + rust
        If leben > 0 Then leb() Else leben = 0 : leb()
        If mon25l <= 0 And leben > 0 Then
            monk25.Visible = False
            stat25.Visible = False
            quell += mon25q
            Call quelle()
            quell25.Visible = True
            Timer25.Enabled = True
            co -= 1
        End If
        Call ende()
        Button4.Select()
    End Sub
    ''' <summary>
    ''' Same 32-tick rise for the slot 25 reward label.
    ''' </summary>
    Private Sub Timer25_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer25.Tick
        ti25 = ti25 + 1
        quell25.Location = New Point(quell25.Location.X, quell25.Location.Y - 1)
        If ti25 = 32 Then
            Timer25.Enabled = False
            quell25.Visible = False
        End If

    End Sub

End Class
