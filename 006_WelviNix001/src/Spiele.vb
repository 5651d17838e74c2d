''' <summary>
''' Game screen: on each timer tick, if Form1.pms1 is true, ppms reveals the play controls and shows
''' Form1.ppt as the remaining count. Each button press with a count of one or more launches the
''' bundled game and lowers both counts by one.
''' </summary>
Public Class Spiele

    Private Sub Spiele_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Location = New Point(188, 203)
        Label2.Visible = True
    End Sub

    Public Sub ppms()

        Label2.Visible = False
        PictureBox4.Visible = True
        Label3.Visible = True
        Label4.Visible = True
        Label5.Visible = True
        Label6.Visible = True
        Button1.Visible = True
        PictureBox5.Visible = True
        Label4.Text = Form1.ppt
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Form1.pms1 = True Then
            ppms()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Label4.Text is compared and decremented by implicit conversion, so it must hold a
        ' number.
        If Label4.Text >= 1 Then
            Call Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\PVPMAPPYSSM.exe"))
            Label4.Text = Label4.Text - 1
            Form1.ppt = Form1.ppt - 1

        End If
        Call ppms()
        Button2.Select()
    End Sub
End Class
