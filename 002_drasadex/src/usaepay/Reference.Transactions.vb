' Defines data classes that the .NET XmlSerializer maps to SOAP-encoded types in the urn:usaepay
' namespace: a batch summary, a search criterion, a customer transaction request, its transaction
' detail and its line items. Each class keeps its values in private fields behind properties.
' Every setter assigns its field and then raises PropertyChanged with the property's name, so
' bound views can refresh. A CustomerTransactionRequest holds one TransactionDetail and arrays of
' LineItem and FieldValue by reference, and serializing the request walks into them. Optional
' Boolean and Double members are paired with SoapIgnore'd Specified flags that decide whether the
' member is written, and callers must set both because no setter sets its flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace usaepay
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the instance, DebuggerStepThrough makes the
    ''' debugger step over these members, and SoapTypeAttribute places the encoded type in the
    ''' urn:usaepay namespace. The class only stores one batch summary as plain values. Nothing here
    ''' computes NetAmount from the sales, credits and voids amounts or checks that TransactionCount
    ''' agrees with the other counts, so callers see whatever the sender set or the serializer read.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class BatchStatus
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing field for BatchRefNum is a String although it is serialized as xsd:integer,
        ''' which has no fixed size, so a reference number of any length fits without overflow.
        ''' </summary>
        Private batchRefNumField As String
        
        Private closedField As String
        
        ''' <summary>
        ''' The amount fields are Double and have no Specified partner, so they are always written,
        ''' and an amount that was never set goes out as 0.
        ''' </summary>
        Private creditsAmountField As Double
        
        Private creditsCountField As String
        
        ''' <summary>
        ''' Stored on its own. Assigning SalesAmount, CreditsAmount or VoidsAmount leaves this value
        ''' unchanged.
        ''' </summary>
        Private netAmountField As Double
        
        Private openedField As String
        
        Private salesAmountField As Double
        
        Private salesCountField As String
        
        Private scheduledField As String
        
        Private sequenceField As String
        
        Private statusField As String
        
        Private transactionCountField As String
        
        Private voidsAmountField As Double
        
        Private voidsCountField As String
        
        ''' <summary>
        ''' DataType integer makes the serializer treat this String as xsd:integer. The text must be
        ''' a whole number in plain decimal form, for example "1024", not "1,024" or "1024.0".
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property BatchRefNum() As String
            Get
                Return Me.batchRefNumField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' BatchRefNum sees the new value.
                Me.batchRefNumField = value
                ' The setter never compares the new value with the old one. Assigning the same
                ' reference number twice therefore raises PropertyChanged twice, and listeners
                ' must tolerate repeated notifications.
                Me.RaisePropertyChanged("BatchRefNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Closed, Opened and Scheduled are plain strings with no DataType, so the serializer
        ''' writes and reads them as text and does no date parsing.
        ''' </summary>
        Public Property Closed() As String
            Get
                Return Me.closedField
            End Get
            Set
                Me.closedField = value
                Me.RaisePropertyChanged("Closed")
            End Set
        End Property
        
        Public Property CreditsAmount() As Double
            Get
                Return Me.creditsAmountField
            End Get
            Set
                Me.creditsAmountField = value
                Me.RaisePropertyChanged("CreditsAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' The count properties follow the BatchRefNum pattern: String storage serialized as
        ''' xsd:integer, with the same whole-number text rule.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property CreditsCount() As String
            Get
                Return Me.creditsCountField
            End Get
            Set
                Me.creditsCountField = value
                Me.RaisePropertyChanged("CreditsCount")
            End Set
        End Property
        
        ''' <summary>
        ''' NetAmount raises its own event only when this setter runs. Changing SalesAmount raises
        ''' "SalesAmount" alone and leaves NetAmount unchanged.
        ''' </summary>
        Public Property NetAmount() As Double
            Get
                Return Me.netAmountField
            End Get
            Set
                Me.netAmountField = value
                Me.RaisePropertyChanged("NetAmount")
            End Set
        End Property
        
        Public Property Opened() As String
            Get
                Return Me.openedField
            End Get
            Set
                Me.openedField = value
                Me.RaisePropertyChanged("Opened")
            End Set
        End Property
        
        Public Property SalesAmount() As Double
            Get
                Return Me.salesAmountField
            End Get
            Set
                Me.salesAmountField = value
                Me.RaisePropertyChanged("SalesAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property SalesCount() As String
            Get
                Return Me.salesCountField
            End Get
            Set
                Me.salesCountField = value
                Me.RaisePropertyChanged("SalesCount")
            End Set
        End Property
        
        Public Property Scheduled() As String
            Get
                Return Me.scheduledField
            End Get
            Set
                Me.scheduledField = value
                Me.RaisePropertyChanged("Scheduled")
            End Set
        End Property
        
        ''' <summary>
        ''' Sequence is also exchanged as xsd:integer text. No code in this class orders or compares
        ''' batches by it.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Sequence() As String
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("Sequence")
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("Status")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here keeps this total consistent with SalesCount, CreditsCount and VoidsCount.
        ''' For example, 3, 1 and 0 may sit beside a TransactionCount of "7".
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property TransactionCount() As String
            Get
                Return Me.transactionCountField
            End Get
            Set
                Me.transactionCountField = value
                Me.RaisePropertyChanged("TransactionCount")
            End Set
        End Property
        
        Public Property VoidsAmount() As Double
            Get
                Return Me.voidsAmountField
            End Get
            Set
                Me.voidsAmountField = value
                Me.RaisePropertyChanged("VoidsAmount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property VoidsCount() As String
            Get
                Return Me.voidsCountField
            End Get
            Set
                Me.voidsCountField = value
                Me.RaisePropertyChanged("VoidsCount")
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached. Setters therefore
        ''' work on instances that nobody listens to, such as objects the serializer creates while
        ''' reading a message.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed here must match the property name exactly, because listeners match
        ''' notifications by that string. A misspelled name means bound views never refresh that
        ''' property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one search criterion as three strings. None of them is checked or restricted here, so
    ''' any text, including Nothing, is accepted as set.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class SearchParam
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private fieldField As String
        
        Private typeField As String
        
        Private valueField As String
        
        Public Property Field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
                Me.RaisePropertyChanged("Field")
            End Set
        End Property
        
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside this setter, value is the implicit setter parameter. Because Visual Basic
                ' is case-insensitive, it shadows the Value property, so this line stores the
                ' incoming argument and does not call the property recursively.
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class in this file declares its own copy of this helper, because the classes share
        ''' no base type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups everything needed to run one transaction: the command, card code, receipt options,
    ''' duplicate and recurring flags, the nested TransactionDetail, line items and custom fields.
    ''' Nested objects are held by reference and not copied. One TransactionDetail assigned to two
    ''' requests is therefore shared, and an edit through either request shows in both.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class CustomerTransactionRequest
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private commandField As String
        
        Private cardCodeField As String
        
        Private clientIPField As String
        
        ''' <summary>
        ''' The CustomFields getter returns this same array. Changing an element of the returned
        ''' array edits the request directly and raises no PropertyChanged; only assigning a whole
        ''' new array does.
        ''' </summary>
        Private customFieldsField() As FieldValue
        
        ''' <summary>
        ''' This flag pairs with custReceiptFieldSpecified. With CustReceipt = True but the flag
        ''' False, the element is left out of the message, so True is not sent.
        ''' </summary>
        Private custReceiptField As Boolean
        
        ''' <summary>
        ''' Exposed through CustReceiptSpecified. The serializer reads it to decide whether
        ''' CustReceipt is written, and it is itself never written.
        ''' </summary>
        Private custReceiptFieldSpecified As Boolean
        
        Private custReceiptEmailField As String
        
        Private custReceiptNameField As String
        
        Private merchReceiptField As Boolean
        
        Private merchReceiptFieldSpecified As Boolean
        
        Private merchReceiptEmailField As String
        
        Private merchReceiptNameField As String
        
        ''' <summary>
        ''' PropertyChanged raised inside the TransactionDetail stays on that object. This request
        ''' does not subscribe to it, so listeners on the request hear only when Details itself is
        ''' replaced.
        ''' </summary>
        Private detailsField As TransactionDetail
        
        Private ignoreDuplicateField As Boolean
        
        Private ignoreDuplicateFieldSpecified As Boolean
        
        Private isRecurringField As Boolean
        
        Private isRecurringFieldSpecified As Boolean
        
        Private lineItemsField() As LineItem
        
        Private softwareField As String
        
        Public Property Command() As String
            Get
                Return Me.commandField
            End Get
            Set
                Me.commandField = value
                Me.RaisePropertyChanged("Command")
            End Set
        End Property
        
        Public Property CardCode() As String
            Get
                Return Me.cardCodeField
            End Get
            Set
                Me.cardCodeField = value
                Me.RaisePropertyChanged("CardCode")
            End Set
        End Property
        
        Public Property ClientIP() As String
            Get
                Return Me.clientIPField
            End Get
            Set
                Me.clientIPField = value
                Me.RaisePropertyChanged("ClientIP")
            End Set
        End Property
        
        Public Property CustomFields() As FieldValue()
            Get
                Return Me.customFieldsField
            End Get
            Set
                Me.customFieldsField = value
                Me.RaisePropertyChanged("CustomFields")
            End Set
        End Property
        
        Public Property CustReceipt() As Boolean
            Get
                Return Me.custReceiptField
            End Get
            Set
                Me.custReceiptField = value
                Me.RaisePropertyChanged("CustReceipt")
            End Set
        End Property
        
        ''' <summary>
        ''' SoapIgnore keeps the flag out of the message. The serializer finds it only by the
        ''' Specified naming convention, so renaming either property silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property CustReceiptSpecified() As Boolean
            Get
                Return Me.custReceiptFieldSpecified
            End Get
            Set
                Me.custReceiptFieldSpecified = value
                Me.RaisePropertyChanged("CustReceiptSpecified")
            End Set
        End Property
        
        Public Property CustReceiptEmail() As String
            Get
                Return Me.custReceiptEmailField
            End Get
            Set
                Me.custReceiptEmailField = value
                Me.RaisePropertyChanged("CustReceiptEmail")
            End Set
        End Property
        
        Public Property CustReceiptName() As String
            Get
                Return Me.custReceiptNameField
            End Get
            Set
                Me.custReceiptNameField = value
                Me.RaisePropertyChanged("CustReceiptName")
            End Set
        End Property
        
        ''' <summary>
        ''' MerchReceipt works like CustReceipt. With MerchReceiptSpecified = True and MerchReceipt
        ''' = False, an explicit false is sent, which differs from omitting the element.
        ''' </summary>
        Public Property MerchReceipt() As Boolean
            Get
                Return Me.merchReceiptField
            End Get
            Set
                Me.merchReceiptField = value
                Me.RaisePropertyChanged("MerchReceipt")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property MerchReceiptSpecified() As Boolean
            Get
                Return Me.merchReceiptFieldSpecified
            End Get
            Set
                Me.merchReceiptFieldSpecified = value
                Me.RaisePropertyChanged("MerchReceiptSpecified")
            End Set
        End Property
        
        Public Property MerchReceiptEmail() As String
            Get
                Return Me.merchReceiptEmailField
            End Get
            Set
                Me.merchReceiptEmailField = value
                Me.RaisePropertyChanged("MerchReceiptEmail")
            End Set
        End Property
        
        Public Property MerchReceiptName() As String
            Get
                Return Me.merchReceiptNameField
            End Get
            Set
                Me.merchReceiptNameField = value
                Me.RaisePropertyChanged("MerchReceiptName")
            End Set
        End Property
        
        Public Property Details() As TransactionDetail
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("Details")
            End Set
        End Property
        
        ''' <summary>
        ''' IgnoreDuplicate follows the same rule. Setting it to True without also setting
        ''' IgnoreDuplicateSpecified = True leaves it out of the message.
        ''' </summary>
        Public Property IgnoreDuplicate() As Boolean
            Get
                Return Me.ignoreDuplicateField
            End Get
            Set
                Me.ignoreDuplicateField = value
                Me.RaisePropertyChanged("IgnoreDuplicate")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property IgnoreDuplicateSpecified() As Boolean
            Get
                Return Me.ignoreDuplicateFieldSpecified
            End Get
            Set
                Me.ignoreDuplicateFieldSpecified = value
                Me.RaisePropertyChanged("IgnoreDuplicateSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property name, with its lower-case i, is what the serializer uses as the element
        ''' name. The partner must be spelled isRecurringSpecified for the pairing to hold.
        ''' </summary>
        Public Property isRecurring() As Boolean
            Get
                Return Me.isRecurringField
            End Get
            Set
                Me.isRecurringField = value
                ' The event name keeps the lower-case i to match the property. A listener doing an
                ' ordinal comparison against "IsRecurring" would miss it.
                Me.RaisePropertyChanged("isRecurring")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property isRecurringSpecified() As Boolean
            Get
                Return Me.isRecurringFieldSpecified
            End Get
            Set
                Me.isRecurringFieldSpecified = value
                Me.RaisePropertyChanged("isRecurringSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' LineItems follows the same by-reference array rule as CustomFields. Edits to a single
        ''' LineItem raise events on that LineItem only.
        ''' </summary>
        Public Property LineItems() As LineItem()
            Get
                Return Me.lineItemsField
            End Get
            Set
                Me.lineItemsField = value
                Me.RaisePropertyChanged("LineItems")
            End Set
        End Property
        
        Public Property Software() As String
            Get
                Return Me.softwareField
            End Get
            Set
                Me.softwareField = value
                Me.RaisePropertyChanged("Software")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The string passed here must match the property name exactly, including the lower-case
        ''' isRecurring names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the money and reference fields of one transaction. Every Double and Boolean here has
    ''' a SoapIgnore'd Specified partner, so each of them is sent only when its flag is True. No
    ''' member is derived from another: Amount is not computed from Subtotal, Tax, Shipping, Tip or
    ''' Discount.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class TransactionDetail
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private allowPartialAuthField As Boolean
        
        Private allowPartialAuthFieldSpecified As Boolean
        
        ''' <summary>
        ''' Example: setting Amount = 12.5 alone leaves amountFieldSpecified False, so no amount is
        ''' sent. The caller must also set AmountSpecified = True. Conversely, setting
        ''' AmountSpecified = True with Amount never assigned sends 0.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private clerkField As String
        
        Private currencyField As String
        
        Private descriptionField As String
        
        Private commentsField As String
        
        Private discountField As Double
        
        Private discountFieldSpecified As Boolean
        
        Private invoiceField As String
        
        Private nonTaxField As Boolean
        
        Private nonTaxFieldSpecified As Boolean
        
        Private orderIDField As String
        
        Private pONumField As String
        
        Private shippingField As Double
        
        Private shippingFieldSpecified As Boolean
        
        Private subtotalField As Double
        
        Private subtotalFieldSpecified As Boolean
        
        Private tableField As String
        
        Private taxField As Double
        
        Private taxFieldSpecified As Boolean
        
        Private terminalField As String
        
        Private tipField As Double
        
        Private tipFieldSpecified As Boolean
        
        ''' <summary>
        ''' AllowPartialAuth is a Boolean with a Specified partner. Without
        ''' AllowPartialAuthSpecified = True, neither True nor False is sent.
        ''' </summary>
        Public Property AllowPartialAuth() As Boolean
            Get
                Return Me.allowPartialAuthField
            End Get
            Set
                Me.allowPartialAuthField = value
                Me.RaisePropertyChanged("AllowPartialAuth")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property AllowPartialAuthSpecified() As Boolean
            Get
                Return Me.allowPartialAuthFieldSpecified
            End Get
            Set
                Me.allowPartialAuthFieldSpecified = value
                Me.RaisePropertyChanged("AllowPartialAuthSpecified")
            End Set
        End Property
        
        Public Property Amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("Amount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property AmountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
                Me.RaisePropertyChanged("AmountSpecified")
            End Set
        End Property
        
        Public Property Clerk() As String
            Get
                Return Me.clerkField
            End Get
            Set
                Me.clerkField = value
                Me.RaisePropertyChanged("Clerk")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape Currency, which Visual Basic reserves as a keyword. They are not
        ''' part of the name, so the event below and the serialized element both use plain Currency.
        ''' </summary>
        Public Property [Currency]() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
                Me.RaisePropertyChanged("Currency")
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        Public Property Comments() As String
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
                Me.RaisePropertyChanged("Comments")
            End Set
        End Property
        
        ''' <summary>
        ''' Discount, Shipping, Tax and Tip are independent Doubles. Setting Discount = 5 with
        ''' DiscountSpecified = True sends 5 and changes no other amount here.
        ''' </summary>
        Public Property Discount() As Double
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
                Me.RaisePropertyChanged("Discount")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property DiscountSpecified() As Boolean
            Get
                Return Me.discountFieldSpecified
            End Get
            Set
                Me.discountFieldSpecified = value
                Me.RaisePropertyChanged("DiscountSpecified")
            End Set
        End Property
        
        Public Property Invoice() As String
            Get
                Return Me.invoiceField
            End Get
            Set
                Me.invoiceField = value
                Me.RaisePropertyChanged("Invoice")
            End Set
        End Property
        
        ''' <summary>
        ''' NonTax = False with NonTaxSpecified = True sends an explicit false, which is distinct
        ''' from leaving the element out.
        ''' </summary>
        Public Property NonTax() As Boolean
            Get
                Return Me.nonTaxField
            End Get
            Set
                Me.nonTaxField = value
                Me.RaisePropertyChanged("NonTax")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property NonTaxSpecified() As Boolean
            Get
                Return Me.nonTaxFieldSpecified
            End Get
            Set
                Me.nonTaxFieldSpecified = value
                Me.RaisePropertyChanged("NonTaxSpecified")
            End Set
        End Property
        
        Public Property OrderID() As String
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
                Me.RaisePropertyChanged("OrderID")
            End Set
        End Property
        
        Public Property PONum() As String
            Get
                Return Me.pONumField
            End Get
            Set
                Me.pONumField = value
                Me.RaisePropertyChanged("PONum")
            End Set
        End Property
        
        Public Property Shipping() As Double
            Get
                Return Me.shippingField
            End Get
            Set
                Me.shippingField = value
                Me.RaisePropertyChanged("Shipping")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ShippingSpecified() As Boolean
            Get
                Return Me.shippingFieldSpecified
            End Get
            Set
                Me.shippingFieldSpecified = value
                Me.RaisePropertyChanged("ShippingSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subtotal is not kept equal to the line items' prices. The request's LineItems and this
        ''' value are set separately and never compared.
        ''' </summary>
        Public Property Subtotal() As Double
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
                Me.RaisePropertyChanged("Subtotal")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property SubtotalSpecified() As Boolean
            Get
                Return Me.subtotalFieldSpecified
            End Get
            Set
                Me.subtotalFieldSpecified = value
                Me.RaisePropertyChanged("SubtotalSpecified")
            End Set
        End Property
        
        Public Property Table() As String
            Get
                Return Me.tableField
            End Get
            Set
                Me.tableField = value
                Me.RaisePropertyChanged("Table")
            End Set
        End Property
        
        Public Property Tax() As Double
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
                Me.RaisePropertyChanged("Tax")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TaxSpecified() As Boolean
            Get
                Return Me.taxFieldSpecified
            End Get
            Set
                Me.taxFieldSpecified = value
                Me.RaisePropertyChanged("TaxSpecified")
            End Set
        End Property
        
        Public Property Terminal() As String
            Get
                Return Me.terminalField
            End Get
            Set
                Me.terminalField = value
                Me.RaisePropertyChanged("Terminal")
            End Set
        End Property
        
        Public Property Tip() As Double
            Get
                Return Me.tipField
            End Get
            Set
                Me.tipField = value
                Me.RaisePropertyChanged("Tip")
            End Set
        End Property
        
        ''' <summary>
        ''' TipSpecified is the last of the Specified flags in this class. Like the others, it
        ''' changes only when assigned directly and is never set as a side effect of setting Tip.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TipSpecified() As Boolean
            Get
                Return Me.tipFieldSpecified
            End Get
            Set
                Me.tipFieldSpecified = value
                Me.RaisePropertyChanged("TipSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one product line. UnitPrice and Qty are plain strings with no DataType, so they
    ''' are sent exactly as typed: "2" and "2.0" are different texts, and nothing here parses,
    ''' rounds or multiplies them. Taxable is the only member with a Specified partner.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay")>  _
    Public Class LineItem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private productRefNumField As String
        
        Private sKUField As String
        
        Private productNameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Under Option Strict Off, a Double can be assigned here directly. Visual Basic converts
        ''' it with the current culture, so the stored text may contain a comma as the decimal
        ''' separator.
        ''' </summary>
        Private unitPriceField As String
        
        ''' <summary>
        ''' Qty is text as well, so a value such as "-1" or "abc" is stored and sent without any
        ''' check.
        ''' </summary>
        Private qtyField As String
        
        Private taxableField As Boolean
        
        Private taxableFieldSpecified As Boolean
        
        Public Property ProductRefNum() As String
            Get
                Return Me.productRefNumField
            End Get
            Set
                Me.productRefNumField = value
                Me.RaisePropertyChanged("ProductRefNum")
            End Set
        End Property
        
        Public Property SKU() As String
            Get
                Return Me.sKUField
            End Get
            Set
                Me.sKUField = value
                Me.RaisePropertyChanged("SKU")
            End Set
        End Property
        
        Public Property ProductName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
                Me.RaisePropertyChanged("ProductName")
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("Description")
            End Set
        End Property
        
        Public Property UnitPrice() As String
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
                Me.RaisePropertyChanged("UnitPrice")
            End Set
        End Property
        
        Public Property Qty() As String
            Get
                Return Me.qtyField
            End Get
            Set
                Me.qtyField = value
                Me.RaisePropertyChanged("Qty")
            End Set
        End Property
        
        ''' <summary>
        ''' Taxable = False is sent only when TaxableSpecified is True. Otherwise the element is
        ''' omitted, which is distinct from an explicit false.
        ''' </summary>
        Public Property Taxable() As Boolean
            Get
                Return Me.taxableField
            End Get
            Set
                Me.taxableField = value
                Me.RaisePropertyChanged("Taxable")
            End Set
        End Property
        
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property TaxableSpecified() As Boolean
            Get
                Return Me.taxableFieldSpecified
            End Get
            Set
                Me.taxableFieldSpecified = value
                Me.RaisePropertyChanged("TaxableSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' As in the other classes, handlers run synchronously on the thread that called the
        ''' setter, before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
