''' <summary>
''' The child process of Harness.StartChild: runs part.exe's Sub Main and prints each message box
''' as it opens, answered OK.
''' </summary>
Module Launcher
    Sub Main()
        Answer(DialogResult.OK, Sub() GetType(Main).Assembly.EntryPoint.Invoke(Nothing, Nothing), AddressOf Console.WriteLine)
    End Sub
End Module
