' Defines three XML data contracts for the messaging web service: a message, the job it belongs
' to, and the carrier that job uses. They are nested, so a message's jobFk holds a whole
' dalrebexJobs, whose dalrebexCarriers holds a whole dalrebexCarriers. XmlSerializer reads and
' writes them through their public properties, naming each element after its property and ordering
' elements by Order. Value members paired with a Specified flag go out only when the flag is True,
' and reading sets the flag when the element is present. Every setter, flags included, raises
' PropertyChanged with its own property name.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' The namespace names the schema type only; because each element below is Unqualified,
    ''' children such as messageId are written with no namespace. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexMessages
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds 0 until set, and even a set value is left out of the XML unless
        ''' activityExtIdSpecified is True.
        ''' </summary>
        Private activityExtIdField As Integer
        
        ''' <summary>
        ''' XmlSerializer finds this flag by the member name plus Specified: it writes activityExtId
        ''' only when the flag is True, and sets the flag to True when the element is read, so after
        ''' deserializing, False means the service sent no value.
        ''' </summary>
        Private activityExtIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings need no flag: Nothing is left out of the XML, while an empty string is written
        ''' as an empty bccReceivers element.
        ''' </summary>
        Private bccReceiversField As String
        
        ''' <summary>
        ''' Without billedSpecified the service could not tell an unset billed from an explicit
        ''' False, since both hold False here.
        ''' </summary>
        Private billedField As Boolean
        
        Private billedFieldSpecified As Boolean
        
        ''' <summary>
        ''' The element name on the wire is the property name as it stands, ccRceivers, so renaming
        ''' the property changes what the service receives.
        ''' </summary>
        Private ccRceiversField As String
        
        Private errorDetailsField As String
        
        ''' <summary>
        ''' Sent as it is when not Nothing; dalrebexJobs has its own externalCode, and the two are
        ''' serialized independently.
        ''' </summary>
        Private externalCodeField As String
        
        ''' <summary>
        ''' Example: invoiceId = 7 with invoiceIdSpecified still False writes no invoiceId element
        ''' at all, so set both.
        ''' </summary>
        Private invoiceIdField As Integer
        
        Private invoiceIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Fk members carry whole nested objects, not ids. XmlSerializer keeps no object
        ''' references, so a dalrebexUsers shared by the message and its job is written out twice, and a
        ''' reference cycle makes serialization fail.
        ''' </summary>
        Private jobFkField As dalrebexJobs
        
        ''' <summary>
        ''' Written as one messageErrorFk element holding the whole nested object when not Nothing,
        ''' and omitted when Nothing.
        ''' </summary>
        Private messageErrorFkField As dalrebexMessageErrors
        
        ''' <summary>
        ''' The same pairing applies: a new message with messageId 0 and messageIdSpecified False is
        ''' sent without any messageId element.
        ''' </summary>
        Private messageIdField As Integer
        
        Private messageIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested state object, sent whole under messageStateFk and omitted when Nothing.
        ''' </summary>
        Private messageStateFkField As dalrebexMessageStates
        
        ''' <summary>
        ''' The message body is one string; the serializer escapes characters such as &lt; and &amp;
        ''' when writing it.
        ''' </summary>
        Private messageTextField As String
        
        ''' <summary>
        ''' Another Boolean with a flag: receipt = True with receiptSpecified False sends nothing
        ''' for receipt.
        ''' </summary>
        Private receiptField As Boolean
        
        Private receiptFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent as one string; nothing here splits or checks it when it lists several receivers.
        ''' </summary>
        Private receiversField As String
        
        ''' <summary>
        ''' Kept as a string rather than a Date, so its text passes through the serializer without
        ''' any date parsing or formatting.
        ''' </summary>
        Private scheduleField As String
        
        ''' <summary>
        ''' Sender text as sent; nothing here checks it against userFk.
        ''' </summary>
        Private senderField As String
        
        ''' <summary>
        ''' A whole number with a flag: reading an element such as sendingAttempts 3 stores 3 here
        ''' and sets sendingAttemptsSpecified to True.
        ''' </summary>
        Private sendingAttemptsField As Integer
        
        Private sendingAttemptsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as xs:dateTime, and the value's Kind decides the suffix: a Utc time ends in Z, a
        ''' Local time carries its offset, and an Unspecified one carries neither.
        ''' </summary>
        Private sendingTimeField As Date
        
        Private sendingTimeFieldSpecified As Boolean
        
        Private userFkField As dalrebexUsers
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property activityExtId() As Integer
            Get
                Return Me.activityExtIdField
            End Get
            Set
                ' The field is stored before the event is raised, so a PropertyChanged handler
                ' that reads activityExtId already sees the new value.
                Me.activityExtIdField = value
                ' There is no equality check, so assigning the value the property already holds
                ' still raises PropertyChanged.
                Me.RaisePropertyChanged("activityExtId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property activityExtIdSpecified() As Boolean
            Get
                Return Me.activityExtIdFieldSpecified
            End Get
            Set
                Me.activityExtIdFieldSpecified = value
                ' A flag change raises its own notification, separate from the value's, so code
                ' bound to both sees two events when it sets both.
                Me.RaisePropertyChanged("activityExtIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property bccReceivers() As String
            Get
                Return Me.bccReceiversField
            End Get
            Set
                Me.bccReceiversField = value
                Me.RaisePropertyChanged("bccReceivers")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property billed() As Boolean
            Get
                ' Getters only read the field; nothing is computed or validated on the way out.
                Return Me.billedField
            End Get
            Set
                Me.billedField = value
                Me.RaisePropertyChanged("billed")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property billedSpecified() As Boolean
            Get
                Return Me.billedFieldSpecified
            End Get
            Set
                Me.billedFieldSpecified = value
                Me.RaisePropertyChanged("billedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ccRceivers() As String
            Get
                Return Me.ccRceiversField
            End Get
            Set
                Me.ccRceiversField = value
                Me.RaisePropertyChanged("ccRceivers")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property errorDetails() As String
            Get
                Return Me.errorDetailsField
            End Get
            Set
                Me.errorDetailsField = value
                Me.RaisePropertyChanged("errorDetails")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property externalCode() As String
            Get
                Return Me.externalCodeField
            End Get
            Set
                Me.externalCodeField = value
                Me.RaisePropertyChanged("externalCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property invoiceId() As Integer
            Get
                Return Me.invoiceIdField
            End Get
            Set
                Me.invoiceIdField = value
                Me.RaisePropertyChanged("invoiceId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property invoiceIdSpecified() As Boolean
            Get
                Return Me.invoiceIdFieldSpecified
            End Get
            Set
                Me.invoiceIdFieldSpecified = value
                Me.RaisePropertyChanged("invoiceIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property jobFk() As dalrebexJobs
            Get
                Return Me.jobFkField
            End Get
            Set
                ' Replaces the whole nested job; later edits made inside that job raise the job's
                ' own PropertyChanged, not this message's jobFk notification.
                Me.jobFkField = value
                Me.RaisePropertyChanged("jobFk")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property messageErrorFk() As dalrebexMessageErrors
            Get
                Return Me.messageErrorFkField
            End Get
            Set
                Me.messageErrorFkField = value
                Me.RaisePropertyChanged("messageErrorFk")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property messageId() As Integer
            Get
                Return Me.messageIdField
            End Get
            Set
                ' The string passed must equal the property name exactly, or bound controls
                ' listening for messageId would not refresh.
                Me.messageIdField = value
                Me.RaisePropertyChanged("messageId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageIdSpecified() As Boolean
            Get
                Return Me.messageIdFieldSpecified
            End Get
            Set
                Me.messageIdFieldSpecified = value
                Me.RaisePropertyChanged("messageIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property messageStateFk() As dalrebexMessageStates
            Get
                Return Me.messageStateFkField
            End Get
            Set
                Me.messageStateFkField = value
                Me.RaisePropertyChanged("messageStateFk")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property messageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
                Me.RaisePropertyChanged("messageText")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property receipt() As Boolean
            Get
                Return Me.receiptField
            End Get
            Set
                Me.receiptField = value
                Me.RaisePropertyChanged("receipt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property receiptSpecified() As Boolean
            Get
                Return Me.receiptFieldSpecified
            End Get
            Set
                Me.receiptFieldSpecified = value
                Me.RaisePropertyChanged("receiptSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property receivers() As String
            Get
                Return Me.receiversField
            End Get
            Set
                Me.receiversField = value
                Me.RaisePropertyChanged("receivers")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property schedule() As String
            Get
                Return Me.scheduleField
            End Get
            Set
                Me.scheduleField = value
                Me.RaisePropertyChanged("schedule")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property sender() As String
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
                Me.RaisePropertyChanged("sender")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property sendingAttempts() As Integer
            Get
                Return Me.sendingAttemptsField
            End Get
            Set
                Me.sendingAttemptsField = value
                Me.RaisePropertyChanged("sendingAttempts")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sendingAttemptsSpecified() As Boolean
            Get
                Return Me.sendingAttemptsFieldSpecified
            End Get
            Set
                Me.sendingAttemptsFieldSpecified = value
                Me.RaisePropertyChanged("sendingAttemptsSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property sendingTime() As Date
            Get
                Return Me.sendingTimeField
            End Get
            Set
                ' Setting sendingTime does not touch sendingTimeSpecified, so a time assigned here
                ' is sent only after the flag is also set to True.
                Me.sendingTimeField = value
                Me.RaisePropertyChanged("sendingTime")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sendingTimeSpecified() As Boolean
            Get
                Return Me.sendingTimeFieldSpecified
            End Get
            Set
                Me.sendingTimeFieldSpecified = value
                Me.RaisePropertyChanged("sendingTimeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property userFk() As dalrebexUsers
            Get
                ' userFk is Order 18, the last element; a member added to this class needs an
                ' Order too, since XmlSerializer rejects a class in which only some elements carry
                ' one.
                Return Me.userFkField
            End Get
            Set
                Me.userFkField = value
                Me.RaisePropertyChanged("userFk")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscriber, RaiseEvent does nothing, so the setters cost little when nothing is
        ''' bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously on the thread that sets the property, including XmlSerializer's
            ' thread while it fills a new object from XML.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class dalrebexJobs
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Data contract for one job, following the same serializer rules as dalrebexMessages: value
        ''' members need their Specified flag, nested objects are written in full, and element order
        ''' follows Order.
        ''' </summary>
        Private activityExternalIdField As String
        
        Private activityNameField As String
        
        ''' <summary>
        ''' Holds Date's default of midnight on 1 January 0001 until set, which is why
        ''' creationDateSpecified decides whether it is sent.
        ''' </summary>
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as text, so no numeric meaning is applied to it here.
        ''' </summary>
        Private exitCodeField As String
        
        Private externalCodeField As String
        
        ''' <summary>
        ''' The job key: with jobIdSpecified False, the job goes out with no jobId element.
        ''' </summary>
        Private jobIdField As Integer
        
        Private jobIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The element is named dalrebexCarriers because element names follow property names, even
        ''' though the property shares its name with its type.
        ''' </summary>
        Private dalrebexCarriersField As dalrebexCarriers
        
        ''' <summary>
        ''' Unlike the Integers around it, processedMessages has no Specified flag, so it is always
        ''' written, for example as processedMessages 0 for a new job.
        ''' </summary>
        Private processedMessagesField As Integer
        
        Private processingAttemptsField As Integer
        
        ''' <summary>
        ''' processingAttempts does have a flag, so a count of 2 is sent only once
        ''' processingAttemptsSpecified is also True.
        ''' </summary>
        Private processingAttemptsFieldSpecified As Boolean
        
        Private stateFkField As dalrebexJobStates
        
        ''' <summary>
        ''' Also flag-less and always written; nothing here links it to processedMessages, so a
        ''' caller computing progress such as 3 of 10 must guard against a totalMessages of 0.
        ''' </summary>
        Private totalMessagesField As Integer
        
        ''' <summary>
        ''' Nested type object, written whole under typeFk.
        ''' </summary>
        Private typeFkField As dalrebexMessageTypes
        
        Private userFkField As dalrebexUsers
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property activityExternalId() As String
            Get
                ' activityExternalId is a String here while dalrebexMessages.activityExtId is an
                ' Integer, so a value cannot be copied across without conversion.
                Return Me.activityExternalIdField
            End Get
            Set
                ' Every setter here stores and then notifies, like those of dalrebexMessages, and
                ' handlers run before the assignment returns.
                Me.activityExternalIdField = value
                Me.RaisePropertyChanged("activityExternalId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property activityName() As String
            Get
                Return Me.activityNameField
            End Get
            Set
                Me.activityNameField = value
                Me.RaisePropertyChanged("activityName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property creationDate() As Date
            Get
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = value
                Me.RaisePropertyChanged("creationDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property creationDateSpecified() As Boolean
            Get
                Return Me.creationDateFieldSpecified
            End Get
            Set
                ' Because XmlSerializer sets this flag while reading, a creationDate element in
                ' the response leaves creationDateSpecified True after loading.
                Me.creationDateFieldSpecified = value
                Me.RaisePropertyChanged("creationDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property exitCode() As String
            Get
                Return Me.exitCodeField
            End Get
            Set
                Me.exitCodeField = value
                Me.RaisePropertyChanged("exitCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property externalCode() As String
            Get
                Return Me.externalCodeField
            End Get
            Set
                Me.externalCodeField = value
                Me.RaisePropertyChanged("externalCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property jobId() As Integer
            Get
                Return Me.jobIdField
            End Get
            Set
                Me.jobIdField = value
                Me.RaisePropertyChanged("jobId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property jobIdSpecified() As Boolean
            Get
                Return Me.jobIdFieldSpecified
            End Get
            Set
                Me.jobIdFieldSpecified = value
                Me.RaisePropertyChanged("jobIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dalrebexCarriers() As dalrebexCarriers
            Get
                Return Me.dalrebexCarriersField
            End Get
            Set
                ' Swapping the carrier raises dalrebexCarriers here; edits inside the carrier
                ' object raise only the carrier's own event.
                Me.dalrebexCarriersField = value
                Me.RaisePropertyChanged("dalrebexCarriers")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property processedMessages() As Integer
            Get
                Return Me.processedMessagesField
            End Get
            Set
                ' processedMessages and totalMessages each raise their own event; there is no
                ' combined notification when a job makes progress.
                Me.processedMessagesField = value
                Me.RaisePropertyChanged("processedMessages")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property processingAttempts() As Integer
            Get
                Return Me.processingAttemptsField
            End Get
            Set
                Me.processingAttemptsField = value
                Me.RaisePropertyChanged("processingAttempts")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property processingAttemptsSpecified() As Boolean
            Get
                Return Me.processingAttemptsFieldSpecified
            End Get
            Set
                Me.processingAttemptsFieldSpecified = value
                Me.RaisePropertyChanged("processingAttemptsSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property stateFk() As dalrebexJobStates
            Get
                Return Me.stateFkField
            End Get
            Set
                Me.stateFkField = value
                Me.RaisePropertyChanged("stateFk")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property totalMessages() As Integer
            Get
                Return Me.totalMessagesField
            End Get
            Set
                Me.totalMessagesField = value
                Me.RaisePropertyChanged("totalMessages")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property typeFk() As dalrebexMessageTypes
            Get
                Return Me.typeFkField
            End Get
            Set
                Me.typeFkField = value
                Me.RaisePropertyChanged("typeFk")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property userFk() As dalrebexUsers
            Get
                Return Me.userFkField
            End Get
            Set
                ' Assigning a user here does not touch a message's userFk, even when both refer to
                ' the same user.
                Me.userFkField = value
                Me.RaisePropertyChanged("userFk")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser instead of sharing a base class, so a
        ''' change to one raiser has to be repeated in the other two.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can notify for properties it adds, following the same
        ''' name-matching rule.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexCarriers
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The carrier key, paired with carrierIdSpecified: carrierId 0 with the flag False is not
        ''' sent.
        ''' </summary>
        Private carrierIdField As Integer
        
        Private carrierIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The plain strings below are sent only when not Nothing and need no flag.
        ''' </summary>
        Private carrierNameField As String
        
        Private configFileNameField As String
        
        ''' <summary>
        ''' Kept as text only; nothing in this class opens the file or loads the class these two
        ''' strings name.
        ''' </summary>
        Private configHandlerClassField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property carrierId() As Integer
            Get
                ' Returns 0 for a carrier read from XML without a carrierId element, with
                ' carrierIdSpecified left False.
                Return Me.carrierIdField
            End Get
            Set
                Me.carrierIdField = value
                ' Carriers are reached through dalrebexJobs.dalrebexCarriers, so a handler on the
                ' job sees only a replaced carrier, not this change.
                Me.RaisePropertyChanged("carrierId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property carrierIdSpecified() As Boolean
            Get
                Return Me.carrierIdFieldSpecified
            End Get
            Set
                Me.carrierIdFieldSpecified = value
                Me.RaisePropertyChanged("carrierIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property carrierName() As String
            Get
                Return Me.carrierNameField
            End Get
            Set
                Me.carrierNameField = value
                Me.RaisePropertyChanged("carrierName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property configFileName() As String
            Get
                Return Me.configFileNameField
            End Get
            Set
                Me.configFileNameField = value
                ' Setting configFileName to Nothing drops its element from the next serialization
                ' rather than writing an empty one.
                Me.RaisePropertyChanged("configFileName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property configHandlerClass() As String
            Get
                Return Me.configHandlerClassField
            End Get
            Set
                Me.configHandlerClassField = value
                Me.RaisePropertyChanged("configHandlerClass")
            End Set
        End Property
        
        ''' <summary>
        ''' Same contract as the other two classes: the event carries the changed property's name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
