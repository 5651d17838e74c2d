''' <summary>
''' A shop that trades counters held on Form1. Each purchase handler checks that the paid counter
''' (Form1.cz, Form1.endl, or a ticket count when selling back) is at least the price. It then
''' subtracts the price, adds a fixed amount to another Form1 counter, and copies both new values
''' into labels here and under Form1.ba, Form1.spi, Form1.shh, Form1.czcc, Form1.czct and
''' Form1.opzxcksss. Some offers are also capped by stock fields in this class that drop by one per
''' sale. Three buttons act as tabs that show PanelCZ, PanelCIV or PanelEND. When a check fails
''' nothing changes, and most handlers end by moving focus to Button3.
''' </summary>
Public Class shop
    ''' <summary>
    ''' Stock for ButtonCIVMACHT60_Click, starting at 5; each sale removes one and that handler does
    ''' nothing once it reaches 0.
    ''' </summary>
    Public shopcivmacht1 As Integer = 5
    ''' <summary>
    ''' Stock for ButtonCIVMACHT50_Click, allowing a single sale from its starting value of 1.
    ''' </summary>
    Public shopcivmacht2 As Integer = 1
    ''' <summary>
    ''' Stock for ButtonCIVMACHT30_Click; with no initializer it starts at the Integer default of 0,
    ''' so that handler changes nothing while this stays 0.
    ''' </summary>
    Public shopcivmacht3 As Integer
    ''' <summary>
    ''' Stock for the three limited czc0152Ti offers in Button18, Button17 and Button16; they start
    ''' at 4, 1 and 1 and each successful sale removes one.
    ''' </summary>
    Public civczc0152ticket1 As Integer = 4
    Public civczc0152ticket2 As Integer = 1
    Public civczc0152ticket3 As Integer = 1
    Private Sub Buttonczc015ticket1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonczc015ticket1.Click
        ' Buys 20 czc015 for 10 cz. Labels are given the Integer directly and rely on implicit
        ' conversion to text. Example: with cz = 35 and czc015 = 0, one click leaves cz = 25 and
        ' czc015 = 20; with cz = 9 nothing changes.
        If Form1.cz >= 10 Then
            Form1.cz = Form1.cz - 10
            Form1.crediterlabel.Text = Form1.cz

            Form1.czc015 = Form1.czc015 + 20
            Form1.spi.Labelczc015.Text = Form1.czc015
            Labelcz015ticket.Text = Form1.czc015
            Form1.ba.Label8.Text = Form1.cz
        End If
        ' Runs whether or not the purchase happened, moving focus from the clicked button to
        ' Button3.
        Button3.Select()
    End Sub

    Private Sub Buttonczc015ticket2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonczc015ticket2.Click
        ' Same steps as the 10-price button but 50 for 150, i.e. 3 czc015 per cz instead of 2.
        If Form1.cz >= 50 Then
            Form1.cz = Form1.cz - 50
            Form1.crediterlabel.Text = Form1.cz

            Form1.czc015 = Form1.czc015 + 150
            Form1.spi.Labelczc015.Text = Form1.czc015
            Labelcz015ticket.Text = Form1.czc015
            Form1.ba.Label8.Text = Form1.cz
        End If
        Button3.Select()
    End Sub

    Private Sub Buttonczc015ticket3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonczc015ticket3.Click
        ' 100 for 500, i.e. 5 czc015 per cz, the best of the three rates.
        If Form1.cz >= 100 Then
            Form1.cz = Form1.cz - 100
            Form1.crediterlabel.Text = Form1.cz

            Form1.czc015 = Form1.czc015 + 500
            Form1.spi.Labelczc015.Text = Form1.czc015
            Labelcz015ticket.Text = Form1.czc015
            Form1.ba.Label8.Text = Form1.cz
        End If
        Button3.Select()
    End Sub

    Private Sub Buttonczc015ticket4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonczc015ticket4.Click
        ' Reverse exchange that gives 10 cz for 100 czc015. Example: czc015 = 250 becomes 150 and
        ' cz rises by 10; with czc015 = 99 nothing happens.
        If Form1.czc015 >= 100 Then
            Form1.cz = Form1.cz + 10
            Form1.crediterlabel.Text = Form1.cz

            Form1.czc015 = Form1.czc015 - 100
            Form1.spi.Labelczc015.Text = Form1.czc015
            Labelcz015ticket.Text = Form1.czc015
            Form1.ba.Label8.Text = Form1.cz
        End If
        Button3.Select()
    End Sub

    Private Sub ButtonCZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCZ.Click
        ' Tab switch to PanelCZ. The CIV tab is re-enabled and its panel hidden only when
        ' Form1.patchstatus is 1, 2 or 3; for any other value ButtonCIV and PanelCIV are left as
        ' they are.
        If Form1.patchstatus = 1 Or Form1.patchstatus = 2 Or Form1.patchstatus = 3 Then
            ButtonCIV.Enabled = True
            PanelCIV.Visible = False
        End If
        ButtonCZ.Enabled = False
        PanelCZ.Visible = True
        ' All three tab handlers give their panel this same size and location, so the shown panel
        ' fills the same area whichever tab is chosen.
        PanelCZ.Size = New System.Drawing.Size(1279, 534)
        PanelCZ.Location = New Point(40, 60)
        PanelEND.Visible = False
        ButtonEND.Enabled = True
    End Sub

    Private Sub ButtonCIV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCIV.Click
        ' Tab switch to PanelCIV; unlike the other two tab handlers it does not consult
        ' patchstatus and always enables both other tab buttons.
        ButtonCZ.Enabled = True
        ButtonCIV.Enabled = False
        PanelCIV.Visible = True
        PanelCIV.Size = New System.Drawing.Size(1279, 534)
        PanelCIV.Location = New Point(40, 60)

        PanelCZ.Visible = False
        PanelEND.Visible = False
        ButtonEND.Enabled = True
    End Sub

    Private Sub ButtonCIVMACHT60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCIVMACHT60.Click
        ' Needs both enough cz and remaining stock; VB And evaluates both sides, which changes
        ' nothing here since neither side has effects. A sale removes one from shopcivmacht1,
        ' takes 60 cz and adds 25 macht, shown here and under Form1.ba and Form1.czcc.
        If Form1.cz >= 60 And shopcivmacht1 >= 1 Then
            shopcivmacht1 = shopcivmacht1 - 1
            Label5.Text = shopcivmacht1

            Form1.cz = Form1.cz - 60
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Form1.macht = Form1.macht + 25
            Form1.ba.Label12.Text = Form1.macht
            Label16.Text = Form1.macht
            Form1.czcc.Label12.Text = Form1.macht
        End If
        Button3.Select()
    End Sub

    Private Sub ButtonCIVMACHT50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCIVMACHT50.Click
        ' Same 25 macht as the 60 offer but for 50, limited by shopcivmacht2.
        If Form1.cz >= 50 And shopcivmacht2 >= 1 Then
            shopcivmacht2 = shopcivmacht2 - 1
            Label9.Text = shopcivmacht2

            Form1.cz = Form1.cz - 50
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Form1.macht = Form1.macht + 25
            Form1.ba.Label12.Text = Form1.macht
            Label16.Text = Form1.macht
            Form1.czcc.Label12.Text = Form1.macht
        End If
        Button3.Select()
    End Sub

    Private Sub ButtonCIVMACHT30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCIVMACHT30.Click
        ' Same 25 macht for 30, limited by shopcivmacht3.
        If Form1.cz >= 30 And shopcivmacht3 >= 1 Then
            shopcivmacht3 = shopcivmacht3 - 1
            Label13.Text = shopcivmacht3

            Form1.cz = Form1.cz - 30
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Form1.macht = Form1.macht + 25
            Form1.ba.Label12.Text = Form1.macht
            Label16.Text = Form1.macht
            Form1.czcc.Label12.Text = Form1.macht
        End If
        Button3.Select()
    End Sub

    Private Sub ButtonEND_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEND.Click
        ' Tab switch to PanelEND, using the same patchstatus rule for the CIV tab as
        ' ButtonCZ_Click.
        If Form1.patchstatus = 1 Or Form1.patchstatus = 2 Or Form1.patchstatus = 3 Then
            ButtonCIV.Enabled = True
            PanelCIV.Visible = False
        End If
        ButtonCZ.Enabled = True
        PanelCZ.Visible = False

        PanelEND.Size = New System.Drawing.Size(1279, 534)
        PanelEND.Location = New Point(40, 60)

        PanelEND.Visible = True
        ButtonEND.Enabled = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Spends Form1.endl rather than cz: 100 endl for 1 euryp, shown here, under Form1.ba and
        ' under Form1.czct.
        If Form1.endl >= 100 Then
            Form1.endl = Form1.endl - 100
            Label19.Text = Form1.endl
            Form1.ba.Label13.Text = Form1.endl

            Form1.euryp = Form1.euryp + 1
            Label36.Text = Form1.euryp
            Form1.czct.Label36.Text = Form1.euryp
        End If
        Button3.Select()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Bulk rate of 480 endl for 5 euryp, 96 per unit instead of 100.
        If Form1.endl >= 480 Then
            Form1.endl = Form1.endl - 480
            Label19.Text = Form1.endl
            Form1.ba.Label13.Text = Form1.endl

            Form1.euryp = Form1.euryp + 5
            Label36.Text = Form1.euryp
            Form1.czct.Label36.Text = Form1.euryp
        End If
        Button3.Select()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' 930 endl for 10 euryp, 93 per unit.
        If Form1.endl >= 930 Then
            Form1.endl = Form1.endl - 930
            Label19.Text = Form1.endl
            Form1.ba.Label13.Text = Form1.endl

            Form1.euryp = Form1.euryp + 10
            Label36.Text = Form1.euryp
            Form1.czct.Label36.Text = Form1.euryp
        End If
        Button3.Select()
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Buys one PVPM2DSM2Ti for 20 cz; the spi label shows the count followed by a fixed
        ' suffix. This handler and the next three do not move focus to Button3.
        If Form1.cz >= 20 Then
            Form1.cz = Form1.cz - 20
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz

            Form1.PVPM2DSM2Ti = Form1.PVPM2DSM2Ti + 1
            Label25.Text = Form1.PVPM2DSM2Ti
            Form1.spi.Label3.Text = Form1.PVPM2DSM2Ti & " x PVPM2DSM2 Tickets"
        End If
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' 10 tickets for 200, the same 20 per ticket as a single purchase.
        If Form1.cz >= 200 Then
            Form1.cz = Form1.cz - 200
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz

            Form1.PVPM2DSM2Ti = Form1.PVPM2DSM2Ti + 10
            Label25.Text = Form1.PVPM2DSM2Ti
            Form1.spi.Label3.Text = Form1.PVPM2DSM2Ti & " x PVPM2DSM2 Tickets"

        End If
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' 100 tickets for 2000, again 20 per ticket.
        If Form1.cz >= 2000 Then
            Form1.cz = Form1.cz - 2000
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz

            Form1.PVPM2DSM2Ti = Form1.PVPM2DSM2Ti + 100
            Label25.Text = Form1.PVPM2DSM2Ti
            Form1.spi.Label3.Text = Form1.PVPM2DSM2Ti & " x PVPM2DSM2 Tickets"

        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Sells 100 PVPM2DSM2Ti for 1000 cz, 10 per ticket, which is half the buying price.
        ' Example: 130 tickets and cz = 0 become 30 tickets and cz = 1000.
        If Form1.PVPM2DSM2Ti >= 100 Then
            Form1.cz = Form1.cz + 1000
            Form1.PVPM2DSM2Ti = Form1.PVPM2DSM2Ti - 100
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Label25.Text = Form1.PVPM2DSM2Ti
            Form1.spi.Label3.Text = Form1.PVPM2DSM2Ti & " x PVPM2DSM2 Tickets"
        End If
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' One-off purchase that takes 150 cz, sets Form1.czc0152pp and reveals spi.ButtonCZC0152.
        ' Hiding Panel10 removes the offer so it cannot be bought again from this panel.
        If Form1.cz >= 150 Then
            Form1.cz = Form1.cz - 150
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Form1.czc0152pp = True
            Form1.spi.ButtonCZC0152.Visible = True
            Panel10.Visible = False
        End If
        Button3.Select()
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Buys 10 czc0152Ti for 50 cz. Every handler that changes czc0152Ti copies the new count
        ' to the same four labels: one under Form1.spi, two under Form1.shh and one under
        ' Form1.opzxcksss.
        If Form1.cz >= 50 Then
            Form1.cz = Form1.cz - 50
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Form1.czc0152Ti = Form1.czc0152Ti + 10
            Form1.spi.Label29.Text = Form1.czc0152Ti
            Form1.shh.Label29.Text = Form1.czc0152Ti
            Form1.opzxcksss.Label9.Text = Form1.czc0152Ti
            Form1.shh.Label32.Text = Form1.czc0152Ti
        End If
        Button3.Select()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' 100 for 500, the same 5 cz per ticket.
        If Form1.cz >= 500 Then
            Form1.cz = Form1.cz - 500
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Form1.czc0152Ti = Form1.czc0152Ti + 100
            Form1.spi.Label29.Text = Form1.czc0152Ti
            Form1.shh.Label29.Text = Form1.czc0152Ti
            Form1.opzxcksss.Label9.Text = Form1.czc0152Ti
            Form1.shh.Label32.Text = Form1.czc0152Ti
        End If
        Button3.Select()
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' 1000 for 5000, the same rate again.
        If Form1.cz >= 5000 Then
            Form1.cz = Form1.cz - 5000
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Form1.czc0152Ti = Form1.czc0152Ti + 1000
            Form1.spi.Label29.Text = Form1.czc0152Ti
            Form1.shh.Label29.Text = Form1.czc0152Ti
            Form1.opzxcksss.Label9.Text = Form1.czc0152Ti
            Form1.shh.Label32.Text = Form1.czc0152Ti
        End If
        Button3.Select()
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Sells 100 czc0152Ti for 250 cz, 2.5 per ticket against 5 when buying. Example: 350
        ' tickets become 250 and cz rises by 250.
        If Form1.czc0152Ti >= 100 Then
            Form1.czc0152Ti = Form1.czc0152Ti - 100
            Form1.cz = Form1.cz + 250
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Form1.spi.Label29.Text = Form1.czc0152Ti
            Form1.shh.Label29.Text = Form1.czc0152Ti
            Form1.opzxcksss.Label9.Text = Form1.czc0152Ti
            Form1.shh.Label32.Text = Form1.czc0152Ti
        End If
        Button3.Select()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Limited offer of 1000 czc0152Ti for 3500 cz instead of the 5000 charged by Button12,
        ' possible four times while civczc0152ticket1 lasts.
        If Form1.cz >= 3500 And civczc0152ticket1 >= 1 Then
            civczc0152ticket1 = civczc0152ticket1 - 1
            Label48.Text = civczc0152ticket1

            Form1.cz = Form1.cz - 3500
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz

            Form1.czc0152Ti = Form1.czc0152Ti + 1000
            Form1.spi.Label29.Text = Form1.czc0152Ti
            Form1.shh.Label29.Text = Form1.czc0152Ti
            Form1.opzxcksss.Label9.Text = Form1.czc0152Ti
            Form1.shh.Label32.Text = Form1.czc0152Ti
        End If
        Button3.Select()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' 1000 for 2500, with one sale allowed by civczc0152ticket2.
        If Form1.cz >= 2500 And civczc0152ticket2 >= 1 Then
            civczc0152ticket2 = civczc0152ticket2 - 1
            Label44.Text = civczc0152ticket2

            Form1.cz = Form1.cz - 2500
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz

            Form1.czc0152Ti = Form1.czc0152Ti + 1000
            Form1.spi.Label29.Text = Form1.czc0152Ti
            Form1.shh.Label29.Text = Form1.czc0152Ti
            Form1.opzxcksss.Label9.Text = Form1.czc0152Ti
            Form1.shh.Label32.Text = Form1.czc0152Ti
        End If
        Button3.Select()
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' 1000 for 2000, with one sale allowed by civczc0152ticket3.
        If Form1.cz >= 2000 And civczc0152ticket3 >= 1 Then
            civczc0152ticket3 = civczc0152ticket3 - 1
            Label40.Text = civczc0152ticket3

            Form1.cz = Form1.cz - 2000
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz

            Form1.czc0152Ti = Form1.czc0152Ti + 1000
            Form1.spi.Label29.Text = Form1.czc0152Ti
            Form1.shh.Label29.Text = Form1.czc0152Ti
            Form1.opzxcksss.Label9.Text = Form1.czc0152Ti
            Form1.shh.Label32.Text = Form1.czc0152Ti
        End If
        Button3.Select()
    End Sub

End Class
