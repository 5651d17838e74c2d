' Stand-in, not this project's code: the games that the clients (005, 006) start and that no part of this project
' holds (EXOSTAR, LUCKYMACHINE, ...) are other programs. The build places this one under each of their names; it
' opens a plain window titled with the name it was started as.
Module GameStandIn
    Sub Main()
        Dim name = IO.Path.GetFileNameWithoutExtension(Reflection.Assembly.GetEntryAssembly().Location)
        Dim window As New Form With {.Text = name}
        window.Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = Drawing.ContentAlignment.MiddleCenter,
                                            .Text = name & ": stands in for a game that is not part of this project."})
        Application.Run(window)
    End Sub
End Module
