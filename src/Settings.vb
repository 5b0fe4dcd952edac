''' <summary>
''' Edits the saved web service URL, user name, password and the launch with Windows flag. OK saves
''' them with saveConfiguration; Annulla closes without saving.
''' </summary>
Public Class Settings
    Dim config As DALREBEXClientConfig

    Private Sub Settings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Form1.tsmiOpen_Click reads this to refuse the send window while the settings are open.
        Form1.tsmiOpen.Enabled = False
        config = New DALREBEXClientConfig
        config.loadConfiguration()
        txtWebServiceURL.Text = config.dalrebexWebServiceURL
        txtUserName.Text = config.dalrebexUserName
        txtPassword.Text = config.dalrebexPassword
        ckLaunchWithWindows.Checked = (config.LaunchWithWindows = "1")
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        config.dalrebexWebServiceURL = txtWebServiceURL.Text
        config.dalrebexUserName = txtUserName.Text
        config.dalrebexPassword = txtPassword.Text
        config.LaunchWithWindows = If(ckLaunchWithWindows.Checked, "1", "0")
        config.saveConfiguration()
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub Settings_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.tsmiOpen.Enabled = True
    End Sub
End Class
