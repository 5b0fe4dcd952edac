Imports System.Linq

''' <summary>The start, the tray menu's windows and the send window's own controls.</summary>
Public Class WindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartLogsInAndPreloads()
        Dim list = addList("Clienti")
        addContact("Mario", "Rossi", "3331111111", list)
        Dim form = started()
        ' A successful start shows the tray icon and fills the combo boxes and the grid from the
        ' service.
        Assert.True(form.NotifyIcon1.Visible)
        Assert.Equal({"SMS", "SMS PRO"}, form.cboMessageType.Items.Cast(Of String))
        Assert.Equal("SMS PRO", form.cboMessageType.SelectedItem)
        Assert.Equal({"DALREBEX", "Negozio"}, form.cboSenderNames.Items.Cast(Of String))
        Assert.Equal("Negozio", form.cboSenderNames.SelectedItem)
        Assert.Equal({"Clienti"}, form.cboLists.Items.Cast(Of String))
        ' Column 0 holds the check box; the last name sits in column 2.
        Assert.Equal("Rossi", form.dgvContacts.Rows(0).Cells(2).Value)
    End Sub

    <Fact>
    Public Sub StartWithNoUserNameOpensSettingsFirst()
        ' An empty saved user name makes start-up show the settings dialog; the preload still
        ' happens after OK.
        saveSettings("", "")
        ' Starts True so the assert below fails if the dialog never opens and the handler never
        ' runs.
        Dim openWhileSettings As Boolean = True
        startedAnswering(Sub(dialog)
                         Dim settings = DirectCast(dialog, Settings)
                         ' Read while the dialog is still open, to check that Open is blocked
                         ' during it.
                         openWhileSettings = form1.tsmiOpen.Enabled
                         settings.txtUserName.Text = "demo"
                         settings.txtPassword.Text = "demo"
                         settings.cmdOK.PerformClick()
                     End Sub)
        Assert.False(openWhileSettings)
        Assert.True(form1.tsmiOpen.Enabled)
        Assert.Equal("demo", savedSettings().dalrebexUserName)
        Assert.Equal(2, form1.cboMessageType.Items.Count)
    End Sub

    Private Sub startedAnswering(ByVal onDialog As Action(Of Form))
        ' started runs inside withDialogs, so the dialog raised during start-up is passed to
        ' onDialog.
        withDialogs(DialogResult.OK, Sub() started(), onDialog)
    End Sub

    <Fact>
    Public Sub SettingsSaveOnOkAndNotOnCancel()
        Dim form = started()
        withDialogs(DialogResult.OK, Sub() form.tsmiSettings.PerformClick(),
                    Sub(dialog)
                        Dim settings = DirectCast(dialog, Settings)
                        Assert.Equal("demo", settings.txtUserName.Text)
                        settings.txtPassword.Text = "nuova"
                        settings.ckLaunchWithWindows.Checked = True
                        settings.cmdOK.PerformClick()
                    End Sub)
        Assert.Equal("nuova", savedSettings().dalrebexPassword)
        ' The check box is saved as the string "1", not as a Boolean.
        Assert.Equal("1", savedSettings().LaunchWithWindows)
        withDialogs(DialogResult.OK, Sub() form.tsmiSettings.PerformClick(),
                    Sub(dialog)
                        Dim settings = DirectCast(dialog, Settings)
                        ' Reopening the dialog shows the values saved by the previous OK.
                        Assert.Equal("nuova", settings.txtPassword.Text)
                        settings.txtPassword.Text = "scartata"
                        settings.cmdCancel.PerformClick()
                    End Sub)
        ' Cancel drops the edited password; the one saved earlier stays.
        Assert.Equal("nuova", savedSettings().dalrebexPassword)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        Dim title As String = Nothing
        withDialogs(DialogResult.OK, Sub() form1.tsmiAbout.PerformClick(),
                    Sub(dialog)
                        ' The About window's title and version labels are joined with one space;
                        ' the version label carries the Versione prefix.
                        title = DirectCast(dialog, SplashScreen).lblTitle.Text & " " & DirectCast(dialog, SplashScreen).lblVersion.Text
                        DirectCast(dialog, SplashScreen).cmdOK.PerformClick()
                    End Sub)
        ' My.Application.Info describes the program that runs, here the test runner.
        Assert.Equal(My.Application.Info.Title & " Versione " & My.Application.Info.Version.ToString, title)
    End Sub

    <Fact>
    Public Sub OpenAndCancelTheSendWindow()
        Dim form = started()
        ' Hidden first, so the Open item has to bring it back.
        form.Hide()
        form.tsmiOpen.PerformClick()
        Assert.True(form.Visible)
        Assert.True(form.ShowInTaskbar)
        form.cmdCancel.PerformClick()
        ' Cancel hides the window and takes it off the taskbar.
        Assert.False(form.Visible)
        Assert.False(form.ShowInTaskbar)
        ' Closing the window sends it back to the tray; the program goes on.
        form.tsmiOpen.PerformClick()
        form.Close()
        ' The form is hidden rather than disposed, so it can be shown again from the tray.
        Assert.False(form.IsDisposed)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub CharacterCounterCountsTheText()
        ' Uses form1 without started(), so the counter follows text changes even before login; the
        ' label shows car. followed by the length, 4 for Ciao.
        form1.txtMessage.Text = "Ciao"
        Assert.Equal("car.4", form1.lblCharCounter.Text)
    End Sub

    <Fact>
    Public Sub RefreshReloadsFromTheService()
        Dim form = started()
        ' No contacts exist yet at start, so the grid begins empty.
        Assert.Equal(0, form.dgvContacts.Rows.Count)
        addList("Fornitori")
        addContact("Anna", "Bianchi", "3332222222")
        ' Data added after start-up shows only after Refresh reloads it from the service.
        form.cmdRefreshData.PerformClick()
        Assert.Equal("Bianchi", form.dgvContacts.Rows(0).Cells(2).Value)
        Assert.Equal({"Fornitori"}, form.cboLists.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub ExitAsksAndEndsOnlyWhenConfirmed()
        ' Answering No returns to the program; the question text ends with a space after the
        ' question mark.
        Dim texts = withDialogs(DialogResult.No, Sub() form1.tsmiExit.PerformClick())
        Assert.Equal({"Chiudere DALREBEX Client ? "}, texts)
        Assert.False(form1.IsDisposed)
        ' Yes ends the whole process, so it is answered in a process of its own (ExitProgram).
        Dim child = Process.Start(New ProcessStartInfo("mono", """" & GetType(ProgramTest).Assembly.Location & """") With {.UseShellExecute = False})
        ' WaitForExit returns False if the child is still running after 60000 ms, that is 60
        ' seconds.
        Assert.True(child.WaitForExit(60000))
        Assert.Equal(0, child.ExitCode)
    End Sub
End Class
