''' <summary>
''' Spends and awards a point balance held as the text of Form1.Label3, so every price and payout
''' here reads and rewrites that label, with Visual Basic converting between text and number on each
''' access. Two buttons start executables from the Resources folder beside the application when the
''' balance covers their price. Three buttons switch between panels that share one rectangle. Nine
''' buttons each bet 1 CZ on a fixed number against a random draw from 1 to 9, and one button buys a
''' random payout for 10. The class keeps only its random generators and the last draw and guess;
''' the balance lives in the other form's label.
''' </summary>
Public Class Cydato

    ''' <summary>
    ''' One generator serves all nine guess buttons and is created with the form, so successive
    ''' clicks draw from a single sequence.
    ''' </summary>
    Dim los1 As New Random
    ''' <summary>
    ''' losen1 holds the latest draw, shown in Label6, and bu1 holds the number of the clicked
    ''' button; each guess handler overwrites both before comparing them.
    ''' </summary>
    Dim losen1 As Integer
    Dim bu1 As Integer

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The 35 CZ are taken once the game has been started; the path resolves against the
        ' application's own folder.
        If Form1.Label3.Text >= 35 Then
            ' The price is subtracted only after Process.Start returns, so if starting the
            ' executable throws, the balance is not reduced.
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\Exostar.exe"))
            Form1.Label3.Text = Form1.Label3.Text - 35
            End If
        Button6.Select()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' This launcher costs 20 instead of 35. Below 20 nothing starts and nothing is deducted.
        If Form1.Label3.Text >= 20 Then
            System.Diagnostics.Process.Start(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Resources\LUCKYMACHINE.exe"))
            Form1.Label3.Text = Form1.Label3.Text - 20
            End If
        Button6.Select()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Button3, Button1 and Button4 each show one of Panel2, Panel3 or Panel4 at (293, 40) with
        ' size 517 by 305 and hide the other two. Each disables only its own button, so the button
        ' for the visible panel cannot be pressed again.
        Panel2.Visible = True
        Panel2.Location = New Point(293, 40)
        Panel2.Size = New Size(517, 305)
        Panel3.Visible = False
        Button1.Enabled = True
        Button3.Enabled = False
        Button4.Enabled = True
        Panel4.Visible = False
        Button6.Select()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel2.Visible = False
        Panel3.Visible = True
        Panel3.Location = New Point(293, 40)
        Panel3.Size = New Size(517, 305)
        Button4.Enabled = True
        Button1.Enabled = False
        Button3.Enabled = True
        Panel4.Visible = False
        Button6.Select()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button6.Select()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Panel2.Visible = False
        Panel4.Location = New Point(293, 40)
        Panel4.Size = New Size(517, 305)
        Panel3.Visible = False
        Panel4.Visible = True
        Button1.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = False
        Button6.Select()
    End Sub

    Private Sub Cydato_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens showing Panel3, the panel Button1 also shows, placed in the shared
        ' rectangle.
        Panel3.Visible = True
        Panel3.Location = New Point(293, 40)
        Panel3.Size = New Size(517, 305)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Random.Next excludes its upper bound, so the draw is 1 to 9 and each button has a
        ' one-in-nine chance of matching its guess.
        losen1 = los1.Next(1, 10)
        bu1 = 1
        ' A hit first takes the 1 CZ stake and then adds 10, a net gain of 9. For example, a
        ' balance of 5 and a draw of 1 end at 14.
        If Form1.Label3.Text >= 1 And bu1 = losen1 Then
            Form1.Label3.Text = Form1.Label3.Text - 1
            Label6.Text = losen1
            Label8.Text = "Getroffen"
            Form1.Label3.Text = Form1.Label3.Text + 10
        End If
        ' Together the two comparisons mean the guess differs from the draw, so after a hit this
        ' block is skipped and the stake is not taken twice. A miss from 5 leaves 4. With a
        ' balance of 0 neither block runs, and Label6 and Label8 keep their previous text.
        If Form1.Label3.Text >= 1 And bu1 < losen1 Or Form1.Label3.Text >= 1 And bu1 > losen1 Then
            Label8.Text = "Nicht Getroffen"
            Label6.Text = losen1
            Form1.Label3.Text = Form1.Label3.Text - 1
        End If
        Button6.Select()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Buttons 9 through 16 repeat the Button8 steps with guesses 2 through 9; only the value
        ' given to bu1 differs.
        losen1 = los1.Next(1, 10)
        bu1 = 2
        If Form1.Label3.Text >= 1 And bu1 = losen1 Then
            Form1.Label3.Text = Form1.Label3.Text - 1
            Label6.Text = losen1
            Label8.Text = "Getroffen"
            Form1.Label3.Text = Form1.Label3.Text + 10
        End If
        If Form1.Label3.Text >= 1 And bu1 < losen1 Or Form1.Label3.Text >= 1 And bu1 > losen1 Then
            Label8.Text = "Nicht Getroffen"
            Label6.Text = losen1
            Form1.Label3.Text = Form1.Label3.Text - 1
        End If
        Button6.Select()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        losen1 = los1.Next(1, 10)
        bu1 = 3
        If Form1.Label3.Text >= 1 And bu1 = losen1 Then
            Form1.Label3.Text = Form1.Label3.Text - 1
            Label6.Text = losen1
            Label8.Text = "Getroffen"
            Form1.Label3.Text = Form1.Label3.Text + 10
        End If
        If Form1.Label3.Text >= 1 And bu1 < losen1 Or Form1.Label3.Text >= 1 And bu1 > losen1 Then
            Label8.Text = "Nicht Getroffen"
            Label6.Text = losen1
            Form1.Label3.Text = Form1.Label3.Text - 1
        End If
        Button6.Select()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        losen1 = los1.Next(1, 10)
        bu1 = 4
        If Form1.Label3.Text >= 1 And bu1 = losen1 Then
            Form1.Label3.Text = Form1.Label3.Text - 1
            Label6.Text = losen1
            Label8.Text = "Getroffen"
            Form1.Label3.Text = Form1.Label3.Text + 10
        End If
        If Form1.Label3.Text >= 1 And bu1 < losen1 Or Form1.Label3.Text >= 1 And bu1 > losen1 Then
            Label8.Text = "Nicht Getroffen"
            Label6.Text = losen1
            Form1.Label3.Text = Form1.Label3.Text - 1
        End If
        Button6.Select()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        losen1 = los1.Next(1, 10)
        bu1 = 5
        If Form1.Label3.Text >= 1 And bu1 = losen1 Then
            Form1.Label3.Text = Form1.Label3.Text - 1
            Label6.Text = losen1
            Label8.Text = "Getroffen"
            Form1.Label3.Text = Form1.Label3.Text + 10
        End If
        If Form1.Label3.Text >= 1 And bu1 < losen1 Or Form1.Label3.Text >= 1 And bu1 > losen1 Then
            Label8.Text = "Nicht Getroffen"
            Label6.Text = losen1
            Form1.Label3.Text = Form1.Label3.Text - 1
        End If
        Button6.Select()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        losen1 = los1.Next(1, 10)
        bu1 = 6
        If Form1.Label3.Text >= 1 And bu1 = losen1 Then
            Form1.Label3.Text = Form1.Label3.Text - 1
            Label6.Text = losen1
            Label8.Text = "Getroffen"
            Form1.Label3.Text = Form1.Label3.Text + 10
        End If
        If Form1.Label3.Text >= 1 And bu1 < losen1 Or Form1.Label3.Text >= 1 And bu1 > losen1 Then
            Label8.Text = "Nicht Getroffen"
            Label6.Text = losen1
            Form1.Label3.Text = Form1.Label3.Text - 1
        End If
        Button6.Select()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        losen1 = los1.Next(1, 10)
        bu1 = 7
        If Form1.Label3.Text >= 1 And bu1 = losen1 Then
            Form1.Label3.Text = Form1.Label3.Text - 1
            Label6.Text = losen1
            Label8.Text = "Getroffen"
            Form1.Label3.Text = Form1.Label3.Text + 10
        End If
        If Form1.Label3.Text >= 1 And bu1 < losen1 Or Form1.Label3.Text >= 1 And bu1 > losen1 Then
            Label8.Text = "Nicht Getroffen"
            Label6.Text = losen1
            Form1.Label3.Text = Form1.Label3.Text - 1
        End If
        Button6.Select()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        losen1 = los1.Next(1, 10)
        bu1 = 8
        If Form1.Label3.Text >= 1 And bu1 = losen1 Then
            Form1.Label3.Text = Form1.Label3.Text - 1
            Label6.Text = losen1
            Label8.Text = "Getroffen"
            Form1.Label3.Text = Form1.Label3.Text + 10
        End If
        If Form1.Label3.Text >= 1 And bu1 < losen1 Or Form1.Label3.Text >= 1 And bu1 > losen1 Then
            Label8.Text = "Nicht Getroffen"
            Label6.Text = losen1
            Form1.Label3.Text = Form1.Label3.Text - 1
        End If
        Button6.Select()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        losen1 = los1.Next(1, 10)
        bu1 = 9
        If Form1.Label3.Text >= 1 And bu1 = losen1 Then
            Form1.Label3.Text = Form1.Label3.Text - 1
            Label6.Text = losen1
            Label8.Text = "Getroffen"
            Form1.Label3.Text = Form1.Label3.Text + 10
        End If
        If Form1.Label3.Text >= 1 And bu1 < losen1 Or Form1.Label3.Text >= 1 And bu1 > losen1 Then
            Label8.Text = "Nicht Getroffen"
            Label6.Text = losen1
            Form1.Label3.Text = Form1.Label3.Text - 1
        End If
        Button6.Select()
    End Sub
    ''' <summary>
    ''' A separate generator and result field serve only the payout button.
    ''' </summary>
    Dim che As New Random
    Dim check As Integer

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' The upper bound is excluded, so the payout is 8 to 13 CZ.
        check = che.Next(8, 14)
        ' The purchase needs at least 10. The payout is added before the price is taken, so the
        ' net change runs from -2 to +3; for example, a balance of 10 and a payout of 13 end at
        ' 13. Below 10, Label11 keeps its old text.
        If Form1.Label3.Text >= 10 Then
            Label11.Text = "Du hast " & check & " CZ bekommen!"
            Form1.Label3.Text = Form1.Label3.Text + (check)
            Form1.Label3.Text = Form1.Label3.Text - 10
        End If
        Button6.Select()
    End Sub
End Class
