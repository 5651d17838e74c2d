''' <summary>
''' Main window. It holds one instance of each page for its whole life and shows exactly one of
''' them at a time inside PanelMiddleScreen, the way the later client switches its pages. The
''' button of the shown page is disabled.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' PP tickets shown by Spiele; pms1 lets Spiele's timer show the game.
    ''' </summary>
    Public ppt As Integer
    Public pms1 As Boolean

    Public csp As New Cydato
    Public spi As New Spiele
    ' Inside a Form the bare name Update binds to Control.Update().
    Public upd As New Global.WelviNix._0._0._1.Update

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ButtonCydato starts disabled in the designer and marks the first page.
        PanelMiddleScreen.Controls.Add(csp)
    End Sub

    Private Sub ButtonCydato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCydato.Click
        ButtonCydato.Enabled = False
        ButtonSpiele.Enabled = True
        ButtonUpdate.Enabled = True
        PanelMiddleScreen.Controls.Add(csp)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Remove(upd)
    End Sub

    Private Sub ButtonSpiele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpiele.Click
        ButtonCydato.Enabled = True
        ButtonSpiele.Enabled = False
        ButtonUpdate.Enabled = True
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Add(spi)
        PanelMiddleScreen.Controls.Remove(upd)
    End Sub

    Private Sub ButtonUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdate.Click
        ButtonCydato.Enabled = True
        ButtonSpiele.Enabled = True
        ButtonUpdate.Enabled = False
        PanelMiddleScreen.Controls.Remove(csp)
        PanelMiddleScreen.Controls.Remove(spi)
        PanelMiddleScreen.Controls.Add(upd)
    End Sub
End Class
