' Holds the records exchanged with a SOAP web service for user accounts, their sender names and
' their fares, in the shape XmlSerializer reads and writes. Each class keeps one private backing
' field per element and exposes it through a property whose setter stores the value and then
' raises PropertyChanged, so bound views refresh after any assignment. Records nest rather than
' refer to each other by key: a sender name embeds a whole user, a fare embeds its subtype, and
' both embed a message type object. Value-type elements that may be absent are paired with an
' ignored Specified flag that callers must set before serializing.
Option Strict On
Option Explicit On

Imports System

Namespace ServiceReference1

    ''' <summary>
    ''' Account record as the service sends and receives it. XmlType puts the type in the service's
    ''' namespace, while the Unqualified form on every property leaves the child elements
    ''' unprefixed. Because element names come from the property names, renaming a property changes
    ''' the XML and no longer matches what the service exchanges. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexUsers
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields are reached inside this class only through the properties below, whose
        ''' setters keep each field and PropertyChanged in step; assigning a field directly would
        ''' skip the notification.
        ''' </summary>
        Private addressField As String

        Private anonymousPasswdField As String

        Private cityField As String

        Private companyNameField As String

        Private countryField As String

        ''' <summary>
        ''' credit, lastUserDataUpdate, lowCreditThreshold and userId each have a companion
        ''' Specified flag. The other value-type fields (enabled, externalId, prepayment,
        ''' updateUserData and warnLowCredit) have none, so their elements are always written, as
        ''' False or 0 when never set.
        ''' </summary>
        Private creditField As Decimal

        ''' <summary>
        ''' Not written to the XML itself; XmlSerializer reads it to decide whether credit is
        ''' emitted, and sets it True when a credit element arrives.
        ''' </summary>
        Private creditFieldSpecified As Boolean

        Private emailField As String

        Private enabledField As Boolean

        Private externalIdField As Integer

        Private faxField As String

        Private lastUserDataUpdateField As Date

        Private lastUserDataUpdateFieldSpecified As Boolean

        Private lowCreditThresholdField As Decimal

        Private lowCreditThresholdFieldSpecified As Boolean

        ''' <summary>
        ''' passwd and anonymousPasswd are ordinary String elements with no special handling here,
        ''' written out as given whenever they are not Nothing.
        ''' </summary>
        Private passwdField As String

        Private personalTaxCodeField As String

        Private phone1Field As String

        Private phone2Field As String

        Private prepaymentField As Boolean

        Private stateField As String

        Private updateUserDataField As Boolean

        Private userIdField As Integer

        Private userIdFieldSpecified As Boolean

        Private usernameField As String

        Private uuidField As String

        Private vatCodeField As String

        Private warnLowCreditField As Boolean

        Private zipCodeField As String

        ''' <summary>
        ''' String elements have no Specified flag. A Nothing value omits the element, while an
        ''' empty string writes an empty element, so the two reach the service differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                ' The value is stored before the event fires, so a PropertyChanged handler that
                ' reads address already sees the new value.
                Me.addressField = value
                ' Fires on every assignment, even when the value is unchanged, because no
                ' comparison comes first. The string must match the property name exactly for
                ' bindings to react, so a renamed property needs this literal changed too.
                Me.RaisePropertyChanged("address")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anonymousPasswd() As String
            Get
                Return Me.anonymousPasswdField
            End Get
            Set
                Me.anonymousPasswdField = value
                Me.RaisePropertyChanged("anonymousPasswd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
                Me.RaisePropertyChanged("city")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property companyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
                Me.RaisePropertyChanged("companyName")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
                Me.RaisePropertyChanged("country")
            End Set
        End Property

        ''' <summary>
        ''' Setting credit alone does not send it. With credit = 12.5 and creditSpecified left
        ''' False, the element is dropped on output, so set both. On input, an absent element leaves
        ''' credit at 0 and creditSpecified False, which tells a missing value apart from a real
        ''' zero balance.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property credit() As Decimal
            Get
                Return Me.creditField
            End Get
            Set
                Me.creditField = value
                Me.RaisePropertyChanged("credit")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer pairs it with credit by the
        ''' member name plus the Specified suffix, so renaming either member breaks the pairing
        ''' silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property creditSpecified() As Boolean
            Get
                Return Me.creditFieldSpecified
            End Get
            Set
                Me.creditFieldSpecified = value
                Me.RaisePropertyChanged("creditSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property

        ''' <summary>
        ''' No Specified partner, so enabled is always written; a new instance sends False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property enabled() As Boolean
            Get
                Return Me.enabledField
            End Get
            Set
                Me.enabledField = value
                Me.RaisePropertyChanged("enabled")
            End Set
        End Property

        ''' <summary>
        ''' Always written as well. An instance whose externalId was never set sends 0, unlike
        ''' userId, which is dropped until userIdSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property externalId() As Integer
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
                Me.RaisePropertyChanged("externalId")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
                Me.RaisePropertyChanged("fax")
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so its default value can't signal absence; presence is carried by
        ''' lastUserDataUpdateSpecified instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property lastUserDataUpdate() As Date
            Get
                Return Me.lastUserDataUpdateField
            End Get
            Set
                Me.lastUserDataUpdateField = value
                Me.RaisePropertyChanged("lastUserDataUpdate")
            End Set
        End Property

        ''' <summary>
        ''' Left False, no lastUserDataUpdate element is written even if a date was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastUserDataUpdateSpecified() As Boolean
            Get
                Return Me.lastUserDataUpdateFieldSpecified
            End Get
            Set
                Me.lastUserDataUpdateFieldSpecified = value
                Me.RaisePropertyChanged("lastUserDataUpdateSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Serialized only when lowCreditThresholdSpecified is True, regardless of how
        ''' warnLowCredit is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property lowCreditThreshold() As Decimal
            Get
                Return Me.lowCreditThresholdField
            End Get
            Set
                Me.lowCreditThresholdField = value
                Me.RaisePropertyChanged("lowCreditThreshold")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lowCreditThresholdSpecified() As Boolean
            Get
                Return Me.lowCreditThresholdFieldSpecified
            End Get
            Set
                Me.lowCreditThresholdFieldSpecified = value
                Me.RaisePropertyChanged("lowCreditThresholdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property passwd() As String
            Get
                Return Me.passwdField
            End Get
            Set
                Me.passwdField = value
                Me.RaisePropertyChanged("passwd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property personalTaxCode() As String
            Get
                Return Me.personalTaxCodeField
            End Get
            Set
                Me.personalTaxCodeField = value
                Me.RaisePropertyChanged("personalTaxCode")
            End Set
        End Property

        ''' <summary>
        ''' phone1 and phone2 are independent elements; either may be Nothing and is then simply
        ''' omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property phone1() As String
            Get
                Return Me.phone1Field
            End Get
            Set
                Me.phone1Field = value
                Me.RaisePropertyChanged("phone1")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property phone2() As String
            Get
                Return Me.phone2Field
            End Get
            Set
                Me.phone2Field = value
                Me.RaisePropertyChanged("phone2")
            End Set
        End Property

        ''' <summary>
        ''' Always written with no Specified partner, like updateUserData and warnLowCredit below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property prepayment() As Boolean
            Get
                Return Me.prepaymentField
            End Get
            Set
                Me.prepaymentField = value
                Me.RaisePropertyChanged("prepayment")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
                Me.RaisePropertyChanged("state")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property updateUserData() As Boolean
            Get
                Return Me.updateUserDataField
            End Get
            Set
                Me.updateUserDataField = value
                Me.RaisePropertyChanged("updateUserData")
            End Set
        End Property

        ''' <summary>
        ''' Order numbers set the sequence in which elements are written, here 19 of 0 to 24. Once
        ''' any member carries an Order, XmlSerializer requires it on every serialized member, so a
        ''' new property needs an Order value of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property userId() As Integer
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
                Me.RaisePropertyChanged("userId")
            End Set
        End Property

        ''' <summary>
        ''' With userIdSpecified False, the userId element is left out even when userId holds a
        ''' value; for example, userId = 42 alone sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property userIdSpecified() As Boolean
            Get
                Return Me.userIdFieldSpecified
            End Get
            Set
                Me.userIdFieldSpecified = value
                Me.RaisePropertyChanged("userIdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
                Me.RaisePropertyChanged("username")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
                Me.RaisePropertyChanged("uuid")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vatCode() As String
            Get
                Return Me.vatCodeField
            End Get
            Set
                Me.vatCodeField = value
                Me.RaisePropertyChanged("vatCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property warnLowCredit() As Boolean
            Get
                Return Me.warnLowCreditField
            End Get
            Set
                Me.warnLowCreditField = value
                Me.RaisePropertyChanged("warnLowCredit")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property zipCode() As String
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
                Me.RaisePropertyChanged("zipCode")
            End Set
        End Property

        ''' <summary>
        ''' Declared with Implements so binding code finds it through INotifyPropertyChanged. It has
        ''' no handlers until someone subscribes, and RaiseEvent does nothing in that case.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a subclass can raise the event for names of its own. Each call allocates
        ''' fresh event args and runs the handlers synchronously on the caller's thread before the
        ''' setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Sender name an account may use for a message type. jobTypeFk and userFk hold whole nested
    ''' records rather than keys, so the full dalrebexMessageTypes and dalrebexUsers elements are serialized
    ''' inside this one. A null reference leaves its element out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexSenderNames
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Only senderNameId has presence tracking. The strings and the two nested objects are left
        ''' out when Nothing, and enabled is always written.
        ''' </summary>
        Private descriptionField As String

        Private displayNameField As String

        Private enabledField As Boolean

        Private jobTypeFkField As dalrebexMessageTypes

        ''' <summary>
        ''' Paired with senderNameIdFieldSpecified; the id is serialized only when that flag is
        ''' True.
        ''' </summary>
        Private senderNameIdField As Integer

        Private senderNameIdFieldSpecified As Boolean

        ''' <summary>
        ''' Stores the reference it is given, so later edits to that dalrebexUsers instance appear
        ''' when this record is serialized.
        ''' </summary>
        Private userFkField As dalrebexUsers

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
        Public Property displayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
                Me.RaisePropertyChanged("displayName")
            End Set
        End Property

        ''' <summary>
        ''' Always serialized because it has no Specified partner; a fresh sender name goes out with
        ''' enabled False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property enabled() As Boolean
            Get
                Return Me.enabledField
            End Get
            Set
                Me.enabledField = value
                Me.RaisePropertyChanged("enabled")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property jobTypeFk() As dalrebexMessageTypes
            Get
                Return Me.jobTypeFkField
            End Get
            Set
                Me.jobTypeFkField = value
                Me.RaisePropertyChanged("jobTypeFk")
            End Set
        End Property

        ''' <summary>
        ''' Order 4 places the id after the nested message type element and before the nested user
        ''' element in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property senderNameId() As Integer
            Get
                Return Me.senderNameIdField
            End Get
            Set
                Me.senderNameIdField = value
                Me.RaisePropertyChanged("senderNameId")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True alongside senderNameId for the id to reach the XML; on input it is True
        ''' only when the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property senderNameIdSpecified() As Boolean
            Get
                Return Me.senderNameIdFieldSpecified
            End Get
            Set
                Me.senderNameIdFieldSpecified = value
                Me.RaisePropertyChanged("senderNameIdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Assigning a new user raises userFk here. Changing a property of the assigned user raises
        ''' the event on that dalrebexUsers instance, not on this record, so listeners on the sender
        ''' name miss those edits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property userFk() As dalrebexUsers
            Get
                Return Me.userFkField
            End Get
            Set
                Me.userFkField = value
                Me.RaisePropertyChanged("userFk")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as in dalrebexUsers: a name-based notification raised after every setter,
        ''' with no check for an unchanged value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Fare subtype record, embedded whole by dalrebexFares through fareSubtypeFk. Only its id has
    ''' presence tracking; the two description strings are left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexFareSubtypes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private fareSubtypeIdField As Integer

        Private fareSubtypeIdFieldSpecified As Boolean

        Private subtypeDescriptionField As String

        Private subtypeShortDescriptionField As String

        ''' <summary>
        ''' With fareSubtypeIdSpecified False, a subtype is serialized with only its descriptions;
        ''' for example, fareSubtypeId = 3 set alone writes no id element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property fareSubtypeId() As Integer
            Get
                Return Me.fareSubtypeIdField
            End Get
            Set
                Me.fareSubtypeIdField = value
                Me.RaisePropertyChanged("fareSubtypeId")
            End Set
        End Property

        ''' <summary>
        ''' Set by the deserializer when a fareSubtypeId element is read, which lets a caller tell a
        ''' real id of 0 from a missing one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fareSubtypeIdSpecified() As Boolean
            Get
                Return Me.fareSubtypeIdFieldSpecified
            End Get
            Set
                Me.fareSubtypeIdFieldSpecified = value
                Me.RaisePropertyChanged("fareSubtypeIdSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property subtypeDescription() As String
            Get
                Return Me.subtypeDescriptionField
            End Get
            Set
                Me.subtypeDescriptionField = value
                Me.RaisePropertyChanged("subtypeDescription")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property subtypeShortDescription() As String
            Get
                Return Me.subtypeShortDescriptionField
            End Get
            Set
                Me.subtypeShortDescriptionField = value
                Me.RaisePropertyChanged("subtypeShortDescription")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged for the given name after each setter of this class has stored its
        ''' value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Price entry that links a message type object and a fare subtype. Every value-type element
    ''' here, including the Boolean timebased, has a Specified flag, so a newly created fare is
    ''' serialized with no fareId, timebased or unitPrice element at all until those flags are set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Public Class dalrebexFares
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private fareIdField As Integer

        Private fareIdFieldSpecified As Boolean

        Private fareSubtypeFkField As dalrebexFareSubtypes

        ''' <summary>
        ''' Unlike the enabled flags of the other classes, this Boolean can be absent, which keeps
        ''' "not given" apart from False.
        ''' </summary>
        Private timebasedField As Boolean

        Private timebasedFieldSpecified As Boolean

        Private typeFkField As dalrebexMessageTypes

        ''' <summary>
        ''' Decimal holds exact base-ten amounts, so a price such as 0.045 is kept without binary
        ''' rounding.
        ''' </summary>
        Private unitPriceField As Decimal

        Private unitPriceFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property fareId() As Integer
            Get
                Return Me.fareIdField
            End Get
            Set
                Me.fareIdField = value
                Me.RaisePropertyChanged("fareId")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fareIdSpecified() As Boolean
            Get
                Return Me.fareIdFieldSpecified
            End Get
            Set
                Me.fareIdFieldSpecified = value
                Me.RaisePropertyChanged("fareIdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Embeds the whole subtype record. Replacing it raises fareSubtypeFk, while edits inside
        ''' the subtype notify only that object's own listeners.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property fareSubtypeFk() As dalrebexFareSubtypes
            Get
                Return Me.fareSubtypeFkField
            End Get
            Set
                Me.fareSubtypeFkField = value
                Me.RaisePropertyChanged("fareSubtypeFk")
            End Set
        End Property

        ''' <summary>
        ''' Set timebasedSpecified as well; timebased = True with the flag False sends no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property timebased() As Boolean
            Get
                Return Me.timebasedField
            End Get
            Set
                Me.timebasedField = value
                Me.RaisePropertyChanged("timebased")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property timebasedSpecified() As Boolean
            Get
                Return Me.timebasedFieldSpecified
            End Get
            Set
                Me.timebasedFieldSpecified = value
                Me.RaisePropertyChanged("timebasedSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Holds the nested message type object written at Order 3; Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property typeFk() As dalrebexMessageTypes
            Get
                Return Me.typeFkField
            End Get
            Set
                Me.typeFkField = value
                Me.RaisePropertyChanged("typeFk")
            End Set
        End Property

        ''' <summary>
        ''' When read back, a missing unitPrice element leaves unitPrice at 0 with
        ''' unitPriceSpecified False, so check the flag before treating 0 as a price.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property unitPrice() As Decimal
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
                Me.RaisePropertyChanged("unitPrice")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; XmlSerializer finds it by the unitPrice name
        ''' plus the Specified suffix.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unitPriceSpecified() As Boolean
            Get
                Return Me.unitPriceFieldSpecified
            End Get
            Set
                Me.unitPriceFieldSpecified = value
                Me.RaisePropertyChanged("unitPriceSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Runs every subscribed handler synchronously with this fare as the sender and the
        ''' property name as written in the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
