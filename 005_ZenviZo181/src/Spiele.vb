' A Windows Forms user control that works as a game menu. Three top-level buttons switch between
' three full-width panels that share one position, and four inner buttons switch between four
' panels that share a smaller slot. Game buttons start executables from the program's Resources
' folder and charge them to a coin balance kept in Form1.czc015. Button31 instead spends a
' separate balance, Form1.czc0152Ti, to open a panel on Form1. Option Strict Off lets these
' numeric balances be assigned straight to the Text of labels, which turns them into strings.
Option Strict Off
Option Explicit On
Partial Public Class Spiele
    Inherits System.Windows.Forms.UserControl

    Private Sub Spiele_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shows the PanelSpielePVPmappy tab. All three top-level panels use the same location and
    ''' size, so this panel takes the slot and the other two are hidden. The button for the current
    ''' tab is disabled so it can't be pressed again, and the other tab button is enabled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PanelSpielePVPmappy.Visible = True
        PanelSpielePVPmappy.Location = New Point(0, 64)
        PanelSpielePVPmappy.Size = New Size(1366, 573)
        PanelCozC015.Visible = False
        Button1.Enabled = False
        Button10.Enabled = True
        ' ButtonCZC0152 is only re-enabled when Form1.czc0152pp is True. Otherwise it keeps its
        ' last state. ButtonCZC0152_Click disables it, so after that panel has been visited it
        ' stays disabled unless the flag is set.
        If Form1.czc0152pp = True Then
            ButtonCZC0152.Enabled = True
        End If
        PanelCZC0152.Visible = False
    End Sub

    ''' <summary>
    ''' Mirrors Button1_Click for PanelCozC015, so exactly one of Button1 and Button10 is disabled
    ''' after either handler runs.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        PanelCozC015.Visible = True
        PanelCozC015.Location = New Point(0, 64)
        PanelCozC015.Size = New Size(1366, 573)
        PanelSpielePVPmappy.Visible = False
        Button1.Enabled = True
        Button10.Enabled = False
        If Form1.czc0152pp = True Then
            ButtonCZC0152.Enabled = True
        End If
        PanelCZC0152.Visible = False
    End Sub

    ''' <summary>
    ''' The four inner panels share the slot at (274, 15), sized 1068 by 533. Each inner handler
    ''' shows its own panel, hides the other three, and disables only its own button.
    ''' </summary>
    Private Sub Buttonallgames015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonallgames015.Click
        Panelallgames015.Location = New Point(274, 15)
        Panelallgames015.Size = New Size(1068, 533)
        Panelallgames015.Visible = True
        Panelspielautomaten015.Visible = False
        Buttonallgames015.Enabled = False
        Buttonspiela015.Enabled = True
        Buttoninfo015.Enabled = True
        Buttonczc015.Enabled = True
        Panelczc015.Visible = False
        PanelInfo015.Visible = False
        ' Moves keyboard focus to Button40 after the action. That way a key press hits Button40
        ' and not the button just used, which for a game button would launch the game and charge
        ' coins again.
        Button40.Select()
    End Sub

    Private Sub Buttonpvpd2gsm100015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonpvpd2gsm100015.Click
        ' Each game button follows this pattern with its own cost: check, launch, deduct, then
        ' update this screen's label and the label on Form1.shh. With 6 coins and a cost of
        ' 5, the balance becomes 1 and both labels show "1". With fewer coins than the cost,
        ' nothing changes and no game starts.
        If Form1.czc015 >= 5 Then
            ' The game is found in this program's own folder, whatever the current directory. If
            ' Process.Start throws, no coins are taken.
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\PVPMAPPYS2DSM1.exe"))
            ' The balance is a plain field, so nothing refreshes the labels automatically. Both
            ' labels that show it are set here by hand. Any new place that shows the balance must
            ' also be updated in every game handler.
            Form1.czc015 -= 5
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonpvpd2gsm101015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonpvpd2gsm101015.Click
        ' The check uses >=, so a balance equal to the cost is enough. With exactly 3 coins the
        ' game starts and both labels show "0".
        If Form1.czc015 >= 3 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\PVPMAPPYS2DSM2.exe"))
            Form1.czc015 -= 3
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonpvpd2gbm11015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonpvpd2gbm11015.Click
        ' The three buttons from here on each cost 4 and differ only in which executable they
        ' start.
        If Form1.czc015 >= 4 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\PVPMAPPYS2DBM1.exe"))
            Form1.czc015 -= 4
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonpvpd2gbm12015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonpvpd2gbm12015.Click
        If Form1.czc015 >= 4 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\PVPMAPPYS2DBM2.exe"))
            Form1.czc015 -= 4
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonpvpd2gbm21015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonpvpd2gbm21015.Click
        If Form1.czc015 >= 4 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\PVPMAPPYS2DBM3.exe"))
            Form1.czc015 -= 4
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonpvpd23wexo015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonpvpd23wexo015.Click
        ' Costs 8. With 10 coins the game starts and the balance drops to 2. With 7 coins nothing
        ' happens apart from the focus move below.
        If Form1.czc015 >= 8 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\PVPMAPPYS2D3W.exe"))
            Form1.czc015 -= 8
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonpvpd2pg015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonpvpd2pg015.Click
        If Form1.czc015 >= 3 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\PVPMAPPYS2DPG.exe"))
            Form1.czc015 -= 3
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonra015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonra015.Click
        ' Costs 7, the same as Buttonsalm015_Click.
        If Form1.czc015 >= 7 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\RIPPIEALLSTARS.exe"))
            Form1.czc015 -= 7
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonopzmem015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonopzmem015.Click
        ' Costs 2, the same as Buttonsazxcom015_Click.
        If Form1.czc015 >= 2 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\OPERATIONMEMORY.exe"))
            Form1.czc015 -= 2
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonpvpmfw1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonpvpmfw1.Click
        ' Costs 1, so any balance of at least 1 starts the game.
        If Form1.czc015 >= 1 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\PVPMAPPYSOLO2DFW1.exe"))
            Form1.czc015 -= 1
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    ''' <summary>
    ''' Shows Panelspielautomaten015 in the shared inner slot and hides the other three inner
    ''' panels.
    ''' </summary>
    Private Sub Buttonspiela015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonspiela015.Click
        Panelspielautomaten015.Location = New Point(274, 15)
        Panelspielautomaten015.Size = New Size(1068, 533)
        Panelallgames015.Visible = False
        Panelspielautomaten015.Visible = True
        Buttonallgames015.Enabled = True
        Buttonspiela015.Enabled = False
        Buttoninfo015.Enabled = True
        Buttonczc015.Enabled = True
        Panelczc015.Visible = False
        PanelInfo015.Visible = False
        Button40.Select()
    End Sub

    Private Sub Buttonsaex015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonsaex015.Click
        ' Costs 13, the highest price on this control. With 12 coins the button does nothing.
        If Form1.czc015 >= 13 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\EXOSTAR.exe"))
            Form1.czc015 -= 13
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonsalm015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonsalm015.Click
        If Form1.czc015 >= 7 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\LUCKYMACHINE.exe"))
            Form1.czc015 -= 7
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    Private Sub Buttonsazxcom015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonsazxcom015.Click
        If Form1.czc015 >= 2 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\OPERATIONMULTI.exe"))
            Form1.czc015 -= 2
            Labelczc015.Text = Form1.czc015
            Form1.shh.Labelcz015ticket.Text = Form1.czc015
        End If
        Button40.Select()
    End Sub

    ''' <summary>
    ''' Shows PanelInfo015 in the shared inner slot and hides the other three inner panels. Unlike
    ''' the other inner handlers, it doesn't move focus to Button40.
    ''' </summary>
    Private Sub Buttoninfo015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttoninfo015.Click
        PanelInfo015.Location = New Point(274, 15)
        PanelInfo015.Size = New Size(1068, 533)
        PanelInfo015.Visible = True
        Panelczc015.Visible = False
        Panelspielautomaten015.Visible = False
        Panelallgames015.Visible = False
        Buttonallgames015.Enabled = True
        Buttonspiela015.Enabled = True
        Buttoninfo015.Enabled = False
        Buttonczc015.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows Panelczc015 in the shared inner slot with the same layout rules. Only Buttonczc015
    ''' ends up disabled.
    ''' </summary>
    Private Sub Buttonczc015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonczc015.Click
        Panelczc015.Location = New Point(274, 15)
        Panelczc015.Size = New Size(1068, 533)
        Panelczc015.Visible = True
        Panelspielautomaten015.Visible = False
        Panelallgames015.Visible = False
        Buttonallgames015.Enabled = True
        Buttonspiela015.Enabled = True
        Buttoninfo015.Enabled = True
        Buttonczc015.Enabled = False
        PanelInfo015.Visible = False
    End Sub

    ''' <summary>
    ''' Only moves focus to Button40.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Button40.Select()
    End Sub

    ''' <summary>
    ''' Shows the third top-level panel and enables both Button1 and Button10, because neither of
    ''' their panels is visible now. It disables itself, and only Button1_Click or Button10_Click
    ''' can enable it again, and only when Form1.czc0152pp is True.
    ''' </summary>
    Private Sub ButtonCZC0152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCZC0152.Click
        PanelSpielePVPmappy.Visible = False
        PanelCZC0152.Location = New Point(0, 64)
        PanelCZC0152.Size = New Size(1366, 573)
        PanelCozC015.Visible = False
        Button1.Enabled = True
        Button10.Enabled = True
        ButtonCZC0152.Enabled = False
        PanelCZC0152.Visible = True
    End Sub

    ''' <summary>
    ''' Charges 8 from Form1.czc0152Ti, a separate balance from Form1.czc015. With 10 the balance
    ''' becomes 2, and every label below shows "2". With less than 8, nothing changes apart from the
    ''' focus move.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        If Form1.czc0152Ti >= 8 Then
            Form1.czc0152Ti -= 8
            ' The same balance is shown on Form1.shh twice (Label29 and Label32), on Form1.spi,
            ' and on Form1.opzxcksss. Each of these must be set here after the deduction.
            Form1.shh.Label29.Text = Form1.czc0152Ti
            Form1.spi.Label29.Text = Form1.czc0152Ti
            ' Sizes Form1.PanelGAMER to 1366 by 768 at the origin, larger than the 1366 by 573
            ' panels on this control, and makes it visible.
            Form1.PanelGAMER.Location = New Point(0, 0)
            Form1.PanelGAMER.Size = New Size(1366, 768)
            Form1.PanelGAMER.Visible = True
            ' Adding Form1.opzxcksss to PanelGAMER makes PanelGAMER its parent. A Windows Forms
            ' control has only one parent, so it is taken out of any container it was in before.
            ' Its labels are filled after it is attached.
            Form1.PanelGAMER.Controls.Add(Form1.opzxcksss)
            Form1.opzxcksss.Label9.Text = Form1.czc0152Ti
            Form1.opzxcksss.Label12.Text = Form1.macht
            Form1.shh.Label32.Text = Form1.czc0152Ti
        End If
        Button40.Select()
    End Sub
End Class
