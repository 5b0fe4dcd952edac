Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' Reply body for the createContact exchange. IsWrapped:=true makes WCF place the body members
    ''' inside one element named by WrapperName in the WrapperNamespace, so this reply reads as a
    ''' createContactResponse element holding a single return child. The wrapper name and namespace
    ''' have to match what the service sends for the body to be read into this type.
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them, and
    ''' EditorBrowsable Advanced keeps the type out of default completion lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createContactResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class createContactResponse
        
        ''' <summary>
        ''' The only body member. Order 0 puts it first inside the wrapper. Form Unqualified writes
        ''' the child element with no namespace even though the wrapper element is
        ''' namespace-qualified, so on the wire a qualified wrapper surrounds a bare return element.
        ''' The element name is the field name with VB's escape brackets removed. Being an Integer
        ''' it can never be Nothing: if the element is missing, the field keeps 0, so a real 0
        ''' cannot be told apart from an absent value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        ''' <summary>
        ''' Parameterless constructor, which XmlSerializer needs in order to create the object
        ''' before filling it from an incoming message. Any member the XML does not supply stays at
        ''' its type default, here 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the single member at creation. New
        ''' createContactResponse(42) gives a reply whose return element reads 42 when written.
        ''' </summary>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            ' The square brackets let the VB keyword Return serve as an identifier. Me. targets
            ' the field, because inside this constructor the bare name refers to the parameter of
            ' the same name, and without Me. the parameter would be assigned to itself and the
            ' field would stay 0.
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for the updateContact operation. The wrapper is named after the operation
    ''' itself with no Request suffix, while the class name adds one. Only WrapperName and the
    ''' member names reach the wire, so the class name never appears in the message. The three body
    ''' members are written in Order 0, 1, 2: username, then password, then the contact object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateContact", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class updateContactRequest
        
        ''' <summary>
        ''' First half of the credential pair that leads the body. Most requests in this file open
        ''' with the same username and password members, but each class declares its own fields and
        ''' none inherits from a shared base, so a change to how credentials are sent has to be
        ''' repeated class by class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        ''' <summary>
        ''' Password is sent as a plain String member at Order 1. When serialized with
        ''' XmlSerializer, which the XmlElement attributes configure, a Nothing string is left out
        ''' of the body, while an empty string is written as an empty element, so an unset password
        ''' and an empty one reach the service in different forms.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' The contact is a complex type written in place as a child element named contact. Its
        ''' inner layout comes from that type's own serialization attributes, not from this class.
        ''' Order 2 keeps it after both credentials.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public contact As dalrebexContacts
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Full constructor that stores its arguments as given, with no validation. The contact is
        ''' a reference type and is stored by reference, so changes made to that object after
        ''' construction but before the message is written change what is sent.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal contact As dalrebexContacts)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.contact = contact
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying one contact object as its return member. Because the member is a reference
    ''' type, a reply with no return element leaves it Nothing, so readers need a Nothing check
    ''' before touching its properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContactResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactResponse
        
        ''' <summary>
        ''' A single object, not an array, so the XmlElement attribute gives no explicit element
        ''' name and the name comes from the field alone. If the XML carried several return elements
        ''' here, the array-shaped replies in this file would be the right model, not this one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As dalrebexContacts
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given contact reference directly; a Nothing argument gives a reply whose
        ''' return element is left out when written.
        ''' </summary>
        Public Sub New(ByVal [return] As dalrebexContacts)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request naming one job by its integer id after the credential pair. jobId is a value type,
    ''' so it is written even when left at 0 by the parameterless constructor; if a caller forgets
    ''' to set it, the service receives jobId 0 rather than a missing element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJob", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobRequest
        
        ''' <summary>
        ''' Username at Order 0. The element is unqualified, so it is written with no namespace
        ''' prefix inside the qualified findJob wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: New findJobRequest("u", "p", 7) writes username u, password p and jobId 7, in
        ''' that order, inside the findJob wrapper.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding a single job object. XmlSerializer copies whatever matching child elements the
    ''' XML carries into a new instance of the job type and skips unknown elements, so a reply with
    ''' extra fields still reads, and a reply missing fields leaves them at their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJobResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobResponse
        
        ''' <summary>
        ''' Unlike the job-array replies further down, this member holds one job; the same job type
        ''' is the item type of those arrays.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As dalrebexJobs
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As dalrebexJobs)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose only member is a String named return. A missing element leaves the field
    ''' Nothing, while an empty element yields an empty string; the two reach the caller
    ''' differently, so a test for Nothing alone does not catch the empty case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getMACResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getMACResponse
        
        ''' <summary>
        ''' The String is taken as it appears in the XML; nothing here trims, parses or checks its
        ''' format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same one-integer shape as createContactResponse, but a separate type with its own wrapper,
    ''' buyCreditResponse. The two cannot stand in for each other, since each expects its own
    ''' wrapper element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buyCreditResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class buyCreditResponse
        
        ''' <summary>
        ''' Meaning of particular values is set by the service; the class only carries the number,
        ''' and a missing element still reads as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with three body members: a list of message objects under return, then exitCode, then
    ''' errorDescrption, in that Order. It shares this exact three-part shape only with
    ''' sendMessagesToContactsIdsResponse, so a caller has to read exitCode and errorDescrption
    ''' alongside the list instead of relying on the list alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkJobAdmissibilityResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class checkJobAdmissibilityResponse
        
        ''' <summary>
        ''' The explicit element name "return" on an array member tells XmlSerializer to write the
        ''' array flat: each item becomes its own return element directly inside the wrapper, with
        ''' no enclosing array element. A reply with three messages reads as return, return, return,
        ''' exitCode, errorDescrption, and the three return elements are gathered back into one
        ''' array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessages
        
        ''' <summary>
        ''' Integer status code at Order 1, written after the last return item. Its values are not
        ''' defined in this class; left unset it is sent and read as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public exitCode As Integer
        
        ''' <summary>
        ''' Status text at Order 2. The element name on the wire is exactly errorDescrption, taken
        ''' from the field name, so renaming the field changes the element name and the text would
        ''' no longer be read from the service's reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public errorDescrption As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array argument is stored by reference, not copied, so later changes to that array's
        ''' items show up in this object.
        ''' </summary>
        Public Sub New(ByVal [return]() As dalrebexMessages, ByVal exitCode As Integer, ByVal errorDescrption As String)
            MyBase.New
            Me.[return] = [return]
            Me.exitCode = exitCode
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    ''' <summary>
    ''' Same three members, types and order as checkJobAdmissibilityResponse, but a distinct type
    ''' with its own wrapper, sendMessagesToContactsIdsResponse. Shared handling code has to be
    ''' written against both classes separately, since they share no base type or interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendMessagesToContactsIdsResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendMessagesToContactsIdsResponse
        
        ''' <summary>
        ''' Flattened list of message objects. A reply with no return elements carries no items, so
        ''' callers should test for both Nothing and zero length before indexing into it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessages
        
        ''' <summary>
        ''' Status code written after the full list, so a reader that stops at the first non-return
        ''' element still has to continue to reach it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public exitCode As Integer
        
        ''' <summary>
        ''' Uses the same element name errorDescrption as the admissibility reply; the two are
        ''' separate field declarations, and changing one does not change the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public errorDescrption As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexMessages, ByVal exitCode As Integer, ByVal errorDescrption As String)
            MyBase.New
            Me.[return] = [return]
            Me.exitCode = exitCode
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    ''' <summary>
    ''' Request to the deleteContactsList operation naming a list by contactsListId. That member
    ''' name differs from the listId used by getContactsListRequest and
    ''' getContactsByContactsListRequest, and element names follow field names, so code copying a
    ''' value between these requests must set each by its own name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteContactsList", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class deleteContactsListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' Integer id at Order 2; an unset value goes out as 0 rather than being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public contactsListId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three positional arguments of types String, String, Integer; swapping username and
        ''' password still compiles, as both are Strings.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal contactsListId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.contactsListId = contactsListId
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for one contacts list, selected by listId at Order 2. Its wrapper getContactsList
    ''' differs from getContactsLists only by the final letter; the plural request takes no id and
    ''' is answered with an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContactsList", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactsListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' listId is written even when 0, so the service always receives a selector element for
        ''' this request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal listId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.listId = listId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with one contacts-list object, the single-item counterpart to the array carried by
    ''' getContactsListsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContactsListResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactsListResponse
        
        ''' <summary>
        ''' A Nothing return, from a reply without the element, has to be checked before use, just
        ''' like the other single-object replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As dalrebexContactsLists
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As dalrebexContactsLists)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials-only request: two body members and no selector, so nothing in the request itself
    ''' narrows the result beyond the username and password.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContactsLists", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactsListsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two-argument constructor. Passing Nothing for either argument leaves that element out of
        ''' the body rather than sending an empty value.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Array reply of contacts lists, flattened into repeated return elements. A reply with zero
    ''' lists carries only the wrapper with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContactsListsResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactsListsResponse
        
        ''' <summary>
        ''' Element name "return" is fixed explicitly, so each list arrives as a separate return
        ''' element at the same level, not nested inside a container.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexContactsLists
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexContactsLists)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same three-member layout and the same listId name as getContactsListRequest, but a different
    ''' wrapper, getContactsByContactsList, and a different reply type: an array of contacts instead
    ''' of one contacts-list object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContactsByContactsList", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactsByContactsListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' The id is sent under the element name listId, not contactsListId, even though the
        ''' operation name refers to a contacts list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal listId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.listId = listId
        End Sub
    End Class
    
    ''' <summary>
    ''' Array of contact objects. The single-contact reply, getContactResponse, uses the same
    ''' element name return but holds one object, so the two are not interchangeable despite the
    ''' matching name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContactsByContactsListResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactsByContactsListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexContacts
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The caller's array is kept as is; a Nothing argument produces no return elements when
        ''' written.
        ''' </summary>
        Public Sub New(ByVal [return]() As dalrebexContacts)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials-only request for the findPendingMessages operation; Order 0 and 1 fix username
    ''' before password inside the wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findPendingMessages", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findPendingMessagesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened message array. The item type is the same message type used by the admissibility
    ''' reply and the other message lists, so one routine written against that type can process the
    ''' return array of any of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findPendingMessagesResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findPendingMessagesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessages
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexMessages)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Paged request with four members: credentials, then lastJobsNumber and offset at Order 2 and
    ''' 3. Both paging values are plain Integers sent as given; this class does no range check, so 0
    ''' or negative values pass straight through to the service. Example: New
    ''' findCompletedMessagesRequest("u", "p", 50, 100) writes lastJobsNumber 50 then offset 100.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findCompletedMessages", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findCompletedMessagesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public lastJobsNumber As Integer
        
        ''' <summary>
        ''' offset follows lastJobsNumber in the body because of its Order value, not because of
        ''' where the field is declared.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public offset As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two trailing Integer parameters are easy to swap at a call site; named arguments
        ''' keep lastJobsNumber and offset in the right slots.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal lastJobsNumber As Integer, ByVal offset As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.lastJobsNumber = lastJobsNumber
            Me.offset = offset
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened message list answering the paged request. The client does not compare the number
    ''' of items received with the lastJobsNumber it sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findCompletedMessagesResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findCompletedMessagesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessages
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexMessages)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials-only request. Unlike findPendingMessagesRequest, its reply is an array of jobs
    ''' rather than messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findPendingJobsByUser", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findPendingJobsByUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Job array flattened the same way as the message arrays; the item type is the job type that
    ''' findJobResponse carries singly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findPendingJobsByUserResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findPendingJobsByUserResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexJobs
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexJobs)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Paged request whose paging pair is named limit and offset, not lastJobsNumber and offset as
    ''' in the message and job-by-user queries. The wire element names follow the field names, so
    ''' the two naming schemes are not interchangeable even where the values mean the same to the
    ''' caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findCompletedJobs", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findCompletedJobsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' limit at Order 2 precedes offset at Order 3. Order, not the position of the field
        ''' declaration, decides where each element is written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public limit As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public offset As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the four values unchecked; a limit of 0 is sent as 0, not treated as "no limit"
        ''' by anything in this class.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal limit As Integer, ByVal offset As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.limit = limit
            Me.offset = offset
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened job array answering findCompletedJobs; an empty reply leaves the caller with no
    ''' items to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findCompletedJobsResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findCompletedJobsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexJobs
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexJobs)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same members, order and types as findCompletedJobsRequest; only the wrapper name
    ''' findCompletedJobsByUser distinguishes the two bodies on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findCompletedJobsByUser", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findCompletedJobsByUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public limit As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public offset As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: New findCompletedJobsByUserRequest("u", "p", 10, 0) sends limit 10 and offset
        ''' 0. The 0 is an explicit element, since an Integer member is written even at its default.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal limit As Integer, ByVal offset As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.limit = limit
            Me.offset = offset
        End Sub
    End Class
    
    ''' <summary>
    ''' Job array reply; its element layout matches findCompletedJobsResponse, though the two are
    ''' separate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findCompletedJobsByUserResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findCompletedJobsByUserResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexJobs
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexJobs)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials-only request with no paging members, so the request cannot ask for a slice of
    ''' the result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJobsInErrorByUser", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobsInErrorByUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened job array; the client takes as many return elements as the reply holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJobsInErrorByUserResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobsInErrorByUserResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexJobs
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexJobs)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The largest request here, with six members: credentials, fromDate, toDate, lastJobsNumber
    ''' and offset in Order 0 to 5. The constructor takes them in the same order, but positional
    ''' arguments of the same type are easy to swap: passing toDate before fromDate compiles and
    ''' sends a reversed range, since nothing in this class compares the two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJobsByUserAndDate", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobsByUserAndDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' fromDate is a Date value, so it is written even when never assigned, going out as
        ''' Date.MinValue in that case. XmlSerializer writes it as xs:dateTime, and the value's Kind
        ''' decides whether a time zone designator is added, so Local, Utc and Unspecified values
        ''' with the same clock time can be read differently by the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public fromDate As Date
        
        ''' <summary>
        ''' toDate follows the same serialization rules as fromDate; this class does not decide
        ''' whether the end of the range is inclusive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public toDate As Date
        
        ''' <summary>
        ''' lastJobsNumber at Order 4 and offset at Order 5 page the result in the same way as the
        ''' job-by-user query, after the date pair.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public lastJobsNumber As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public offset As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six positional parameters, two Dates and two Integers among them; named arguments such
        ''' as fromDate:= and toDate:= at call sites guard against swapping same-typed values.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal lastJobsNumber As Integer, ByVal offset As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.fromDate = fromDate
            Me.toDate = toDate
            Me.lastJobsNumber = lastJobsNumber
            Me.offset = offset
        End Sub
    End Class
    
    ''' <summary>
    ''' Job array answering the date-range query, written as flat return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJobsByUserAndDateResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobsByUserAndDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexJobs
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexJobs)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same paging pair as findCompletedMessagesRequest, lastJobsNumber and offset, with no dates;
    ''' it is the date-range job request minus the two Date members, with the Order numbers closed
    ''' up to 2 and 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJobsByUser", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobsByUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public lastJobsNumber As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public offset As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores all four values unchecked, matching the order of the body members.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal lastJobsNumber As Integer, ByVal offset As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.lastJobsNumber = lastJobsNumber
            Me.offset = offset
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened job array; reading code should allow for Nothing as well as an empty array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJobsByUserResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobsByUserResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexJobs
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexJobs)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request selecting by carrierId after the credentials; its reply is a single Integer, not a
    ''' list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTTSAttemptsByCarrier", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getTTSAttemptsByCarrierRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' carrierId at Order 2 is written even when 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public carrierId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal carrierId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.carrierId = carrierId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply; as with the other single-integer replies, a missing element reads as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTTSAttemptsByCarrierResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getTTSAttemptsByCarrierResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Date-range request for messages with four members and no paging pair, unlike the date-range
    ''' job request, so the request has no way to ask for one page of the result. The two Date
    ''' members follow the same xs:dateTime rules as in findJobsByUserAndDateRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessagesByUserAndDate", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessagesByUserAndDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public fromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public toDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' fromDate and toDate are stored as given; an unassigned Date goes out as Date.MinValue,
        ''' which the service receives as a real date rather than a missing one.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal fromDate As Date, ByVal toDate As Date)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.fromDate = fromDate
            Me.toDate = toDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened message array answering the date-range query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessagesByUserAndDateResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessagesByUserAndDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessages
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexMessages)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials-only request for messages the service reports as having errors; the request
    ''' carries no filter beyond the two credentials.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessagesWithErrors", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessagesWithErrorsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Message array reply using the shared message item type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessagesWithErrorsResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessagesWithErrorsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessages
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexMessages)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as findJobRequest, with jobId at Order 2, but answered with an array of messages
    ''' instead of one job.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessagesByJob", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessagesByJobRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: New findMessagesByJobRequest("u", "p", 12) writes username, password and jobId
        ''' 12 inside the findMessagesByJob wrapper.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened message array for one job.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessagesByJobResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessagesByJobResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessages
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexMessages)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request selecting a subject record by subjectId after the credentials.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getGajaxSubject", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getGajaxSubjectRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' subjectId is an Integer written even at 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public subjectId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal subjectId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.subjectId = subjectId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with one subject object. The same subject type is sent, not received, in the
    ''' account-creation request further down, so the two operations share that type's element
    ''' layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getGajaxSubjectResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getGajaxSubjectResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As subject
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As subject)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' One of the few requests without credentials: the body holds only vatCode, so the operation
    ''' is called with no username or password in the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getUserIdByVat", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getUserIdByVatRequest
        
        ''' <summary>
        ''' vatCode is a String sent as given; nothing here trims or validates it, and Nothing
        ''' leaves the element out entirely.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public vatCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vatCode As String)
            MyBase.New
            Me.vatCode = vatCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply with no separate found flag, so any not-found signal has to be carried in the
    ''' number itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getUserIdByVatResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getUserIdByVatResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the VAT lookup, but the single member is ptCode. The wrapper name
    ''' getUserIdByPtc and the element name ptCode are spelled differently, and each has to stay
    ''' exactly as written to match the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getUserIdByPtc", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getUserIdByPtcRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public ptCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ptCode As String)
            MyBase.New
            Me.ptCode = ptCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply; a missing element reads as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getUserIdByPtcResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getUserIdByPtcResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Account-creation request carrying two complex objects, a user record at Order 0 and a
    ''' subject record at Order 1, and no credential pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createNewDalrebexUser", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class createNewDalrebexUserRequest
        
        ''' <summary>
        ''' The user record is written as a child element named dalrebexUser, after the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dalrebexUser As dalrebexUsers
        
        ''' <summary>
        ''' The field is named subject with the same spelling as its type; in the declaration, the
        ''' name after As resolves to the type and the name before it is the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public subject As subject
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both objects are stored by reference; changing either after construction changes what is
        ''' sent.
        ''' </summary>
        Public Sub New(ByVal dalrebexUser As dalrebexUsers, ByVal subject As subject)
            MyBase.New
            Me.dalrebexUser = dalrebexUser
            Me.subject = subject
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with an Integer return, an exitCode and a status text element named errorDescription.
    ''' That spelling differs from errorDescrption in the other status-carrying replies, so shared
    ''' handling code cannot read both through one field name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createNewDalrebexUserResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class createNewDalrebexUserResponse
        
        ''' <summary>
        ''' return at Order 0 comes first, ahead of the status pair, unlike the admissibility reply
        ''' where the list comes first and the status follows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public exitCode As Integer
        
        ''' <summary>
        ''' Element name errorDescription, from the field name; a Nothing value means the element
        ''' was absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public errorDescription As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer, ByVal exitCode As Integer, ByVal errorDescription As String)
            MyBase.New
            Me.[return] = [return]
            Me.exitCode = exitCode
            Me.errorDescription = errorDescription
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-member request with username only and no password.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isUsernameAvailable", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class isUsernameAvailableRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String)
            MyBase.New
            Me.username = username
        End Sub
    End Class
    
    ''' <summary>
    ''' Boolean reply. A missing element reads as False, which cannot be told from an explicit
    ''' false.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="isUsernameAvailableResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class isUsernameAvailableResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials-only request answered with an array of fare records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFaresByUser", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getFaresByUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened fares array; each return element becomes one item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFaresByUserResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getFaresByUserResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexFares
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexFares)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with no body members: only the empty findAllMessageTypes wrapper is sent. With
    ''' nothing to fill in, the parameterless constructor is the only one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findAllMessageTypes", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findAllMessageTypesRequest
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Message-type array answering the unfiltered request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findAllMessageTypesResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findAllMessageTypesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessageTypes
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexMessageTypes)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials-carrying counterpart of the unfiltered message-type request; its reply uses the
    ''' same item type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessageTypesByUser", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessageTypesByUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened message-type array, with the same item type as findAllMessageTypesResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessageTypesByUserResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessageTypesByUserResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessageTypes
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexMessageTypes)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Manual activation request keyed only by vatCode, the same member name and type as the VAT
    ''' lookup request, and with no credentials.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="activateDalrebexAccountManually", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class activateDalrebexAccountManuallyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public vatCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal vatCode As String)
            MyBase.New
            Me.vatCode = vatCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply; its values are not interpreted here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="activateDalrebexAccountManuallyResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class activateDalrebexAccountManuallyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Five-member request: credentials, senderName, senderDescription, then jobTypeId at Order 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="saveSenderName", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class saveSenderNameRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public senderName As String
        
        ''' <summary>
        ''' senderDescription at Order 3 sits between the name and the job type id.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public senderDescription As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobTypeId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' senderName and senderDescription are adjacent String parameters and can be swapped
        ''' without a compile error.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal senderName As String, ByVal senderDescription As String, ByVal jobTypeId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.senderName = senderName
            Me.senderDescription = senderDescription
            Me.jobTypeId = jobTypeId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply to the save request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="saveSenderNameResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class saveSenderNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request selecting a sender name by senderNameId, written at Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteSenderName", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class deleteSenderNameRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public senderNameId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal senderNameId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.senderNameId = senderNameId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply; a missing element reads as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteSenderNameResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class deleteSenderNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials-only request for the caller's sender names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findSenderNamesByUser", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findSenderNamesByUserRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened sender-name array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findSenderNamesByUserResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findSenderNamesByUserResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexSenderNames
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexSenderNames)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request carrying a bank transaction object after the credentials, for the
    ''' persistBankTransactionStart operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="persistBankTransactionStart", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class persistBankTransactionStartRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' The transaction is a complex type written in place as a child element named
        ''' bankTransaction.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public bankTransaction As dalrebexBankTransactions
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal bankTransaction As dalrebexBankTransactions)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.bankTransaction = bankTransaction
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply; 0 and a missing element look the same here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="persistBankTransactionStartResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class persistBankTransactionStartResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Identical members, types and order to the start request; only the wrapper
    ''' persistBankTransactionCancel separates them, so building the wrong class puts the same
    ''' transaction data under the other operation's wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="persistBankTransactionCancel", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class persistBankTransactionCancelRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public bankTransaction As dalrebexBankTransactions
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The transaction object is stored by reference, so one object passed to both the start
        ''' and cancel constructors is the same object in both requests.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal bankTransaction As dalrebexBankTransactions)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.bankTransaction = bankTransaction
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply to the cancel request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="persistBankTransactionCancelResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class persistBankTransactionCancelResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request naming a job by jobId for the sendDelayedJob operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedJob", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendDelayedJobRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedJobResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendDelayedJobResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request naming a job by jobId for the putJobStateAsPending operation; it has the same layout
    ''' as sendDelayedJobRequest and differs only in its wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="putJobStateAsPending", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class putJobStateAsPendingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="putJobStateAsPendingResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class putJobStateAsPendingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request naming a job by jobId, answered with a single job-report object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJobReportByJob", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobReportByJobRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with one job-report object; Nothing when the element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findJobReportByJobResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findJobReportByJobResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As dalrebexJobsReport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As dalrebexJobsReport)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request selecting a single message report by messageReportId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessageReport", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessageReportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public messageReportId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal messageReportId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.messageReportId = messageReportId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with one message-report object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessageReportResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessageReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As dalrebexMessagesReport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As dalrebexMessagesReport)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request selecting by jobReportId, answered with an array of the same message-report type
    ''' that findMessageReportResponse carries singly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessageReportsByJobReport", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessageReportsByJobReportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobReportId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobReportId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobReportId = jobReportId
        End Sub
    End Class
    
    ''' <summary>
    ''' Flattened array of message reports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findMessageReportsByJobReportResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class findMessageReportsByJobReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessagesReport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As dalrebexMessagesReport)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Counting request with jobId at Order 2 and stateId at Order 3. Example: New
    ''' countMessagesByJobAndStateRequest("u", "p", 5, 2) sends jobId 5 then stateId 2; swapping the
    ''' two Integer arguments compiles and sends them reversed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="countMessagesByJobAndState", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class countMessagesByJobAndStateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public stateId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer, ByVal stateId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
            Me.stateId = stateId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer count reply; a missing element reads as 0, like an empty count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="countMessagesByJobAndStateResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class countMessagesByJobAndStateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request naming a job by jobId, answered with a single Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="countTTSProcessingMessages", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class countTTSProcessingMessagesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="countTTSProcessingMessagesResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class countTTSProcessingMessagesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request naming a job by jobId; unlike the counting requests, its reply is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retrieveTTSJobProgress", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class retrieveTTSJobProgressRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' The progress value arrives as text, so any parsing into a number is left to the caller, and
    ''' the String may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retrieveTTSJobProgressResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class retrieveTTSJobProgressResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request naming a job by jobId for the recallIncompleteMessagesByJob operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recallIncompleteMessagesByJob", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class recallIncompleteMessagesByJobRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recallIncompleteMessagesByJobResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class recallIncompleteMessagesByJobResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with five members: credentials, email, threshold and enabled. threshold is a Decimal
    ''' and enabled a Boolean, both value types, so both are always written, at 0 and False if never
    ''' set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateWarnEmail", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class updateWarnEmailRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public email As String
        
        ''' <summary>
        ''' XmlSerializer writes the Decimal with invariant culture, so 12.5D goes out as 12.5
        ''' whatever the client's regional settings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public threshold As Decimal
        
        ''' <summary>
        ''' enabled is written as true or false; building this request with the parameterless
        ''' constructor and not setting enabled sends false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public enabled As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five positional parameters; the two trailing ones have distinct types, so a swap between
        ''' them fails to compile, but username, password and email are all Strings and can be
        ''' swapped silently.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal email As String, ByVal threshold As Decimal, ByVal enabled As Boolean)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.email = email
            Me.threshold = threshold
            Me.enabled = enabled
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateWarnEmailResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class updateWarnEmailResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Credentials-only request for the getTTSStatistics operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTTSStatistics", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getTTSStatisticsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Three String members: username, password and newPassword, in Order 0 to 2. All three
    ''' constructor parameters are Strings, so passing the new password in the second slot compiles
    ''' and sends the values reversed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="changePassword", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class changePasswordRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public newPassword As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal newPassword As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.newPassword = newPassword
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply with no return member: exitCode at Order 0 and errorDescrption at Order 1, the same
    ''' status pair as the admissibility reply but without a result before it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="changePasswordResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class changePasswordResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public exitCode As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public errorDescrption As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal exitCode As Integer, ByVal errorDescrption As String)
            MyBase.New
            Me.exitCode = exitCode
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    ''' <summary>
    ''' Two-member request carrying username then password inside the login wrapper, the same layout
    ''' as the other credentials-only requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="login", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class loginRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both strings as given; Nothing for either leaves that element out of the body.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
End Namespace
