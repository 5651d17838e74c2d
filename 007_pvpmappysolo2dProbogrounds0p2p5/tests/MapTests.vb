Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit
Imports pvpmappysolo2d_Probogrounds0p2p5

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test shows a real Map1 window and fights monsters through their buttons, waiting on timers
''' with Pump where the form reacts later.
''' </summary>
Public Class MapTests
    ' Lets the form timers tick until cond holds (at most 5 s).
    Private Shared Sub Pump(cond As Func(Of Boolean))
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Do While Not cond() AndAlso sw.ElapsedMilliseconds < 5000
            Application.DoEvents()
            ' The short sleep keeps the loop from spinning the CPU between timer ticks.
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>
    ''' Attacks until the monster's button is hidden or disabled; it never returns if neither ever
    ''' happens.
    ''' </summary>
    Private Shared Sub Kill(b As Button)
        Do While b.Visible AndAlso b.Enabled
            b.PerformClick()
        Loop
    End Sub

    <Fact>
    Public Sub SplashOpensMap()
        Dim forms = Global.pvpmappysolo2d_Probogrounds0p2p5.My.MyProject.Forms
        Dim splash = forms.Map1r
        splash.Show()
        ' The splash closes itself, so the test waits until it has been disposed and Map1 has been
        ' opened.
        Pump(Function() splash.IsDisposed)
        Assert.True(splash.IsDisposed)
        Assert.True(forms.Map1.Visible)
        Assert.Equal("LEBEN 60/60", forms.Map1.Label12.Text)
        forms.Map1.Close()
    End Sub

    <Fact>
    Public Sub FightMonster()
        Using f As New Map1
            f.Show()
            ' the boss (Ang. 16) beats the armour and strikes back
            f.Button26.PerformClick()
            Assert.Equal("1", f.angriffelabel.Text)
            Assert.Equal("40/46 Ang. 16", f.Label44.Text)
            ' The boss's counterattack takes 6 of the 60 life points.
            Assert.Equal("LEBEN 54/60", f.Label12.Text)
            ' 216 = 54 x 4, so the life bar shrinks with the remaining life.
            Assert.Equal(216, f.lebenpicbox.Width)
            ' mon12 (Ang. 8) does not; three hits kill it and pay out
            Dim y = f.Label51.Top
            Kill(f.Button30)
            ' Three more attacks kill mon12 (1 + 3 = 4), and it does no damage in return.
            Assert.Equal("4", f.angriffelabel.Text)
            Assert.Equal("LEBEN 54/60", f.Label12.Text)
            Assert.False(f.Label52.Visible)
            Assert.True(f.Label51.Visible)
            ' The kill pays 10 gold and 100 score.
            Assert.Equal("10", f.goldlabel.Text)
            Assert.Equal("SCORE 100", f.Label5.Text)
            Pump(Function() Not f.Label51.Visible)
            ' The label rises 14 pixels before it hides.
            Assert.Equal(y - 14, f.Label51.Top)
        End Using
    End Sub

    <Fact>
    Public Sub WinAfterTwelfthRewardLoseAtZero()
        Using f As New Map1
            f.Show()
            ' These eleven buttons plus Button36 are the twelve monsters, and each pays 100 score,
            ' giving 1200.
            For Each b In {f.Button30, f.Button31, f.Button14, f.Button15, f.Button21, f.Button20, f.Button26, f.Button32, f.Button33, f.Button34, f.Button35}
                Kill(b)
            Next
            Kill(f.Button36)
            Assert.Equal("SCORE 1200", f.Label5.Text)
            ' The win text replaces the score only after a timer tick.
            Pump(Function() f.Label5.Text <> "SCORE 1200")
            Assert.Equal("GEWONNEN - SCORE 1200", f.Label5.Text)
            Assert.Equal("LEBEN 8/60", f.Label12.Text)
        End Using
        Using f As New Map1
            f.Show()
            ' Life is set to 6 through reflection, so the boss's 6 damage brings it to 0.
            GetType(Map1).GetField("leben", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, 6)
            f.Button26.PerformClick()
            Assert.Equal("GAME OVER", f.Label12.Text)
            Assert.False(f.Button30.Enabled)
            ' PerformClick on a disabled button does nothing, so the attack count stays at 1.
            f.Button30.PerformClick()
            Assert.Equal("1", f.angriffelabel.Text)
        End Using
    End Sub
End Class
