''' <summary>
''' Each of three buttons spends 20, 40 or 100 from Form1.treue to raise Form1.poy0cz by 2, 5 or 16,
''' copies both values into labels here and on Form1.czct and Form1.ba, then calls ep1, ep2 or ep3
''' to add 1, 5 or 25 experience. At 100 experience the labels switch to the MAX and Level 2 text.
''' </summary>
Public Class Rang
    Dim lvl As Integer
    ''' <summary>
    ''' Experience total for this form instance; it starts at 0 and only grows.
    ''' </summary>
    Dim ep As Integer

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Without enough treue, no values change and only the focus moves.
        If Form1.treue >= 20 Then
            Form1.treue -= 20
            Form1.czct.Label1.Text = Form1.treue
            Label2.Text = Form1.treue
            Form1.poy0cz += 2
            Label7.Text = Form1.poy0cz
            Form1.ba.Label3.Text = Form1.poy0cz
            ep1()
        End If
        Button7.Select()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If Form1.treue >= 40 Then
            Form1.treue -= 40
            Form1.czct.Label1.Text = Form1.treue
            Label2.Text = Form1.treue
            Form1.poy0cz += 5
            Label7.Text = Form1.poy0cz
            Form1.ba.Label3.Text = Form1.poy0cz
            ep2()
        End If
        Button7.Select()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' With treue at 130, this leaves 30.
        If Form1.treue >= 100 Then
            Form1.treue -= 100
            Form1.czct.Label1.Text = Form1.treue
            Label2.Text = Form1.treue
            Form1.poy0cz += 16
            Label7.Text = Form1.poy0cz
            Form1.ba.Label3.Text = Form1.poy0cz
            ep3()
        End If
        Button7.Select()
    End Sub

    Sub ep1()
        ep += 1

        ' The two checks exclude each other, and ep keeps counting past 100.
        If ep < 100 Then
            Label11.Text = ep & "/100"
        End If
        If ep >= 100 Then
            Label11.Text = ep & "/ MAX"
            Label13.Text = "POY-CZ" & Chr(13) & Chr(10) & "Spieler"
            Label10.Text = "Level 2"
        End If
    End Sub

    Sub ep2()
        ep = ep + 5

        If ep < 100 Then
            Label11.Text = ep & "/100"
        End If
        If ep >= 100 Then
            Label11.Text = ep & "/ MAX"
            Label13.Text = "POY-CZ" & Chr(13) & Chr(10) & "Spieler"
            Label10.Text = "Level 2"
        End If
    End Sub

    Sub ep3()
        ' At 80, adding 25 gives 105, which shows "105/ MAX" and the Level 2 text.
        ep = ep + 25

        If ep < 100 Then
            Label11.Text = ep & "/100"
        End If
        If ep >= 100 Then
            Label11.Text = ep & "/ MAX"
            Label13.Text = "POY-CZ" & Chr(13) & Chr(10) & "Spieler"
            Label10.Text = "Level 2"
        End If
    End Sub

End Class
