''' <summary>
''' Starts a game by a click from the program's own output folder, as a user starts the program, and
''' ends the game's processes by id. The earlier client's tests (006) use this file too.
''' </summary>
Public Module GameProcesses
    ''' <summary>How many processes of the game the click started that still run 3 s later.</summary>
    Public Function StartedAndRunning(exe As String, click As Action) As Integer
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory.Replace("tests", "src")
        Dim before = Games(exe)
        click()
        Threading.Thread.Sleep(3000)
        Dim started = Games(exe).Except(before).Select(Function(id) Process.GetProcessById(id)).ToList()
        Dim running = started.Where(Function(p) Not p.HasExited).Count()
        started.ForEach(Sub(p) p.Kill())
        Return running
    End Function

    ' Ids of the running processes whose command line names the game.
    Private Function Games(exe As String) As Integer()
        Return Process.GetProcesses().Where(Function(p) CommandLine(p.Id).Contains(exe)).Select(Function(p) p.Id).ToArray()
    End Function

    Private Function CommandLine(id As Integer) As String
        Try
            Return IO.File.ReadAllText("/proc/" & id & "/cmdline")
        Catch ex As IO.IOException
            Return ""
        End Try
    End Function
End Module
