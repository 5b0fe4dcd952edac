' Holds four XML-serializable data classes that XmlSerializer maps to and from elements in the
' service's XML namespace: a message report, a job report, a message type and a bank transaction.
' A message report points to one job report, and a job report points to one message type, so a
' whole chain of objects can travel as nested child elements. Each class keeps its values in
' private fields behind properties whose setters store the value and then raise PropertyChanged,
' so bound views see every assignment. Integer, Date and Decimal values have a paired Boolean
' Specified flag that decides whether the element is written, and the caller must set that flag
' alongside the value.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' One message report on the wire, with its child elements written in the fixed sequence given
    ''' by each property's Order value. Every public serialized property carries an Order, and
    ''' XmlSerializer expects that to hold for all of them once any one uses it, so a new element
    ''' needs an Order value after 9. The Specified properties are excluded because they are
    ''' XmlIgnore.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexMessagesReport
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This Integer has no Specified companion, so its element is always written. If no one
        ''' assigns it, the element is written as 0.
        ''' </summary>
        Private attemptField As Integer
        
        Private attemptDateField As Date
        
        ''' <summary>
        ''' Stays False until a caller sets attemptDateSpecified or XmlSerializer reads an
        ''' attemptDate element. While it is False, attemptDate is left out of the output even if a
        ''' date was assigned.
        ''' </summary>
        Private attemptDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings need no Specified flag. A Nothing value is omitted from the output, and an
        ''' absent element leaves the field as Nothing after reading.
        ''' </summary>
        Private digitsField As String
        
        Private durationField As Integer
        
        Private durationFieldSpecified As Boolean
        
        Private messageReportIdField As Integer
        
        Private messageReportIdFieldSpecified As Boolean
        
        Private phoneNumberField As String
        
        ''' <summary>
        ''' Holds a reference to a separate job report object. Assigning a new object raises
        ''' PropertyChanged here, but edits made inside that object raise events only on the object
        ''' itself.
        ''' </summary>
        Private dalrebexJobsReportField As dalrebexJobsReport
        
        Private dalrebexMessagesField As dalrebexMessages
        
        Private statusField As String
        
        Private unitCostField As Decimal
        
        Private unitCostFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unqualified means the child element is written without the namespace prefix, even though
        ''' the type itself belongs to the service namespace. Order 0 makes attempt the first child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property attempt() As Integer
            Get
                Return Me.attemptField
            End Get
            Set
                Me.attemptField = value
                ' The event is raised after the field is stored, so a handler that reads attempt
                ' sees the new value. There is no equality check, so assigning the same value
                ' again still raises the event.
                Me.RaisePropertyChanged("attempt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property attemptDate() As Date
            Get
                Return Me.attemptDateField
            End Get
            Set
                Me.attemptDateField = value
                Me.RaisePropertyChanged("attemptDate")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs a Boolean property named X plus Specified with property X. Writing
        ''' emits attemptDate only when this is True, and reading sets it to True when the element
        ''' is present. XmlIgnore keeps the flag from becoming an element of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property attemptDateSpecified() As Boolean
            Get
                Return Me.attemptDateFieldSpecified
            End Get
            Set
                Me.attemptDateFieldSpecified = value
                ' The string passed here must match the property name exactly. Renaming the
                ' property without changing the string leaves bindings listening for a name that
                ' is never raised.
                Me.RaisePropertyChanged("attemptDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property digits() As String
            Get
                Return Me.digitsField
            End Get
            Set
                Me.digitsField = value
                Me.RaisePropertyChanged("digits")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property duration() As Integer
            Get
                Return Me.durationField
            End Get
            Set
                Me.durationField = value
                Me.RaisePropertyChanged("duration")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, if duration is set to 45 but durationSpecified is left False, no duration
        ''' element is written. If durationSpecified is True and duration was never set, the element
        ''' is written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property durationSpecified() As Boolean
            Get
                Return Me.durationFieldSpecified
            End Get
            Set
                Me.durationFieldSpecified = value
                Me.RaisePropertyChanged("durationSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter does not change messageReportIdSpecified. Callers that want the id sent have
        ''' to set both properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property messageReportId() As Integer
            Get
                Return Me.messageReportIdField
            End Get
            Set
                Me.messageReportIdField = value
                Me.RaisePropertyChanged("messageReportId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageReportIdSpecified() As Boolean
            Get
                Return Me.messageReportIdFieldSpecified
            End Get
            Set
                Me.messageReportIdFieldSpecified = value
                Me.RaisePropertyChanged("messageReportIdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property phoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
                Me.RaisePropertyChanged("phoneNumber")
            End Set
        End Property
        
        ''' <summary>
        ''' If this is Nothing, no element is written. Otherwise the whole job report is written as
        ''' a nested child, using that class's own Order and Specified rules.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dalrebexJobsReport() As dalrebexJobsReport
            Get
                Return Me.dalrebexJobsReportField
            End Get
            Set
                Me.dalrebexJobsReportField = value
                Me.RaisePropertyChanged("dalrebexJobsReport")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dalrebexMessages() As dalrebexMessages
            Get
                Return Me.dalrebexMessagesField
            End Get
            Set
                Me.dalrebexMessagesField = value
                Me.RaisePropertyChanged("dalrebexMessages")
            End Set
        End Property
        
        ''' <summary>
        ''' Status arrives as free text. Nothing in this class checks or limits its value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the exact decimal digits when read from and written to XML text, so a
        ''' value such as 0.05 is not rounded on the way through.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property unitCost() As Decimal
            Get
                Return Me.unitCostField
            End Get
            Set
                Me.unitCostField = value
                Me.RaisePropertyChanged("unitCost")
            End Set
        End Property
        
        ''' <summary>
        ''' When a reply holds a unitCost element of 0.05, reading sets unitCost to 0.05 and this
        ''' flag to True. When the element is absent, unitCost stays 0 and the flag stays False,
        ''' which lets callers tell a zero cost from a missing one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unitCostSpecified() As Boolean
            Get
                Return Me.unitCostFieldSpecified
            End Get
            Set
                Me.unitCostFieldSpecified = value
                Me.RaisePropertyChanged("unitCostSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each instance has its own event. Handlers run synchronously inside whichever setter
        ''' raised it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses can raise the same notification from their own members. If
        ''' no handler is attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call. If a handler throws, the
            ' exception goes back out of the setter even though the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wire shape of one job report, with the same namespace, Unqualified child elements, Order and
    ''' Specified rules as dalrebexMessagesReport.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexJobsReport
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to Date's minimum value until assigned. Because createDateFieldSpecified starts
        ''' as False, that default is never written unless someone sets the flag.
        ''' </summary>
        Private createDateField As Date
        
        Private createDateFieldSpecified As Boolean
        
        Private executionDateField As Date
        
        Private executionDateFieldSpecified As Boolean
        
        Private interactedField As Integer
        
        Private interactedFieldSpecified As Boolean
        
        Private jobExternalIdField As String
        
        Private jobNameField As String
        
        Private jobReportIdField As Integer
        
        Private jobReportIdFieldSpecified As Boolean
        
        Private notContactedField As Integer
        
        Private notContactedFieldSpecified As Boolean
        
        Private notInteractedField As Integer
        
        Private notInteractedFieldSpecified As Boolean
        
        Private dalrebexJobsField As dalrebexJobs
        
        Private dalrebexMessageTypesField As dalrebexMessageTypes
        
        Private totalCostField As Decimal
        
        Private totalCostFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts createDate first among the job report's eleven serialized children, before
        ''' executionDate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property createDate() As Date
            Get
                Return Me.createDateField
            End Get
            Set
                Me.createDateField = value
                Me.RaisePropertyChanged("createDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createDateSpecified() As Boolean
            Get
                Return Me.createDateFieldSpecified
            End Get
            Set
                Me.createDateFieldSpecified = value
                Me.RaisePropertyChanged("createDateSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property executionDate() As Date
            Get
                Return Me.executionDateField
            End Get
            Set
                Me.executionDateField = value
                Me.RaisePropertyChanged("executionDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executionDateSpecified() As Boolean
            Get
                Return Me.executionDateFieldSpecified
            End Get
            Set
                Me.executionDateFieldSpecified = value
                Me.RaisePropertyChanged("executionDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' interacted, notContacted and notInteracted are separate counters that are each set on
        ''' their own. Nothing here adds them up or checks them against one another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property interacted() As Integer
            Get
                Return Me.interactedField
            End Get
            Set
                Me.interactedField = value
                Me.RaisePropertyChanged("interacted")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other flags, assigning interacted leaves this unchanged. Both have to be set
        ''' for the count to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property interactedSpecified() As Boolean
            Get
                Return Me.interactedFieldSpecified
            End Get
            Set
                Me.interactedFieldSpecified = value
                Me.RaisePropertyChanged("interactedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Strings such as jobExternalId and jobName have no Specified flag. Leaving them as
        ''' Nothing is what drops them from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property jobExternalId() As String
            Get
                Return Me.jobExternalIdField
            End Get
            Set
                Me.jobExternalIdField = value
                Me.RaisePropertyChanged("jobExternalId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property jobName() As String
            Get
                Return Me.jobNameField
            End Get
            Set
                Me.jobNameField = value
                Me.RaisePropertyChanged("jobName")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter does not check the id against dalrebexJobs or anything else. It stores
        ''' whatever Integer it is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property jobReportId() As Integer
            Get
                Return Me.jobReportIdField
            End Get
            Set
                Me.jobReportIdField = value
                Me.RaisePropertyChanged("jobReportId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property jobReportIdSpecified() As Boolean
            Get
                Return Me.jobReportIdFieldSpecified
            End Get
            Set
                Me.jobReportIdFieldSpecified = value
                Me.RaisePropertyChanged("jobReportIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 places notContacted between jobReportId and notInteracted in the element
        ''' sequence that a reader of this type expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property notContacted() As Integer
            Get
                Return Me.notContactedField
            End Get
            Set
                Me.notContactedField = value
                Me.RaisePropertyChanged("notContacted")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property notContactedSpecified() As Boolean
            Get
                Return Me.notContactedFieldSpecified
            End Get
            Set
                Me.notContactedFieldSpecified = value
                Me.RaisePropertyChanged("notContactedSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property notInteracted() As Integer
            Get
                Return Me.notInteractedField
            End Get
            Set
                Me.notInteractedField = value
                Me.RaisePropertyChanged("notInteracted")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property notInteractedSpecified() As Boolean
            Get
                Return Me.notInteractedFieldSpecified
            End Get
            Set
                Me.notInteractedFieldSpecified = value
                Me.RaisePropertyChanged("notInteractedSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a reference to a dalrebexJobs object, written as a nested element when it is not
        ''' Nothing. Changing fields inside that object does not raise PropertyChanged on this
        ''' report.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dalrebexJobs() As dalrebexJobs
            Get
                Return Me.dalrebexJobsField
            End Get
            Set
                Me.dalrebexJobsField = value
                Me.RaisePropertyChanged("dalrebexJobs")
            End Set
        End Property
        
        ''' <summary>
        ''' A nested message type that is written with its own description, messageTypeId and
        ''' shortDescription children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dalrebexMessageTypes() As dalrebexMessageTypes
            Get
                Return Me.dalrebexMessageTypesField
            End Get
            Set
                Me.dalrebexMessageTypesField = value
                Me.RaisePropertyChanged("dalrebexMessageTypes")
            End Set
        End Property
        
        ''' <summary>
        ''' totalCost is stored as given. It is not computed from the counters or from any message
        ''' report's unitCost.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property totalCost() As Decimal
            Get
                Return Me.totalCostField
            End Get
            Set
                Me.totalCostField = value
                Me.RaisePropertyChanged("totalCost")
            End Set
        End Property
        
        ''' <summary>
        ''' While this is False, totalCost is left out of the output even when it is not zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalCostSpecified() As Boolean
            Get
                Return Me.totalCostFieldSpecified
            End Get
            Set
                Me.totalCostFieldSpecified = value
                Me.RaisePropertyChanged("totalCostSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in the message report. Each class declares its own event and helper, so
        ''' handlers attach to each object separately.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One message type on the wire, with three ordered children. Of the three, only the Integer id
    ''' has a Specified flag, because the other two are strings that are omitted when they are
    ''' Nothing.
    ''' </summary>
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexMessageTypes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private descriptionField As String
        
        Private messageTypeIdField As Integer
        
        Private messageTypeIdFieldSpecified As Boolean
        
        Private shortDescriptionField As String
        
        ''' <summary>
        ''' Order 0 puts description ahead of messageTypeId and shortDescription in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property messageTypeId() As Integer
            Get
                Return Me.messageTypeIdField
            End Get
            Set
                Me.messageTypeIdField = value
                Me.RaisePropertyChanged("messageTypeId")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for messageTypeId to be written. A message type whose only content is its
        ''' id is written as an empty element if this flag is left False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageTypeIdSpecified() As Boolean
            Get
                Return Me.messageTypeIdFieldSpecified
            End Get
            Set
                Me.messageTypeIdFieldSpecified = value
                Me.RaisePropertyChanged("messageTypeIdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property shortDescription() As String
            Get
                Return Me.shortDescriptionField
            End Get
            Set
                ' There is no length limit or link to description. The two strings are stored
                ' independently.
                Me.shortDescriptionField = value
                Me.RaisePropertyChanged("shortDescription")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One bank transaction on the wire, with sixteen ordered children running from aliasName at
    ''' Order 0 to vatRate at Order 15. Four Decimal and Date values and the Integer id each have
    ''' their own Specified flag.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexBankTransactions
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Most of the fields below are strings that are stored exactly as received. The class does
        ''' not validate or format any of them.
        ''' </summary>
        Private aliasNameField As String
        
        Private amountField As Decimal
        
        Private amountFieldSpecified As Boolean
        
        ''' <summary>
        ''' amountWithVat is a separate stored value and is not calculated from amount and vatRate.
        ''' Setting amount to 100 leaves amountWithVat and vatRate as they were, so a caller has to
        ''' assign all three and each of their Specified flags.
        ''' </summary>
        Private amountWithVatField As Decimal
        
        Private amountWithVatFieldSpecified As Boolean
        
        Private bankTransactionIdField As Integer
        
        Private bankTransactionIdFieldSpecified As Boolean
        
        Private codAutField As String
        
        Private codTransField As String
        
        ''' <summary>
        ''' A creation date is written only when creationDateSpecified is True. Otherwise the
        ''' default minimum date stays in memory and is not sent.
        ''' </summary>
        Private creationDateField As Date
        
        Private creationDateFieldSpecified As Boolean
        
        Private currencyField As String
        
        Private emailField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private outcomeField As String
        
        ''' <summary>
        ''' dalrebexUsers is a reference. Changes inside it raise nothing on this transaction.
        ''' </summary>
        Private dalrebexUsersField As dalrebexUsers
        
        Private sessionIdField As String
        
        ''' <summary>
        ''' Backs the step property. The property name needs brackets in Visual Basic, but the field
        ''' name does not.
        ''' </summary>
        Private stepField As String
        
        Private vatRateField As Decimal
        
        Private vatRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes aliasName the first child of a transaction element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property aliasName() As String
            Get
                Return Me.aliasNameField
            End Get
            Set
                Me.aliasNameField = value
                Me.RaisePropertyChanged("aliasName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
            End Set
        End Property
        
        ''' <summary>
        ''' The same Specified rule as elsewhere: amount is written only when this is True, and
        ''' reading an amount element sets it to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
                Me.RaisePropertyChanged("amountSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property amountWithVat() As Decimal
            Get
                Return Me.amountWithVatField
            End Get
            Set
                Me.amountWithVatField = value
                Me.RaisePropertyChanged("amountWithVat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountWithVatSpecified() As Boolean
            Get
                Return Me.amountWithVatFieldSpecified
            End Get
            Set
                Me.amountWithVatFieldSpecified = value
                Me.RaisePropertyChanged("amountWithVatSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property bankTransactionId() As Integer
            Get
                Return Me.bankTransactionIdField
            End Get
            Set
                Me.bankTransactionIdField = value
                Me.RaisePropertyChanged("bankTransactionId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bankTransactionIdSpecified() As Boolean
            Get
                Return Me.bankTransactionIdFieldSpecified
            End Get
            Set
                Me.bankTransactionIdFieldSpecified = value
                Me.RaisePropertyChanged("bankTransactionIdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' codAut and codTrans are plain strings at Order 4 and 5, and their names are used
        ''' unchanged as element names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codAut() As String
            Get
                Return Me.codAutField
            End Get
            Set
                Me.codAutField = value
                Me.RaisePropertyChanged("codAut")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codTrans() As String
            Get
                Return Me.codTransField
            End Get
            Set
                Me.codTransField = value
                Me.RaisePropertyChanged("codTrans")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property creationDate() As Date
            Get
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = value
                Me.RaisePropertyChanged("creationDate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property creationDateSpecified() As Boolean
            Get
                Return Me.creationDateFieldSpecified
            End Get
            Set
                Me.creationDateFieldSpecified = value
                Me.RaisePropertyChanged("creationDateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' currency is free text. amount and amountWithVat are not converted or checked against it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
                Me.RaisePropertyChanged("currency")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property firstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
                Me.RaisePropertyChanged("firstName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property lastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
                Me.RaisePropertyChanged("lastName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property outcome() As String
            Get
                Return Me.outcomeField
            End Get
            Set
                Me.outcomeField = value
                Me.RaisePropertyChanged("outcome")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a user object here raises PropertyChanged for dalrebexUsers. Setting it to
        ''' Nothing removes the element from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dalrebexUsers() As dalrebexUsers
            Get
                Return Me.dalrebexUsersField
            End Get
            Set
                Me.dalrebexUsersField = value
                Me.RaisePropertyChanged("dalrebexUsers")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property sessionId() As String
            Get
                Return Me.sessionIdField
            End Get
            Set
                Me.sessionIdField = value
                Me.RaisePropertyChanged("sessionId")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets let a Visual Basic keyword be used as the property name. XmlSerializer
        ''' still takes the element name from the property name, so the element is written as step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property [step]() As String
            Get
                Return Me.stepField
            End Get
            Set
                Me.stepField = value
                ' The event name is written without brackets so that it matches the name that
                ' binding frameworks see.
                Me.RaisePropertyChanged("step")
            End Set
        End Property
        
        ''' <summary>
        ''' vatRate is stored as passed in. This class does not apply or assume any scale, such as a
        ''' percentage or a fraction.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property vatRate() As Decimal
            Get
                Return Me.vatRateField
            End Get
            Set
                Me.vatRateField = value
                Me.RaisePropertyChanged("vatRate")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vatRateSpecified() As Boolean
            Get
                Return Me.vatRateFieldSpecified
            End Get
            Set
                Me.vatRateFieldSpecified = value
                Me.RaisePropertyChanged("vatRateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' One event per transaction instance. Subscribers have to attach to each transaction they
        ''' want to watch.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This is the only place the event is raised, so every setter in the class passes
            ' through here after storing its value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
