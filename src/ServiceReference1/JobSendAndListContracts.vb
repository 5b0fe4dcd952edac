' Defines the request and reply bodies that a WCF client exchanges with a job and contact-list
' service, one class per wrapped operation body. Each class is a message contract: WCF wraps its
' public fields in an element named by WrapperName under one shared wrapper namespace, and writes
' the fields as unqualified child elements in ascending Order. Every request begins with username
' at Order 0 and password at Order 1, then adds the operation's own fields. Every reply carries
' its result in a field escaped as [return]. The classes hold no shared state and call nothing;
' callers fill a request, pass it through WCF, and read fields off the reply.
Namespace ServiceReference1
    
    ''' <summary>
    ''' Carries only the two credential fields. For New("u", "p") the body is a getJobsStatus
    ''' element holding a username element with u, then a password element with p.
    ''' DebuggerStepThrough makes the debugger step over these members. EditorBrowsable Advanced
    ''' hides the type from member lists in editors that are set to hide advanced members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getJobsStatus", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getJobsStatusRequest
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        ''' <summary>
        ''' The serializer needs a public parameterless constructor to create the object before it
        ''' fills the fields from an incoming body, so removing it breaks reading this contract.
        ''' Fields created this way start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map one to one onto the fields. The element order on the wire comes from the
        ''' Order values on the fields, not from the order of the assignments below.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String)
            MyBase.New
            ' Strings are reference-free in effect because they are immutable, so later changes to
            ' the caller's variable do not reach this field.
            Me.username = username
            Me.password = password
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getJobsStatusResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class getJobsStatusResponse
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As Integer
        
        ''' <summary>
        ''' Deserialization goes through this constructor, so [return] stays Nothing until the
        ''' reply's return elements are read into it. Check it for Nothing before taking its Length.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The brackets escape the return keyword. The XmlElement name "return" makes each array
        ''' item a return element placed directly under the wrapper, so a reply with three return
        ''' elements yields an array of three Integers.
        ''' </summary>
        Public Sub New(ByVal [return]() As Integer)
            MyBase.New
            ' Only the array reference is stored, so later changes the caller makes to the same
            ' array show through this field.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkJobAdmissibility", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class checkJobAdmissibilityRequest
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobName As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute("dalrebexMessages", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dalrebexMessages() As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobType As String
        
        ''' <summary>
        ''' Leaves all five fields Nothing so the serializer can fill them. Code that builds the
        ''' body by hand this way must still set the fields in any order before sending, since Order
        ''' alone decides their place in the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the Order values 0 to 4. dalrebexMessages is an array here and is
        ''' written as repeated dalrebexMessages elements directly under the wrapper. An empty array and
        ''' Nothing both produce no such elements, so the service cannot tell them apart.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages() As ServiceReference1.dalrebexMessages, ByVal jobType As String)
            ' The five assignments below copy arguments straight into fields with no checks, so
            ' Nothing or empty strings pass through unchanged.
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobName = jobName
            ' The caller's array is kept by reference. With an array of two items the body holds
            ' two dalrebexMessages elements between jobName and jobType, in array order.
            Me.dalrebexMessages = dalrebexMessages
            ' jobType is last, at Order 4, after the repeated message elements.
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkUserCredit", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class checkUserCreditRequest
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute("dalrebexMessages", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dalrebexMessages() As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobType As String
        
        ''' <summary>
        ''' Starts with dalrebexMessages as Nothing. Until the field is set, this request carries no
        ''' message elements between password and jobType.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Unlike checkJobAdmissibilityRequest, this request has no jobName, so dalrebexMessages sits at
        ''' Order 2 and jobType at Order 3. Inserting a field here would shift those positions on
        ''' the wire.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal dalrebexMessages() As ServiceReference1.dalrebexMessages, ByVal jobType As String)
            ' Copies four arguments with no checks, matching the four fields at Order 0 to 3.
            MyBase.New
            Me.username = username
            Me.password = password
            ' With an array of one item, the body reads username, password, one dalrebexMessages
            ' element, then jobType. The same array object stays shared with the caller.
            Me.dalrebexMessages = dalrebexMessages
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkUserCreditResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class checkUserCreditResponse
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        ''' <summary>
        ''' [return] is a Boolean, so an instance made here holds False. A reply that lacks a return
        ''' element therefore also reads as False, and a caller cannot tell it from a reply that
        ''' states False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply with a known result, which suits tests that stand in for the service. The
        ''' value is written as one return element at Order 0.
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            ' A Boolean is copied by value, so nothing is shared with the caller.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkSingleMessageUserCredit", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class checkSingleMessageUserCreditRequest
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dalrebexMessages As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobType As String
        
        ''' <summary>
        ''' Leaves the single dalrebexMessages field Nothing. Deserialization creates it here and
        ''' then reads the fields in Order 0 to 3.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload takes a single dalrebexMessages object, not an array, so it is written as one
        ''' element. The array form of the credit check is checkUserCreditRequest.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal dalrebexMessages As ServiceReference1.dalrebexMessages, ByVal jobType As String)
            ' The four arguments go into the four fields as given, without validation.
            MyBase.New
            Me.username = username
            Me.password = password
            ' Only one object reference is stored. Checking several items through this contract
            ' therefore takes one request per item.
            Me.dalrebexMessages = dalrebexMessages
            ' jobType follows the single message element at Order 3.
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="checkSingleMessageUserCreditResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class checkSingleMessageUserCreditResponse
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Boolean
        
        ''' <summary>
        ''' As in checkUserCreditResponse, [return] starts as False. A missing return element leaves
        ''' it False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single Boolean result written at Order 0 under
        ''' checkSingleMessageUserCreditResponse.
        ''' </summary>
        Public Sub New(ByVal [return] As Boolean)
            MyBase.New
            ' The value is copied into the field, so later changes to the argument do not reach
            ' this instance.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedMessages", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendDelayedMessagesRequest
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobName As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute("dalrebexMessages", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dalrebexMessages() As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobType As String
        
        ''' <summary>
        ''' The serializer creates the request here and leaves username, password, jobName, the
        ''' message array and jobType as Nothing until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same layout as checkJobAdmissibilityRequest, with Order 0 to 4. dalrebexMessages is an array
        ''' written as repeated elements, and an empty array sends none of them.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages() As ServiceReference1.dalrebexMessages, ByVal jobType As String)
            ' Field assignment below follows Order 0 to 4, but only the Order values fix the
            ' layout on the wire.
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobName = jobName
            ' The array is shared with the caller by reference. Three items become three
            ' dalrebexMessages elements between jobName and jobType.
            Me.dalrebexMessages = dalrebexMessages
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedMessagesResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendDelayedMessagesResponse
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public exitCode As Integer
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public errorDescrption As String
        
        ''' <summary>
        ''' After deserialization through this constructor, exitCode stays 0 and the array and
        ''' errorDescrption stay Nothing for any part that is missing from the reply. A 0 exitCode
        ''' therefore cannot show on its own whether the reply carried the element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The reply has three parts in Order: the return array of dalrebexMessages, then exitCode, then
        ''' errorDescrption. The field name errorDescrption is also the XML element name, so it has
        ''' to stay spelled this way to match the reply. exitCode is a non-nullable Integer, so a
        ''' reply without it reads as 0. Read exitCode and errorDescrption as well as the array,
        ''' because the array alone does not carry them.
        ''' </summary>
        Public Sub New(ByVal [return]() As ServiceReference1.dalrebexMessages, ByVal exitCode As Integer, ByVal errorDescrption As String)
            ' Builds a full reply, for example New(items, 0, Nothing) for a result array with
            ' exitCode 0 and no description. The three values are written in Order 0, 1, 2.
            MyBase.New
            ' Each array item is written as its own return element, and the reference is kept, not
            ' copied.
            Me.[return] = [return]
            ' exitCode is an Integer copied by value.
            Me.exitCode = exitCode
            ' errorDescrption may be Nothing, and the constructor does not check it.
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendMessagesToContactsIds", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendMessagesToContactsIdsRequest
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobName As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dalrebexMessages As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobType As String
        
        ''' <summary>
        ''' Leaves every field Nothing, including the single dalrebexMessages object, so the
        ''' serializer can fill them from a body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' sendMessagesToContactsIds takes one dalrebexMessages object, not an array, unlike
        ''' sendDelayedMessages. The argument order matches Order 0 to 4.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As ServiceReference1.dalrebexMessages, ByVal jobType As String)
            ' The five arguments below are copied as given, with no validation.
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobName = jobName
            ' One object is stored by reference. Changes the caller makes to that object before
            ' the message is written will be sent.
            Me.dalrebexMessages = dalrebexMessages
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendMessagesToListsIds", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendMessagesToListsIdsRequest
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobName As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dalrebexMessages As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobType As String
        
        ''' <summary>
        ''' Same field set and Order 0 to 4 as sendMessagesToContactsIdsRequest. Only the wrapper
        ''' element name, sendMessagesToListsIds, differs. Fields start as Nothing here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the credentials, jobName, one dalrebexMessages object and jobType into the fields
        ''' in Order 0 to 4. The message is a single object, not an array, so the body holds exactly
        ''' one dalrebexMessages element when the field is set.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As ServiceReference1.dalrebexMessages, ByVal jobType As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobName = jobName
            ' The object reference is shared with the caller, not cloned.
            Me.dalrebexMessages = dalrebexMessages
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendMessagesToListsIdsResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendMessagesToListsIdsResponse
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public exitCode As Integer
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public errorDescrption As String
        
        ''' <summary>
        ''' Same three-part shape as sendDelayedMessagesResponse, under the
        ''' sendMessagesToListsIdsResponse wrapper. An instance made here has exitCode 0 and the
        ''' array and errorDescrption as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the result array, exitCode and errorDescrption in Order 0 to 2. Read all three,
        ''' since the array alone does not carry the code or the description.
        ''' </summary>
        Public Sub New(ByVal [return]() As ServiceReference1.dalrebexMessages, ByVal exitCode As Integer, ByVal errorDescrption As String)
            MyBase.New
            ' Two items in the array become two return elements ahead of exitCode.
            Me.[return] = [return]
            Me.exitCode = exitCode
            ' The errorDescrption element name must match the reply, so this field name is kept as
            ' it is.
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedMessagesToListsIds", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendDelayedMessagesToListsIdsRequest
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobName As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dalrebexMessages As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public jobType As String
        
        ''' <summary>
        ''' Same fields as sendMessagesToListsIdsRequest, under the sendDelayedMessagesToListsIds
        ''' wrapper. Everything starts as Nothing until it is set or read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five arguments go into fields in Order 0 to 4. dalrebexMessages is one object here,
        ''' unlike the array in sendDelayedMessagesRequest, so a caller switching between the two
        ''' delayed operations must change the argument type.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As ServiceReference1.dalrebexMessages, ByVal jobType As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobName = jobName
            ' Stored by reference, so the caller's later edits to the object are what gets sent.
            Me.dalrebexMessages = dalrebexMessages
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedMessagesToListsIdsResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class sendDelayedMessagesToListsIdsResponse
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As ServiceReference1.dalrebexMessages
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public exitCode As Integer
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public errorDescrption As String
        
        ''' <summary>
        ''' Starts with exitCode 0 and Nothing for the array and errorDescrption. A reply missing
        ''' exitCode leaves it 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same layout as the other list and delayed replies: return items at Order 0, exitCode at
        ''' Order 1, errorDescrption at Order 2.
        ''' </summary>
        Public Sub New(ByVal [return]() As ServiceReference1.dalrebexMessages, ByVal exitCode As Integer, ByVal errorDescrption As String)
            MyBase.New
            ' Each item becomes one return element, and the array is kept by reference.
            Me.[return] = [return]
            Me.exitCode = exitCode
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createContactsList", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class createContactsListRequest
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public username As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public password As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listName As String
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public listDescription As String
        
        ''' <summary>
        ''' Leaves the four fields Nothing. This request carries no message data, only the
        ''' credentials at Order 0 and 1, listName at Order 2 and listDescription at Order 3.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For New("u", "p", "n", "d") the body is a createContactsList element holding username,
        ''' password, listName and listDescription, in that order, with those four values.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal listName As String, ByVal listDescription As String)
            MyBase.New
            Me.username = username
            Me.password = password
            ' listName and listDescription are plain strings with no length or content checks
            ' here, so empty or Nothing values are passed through unchanged.
            Me.listName = listName
            Me.listDescription = listDescription
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="createContactsListResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class createContactsListResponse
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        ''' <summary>
        ''' [return] is an Integer, so an instance made here, or a reply with no return element,
        ''' reads as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single Integer result written as one return element at Order 0 under
        ''' createContactsListResponse.
        ''' </summary>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            ' Copied by value, with no range check.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<summary>
    '''Clase que representa el cuerpo del mensaje para WCF
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteContactsListResponse", WrapperNamespace:="http://workers.dalrebexWebService.dorteria.it/", IsWrapped:=true)>  _
    Public Class deleteContactsListResponse
        
        '''<summary>
        '''Payload del mensaje
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Integer
        
        ''' <summary>
        ''' Like createContactsListResponse, [return] starts at 0 and stays 0 when the reply lacks a
        ''' return element, so 0 alone cannot show whether the element was there.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds one Integer result, written as a return element at Order 0 under the
        ''' deleteContactsListResponse wrapper.
        ''' </summary>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            ' The value is copied in as given, with no range check.
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
