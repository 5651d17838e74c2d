''' <summary>
''' Starts a game by a click while the current directory is another folder than the program's, as when a user
''' starts the program from a shortcut, and ends the game's processes that the click started, by id. The earlier
''' client's tests (006) use this file too.
''' </summary>
Public Module GameProcesses
    ''' <summary>How many processes of the game the click started that still run 3 s later.</summary>
    Public Function StartedAndRunning(exe As String, click As Action) As Integer
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Dim before = Games(exe)
        click()
        Threading.Thread.Sleep(3000)
        Dim started = Games(exe).Except(before).Select(Function(id) Process.GetProcessById(id)).ToList()
        Dim running = started.Where(Function(p) Not p.HasExited).Count()
        started.ForEach(Sub(p) p.Kill())
        Return running
    End Function

    ' Ids of the test process's children whose command line names the game.
    Private Function Games(exe As String) As Integer()
        Dim parent = vbLf & "PPid:" & vbTab & Process.GetCurrentProcess().Id & vbLf
        Return Process.GetProcesses().Where(Function(p) ProcFile(p.Id, "status").Contains(parent) AndAlso ProcFile(p.Id, "cmdline").Contains(exe)).Select(Function(p) p.Id).ToArray()
    End Function

    Private Function ProcFile(id As Integer, name As String) As String
        Try
            Return IO.File.ReadAllText("/proc/" & id & "/" & name)
        Catch ex As IO.IOException
            Return ""
        End Try
    End Function
End Module
