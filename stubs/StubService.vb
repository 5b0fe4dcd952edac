' Stand-in for the DALREBEX SOAP web service, which can't be had on this machine. It hosts, on
' 127.0.0.1, only the operations that the client calls, over the client's own message classes and
' with the same Action names, and keeps its state in memory, starting from stub-data.txt.
Imports System.IO
Imports System.ServiceModel
Imports CalraVex.ServiceReference1

<ServiceContract(Namespace:=StubService.NS, Name:="PMFWS")>
Public Interface IStubService
    <OperationContract(Action:=StubService.A & "loginRequest", ReplyAction:=StubService.A & "loginResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function login(ByVal request As loginRequest) As loginResponse
    <OperationContract(Action:=StubService.A & "findMessageTypesByUserRequest", ReplyAction:=StubService.A & "findMessageTypesByUserResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function findMessageTypesByUser(ByVal request As findMessageTypesByUserRequest) As findMessageTypesByUserResponse
    <OperationContract(Action:=StubService.A & "findSenderNamesByUserRequest", ReplyAction:=StubService.A & "findSenderNamesByUserResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function findSenderNamesByUser(ByVal request As findSenderNamesByUserRequest) As findSenderNamesByUserResponse
    <OperationContract(Action:=StubService.A & "saveSenderNameRequest", ReplyAction:=StubService.A & "saveSenderNameResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function saveSenderName(ByVal request As saveSenderNameRequest) As saveSenderNameResponse
    <OperationContract(Action:=StubService.A & "getContactsListsRequest", ReplyAction:=StubService.A & "getContactsListsResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function getContactsLists(ByVal request As getContactsListsRequest) As getContactsListsResponse
    <OperationContract(Action:=StubService.A & "getContactsRequest", ReplyAction:=StubService.A & "getContactsResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function getContacts(ByVal request As getContactsRequest) As getContactsResponse
    <OperationContract(Action:=StubService.A & "getContactRequest", ReplyAction:=StubService.A & "getContactResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function getContact(ByVal request As getContactRequest) As getContactResponse
    <OperationContract(Action:=StubService.A & "getContactsByContactsListRequest", ReplyAction:=StubService.A & "getContactsByContactsListResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function getContactsByContactsList(ByVal request As getContactsByContactsListRequest) As getContactsByContactsListResponse
    <OperationContract(Action:=StubService.A & "createContactRequest", ReplyAction:=StubService.A & "createContactResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function createContact(ByVal request As createContactRequest) As createContactResponse
    <OperationContract(Action:=StubService.A & "updateContactRequest", ReplyAction:=StubService.A & "updateContactResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function updateContact(ByVal request As updateContactRequest) As updateContactResponse
    <OperationContract(Action:=StubService.A & "deleteContactRequest", ReplyAction:=StubService.A & "deleteContactResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function deleteContact(ByVal request As deleteContactRequest) As deleteContactResponse
    <OperationContract(Action:=StubService.A & "createContactsListRequest", ReplyAction:=StubService.A & "createContactsListResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function createContactsList(ByVal request As createContactsListRequest) As createContactsListResponse
    <OperationContract(Action:=StubService.A & "associateContactsToContactsListRequest", ReplyAction:=StubService.A & "associateContactsToContactsListResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function associateContactsToContactsList(ByVal request As associateContactsToContactsListRequest) As associateContactsToContactsListResponse
    <OperationContract(Action:=StubService.A & "deleteContactsListRequest", ReplyAction:=StubService.A & "deleteContactsListResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function deleteContactsList(ByVal request As deleteContactsListRequest) As deleteContactsListResponse
    <OperationContract(Action:=StubService.A & "sendMessageToPhoneNumbersRequest", ReplyAction:=StubService.A & "sendMessageToPhoneNumbersResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function sendMessageToPhoneNumbers(ByVal request As sendMessageToPhoneNumbersRequest) As sendMessageToPhoneNumbersResponse
    <OperationContract(Action:=StubService.A & "sendMessagesRequest", ReplyAction:=StubService.A & "sendMessagesResponse"), XmlSerializerFormat(SupportFaults:=True)>
    Function sendMessages(ByVal request As sendMessagesRequest) As sendMessagesResponse
End Interface

''' <summary>
''' One instance serves every call, one call at a time. Integer answers are a positive number on
''' success, 0 for an unknown id and -1 for wrong credentials; arrays and records are Nothing for
''' wrong credentials.
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class StubService
    Implements IStubService
    Public Const NS As String = "http://workers.dalrebexWebService.dorteria.it/"
    Public Const A As String = NS & "PMFWS/"

    Private ReadOnly userName As String
    Private ReadOnly password As String
    Private ReadOnly messageTypes As New List(Of dalrebexMessageTypes)
    Private ReadOnly senderNames As New List(Of dalrebexSenderNames)
    Private ReadOnly contacts As New Dictionary(Of Integer, dalrebexContacts)
    Private ReadOnly lists As New Dictionary(Of Integer, dalrebexContactsLists)
    ''' <summary>The contact ids of each list, by list id.</summary>
    Private ReadOnly members As New Dictionary(Of Integer, List(Of Integer))
    Private lastId As Integer
    ''' <summary>Where each accepted message is written, one line each.</summary>
    Private ReadOnly output As TextWriter

    ''' <summary>
    ''' Reads the data file: lines user=, password=, messageType=id;short description;description
    ''' and senderName=; lines starting with # are comments.
    ''' </summary>
    Public Sub New(ByVal dataFile As String, ByVal output As TextWriter)
        Me.output = output
        For Each line As String In File.ReadAllLines(dataFile)
            If line.StartsWith("#") OrElse Not line.Contains("=") Then Continue For
            Dim value As String = line.Substring(line.IndexOf("=") + 1)
            Select Case line.Substring(0, line.IndexOf("="))
                Case "user" : userName = value
                Case "password" : password = value
                Case "messageType"
                    Dim fields() As String = value.Split(";"c)
                    messageTypes.Add(New dalrebexMessageTypes With {.messageTypeId = CInt(fields(0)), .messageTypeIdSpecified = True, .shortDescription = fields(1), .description = fields(2)})
                Case "senderName" : addSenderName(value, value, 0)
            End Select
        Next
    End Sub

    ''' <summary>Hosts a new stand-in at http://127.0.0.1:port/PMFWS.</summary>
    Public Shared Function Start(ByVal port As Integer, ByVal dataFile As String, ByVal output As TextWriter) As ServiceHost
        Dim host As New ServiceHost(New StubService(dataFile, output))
        host.AddServiceEndpoint(GetType(IStubService), New BasicHttpBinding(), "http://127.0.0.1:" & port & "/PMFWS")
        host.Open()
        Return host
    End Function

    Private Function ok(ByVal user As String, ByVal pass As String) As Boolean
        Return user = userName AndAlso pass = password
    End Function

    Private Function nextId() As Integer
        lastId += 1
        Return lastId
    End Function

    Private Function addSenderName(ByVal name As String, ByVal description As String, ByVal jobTypeId As Integer) As Integer
        Dim sender As New dalrebexSenderNames With {.senderNameId = nextId(), .senderNameIdSpecified = True, .displayName = name, .description = description, .enabled = True,
                                                    .jobTypeFk = messageTypes.Find(Function(t) t.messageTypeId = jobTypeId)}
        senderNames.Add(sender)
        Return sender.senderNameId
    End Function

    ''' <summary>The stored contact, with the lists it belongs to.</summary>
    Private Function withLists(ByVal id As Integer) As dalrebexContacts
        Dim contact As dalrebexContacts = contacts(id)
        contact.dalrebexContactsListsList = lists.Values.Where(Function(l) members(l.contactsListId).Contains(id)).ToArray()
        Return contact
    End Function

    ''' <summary>Stores the contact's fields and makes it a member of exactly the lists it names.</summary>
    Private Sub store(ByVal contact As dalrebexContacts)
        For Each ids As List(Of Integer) In members.Values
            ids.Remove(contact.contactId)
        Next
        If contact.dalrebexContactsListsList IsNot Nothing Then
            For Each l As dalrebexContactsLists In contact.dalrebexContactsListsList
                If l IsNot Nothing AndAlso members.ContainsKey(l.contactsListId) Then members(l.contactsListId).Add(contact.contactId)
            Next
        End If
        contact.dalrebexContactsListsList = Nothing
        contacts(contact.contactId) = contact
    End Sub

    Public Function login(ByVal request As loginRequest) As loginResponse Implements IStubService.login
        If Not ok(request.username, request.password) Then Return New loginResponse(Nothing)
        Return New loginResponse(New dalrebexUsers With {.userId = 1, .userIdSpecified = True, .username = userName, .enabled = True})
    End Function

    Public Function findMessageTypesByUser(ByVal request As findMessageTypesByUserRequest) As findMessageTypesByUserResponse Implements IStubService.findMessageTypesByUser
        Return New findMessageTypesByUserResponse(If(ok(request.username, request.password), messageTypes.ToArray(), Nothing))
    End Function

    Public Function findSenderNamesByUser(ByVal request As findSenderNamesByUserRequest) As findSenderNamesByUserResponse Implements IStubService.findSenderNamesByUser
        Return New findSenderNamesByUserResponse(If(ok(request.username, request.password), senderNames.ToArray(), Nothing))
    End Function

    Public Function saveSenderName(ByVal request As saveSenderNameRequest) As saveSenderNameResponse Implements IStubService.saveSenderName
        If Not ok(request.username, request.password) Then Return New saveSenderNameResponse(-1)
        Return New saveSenderNameResponse(addSenderName(request.senderName, request.senderDescription, request.jobTypeId))
    End Function

    Public Function getContactsLists(ByVal request As getContactsListsRequest) As getContactsListsResponse Implements IStubService.getContactsLists
        Return New getContactsListsResponse(If(ok(request.username, request.password), lists.Values.ToArray(), Nothing))
    End Function

    Public Function getContacts(ByVal request As getContactsRequest) As getContactsResponse Implements IStubService.getContacts
        If Not ok(request.username, request.password) Then Return New getContactsResponse(Nothing)
        Return New getContactsResponse(contacts.Keys.Select(AddressOf withLists).ToArray())
    End Function

    Public Function getContact(ByVal request As getContactRequest) As getContactResponse Implements IStubService.getContact
        If Not ok(request.username, request.password) OrElse Not contacts.ContainsKey(request.contactId) Then Return New getContactResponse(Nothing)
        Return New getContactResponse(withLists(request.contactId))
    End Function

    Public Function getContactsByContactsList(ByVal request As getContactsByContactsListRequest) As getContactsByContactsListResponse Implements IStubService.getContactsByContactsList
        If Not ok(request.username, request.password) OrElse Not members.ContainsKey(request.listId) Then Return New getContactsByContactsListResponse(Nothing)
        Return New getContactsByContactsListResponse(members(request.listId).Select(AddressOf withLists).ToArray())
    End Function

    Public Function createContact(ByVal request As createContactRequest) As createContactResponse Implements IStubService.createContact
        If Not ok(request.username, request.password) Then Return New createContactResponse(-1)
        request.contact.contactId = nextId()
        request.contact.contactIdSpecified = True
        store(request.contact)
        Return New createContactResponse(request.contact.contactId)
    End Function

    Public Function updateContact(ByVal request As updateContactRequest) As updateContactResponse Implements IStubService.updateContact
        If Not ok(request.username, request.password) Then Return New updateContactResponse(-1)
        If Not contacts.ContainsKey(request.contact.contactId) Then Return New updateContactResponse(0)
        store(request.contact)
        Return New updateContactResponse(1)
    End Function

    Public Function deleteContact(ByVal request As deleteContactRequest) As deleteContactResponse Implements IStubService.deleteContact
        If Not ok(request.username, request.password) Then Return New deleteContactResponse(-1)
        If Not contacts.Remove(request.contactId) Then Return New deleteContactResponse(0)
        For Each ids As List(Of Integer) In members.Values
            ids.Remove(request.contactId)
        Next
        Return New deleteContactResponse(1)
    End Function

    Public Function createContactsList(ByVal request As createContactsListRequest) As createContactsListResponse Implements IStubService.createContactsList
        If Not ok(request.username, request.password) Then Return New createContactsListResponse(-1)
        Dim id As Integer = nextId()
        lists(id) = New dalrebexContactsLists With {.contactsListId = id, .contactsListIdSpecified = True, .contactsListName = request.listName, .contactsListDescription = request.listDescription}
        members(id) = New List(Of Integer)
        Return New createContactsListResponse(id)
    End Function

    Public Function associateContactsToContactsList(ByVal request As associateContactsToContactsListRequest) As associateContactsToContactsListResponse Implements IStubService.associateContactsToContactsList
        If Not ok(request.username, request.password) Then Return New associateContactsToContactsListResponse(-1)
        If Not lists.ContainsKey(request.contactsListId) Then Return New associateContactsToContactsListResponse(0)
        members(request.contactsListId) = If(request.contactsIds, New Integer() {}).Where(AddressOf contacts.ContainsKey).Distinct().ToList()
        Return New associateContactsToContactsListResponse(1)
    End Function

    Public Function deleteContactsList(ByVal request As deleteContactsListRequest) As deleteContactsListResponse Implements IStubService.deleteContactsList
        If Not ok(request.username, request.password) Then Return New deleteContactsListResponse(-1)
        If Not lists.Remove(request.contactsListId) Then Return New deleteContactsListResponse(0)
        members.Remove(request.contactsListId)
        Return New deleteContactsListResponse(1)
    End Function

    Public Function sendMessageToPhoneNumbers(ByVal request As sendMessageToPhoneNumbersRequest) As sendMessageToPhoneNumbersResponse Implements IStubService.sendMessageToPhoneNumbers
        Dim response As New sendMessageToPhoneNumbersResponse
        Dim messages() As dalrebexMessages = If(request.dalrebexMessages Is Nothing, Nothing, {request.dalrebexMessages})
        response.return = send(request.username, request.password, request.jobType, messages, response.exitCode, response.errorDescrption)
        Return response
    End Function

    Public Function sendMessages(ByVal request As sendMessagesRequest) As sendMessagesResponse Implements IStubService.sendMessages
        Dim response As New sendMessagesResponse
        response.return = send(request.username, request.password, request.jobType, request.dalrebexMessages, response.exitCode, response.errorDescrption)
        Return response
    End Function

    ''' <summary>
    ''' Exit code 1 when every message is accepted and written to the output; 2 for wrong
    ''' credentials, 3 for an unknown message type, 4 for no messages, 5 for a message with no
    ''' receiver or no text, and then nothing is sent.
    ''' </summary>
    Private Function send(ByVal user As String, ByVal pass As String, ByVal jobType As String, ByVal messages() As dalrebexMessages, ByRef exitCode As Integer, ByRef errorDescription As String) As dalrebexMessages()
        If Not ok(user, pass) Then
            exitCode = 2 : errorDescription = "Credenziali non valide"
        ElseIf Not messageTypes.Exists(Function(t) t.shortDescription = jobType) Then
            exitCode = 3 : errorDescription = "Tipo di messaggio sconosciuto: " & jobType
        ElseIf messages Is Nothing OrElse messages.Length = 0 Then
            exitCode = 4 : errorDescription = "Nessun messaggio da inviare"
        ElseIf messages.Any(Function(m) m Is Nothing OrElse String.IsNullOrEmpty(m.receivers) OrElse String.IsNullOrEmpty(m.messageText)) Then
            exitCode = 5 : errorDescription = "Messaggio senza destinatario o senza testo"
        Else
            For Each m As dalrebexMessages In messages
                output.WriteLine(String.Join(vbTab, jobType, m.sender, m.receivers, m.messageText.Replace(vbCr, "").Replace(vbLf, " ")))
            Next
            output.Flush()
            exitCode = 1 : errorDescription = ""
            Return messages
        End If
        Return Nothing
    End Function
End Class
