' Defines the data classes exchanged with a web service through XmlSerializer: a subject with a
' nested subjectDataItem of contact and address details, contacts and contacts lists, and a job
' message count. Each class keeps its values in private fields behind public properties. Every
' setter stores the value and then calls RaisePropertyChanged, which raises the
' INotifyPropertyChanged event with the property name, so listeners hear of each assignment,
' including those XmlSerializer makes while reading a response. XmlElement Order values fix the
' element sequence. Value-type members that may be absent pair with an XmlIgnore'd Specified flag
' that decides whether the element is written and records whether it was read.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.gajax2WebService.dorteria.it/")>  _
    Partial Public Class subjectDataItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Booleans with no Specified companion, such as this one, prospect, supplier and
        ''' useEarlyTaxing, are always written by XmlSerializer. An unset one therefore goes out as
        ''' false rather than being left out.
        ''' </summary>
        Private customerField As Boolean
        
        ''' <summary>
        ''' XmlSerializer leaves a string field out of the XML while it is Nothing, and a missing
        ''' element leaves it Nothing after reading, so callers must allow for Nothing in every
        ''' string here.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' The legal_ group of address and phone fields and the postal_ group below match one for
        ''' one. Nothing in this class copies one group into the other or compares them, so each
        ''' must be filled on its own.
        ''' </summary>
        Private legal_AddressCountryField As String
        
        Private legal_AddressStateField As String
        
        Private legal_AddressStreetField As String
        
        Private legal_AddressTownField As String
        
        ''' <summary>
        ''' Held as text, so leading zeros and non-digit characters in a postal code pass through
        ''' unchanged.
        ''' </summary>
        Private legal_AddressZIPField As String
        
        Private legal_FaxField As String
        
        Private legal_Phone1Field As String
        
        Private legal_Phone2Field As String
        
        Private nameField As String
        
        Private postal_AddressCountryField As String
        
        Private postal_AddressStateField As String
        
        Private postal_AddressStreetField As String
        
        Private postal_AddressTownField As String
        
        Private postal_AddressZIPField As String
        
        Private postal_FaxField As String
        
        Private postal_Phone1Field As String
        
        Private postal_Phone2Field As String
        
        Private prospectField As Boolean
        
        ''' <summary>
        ''' Integer IDs in this class have no Specified flag, so an unset ID is always written as 0
        ''' and a receiver cannot tell it from a real 0.
        ''' </summary>
        Private providerIDField As Integer
        
        ''' <summary>
        ''' Until assigned, this holds Date's default of midnight on 1 January of year 1. It reaches
        ''' the XML only while sinceDateSpecified is True.
        ''' </summary>
        Private sinceDateField As Date
        
        ''' <summary>
        ''' XmlSerializer links this flag to sinceDate through the sinceDateSpecified property. On
        ''' write it emits sinceDate only when the flag is True, and on read it sets the flag True
        ''' when a sinceDate element was present. Assigning sinceDate does not set it, so a date
        ''' assigned while the flag stays False is never sent.
        ''' </summary>
        Private sinceDateFieldSpecified As Boolean
        
        Private subjectDataItemIDField As Integer
        
        ''' <summary>
        ''' subject also carries a subjectID, and providerID appears on both classes too. Nothing in
        ''' either class keeps the pairs equal.
        ''' </summary>
        Private subjectIDField As Integer
        
        Private supplierField As Boolean
        
        Private toDateField As Date
        
        ''' <summary>
        ''' Works for toDate as sinceDateFieldSpecified does for sinceDate, so either date can be
        ''' sent while the other is left out.
        ''' </summary>
        Private toDateFieldSpecified As Boolean
        
        Private useEarlyTaxingField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property customer() As Boolean
            Get
                ' Getters return the stored field with no defaulting or conversion, so a read
                ' before any assignment gives the type's default value.
                Return Me.customerField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' customer back sees the new value.
                Me.customerField = value
                ' Raised on every assignment, even when the value is unchanged, so handlers must
                ' tolerate repeated notifications with the same value.
                Me.RaisePropertyChanged("customer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property email() As String
            Get
                ' Every serialized property here carries an Order, which XmlSerializer requires of
                ' all element members once any member uses it. A new property therefore needs the
                ' next number. The Specified properties are XmlIgnore'd, so they take none.
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property legal_AddressCountry() As String
            Get
                ' Unqualified form writes these child elements without the XML namespace set on
                ' the type, so element names go out bare inside the type's element.
                Return Me.legal_AddressCountryField
            End Get
            Set
                Me.legal_AddressCountryField = value
                Me.RaisePropertyChanged("legal_AddressCountry")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property legal_AddressState() As String
            Get
                Return Me.legal_AddressStateField
            End Get
            Set
                Me.legal_AddressStateField = value
                Me.RaisePropertyChanged("legal_AddressState")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property legal_AddressStreet() As String
            Get
                Return Me.legal_AddressStreetField
            End Get
            Set
                Me.legal_AddressStreetField = value
                Me.RaisePropertyChanged("legal_AddressStreet")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property legal_AddressTown() As String
            Get
                Return Me.legal_AddressTownField
            End Get
            Set
                Me.legal_AddressTownField = value
                Me.RaisePropertyChanged("legal_AddressTown")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property legal_AddressZIP() As String
            Get
                Return Me.legal_AddressZIPField
            End Get
            Set
                Me.legal_AddressZIPField = value
                Me.RaisePropertyChanged("legal_AddressZIP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property legal_Fax() As String
            Get
                Return Me.legal_FaxField
            End Get
            Set
                Me.legal_FaxField = value
                Me.RaisePropertyChanged("legal_Fax")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property legal_Phone1() As String
            Get
                Return Me.legal_Phone1Field
            End Get
            Set
                Me.legal_Phone1Field = value
                Me.RaisePropertyChanged("legal_Phone1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property legal_Phone2() As String
            Get
                Return Me.legal_Phone2Field
            End Get
            Set
                Me.legal_Phone2Field = value
                Me.RaisePropertyChanged("legal_Phone2")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' The text passed must match the property name exactly, because listeners and data
                ' binding pick out changes by that string.
                Me.nameField = value
                Me.RaisePropertyChanged("name")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property postal_AddressCountry() As String
            Get
                Return Me.postal_AddressCountryField
            End Get
            Set
                Me.postal_AddressCountryField = value
                Me.RaisePropertyChanged("postal_AddressCountry")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property postal_AddressState() As String
            Get
                Return Me.postal_AddressStateField
            End Get
            Set
                Me.postal_AddressStateField = value
                Me.RaisePropertyChanged("postal_AddressState")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property postal_AddressStreet() As String
            Get
                Return Me.postal_AddressStreetField
            End Get
            Set
                Me.postal_AddressStreetField = value
                Me.RaisePropertyChanged("postal_AddressStreet")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property postal_AddressTown() As String
            Get
                Return Me.postal_AddressTownField
            End Get
            Set
                Me.postal_AddressTownField = value
                Me.RaisePropertyChanged("postal_AddressTown")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property postal_AddressZIP() As String
            Get
                Return Me.postal_AddressZIPField
            End Get
            Set
                Me.postal_AddressZIPField = value
                Me.RaisePropertyChanged("postal_AddressZIP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property postal_Fax() As String
            Get
                Return Me.postal_FaxField
            End Get
            Set
                Me.postal_FaxField = value
                Me.RaisePropertyChanged("postal_Fax")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property postal_Phone1() As String
            Get
                Return Me.postal_Phone1Field
            End Get
            Set
                Me.postal_Phone1Field = value
                Me.RaisePropertyChanged("postal_Phone1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property postal_Phone2() As String
            Get
                Return Me.postal_Phone2Field
            End Get
            Set
                Me.postal_Phone2Field = value
                Me.RaisePropertyChanged("postal_Phone2")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property prospect() As Boolean
            Get
                Return Me.prospectField
            End Get
            Set
                Me.prospectField = value
                Me.RaisePropertyChanged("prospect")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property providerID() As Integer
            Get
                Return Me.providerIDField
            End Get
            Set
                Me.providerIDField = value
                Me.RaisePropertyChanged("providerID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property sinceDate() As Date
            Get
                Return Me.sinceDateField
            End Get
            Set
                ' Assigning the date raises only the sinceDate notification; a listener that also
                ' cares whether the date will be sent must watch sinceDateSpecified as well.
                Me.sinceDateField = value
                Me.RaisePropertyChanged("sinceDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sinceDateSpecified() As Boolean
            Get
                ' The flag is read by XmlSerializer before it writes sinceDate, so its value at
                ' serialization time is what counts, not its value when the date was assigned.
                Return Me.sinceDateFieldSpecified
            End Get
            Set
                Me.sinceDateFieldSpecified = value
                ' Changes to the flag raise their own notification under the Specified name,
                ' separate from the date itself.
                Me.RaisePropertyChanged("sinceDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property subjectDataItemID() As Integer
            Get
                Return Me.subjectDataItemIDField
            End Get
            Set
                Me.subjectDataItemIDField = value
                Me.RaisePropertyChanged("subjectDataItemID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property subjectID() As Integer
            Get
                Return Me.subjectIDField
            End Get
            Set
                Me.subjectIDField = value
                Me.RaisePropertyChanged("subjectID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property supplier() As Boolean
            Get
                Return Me.supplierField
            End Get
            Set
                Me.supplierField = value
                Me.RaisePropertyChanged("supplier")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property toDate() As Date
            Get
                Return Me.toDateField
            End Get
            Set
                ' Assigning toDate leaves toDateSpecified as it was, so code that sends a new end
                ' date must also set that flag to True.
                Me.toDateField = value
                Me.RaisePropertyChanged("toDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property toDateSpecified() As Boolean
            Get
                Return Me.toDateFieldSpecified
            End Get
            Set
                Me.toDateFieldSpecified = value
                Me.RaisePropertyChanged("toDateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property useEarlyTaxing() As Boolean
            Get
                Return Me.useEarlyTaxingField
            End Get
            Set
                Me.useEarlyTaxingField = value
                Me.RaisePropertyChanged("useEarlyTaxing")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as a VB event, so RaiseEvent with no handlers attached does nothing and needs
        ''' no null check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a class derived from it can raise the event. Each call
        ''' builds a new PropertyChangedEventArgs and passes Me as the sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.gajax2WebService.dorteria.it/")>  _
    Partial Public Class subject
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Always written, so an unset subject goes out with disabled set to false.
        ''' </summary>
        Private disabledField As Boolean
        
        ''' <summary>
        ''' Sent only while lastUpdateSpecified is True, in the same way as the dates of
        ''' subjectDataItem.
        ''' </summary>
        Private lastUpdateField As Date
        
        Private lastUpdateFieldSpecified As Boolean
        
        Private noteField As String
        
        Private personalTaxCodeField As String
        
        ''' <summary>
        ''' The number sits beside the Description and Label strings below. Nothing in this class
        ''' derives either string from the number, so all three hold whatever was received or
        ''' assigned and can disagree.
        ''' </summary>
        Private preferredPaymentConditionField As Integer
        
        Private preferredPaymentConditionDescriptionField As String
        
        Private preferredPaymentConditionLabelField As String
        
        Private providerIDField As Integer
        
        Private referenceIDField As String
        
        Private referentField As String
        
        ''' <summary>
        ''' Holds a reference to a nested subjectDataItem, written as a child element that holds its
        ''' own ordered elements, and omitted while Nothing.
        ''' </summary>
        Private subjectDataItemField As subjectDataItem
        
        Private subjectIDField As Integer
        
        ''' <summary>
        ''' Extension, name and path of the image are three separate strings. No code here joins,
        ''' checks or derives one from another.
        ''' </summary>
        Private subjectImageFileExtensionField As String
        
        Private subjectImageFileNameField As String
        
        Private subjectImageFilePathField As String
        
        ''' <summary>
        ''' The field name begins with a lower-case v while the property is VATCode. The
        ''' notification raised by the setter uses the property's spelling.
        ''' </summary>
        Private vATCodeField As String
        
        Private webSiteField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property disabled() As Boolean
            Get
                Return Me.disabledField
            End Get
            Set
                Me.disabledField = value
                Me.RaisePropertyChanged("disabled")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property lastUpdate() As Date
            Get
                Return Me.lastUpdateField
            End Get
            Set
                Me.lastUpdateField = value
                Me.RaisePropertyChanged("lastUpdate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastUpdateSpecified() As Boolean
            Get
                Return Me.lastUpdateFieldSpecified
            End Get
            Set
                Me.lastUpdateFieldSpecified = value
                Me.RaisePropertyChanged("lastUpdateSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
                Me.RaisePropertyChanged("note")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property personalTaxCode() As String
            Get
                Return Me.personalTaxCodeField
            End Get
            Set
                Me.personalTaxCodeField = value
                Me.RaisePropertyChanged("personalTaxCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property preferredPaymentCondition() As Integer
            Get
                Return Me.preferredPaymentConditionField
            End Get
            Set
                Me.preferredPaymentConditionField = value
                Me.RaisePropertyChanged("preferredPaymentCondition")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property preferredPaymentConditionDescription() As String
            Get
                Return Me.preferredPaymentConditionDescriptionField
            End Get
            Set
                Me.preferredPaymentConditionDescriptionField = value
                Me.RaisePropertyChanged("preferredPaymentConditionDescription")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property preferredPaymentConditionLabel() As String
            Get
                Return Me.preferredPaymentConditionLabelField
            End Get
            Set
                Me.preferredPaymentConditionLabelField = value
                Me.RaisePropertyChanged("preferredPaymentConditionLabel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property providerID() As Integer
            Get
                Return Me.providerIDField
            End Get
            Set
                Me.providerIDField = value
                Me.RaisePropertyChanged("providerID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property referenceID() As String
            Get
                Return Me.referenceIDField
            End Get
            Set
                Me.referenceIDField = value
                Me.RaisePropertyChanged("referenceID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property referent() As String
            Get
                Return Me.referentField
            End Get
            Set
                Me.referentField = value
                Me.RaisePropertyChanged("referent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property subjectDataItem() As subjectDataItem
            Get
                ' Returns the held instance itself, so edits made through it change this subject's
                ' nested data directly.
                Return Me.subjectDataItemField
            End Get
            Set
                ' Replacing the nested object raises subject's notification. Edits to fields
                ' inside the nested object raise only that object's own PropertyChanged, so a
                ' listener on subject alone never hears of them.
                Me.subjectDataItemField = value
                Me.RaisePropertyChanged("subjectDataItem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property subjectID() As Integer
            Get
                Return Me.subjectIDField
            End Get
            Set
                Me.subjectIDField = value
                Me.RaisePropertyChanged("subjectID")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property subjectImageFileExtension() As String
            Get
                Return Me.subjectImageFileExtensionField
            End Get
            Set
                Me.subjectImageFileExtensionField = value
                Me.RaisePropertyChanged("subjectImageFileExtension")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property subjectImageFileName() As String
            Get
                Return Me.subjectImageFileNameField
            End Get
            Set
                Me.subjectImageFileNameField = value
                Me.RaisePropertyChanged("subjectImageFileName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property subjectImageFilePath() As String
            Get
                Return Me.subjectImageFilePathField
            End Get
            Set
                Me.subjectImageFilePathField = value
                Me.RaisePropertyChanged("subjectImageFilePath")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property VATCode() As String
            Get
                Return Me.vATCodeField
            End Get
            Set
                Me.vATCodeField = value
                ' The string matches the property name VATCode, not the field spelling, since
                ' listeners look up the property by this text.
                Me.RaisePropertyChanged("VATCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property webSite() As String
            Get
                Return Me.webSiteField
            End Get
            Set
                Me.webSiteField = value
                Me.RaisePropertyChanged("webSite")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Partial Public Class dalrebexContactsLists
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One contacts list. These dalrebex types use a different XML type namespace from subject and
        ''' subjectDataItem.
        ''' </summary>
        Private contactsListDescriptionField As String
        
        ''' <summary>
        ''' Unlike the IDs of subject, this ID has a Specified flag, so a list with
        ''' contactsListIdSpecified left False is sent with no ID element at all.
        ''' </summary>
        Private contactsListIdField As Integer
        
        Private contactsListIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order places the name after the ID, so the element sequence differs from the field order
        ''' when the ID flag is off only by the missing ID element.
        ''' </summary>
        Private contactsListNameField As String
        
        ''' <summary>
        ''' Only a reference to a dalrebexUsers object is held, and the element is left out while it
        ''' is Nothing.
        ''' </summary>
        Private userFkField As dalrebexUsers
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property contactsListDescription() As String
            Get
                Return Me.contactsListDescriptionField
            End Get
            Set
                Me.contactsListDescriptionField = value
                Me.RaisePropertyChanged("contactsListDescription")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property contactsListId() As Integer
            Get
                Return Me.contactsListIdField
            End Get
            Set
                ' Assigning an ID does not turn on contactsListIdSpecified, so the flag must be
                ' set as well for the ID to be written.
                Me.contactsListIdField = value
                Me.RaisePropertyChanged("contactsListId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property contactsListIdSpecified() As Boolean
            Get
                Return Me.contactsListIdFieldSpecified
            End Get
            Set
                Me.contactsListIdFieldSpecified = value
                Me.RaisePropertyChanged("contactsListIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property contactsListName() As String
            Get
                Return Me.contactsListNameField
            End Get
            Set
                Me.contactsListNameField = value
                Me.RaisePropertyChanged("contactsListName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Partial Public Class dalrebexContacts
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same pattern as contactsListId: the ID is written only while contactIdSpecified is True,
        ''' and reading sets that flag True when the element was present.
        ''' </summary>
        Private contactIdField As Integer
        
        Private contactIdFieldSpecified As Boolean
        
        Private emailField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private noteField As String
        
        Private phoneNumberField As String
        
        ''' <summary>
        ''' An array, so adding a list to a contact means building a new array and assigning it
        ''' through the property. That assignment raises the notification, while replacing an entry
        ''' inside the existing array raises nothing.
        ''' </summary>
        Private dalrebexContactsListsListField() As dalrebexContactsLists
        
        Private userFkField As dalrebexUsers
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property contactId() As Integer
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
                Me.RaisePropertyChanged("contactId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property contactIdSpecified() As Boolean
            Get
                Return Me.contactIdFieldSpecified
            End Get
            Set
                Me.contactIdFieldSpecified = value
                Me.RaisePropertyChanged("contactIdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property firstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
                Me.RaisePropertyChanged("firstName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property lastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
                Me.RaisePropertyChanged("lastName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
                Me.RaisePropertyChanged("note")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("dalrebexContactsListsList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property dalrebexContactsListsList() As dalrebexContactsLists()
            Get
                ' XmlElement on an array writes one dalrebexContactsListsList element per entry with no
                ' wrapping element. IsNullable makes a Nothing entry appear as an element marked
                ' xsi:nil instead of being dropped. A three-entry array with one Nothing therefore
                ' still yields three elements.
                Return Me.dalrebexContactsListsListField
            End Get
            Set
                ' The array reference is stored as given, so the caller and this contact share the
                ' same array after the assignment.
                Me.dalrebexContactsListsListField = value
                Me.RaisePropertyChanged("dalrebexContactsListsList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property userFk() As dalrebexUsers
            Get
                Return Me.userFkField
            End Get
            Set
                Me.userFkField = value
                Me.RaisePropertyChanged("userFk")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners see array replacements only, never changes to the contacts lists held inside
        ''' it, since those raise their own events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://workers.dalrebexWebService.dorteria.it/")>  _
    Partial Public Class jobsMessagesCountBean
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both members of this class are optional, each with its own Specified flag.
        ''' </summary>
        Private jobIdField As Integer
        
        Private jobIdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as a Long, so counts above the Integer limit of 2,147,483,647 still fit.
        ''' </summary>
        Private messagesCountField As Long
        
        ''' <summary>
        ''' The two flags act independently. With jobIdSpecified True and messagesCountSpecified
        ''' False, only the jobId element is written.
        ''' </summary>
        Private messagesCountFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property messagesCount() As Long
            Get
                ' When the messagesCount element was absent from a response, this returns 0 and
                ' messagesCountSpecified stays False. The flag is the only way to tell a missing
                ' count from a real 0.
                Return Me.messagesCountField
            End Get
            Set
                ' Assigning a count leaves messagesCountSpecified unchanged, so code building a
                ' request must set both.
                Me.messagesCountField = value
                Me.RaisePropertyChanged("messagesCount")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messagesCountSpecified() As Boolean
            Get
                Return Me.messagesCountFieldSpecified
            End Get
            Set
                Me.messagesCountFieldSpecified = value
                Me.RaisePropertyChanged("messagesCountSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same as the helper in the other classes. It is defined per class, so renaming it means
        ''' changing every setter in that class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
