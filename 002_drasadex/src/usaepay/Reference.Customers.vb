' Defines the data classes for customer records, billing addresses, custom name/value fields,
' stored payment methods and batch search results, all mapped to SOAP-encoded types in the
' urn:usaepay namespace. Each class keeps private fields behind public properties. Every setter
' writes its field and then passes the property name to that class's own RaisePropertyChanged, so
' bound views or other listeners hear of each assignment. Value-type members that can be absent on
' the wire are paired with an ignored XxxSpecified flag, which callers set themselves. Whole
' numbers typed as xsd:integer are carried as strings. Nested objects and arrays are held by
' reference, so edits made inside them notify only the inner object, or nobody.
Option Strict On
Option Explicit On


Namespace usaepay
    
    ''' <summary>
    ''' CustomerObject holds identity strings, a billing Address, amount and tax figures, receipt
    ''' options, custom fields and payment methods. Its attributes make it binary-serializable, keep
    ''' the debugger from stepping into its one-line accessors, and map it to a SOAP type in
    ''' urn:usaepay. Every property setter ends in RaisePropertyChanged, declared at the bottom of
    ''' the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class CustomerObject
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Amount has no AmountSpecified companion, so the serializer writes it on every message.
        ''' An object whose Amount was never assigned sends 0 rather than leaving the value out.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Held by reference. Edits such as BillingAddress.City = "x" raise PropertyChanged on the
        ''' Address object, not on this customer; only assigning a whole new Address notifies here.
        ''' </summary>
        Private billingAddressField As Address
        
        ''' <summary>
        ''' Starts at the default Date value until assigned. Whether it is sent is decided by
        ''' createdFieldSpecified, not by this value.
        ''' </summary>
        Private createdField As Date
        
        ''' <summary>
        ''' Backs CreatedSpecified, the flag the XML serializer reads to decide whether Created is
        ''' written. It starts False and the Created setter never changes it, so assigning Created
        ''' alone leaves the date off the message.
        ''' </summary>
        Private createdFieldSpecified As Boolean
        
        Private currencyField As String
        
        Private custNumField As String
        
        Private customDataField As String
        
        ''' <summary>
        ''' Stored exactly as assigned. Replacing an element in place, for example CustomFields(0) =
        ''' other, bypasses the setter, so no CustomFields notification fires.
        ''' </summary>
        Private customFieldsField() As FieldValue
        
        Private customerIDField As String
        
        Private descriptionField As String
        
        Private enabledField As Boolean
        
        ''' <summary>
        ''' Failures starts at 0 and is only sent when failuresFieldSpecified is True, so "zero
        ''' failures" and "not supplied" can be told apart on the wire.
        ''' </summary>
        Private failuresField As Integer
        
        Private failuresFieldSpecified As Boolean
        
        Private lookupCodeField As String
        
        ''' <summary>
        ''' Modified follows the same rule as Created: the value is only sent when
        ''' modifiedFieldSpecified is True, and setting Modified leaves that flag alone.
        ''' </summary>
        Private modifiedField As Date
        
        Private modifiedFieldSpecified As Boolean
        
        Private nextField As String
        
        Private notesField As String
        
        ''' <summary>
        ''' A String rather than a number because the NumLeft property maps it to xsd:integer, which
        ''' has no fixed size. Unlike an Integer field it can be Nothing, and its text should be a
        ''' whole-number literal such as "12".
        ''' </summary>
        Private numLeftField As String
        
        Private orderIDField As String
        
        ''' <summary>
        ''' Same reference rules as customFieldsField: callers share this array, and only a
        ''' whole-array assignment through PaymentMethods raises a notification.
        ''' </summary>
        Private paymentMethodsField() As PaymentMethod
        
        Private priceTierField As String
        
        Private receiptNoteField As String
        
        Private scheduleField As String
        
        ''' <summary>
        ''' SendReceipt and Enabled are Booleans with no Specified flag, so False is written
        ''' explicitly whenever they are left unset.
        ''' </summary>
        Private sendReceiptField As Boolean
        
        Private sourceField As String
        
        ''' <summary>
        ''' Tax is sent only while taxFieldSpecified is True. Unlike Amount, a zero tax can
        ''' therefore be omitted entirely.
        ''' </summary>
        Private taxField As Double
        
        Private taxFieldSpecified As Boolean
        
        Private taxClassField As String
        
        Private userField As String
        
        Private uRLField As String
        
        '''<remarks/>
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                ' The field is written before the event is raised, so a handler that reads Amount
                ' back inside PropertyChanged already sees the new value. No old/new comparison is
                ' made: assigning the same number twice raises the event twice.
                Me.RaisePropertyChanged("Amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingAddress() As Address
            Get
                Return Me.billingAddressField
            End Get
            Set
                Me.billingAddressField = value
                Me.RaisePropertyChanged("BillingAddress")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Created() As Date
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
                ' Assigning a date here does not make it go out on the wire; CreatedSpecified must
                ' also be True.
                Me.RaisePropertyChanged("Created")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CreatedSpecified() As Boolean
            Get
                Return Me.createdFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own "CreatedSpecified" notification, separate from
                ' "Created". A caller that sets both produces two events, in the order the
                ' assignments are made.
                Me.createdFieldSpecified = value
                Me.RaisePropertyChanged("CreatedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
                Me.RaisePropertyChanged("Currency")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustNum() As String
            Get
                Return Me.custNumField
            End Get
            Set
                Me.custNumField = value
                Me.RaisePropertyChanged("CustNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomData() As String
            Get
                Return Me.customDataField
            End Get
            Set
                Me.customDataField = value
                Me.RaisePropertyChanged("CustomData")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomFields() As FieldValue()
            Get
                ' Returns the stored array itself, not a copy. A caller that changes its elements
                ' alters this customer's data without any notification.
                Return Me.customFieldsField
            End Get
            Set
                ' Assigning a new array, even one with the same contents, is the only path that
                ' raises "CustomFields".
                Me.customFieldsField = value
                Me.RaisePropertyChanged("CustomFields")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerID() As String
            Get
                Return Me.customerIDField
            End Get
            Set
                Me.customerIDField = value
                Me.RaisePropertyChanged("CustomerID")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Enabled() As Boolean
            Get
                Return Me.enabledField
            End Get
            Set
                Me.enabledField = value
                Me.RaisePropertyChanged("Enabled")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Failures() As Integer
            Get
                Return Me.failuresField
            End Get
            Set
                ' Assigning Failures = 0 still needs FailuresSpecified = True if the zero is meant
                ' to be sent.
                Me.failuresField = value
                Me.RaisePropertyChanged("Failures")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property FailuresSpecified() As Boolean
            Get
                Return Me.failuresFieldSpecified
            End Get
            Set
                Me.failuresFieldSpecified = value
                Me.RaisePropertyChanged("FailuresSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property LookupCode() As String
            Get
                Return Me.lookupCodeField
            End Get
            Set
                Me.lookupCodeField = value
                Me.RaisePropertyChanged("LookupCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Modified() As Date
            Get
                Return Me.modifiedField
            End Get
            Set
                Me.modifiedField = value
                Me.RaisePropertyChanged("Modified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ModifiedSpecified() As Boolean
            Get
                Return Me.modifiedFieldSpecified
            End Get
            Set
                ' Works like CreatedSpecified: the serializer skips Modified whenever this is
                ' False.
                Me.modifiedFieldSpecified = value
                Me.RaisePropertyChanged("ModifiedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Next]() As String
            Get
                Return Me.nextField
            End Get
            Set
                Me.nextField = value
                ' The property is declared as [Next] because Next is a Visual Basic keyword.
                ' Listeners receive the bare name "Next", which is also the name the property is
                ' bound by.
                Me.RaisePropertyChanged("Next")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Notes() As String
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("Notes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property NumLeft() As String
            Get
                Return Me.numLeftField
            End Get
            Set
                ' Any string is accepted here. The xsd:integer mapping only matters when the
                ' object is serialized, so non-numeric text is stored without complaint.
                Me.numLeftField = value
                Me.RaisePropertyChanged("NumLeft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderID() As String
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
                Me.RaisePropertyChanged("OrderID")
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentMethods() As PaymentMethod()
            Get
                ' Like CustomFields, this returns the live array that the customer object holds.
                Return Me.paymentMethodsField
            End Get
            Set
                Me.paymentMethodsField = value
                Me.RaisePropertyChanged("PaymentMethods")
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriceTier() As String
            Get
                Return Me.priceTierField
            End Get
            Set
                Me.priceTierField = value
                Me.RaisePropertyChanged("PriceTier")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReceiptNote() As String
            Get
                Return Me.receiptNoteField
            End Get
            Set
                Me.receiptNoteField = value
                Me.RaisePropertyChanged("ReceiptNote")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Schedule() As String
            Get
                Return Me.scheduleField
            End Get
            Set
                Me.scheduleField = value
                Me.RaisePropertyChanged("Schedule")
            End Set
        End Property
        
        '''<remarks/>
        Public Property SendReceipt() As Boolean
            Get
                Return Me.sendReceiptField
            End Get
            Set
                Me.sendReceiptField = value
                Me.RaisePropertyChanged("SendReceipt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
                Me.RaisePropertyChanged("Source")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Tax() As Double
            Get
                Return Me.taxField
            End Get
            Set
                ' Assigning Tax does not set TaxSpecified. To send a tax of 1.25, a caller sets
                ' Tax = 1.25 and TaxSpecified = True, in either order.
                Me.taxField = value
                Me.RaisePropertyChanged("Tax")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TaxSpecified() As Boolean
            Get
                Return Me.taxFieldSpecified
            End Get
            Set
                ' Clearing this flag later drops Tax from the next serialized message but keeps
                ' the stored value. Tax still returns 1.25 in the example above.
                Me.taxFieldSpecified = value
                Me.RaisePropertyChanged("TaxSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property TaxClass() As String
            Get
                Return Me.taxClassField
            End Get
            Set
                Me.taxClassField = value
                Me.RaisePropertyChanged("TaxClass")
            End Set
        End Property
        
        '''<remarks/>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
                Me.RaisePropertyChanged("User")
            End Set
        End Property
        
        '''<remarks/>
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
                Me.RaisePropertyChanged("URL")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the event required by INotifyPropertyChanged. Nothing in this class subscribes
        ''' to it, so it matters only to outside listeners such as data bindings.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this helper with its property name as a string literal. A renamed
        ''' property whose literal is not updated keeps announcing the old name, and name-based
        ''' listeners stop reacting.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. A
            ' new PropertyChangedEventArgs is built on every call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class Address
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Address has only String fields, so every member defaults to Nothing and needs no
        ''' Specified flag.
        ''' </summary>
        Private cityField As String
        
        Private companyField As String
        
        Private countryField As String
        
        Private emailField As String
        
        Private faxField As String
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Private phoneField As String
        
        Private stateField As String
        
        Private streetField As String
        
        Private street2Field As String
        
        ''' <summary>
        ''' Zip is a String, so leading zeros and letters survive unchanged. No format is checked on
        ''' assignment.
        ''' </summary>
        Private zipField As String
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
                ' All Address setters follow this pattern: store the value, then raise the event
                ' named after the property, with no validation or change check.
                Me.RaisePropertyChanged("City")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Company() As String
            Get
                Return Me.companyField
            End Get
            Set
                Me.companyField = value
                Me.RaisePropertyChanged("Company")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
                Me.RaisePropertyChanged("Country")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("Email")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
                Me.RaisePropertyChanged("Fax")
            End Set
        End Property
        
        '''<remarks/>
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
                Me.RaisePropertyChanged("FirstName")
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
                Me.RaisePropertyChanged("LastName")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
                Me.RaisePropertyChanged("Phone")
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
                Me.RaisePropertyChanged("State")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = value
                Me.RaisePropertyChanged("Street")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Street2() As String
            Get
                Return Me.street2Field
            End Get
            Set
                Me.street2Field = value
                Me.RaisePropertyChanged("Street2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Zip() As String
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
                Me.RaisePropertyChanged("Zip")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from CustomerObject's. A listener on a customer must also
        ''' subscribe to its BillingAddress to hear about street or city edits, and again after the
        ''' address object is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is a per-class copy of the same helper. Being Protected, only Address or a class
        ''' derived from it can raise Address notifications.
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
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class FieldValue
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' FieldValue is one name/value pair held in CustomerObject.CustomFields. Both parts are
        ''' free text with no checks, so an array can hold duplicate Field names and an empty or
        ''' Nothing value.
        ''' </summary>
        Private fieldField As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
                Me.RaisePropertyChanged("Field")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                ' The property is named Value, so the setter's implicit value parameter and the
                ' property share a name. Me.valueField on the left keeps the assignment aimed at
                ' the backing field.
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This works the same way as the helpers in the other classes: the literal passed in
            ' must match the property name exactly.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class PaymentMethod
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Fields for card data, bank account data and stored balances sit side by side in one
        ''' class. Nothing here checks them against MethodType or clears the ones a given method
        ''' does not use.
        ''' </summary>
        Private methodTypeField As String
        
        ''' <summary>
        ''' MethodID, SecondarySort and ReloadMethodID are all strings mapped to xsd:integer. An ID
        ''' read from one method can therefore be copied into another's ReloadMethodID as text, with
        ''' no numeric conversion.
        ''' </summary>
        Private methodIDField As String
        
        Private methodNameField As String
        
        Private secondarySortField As String
        
        ''' <summary>
        ''' Created and Modified here follow the same rule as on CustomerObject: each is sent only
        ''' when its Specified companion is True.
        ''' </summary>
        Private createdField As Date
        
        Private createdFieldSpecified As Boolean
        
        Private modifiedField As Date
        
        Private modifiedFieldSpecified As Boolean
        
        Private accountField As String
        
        Private accountTypeField As String
        
        Private driversLicenseField As String
        
        Private driversLicenseStateField As String
        
        Private recordTypeField As String
        
        Private routingField As String
        
        Private avsStreetField As String
        
        Private avsZipField As String
        
        Private cardCodeField As String
        
        Private cardExpirationField As String
        
        Private cardNumberField As String
        
        Private cardTypeField As String
        
        ''' <summary>
        ''' Balance and MaxBalance are Doubles with Specified flags. A balance of 0 is only
        ''' transmitted if BalanceSpecified is set, so an unset balance and an empty one look
        ''' different on the wire.
        ''' </summary>
        Private balanceField As Double
        
        Private balanceFieldSpecified As Boolean
        
        Private maxBalanceField As Double
        
        Private maxBalanceFieldSpecified As Boolean
        
        Private autoReloadField As String
        
        Private reloadScheduleField As String
        
        ''' <summary>
        ''' ReloadThreshold and ReloadAmount are plain strings with no integer mapping, unlike
        ''' ReloadMethodID. Text such as "25.50" is therefore sent exactly as written.
        ''' </summary>
        Private reloadThresholdField As String
        
        Private reloadAmountField As String
        
        Private reloadMethodIDField As String
        
        '''<remarks/>
        Public Property MethodType() As String
            Get
                Return Me.methodTypeField
            End Get
            Set
                Me.methodTypeField = value
                Me.RaisePropertyChanged("MethodType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property MethodID() As String
            Get
                Return Me.methodIDField
            End Get
            Set
                ' This stores whatever text is given. The integer mapping on the property is
                ' applied only during serialization.
                Me.methodIDField = value
                Me.RaisePropertyChanged("MethodID")
            End Set
        End Property
        
        '''<remarks/>
        Public Property MethodName() As String
            Get
                Return Me.methodNameField
            End Get
            Set
                Me.methodNameField = value
                Me.RaisePropertyChanged("MethodName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property SecondarySort() As String
            Get
                Return Me.secondarySortField
            End Get
            Set
                ' SecondarySort carries the same xsd:integer mapping as MethodID, so a value like
                ' "3" is written as an integer element rather than a string.
                Me.secondarySortField = value
                Me.RaisePropertyChanged("SecondarySort")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Created() As Date
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
                ' This raises "Created" on the PaymentMethod object only. The CustomerObject whose
                ' PaymentMethods array holds it is not notified.
                Me.RaisePropertyChanged("Created")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CreatedSpecified() As Boolean
            Get
                Return Me.createdFieldSpecified
            End Get
            Set
                Me.createdFieldSpecified = value
                Me.RaisePropertyChanged("CreatedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Modified() As Date
            Get
                Return Me.modifiedField
            End Get
            Set
                Me.modifiedField = value
                Me.RaisePropertyChanged("Modified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ModifiedSpecified() As Boolean
            Get
                Return Me.modifiedFieldSpecified
            End Get
            Set
                Me.modifiedFieldSpecified = value
                Me.RaisePropertyChanged("ModifiedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Account() As String
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
                Me.RaisePropertyChanged("Account")
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccountType() As String
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
                Me.RaisePropertyChanged("AccountType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property DriversLicense() As String
            Get
                Return Me.driversLicenseField
            End Get
            Set
                Me.driversLicenseField = value
                Me.RaisePropertyChanged("DriversLicense")
            End Set
        End Property
        
        '''<remarks/>
        Public Property DriversLicenseState() As String
            Get
                Return Me.driversLicenseStateField
            End Get
            Set
                Me.driversLicenseStateField = value
                Me.RaisePropertyChanged("DriversLicenseState")
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecordType() As String
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
                Me.RaisePropertyChanged("RecordType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Routing() As String
            Get
                Return Me.routingField
            End Get
            Set
                Me.routingField = value
                Me.RaisePropertyChanged("Routing")
            End Set
        End Property
        
        '''<remarks/>
        Public Property AvsStreet() As String
            Get
                Return Me.avsStreetField
            End Get
            Set
                Me.avsStreetField = value
                Me.RaisePropertyChanged("AvsStreet")
            End Set
        End Property
        
        '''<remarks/>
        Public Property AvsZip() As String
            Get
                Return Me.avsZipField
            End Get
            Set
                Me.avsZipField = value
                Me.RaisePropertyChanged("AvsZip")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CardCode() As String
            Get
                Return Me.cardCodeField
            End Get
            Set
                Me.cardCodeField = value
                Me.RaisePropertyChanged("CardCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CardExpiration() As String
            Get
                Return Me.cardExpirationField
            End Get
            Set
                Me.cardExpirationField = value
                Me.RaisePropertyChanged("CardExpiration")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set
                Me.cardNumberField = value
                Me.RaisePropertyChanged("CardNumber")
            End Set
        End Property
        
        '''<remarks/>
        Public Property CardType() As String
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
                Me.RaisePropertyChanged("CardType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Balance() As Double
            Get
                Return Me.balanceField
            End Get
            Set
                ' Assigning Balance = 0 without BalanceSpecified = True leaves the balance out of
                ' the message entirely.
                Me.balanceField = value
                Me.RaisePropertyChanged("Balance")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property BalanceSpecified() As Boolean
            Get
                Return Me.balanceFieldSpecified
            End Get
            Set
                ' Setting this flag is what makes Balance go on the wire. It does not change the
                ' stored balance.
                Me.balanceFieldSpecified = value
                Me.RaisePropertyChanged("BalanceSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaxBalance() As Double
            Get
                Return Me.maxBalanceField
            End Get
            Set
                Me.maxBalanceField = value
                Me.RaisePropertyChanged("MaxBalance")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property MaxBalanceSpecified() As Boolean
            Get
                Return Me.maxBalanceFieldSpecified
            End Get
            Set
                ' MaxBalanceSpecified works the same way for MaxBalance: False means the maximum
                ' is omitted, whatever value the field holds.
                Me.maxBalanceFieldSpecified = value
                Me.RaisePropertyChanged("MaxBalanceSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property AutoReload() As String
            Get
                Return Me.autoReloadField
            End Get
            Set
                Me.autoReloadField = value
                Me.RaisePropertyChanged("AutoReload")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReloadSchedule() As String
            Get
                Return Me.reloadScheduleField
            End Get
            Set
                Me.reloadScheduleField = value
                Me.RaisePropertyChanged("ReloadSchedule")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReloadThreshold() As String
            Get
                Return Me.reloadThresholdField
            End Get
            Set
                Me.reloadThresholdField = value
                Me.RaisePropertyChanged("ReloadThreshold")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReloadAmount() As String
            Get
                Return Me.reloadAmountField
            End Get
            Set
                Me.reloadAmountField = value
                Me.RaisePropertyChanged("ReloadAmount")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ReloadMethodID() As String
            Get
                Return Me.reloadMethodIDField
            End Get
            Set
                ' This accepts any text. Matching it against another method's MethodID is left to
                ' callers and the service.
                Me.reloadMethodIDField = value
                Me.RaisePropertyChanged("ReloadMethodID")
            End Set
        End Property
        
        ''' <summary>
        ''' This event belongs to PaymentMethod instances and is independent of the events on
        ''' CustomerObject and Address.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This is the same helper as in the other classes, with a fresh event argument built
            ' per notification.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class BatchSearchResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' BatchSearchResult holds a BatchStatus array plus four whole-number values stored as
        ''' strings. Nothing here checks that BatchesReturned matches Batches.Length or any other
        ''' relation between them, so callers should trust the array's own length when looping.
        ''' </summary>
        Private batchesField() As BatchStatus
        
        ''' <summary>
        ''' Like the other xsd:integer members this is a String, so a caller parses it before doing
        ''' arithmetic: Integer.Parse("150") gives 150. Because xsd:integer is unbounded, a value
        ''' beyond Integer range would need Long.Parse or a wider type.
        ''' </summary>
        Private batchesMatchedField As String
        
        Private batchesReturnedField As String
        
        Private limitField As String
        
        Private startIndexField As String
        
        '''<remarks/>
        Public Property Batches() As BatchStatus()
            Get
                Return Me.batchesField
            End Get
            Set
                Me.batchesField = value
                ' As with the customer arrays, only assigning a whole new array raises "Batches".
                ' Changes to individual entries go unannounced here.
                Me.RaisePropertyChanged("Batches")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property BatchesMatched() As String
            Get
                Return Me.batchesMatchedField
            End Get
            Set
                Me.batchesMatchedField = value
                ' BatchesMatched and BatchesReturned may differ, and this class does not compute
                ' either from the Batches array.
                Me.RaisePropertyChanged("BatchesMatched")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property BatchesReturned() As String
            Get
                Return Me.batchesReturnedField
            End Get
            Set
                Me.batchesReturnedField = value
                Me.RaisePropertyChanged("BatchesReturned")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Limit() As String
            Get
                Return Me.limitField
            End Get
            Set
                ' Limit and StartIndex are stored as text exactly as given. No range check ties
                ' StartIndex to Limit or to BatchesMatched.
                Me.limitField = value
                Me.RaisePropertyChanged("Limit")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property StartIndex() As String
            Get
                Return Me.startIndexField
            End Get
            Set
                Me.startIndexField = value
                Me.RaisePropertyChanged("StartIndex")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This helper follows the same pattern as in every class here: one event per setter
            ' call, named by the literal the setter passes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
