''' <summary>
''' TheProgram.Main returns as soon as the details panel shows, while the main window's Load may still
''' run; until the window's handle is made, Invoke runs on the caller's thread, where the program's
''' default form instance (My.Forms) is another, empty one. This waits for the Load to end.
''' </summary>
Public Module StartHelpers

    Public Function MainWhenStarted() As VALLATO.frmMainMDI
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim started As Date = Now
        Do Until main.InvokeRequired
            If (Now - started).TotalSeconds > 60 Then Throw New TimeoutException("the main window's Load did not end")
            Threading.Thread.Sleep(50)
        Loop
        Return main
    End Function

End Module
