Imports System.Linq

''' <summary>Sending from the send window, as its Invia button does.</summary>
Public Class SendTests
    Inherits ProgramTest

    ''' <summary>
    ''' Fills the fields every send checks and picks the target tab: 0 sends to the typed number, 1
    ''' to a contact list, 2 to the checked grid rows.
    ''' </summary>
    Private Sub compose(ByVal form As Form1, ByVal tab As Integer, ByVal text As String)
        form.cboMessageType.SelectedItem = "SMS"
        form.cboSenderNames.Text = "Negozio"
        form.txtMessage.Text = text
        form.targetTabControl.SelectedIndex = tab
    End Sub

    <Fact>
    Public Sub SendToAPhoneNumber()
        Dim form = started()
        compose(form, 0, "Ciao")
        ' A sender typed over the preselected one, with the save box checked, is expected to be
        ' added to the user's sender names on the service.
        form.cboSenderNames.Text = "Ufficio"
        form.ckSaveSenderName.Checked = True
        form.txtNumber.Text = "3331234567"
        form.cmdSend.PerformClick()
        ' Each sent message appears as one tab-separated line of type, sender, number and text.
        Assert.Equal({"SMS" & vbTab & "Ufficio" & vbTab & "3331234567" & vbTab & "Ciao"}, sentLines(1))
        ' After a successful send the message and number fields are cleared, and the chosen type
        ' and sender are stored in the settings.
        Assert.Equal("", form.txtMessage.Text)
        Assert.Equal("", form.txtNumber.Text)
        Assert.Equal("SMS", savedSettings().lastMessageType)
        Assert.Equal("Ufficio", savedSettings().lastSenderName)
        Assert.Contains(service.findSenderNamesByUser("demo", "demo"), Function(s) s.displayName = "Ufficio")
    End Sub

    <Fact>
    Public Sub SendToAListFillsInEachMembersName()
        Dim clienti = addList("Clienti")
        addContact("Mario", "Rossi", "3331111111", clienti)
        addContact("Anna", "Bianchi", "3332222222", clienti)
        ' This contact is outside the list, so it must not receive a message.
        addContact("Luca", "Verdi", "3333333333")
        Dim form = started()
        compose(form, 1, "Ciao %FIRSTNAME% %LASTNAME%!")
        form.cboLists.SelectedItem = "Clienti"
        form.cmdSend.PerformClick()
        ' %FIRSTNAME% and %LASTNAME% are replaced for each member, giving one message per list
        ' member.
        Assert.Equal({"SMS" & vbTab & "Negozio" & vbTab & "3331111111" & vbTab & "Ciao Mario Rossi!",
                      "SMS" & vbTab & "Negozio" & vbTab & "3332222222" & vbTab & "Ciao Anna Bianchi!"}, sentLines(2))
        Assert.Equal(-1, form.cboLists.SelectedIndex)
    End Sub

    <Fact>
    Public Sub SendToTheCheckedContacts()
        addContact("Mario", "Rossi", "3331111111")
        addContact("Anna", "Bianchi", "3332222222")
        Dim form = started()
        compose(form, 2, "Gentile %FIRSTNAME% %LASTNAME%")
        form.dgvContacts.Rows(1).Cells(0).Value = True
        form.cmdSend.PerformClick()
        Assert.Equal({"SMS" & vbTab & "Negozio" & vbTab & "3332222222" & vbTab & "Gentile Anna Bianchi"}, sentLines(1))
        ' The checked box is cleared once the send completes.
        Assert.False(CBool(form.dgvContacts.Rows(1).Cells(0).Value))
    End Sub

    <Fact>
    Public Sub EmptyFieldsStopTheSend()
        Dim form = started()
        ' Each attempt must raise exactly one dialog, answered with OK, whose text is returned;
        ' Single fails if none or several appear.
        Dim tryToSend = Function() withDialogs(DialogResult.OK, Sub() form.cmdSend.PerformClick()).Single()
        form.cboMessageType.SelectedIndex = -1
        Assert.Equal("Selezionare il tipo di messggio da inviare", tryToSend())
        form.cboMessageType.SelectedItem = "SMS"
        form.cboSenderNames.Text = ""
        Assert.Equal("Indicare il mittente del messaggio", tryToSend())
        form.cboSenderNames.Text = "Negozio"
        ' Text made only of spaces counts as empty.
        form.txtMessage.Text = "   "
        Assert.Equal("Il testo del messaggio non può essere vuoto", tryToSend())
        form.txtMessage.Text = "Ciao"
        ' The recipient check depends on the selected tab, so each tab gives its own message.
        form.targetTabControl.SelectedIndex = 0
        Assert.Equal("Il destinatario non può essere vuoto.", tryToSend())
        form.targetTabControl.SelectedIndex = 1
        Assert.Equal("Selezionare una lista di contatti", tryToSend())
        form.targetTabControl.SelectedIndex = 2
        Assert.Equal("Selezionare almeno una voce dall'elenco", tryToSend())
        Assert.Empty(sentLines(0))
        Assert.True(form.Visible)
        ' Refused sends store nothing: the saved type is still SMS PRO, not the SMS chosen in this
        ' test.
        Assert.Equal("SMS PRO", savedSettings().lastMessageType)
    End Sub

    <Fact>
    Public Sub RefusedSendShowsTheErrorCodeAndKeepsTheMessage()
        ' A contact with an empty number passes the form's own checks but is refused by the
        ' service.
        addContact("Senza", "Numero", "")
        Dim form = started()
        compose(form, 2, "Ciao")
        form.dgvContacts.Rows(0).Cells(0).Value = True
        Dim texts = withDialogs(DialogResult.OK, Sub() form.cmdSend.PerformClick())
        ' The service's error code and its description are shown together in one dialog.
        Assert.Equal({"Errore: codice 5: Messaggio senza destinatario o senza testo"}, texts)
        Assert.Equal("Ciao", form.txtMessage.Text)
        Assert.True(form.Visible)
        ' A list with no members comes back with no array at all.
        addList("Vuota")
        ' The list was added after start-up, so it only appears in the list box after a refresh.
        form.cmdRefreshData.PerformClick()
        form.targetTabControl.SelectedIndex = 1
        form.cboLists.SelectedItem = "Vuota"
        texts = withDialogs(DialogResult.OK, Sub() form.cmdSend.PerformClick())
        Assert.Equal({"Errore: codice 4: Nessun messaggio da inviare"}, texts)
        Assert.True(form.Visible)
    End Sub
End Class
