Imports Xunit

''' <summary>
''' Covers the Web and News pages, the paid patch that unlocks News3, CIV and END, and the rank page
''' that trades treue for poy.
''' </summary>
Public Class WebNewsTests
    Inherits ClientTest

    <Fact>
    Public Sub WebEntersSiteClaimsGiftsAndGoesBack()
        f.ButtonWeb.PerformClick()
        ' Click is used because a PictureBox has no PerformClick.
        Click(f.we.PictureBoxWelretro)
        Assert.True(f.we.Panelweb4pwelretro.Visible)
        ' The welcome credit (100) is paid at launch; each gift pays once, however often it is clicked.
        For i = 1 To 2
            f.we.Buttonweb4pwelretrogn.PerformClick() : f.we.Buttonweb4pwelretrogn2.PerformClick()
        Next
        ' 190 is the launch credit of 100 plus the two gifts together, which adds 90.
        Assert.Equal(190, f.cz)
        ' The new balance must appear in crediterlabel and in ba's Label8.
        Assert.Equal({"190", "190", "Du hast dein Geschenk eingesammelt!"}, {f.crediterlabel.Text, f.ba.Label8.Text, f.we.Label2.Text})
        f.we.Button1.PerformClick()
        Assert.True(f.we.Panelweb4p1.Visible)
        Assert.False(f.we.Panelweb4pwelretro.Visible)
    End Sub

    <Fact>
    Public Sub NewsReadsPagesCollectsGiftAndOpensCivShop()
        f.ButtonNews.PerformClick()
        f.ne.Buttonnews2.PerformClick()
        Assert.True(f.ne.Panelnews2.Visible) : Assert.False(f.ne.Panelnews1.Visible)
        f.ne.Buttonnews1.PerformClick()
        Assert.True(f.ne.Panelnews1.Visible)
        ' The News gift is clicked twice but pays once, giving 100 + 20 = 120.
        f.ne.Button1.PerformClick() : f.ne.Button1.PerformClick()
        Assert.Equal(120, f.cz) : Assert.True(f.ne.Label6.Visible)
        f.patchstatus = 1
        f.ne.Buttonnews2.PerformClick()
        f.ne.ButtonNews3.PerformClick()
        Assert.True(f.ne.Panelnews3.Visible)
        ' ButtonCIVSHOP switches the middle screen to the shop itself and opens its CIV tab, not
        ' the CZ tab.
        f.ne.ButtonCIVSHOP.PerformClick()
        ' Assert.Same checks that the page shown is the form's single shh instance, not a copy.
        Assert.Same(f.shh, f.PanelMiddleScreen.Controls(0))
        Assert.True(f.shh.PanelCIV.Visible) : Assert.False(f.shh.PanelCZ.Visible)
    End Sub

    <Fact>
    Public Sub PatchFor20CzUnlocksNews3CivAndEnd()
        f.ButtonShop.PerformClick() : f.shh.ButtonEND.PerformClick()
        f.ButtonNews.PerformClick() : f.ne.Buttonnews2.PerformClick()
        ' Before the patch, News3 and both CIV buttons are disabled.
        Assert.Equal({False, False, False}, {f.ne.ButtonNews3.Enabled, f.ButtonCIV.Enabled, f.shh.ButtonCIV.Enabled})
        f.cz = 20
        ' The patch costs exactly 20 CZ, so cz 20 goes to 0 and patchstatus goes to 1.
        f.ButtonUP.PerformClick() : f.upd.Button3.PerformClick()
        Assert.Equal({0, 1}, {f.cz, f.patchstatus})
        Assert.Equal("Welretro Client 0.1.8 - Patch 1.1", f.upd.Label2.Text)
        ' Reopening the shop has to show the unlocked state, with END enabled as well.
        f.ButtonShop.PerformClick() : f.shh.ButtonCZ.PerformClick()
        Assert.Equal({True, True, True, True}, {f.ne.ButtonNews3.Enabled, f.ButtonCIV.Enabled, f.shh.ButtonCIV.Enabled, f.shh.ButtonEND.Enabled})
    End Sub

    <Fact>
    Public Sub PatchIsRefusedBelow20CzAndChargedOnce()
        f.ButtonUP.PerformClick()
        ' 19 CZ is refused and patchstatus stays 0.
        f.cz = 19 : f.upd.Button3.PerformClick()
        Assert.Equal(0, f.patchstatus)
        ' Two clicks from 40 CZ charge only once (40 - 20 = 20), and after that the button is
        ' disabled.
        f.cz = 40 : f.upd.Button3.PerformClick() : f.upd.Button3.PerformClick()
        Assert.Equal(20, f.cz) : Assert.False(f.upd.Button3.Enabled)
    End Sub

    <Fact>
    Public Sub RangBuysPoyWithTreueUpToLevel2()
        f.treue = 400
        f.ButtonRang.PerformClick()
        ' Four clicks use all 400 treue and give 64 poy, and the rank page then shows Level 2 at
        ' its maximum.
        For i = 1 To 4 : f.ran.Button6.PerformClick() : Next
        Assert.Equal({0, 64}, {f.treue, f.poy0cz})
        Assert.Equal({"0", "64", "100/ MAX", "Level 2"}, {f.ran.Label2.Text, f.ran.Label7.Text, f.ran.Label11.Text, f.ran.Label10.Text})
    End Sub
End Class
