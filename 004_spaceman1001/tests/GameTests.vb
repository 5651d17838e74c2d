Imports System.Windows.Forms
Imports Xunit
Imports spaceman1_001

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class GameTests
    ' A fresh, shown game: the default instance is new again once the last one was closed.
    Private Function Game() As gamsc
        Dim f = Global.spaceman1_001.My.MyProject.Forms.gamsc
        f.Show()
        Return f
    End Function

    Private Shared Sub Clicks(b As Button, n As Integer)
        For i = 1 To n : b.PerformClick() : Next
    End Sub

    <Fact>
    Public Sub AttackHurtsBothAndKillPaysQuell()
        Dim f = Game()
        f.monk7.PerformClick()
        ' After one attack, monk7 reads 1/2 with attack 5, the player's life drops from 100 to 97,
        ' and Label9 reads 1. The second attack kills monk7, hides it, pays 9 Quell into Label4
        ' and shows quell7.
        Assert.Equal("1/2 Ang: 5", f.stat7.Text)
        Assert.Equal("Leben 97/100", f.Label7.Text)
        Assert.Equal("1", f.Label9.Text)
        f.monk7.PerformClick()
        Assert.False(f.monk7.Visible)
        Assert.Equal("x 9", f.Label4.Text)
        Assert.True(f.quell7.Visible)
        ' Close disposes the shown form, so the next Game() call gets a fresh default instance
        ' with no state carried over.
        f.Close()
    End Sub

    <Fact>
    Public Sub RewardLabelRisesAndHides()
        Dim f = Game()
        Dim y = f.quell7.Top
        Clicks(f.monk7, 2)
        Dim t = Now.AddSeconds(10)
        ' This pumps messages so Timer7's Tick runs until the timer disables itself. The 10 s
        ' limit makes a timer that never stops fail the asserts instead of hanging the test.
        Do While f.Timer7.Enabled AndAlso Now < t : Application.DoEvents() : Loop
        Assert.Equal("Quell +9", f.quell7.Text)
        ' When the animation ends, the reward label has climbed 32 pixels above where it started
        ' and is hidden.
        Assert.Equal(y - 32, f.quell7.Top)
        Assert.False(f.quell7.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ShopHealsAndBuysArmourAndAttack()
        Dim f = Game()
        Clicks(f.monk16, 10)
        ' Ten attacks on monk16 cost 80 life. The Quell they pay covers the heal (Button5) and the
        ' armour (Button7), leaving x 20.
        Assert.Equal("Leben 20/100", f.Label7.Text)
        f.Button5.PerformClick()
        Assert.Equal("Leben 100/100", f.Label7.Text)
        f.Button7.PerformClick()
        Assert.Equal("Rüstung: 3", f.Label11.Text)
        Assert.Equal("x 20", f.Label4.Text)
        Clicks(f.monk15, 10)
        f.Button6.PerformClick()
        Assert.Equal("Angriff: 2", f.Label10.Text)
        Assert.Equal("x 42", f.Label4.Text)
        f.monk2.PerformClick()
        ' With Angriff 2, one attack takes monk2 from 8 to 6.
        Assert.Equal("6/8 Ang: 7", f.stat2.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ShopRefusesWithoutEnoughQuell()
        Dim f = Game()
        Clicks(f.monk7, 2)
        f.Button5.PerformClick()
        f.Button6.PerformClick()
        f.Button7.PerformClick()
        ' With only 9 Quell, no shop button changes anything: life stays at 94 after two hits of 3
        ' from monk7, Angriff stays at 1 and Rüstung at 2.
        Assert.Equal("x 9", f.Label4.Text)
        Assert.Equal("Leben 94/100", f.Label7.Text)
        Assert.Equal("Angriff: 1", f.Label10.Text)
        Assert.Equal("Rüstung: 2", f.Label11.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub BeatingEveryMonsterWins()
        Dim f = Game()
        ' Range(2, 24) yields monk2 to monk25, and monk1 is appended so it is fought last. After
        ' each kill, 30 clicks on Button7 spend the Quell on armour.
        For Each i In Enumerable.Range(2, 24).Append(1)
            Dim b = CType(f.Controls.Find("monk" & i, True)(0), Button)
            Do While b.Visible : b.PerformClick() : Loop
            Clicks(f.Button7, 30)
        Next
        Assert.True(f.Panel2.Visible)
        Assert.False(f.Panel11.Visible)
        ' 171 is the total number of attacks the run took. The disabled Button5 shows the shop is
        ' switched off after the win.
        Assert.Equal("Angriffe: 171", f.Label13.Text)
        Assert.False(f.Button5.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub LifeZeroLosesAndTheDyingKillPaysNothing()
        Dim f = Game()
        ' Five attacks on monk1 and two on monk7 bring life to exactly 0. Because monk7 stays
        ' visible and Quell stays at 0, the attack that ends the game kills nothing and pays
        ' nothing.
        Clicks(f.monk1, 5)
        Clicks(f.monk7, 2)
        Assert.Equal("Leben 0/100", f.Label7.Text)
        Assert.True(f.Panel11.Visible)
        Assert.False(f.Panel2.Visible)
        Assert.True(f.monk7.Visible)
        Assert.Equal("x 0", f.Label4.Text)
        Assert.False(f.Button6.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub StartMinimiseAndQuit()
        ' Xvfb has no window manager to iconify a shown form, so minimise is clicked (the control's
        ' click path) on a game not yet shown, where Mono keeps the state the form sets.
        Using g As New gamsc
            GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g.Button2, {EventArgs.Empty})
            Assert.Equal(FormWindowState.Minimized, g.WindowState)
        End Using
        Dim s = Global.spaceman1_001.My.MyProject.Forms.Form1
        s.Show()
        Dim t = Now.AddSeconds(10)
        ' Form1's first Tick shows gamsc and closes Form1. Pumping messages lets that Tick fire,
        ' with a 10 s cap.
        Do While Not s.IsDisposed AndAlso Now < t : Application.DoEvents() : Loop
        Dim f = Global.spaceman1_001.My.MyProject.Forms.gamsc
        Assert.True(s.IsDisposed And f.Visible)
        ' The game that Form1 opened already carries quell25's reward text.
        Assert.Equal("Quell +121", f.quell25.Text)
        f.Button1.PerformClick()
        ' Button1 closes and disposes the game.
        Assert.True(f.IsDisposed)
    End Sub
End Class
