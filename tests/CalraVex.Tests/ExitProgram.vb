''' <summary>
''' Run by WindowTests.ExitAsksAndEndsOnlyWhenConfirmed as a process of its own: answers Yes to the
''' exit question. The process ends with code 0 only if the program ends it.
''' </summary>
Module ExitProgram
    Sub Main()
        ProgramTest.withDialogs(DialogResult.Yes, Sub() Global.CalraVex.My.MyProject.Forms.Form1.tsmiExit.PerformClick())
        Environment.Exit(2)
    End Sub
End Module
