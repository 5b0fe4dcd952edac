' Holds the request and response message contracts that a WCF client exchanges with a SOAP service
' for job recall, storing and sending messages, contact handling and credit operations. Each class
' describes one wrapped SOAP body: the MessageContractAttribute names the wrapper element, and
' each public field becomes one child element whose position comes from its Order value. A caller
' fills a request through its full constructor, the channel serializes it, and the reply body is
' read back into the matching response class, which the serializer first creates through the
' parameterless constructor. No class holds shared state or logic, and every request class shown
' sends username and password as its parts with Order 0 and 1.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace ServiceReference1
    
    ''' <summary>
    ''' With IsWrapped set, the body is one element named by WrapperName in the service namespace,
    ''' holding the fields below as children. That wrapper name, not the class name, is what appears
    ''' on the wire, so renaming the class is harmless but changing WrapperName changes the message.
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' can hide the class from IntelliSense when advanced members are filtered out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recallIncompleteAndNoAnswerMessagesByJob", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class recallIncompleteAndNoAnswerMessagesByJobRequest
        
        ''' <summary>
        ''' Order 0 puts username first inside the wrapper. XmlElementAttribute is read by
        ''' XmlSerializer, and with Form Unqualified the element is written without a namespace
        ''' qualifier, so the member name username is the element name as it appears in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        ''' <summary>
        ''' A password of Nothing is left out of the body rather than sent as an empty element,
        ''' because XmlSerializer skips null string members unless they are marked nullable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' jobId is a value type, so XmlSerializer always writes it; a request built with the
        ''' parameterless constructor and never assigned sends jobId as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        ''' <summary>
        ''' Leaves username and password as Nothing and jobId as 0. A parameterless constructor is
        ''' needed so that the serializer can create an instance before filling its fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments straight into the fields with no checks, so Nothing strings
        ''' or any jobId value, including 0 or a negative number, reach the wire unchanged.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the request above; the wrapper element is the operation name with Response
    ''' appended, and it holds a single integer part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recallIncompleteAndNoAnswerMessagesByJobResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class recallIncompleteAndNoAnswerMessagesByJobResponse
        
        ''' <summary>
        ''' Brackets are needed because Return is a Visual Basic keyword; the element name on the
        ''' wire is still return. If the reply has no return element, the field keeps its default 0,
        ''' so a missing value cannot be told apart from a real 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a response be built by hand with a known value, for example as a test double,
        ''' without going through deserialization.
        ''' </summary>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same three parts in the same order as the earlier recall request; only the wrapper name
    ''' differs, so that name is the one thing in the body that tells the two requests apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recallIncompleteTTSJobsWithSMS", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class recallIncompleteTTSJobsWithSMSRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' As in the other job requests, jobId is an Integer and is always written, with 0 sent
        ''' when it was never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order username, password, jobId matches Order 0, 1 and 2, but the constructor
        ''' only assigns fields; the element order comes from the Order values, not from this
        ''' parameter list.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply for the recall request above, with the same default of 0 when the return
    ''' element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="recallIncompleteTTSJobsWithSMSResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class recallIncompleteTTSJobsWithSMSResponse
        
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
    ''' Carries the same username, password and jobId body as the two recall requests, under its own
    ''' wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="storeTTSIncompleteMessagesByJob", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class storeTTSIncompleteMessagesByJobRequest
        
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
        ''' Stores the three arguments as given; nothing here checks that jobId refers to an
        ''' existing job.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobId = jobId
        End Sub
    End Class
    
    ''' <summary>
    ''' Single integer reply for the store request; the wrapper name again follows the request name
    ''' plus Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="storeTTSIncompleteMessagesByJobResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class storeTTSIncompleteMessagesByJobResponse
        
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
    ''' The body carries username, password, jobName, every dalrebexMessages item and then jobType, in
    ''' that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendMessages", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendMessagesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' jobName is a string part at Order 2, so a Nothing value drops the element entirely while
        ''' an empty string still writes an empty jobName element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobName As String
        
        ''' <summary>
        ''' dalrebexMessages is written as one sibling element named dalrebexMessages per item, with no
        ''' wrapping array element. Nothing and an empty array both produce zero elements, so the
        ''' service receives the same body for either.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute("dalrebexMessages", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dalrebexMessages() As dalrebexMessages
        
        ''' <summary>
        ''' jobType has Order 4, so it is serialized after the last dalrebexMessages element, not next to
        ''' jobName. Order values fix the element sequence, so renumbering or inserting a member
        ''' moves elements in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array argument is stored by reference, not copied, so changing its items after
        ''' construction but before the call changes what is sent.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages() As dalrebexMessages, ByVal jobType As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobName = jobName
            Me.dalrebexMessages = dalrebexMessages
            Me.jobType = jobType
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to sendMessages with three parts in Order 0 to 2: the returned messages, then
    ''' exitCode, then errorDescrption.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendMessagesResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendMessagesResponse
        
        ''' <summary>
        ''' XmlElementAttribute with the name return writes one return element per item with no
        ''' enclosing array element, the same flat layout used for dalrebexMessages in the request;
        ''' the reply's item count is the number of return elements it contains.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexMessages
        
        ''' <summary>
        ''' exitCode is an Integer that keeps 0 when the element is missing, so a reply without
        ''' exitCode reads the same as one that sent 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public exitCode As Integer
        
        ''' <summary>
        ''' With no name given to XmlElementAttribute, the element name is the member name exactly
        ''' as spelled, so renaming this field would make the reply value no longer be read into it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public errorDescrption As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array by reference along with the two scalar values; no copy or check of the
        ''' returned messages is made.
        ''' </summary>
        Public Sub New(ByVal [return]() As dalrebexMessages, ByVal exitCode As Integer, ByVal errorDescrption As String)
            MyBase.New
            Me.[return] = [return]
            Me.exitCode = exitCode
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    ''' <summary>
    ''' Body carries the credentials and one nested contact element, in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createContact", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class createContactRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' contact is written as a nested element named contact, whose content comes from the
        ''' serialization attributes of dalrebexContacts. A contact of Nothing is left out of the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public contact As dalrebexContacts
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The contact object is stored by reference, so edits made to it before the call still
        ''' reach the serialized body.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal contact As dalrebexContacts)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.contact = contact
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply whose wrapper element is updateContactResponse; like the other integer replies
    ''' it reads 0 when return is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="updateContactResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class updateContactResponse
        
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
    ''' Asks for one contact by its integer id, sent after the credentials at Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContact", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' contactId is always written because it is an Integer, so an unset value is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public contactId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal username As String, ByVal password As String, ByVal contactId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.contactId = contactId
        End Sub
    End Class
    
    ''' <summary>
    ''' Has only the two credential parts, so its body is the getContacts wrapper with exactly two
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContacts", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactsRequest
        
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
        ''' Only fills the credentials; there is no filter or id part in this request.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply holding a list of contacts as repeated return elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getContactsResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getContactsResponse
        
        ''' <summary>
        ''' Each dalrebexContacts item becomes its own return element with no wrapper around the
        ''' list, so the array length after deserialization equals the number of return elements in
        ''' the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As dalrebexContacts
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array by reference without copying it.
        ''' </summary>
        Public Sub New(ByVal [return]() As dalrebexContacts)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same credential and contactId layout as getContact, under the deleteContact wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteContact", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class deleteContactRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public contactId As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passes contactId through unchecked, so an id of 0 is sent as is.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal contactId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.contactId = contactId
        End Sub
    End Class
    
    ''' <summary>
    ''' Integer reply for deleteContact, defaulting to 0 when the element is missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteContactResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class deleteContactResponse
        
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
    ''' Sends the credentials followed by a single string part, stringToMAC, at Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getMAC", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getMACRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' A Nothing value omits the stringToMAC element, while an empty string writes an empty
        ''' element, so the two produce different bodies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public stringToMAC As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are assigned in the same order as their Order values, 0 to 2.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal stringToMAC As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.stringToMAC = stringToMAC
        End Sub
    End Class
    
    ''' <summary>
    ''' The largest request in this set: ten string parts, Order 0 to 9, beginning with the
    ''' credentials and followed by macString and the remaining values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buyCredit", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class buyCreditRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' macString sits at Order 2, right after the credentials and before codTrans.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public macString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codTrans As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public esito As String
        
        ''' <summary>
        ''' Every part here is a String, so values such as importo are sent exactly as the caller
        ''' formats them; no numeric or date conversion happens in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public importo As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public divisa As String
        
        ''' <summary>
        ''' data and orario are plain strings too, at Order 7 and 8, so their text format is
        ''' whatever the caller supplies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=7),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public data As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=8),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public orario As String
        
        ''' <summary>
        ''' codAut is the last part at Order 9; any member added after it would need a higher Order
        ''' to keep the existing sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=9),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public codAut As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All ten parameters are String, so swapping two arguments still compiles and silently
        ''' sends values in the wrong elements; the parameter order matches Order 0 to 9 and should
        ''' be followed exactly.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal macString As String, ByVal codTrans As String, ByVal esito As String, ByVal importo As String, ByVal divisa As String, ByVal data As String, ByVal orario As String, ByVal codAut As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.macString = macString
            Me.codTrans = codTrans
            ' Each assignment copies one argument into its field with no trimming or validation,
            ' so Nothing leaves that element out of the body.
            Me.esito = esito
            Me.importo = importo
            Me.divisa = divisa
            Me.data = data
            Me.orario = orario
            Me.codAut = codAut
        End Sub
    End Class
End Namespace
