Option Strict On
Option Explicit On


Namespace usaepay
    
    ''' <summary>
    ''' The credentials sent with gateway calls, typed for SOAP in the urn:usaepay namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class ueSecurityToken
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as Nothing and is written only through the ClientIP setter, so every change made
        ''' through the property raises PropertyChanged.
        ''' </summary>
        Private clientIPField As String

        ''' <summary>
        ''' Holds a reference to a separate ueHash. Editing that object's HashValue raises ueHash's
        ''' own PropertyChanged, not this token's "PinHash" event; only replacing the whole object
        ''' fires here.
        ''' </summary>
        Private pinHashField As ueHash

        ''' <summary>
        ''' Backing store for SourceKey. It is read and written only through the property, which
        ''' passes the string through untouched with no trimming or check for empty.
        ''' </summary>
        Private sourceKeyField As String

        ''' <summary>
        ''' This is nillable for the XML serializer, unlike PinHash and SourceKey.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClientIP() As String
            Get
                Return Me.clientIPField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads ClientIP
                ' back inside its callback already sees the new value.
                Me.clientIPField = value
                ' Setters raise PropertyChanged on every assignment, even when the value is
                ' unchanged.
                Me.RaisePropertyChanged("ClientIP")
            End Set
        End Property

        ''' <summary>
        ''' PinHash carries no IsNullable marking, so leaving it Nothing is treated differently from
        ''' ClientIP when the token is written as literal XML.
        ''' </summary>
        Public Property PinHash() As ueHash
            Get
                Return Me.pinHashField
            End Get
            Set
                Me.pinHashField = value
                ' The name passed here must match the property name exactly; a handler filtering
                ' on e.PropertyName = "PinHash" would miss a misspelt string, and nothing checks
                ' it.
                Me.RaisePropertyChanged("PinHash")
            End Set
        End Property

        ''' <summary>
        ''' SourceKey accepts any string, including Nothing or "", and the class never validates it
        ''' before it is serialized.
        ''' </summary>
        Public Property SourceKey() As String
            Get
                Return Me.sourceKeyField
            End Get
            Set
                Me.sourceKeyField = value
                Me.RaisePropertyChanged("SourceKey")
            End Set
        End Property

        ''' <summary>
        ''' VB creates the PropertyChangedEvent backing field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each setter funnels into this Sub with its own property name; for example, setting
        ''' SourceKey = "k1" leads to RaisePropertyChanged("SourceKey"), and handlers receive
        ''' e.PropertyName = "SourceKey". Being Protected, a subclass can also raise the event for
        ''' its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the handler first keeps a handler removed after the check from causing a
            ' call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, PropertyChangedEvent is Nothing, so the setter just stores the
            ' value and returns.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the caller's thread inside the setter. An
                ' exception thrown by a handler escapes the setter after the field has already
                ' been changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The hash carried in ueSecurityToken.PinHash.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ueHash
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for HashValue. It is changed only through the property, so each assignment
        ''' is announced.
        ''' </summary>
        Private hashValueField As String

        ''' <summary>
        ''' Stored as a string exactly as given; the class does not generate a seed or check its
        ''' form.
        ''' </summary>
        Private seedField As String

        ''' <summary>
        ''' Holds whatever string is assigned to Type; there is no list of allowed values in this
        ''' class.
        ''' </summary>
        Private typeField As String

        ''' <summary>
        ''' IsNullable lets a Nothing HashValue be written as an explicit nil element rather than
        ''' dropped, when serialized as literal XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HashValue() As String
            Get
                Return Me.hashValueField
            End Get
            Set
                Me.hashValueField = value
                Me.RaisePropertyChanged("HashValue")
            End Set
        End Property

        ''' <summary>
        ''' Like HashValue, Seed may be sent as nil, while Type is not marked nillable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Seed() As String
            Get
                Return Me.seedField
            End Get
            Set
                Me.seedField = value
                Me.RaisePropertyChanged("Seed")
            End Set
        End Property

        ''' <summary>
        ''' Declared as String rather than an enumeration, so any text is accepted and kept
        ''' unchanged.
        ''' </summary>
        Public Property Type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
                Me.RaisePropertyChanged("Type")
            End Set
        End Property

        ''' <summary>
        ''' This event is declared separately in each class here, because none of them share a base
        ''' class. A change to the raising pattern must be repeated in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is the same copy-then-invoke routine as in ueSecurityToken. The propertyName is
        ''' forwarded unchanged into the event arguments.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is taken into a local before the null check for the same reason as in
            ' ueSecurityToken.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A handler that sets another property on this object from inside the callback
                ' re-enters RaisePropertyChanged. There is no guard against that recursion.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The Params of runSale: what the program sends of a card charge.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class TransactionRequestObject
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds a reference to a nested object. Assigning it replaces the reference, but changes
        ''' made inside that object are not reported by this class.
        ''' </summary>
        Private billingAddressField As Address

        ''' <summary>
        ''' Editing CardNumber on the held CreditCardData raises that object's own PropertyChanged,
        ''' not this one's. A listener must subscribe to both objects to see edits to nested values.
        ''' </summary>
        Private creditCardDataField As CreditCardData

        ''' <summary>
        ''' Starts as Nothing like the other two fields. The class never fills in a default, so a
        ''' caller that skips Details leaves it empty.
        ''' </summary>
        Private detailsField As TransactionDetail

        ''' <summary>
        ''' A property named like its own type is legal in VB. Within this class, the name resolves
        ''' to the property where an expression is expected.
        ''' </summary>
        Public Property BillingAddress() As Address
            Get
                Return Me.billingAddressField
            End Get
            Set
                Me.billingAddressField = value
                Me.RaisePropertyChanged("BillingAddress")
            End Set
        End Property

        Public Property CreditCardData() As CreditCardData
            Get
                Return Me.creditCardDataField
            End Get
            Set
                Me.creditCardDataField = value
                Me.RaisePropertyChanged("CreditCardData")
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the event's backing field into a local means a handler removed on another
            ' thread after the check cannot turn the invoke into a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The card of a TransactionRequestObject; CardExpiration is MMYY.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class CreditCardData
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The setter stores the text as given. A value such as "0927" and a malformed one such as
        ''' "9/27" are both accepted here, with no format check.
        ''' </summary>
        Private cardExpirationField As String

        ''' <summary>
        ''' Kept as a string, so leading zeros and embedded spaces survive exactly. The class
        ''' applies no length or checksum test.
        ''' </summary>
        Private cardNumberField As String

        Public Property CardExpiration() As String
            Get
                Return Me.cardExpirationField
            End Get
            Set
                Me.cardExpirationField = value
                Me.RaisePropertyChanged("CardExpiration")
            End Set
        End Property

        ''' <summary>
        ''' Like CardExpiration, the setter raises "CardNumber" on every assignment, including
        ''' assignment of the same number again.
        ''' </summary>
        Public Property CardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set
                Me.cardNumberField = value
                Me.RaisePropertyChanged("CardNumber")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same local-copy guard as the other classes keeps the event call from reaching a
            ' handler list that is Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The answer of runSale: ResultCode "A" approved, "D" declined, anything else an error; Error holds the message.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class TransactionResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Filled from the response when it is deserialized. It stays Nothing if the response
        ''' carries no such element.
        ''' </summary>
        Private errorField As String

        Private refNumField As String

        Private resultCodeField As String

        ''' <summary>
        ''' Brackets escape the VB keyword Error so it can serve as a property name. The event still
        ''' reports the plain string "Error".
        ''' </summary>
        Public Property [Error]() As String
            Get
                Return Me.errorField
            End Get
            Set
                Me.errorField = value
                Me.RaisePropertyChanged("Error")
            End Set
        End Property

        ''' <summary>
        ''' Kept as a string, so a reference such as "00123" keeps its leading zeros. No numeric
        ''' parsing happens here.
        ''' </summary>
        Public Property RefNum() As String
            Get
                Return Me.refNumField
            End Get
            Set
                Me.refNumField = value
                Me.RaisePropertyChanged("RefNum")
            End Set
        End Property

        ''' <summary>
        ''' The class stores ResultCode without interpreting it. Any comparison against particular
        ''' codes is left to callers, and string comparison there is case-sensitive by default.
        ''' </summary>
        Public Property ResultCode() As String
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
                Me.RaisePropertyChanged("ResultCode")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same copy-then-check routine as above. Handlers attached to a response object
            ' fire whenever the serializer or a caller assigns a property.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Types of the contract's other operations, which the program never calls.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class AccountDetails
    End Class
    
    ''' <summary>
    ''' Like the classes that follow, this one has no properties and does not implement
    ''' INotifyPropertyChanged. It serializes as an element with no children.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class Bank
    End Class
    
    ''' <summary>
    ''' When deserializing, XmlSerializer skips child elements it has no member for, so any content
    ''' in such an element is dropped rather than causing a failure.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class BatchUploadStatus
    End Class
    
    ''' <summary>
    ''' Adding fields here needs the same backing-field and RaisePropertyChanged pattern as the
    ''' classes above if change notification is wanted.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class CheckTrace
    End Class
    
    ''' <summary>
    ''' It has no members, so an instance created in code carries no data to send.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class CurrencyConversion
    End Class
    
    ''' <summary>
    ''' It holds no state and has no setters, so it never raises events.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class CurrencyObject
    End Class
    
    ''' <summary>
    ''' Serialization attributes are present, so the type can be named in the SOAP mapping even
    ''' though it holds no data.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class ProductCategory
    End Class
    
    ''' <summary>
    ''' It has no properties, so nothing read into an instance can be inspected afterwards.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class Receipt
    End Class
    
    ''' <summary>
    ''' Like its neighbours, it is empty and inherits only what Object provides.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class SyncLog
    End Class
    
    ''' <summary>
    ''' Only the type name reaches the XML. Any fields a response sends under this element are not
    ''' kept.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class SystemInfo
    End Class
    
    ''' <summary>
    ''' This is distinct from TransactionRequestObject and TransactionResponse, which carry the
    ''' fields used for a charge. This one holds nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class TransactionObject
    End Class
    
    ''' <summary>
    ''' This is the last of the member-less types. Like the others, it must gain properties before
    ''' any returned values can be read from it.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class TransactionSearchResult
    End Class
End Namespace
