''' <summary>
''' Switches between up to three news panels that share one fixed position and size, and can jump
''' from the news view to the shop view on the main form. Each tab button disables itself and
''' re-enables the other tabs. The third tab is enabled, and its panel hidden, from the first two
''' tabs only when Form1.patchstatus is 1, 2 or 3. Focus moves to Button10 after most actions. The
''' shop jump changes controls on Form1 and its shh instance, so both must already exist.
''' </summary>
Public Class news

    ''' <summary>
    ''' On load the first panel takes the shared slot and the second is hidden; the third panel
    ''' keeps its designer state.
    ''' </summary>
    Private Sub news_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Panelnews1.Visible = True
        Panelnews1.Location = New Point(283, 51)
        Panelnews1.Size = New Size(794, 376)
        Panelnews2.Visible = False

    End Sub

    Private Sub Buttonnews1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonnews1.Click
        Buttonnews1.Enabled = False
        Buttonnews2.Enabled = True

        Panelnews1.Visible = True
        Panelnews1.Location = New Point(283, 51)
        Panelnews1.Size = New Size(794, 376)
        Panelnews2.Visible = False
        ' For any other patchstatus, for example 0, ButtonNews3 keeps its earlier Enabled state
        ' and Panelnews3 is not hidden here.
        If Form1.patchstatus = 1 Or Form1.patchstatus = 2 Or Form1.patchstatus = 3 Then
            ButtonNews3.Enabled = True
        End If
        If Form1.patchstatus = 1 Or Form1.patchstatus = 2 Or Form1.patchstatus = 3 Then
            Panelnews3.Visible = False
        End If
        ' Selecting Button10 moves focus off the button that was just disabled.
        Button10.Select()
    End Sub

    Private Sub Buttonnews2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonnews2.Click
        Buttonnews1.Enabled = True
        Buttonnews2.Enabled = False
        If Form1.patchstatus = 1 Or Form1.patchstatus = 2 Or Form1.patchstatus = 3 Then
            ButtonNews3.Enabled = True
        End If
        Panelnews2.Visible = True
        Panelnews2.Location = New Point(283, 51)
        Panelnews2.Size = New Size(794, 376)
        Panelnews1.Visible = False
        If Form1.patchstatus = 1 Or Form1.patchstatus = 2 Or Form1.patchstatus = 3 Then
            Panelnews3.Visible = False
        End If
        Button10.Select()
    End Sub


    ''' <summary>
    ''' The button hides itself once news1 has run, so it can't be clicked again while hidden, and
    ''' Label6 is shown in its place.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        news1()
        Button1.Visible = False
        Label6.Visible = True
        Button10.Select()
    End Sub

    ''' <summary>
    ''' Unlike the other tabs, this one does not check patchstatus before showing the third panel.
    ''' </summary>
    Private Sub ButtonNews3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNews3.Click
        Buttonnews1.Enabled = True
        Buttonnews2.Enabled = True
        ButtonNews3.Enabled = False
        Panelnews3.Visible = True
        Panelnews3.Location = New Point(283, 51)
        Panelnews3.Size = New Size(794, 376)
        Panelnews1.Visible = False
        Panelnews2.Visible = False
        Button10.Select()
    End Sub

    ''' <summary>
    ''' Opens the shop on its CIV tab and hides the other shop panels. On Form1 every navigation
    ''' button except ButtonShop is enabled, so the disabled button marks the current view.
    ''' </summary>
    Private Sub ButtonCIVSHOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCIVSHOP.Click
        Form1.ButtonCIV.Enabled = True
        Form1.shh.ButtonCZ.Enabled = True
        Form1.shh.ButtonCIV.Enabled = False
        Form1.shh.PanelCIV.Visible = True
        Form1.shh.PanelCIV.Size = New Size(1279, 534)
        Form1.shh.PanelCIV.Location = New Point(40, 60)
        Form1.shh.PanelCZ.Visible = False
        Form1.shh.PanelEND.Visible = False
        Form1.shh.ButtonEND.Enabled = True
        Button10.Select()
        Form1.ButtonBank.Enabled = True
        Form1.ButtonNews.Enabled = True
        Form1.ButtonStart.Enabled = True
        Form1.ButtonWeb.Enabled = True
        Form1.ButtonCydato.Enabled = True
        Form1.ButtonForum.Enabled = True
        Form1.ButtonSpiele.Enabled = True
        Form1.ButtonShop.Enabled = False
        Form1.ButtonCIV.Enabled = True
        Form1.ButtonLabor.Enabled = True
        Form1.ButtonZeit.Enabled = True
        Form1.ButtonRang.Enabled = True
        Form1.ButtonVIP.Enabled = True
        Form1.ButtonEMAIL.Enabled = True
        Form1.ButtonBBU.Enabled = True
        Form1.ButtonUP.Enabled = True

        ' Adds the shop page and removes every other page hosted in the middle panel, so only the
        ' shop stays visible. Removing a page that isn't in the collection has no effect.
        Form1.PanelMiddleScreen.Controls.Add(Form1.shh)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.st)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.we)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.ne)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.ba)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.csp)

        Form1.PanelMiddleScreen.Controls.Remove(Form1.foru)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.spi)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.cov)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.lab)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.zei)

        Form1.PanelMiddleScreen.Controls.Remove(Form1.ran)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.vop)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.mail)
        Form1.PanelMiddleScreen.Controls.Remove(Form1.bbb)

        Form1.PanelMiddleScreen.Controls.Remove(Form1.upd)
    End Sub
End Class
