Imports System.Windows.Forms
Imports Xunit

Public Class GameTests
    Inherits ClientTest

    <Fact>
    Public Sub SpieleChoosesWorldsBrowsesCzc015AndStartsOpzxcks()
        ' SPIELE opens; Button1 shows the PVP map panel, and Button10 switches to the CZC 0.1.5
        ' world, hiding the map panel. Each sub-button after that shows its own panel.
        f.ButtonSpiele.PerformClick()
        f.spi.Button1.PerformClick()
        Assert.True(f.spi.PanelSpielePVPmappy.Visible)
        f.spi.Button10.PerformClick()
        Assert.True(f.spi.PanelCozC015.Visible) : Assert.False(f.spi.PanelSpielePVPmappy.Visible)
        f.spi.Buttonspiela015.PerformClick() : Assert.True(f.spi.Panelspielautomaten015.Visible)
        f.spi.Buttoninfo015.PerformClick() : Assert.True(f.spi.PanelInfo015.Visible)
        f.spi.Buttonczc015.PerformClick() : Assert.True(f.spi.Panelczc015.Visible)
        f.spi.Buttonallgames015.PerformClick() : Assert.True(f.spi.Panelallgames015.Visible) : Assert.False(f.spi.Panelczc015.Visible)
        ' CZ earned in play (welcome 100, WEB 80 + 10, NEWS 20) unlock CZC0152 (150) and buy 10 of its tickets (50).
        f.ButtonWeb.PerformClick() : Click(f.we.PictureBoxWelretro)
        f.we.Buttonweb4pwelretrogn.PerformClick() : f.we.Buttonweb4pwelretrogn2.PerformClick()
        f.ButtonNews.PerformClick() : f.ne.Button1.PerformClick()
        f.ButtonShop.PerformClick() : f.shh.Button15.PerformClick() : f.shh.Button14.PerformClick()
        ' The 210 CZ earned pays 150 for the unlock and 50 for ten tickets, leaving the 10 CZ
        ' asserted below. Button31 then starts the game inside PanelGAMER.
        f.ButtonSpiele.PerformClick() : f.spi.ButtonCZC0152.PerformClick() : f.spi.Button31.PerformClick()
        Assert.True(f.spi.PanelCZC0152.Visible) : Assert.False(f.spi.PanelCozC015.Visible)
        Assert.True(f.PanelGAMER.Visible) : Assert.True(f.PanelGAMER.Controls.Contains(f.opzxcksss))
        Assert.Equal({10, 2}, {f.cz, f.czc0152Ti}) : Assert.Equal("2", f.opzxcksss.Label9.Text)
    End Sub

    <Fact>
    Public Sub OpzxcksPlaysBanksReplaysReturnsMinimisesAndQuits()
        StartOpz(16)
        Dim g = f.opzxcksss
        ' These are the 18 tiles of the 6 by 3 grid. Once all of them are clicked the tiles are
        ' hidden, and Label7 holds the round's win.
        Dim tiles = {g.Button1x1, g.Button2x1, g.Button3x1, g.Button4x1, g.Button5x1, g.Button6x1, g.Button1x2, g.Button2x2, g.Button3x2,
                     g.Button4x2, g.Button5x2, g.Button6x2, g.Button1x3, g.Button2x3, g.Button3x3, g.Button4x3, g.Button5x3, g.Button6x3}
        For Each t In tiles : t.PerformClick() : Next
        Assert.False(g.Button1x1.Visible)
        Dim won = CInt(g.Label7.Text)
        ' A known Macht balance lets the test check that Button2 adds exactly the win.
        f.macht = 5
        ' Button2 banks the win into macht, takes the remaining tickets (czc0152Ti becomes 0) and
        ' resets the board: Label2 reads 100, Label5 reads 1, Label7 and Label9 read 0, and
        ' Label12 shows the new Macht.
        g.Button2.PerformClick()
        Assert.Equal({5 + won, 0}, {f.macht, f.czc0152Ti})
        Assert.Equal({"100", "1", "0", "0", CStr(f.macht)}, {g.Label2.Text, g.Label5.Text, g.Label7.Text, g.Label9.Text, g.Label12.Text})
        Assert.True(g.Button1x1.Visible)
        g.Button1x1.PerformClick()
        won += CInt(g.Label7.Text)
        ' Button1 banks the second round's win, shows the new Macht on the bank page and takes the
        ' game out of PanelGAMER.
        g.Button1.PerformClick()
        Assert.Equal(5 + won, f.macht) : Assert.Equal(CStr(f.macht), f.ba.Label12.Text)
        Assert.False(f.PanelGAMER.Visible) : Assert.False(f.PanelGAMER.Controls.Contains(g))
        ' The game is restarted with 8 tickets so its minimise (Button4) and quit (Button3)
        ' buttons can be clicked.
        f.czc0152Ti = 8 : f.spi.Button31.PerformClick()
        g.Button4.PerformClick()
        Assert.Equal(FormWindowState.Minimized, SetState())
        g.Button3.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' The games that are parts of this project start from their buttons for their tickets (CZC 0.1.5 world).
    <Fact>
    Public Sub SpieleStartsTheJoinedGamesForTheirTickets()
        f.ButtonSpiele.PerformClick() : f.spi.Button10.PerformClick()
        For Each game In {(f.spi.Buttonallgames015, f.spi.Buttonpvpd2gsm100015, "PVPMAPPYS2DSM1.exe", 5),
                          (f.spi.Buttonallgames015, f.spi.Buttonpvpd2pg015, "PVPMAPPYS2DPG.exe", 3),
                          (f.spi.Buttonspiela015, f.spi.Buttonsazxcom015, "OPERATIONMULTI.exe", 2)}
            game.Item1.PerformClick()
            ' Item4 is the ticket count the start is expected to take. Starting with one more
            ' leaves exactly 1, which both czc015 and the shop's ticket label must show.
            f.czc015 = game.Item4 + 1
            ' StartedAndRunning performs the click from another working directory and expects
            ' exactly one game process to still be running 3 s later.
            Dim running = StartedAndRunning(game.Item3, AddressOf game.Item2.PerformClick)
            Assert.Equal((1, "1", 1), (f.czc015, f.shh.Labelcz015ticket.Text, running))
        Next
    End Sub
End Class
