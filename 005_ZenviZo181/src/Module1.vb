''' <summary>
''' Adjusts the credit balance held in Form1.cz: wilkommen100, czgew and news1 add 100, 50 and 20,
''' while Spenden1, Spenden2 and Spenden3 subtract 10, 50 and 100 only when the balance covers the
''' amount, so a balance of 30 is left unchanged by Spenden2. Every routine except the empty
''' Maincredits then writes the balance to both Form1.crediterlabel and Form1.ba.Label8, so the two
''' labels match after each change.
''' </summary>
Module Module1

    Public Sub wilkommen100()
        Form1.cz += 100
        Form1.crediterlabel.Text = Form1.cz
        Form1.ba.Label8.Text = Form1.cz
    End Sub

    Public Sub Maincredits()


    End Sub


    Public Sub Spenden1()
        If Form1.cz >= 10 Then
            Form1.cz -= 10


        End If
        Form1.crediterlabel.Text = Form1.cz
        Form1.ba.Label8.Text = Form1.cz

    End Sub


    Public Sub Spenden2()
        If Form1.cz >= 50 Then
            Form1.cz -= 50
        End If

        Form1.crediterlabel.Text = Form1.cz
        Form1.ba.Label8.Text = Form1.cz
    End Sub


    Public Sub Spenden3()
        If Form1.cz >= 100 Then
            Form1.cz -= 100
        End If

        Form1.crediterlabel.Text = Form1.cz
        Form1.ba.Label8.Text = Form1.cz
    End Sub

    Public Sub czgew()

        Form1.cz += 50


        Form1.crediterlabel.Text = Form1.cz
        Form1.ba.Label8.Text = Form1.cz


    End Sub

    Public Sub news1()

        Form1.cz += 20

        Form1.crediterlabel.Text = Form1.cz
        Form1.ba.Label8.Text = Form1.cz

    End Sub




End Module
