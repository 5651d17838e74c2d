''' <summary>
''' Swaps between two full-window panels (the start page and a second page opened by clicking a
''' picture) and lets the user collect two one-time rewards that add to Form1.cz and refresh both
''' labels showing it.
''' </summary>
Public Class web4

    Private Sub web4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panelweb4p1.Visible = True
        Panelweb4p1.Location = New Point(0, 0)
        Panelweb4p1.Size = New Size(1366, 637)

    End Sub
    ''' <summary>
    ''' Restores the first panel at full size and hides the second, undoing
    ''' PictureBoxWelretro_Click; it is Public, so other code can also call it.
    ''' </summary>
    Public Sub web4p1()
        Panelweb4p1.Visible = True
        Panelweb4p1.Location = New Point(0, 0)
        Panelweb4p1.Size = New Size(1366, 637)
        Panelweb4pwelretro.Visible = False
    End Sub
    Private Sub PictureBoxWelretro_Click(sender As Object, e As EventArgs) Handles PictureBoxWelretro.Click
        Panelweb4pwelretro.Visible = True
        Panelweb4pwelretro.Location = New Point(0, 0)
        Panelweb4pwelretro.Size = New Size(1366, 637)
        Panelweb4p1.Visible = False

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        web4p1()
        ' Moves focus to Button2 after switching back.
        Button2.Select()
    End Sub

    Private Sub Buttonweb4pwelretrogn_Click(sender As Object, e As EventArgs) Handles Buttonweb4pwelretrogn.Click
        ' Hiding the button first means this reward can be taken only once while it stays hidden;
        ' e.g. cz of 20 becomes 100, and both labels then read 100.
        Buttonweb4pwelretrogn.Visible = False
        Form1.cz = Form1.cz + 80
        ' Both displays are rewritten from cz so they stay in step with it.
        Form1.crediterlabel.Text = CStr(Form1.cz)
        Form1.ba.Label8.Text = CStr(Form1.cz)
        Label2.Text = "Du hast dein Geschenk eingesammelt!"
    End Sub

    Private Sub Buttonweb4pwelretrogn2_Click(sender As Object, e As EventArgs) Handles Buttonweb4pwelretrogn2.Click
        ' Smaller one-time reward of 10, which shows no message, unlike the 80 button.
        Buttonweb4pwelretrogn2.Visible = False
        Form1.cz = Form1.cz + 10
        Form1.crediterlabel.Text = CStr(Form1.cz)
        Form1.ba.Label8.Text = CStr(Form1.cz)
    End Sub
End Class
