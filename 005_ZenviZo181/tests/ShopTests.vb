Imports Xunit

''' <summary>
''' Each test drives the shop only through PerformClick on the form f and its pages, then checks the
''' stored balances together with the label texts of every page that shows them.
''' </summary>
Public Class ShopTests
    Inherits ClientTest

    <Fact>
    Public Sub ShopBuysAndSellsOnItsCzCivAndEndTabs()
        f.cz = 10000
        f.ButtonShop.PerformClick()
        For Each b In {f.shh.Buttonczc015ticket1, f.shh.Buttonczc015ticket3, f.shh.Buttonczc015ticket4, f.shh.Button10, f.shh.Button8, f.shh.Button5,
                       f.shh.Button15, f.shh.Button13, f.shh.Button11}
            b.PerformClick()
        Next
        ' The nine clicks together cost 10000 - 8480 = 1520 CZ, leave 420 czc015 and one PVPM2DSM2
        ' ticket, and leave czc0152Ti untouched.
        Assert.Equal({8480, 420, 1, 0}, {f.cz, f.czc015, f.PVPM2DSM2Ti, f.czc0152Ti})
        ' The same balance appears on the shop page and on the Spiele page, so one purchase must
        ' refresh both.
        Assert.Equal({"420", "420", "1 x PVPM2DSM2 Tickets"}, {f.shh.Labelcz015ticket.Text, f.spi.Labelczc015.Text, f.spi.Label3.Text})
        ' Panel10 is the refusal notice; it stays hidden here because every click could be paid.
        Assert.False(f.shh.Panel10.Visible) : Assert.True(f.spi.ButtonCZC0152.Visible)
        ' The END and CIV tabs stay locked until patchstatus is 1, and endl 100 is the balance
        ' that Button7 spends.
        f.patchstatus = 1 : f.endl = 100
        f.shh.ButtonEND.PerformClick()
        f.shh.Button7.PerformClick()
        ' Button7 uses up all 100 endl for a single euryp.
        Assert.Equal({0, 1}, {f.endl, f.euryp})
        f.shh.ButtonCIV.PerformClick()
        f.shh.ButtonCIVMACHT60.PerformClick() : f.shh.Button18.PerformClick()
        ' The CIV purchases take cz from 8480 to 4920, which is 3560 CZ.
        Assert.Equal({4920, 25, 1000}, {f.cz, f.macht, f.czc0152Ti})
        Assert.Equal({"4", "3", "25", "1000", "1000"}, {f.shh.Label5.Text, f.shh.Label48.Text, f.ba.Label12.Text, f.spi.Label29.Text, f.opzxcksss.Label9.Text})
    End Sub

    <Fact>
    Public Sub PurchasesAndGamesAreRefusedWithoutEnough()
        f.ButtonShop.PerformClick()
        ' Each balance is set just below what the following clicks need, so every purchase must be
        ' refused.
        f.cz = 9 : f.czc015 = 99 : f.PVPM2DSM2Ti = 99 : f.czc0152Ti = 99 : f.endl = 99
        For Each b In {f.shh.Buttonczc015ticket1, f.shh.Buttonczc015ticket4, f.shh.Button10, f.shh.Button5, f.shh.Button15, f.shh.Button14, f.shh.Button11}
            b.PerformClick()
        Next
        Assert.True(f.shh.Panel10.Visible)
        f.shh.ButtonEND.PerformClick() : f.shh.Button7.PerformClick()
        ' Nothing is taken or paid, and euryp stays 0 even with 99 endl.
        Assert.Equal({9, 99, 99, 99, 99, 0}, {f.cz, f.czc015, f.PVPM2DSM2Ti, f.czc0152Ti, f.endl, f.euryp})
        ' 19 treue is too little for the rank purchase, so poy0cz stays 0.
        f.treue = 19 : f.ButtonRang.PerformClick() : f.ran.Button4.PerformClick()
        Assert.Equal(0, f.poy0cz)
        f.czc015 = 12 : f.ButtonSpiele.PerformClick() : f.spi.Button10.PerformClick() : f.spi.Buttonspiela015.PerformClick()
        f.spi.Buttonsaex015.PerformClick()
        Assert.Equal(12, f.czc015)
        StartOpz(7)
        ' The game panel stays hidden and all 7 czc0152Ti are kept.
        Assert.False(f.PanelGAMER.Visible) : Assert.Equal(7, f.czc0152Ti)
    End Sub

    <Fact>
    Public Sub LimitedOffersSellOut()
        f.patchstatus = 1 : f.cz = 10000
        f.ButtonShop.PerformClick() : f.shh.ButtonEND.PerformClick() : f.shh.ButtonCIV.PerformClick()
        ' Button17 is clicked twice to show that the limited offer sells only once.
        f.shh.Button17.PerformClick() : f.shh.Button17.PerformClick()
        f.shh.ButtonCIVMACHT30.PerformClick()
        ' 10000 - 7500 = 2500 CZ is spent, and macht stays 0, so CIVMACHT30 adds nothing here.
        Assert.Equal({7500, 1000, 0}, {f.cz, f.czc0152Ti, f.macht})
        ' Label44 shows the stock left, which is 0 once the offer is sold out.
        Assert.Equal("0", f.shh.Label44.Text)
    End Sub
End Class
