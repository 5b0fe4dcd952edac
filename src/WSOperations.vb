' Connects to a messaging web service, fills Form1's combo boxes and contacts grid from it, and
' sends messages and creates, updates or deletes contacts and lists through it. Each preload
' routine calls initWebService, which reads settings through loadConfig, builds a new client and
' logs in, then stores client and settings in module fields. The send and contact or list routines
' reuse those fields without logging in, so a preload has to have run first. Arrays cached by the
' preloads back the getters and the name-to-id resolvers. Results are shown as tooltips through
' Functions or as message boxes.
Imports System.Collections.Generic
Imports System.ServiceModel
Imports CalraVex.ServiceReference1


Module WSOperations
    ''' <summary>
    ''' Replaced with a new client on every initWebService call; every other routine here uses
    ''' whichever client was built last.
    ''' </summary>
    Private dalrebexWS As PMFWSClient
    Private config As DALREBEXClientConfig
    ''' <summary>
    ''' Cached by preloadMessageTypes so resolveMessageTypeName can map a combo text back to its id.
    ''' </summary>
    Private messageTypes() As dalrebexMessageTypes
    ''' <summary>
    ''' Cached by preloadLists; read by getLists and resolveListName.
    ''' </summary>
    Private contactsList() As dalrebexContactsLists
    ''' <summary>
    ''' Cached by preloadContacts; returned by getContacts.
    ''' </summary>
    Private contacts() As dalrebexContacts
    ''' <summary>
    ''' Passed to every send call, then shown in the error box and returned by
    ''' getLastErrorDescription; it stays Nothing until a send has run.
    ''' </summary>
    Private lastErrorMessage As String
    Private dalrebexLists() As dalrebexContactsLists

    ''' <summary>
    ''' Loads the stored settings, and if the service URL or the user name is empty, opens the
    ''' Settings dialog and reloads once. The reloaded values are not checked again, so empty values
    ''' can still be returned.
    ''' </summary>
    Friend Function loadConfig() As DALREBEXClientConfig
        config = New DALREBEXClientConfig()
        config.loadConfiguration()
        If config.dalrebexWebServiceURL = "" Or config.dalrebexUserName = "" Then
            Settings.ShowDialog()
            config.loadConfiguration()
        End If

        Return config

    End Function

    ''' <summary>
    ''' Builds a client for the configured URL and logs in, returning True only when login returns
    ''' something other than Nothing. Any error raised in the body jumps to ErrorHandler and returns
    ''' False, which each caller turns into a warning tooltip.
    ''' </summary>
    Friend Function initWebService() As Boolean
        On Error GoTo ErrorHandler
        Functions.showTooltipInfo("Connessione al server di DALREBEX...", "")
        config = loadConfig()
        Dim oneBinding As BasicHttpBinding
        ' The test is on the lowercased URL, so a URL starting with "HTTPS" in any case gets
        ' transport security and every other URL gets none.
        If config.dalrebexWebServiceURL.ToLower.StartsWith("https") Then
            oneBinding = New BasicHttpBinding(BasicHttpSecurityMode.Transport)
        Else
            oneBinding = New BasicHttpBinding(BasicHttpSecurityMode.None)
        End If
        With oneBinding
            ' Fifteen-minute send and receive timeouts, and replies of up to 4,000,000 bytes,
            ' allow long operations and large result sets.
            .SendTimeout = New TimeSpan(0, 15, 0)
            .ReceiveTimeout = New TimeSpan(0, 15, 0)
            .MaxReceivedMessageSize = 4000000
        End With
        Dim oneEndpoint As New EndpointAddress(config.dalrebexWebServiceURL)
        dalrebexWS = New PMFWSClient(oneBinding, oneEndpoint)
        ' A successful login returns here, so the handler below runs only after an error.
        Return Not dalrebexWS.login(config.dalrebexUserName, config.dalrebexPassword) Is Nothing
ErrorHandler:
        Return False
    End Function

    ''' <summary>
    ''' Fills cboMessageType with each type's shortDescription and preselects the one equal to
    ''' config.lastMessageType. When the service returns Nothing, the combo keeps its old items.
    ''' </summary>
    Friend Sub preloadMessageTypes()
        If Not initWebService() Then
            Functions.showTooltipWarning("Impossibile comunicare con DALREBEX. Verificare la connessione di rete, le credenziali, o riprovare più tardi", MessageBoxIcon.Error)
            Exit Sub
        End If
        Functions.showTooltipInfo("Recupero l'elenco dei tipi di messaggio...", "")
        messageTypes = dalrebexWS.findMessageTypesByUser(config.dalrebexUserName, config.dalrebexPassword)
        If Not messageTypes Is Nothing Then
            Form1.cboMessageType.Items.Clear()
            For Each oneMT As dalrebexMessageTypes In messageTypes
                Form1.cboMessageType.Items.Add(oneMT.shortDescription)
                If oneMT.shortDescription = config.lastMessageType Then
                    Form1.cboMessageType.SelectedItem = oneMT.shortDescription
                End If
            Next
        End If
        Functions.showTooltipInfo("Recupero l'elenco dei tipi di messaggio...completato", "")
    End Sub

    ''' <summary>
    ''' Rebuilds the contacts grid as one row per contact with an unchecked selection box first.
    ''' sendToContacts reads these cells by position (0 checked, 2 last name, 3 first name, 4
    ''' phone), so the column order here has to match.
    ''' </summary>
    Friend Sub preloadContacts()
        If Not initWebService() Then
            Functions.showTooltipWarning("Impossibile comunicare con DALREBEX. Verificare la connessione di rete, le credenziali, o riprovare più tardi", MessageBoxIcon.Error)
            Exit Sub
        End If
        Functions.showTooltipInfo("Recupero l'elenco dei contatti...", "")
        contacts = dalrebexWS.getContacts(config.dalrebexUserName, config.dalrebexPassword)
        ' No contacts come back as Nothing, which also empties the grid.
        Form1.dgvContacts.Rows.Clear()
        If Not contacts Is Nothing Then
            For Each oneContact As dalrebexContacts In contacts
                Dim oneRowData(5) As Object
                oneRowData(0) = False
                oneRowData(1) = oneContact.contactId
                oneRowData(2) = oneContact.lastName
                oneRowData(3) = oneContact.firstName
                oneRowData(4) = oneContact.phoneNumber
                oneRowData(5) = oneContact.email
                Form1.dgvContacts.Rows.Add(oneRowData)
            Next
        End If
        Functions.showTooltipInfo("Recupero l'elenco dei contatti...completato", "")
    End Sub

    ''' <summary>
    ''' Returns the members of one list straight from the service without caching them, or Nothing
    ''' when the connection fails.
    ''' </summary>
    Friend Function loadListContacts(ByVal listID As Integer) As dalrebexContacts()
        If Not initWebService() Then
            Functions.showTooltipWarning("Impossibile comunicare con DALREBEX. Verificare la connessione di rete, le credenziali, o riprovare più tardi", MessageBoxIcon.Error)
            Return Nothing
        End If
        Functions.showTooltipInfo("Recupero l'elenco dei contatti della lista selezionata...", "")
        Dim listContacts As dalrebexContacts() = dalrebexWS.getContactsByContactsList(config.dalrebexUserName, config.dalrebexPassword, listID)
        Functions.showTooltipInfo("Recupero l'elenco dei contatti della lista...completato", "")
        Return listContacts
    End Function

    ''' <summary>
    ''' Same pattern as preloadMessageTypes for sender names: preselects config.lastSenderName, and
    ''' BeginUpdate and EndUpdate suspend redrawing while the combo is filled.
    ''' </summary>
    Friend Sub preloadSenderNames()
        If Not initWebService() Then
            Functions.showTooltipWarning("Impossibile comunicare con DALREBEX. Verificare la connessione di rete, le credenziali, o riprovare più tardi", MessageBoxIcon.Error)
            Exit Sub
        End If
        Functions.showTooltipInfo("Recupero la lista dei mittenti...", "")
        Dim senderNames() As dalrebexSenderNames
        senderNames = dalrebexWS.findSenderNamesByUser(config.dalrebexUserName, config.dalrebexPassword)
        If Not senderNames Is Nothing Then
            Form1.cboSenderNames.BeginUpdate()
            Form1.cboSenderNames.Items.Clear()
            For Each snOne As dalrebexSenderNames In senderNames
                Form1.cboSenderNames.Items.Add(snOne.displayName)
                If snOne.displayName = config.lastSenderName Then
                    Form1.cboSenderNames.SelectedItem = snOne.displayName
                End If
            Next
            Form1.cboSenderNames.EndUpdate()
        End If
        Functions.showTooltipInfo("Recupero la lista dei mittenti...completato", "")
    End Sub

    Friend Function getLists() As dalrebexContactsLists()
        Return contactsList
    End Function

    Friend Function getContacts() As dalrebexContacts()
        Return contacts
    End Function

    ''' <summary>
    ''' Unlike the message types and sender names, cboLists is cleared even when the service returns
    ''' Nothing, so it then ends up empty.
    ''' </summary>
    Friend Sub preloadLists()
        If Not initWebService() Then
            Functions.showTooltipWarning("Impossibile comunicare con DALREBEX. Verificare la connessione di rete, le credenziali, o riprovare più tardi", MessageBoxIcon.Error)
            Exit Sub
        End If
        Functions.showTooltipInfo("Recupero le liste dei contatti...", "")
        contactsList = dalrebexWS.getContactsLists(config.dalrebexUserName, config.dalrebexPassword)
        Form1.cboLists.Items.Clear()
        If Not contactsList Is Nothing Then
            Form1.cboLists.BeginUpdate()
            For Each oneList As dalrebexContactsLists In contactsList
                Form1.cboLists.Items.Add(oneList.contactsListName)
            Next
            Form1.cboLists.EndUpdate()
        End If
        Functions.showTooltipInfo("Recupero le liste dei contatti...completato", "")
    End Sub

    ''' <summary>
    ''' Returns the id of the first message type whose shortDescription equals name. When nothing
    ''' matches or the types are not loaded, the function ends without a Return and so gives 0, the
    ''' Integer default.
    ''' </summary>
    Friend Function resolveMessageTypeName(ByVal name As String) As Integer
        If Not messageTypes Is Nothing Then
            For Each mtOne As dalrebexMessageTypes In messageTypes
                If mtOne.shortDescription = name Then Return mtOne.messageTypeId
            Next
        End If
    End Function

    ''' <summary>
    ''' Like resolveMessageTypeName but over the cached lists: it returns the first matching
    ''' contactsListId, or 0 when there is no match or the lists are not loaded.
    ''' </summary>
    Friend Function resolveListName(ByVal name As String) As Integer
        If Not contactsList Is Nothing Then
            For Each lOne As dalrebexContactsLists In contactsList
                If lOne.contactsListName = name Then Return lOne.contactsListId
            Next
        End If
    End Function

    ''' <summary>
    ''' Uses dalrebexWS and config without logging in, so a preload must have run first to create the
    ''' client.
    ''' </summary>
    Friend Sub sendToNumber(ByVal messageSenderName As String, ByVal messageType As String, ByVal messageText As String)
        Dim dalrebexMsg As New dalrebexMessages
        ' The description is stamped with the current time as day/month/year hours:minutes.
        Dim description As String = "DALREBEX Client " & Date.Now.ToString("dd/MM/yyyy HH:mm")
        dalrebexMsg.sender = messageSenderName
        dalrebexMsg.messageText = messageText
        dalrebexMsg.receivers = Form1.txtNumber.Text
        Dim affectedQueries As Integer
        Dim messageReports As dalrebexMessages()
        ' messageType goes to the service as the combo text, while saveSenderName below needs the
        ' numeric id from resolveMessageTypeName.
        messageReports = dalrebexWS.sendMessageToPhoneNumbers(config.dalrebexUserName, config.dalrebexPassword, description, dalrebexMsg, messageType, affectedQueries, lastErrorMessage)
        ' The sender name is saved whenever the box is checked, whether or not the send worked,
        ' and is passed both as name and as display text.
        If Form1.ckSaveSenderName.Checked Then dalrebexWS.saveSenderName(config.dalrebexUserName, config.dalrebexPassword, messageSenderName, messageSenderName, resolveMessageTypeName(messageType))
        ' Only a count of exactly 1 counts as success; any other value, for example 0, shows
        ' "codice 0" with the error text.
        If affectedQueries = 1 Then
            Functions.showTooltipInfo("Messaggio inviato!", "")
            hide()
        Else
            MsgBox("Errore: codice " & affectedQueries & ": " & lastErrorMessage)
        End If
    End Sub

    ''' <summary>
    ''' Sends one personalised message per member of the selected list. Like sendToNumber, it uses
    ''' the client and settings left by an earlier preload.
    ''' </summary>
    Friend Sub sendToList(ByVal messageSenderName As String, ByVal messageType As String, ByVal messageText As String)
        ' A SelectedItem of Nothing joins as an empty string, and resolveListName then finds no
        ' match and yields 0.
        Dim descr As String = "DALREBEX Client - Messaggio a lista " & Form1.cboLists.SelectedItem & " - " & Date.Now.ToString("dd/MM/yyyy HH:mm")
        Dim contactsOnList As dalrebexContacts() = dalrebexWS.getContactsByContactsList(config.dalrebexUserName, config.dalrebexPassword, resolveListName(Form1.cboLists.SelectedItem))
        Dim dalrebexOneMsg As dalrebexMessages
        Dim dalrebexAllMessages As New Generic.List(Of dalrebexMessages)
        ' A list with no members comes back as Nothing, and then no message is built.
        For Each oneMember As dalrebexContacts In If(contactsOnList, New dalrebexContacts() {})
            dalrebexOneMsg = New dalrebexMessages
            dalrebexOneMsg.receivers = oneMember.phoneNumber
            dalrebexOneMsg.sender = messageSenderName
            ' Placeholders are replaced per member: "Hi %FIRSTNAME%" for a member with first name
            ' "Sam" becomes "Hi Sam". The first-name replacement runs before the last-name one.
            dalrebexOneMsg.messageText = messageText.Replace("%FIRSTNAME%", oneMember.firstName).Replace("%LASTNAME%", oneMember.lastName)
            dalrebexAllMessages.Add(dalrebexOneMsg)
        Next
        Dim dalrebexMsgArray As dalrebexMessages()
        ' With no members the upper bound is -1, which gives a zero-length array, so sendMessages
        ' is still called, with no messages.
        ReDim dalrebexMsgArray(dalrebexAllMessages.Count - 1)
        dalrebexAllMessages.CopyTo(dalrebexMsgArray)
        Dim n As Integer
        Dim dalrebexReport As dalrebexMessages() = dalrebexWS.sendMessages(config.dalrebexUserName, config.dalrebexPassword, descr, dalrebexMsgArray, messageType, n, lastErrorMessage)
        If Form1.ckSaveSenderName.Checked Then dalrebexWS.saveSenderName(config.dalrebexUserName, config.dalrebexPassword, messageSenderName, messageSenderName, resolveMessageTypeName(messageType))
        If n = 1 Then
            Functions.showTooltipInfo("Messaggio inviato!", "")
            hide()
        Else
            MsgBox("Errore: codice " & n & ": " & lastErrorMessage)
        End If
    End Sub

    ''' <summary>
    ''' Sends a single message whose receivers field holds the selected list's id, converted to
    ''' text, through sendMessagesToListsIds, leaving recipient expansion to the service.
    ''' </summary>
    Friend Sub sendToListOld(ByVal messageSenderName As String, ByVal messageType As String, ByVal messageText As String)
        Dim dalrebexMsg As New dalrebexMessages
        Dim description As String = "DALREBEX Client " & Date.Now.ToString("dd/MM/yyyy HH:mm")
        dalrebexMsg.sender = messageSenderName
        dalrebexMsg.messageText = messageText
        dalrebexMsg.receivers = resolveListName(Form1.cboLists.SelectedItem)
        Dim affectedQueries As Integer
        Dim messageReports As dalrebexMessages()
        messageReports = dalrebexWS.sendMessagesToListsIds(config.dalrebexUserName, config.dalrebexPassword, description, dalrebexMsg, messageType, affectedQueries, lastErrorMessage)
        If Form1.ckSaveSenderName.Checked Then dalrebexWS.saveSenderName(config.dalrebexUserName, config.dalrebexPassword, messageSenderName, messageSenderName, resolveMessageTypeName(messageType))
        If affectedQueries = 1 Then
            Functions.showTooltipInfo("Messaggio inviato!", "")
            hide()
        Else
            MsgBox("Errore: codice " & affectedQueries & ": " & lastErrorMessage)
        End If
    End Sub

    ''' <summary>
    ''' Builds one message per checked grid row, addressed to the phone in cell 4, with the name
    ''' placeholders filled from cells 3 and 2, then sends them all in one sendMessages call.
    ''' </summary>
    Friend Sub sendToContacts(ByVal messageSenderName As String, ByVal messageType As String, ByVal messageText As String)
        Dim description As String = "DALREBEX Client " & Date.Now.ToString("dd/MM/yyyy HH:mm")
        Dim dalrebexOneMsg As dalrebexMessages
        Dim dalrebexAllMessages As New Generic.List(Of dalrebexMessages)
        For Each r As DataGridViewRow In Form1.dgvContacts.Rows
            ' An empty check cell converts to False, so rows that were never ticked are skipped.
            If CType(r.Cells(0).Value, Boolean) Then
                dalrebexOneMsg = New dalrebexMessages
                dalrebexOneMsg.receivers = r.Cells(4).Value
                dalrebexOneMsg.sender = messageSenderName
                dalrebexOneMsg.messageText = messageText.Replace("%FIRSTNAME%", CType(r.Cells(3).Value, String)).Replace("%LASTNAME%", CType(r.Cells(2).Value, String))
                dalrebexAllMessages.Add(dalrebexOneMsg)
            End If
        Next
        Dim dalrebexMsgArray As dalrebexMessages()
        ReDim dalrebexMsgArray(dalrebexAllMessages.Count - 1)
        dalrebexAllMessages.CopyTo(dalrebexMsgArray)
        Dim n As Integer
        Dim dalrebexReport As dalrebexMessages() = dalrebexWS.sendMessages(config.dalrebexUserName, config.dalrebexPassword, description, dalrebexMsgArray, messageType, n, lastErrorMessage)
        If Form1.ckSaveSenderName.Checked Then dalrebexWS.saveSenderName(config.dalrebexUserName, config.dalrebexPassword, messageSenderName, messageSenderName, resolveMessageTypeName(messageType))
        If n = 1 Then
            Functions.showTooltipInfo("Messaggio inviato!", "")
            hide()
        Else
            MsgBox("Errore: codice " & n & ": " & lastErrorMessage)
        End If
    End Sub

    ''' <summary>
    ''' Sends a single message whose receivers are the ids of the checked contacts as produced by
    ''' getSelectedContactsID, through sendMessagesToContactsIds.
    ''' </summary>
    Friend Sub sendToContactsOld(ByVal messageSenderName As String, ByVal messageType As String, ByVal messageText As String)
        Dim dalrebexMsg As New dalrebexMessages
        Dim description As String = "DALREBEX Client " & Date.Now.ToString("dd/MM/yyyy HH:mm")
        dalrebexMsg.sender = messageSenderName
        dalrebexMsg.messageText = messageText
        dalrebexMsg.receivers = getSelectedContactsID()
        Dim affectedQueries As Integer
        Dim messageReports As dalrebexMessages()
        messageReports = dalrebexWS.sendMessagesToContactsIds(config.dalrebexUserName, config.dalrebexPassword, description, dalrebexMsg, messageType, affectedQueries, lastErrorMessage)
        If Form1.ckSaveSenderName.Checked Then dalrebexWS.saveSenderName(config.dalrebexUserName, config.dalrebexPassword, messageSenderName, messageSenderName, resolveMessageTypeName(messageType))
        If affectedQueries = 1 Then
            Functions.showTooltipInfo("Messaggio inviato!", "")
            hide()
        Else
            MsgBox("Errore: codice " & affectedQueries & ": " & lastErrorMessage)
        End If
    End Sub

    ''' <summary>
    ''' Reads the id from the column named "contactID" rather than by position, and joins the ids of
    ''' checked rows with ";".
    ''' </summary>
    Friend Function getSelectedContactsID() As String
        Dim contacts As String = ""
        For Each r As DataGridViewRow In Form1.dgvContacts.Rows
            If CType(r.Cells(0).Value, Boolean) Then contacts &= r.Cells("contactID").Value & ";"
        Next
        'removes the trailing ";"
        If contacts.Length > 0 Then contacts = contacts.Remove(contacts.Length - 1, 1)
        getSelectedContactsID = contacts
    End Function

    ''' <summary>
    ''' Called after each successful send: hides the form and clears the ticks, the message text,
    ''' the number and the list choice, while the sender and message type combos keep their values.
    ''' </summary>
    Friend Sub hide()
        Form1.Hide()
        For Each r As DataGridViewRow In Form1.dgvContacts.Rows
            r.Cells(0).Value = False
        Next
        Form1.txtMessage.Text = ""
        Form1.txtNumber.Text = ""
        Form1.cboLists.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Creates the contact, then writes its list membership with a separate update on the stored
    ''' copy. A positive result is the new contact's id, which is also set on contact.
    ''' </summary>
    Friend Sub saveContact(ByVal contact As dalrebexContacts)
        Dim result As Integer = dalrebexWS.createContact(config.dalrebexUserName, config.dalrebexPassword, contact)
        If result > 0 Then
            contact.contactId = result
            ' The stored copy is fetched and given the caller's list membership, so the update
            ' sends the server's own fields together with the chosen lists.
            Dim newContact As dalrebexContacts = dalrebexWS.getContact(config.dalrebexUserName, config.dalrebexPassword, result)
            newContact.dalrebexContactsListsList = contact.dalrebexContactsListsList
            result = dalrebexWS.updateContact(config.dalrebexUserName, config.dalrebexPassword, newContact)
            If result > 0 Then
                Functions.showTooltipInfo("Il nuovo contatto è stato registrato.", "")
            Else
                Functions.showTooltipWarning("Il nuovo contatto è stato registrato, ma si è verificato un problema durante l'inserimento nelle liste.", "")
            End If
        Else
            MsgBox("Si è verificato un problema durante la registrazione delle informazioni.")
        End If
    End Sub

    ''' <summary>
    ''' A result above 0 counts as success; 0 or a negative value shows an error box.
    ''' </summary>
    Friend Sub updateContact(ByVal contact As dalrebexContacts)
        Dim result As Integer = dalrebexWS.updateContact(config.dalrebexUserName, config.dalrebexPassword, contact)
        If result > 0 Then
            Functions.showTooltipInfo("Il contatto è stato aggiornato.", "")
        Else
            MsgBox("Si è verificato un problema durante la registrazione delle informazioni.")
        End If
    End Sub

    ''' <summary>
    ''' Same result rule as updateContact: only a value above 0 counts as a deletion.
    ''' </summary>
    Friend Sub deleteContact(ByVal contactId As Integer)
        Dim result As Integer = dalrebexWS.deleteContact(config.dalrebexUserName, config.dalrebexPassword, contactId)
        If result > 0 Then
            Functions.showTooltipInfo("Il contatto è stato cancellato.", "")
        Else
            MsgBox("Si è verificato un problema durante la cancellazione delle informazioni.")
        End If
    End Sub

    ''' <summary>
    ''' Only the name and description are sent, so membership has to be set afterwards with
    ''' bindContactsToList. The id is returned even when it is 0 or negative, so callers should test
    ''' it for being above 0 before using it.
    ''' </summary>
    Friend Function saveList(ByVal oneList As dalrebexContactsLists) As Integer
        Dim listId As Integer = dalrebexWS.createContactsList(config.dalrebexUserName, config.dalrebexPassword, oneList.contactsListName, oneList.contactsListDescription)
        If listId > 0 Then
            Functions.showTooltipInfo("La nuova lista è stata registrata.", "")
        Else
            MsgBox("Si è verificato un problema durante la registrazione delle informazioni.")
        End If
        saveList = listId
    End Function

    Friend Sub bindContactsToList(ByVal listId As Integer, ByVal contactsId As Integer())
        ' The service takes the contact ids before the list id, the reverse of this routine's own
        ' parameter order.
        Dim result As Integer = dalrebexWS.associateContactsToContactsList(config.dalrebexUserName, config.dalrebexPassword, contactsId, listId)
        If result > 0 Then
            Functions.showTooltipInfo("L'elenco dei membri della lista è stato aggiornato.", "")
        Else
            MsgBox("Si è verificato un problema durante la registrazione delle informazioni.")
        End If
    End Sub

    Friend Sub deleteList(ByVal oneListId As Integer)
        Dim result As Integer = dalrebexWS.deleteContactsList(config.dalrebexUserName, config.dalrebexPassword, oneListId)
        If result > 0 Then
            Functions.showTooltipInfo("La lista è stata cancellata.", "")
        Else
            MsgBox("Si è verificato un problema durante la cancellazione delle informazioni.")
        End If
    End Sub

    ''' <summary>
    ''' Gives back the error text from the most recent send call, so it describes only that call.
    ''' </summary>
    Friend Function getLastErrorDescription() As String
        Return lastErrorMessage
    End Function

End Module
