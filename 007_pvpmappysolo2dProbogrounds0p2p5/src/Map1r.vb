''' <summary>
''' Shows Map1 through its My.Forms default instance on Timer1's first tick, then closes itself.
''' </summary>
Public Class Map1r

    Private Sub Map1r_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        My.Forms.Map1.Show()
        Me.Close()
    End Sub
End Class
