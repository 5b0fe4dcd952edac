Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            ' Mono completes web requests through the UI thread's synchronization context, which
            ' cannot run while a service call waits on that thread; without one they complete on
            ' the thread pool.
            Global.System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
            Me.MainForm = Global.CalraVex.Form1
        End Sub
    End Class
End Namespace
