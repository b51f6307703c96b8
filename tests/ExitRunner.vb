''' <summary>
''' Runs one menu item of the game in a process of its own (the test project's exe): Play > Exit
''' ends the process that runs it, and Help > Contents opens a file beside the program.
''' </summary>
Module ExitRunner
    Sub Main(ByVal Args() As String)
        ChDir(Args(0))
        strPath = CurDir()
        If Args(1) = "help" Then
            Try
                MainForm.mnu_Help_Contents.PerformClick()
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            End Try
            Exit Sub
        End If
        Sound = True
        ExitSound = 2
        FreeGames = 7
        Level = 3
        TileGraphics = 4
        PlayersName = "Exit Tester"
        BrowserPath = "/usr/bin/true"
        MainForm.mnu_Play_Exit.PerformClick()
        Console.WriteLine("still running")
    End Sub
End Module
