''' <summary>
''' Run as "mono SydeLia.Tests.dll exit" by ExitEndsTheProgram: starts the program and clicks
''' File > Exit, which must end the process with code 0 before the code below it runs.
''' </summary>
Module ExitProbe
    Function Main(args As String()) As Integer
        Start().ExitToolStripMenuItem.PerformClick()
        Return 3
    End Function
End Module
