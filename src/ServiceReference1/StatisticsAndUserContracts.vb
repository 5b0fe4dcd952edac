' Declares the wrapped SOAP message bodies exchanged with one web service. A caller fills a
' request object, WCF writes its public fields as child elements of the named wrapper element in
' the service namespace, and the reply is read back into the matching response object. The classes
' share no state: each only holds fields and has a parameterless constructor plus one that sets
' every field. Element order inside each wrapper follows the Order values, and element names
' follow the field names unless an XmlElement name is given.
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace ServiceReference1

    ''' <summary>
    ''' Wraps the reply in a getTTSStatisticsResponse element whose single member is an integer
    ''' array, so the reply carries a list of numbers rather than one value.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="getTTSStatisticsResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=True),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class getTTSStatisticsResponse

        ''' <summary>
        ''' Naming the XmlElement on an array makes XmlSerializer write one unqualified return
        ''' element per item directly under the wrapper, with no enclosing array element; for
        ''' example {3, 7} becomes two return elements. The brackets escape the Visual Basic keyword
        ''' Return so the field can carry that wire name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0)> _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return]() As Integer

        ''' <summary>
        ''' Leaves return as Nothing; the serializer needs this public parameterless form to create
        ''' an instance before filling it from the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the caller's array reference, so later changes to that array show through this
        ''' message.
        ''' </summary>
        Public Sub New(ByVal [return]() As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' The Order values fix the element sequence in the request body: adminUsername, adminPassword,
    ''' externalId, dalrebexUsername, dalrebexPassword. Renumbering them changes the XML the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.MessageContractAttribute(WrapperName:="createNewDalrebexUserByExternalId", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=True)>
    Public Class createNewDalrebexUserByExternalIdRequest

        ''' <summary>
        ''' Order 0 puts adminUsername first inside the wrapper; the Unqualified form, used on every
        ''' member here, keeps the child element name unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public adminUsername As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public adminPassword As String

        ''' <summary>
        ''' externalId is an Integer with no matching Specified member, so it is always written; an
        ''' unset id goes out as 0, never as an absent element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public externalId As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public dalrebexUsername As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public dalrebexPassword As String

        ''' <summary>
        ''' Strings start as Nothing and externalId as 0, and the message carries those defaults for
        ''' any field left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters follow the same order as the Order values, so positional calls line up with
        ''' the element sequence.
        ''' </summary>
        Public Sub New(ByVal adminUsername As String, ByVal adminPassword As String, ByVal externalId As Integer, ByVal dalrebexUsername As String, ByVal dalrebexPassword As String)
            MyBase.New
            Me.adminUsername = adminUsername
            Me.adminPassword = adminPassword
            Me.externalId = externalId
            Me.dalrebexUsername = dalrebexUsername
            Me.dalrebexPassword = dalrebexPassword
        End Sub
    End Class

    ''' <summary>
    ''' Reply to user creation, carrying a string return value, an integer exitCode and an
    ''' errorDescription text in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.MessageContractAttribute(WrapperName:="createNewDalrebexUserByExternalIdResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.Diagnostics.DebuggerStepThroughAttribute()>
    Public Class createNewDalrebexUserByExternalIdResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As String

        ''' <summary>
        ''' exitCode is a value type, so a reply without this element leaves it at 0 and a caller
        ''' cannot tell an absent code from a sent 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public exitCode As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public errorDescription As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Assigns the three members in wire order; nothing here checks exitCode against
        ''' errorDescription.
        ''' </summary>
        Public Sub New(ByVal [return] As String, ByVal exitCode As Integer, ByVal errorDescription As String)
            MyBase.New
            Me.[return] = [return]
            Me.exitCode = exitCode
            Me.errorDescription = errorDescription
        End Sub
    End Class

    ''' <summary>
    ''' Login reply whose only body member is a dalrebexUsers object, wrapped in loginResponse in
    ''' the same namespace as the other messages.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="loginResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=True),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class loginResponse

        ''' <summary>
        ''' Stays Nothing when the reply has no return element, so readers should check before using
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As CalraVex.ServiceReference1.dalrebexUsers

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As CalraVex.ServiceReference1.dalrebexUsers)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Subscription request in which credentials, one contact and the target list ids travel as
    ''' four ordered body elements.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="subscribeUserToLists", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=True),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Class subscribeUserToListsRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public username As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public password As String

        ''' <summary>
        ''' A complex type written as one nested element at position 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public dalrebexContact As CalraVex.ServiceReference1.dalrebexContacts

        ''' <summary>
        ''' The named XmlElement flattens the array into repeated contactsListsIds elements, so ids
        ''' {5, 9} give two elements. An empty or Nothing array writes none, and the service cannot
        ''' tell those two cases apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3)> _
        <System.Xml.Serialization.XmlElementAttribute("contactsListsIds", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public contactsListsIds() As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the contact object and the id array by reference, not as copies, so edits to them
        ''' before sending change the request.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal dalrebexContact As CalraVex.ServiceReference1.dalrebexContacts, ByVal contactsListsIds() As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.dalrebexContact = dalrebexContact
            Me.contactsListsIds = contactsListsIds
        End Sub
    End Class

    ''' <summary>
    ''' Subscription reply pairing an integer return with an exitStatus string and a list of ids in
    ''' badIdsList.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="subscribeUserToListsResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class subscribeUserToListsResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public [return] As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1)> _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public exitStatus As String

        ''' <summary>
        ''' Flattened like the other named arrays: one badIdsList element per id, directly under the
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2)> _
        <System.Xml.Serialization.XmlElementAttribute("badIdsList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public badIdsList() As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets return, exitStatus and badIdsList in wire order and keeps the array reference as
        ''' passed.
        ''' </summary>
        Public Sub New(ByVal [return] As Integer, ByVal exitStatus As String, ByVal badIdsList() As Integer)
            MyBase.New
            Me.[return] = [return]
            Me.exitStatus = exitStatus
            Me.badIdsList = badIdsList
        End Sub
    End Class
End Namespace
