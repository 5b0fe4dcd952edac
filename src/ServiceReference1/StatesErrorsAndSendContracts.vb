' Defines the XML data types for message states, message errors and job states, and the wrapped
' request and response message contracts for the service's send, contact-list association,
' job-count and carrier-minutes operations. Each of the three data classes holds a description, a
' shortDescription and an integer id with a companion Specified flag, and every setter raises
' PropertyChanged so bound views refresh. Every request class carries username and password as
' body parts 0 and 1, followed by the operation's own arguments in a fixed Order. The three send
' responses return an array of dalrebexMessages with exitCode and errorDescrption, and the other
' responses carry only a return value. A caller fills a request through its full constructor or
' its public fields, and the message is sent with its body inside an element named by WrapperName;
' the reply is read back into the matching response class.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace ServiceReference1
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.vendor.example/")>  _
    Partial Public Class dalrebexMessageStates
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' dalrebexMessageStates holds one state record. XmlSerializer reads and writes through the
        ''' public properties rather than these fields, so each element read from a reply passes
        ''' through a setter and raises PropertyChanged for that property.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Defaults to 0, and 0 is also a value a reply could carry, so only
        ''' messageStateIdFieldSpecified tells an absent element from a real 0.
        ''' </summary>
        Private messageStateIdField As Integer
        
        ''' <summary>
        ''' This follows XmlSerializer's Specified pattern. The Boolean paired by name with
        ''' messageStateId decides whether that element is written. With messageStateId = 5 and the
        ''' flag False, no messageStateId element appears at all; with the flag True, the element is
        ''' written with 5. On reading, a present element sets the flag to True.
        ''' </summary>
        Private messageStateIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string left as Nothing is left out of the XML instead of being written as an empty
        ''' element, so Nothing and "" are not the same on the wire.
        ''' </summary>
        Private shortDescriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                ' The value is stored before the event is raised, with no comparison against the
                ' old value, so assigning the same string again still raises PropertyChanged.
                Me.descriptionField = value
                ' The name passed must match the property name exactly. Nothing checks this string
                ' at compile time, and a binding on description would stop refreshing if the two
                ' drifted apart.
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property messageStateId() As Integer
            Get
                ' Order 0, 1 and 2 on description, messageStateId and shortDescription fix the
                ' element sequence. XmlSerializer rejects a type where only some serialized
                ' members set Order, so the XmlIgnore flag is the only property here without one.
                Return Me.messageStateIdField
            End Get
            Set
                ' Setting the id leaves messageStateIdSpecified unchanged. A caller who wants the
                ' id written must also set that flag to True, and the two can be set in either
                ' order.
                Me.messageStateIdField = value
                Me.RaisePropertyChanged("messageStateId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageStateIdSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer only consults it
                ' through the name pairing with messageStateId.
                Return Me.messageStateIdFieldSpecified
            End Get
            Set
                Me.messageStateIdFieldSpecified = value
                ' The flag raises its own notification, so a view bound to it sees the change when
                ' reading a reply marks the id as present.
                Me.RaisePropertyChanged("messageStateIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property shortDescription() As String
            Get
                Return Me.shortDescriptionField
            End Get
            Set
                Me.shortDescriptionField = value
                Me.RaisePropertyChanged("shortDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads. While attached, that delegate keeps each subscriber
        ''' reachable for as long as this object lives.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this after storing its field, so a handler that reads the property
        ''' back gets the new value. It is Protected, so other partial parts or subclasses can raise
        ''' notifications as well.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the hidden field once into a local makes the Nothing test and the invoke use
            ' the same delegate, even if the last handler is removed on another thread between
            ' them.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The local is Nothing whenever no handler is attached, for example while a reply is
            ' still being read before any binding exists, and then no event args are allocated.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread with Me as sender, and the
                ' setter does not return until all of them finish.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.vendor.example/")>  _
    Partial Public Class dalrebexMessageErrors
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' dalrebexMessageErrors has the same shape as the state classes plus a serverError flag,
        ''' so its elements run description, errorId, serverError and shortDescription at Order 0 to
        ''' 3.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' As with the state ids, 0 is both the default and a possible value, and
        ''' errorIdFieldSpecified is what separates the two.
        ''' </summary>
        Private errorIdField As Integer
        
        ''' <summary>
        ''' Paired with errorId by the Specified naming rule. Leaving it False keeps errorId out of
        ''' the XML whatever its value, and reading an errorId element sets it to True.
        ''' </summary>
        Private errorIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' There is no Specified companion here, so serverError is always written, as False when
        ''' never set. A reply without the element leaves it False, which looks the same as an
        ''' explicit False.
        ''' </summary>
        Private serverErrorField As Boolean
        
        ''' <summary>
        ''' shortDescription sits at Order 3 here, not 2 as in the other two data classes, because
        ''' serverError takes Order 2.
        ''' </summary>
        Private shortDescriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                ' Raised after the field is stored; as in every setter of this file, an equal
                ' value still raises the event.
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property errorId() As Integer
            Get
                Return Me.errorIdField
            End Get
            Set
                ' Assigning errorId does not set errorIdSpecified, so the id is written only after
                ' that flag is set as well.
                Me.errorIdField = value
                Me.RaisePropertyChanged("errorId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property errorIdSpecified() As Boolean
            Get
                Return Me.errorIdFieldSpecified
            End Get
            Set
                Me.errorIdFieldSpecified = value
                ' The flag raises its own notification, separate from the one for errorId.
                Me.RaisePropertyChanged("errorIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property serverError() As Boolean
            Get
                Return Me.serverErrorField
            End Get
            Set
                ' A plain Boolean with no Specified flag, so nothing records whether this value
                ' came from XML or is the default.
                Me.serverErrorField = value
                Me.RaisePropertyChanged("serverError")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property shortDescription() As String
            Get
                Return Me.shortDescriptionField
            End Get
            Set
                Me.shortDescriptionField = value
                ' The name string must match the property name exactly for bindings on
                ' shortDescription to refresh.
                Me.RaisePropertyChanged("shortDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged in the same way as the other two data classes;
        ''' RaisePropertyChanged reads its hidden backing field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is copied before the test for the same reason as in dalrebexMessageStates.
            ' The call must not race with a handler being removed.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' If a handler throws, the exception reaches whoever called the setter, and the
                ' field has already been changed by then.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.vendor.example/")>  _
    Partial Public Class dalrebexJobStates
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' dalrebexJobStates has the same layout and Order as dalrebexMessageStates, with
        ''' jobStateId in place of messageStateId.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Defaults to 0; jobStateIdFieldSpecified is what shows whether a reply actually carried
        ''' an id.
        ''' </summary>
        Private jobStateIdField As Integer
        
        ''' <summary>
        ''' Paired with jobStateId by name: while it is False, jobStateId is not written, and
        ''' reading a jobStateId element sets it to True.
        ''' </summary>
        Private jobStateIdFieldSpecified As Boolean
        
        Private shortDescriptionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                ' Stored before the notification, so handlers see the new description.
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property jobStateId() As Integer
            Get
                Return Me.jobStateIdField
            End Get
            Set
                ' Writing the id does not set jobStateIdSpecified; both must be set for the id to
                ' be serialized.
                Me.jobStateIdField = value
                Me.RaisePropertyChanged("jobStateId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property jobStateIdSpecified() As Boolean
            Get
                Return Me.jobStateIdFieldSpecified
            End Get
            Set
                ' XmlIgnore on the property keeps this flag out of the XML; it only controls
                ' whether jobStateId is emitted.
                Me.jobStateIdFieldSpecified = value
                Me.RaisePropertyChanged("jobStateIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property shortDescription() As String
            Get
                Return Me.shortDescriptionField
            End Get
            Set
                ' A Nothing shortDescription is left out of the XML rather than written empty.
                Me.shortDescriptionField = value
                Me.RaisePropertyChanged("shortDescription")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers stay reachable through this event's delegate for as long as the job state
        ''' object lives.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied once, so the test and the call below use the same handler
            ' list.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Runs each handler synchronously with Me as sender before the setter returns.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendMessageToPhoneNumbers", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class sendMessageToPhoneNumbersRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public username As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public password As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public jobName As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=3)>  _
        Public dalrebexMessages As dalrebexMessages
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=4)>  _
        Public jobType As String
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless form leaves every field Nothing, so a caller can fill the public
            ' fields one by one; any string or object left Nothing is omitted from the body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As dalrebexMessages, ByVal jobType As String)
            ' The body is wrapped in a sendMessageToPhoneNumbers element holding username,
            ' password, jobName, dalrebexMessages and jobType in Order 0 to 4. Field names are the
            ' element names on the wire, so renaming a field changes the request.
            MyBase.New
            ' The parameters have the same names as the fields, so Me. is what makes this assign
            ' to the field; without it the parameter would be assigned to itself and the field
            ' would stay Nothing.
            Me.username = username
            Me.password = password
            Me.jobName = jobName
            ' The dalrebexMessages object is stored by reference. Changes made to it after construction
            ' but before the call are what gets sent.
            Me.dalrebexMessages = dalrebexMessages
            ' jobType goes last at Order 4, after dalrebexMessages, even though it is listed
            ' beside jobName in meaning.
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendMessageToPhoneNumbersResponse", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class sendMessageToPhoneNumbersResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public [return]() As dalrebexMessages
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public exitCode As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public errorDescrption As String
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless form lets a reply be read into a fresh instance, whose fields are
            ' then set from the elements found.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As dalrebexMessages(), ByVal exitCode As Integer, ByVal errorDescrption As String)
            ' The brackets in [return] escape the Return keyword. The XmlElement attribute names
            ' the element "return", and because the member is an array, each item arrives as its
            ' own return element with no outer list element.
            MyBase.New
            Me.[return] = [return]
            ' exitCode is a plain Integer, so a reply without that element leaves it at 0, which
            ' looks the same as a real 0.
            Me.exitCode = exitCode
            ' errorDescrption is spelled as the element name used in the body, so renaming the
            ' field changes which element is read.
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedMessageToPhoneNumbers", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class sendDelayedMessageToPhoneNumbersRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public username As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public password As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public jobName As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=3)>  _
        Public dalrebexMessages As dalrebexMessages
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=4)>  _
        Public jobType As String
        
        '''<remarks/>
        Public Sub New()
            ' Same starting state as the immediate send request: every field Nothing until set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As dalrebexMessages, ByVal jobType As String)
            ' The body differs from sendMessageToPhoneNumbersRequest only in its wrapper name; no
            ' field here holds a time of its own.
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobName = jobName
            ' The parameter is stored as given, so the request refers to the same dalrebexMessages
            ' object the caller passed in.
            Me.dalrebexMessages = dalrebexMessages
            ' Order 4 keeps jobType after dalrebexMessages, matching the immediate send request
            ' part for part.
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedMessageToPhoneNumbersResponse", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class sendDelayedMessageToPhoneNumbersResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public [return]() As dalrebexMessages
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public exitCode As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public errorDescrption As String
        
        '''<remarks/>
        Public Sub New()
            ' Used when reading the reply; the fields are filled afterwards from the matching
            ' elements.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As dalrebexMessages(), ByVal exitCode As Integer, ByVal errorDescrption As String)
            MyBase.New
            ' Each array item maps to one return element, in array order.
            Me.[return] = [return]
            ' 0 when the reply has no exitCode element.
            Me.exitCode = exitCode
            ' Same spelling as in the other two send responses, since it is the element name.
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedMessagesToContactsIds", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class sendDelayedMessagesToContactsIdsRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public username As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public password As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public jobName As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=3)>  _
        Public dalrebexMessages As dalrebexMessages
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=4)>  _
        Public jobType As String
        
        '''<remarks/>
        Public Sub New()
            ' Leaves every field Nothing; the credentials and job fields must be set before the
            ' request is sent.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As dalrebexMessages, ByVal jobType As String)
            ' This carries the same five fields as the phone-number requests. There is no separate
            ' field for contact ids, only jobName, dalrebexMessages and jobType beside the credentials.
            MyBase.New
            Me.username = username
            Me.password = password
            Me.jobName = jobName
            ' The same dalrebexMessages parameter type as the phone-number sends, placed at Order
            ' 3.
            Me.dalrebexMessages = dalrebexMessages
            Me.jobType = jobType
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sendDelayedMessagesToContactsIdsResponse", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class sendDelayedMessagesToContactsIdsResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public [return]() As dalrebexMessages
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public exitCode As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public errorDescrption As String
        
        '''<remarks/>
        Public Sub New()
            ' Lets a reply be read into a fresh instance before its fields are filled.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As dalrebexMessages(), ByVal exitCode As Integer, ByVal errorDescrption As String)
            MyBase.New
            ' Holds the returned messages as an array with one element per return entry, the same
            ' layout as the other send responses.
            Me.[return] = [return]
            Me.exitCode = exitCode
            ' errorDescrption is the element name, spelled the same way in all three send
            ' responses.
            Me.errorDescrption = errorDescrption
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associateContactToContactsList", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class associateContactToContactsListRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public username As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public password As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public contactId As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=3)>  _
        Public contactsListId As Integer
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless form leaves contactId and contactsListId at 0, and both Integers
            ' are always written, so an unset id is sent as 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal contactId As Integer, ByVal contactsListId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            ' contactId is a single Integer at Order 2; associateContactsToContactsListRequest
            ' takes an array in the same position.
            Me.contactId = contactId
            ' Order 3 puts the list id after the contact id in the wrapped body.
            Me.contactsListId = contactsListId
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associateContactToContactsListResponse", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class associateContactToContactsListResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public [return] As Integer
        
        '''<remarks/>
        Public Sub New()
            ' The reply is read into this empty instance, and the return element fills the field.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            ' A single Integer named return on the wire. Without a Specified flag, a missing
            ' element reads as 0.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associateContactsToContactsList", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class associateContactsToContactsListRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public username As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public password As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("contactsIds", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public contactsIds() As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=3)>  _
        Public contactsListId As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Leaves contactsIds Nothing, which writes no contactsIds element at all.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal contactsIds() As Integer, ByVal contactsListId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            ' Arrays are reference types, so the request holds the caller's array. Elements
            ' changed before sending are sent with their new values. With {4, 9} the body carries
            ' two contactsIds elements, 4 then 9, followed by contactsListId.
            Me.contactsIds = contactsIds
            ' Always written, as 0 if never set, after all the contactsIds elements.
            Me.contactsListId = contactsListId
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="associateContactsToContactsListResponse", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class associateContactsToContactsListResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public [return] As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Used when reading the reply before return is set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            ' The Integer is stored as returned; a missing return element leaves it at 0.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findAllJobsMessagesCountByUser", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class findAllJobsMessagesCountByUserRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public username As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public password As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("jobsList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public jobsList() As dalrebexJobs
        
        '''<remarks/>
        Public Sub New()
            ' Leaves jobsList Nothing, so the body carries only the credentials until it is set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal jobsList() As dalrebexJobs)
            ' Each dalrebexJobs item becomes its own jobsList element. Nothing or an empty array sends
            ' no job at all.
            MyBase.New
            Me.username = username
            Me.password = password
            ' The array is held by reference, so edits made to its items before the call are what
            ' gets sent.
            Me.jobsList = jobsList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="findAllJobsMessagesCountByUserResponse", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class findAllJobsMessagesCountByUserResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public [return]() As jobsMessagesCountBean
        
        '''<remarks/>
        Public Sub New()
            ' The reply is read into this instance and the return elements fill the array.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As jobsMessagesCountBean)
            MyBase.New
            ' Each jobsMessagesCountBean comes from one return element, in the order the elements
            ' appear in the reply.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTTSGivingUpMinutesByCarrier", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class getTTSGivingUpMinutesByCarrierRequest
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public username As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=1)>  _
        Public password As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=2)>  _
        Public carrierId As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Leaves carrierId at 0, and an Integer is always written, so an unset carrier is sent
            ' as 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal carrierId As Integer)
            MyBase.New
            Me.username = username
            Me.password = password
            ' carrierId is the only argument beside the credentials, at Order 2.
            Me.carrierId = carrierId
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getTTSGivingUpMinutesByCarrierResponse", WrapperNamespace:="http://workers.dalrebexWebService.vendor.example/", IsWrapped:=true)>  _
    Partial Public Class getTTSGivingUpMinutesByCarrierResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://workers.dalrebexWebService.vendor.example/", Order:=0)>  _
        Public [return] As Integer
        
        '''<remarks/>
        Public Sub New()
            ' Used when reading the reply before the return value is set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As Integer)
            MyBase.New
            ' One Integer under the element name return; a reply without it leaves the value at 0.
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
