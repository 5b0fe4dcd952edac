' Keeps a tray-resident window for sending a text message to a typed number, a contact list or
' contacts picked in a grid, using the shared WSOperations helpers. At load the form shows its
' tray icon and preloads message types, sender names, lists and contacts, and the refresh and
' address-book buttons reload them later. Send first runs collectMessageData, which validates the
' inputs, fills the form-level message fields and targetType, and saves the last type and sender
' to the configuration. cmdSend_Click then picks the WSOperations call from targetType. A user
' close only hides the window, so the tray menu's Exit is what ends the program.
Imports System.ServiceModel
Imports System.ServiceModel.Description


Public Class Form1
    ''' <summary>
    ''' These distinct codes go into targetType; collectMessageData maps target tab indexes 0, 1 and
    ''' 2 to them in that order.
    ''' </summary>
    Private Const TARGET_NUMBER = 100
    Private Const TARGET_LIST = 200
    Private Const TARGET_CONTACTS = 300
    Dim messageType As String
    Dim messageText As String
    Dim messageSenderName As String
    Dim targetType As Integer
    Dim messagesNumber As Integer
    Dim formControlStyles As ControlStyles

    Private Sub tsmiOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiOpen.Click
        ' A disabled Open item shows a tooltip instead; per its text, this is the case while the
        ' settings window is open.
        If tsmiOpen.Enabled = True Then
            Me.ShowInTaskbar = True
            Me.WindowState = FormWindowState.Normal
            Me.Activate()
            Me.Show()
        Else
            Functions.showTooltipWarning("La finestra delle impostazioni deve essere chiusa per poter inviare un messaggio.", "")
        End If

    End Sub

    Private Sub tsmiExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiExit.Click
        ' End stops the application directly, so the FormClosing handler's cancel of user closes
        ' does not keep it running.
        If MsgBox("Chiudere DALREBEX Client ? ", vbQuestion + vbYesNo, "DALREBEX Client") = vbYes Then
            End
        End If
    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.WindowState = FormWindowState.Normal
        Me.Hide()
        ' The user's close only sends the window back to the tray; Exit in the tray menu ends.
        e.Cancel = (e.CloseReason = CloseReason.UserClosing)
    End Sub


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The icon must be visible from the start, because a hidden form can only be reached again
        ' through the tray.
        Me.NotifyIcon1.Visible = True
        RefreshData()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' These three settings are the ones tsmiOpen_Click reverses when the window is reopened.
        Me.Hide()
        Me.ShowInTaskbar = False
        Me.WindowState = FormWindowState.Minimized
    End Sub


    Private Sub tsmiSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiSettings.Click
        Settings.ShowDialog()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.sms-portal.example")
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Double-clicking the tray icon reuses the Open handler, so the disabled-item check
        ' applies here too.
        tsmiOpen_Click(sender, e)
    End Sub

    Private Sub txtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.TextChanged
        ' Len counts every character, including spaces; for example, "ciao " shows car.5.
        lblCharCounter.Text = "car." & Len(txtMessage.Text)
    End Sub

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Dim ret As Boolean

        ' A False result means a check failed and its message was already shown, so nothing is
        ' sent. If no branch matches targetType, nothing is sent either.
        ret = collectMessageData()
        If ret Then
            If targetType = TARGET_NUMBER Then
                WSOperations.sendToNumber(messageSenderName, messageType, messageText)
            ElseIf targetType = TARGET_LIST Then
                WSOperations.sendToList(messageSenderName, messageType, messageText)
            ElseIf targetType = TARGET_CONTACTS Then
                WSOperations.sendToContacts(messageSenderName, messageType, messageText)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: type, sender, text, target. The first failure shows a
    ''' message, focuses its control and returns before saveConfiguration, so the last type and
    ''' sender are stored only when every check passes.
    ''' </summary>
    Private Function collectMessageData() As Boolean
        Dim config As DALREBEXClientConfig = New DALREBEXClientConfig
        config.loadConfiguration()

        If cboMessageType.SelectedIndex >= 0 Then
            messageType = cboMessageType.SelectedItem
            config.lastMessageType = messageType
        Else
            MsgBox("Selezionare il tipo di messggio da inviare")
            cboMessageType.Focus()
            Return False
        End If

        ' This reads Text rather than SelectedItem, so a typed sender name that is not in the list
        ' is accepted.
        If cboSenderNames.Text <> "" Then
            messageSenderName = cboSenderNames.Text
            config.lastSenderName = messageSenderName
        Else
            MsgBox("Indicare il mittente del messaggio")
            cboSenderNames.Focus()
            Return False
        End If

        ' Trim is used only for the emptiness test; the text is kept and sent untrimmed.
        If Trim(txtMessage.Text) <> "" Then
            messageText = txtMessage.Text
        Else
            MsgBox("Il testo del messaggio non può essere vuoto")
            txtMessage.Focus()
            Return False
        End If

        If targetTabControl.SelectedIndex = 0 Then
            targetType = TARGET_NUMBER

            ' Only emptiness is checked here; the number's format is not.
            If txtNumber.Text = "" Then
                MsgBox("Il destinatario non può essere vuoto.")
                txtNumber.Focus()
                Return False
            End If
        ElseIf targetTabControl.SelectedIndex = 1 Then
            targetType = TARGET_LIST

            If cboLists.Text = "" Then
                MsgBox("Selezionare una lista di contatti")
                cboLists.Focus()
                Return False
            End If
        ElseIf targetTabControl.SelectedIndex = 2 Then
            targetType = TARGET_CONTACTS
            ' This asks WSOperations for the selected IDs instead of reading dgvContacts directly.
            If WSOperations.getSelectedContactsID().Length = 0 Then
                MsgBox("Selezionare almeno una voce dall'elenco")
                dgvContacts.Focus()
                Return False
            End If
        End If

        config.saveConfiguration()

        Return True

    End Function

    Private Sub cboSenderNames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSenderNames.SelectedIndexChanged
        ' The save checkbox is enabled only while no list item is selected, for example when a new
        ' name is typed. The TextChanged handler below repeats this so the state follows typing.
        ckSaveSenderName.Enabled = (cboSenderNames.SelectedIndex = -1)
    End Sub

    Private Sub cboSenderNames_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSenderNames.TextChanged
        ckSaveSenderName.Enabled = (cboSenderNames.SelectedIndex = -1)
    End Sub

    Private Sub RefreshData()
        ' DoEvents after each preload lets the window process pending messages between loads at
        ' startup. The refresh button runs the same four loads without these pauses.
        WSOperations.preloadMessageTypes()
        Application.DoEvents()
        WSOperations.preloadSenderNames()
        Application.DoEvents()
        WSOperations.preloadLists()
        Application.DoEvents()
        WSOperations.preloadContacts()
        Application.DoEvents()
    End Sub

    Private Sub cmdRefreshData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefreshData.Click
        WSOperations.preloadMessageTypes()
        WSOperations.preloadSenderNames()
        WSOperations.preloadLists()
        WSOperations.preloadContacts()
    End Sub

    Private Sub tsmiAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiAbout.Click
        SplashScreen.ShowDialog()
    End Sub

    Private Sub cmdAddressBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddressBook.Click
        AddressBook.ShowDialog(Me)
        ' After the modal address book closes, lists and contacts are reloaded so the form shows
        ' their current state.
        WSOperations.preloadLists()
        WSOperations.preloadContacts()
    End Sub


End Class
