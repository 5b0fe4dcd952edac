''' <summary>
''' Shows a balloon tip titled DALREBEX Client from the main form's tray icon, either as information
''' with a 500 ms timeout or as a warning with 1500 ms.
''' </summary>
Module Functions

    Friend Sub showTooltipInfo(ByVal text As String, Optional ByVal ACTION_CODE As String = "")
        Form1.NotifyIcon1.ShowBalloonTip(500, "DALREBEX Client", text, ToolTipIcon.Info)
    End Sub

    Friend Sub showTooltipWarning(ByVal text As String, Optional ByVal ACTION_CODE As String = "")
        Form1.NotifyIcon1.ShowBalloonTip(1500, "DALREBEX Client", text, ToolTipIcon.Warning)
    End Sub

End Module
