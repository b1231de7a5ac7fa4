' Holds the data shapes for product and customer search replies in the urn:usaepay SOAP namespace,
' which XmlSerializer reads and writes by the Soap attributes on each class and property. Every
' class keeps one private backing field per property, and each setter stores the value and then
' calls RaisePropertyChanged, so bound listeners see each assignment. ProductSearchResult carries
' an array of Product, and each Product in turn carries arrays of ProductInventory and PriceTier.
' Value-type members of Product come with a companion Boolean flag ending in Specified, and
' numeric SOAP integers are kept as strings.
Namespace usaepay

    ''' <summary>
    ''' One page of a product search: the matched products plus the paging counters that describe
    ''' that page.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     Serializable()>  _
    Public Class ProductSearchResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Null until assigned or filled by deserialization; the class never creates an empty
        ''' array, so callers must test for Nothing before looping.
        ''' </summary>
        Private productsField() As Product

        ''' <summary>
        ''' Held as text because the SOAP type is xsd:integer, which has no size limit; a caller
        ''' converting it should allow for values beyond Int32, since Integer.Parse("3000000000")
        ''' overflows while Long.Parse does not.
        ''' </summary>
        Private productsMatchedField As String

        Private productsReturnedField As String

        Private limitField As String

        Private startIndexField As String

        ''' <summary>
        ''' The setter keeps the caller's array reference, so replacing an element inside the array
        ''' later changes this result too but raises no PropertyChanged.
        ''' </summary>
        Public Property Products() As Product()
            Get
                Return Me.productsField
            End Get
            Set
                ' The field is written before the event is raised, so a handler reading Products
                ' inside the event already sees the new array.
                Me.productsField = value
                ' Raised on every assignment, even when the same array is assigned again; nothing
                ' compares old and new values.
                Me.RaisePropertyChanged("Products")
            End Set
        End Property

        ''' <summary>
        ''' DataType integer makes the serializer emit this string as an xsd:integer element;
        ''' nothing here checks that ProductsMatched agrees with the length of Products.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ProductsMatched() As String
            Get
                Return Me.productsMatchedField
            End Get
            Set
                Me.productsMatchedField = value
                Me.RaisePropertyChanged("ProductsMatched")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property ProductsReturned() As String
            Get
                Return Me.productsReturnedField
            End Get
            Set
                Me.productsReturnedField = value
                Me.RaisePropertyChanged("ProductsReturned")
            End Set
        End Property

        ''' <summary>
        ''' Limit and StartIndex sit next to the counts so a caller can ask for the next page from
        ''' the values returned in this one.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Limit() As String
            Get
                Return Me.limitField
            End Get
            Set
                Me.limitField = value
                Me.RaisePropertyChanged("Limit")
            End Set
        End Property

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

        ''' <summary>
        ''' Declared once per class rather than inherited, since each class derives straight from
        ''' Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a subclass can announce its own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed
            ' before raising.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One catalog product as sent over SOAP; scalar fields describe the item, while Inventory and
    ''' PriceTiers hold per-location stock and quantity price breaks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     Serializable()>  _
    Public Class Product
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private productRefNumField As String

        Private productIDField As String

        Private sKUField As String

        Private uPCField As String

        Private categoryField As String

        ''' <summary>
        ''' Boolean, Double and Date members cannot be Nothing, so each one except priceField is
        ''' paired with a Specified flag that tells the serializer whether a value was really given.
        ''' </summary>
        Private enabledField As Boolean

        ''' <summary>
        ''' Defaults to False, which by the XmlSerializer Specified convention leaves Enabled out of
        ''' the outgoing message; a caller must set it True alongside Enabled for a False value to
        ''' be sent at all.
        ''' </summary>
        Private enabledFieldSpecified As Boolean

        Private nameField As String

        Private descriptionField As String

        Private modelField As String

        Private weightField As Double

        Private weightFieldSpecified As Boolean

        Private shipWeightField As Double

        Private shipWeightFieldSpecified As Boolean

        ''' <summary>
        ''' Unlike the other Double fields, priceField has no Specified companion, so Price is
        ''' always written and an unset Price goes out as 0.
        ''' </summary>
        Private priceField As Double

        Private wholesalePriceField As Double

        Private wholesalePriceFieldSpecified As Boolean

        Private listPriceField As Double

        Private listPriceFieldSpecified As Boolean

        ''' <summary>
        ''' Kept as a string rather than a Date, so no date parsing or format check happens on
        ''' either side of serialization here.
        ''' </summary>
        Private dateAvailableField As String

        Private manufacturerField As String

        Private physicalGoodField As Boolean

        Private physicalGoodFieldSpecified As Boolean

        Private taxClassField As String

        ''' <summary>
        ''' String paired with an integer SOAP DataType on its property, the same pattern as the
        ''' search result counters.
        ''' </summary>
        Private minQuantityField As String

        Private imageURLField As String

        Private uRLField As String

        ''' <summary>
        ''' Defaults to Date.MinValue when never assigned; createdFieldSpecified is what separates
        ''' that default from a real creation time.
        ''' </summary>
        Private createdField As Date

        Private createdFieldSpecified As Boolean

        Private modifiedField As Date

        Private modifiedFieldSpecified As Boolean

        ''' <summary>
        ''' Both arrays stay Nothing until set, so a product with no stock rows or price breaks may
        ''' come back as Nothing rather than as an empty array.
        ''' </summary>
        Private inventoryField() As ProductInventory

        Private priceTiersField() As PriceTier

        Public Property ProductRefNum() As String
            Get
                Return Me.productRefNumField
            End Get
            Set
                Me.productRefNumField = value
                Me.RaisePropertyChanged("ProductRefNum")
            End Set
        End Property

        Public Property ProductID() As String
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
                Me.RaisePropertyChanged("ProductID")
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

        Public Property UPC() As String
            Get
                Return Me.uPCField
            End Get
            Set
                Me.uPCField = value
                Me.RaisePropertyChanged("UPC")
            End Set
        End Property

        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("Category")
            End Set
        End Property

        ''' <summary>
        ''' Reading Enabled as False is ambiguous on its own: check EnabledSpecified to learn
        ''' whether the value came from the message or is just the Boolean default.
        ''' </summary>
        Public Property Enabled() As Boolean
            Get
                Return Me.enabledField
            End Get
            Set
                Me.enabledField = value
                Me.RaisePropertyChanged("Enabled")
            End Set
        End Property

        ''' <summary>
        ''' SoapIgnore keeps the flag itself off the wire; it only steers whether Enabled is written
        ''' and records whether it was read.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property EnabledSpecified() As Boolean
            Get
                Return Me.enabledFieldSpecified
            End Get
            Set
                Me.enabledFieldSpecified = value
                Me.RaisePropertyChanged("EnabledSpecified")
            End Set
        End Property

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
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

        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
                Me.RaisePropertyChanged("Model")
            End Set
        End Property

        ''' <summary>
        ''' Weight and ShipWeight are separate values with separate Specified flags, so either can
        ''' be sent without the other.
        ''' </summary>
        Public Property Weight() As Double
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
                Me.RaisePropertyChanged("Weight")
            End Set
        End Property

        ''' <summary>
        ''' Setting Weight does not flip WeightSpecified; both setters must be called, in any order,
        ''' for the weight to be serialized.
        ''' </summary>
        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property WeightSpecified() As Boolean
            Get
                Return Me.weightFieldSpecified
            End Get
            Set
                Me.weightFieldSpecified = value
                Me.RaisePropertyChanged("WeightSpecified")
            End Set
        End Property

        Public Property ShipWeight() As Double
            Get
                Return Me.shipWeightField
            End Get
            Set
                Me.shipWeightField = value
                Me.RaisePropertyChanged("ShipWeight")
            End Set
        End Property

        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ShipWeightSpecified() As Boolean
            Get
                Return Me.shipWeightFieldSpecified
            End Get
            Set
                Me.shipWeightFieldSpecified = value
                Me.RaisePropertyChanged("ShipWeightSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Always serialized, since no PriceSpecified exists; assigning 0 and leaving it unset
        ''' produce the same message.
        ''' </summary>
        Public Property Price() As Double
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("Price")
            End Set
        End Property

        ''' <summary>
        ''' WholesalePrice and ListPrice follow the Specified pattern, so an unset wholesale price
        ''' is left out rather than sent as 0 the way Price is.
        ''' </summary>
        Public Property WholesalePrice() As Double
            Get
                Return Me.wholesalePriceField
            End Get
            Set
                Me.wholesalePriceField = value
                Me.RaisePropertyChanged("WholesalePrice")
            End Set
        End Property

        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property WholesalePriceSpecified() As Boolean
            Get
                Return Me.wholesalePriceFieldSpecified
            End Get
            Set
                Me.wholesalePriceFieldSpecified = value
                Me.RaisePropertyChanged("WholesalePriceSpecified")
            End Set
        End Property

        Public Property ListPrice() As Double
            Get
                Return Me.listPriceField
            End Get
            Set
                Me.listPriceField = value
                Me.RaisePropertyChanged("ListPrice")
            End Set
        End Property

        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property ListPriceSpecified() As Boolean
            Get
                Return Me.listPriceFieldSpecified
            End Get
            Set
                Me.listPriceFieldSpecified = value
                Me.RaisePropertyChanged("ListPriceSpecified")
            End Set
        End Property

        Public Property DateAvailable() As String
            Get
                Return Me.dateAvailableField
            End Get
            Set
                Me.dateAvailableField = value
                Me.RaisePropertyChanged("DateAvailable")
            End Set
        End Property

        Public Property Manufacturer() As String
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
                Me.RaisePropertyChanged("Manufacturer")
            End Set
        End Property

        ''' <summary>
        ''' PhysicalGood defaults to False; as with Enabled, PhysicalGoodSpecified must be True for
        ''' that False to reach the service.
        ''' </summary>
        Public Property PhysicalGood() As Boolean
            Get
                Return Me.physicalGoodField
            End Get
            Set
                Me.physicalGoodField = value
                Me.RaisePropertyChanged("PhysicalGood")
            End Set
        End Property

        <System.Xml.Serialization.SoapIgnoreAttribute()>  _
        Public Property PhysicalGoodSpecified() As Boolean
            Get
                Return Me.physicalGoodFieldSpecified
            End Get
            Set
                Me.physicalGoodFieldSpecified = value
                Me.RaisePropertyChanged("PhysicalGoodSpecified")
            End Set
        End Property

        Public Property TaxClass() As String
            Get
                Return Me.taxClassField
            End Get
            Set
                Me.taxClassField = value
                Me.RaisePropertyChanged("TaxClass")
            End Set
        End Property

        ''' <summary>
        ''' Text form of an xsd:integer, so "5" round-trips as the number 5; nothing on the Product
        ''' side stops a caller from assigning text that is not a number.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property MinQuantity() As String
            Get
                Return Me.minQuantityField
            End Get
            Set
                Me.minQuantityField = value
                Me.RaisePropertyChanged("MinQuantity")
            End Set
        End Property

        ''' <summary>
        ''' ImageURL and URL are plain strings; no URI parsing or validation is done when they are
        ''' set.
        ''' </summary>
        Public Property ImageURL() As String
            Get
                Return Me.imageURLField
            End Get
            Set
                Me.imageURLField = value
                Me.RaisePropertyChanged("ImageURL")
            End Set
        End Property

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
        ''' Sent only when CreatedSpecified is True; otherwise the Date.MinValue default stays local
        ''' and is never written.
        ''' </summary>
        Public Property Created() As Date
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
                Me.RaisePropertyChanged("Created")
            End Set
        End Property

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

        ''' <summary>
        ''' Same pairing rule as Created: Modified is read or written only together with
        ''' ModifiedSpecified.
        ''' </summary>
        Public Property Modified() As Date
            Get
                Return Me.modifiedField
            End Get
            Set
                Me.modifiedField = value
                Me.RaisePropertyChanged("Modified")
            End Set
        End Property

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

        ''' <summary>
        ''' Replacing the array raises Inventory, but editing a ProductInventory inside it raises
        ''' that item's own event, not this product's.
        ''' </summary>
        Public Property Inventory() As ProductInventory()
            Get
                Return Me.inventoryField
            End Get
            Set
                Me.inventoryField = value
                Me.RaisePropertyChanged("Inventory")
            End Set
        End Property

        ''' <summary>
        ''' Each PriceTier entry carries its own quantity, price and tier as strings, so ordering or
        ''' lookup by quantity is left to the caller.
        ''' </summary>
        Public Property PriceTiers() As PriceTier()
            Get
                Return Me.priceTiersField
            End Get
            Set
                Me.priceTiersField = value
                Me.RaisePropertyChanged("PriceTiers")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every one of the setters above routes through here with its property name as a literal
        ''' string, so renaming a property without updating its literal would send the old name to
        ''' listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One stock record for a product at a single location; all four values are strings with no
    ''' Specified flags, so each is simply omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     Serializable()>  _
    Public Class ProductInventory
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private inventoryLocationField As String

        ''' <summary>
        ''' Unlike MinQuantity, these quantities carry no integer DataType, so they are serialized
        ''' as plain strings and any numeric meaning is up to the caller.
        ''' </summary>
        Private qtyOnHandField As String

        Private qtyOnOrderField As String

        ''' <summary>
        ''' Same string form as Product.DateAvailable, so both can be compared as text without
        ''' conversion.
        ''' </summary>
        Private dateAvailableField As String

        Public Property InventoryLocation() As String
            Get
                Return Me.inventoryLocationField
            End Get
            Set
                Me.inventoryLocationField = value
                Me.RaisePropertyChanged("InventoryLocation")
            End Set
        End Property

        Public Property QtyOnHand() As String
            Get
                Return Me.qtyOnHandField
            End Get
            Set
                Me.qtyOnHandField = value
                Me.RaisePropertyChanged("QtyOnHand")
            End Set
        End Property

        Public Property QtyOnOrder() As String
            Get
                Return Me.qtyOnOrderField
            End Get
            Set
                Me.qtyOnOrderField = value
                Me.RaisePropertyChanged("QtyOnOrder")
            End Set
        End Property

        Public Property DateAvailable() As String
            Get
                Return Me.dateAvailableField
            End Get
            Set
                Me.dateAvailableField = value
                Me.RaisePropertyChanged("DateAvailable")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Separate copy of the helper so this class raises events without depending on Product.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' A quantity price break for a product; the values are held as strings, so comparing Qty
    ''' values numerically needs a parse, since "10" sorts before "9" as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     Serializable()>  _
    Public Class PriceTier
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private qtyField As String

        Private priceField As String

        Private customerTierField As String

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
        ''' Typed String here even though Product.Price is Double, so moving a value between them
        ''' needs an explicit conversion, such as Double.Parse on "19.99".
        ''' </summary>
        Public Property Price() As String
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
                Me.RaisePropertyChanged("Price")
            End Set
        End Property

        ''' <summary>
        ''' Kept as free text; the class applies no fixed set of allowed tiers.
        ''' </summary>
        Public Property CustomerTier() As String
            Get
                Return Me.customerTierField
            End Get
            Set
                Me.customerTierField = value
                Me.RaisePropertyChanged("CustomerTier")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One page of a customer search, built the same way as ProductSearchResult with matched and
    ''' returned counts and paging values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:usaepay"),  _
     Serializable()>  _
    Public Class CustomerSearchResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Array of CustomerObject, Nothing until set; as with Products, the setter stores the
        ''' reference without copying it.
        ''' </summary>
        Private customersField() As CustomerObject

        Private customersMatchedField As String

        Private customersReturnedField As String

        Private limitField As String

        Private startIndexField As String

        Public Property Customers() As CustomerObject()
            Get
                Return Me.customersField
            End Get
            Set
                Me.customersField = value
                Me.RaisePropertyChanged("Customers")
            End Set
        End Property

        ''' <summary>
        ''' Another xsd:integer held as text; nothing ties this count to the length of Customers.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property CustomersMatched() As String
            Get
                Return Me.customersMatchedField
            End Get
            Set
                Me.customersMatchedField = value
                Me.RaisePropertyChanged("CustomersMatched")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property CustomersReturned() As String
            Get
                Return Me.customersReturnedField
            End Get
            Set
                Me.customersReturnedField = value
                Me.RaisePropertyChanged("CustomersReturned")
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")>  _
        Public Property Limit() As String
            Get
                Return Me.limitField
            End Get
            Set
                Me.limitField = value
                Me.RaisePropertyChanged("Limit")
            End Set
        End Property

        ''' <summary>
        ''' StartIndex and Limit mirror the product search fields, so the same paging arithmetic
        ''' works for both result types.
        ''' </summary>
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

        ''' <summary>
        ''' RaiseEvent skips the call when no handler is attached, so setting properties with no
        ''' listeners has no effect beyond storing the value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
