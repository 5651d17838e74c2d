Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test runs on the single default Form1 instance and checks pages through labels such as
''' f.Label3, which holds the CZ balance as text.
''' </summary>
Public Class ClientTests
    Implements IDisposable
    ''' <summary>
    ''' The field reads the My.Forms default instance, so all tests share one form, which is why
    ''' they run one at a time.
    ''' </summary>
    Private ReadOnly f As Global.WelviNix._0._0._1.Form1 = Global.WelviNix._0._0._1.My.MyProject.Forms.Form1

    Public Sub New()
        f.Show()
        ' Each test starts from the Cydato page, whatever page the last test left open.
        f.ButtonCydato.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
    End Sub

    <Fact>
    Public Sub PageButtonsShowOnePageAtATime()
        ' p is the live Controls collection, so the later asserts see each page change.
        Dim p = f.PanelMiddleScreen.Controls
        ' Exactly one page is in the panel, and the button of the page shown is disabled.
        Assert.True(p.Contains(f.csp) And p.Count = 1 And Not f.ButtonCydato.Enabled)
        f.ButtonSpiele.PerformClick()
        Assert.True(p.Contains(f.spi) And p.Count = 1 And Not f.ButtonSpiele.Enabled And f.ButtonCydato.Enabled)
        f.ButtonUpdate.PerformClick()
        Assert.True(p.Contains(f.upd) And p.Count = 1 And Not f.ButtonUpdate.Enabled And f.ButtonSpiele.Enabled)
        f.ButtonCydato.PerformClick()
        Assert.True(p.Contains(f.csp) And p.Count = 1)
    End Sub

    ' Whatever is drawn: a hit shows "Getroffen" and nets +9, a miss "Nicht Getroffen" and -1.
    <Fact>
    Public Sub LosenTakesOneCzAndPaysTenOnAHit()
        Dim c = f.csp
        c.Button3.PerformClick()
        Dim hits = 0, misses = 0
        For i = 1 To 300
            ' The balance is reset every round, so each round checks 100 going to 109 on a hit or
            ' to 99 on a miss.
            f.Label3.Text = "100"
            c.Button12.PerformClick()
            Dim drawn = CInt(c.Label6.Text)
            ' The drawn number is always from 1 to 9, and only 5 counts as a hit.
            Assert.InRange(drawn, 1, 9)
            If drawn = 5 Then
                Assert.Equal(("Getroffen", "109"), (c.Label8.Text, f.Label3.Text))
                hits += 1
            Else
                Assert.Equal(("Nicht Getroffen", "99"), (c.Label8.Text, f.Label3.Text))
                misses += 1
            End If
        Next
        ' Over 300 rounds, both outcomes have to occur at least once.
        Assert.True(hits > 0 And misses > 0)
    End Sub

    <Fact>
    Public Sub CheckerTakesTenAndPaysEightToThirteen()
        Dim c = f.csp
        c.Button4.PerformClick()
        f.Label3.Text = "100"
        c.Button17.PerformClick()
        ' The third word of "Du hast N CZ bekommen!" is the payout N.
        Dim paid = CInt(c.Label11.Text.Split(" "c)(2))
        Assert.InRange(paid, 8, 13)
        Assert.Equal($"Du hast {paid} CZ bekommen!", c.Label11.Text)
        ' 100 - 10 + paid; for example, a payout of 13 gives 103.
        Assert.Equal(CStr(90 + paid), f.Label3.Text)
    End Sub

    <Fact>
    Public Sub GamesAreRefusedWithoutEnoughCz()
        Dim c = f.csp
        c.Button3.PerformClick()
        f.Label3.Text = "0"
        c.Label6.Text = "" : c.Label8.Text = ""
        ' With 0 CZ, Button8 changes neither the balance nor either result label.
        c.Button8.PerformClick()
        Assert.Equal(("0", "", ""), (f.Label3.Text, c.Label6.Text, c.Label8.Text))
        c.Button4.PerformClick()
        f.Label3.Text = "9"
        c.Label11.Text = ""
        ' 9 CZ is below the checker's price of 10, so the balance and the message stay unchanged.
        c.Button17.PerformClick()
        Assert.Equal(("9", ""), (f.Label3.Text, c.Label11.Text))
        ' Slot machines: 35 CZ (Exostar) and 20 CZ (LUCKYMACHINE); nothing starts below that.
        c.Button1.PerformClick()
        f.Label3.Text = "34"
        c.Button5.PerformClick()
        Assert.Equal("34", f.Label3.Text)
        f.Label3.Text = "19"
        c.Button7.PerformClick()
        Assert.Equal("19", f.Label3.Text)
    End Sub

    ' The slot machines start their games for 35 CZ (Exostar) and 20 CZ (LUCKYMACHINE).
    <Fact>
    Public Sub SlotMachinesStartTheirGamesForTheirCz()
        Dim c = f.csp
        c.Button1.PerformClick()
        f.Label3.Text = "55"
        ' 55 CZ covers both games (35 + 20), and each game must start and still be running.
        Assert.Equal(1, StartedAndRunning("Exostar.exe", AddressOf c.Button5.PerformClick))
        Assert.Equal(1, StartedAndRunning("LUCKYMACHINE.exe", AddressOf c.Button7.PerformClick))
        ' Both prices were taken, leaving 55 - 35 - 20 = 0.
        Assert.Equal("0", f.Label3.Text)
    End Sub

    ' Spiele's timer shows the PP tickets once pms1 is set; without a ticket the start is refused.
    <Fact>
    Public Sub SpieleShowsTheTicketsAndRefusesStartWithoutOne()
        Dim s = f.spi
        f.ButtonSpiele.PerformClick()
        f.ppt = 3 : f.pms1 = True
        ' The label is only updated by Spiele's timer, so the test waits for it instead of
        ' asserting at once.
        Pump(Function() s.Label4.Text = "3")
        Assert.True(s.Label4.Visible And s.Button1.Visible And Not s.Label2.Visible)
        Assert.Equal("3", s.Label4.Text)
        f.ppt = 0
        Pump(Function() s.Label4.Text = "0")
        ' With ppt 0, the start is refused and the count stays 0.
        s.Button1.PerformClick()
        Assert.Equal(("0", 0), (s.Label4.Text, f.ppt))
        ' pms1 is cleared so the shared form does not carry the timer state into later tests.
        f.pms1 = False
    End Sub

    ' With a ticket the start button takes it and starts the spaceman game of part 004.
    <Fact>
    Public Sub SpieleStartsTheGameForOneTicket()
        Dim s = f.spi
        f.ButtonSpiele.PerformClick()
        f.ppt = 1 : f.pms1 = True
        Pump(Function() s.Label4.Text = "1")
        Dim running = StartedAndRunning("PVPMAPPYSSM.exe", AddressOf s.Button1.PerformClick)
        f.pms1 = False
        ' The single ticket is used up (1 goes to 0), and exactly one game process is running.
        Assert.Equal(("0", 0, 1), (s.Label4.Text, f.ppt, running))
    End Sub

    ''' <summary>
    ''' Processes events until done() holds or 5 seconds pass; it returns without failing, so the
    ''' caller's assert reports a timeout.
    ''' </summary>
    Private Shared Sub Pump(done As Func(Of Boolean))
        Dim t = Now.AddSeconds(5)
        ' Not And evaluates both operands on every pass, so done() runs even after the time is up.
        While Not done() And Now < t
            System.Windows.Forms.Application.DoEvents()
        End While
    End Sub
End Class
