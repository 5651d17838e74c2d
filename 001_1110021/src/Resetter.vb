Public Class Resetter

    ''' <summary>
    ''' The level that Map1 loads (1, 2, 3 or 6, one per mixen sub). Shared, so it outlives this form.
    ''' </summary>
    Public Shared MIXES As Integer

    ''' <summary>
    ''' The first tick picks one of the levels at random, opens Map1 and closes this form.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim levels() As Integer = {1, 2, 3, 6}
        MIXES = levels(New Random().Next(levels.Length))
        My.Forms.Map1.Show()
        Me.Close()
    End Sub
End Class
