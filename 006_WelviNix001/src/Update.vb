''' <summary>
''' A two-click purchase: the first Button1 click only shows the offer, and a later click spends 100
''' from Form1.Label3 and sets Form1.Label10 to 1.
''' </summary>
Public Class Update
    Dim ss As Boolean = False

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Text = "Update ausführen - 100 CZ"
        Label1.Text = "Es ist ein Update vorhanden"
        Label2.Text = "Weitere Rubriken im Shop freischalten"
        ' This buys only after the offer was shown and the balance is at least 100, so a balance
        ' of 150 becomes 50.
        If ss = True And Form1.Label3.Text >= 100 Then
            Form1.Label10.Text = 1
            Button1.Visible = False
            Form1.Label3.Text = Form1.Label3.Text - 100
            Label1.Text = "Es ist zur Zeit kein Update verfügbar"
            Label2.Text = "Welretro Client Version 0.1.10.5 ist aktuell!"
            Label3.Visible = True
        End If
        Button2.Select()
        ' This is set after the check, so the first click never buys.
        ss = True
    End Sub
End Class
