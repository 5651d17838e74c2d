Imports Xunit
Imports System.Windows.Forms
Imports ZenviZo._1._8._1

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test gets a fresh, shown default Form1 and disposes it at its end.</summary>
Public MustInherit Class ClientTest
    Implements IDisposable
    ''' <summary>
    ''' This is set in New. xUnit builds a new test class instance for each test, so each test has
    ''' its own f.
    ''' </summary>
    Protected ReadOnly f As Form1

    Public Sub New()
        ' Assigning Nothing to a My.Forms default instance disposes any existing one, so the read
        ' on the next line builds a new Form1 with fresh balances and pages.
        Global.ZenviZo._1._8._1.My.MyProject.Forms.Form1 = Nothing
        f = Global.ZenviZo._1._8._1.My.MyProject.Forms.Form1
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' This disposes this test's Form1, closing it if it is shown, so the next test cannot
        ' reuse it.
        Global.ZenviZo._1._8._1.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ' A PictureBox has no PerformClick.
    Protected Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Xvfb runs no window manager, so Mono's WindowState reads Normal back from X; the state the handler set stays in Mono's field.
    Protected Function SetState() As FormWindowState
        ' window_state is a private field of Mono's Form, so this helper works only on Mono.
        Return CType(GetType(Form).GetField("window_state", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), FormWindowState)
    End Function

    ' Unlocks CZC0152 in the shop, opens its world on SPIELE and clicks "Spiel Starten" with the given tickets.
    Protected Sub StartOpz(tickets As Integer)
        ' 150 CZ is exactly what the Button15 unlock of CZC0152 takes, as the play-earned trace in
        ' GameTests also shows.
        f.cz = 150 : f.ButtonShop.PerformClick() : f.shh.Button15.PerformClick()
        f.ButtonSpiele.PerformClick() : f.spi.ButtonCZC0152.PerformClick()
        f.czc0152Ti = tickets : f.spi.Button31.PerformClick()
    End Sub
End Class

Public Class PageTests
    Inherits ClientTest

    <Fact>
    Public Sub EachOfThe18ButtonsShowsOnlyItsPage()
        ' At start, the Start page sits at index 0 of the middle panel.
        Assert.Same(f.st, f.PanelMiddleScreen.Controls(0))
        f.patchstatus = 1
        Dim buttons = {f.ButtonWeb, f.ButtonCIV, f.ButtonNews, f.ButtonBank, f.ButtonCydato, f.ButtonForum, f.ButtonSpiele, f.ButtonShop, f.ButtonLabor,
                       f.ButtonZeit, f.ButtonRang, f.ButtonVIP, f.ButtonEMAIL, f.ButtonBBU, f.ButtonUP, f.ButtonCZC, f.ButtonCZCTE, f.ButtonStart}
        Dim pages As Control() = {f.we, f.cov, f.ne, f.ba, f.csp, f.foru, f.spi, f.shh, f.lab, f.zei, f.ran, f.vop, f.mail, f.bbb, f.upd, f.czcc, f.czct, f.st}
        ' buttons(i) and pages(i) are paired by index. After each click the panel holds only that
        ' page and the clicked button is disabled, so each later click also checks that the
        ' previous page was taken out.
        For i = 0 To 17
            buttons(i).PerformClick()
            Assert.Equal(1, f.PanelMiddleScreen.Controls.Count)
            Assert.Same(pages(i), f.PanelMiddleScreen.Controls(0))
            Assert.False(buttons(i).Enabled)
        Next
    End Sub

    <Fact>
    Public Sub ClockShowsTimeThenWindowMinimisesAndCloses()
        Dim until = Date.Now.AddSeconds(3)
        ' This pumps messages for up to 3 s so the clock's timer can update Label5 to the current
        ' minute.
        While f.Label5.Text <> Date.Now.ToString("HH:mm") AndAlso Date.Now < until
            Application.DoEvents()
        End While
        Assert.Equal(Date.Now.ToString("HH:mm"), f.Label5.Text)
        f.ButtonFensterMinimieren.PerformClick()
        Assert.Equal(FormWindowState.Minimized, SetState())
        f.ButtonFensterSchließen.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub BankAndTransferShowBalancesOtherPagesWrite()
        ' News Button1 adds 20 CZ to the welcome 100, giving the 120 in Label8. Rang Button4 and
        ' the shop's END purchase change Treue and END, which the bank and transfer pages then
        ' show.
        f.ButtonNews.PerformClick() : f.ne.Button1.PerformClick()
        f.treue = 20 : f.ButtonRang.PerformClick() : f.ran.Button4.PerformClick()
        f.endl = 480 : f.ButtonShop.PerformClick() : f.shh.ButtonEND.PerformClick() : f.shh.Button1.PerformClick()
        f.ButtonBank.PerformClick()
        Assert.Same(f.ba, f.PanelMiddleScreen.Controls(0))
        ' Bank shows CZ 120; END reads 0 after the purchase made with 480, and POY reads 2.
        Assert.Equal({"120", "0", "2"}, {f.ba.Label8.Text, f.ba.Label13.Text, f.ba.Label3.Text})
        f.ButtonCZCTE.PerformClick()
        Assert.Same(f.czct, f.PanelMiddleScreen.Controls(0))
        ' The transfer page shows Treue 0 after the 20 set above went through Rang Button4, and
        ' EURYP 5.
        Assert.Equal({"0", "5"}, {f.czct.Label1.Text, f.czct.Label36.Text})
    End Sub
End Class
