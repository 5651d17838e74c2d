''' <summary>
''' Start and reset form: the first tick opens gamsc and closes this form.
''' </summary>
Public Class Form1

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        My.Forms.gamsc.Show()
        Me.Close()
    End Sub
End Class
