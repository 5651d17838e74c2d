Imports Xunit
Imports ZenviZo._1._8._1

Public Class PageTests
    <Fact>
    Public Sub MenuButtonShowsItsPage()
        Dim f = Global.ZenviZo._1._8._1.My.MyProject.Forms.Form1
        f.Show()
        Assert.True(f.PanelMiddleScreen.Controls.Contains(f.st))
        f.ButtonBank.PerformClick()
        Assert.True(f.PanelMiddleScreen.Controls.Contains(f.ba))
        Assert.False(f.PanelMiddleScreen.Controls.Contains(f.st))
    End Sub
End Class
