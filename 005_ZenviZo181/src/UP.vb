''' <summary>
''' Spends 20 of Form1's cz credits to apply a patch, refreshing the credit labels, unlocking
''' ButtonNews3, setting patchstatus to 1 and enabling shh's END button.
''' </summary>
Public Class UP

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' With cz at 25, the patch leaves 5; below 20, nothing changes.
        If Form1.cz >= 20 Then
            Form1.cz = Form1.cz - 20
            Form1.crediterlabel.Text = Form1.cz
            Form1.ba.Label8.Text = Form1.cz
            Form1.ne.ButtonNews3.Enabled = True
            Form1.ne.ButtonNews3.Text = "NEWS 3" & Chr(13) & Chr(10) & "CIV" & Chr(13) & Chr(10) & "verfügbar"
            ' Disabling Button3 prevents buying the patch twice.
            Button3.Enabled = False
            Label2.Text = "Welretro Client 0.1.8 - Patch 1.1"
            Button3.Text = "Gepatcht"
            Form1.patchstatus = 1
            Form1.shh.PanelEND.Visible = False
            Form1.shh.ButtonEND.Enabled = True
        End If

    End Sub
End Class
