Option Strict On
Option Explicit On


Namespace usaepay
    
    ''' <summary>
    ''' All operations here post the same SOAP action, "urn:ueSoapServerAction", so the service
    ''' cannot tell calls apart by action. Under RPC style the body wrapper element takes the
    ''' method's name and each part takes its parameter's name. Method names and parameter names,
    ''' including their case, are therefore part of the wire format, and renaming one changes what
    ''' the service receives. ConfigurationName is the value an endpoint's contract attribute in the
    ''' configuration file must carry: "usaepay.ueSoapServerPortType", not this interface's CLR
    ''' name. ReplyAction "*" lets the client accept a reply whatever action header it carries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="urn:usaepay", ConfigurationName:="usaepay.ueSoapServerPortType")>  _
    Public Interface ueSoapServerPortType
        
        ''' <summary>
        ''' The eight ServiceKnownType entries repeat on every operation. With Encoded use, elements
        ''' carry an xsi:type, and the XmlSerializer can only write or read a type it has been told
        ''' about. These types appear as array items or inside other objects, for example PriceTier
        ''' or LineItem. Removing one from an operation can make a message that contains that type
        ''' fail to serialize. The reply part addCustomerReturn is an xsd:integer held in a String.
        ''' xsd:integer has no upper bound, so a String avoids the overflow an Integer would hit
        ''' above 2147483647. It has the same wire type as the CustNum parameters of the other
        ''' customer operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function addCustomer(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject) As <System.ServiceModel.MessageParameterAttribute(Name:="addCustomerReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> String
        
        ''' <summary>
        ''' WCF pairs addCustomerAsync with addCustomer because its name is the sync name plus
        ''' "Async" and it returns a Task, so both map to one operation with one action. The
        ''' parameter list, the parameter attributes and the return MessageParameter name must match
        ''' the sync declaration exactly, or the contract fails to load when the channel is built.
        ''' The format and known-type attributes appear only on the sync declaration. A SOAP fault
        ''' surfaces when the Task is awaited, not when the method returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function addCustomerAsync(ByVal Token As ueSecurityToken, ByVal CustomerData As CustomerObject) As <System.ServiceModel.MessageParameterAttribute(Name:="addCustomerReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' CustNum and the reply are both declared xsd:integer, so the reply has the same wire type
        ''' as MethodID in getCustomerPaymentMethod and PaymentMethodID in
        ''' deleteCustomerPaymentMethod and runCustomerTransaction. Its text can go into those
        ''' parameters unchanged. MakeDefault and Verify are adjacent Booleans, so passing True,
        ''' False where False, True was meant still compiles. Named arguments such as
        ''' MakeDefault:=True, Verify:=False keep the two apart. If the reply must become a number,
        ''' note that Integer.Parse("3000000000") throws OverflowException. Use Long or
        ''' System.Numerics.BigInteger instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function addCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean) As <System.ServiceModel.MessageParameterAttribute(Name:="addCustomerPaymentMethodReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> String
        
        ''' <summary>
        ''' This is paired with addCustomerPaymentMethod, so the CustNum DataType attribute and the
        ''' MakeDefault, Verify order must stay the same as on the sync declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function addCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal PaymentMethod As PaymentMethod, ByVal MakeDefault As Boolean, ByVal Verify As Boolean) As <System.ServiceModel.MessageParameterAttribute(Name:="addCustomerPaymentMethodReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The reply part is named ProductRefNum, not addProductReturn. Product reference numbers
        ''' carry no integer DataType here or in getProduct, updateProduct, deleteProduct,
        ''' quickUpdateProduct, adjustInventory or getProductInventory. They are plain xsd:string
        ''' values, so adding DataType "integer" to them would change the wire type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function addProduct(ByVal Token As ueSecurityToken, ByVal Product As Product) As <System.ServiceModel.MessageParameterAttribute(Name:="ProductRefNum")> String
        
        ''' <summary>
        ''' The Task yields the ProductRefNum text. On both declarations it is a plain xsd:string,
        ''' with no SoapElement attribute on the return. Adding DataType "integer" to only one of
        ''' the two makes them differ, and they no longer describe one operation. getProduct,
        ''' updateProduct, deleteProduct and the other product calls take the same untyped string,
        ''' so keep the value as text. Converting it to a number and back turns "007" into "7",
        ''' which is a different string on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function addProductAsync(ByVal Token As ueSecurityToken, ByVal Product As Product) As <System.ServiceModel.MessageParameterAttribute(Name:="ProductRefNum")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The reply part is named ProductCategoryRefNum and is a plain xsd:string, unlike customer
        ''' and receipt numbers. The same untyped string is what getProductCategory,
        ''' updateProductCategory and deleteProductCategory take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function addProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory) As <System.ServiceModel.MessageParameterAttribute(Name:="ProductCategoryRefNum")> String
        
        ''' <summary>
        ''' The Task yields the ProductCategoryRefNum text, untyped on both declarations. Like every
        ''' async declaration in this interface, it takes no CancellationToken. An awaited call
        ''' therefore cannot be cancelled through this signature, and only the binding's timeouts
        ''' limit how long it runs. Adding a CancellationToken parameter would change the parameter
        ''' list and break the match with addProductCategory. The ProductCategory argument is
        ''' written as an encoded object under an element named ProductCategory, after the
        ''' parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function addProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategory As ProductCategory) As <System.ServiceModel.MessageParameterAttribute(Name:="ProductCategoryRefNum")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The reply part name includes "Response": addReceiptResponseReturn. It must match the
        ''' service's reply as written. The returned value is an xsd:integer string, the same wire
        ''' type as the ReceiptRefNum parameters of getReceipt, updateReceipt, deleteReceipt,
        ''' emailTransactionReceipt and renderReceipt.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function addReceipt(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt) As <System.ServiceModel.MessageParameterAttribute(Name:="addReceiptResponseReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> String
        
        ''' <summary>
        ''' The return keeps both the part name addReceiptResponseReturn and the integer DataType
        ''' from addReceipt. Dropping either one on this side alone makes the pair mismatch. The
        ''' Task's String has the same wire type as ReceiptRefNum in getReceipt, updateReceipt,
        ''' deleteReceipt, emailTransactionReceipt and renderReceipt, so it can be passed to them as
        ''' it is. If it must become a number, Long holds up to 9223372036854775807. xsd:integer has
        ''' no bound, so a False from Long.TryParse is a case to handle, not one to assume away.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function addReceiptAsync(ByVal Token As ueSecurityToken, ByVal Receipt As Receipt) As <System.ServiceModel.MessageParameterAttribute(Name:="addReceiptResponseReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' ProductRefNum is a plain string. Inventory travels as an encoded ProductInventory array,
        ''' which is one reason ProductInventory is in the known-type list. The reply is its own
        ''' ProductInventory array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function adjustInventory(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory) As <System.ServiceModel.MessageParameterAttribute(Name:="adjustInventoryReturn")> ProductInventory()
        
        ''' <summary>
        ''' Inventory goes out as an encoded SOAP array of ProductInventory. The Task yields a
        ''' ProductInventory array deserialized from adjustInventoryReturn, not the Inventory array
        ''' passed in. This declaration has no known-type or format attributes of its own. Its
        ''' encoding, including the ProductInventory known type its array items need, comes from
        ''' being paired with adjustInventory, so renaming either method breaks that pairing.
        ''' ProductRefNum stays an untyped string on both declarations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function adjustInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Inventory() As ProductInventory) As <System.ServiceModel.MessageParameterAttribute(Name:="adjustInventoryReturn")> System.Threading.Tasks.Task(Of ProductInventory())
        
        ''' <summary>
        ''' Amounts is an array of xsd:double, sent as an encoded SOAP array. Round each entry
        ''' first: 10.0 / 3 would go out as 3.3333333333333335. FromCurrency and ToCurrency are
        ''' plain strings that sit next to each other, so swapping them compiles. The reply is a
        ''' CurrencyConversion array, not a single object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function bulkCurrencyConversion(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double) As <System.ServiceModel.MessageParameterAttribute(Name:="bulkCurrencyConversionReturn")> CurrencyConversion()
        
        ''' <summary>
        ''' This must keep the Amounts() Double array and the bulkCurrencyConversionReturn name in
        ''' step with the sync form. The Task yields the CurrencyConversion array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function bulkCurrencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amounts() As Double) As <System.ServiceModel.MessageParameterAttribute(Name:="bulkCurrencyConversionReturn")> System.Threading.Tasks.Task(Of CurrencyConversion())
        
        ''' <summary>
        ''' Amount is an xsd:double, so binary rounding reaches the wire. Ten additions of 0.1 give
        ''' 0.9999999999999999, and that is the value sent. Round to the currency's minor unit
        ''' before calling. RefNum is an xsd:integer string, for example "3105521".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function captureTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.ServiceModel.MessageParameterAttribute(Name:="captureTransactionReturn")> TransactionResponse
        
        ''' <summary>
        ''' Amount is still a Double here, so the same rounding rule applies. The Task completes
        ''' only when the reply arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function captureTransactionAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.ServiceModel.MessageParameterAttribute(Name:="captureTransactionReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' BatchRefNum is an xsd:integer string. The Boolean reply is the service's answer; errors
        ''' raised as SOAP faults throw instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function closeBatch(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="closeBatchReturn")> Boolean
        
        ''' <summary>
        ''' BatchRefNum keeps the integer DataType, the same one used by getBatchStatusAsync and
        ''' getBatchTransactionsAsync, so one batch number string serves all three. The Task yields
        ''' the Boolean from closeBatchReturn. A False result and a faulted Task are different
        ''' outcomes. False is a reply the service sent. A fault, a timeout or a broken connection
        ''' gives no Boolean at all and raises an exception at the await. Code that only checks the
        ''' Boolean, and does not await inside a Try block, misses the second kind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function closeBatchAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="closeBatchReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' RefNum is the transaction's xsd:integer reference. UpdateData is a FieldValue array. The
        ''' reply convertTranToCustReturn is an xsd:integer string, the same wire type as CustNum.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function convertTranToCust(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal UpdateData() As FieldValue) As <System.ServiceModel.MessageParameterAttribute(Name:="convertTranToCustReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> String
        
        ''' <summary>
        ''' RefNum goes in and a customer number comes back, both as xsd:integer text, so the two
        ''' are easy to confuse. The Task's String belongs in CustNum parameters such as
        ''' getCustomer's, not in RefNum parameters such as getTransaction's, although both compile.
        ''' UpdateData is a FieldValue array, so its content is data and the compiler cannot check
        ''' it. The integer DataType on RefNum and on the return must appear here exactly as on
        ''' convertTranToCust.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function convertTranToCustAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal UpdateData() As FieldValue) As <System.ServiceModel.MessageParameterAttribute(Name:="convertTranToCustReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Two parameters share the type ueSecurityToken: CopyFromToken comes first and CopyToToken
        ''' last, with CustNum between them. Swapping the two tokens compiles and produces a
        ''' well-formed request, so only argument order keeps source and destination apart. The
        ''' reply copyCustomerReturn is a separate xsd:integer string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function copyCustomer(ByVal CopyFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="copyCustomerReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> String
        
        ''' <summary>
        ''' The token order CopyFromToken, CustNum, CopyToToken must match copyCustomer, since both
        ''' declarations describe one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function copyCustomerAsync(ByVal CopyFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CopyToToken As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="copyCustomerReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' This operation has eight parameters, all positional in RPC style: FileName, AutoStart,
        ''' Format, Encoding, Fields, Data and OverrideDuplicates follow the token. AutoStart and
        ''' OverrideDuplicates are both Boolean but far apart in the list. Format and Encoding are
        ''' adjacent strings, so swapping them compiles. Data is one String element holding the
        ''' whole upload. The reply is a BatchUploadStatus, the same type getBatchUploadStatus
        ''' returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function createBatchUpload(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean) As <System.ServiceModel.MessageParameterAttribute(Name:="createBatchUploadReturn")> BatchUploadStatus
        
        ''' <summary>
        ''' All eight parameters must stay in the same order and with the same names as
        ''' createBatchUpload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function createBatchUploadAsync(ByVal Token As ueSecurityToken, ByVal FileName As String, ByVal AutoStart As Boolean, ByVal Format As String, ByVal Encoding As String, ByVal Fields() As String, ByVal Data As String, ByVal OverrideDuplicates As Boolean) As <System.ServiceModel.MessageParameterAttribute(Name:="createBatchUploadReturn")> System.Threading.Tasks.Task(Of BatchUploadStatus)
        
        ''' <summary>
        ''' This is the single-amount counterpart of bulkCurrencyConversion, with the same parameter
        ''' order. Amount is a Double, so the same rounding rule applies. The reply is one
        ''' CurrencyConversion under currencyConversionReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function currencyConversion(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double) As <System.ServiceModel.MessageParameterAttribute(Name:="currencyConversionReturn")> CurrencyConversion
        
        ''' <summary>
        ''' FromCurrency, ToCurrency and Amount follow the token in that order, as in the sync form
        ''' and in bulkCurrencyConversionAsync. Amount is written with invariant formatting, so
        ''' 1234.5 goes out as "1234.5" whatever the machine's culture, with no thousands separator.
        ''' Infinity and NaN are legal Double values, written as "INF" and "NaN". In VB, 10 / 0.0
        ''' gives Infinity rather than throwing, so check Double.IsNaN and Double.IsInfinity before
        ''' calling when an amount comes from a division.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function currencyConversionAsync(ByVal Token As ueSecurityToken, ByVal FromCurrency As String, ByVal ToCurrency As String, ByVal Amount As Double) As <System.ServiceModel.MessageParameterAttribute(Name:="currencyConversionReturn")> System.Threading.Tasks.Task(Of CurrencyConversion)
        
        ''' <summary>
        ''' CustNum is an xsd:integer string. The reply is a Boolean under deleteCustomerReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function deleteCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteCustomerReturn")> Boolean
        
        ''' <summary>
        ''' The Task yields deleteCustomerReturn as a Boolean. CustNum has the wire type that
        ''' addCustomer, searchCustomerID and convertTranToCust return. The untyped CustID passed to
        ''' searchCustomerID is a different kind of value and is not xsd:integer text.
        ''' deleteCustomer, disableCustomer and enableCustomer all take one integer CustNum and
        ''' return a Boolean. Calling the wrong one of the three is therefore a mistake the compiler
        ''' cannot see, and it sends a well-formed request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function deleteCustomerAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteCustomerReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' The parameter is spelled Custnum with a lowercase "n", unlike CustNum everywhere else.
        ''' Under RPC style that spelling is the element name sent, so keep it as it stands. Custnum
        ''' and PaymentMethodID are both xsd:integer strings next to each other, so passing them in
        ''' the wrong order still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function deleteCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Custnum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteCustomerPaymentMethodReturn")> Boolean
        
        ''' <summary>
        ''' This keeps the lowercase Custnum spelling to match deleteCustomerPaymentMethod and the
        ''' wire element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function deleteCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Custnum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteCustomerPaymentMethodReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' ProductRefNum is a plain string with no integer DataType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function deleteProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteProductReturn")> Boolean
        
        ''' <summary>
        ''' ProductRefNum has no DataType on either declaration, unlike the integer identifiers used
        ''' by the customer, receipt and batch calls. Any text, including letters, is a valid value
        ''' on the wire. The Task yields deleteProductReturn. Deleting a product and deleting a
        ''' category have the same shape: one plain string in, a Boolean out. Passing a
        ''' ProductCategoryRefNum here compiles and produces a well-formed request, so only the
        ''' variable the caller picks keeps the two kinds of reference apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function deleteProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteProductReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' ProductCategoryRefNum is a plain string, the type addProductCategory returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function deleteProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteProductCategoryReturn")> Boolean
        
        ''' <summary>
        ''' The argument is the untyped text that addProductCategory returns under
        ''' ProductCategoryRefNum. It is sent unaltered, so leading or trailing spaces, as in " 12",
        ''' reach the service as part of the value. The Task yields deleteProductCategoryReturn. The
        ''' parameter name is the element written inside the request wrapper. Renaming it on one
        ''' declaration breaks the pairing, and renaming it on both changes the element the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function deleteProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteProductCategoryReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' ReceiptRefNum is an xsd:integer string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function deleteReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteReceiptReturn")> Boolean
        
        ''' <summary>
        ''' ReceiptRefNum carries the integer DataType on both declarations and has the wire type
        ''' addReceipt returns under addReceiptResponseReturn. The Task yields deleteReceiptReturn.
        ''' xsd:integer allows a leading sign and leading zeros, so "012" and "+12" are both
        ''' lexically valid forms of twelve. This declaration does not settle whether the service
        ''' treats them as the same receipt. Passing the text exactly as it was received avoids the
        ''' question.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function deleteReceiptAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="deleteReceiptReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' This has the same shape as enableCustomer: one integer CustNum in, a Boolean out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function disableCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="disableCustomerReturn")> Boolean
        
        ''' <summary>
        ''' This has the same shape as enableCustomerAsync and deleteCustomerAsync: one integer
        ''' CustNum in, a Task of Boolean out. Only the wrapper element disableCustomer tells the
        ''' service which action is meant. The Boolean is read from disableCustomerReturn, and the
        ''' MessageParameter name here must equal the sync one. A customer number held as a Long
        ''' becomes valid text with ToString(CultureInfo.InvariantCulture), so 10482 becomes
        ''' "10482", with only digits and an ASCII minus sign when the value is negative.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function disableCustomerAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="disableCustomerReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' RefNum and ReceiptRefNum are both xsd:integer strings in adjacent positions, so swapping
        ''' them compiles. Email is a plain string sent as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function emailTransactionReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Email As String) As <System.ServiceModel.MessageParameterAttribute(Name:="emailTransactionReceiptReturn")> Boolean
        
        ''' <summary>
        ''' Three String arguments follow the token, RefNum, ReceiptRefNum and Email, so any swap
        ''' among them compiles. An address in an integer slot is at least not valid xsd:integer
        ''' text. Swapping RefNum and ReceiptRefNum, however, gives two well-formed integers and a
        ''' valid request. Named arguments such as RefNum:= and ReceiptRefNum:= prevent that. The
        ''' Task yields emailTransactionReceiptReturn. Both integer DataType attributes must sit on
        ''' the same two parameters as in the sync declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function emailTransactionReceiptAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Email As String) As <System.ServiceModel.MessageParameterAttribute(Name:="emailTransactionReceiptReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' This is the same call as emailTransactionReceipt except that the receipt is named by the
        ''' plain string ReceiptName instead of the integer ReceiptRefNum. The order is RefNum,
        ''' ReceiptName, Email.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function emailTransactionReceiptByName(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String) As <System.ServiceModel.MessageParameterAttribute(Name:="emailTransactionReceiptByNameReturn")> Boolean
        
        ''' <summary>
        ''' Compared with emailTransactionReceiptAsync, the middle argument is named ReceiptName and
        ''' has no DataType, so both the wrapper and that element differ. ReceiptName and Email are
        ''' adjacent untyped strings. Swapping them compiles and sends a well-formed request, and
        ''' nothing on the client side notices. RefNum keeps its integer DataType on both
        ''' declarations. The Task yields emailTransactionReceiptByNameReturn as a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function emailTransactionReceiptByNameAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal Email As String) As <System.ServiceModel.MessageParameterAttribute(Name:="emailTransactionReceiptByNameReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' This is the counterpart of disableCustomer, with an identical signature, so only the
        ''' operation name differs on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function enableCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="enableCustomerReturn")> Boolean
        
        ''' <summary>
        ''' The Task yields enableCustomerReturn. To disable and then re-enable a customer, await
        ''' disableCustomerAsync before starting enableCustomerAsync. Two outstanding Tasks are two
        ''' independent requests, and nothing in this contract orders them at the service, so the
        ''' later one could be handled first. CustNum keeps the integer DataType on both
        ''' declarations, like every other CustNum in the interface except the lowercase Custnum of
        ''' deleteCustomerPaymentMethod.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function enableCustomerAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="enableCustomerReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' The only argument is the token, and the reply is one AccountDetails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getAccountDetails(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getAccountDetailsReturn")> AccountDetails
        
        ''' <summary>
        ''' Only the token is sent, so the request body is the getAccountDetails wrapper holding one
        ''' ueSecurityToken element. The Task yields one AccountDetails from
        ''' getAccountDetailsReturn. With no other input, repeated calls that use the same token
        ''' object send the same request. A caller that needs the details in several places can
        ''' await one Task and share its result, rather than start several round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getAccountDetailsAsync(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getAccountDetailsReturn")> System.Threading.Tasks.Task(Of AccountDetails)
        
        ''' <summary>
        ''' The reply part is named getBankListDetailsReturn, not getBankListReturn. The
        ''' MessageParameter name has to equal the part name in the service's reply, so it must not
        ''' be normalised to the usual pattern. Each Bank item is typed through the known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getBankList(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getBankListDetailsReturn")> Bank()
        
        ''' <summary>
        ''' The reply name getBankListDetailsReturn must stay identical to the sync form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getBankListAsync(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getBankListDetailsReturn")> System.Threading.Tasks.Task(Of Bank())
        
        ''' <summary>
        ''' BatchRefNum has the same integer string type as in closeBatch and getBatchTransactions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getBatchStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getBatchStatusReturn")> BatchStatus
        
        ''' <summary>
        ''' The Task yields a BatchStatus from getBatchStatusReturn. BatchRefNum has the integer
        ''' DataType here, in getBatchTransactionsAsync and in closeBatchAsync, so one string works
        ''' for all three. Reading the status and then closing the batch are two round trips, and
        ''' the batch can change between them. A status read before closeBatchAsync therefore does
        ''' not show the state the close will meet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getBatchStatusAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getBatchStatusReturn")> System.Threading.Tasks.Task(Of BatchStatus)
        
        ''' <summary>
        ''' The reply is a TransactionObject array for the batch. BatchRefNum is an xsd:integer
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getBatchTransactions(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getBatchTransactionsReturn")> TransactionObject()
        
        ''' <summary>
        ''' The Task yields a TransactionObject array. Each element has the type getTransactionAsync
        ''' yields for one RefNum, so per-item handling can be shared. There is no Start or Limit
        ''' here, unlike the search operations, so the whole batch arrives in a single reply. The
        ''' binding's MaxReceivedMessageSize, 65536 bytes by default in WCF, must be large enough
        ''' for it, or the await fails. BatchRefNum keeps the integer DataType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getBatchTransactionsAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal BatchRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getBatchTransactionsReturn")> System.Threading.Tasks.Task(Of TransactionObject())
        
        ''' <summary>
        ''' UploadRefNum is an xsd:integer string. It has the same type in pauseBatchUpload and
        ''' runBatchUpload, and the reply type matches createBatchUpload's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getBatchUploadStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getBatchUploadStatusReturn")> BatchUploadStatus
        
        ''' <summary>
        ''' The Task yields a BatchUploadStatus, the type createBatchUpload returns, so the first
        ''' status and later polled ones can be handled by the same code. UploadRefNum has the
        ''' integer DataType. BatchRefNum elsewhere has the same wire type, so the compiler cannot
        ''' tell the two identifiers apart. When polling in a loop, await each Task before starting
        ''' the next. Otherwise several status requests are outstanding at once and can complete out
        ''' of order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getBatchUploadStatusAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getBatchUploadStatusReturn")> System.Threading.Tasks.Task(Of BatchUploadStatus)
        
        ''' <summary>
        ''' RefNum is an xsd:integer string. The reply is a single CheckTrace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getCheckTrace(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCheckTraceReturn")> CheckTrace
        
        ''' <summary>
        ''' RefNum keeps its integer DataType, the same wire type as in getTransaction,
        ''' captureTransaction and voidTransaction, so one stored transaction reference serves all
        ''' of them. The Task yields one CheckTrace from getCheckTraceReturn. "2147483648" is valid
        ''' xsd:integer text but does not fit an Integer. Holding RefNum as an Integer in calling
        ''' code would overflow where this String does not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getCheckTraceAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCheckTraceReturn")> System.Threading.Tasks.Task(Of CheckTrace)
        
        ''' <summary>
        ''' CustNum is an xsd:integer string, for example "10482". Leading or trailing spaces are
        ''' not part of xsd:integer's lexical form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerReturn")> CustomerObject
        
        ''' <summary>
        ''' The Task yields the CustomerObject from getCustomerReturn. addCustomer and
        ''' updateCustomer send the same type as CustomerData, so a fetched object can be changed
        ''' and passed to updateCustomerAsync together with the same CustNum text. CustNum keeps the
        ''' integer DataType on both declarations. Trimming is the caller's job: " 10482" with a
        ''' space is not in xsd:integer's lexical form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getCustomerAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerReturn")> System.Threading.Tasks.Task(Of CustomerObject)
        
        ''' <summary>
        ''' The reply type is TransactionSearchResult, the same type searchTransactions returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getCustomerHistory(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerHistoryReturn")> TransactionSearchResult
        
        ''' <summary>
        ''' The Task yields a TransactionSearchResult, the type searchTransactionsAsync also yields,
        ''' so code that reads search results can read a customer's history too. Unlike the
        ''' searches, this call has no Start, Limit or Sort. The only selector is CustNum with its
        ''' integer DataType, so everything returned arrives in one reply, bounded by the binding's
        ''' MaxReceivedMessageSize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getCustomerHistoryAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerHistoryReturn")> System.Threading.Tasks.Task(Of TransactionSearchResult)
        
        ''' <summary>
        ''' The second identifier is named MethodID here, while deleteCustomerPaymentMethod and
        ''' runCustomerTransaction call it PaymentMethodID. Each name is the element that operation
        ''' sends, so do not unify them. CustNum and MethodID are both integer strings in adjacent
        ''' positions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getCustomerPaymentMethod(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal MethodID As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerPaymentMethodReturn")> PaymentMethod
        
        ''' <summary>
        ''' The two integer strings are CustNum and MethodID, spelled as in getCustomerPaymentMethod
        ''' and not as PaymentMethodID. The Task yields one PaymentMethod. The reply of
        ''' addCustomerPaymentMethodAsync has the same wire type as MethodID. Putting it in the
        ''' CustNum slot instead compiles and sends two valid integers, so a named argument such as
        ''' MethodID:=id is the simplest guard against swapping them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal MethodID As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerPaymentMethodReturn")> System.Threading.Tasks.Task(Of PaymentMethod)
        
        ''' <summary>
        ''' The reply is a PaymentMethod array. Only CustNum selects it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getCustomerPaymentMethods(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerPaymentMethodsReturn")> PaymentMethod()
        
        ''' <summary>
        ''' The Task yields a PaymentMethod array from getCustomerPaymentMethodsReturn. Each element
        ''' has the type getCustomerPaymentMethodAsync yields singly. The declared result is an
        ''' array reference, which the language allows to be Nothing, so code that loops over it
        ''' with For Each should test for Nothing first. CustNum keeps the integer DataType on both
        ''' declarations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getCustomerPaymentMethodsAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerPaymentMethodsReturn")> System.Threading.Tasks.Task(Of PaymentMethod())
        
        ''' <summary>
        ''' Report, Options and Format come in the same order as in getReport. The report comes back
        ''' as one String under getCustomerReportReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getCustomerReport(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerReportReturn")> String
        
        ''' <summary>
        ''' Report, Options and Format come in that order on both declarations. Report and Format
        ''' are plain strings separated by the FieldValue array, so swapping them compiles. The Task
        ''' yields the whole report as one String under getCustomerReportReturn. Once the reply
        ''' arrives the report is held completely in memory, and its size is limited by the
        ''' binding's MaxReceivedMessageSize. getReportAsync takes the same three arguments, so the
        ''' preparation code can be shared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getCustomerReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomerReportReturn")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The token is the only input. The reply is a FieldValue array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getCustomFields(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomFieldsReturn")> FieldValue()
        
        ''' <summary>
        ''' Only the token is sent. The Task yields a FieldValue array, the element type that
        ''' quickUpdateCustomer and convertTranToCust send as UpdateData and the report calls send
        ''' as Options. FieldValue appears in the sync declaration's known-type list, which lets
        ''' each encoded array item be read with its xsi:type. This declaration has no known-type
        ''' attributes of its own and relies on that pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getCustomFieldsAsync(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getCustomFieldsReturn")> System.Threading.Tasks.Task(Of FieldValue())
        
        ''' <summary>
        ''' ProductRefNum is a plain string. The reply is one Product.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getProductReturn")> Product
        
        ''' <summary>
        ''' ProductRefNum is untyped here, as in getProduct, and the Task yields one Product from
        ''' getProductReturn. addProduct and updateProduct send the same type, so a fetched Product
        ''' can be changed and written back through updateProductAsync with the same reference text.
        ''' PriceTier and ProductInventory are in the sync declaration's known-type list, so a
        ''' Product whose members hold those types can be deserialized here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getProductReturn")> System.Threading.Tasks.Task(Of Product)
        
        ''' <summary>
        ''' ProductCategoryRefNum is a plain string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getProductCategoryReturn")> ProductCategory
        
        ''' <summary>
        ''' The Task yields one ProductCategory from getProductCategoryReturn. The argument has the
        ''' untyped wire type that addProductCategory returns under ProductCategoryRefNum. A product
        ''' reference has the same type and also compiles here, producing a well-formed request for
        ''' the wrong kind of record. The parameter keeps its exact name on both declarations
        ''' because the request element is named after it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getProductCategoryReturn")> System.Threading.Tasks.Task(Of ProductCategory)
        
        ''' <summary>
        ''' The token is the only input, and the reply is a ProductCategory array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getProductCategories(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getProductCategoriesReturn")> ProductCategory()
        
        ''' <summary>
        ''' Only the token goes out. The Task yields the whole ProductCategory array from
        ''' getProductCategoriesReturn in one reply, with no paging arguments. Each element has the
        ''' type getProductCategoryAsync yields singly. The list can be loaded once and searched
        ''' locally instead of making one round trip per category, at the cost of reading every
        ''' category each time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getProductCategoriesAsync(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getProductCategoriesReturn")> System.Threading.Tasks.Task(Of ProductCategory())
        
        ''' <summary>
        ''' ProductRefNum is a plain string. The reply is a ProductInventory array, the same type
        ''' adjustInventory sends and returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getProductInventory(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getProductInventoryReturn")> ProductInventory()
        
        ''' <summary>
        ''' The Task yields a ProductInventory array, the same element type that
        ''' adjustInventoryAsync sends and returns. Reading inventory and then adjusting it are two
        ''' separate requests. Another client's change can arrive between them, so a figure read
        ''' here may be stale when it is passed back through adjustInventoryAsync. ProductRefNum
        ''' stays a plain string without a DataType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getProductInventoryAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getProductInventoryReturn")> System.Threading.Tasks.Task(Of ProductInventory())
        
        ''' <summary>
        ''' ReceiptRefNum is an xsd:integer string. The reply is one Receipt.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getReceiptReturn")> Receipt
        
        ''' <summary>
        ''' ReceiptRefNum keeps the integer DataType, and the Task yields one Receipt from
        ''' getReceiptReturn. addReceipt and updateReceipt send the same type, so a fetched receipt
        ''' can be changed and sent back through updateReceiptAsync with the same ReceiptRefNum.
        ''' getReceiptByNameAsync reaches a receipt through the untyped Name instead and yields the
        ''' same type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getReceiptAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getReceiptReturn")> System.Threading.Tasks.Task(Of Receipt)
        
        ''' <summary>
        ''' The parameter named Name is the element name sent. It is unrelated to the Name argument
        ''' of the MessageParameter attribute on the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getReceiptByName(ByVal Token As ueSecurityToken, ByVal Name As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getReceiptByNameReturn")> Receipt
        
        ''' <summary>
        ''' Name is untyped text sent exactly as given, including case and surrounding spaces, so
        ''' "Invoice" and "invoice " are different values on the wire. The Task yields one Receipt,
        ''' the type getReceiptAsync yields from an integer ReceiptRefNum. The parameter must stay
        ''' called Name on both declarations because that is the element name inside the request
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getReceiptByNameAsync(ByVal Token As ueSecurityToken, ByVal Name As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getReceiptByNameReturn")> System.Threading.Tasks.Task(Of Receipt)
        
        ''' <summary>
        ''' Target is a plain string. The reply is a Receipt array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getReceipts(ByVal Token As ueSecurityToken, ByVal Target As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getReceiptsReturn")> Receipt()
        
        ''' <summary>
        ''' Target is an untyped string sent unchanged. The Task yields a Receipt array from
        ''' getReceiptsReturn, and each element has the type getReceiptAsync yields singly. There
        ''' are no paging arguments, so every receipt returned arrives in one reply. The parameter
        ''' name Target must match the sync declaration because it is also the request element's
        ''' name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getReceiptsAsync(ByVal Token As ueSecurityToken, ByVal Target As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getReceiptsReturn")> System.Threading.Tasks.Task(Of Receipt())
        
        ''' <summary>
        ''' Options is a FieldValue array between Report and Format. The reply is one String, not a
        ''' structured object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getReport(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getReportReturn")> String
        
        ''' <summary>
        ''' Report, Options and Format keep the order used by getReport and getCustomerReportAsync,
        ''' so code that builds calls to both can share the argument preparation. Only the wrapper
        ''' element differs. The Task yields one String from getReportReturn. Report and Format are
        ''' plain strings on either side of the FieldValue array, so swapping the two compiles and
        ''' sends a well-formed request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getReportAsync(ByVal Token As ueSecurityToken, ByVal Report As String, ByVal Options() As FieldValue, ByVal Format As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getReportReturn")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The token is the only input. The reply is a CurrencyObject array, and CurrencyObject is
        ''' in the known-type list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getSupportedCurrencies(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getSupportedCurrenciesReturn")> CurrencyObject()
        
        ''' <summary>
        ''' Only the token goes out, and the Task yields a CurrencyObject array. CurrencyObject is
        ''' in the sync declaration's known-type list, which lets each array item with its xsi:type
        ''' be read. The FromCurrency and ToCurrency arguments of the conversion calls are untyped
        ''' strings. The compiler does not check them against this list, so any such check has to be
        ''' written in the calling code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getSupportedCurrenciesAsync(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getSupportedCurrenciesReturn")> System.Threading.Tasks.Task(Of CurrencyObject())
        
        ''' <summary>
        ''' FromPosition is an xsd:integer string, the same wire type getSyncLogCurrentPosition
        ''' returns. ObjectName is a plain string that precedes it. The reply is a SyncLog array,
        ''' and SyncLog is in the known-type list for that reason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getSyncLog(ByVal Token As ueSecurityToken, ByVal ObjectName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal FromPosition As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getSyncLogReturn")> SyncLog()
        
        ''' <summary>
        ''' ObjectName comes first and FromPosition second. Both are Strings, so swapping them
        ''' compiles, but only FromPosition carries the integer DataType. The Task yields a SyncLog
        ''' array. Comparing positions as strings gives wrong answers: "9".CompareTo("10") is
        ''' positive, which puts 9 after 10. Compare them after System.Numerics.BigInteger.Parse,
        ''' which, like xsd:integer, has no upper bound.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getSyncLogAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal FromPosition As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getSyncLogReturn")> System.Threading.Tasks.Task(Of SyncLog())
        
        ''' <summary>
        ''' The reply part is an xsd:integer held in a String, so a position larger than 2147483647
        ''' is carried without overflow. It has the same type as getSyncLog's FromPosition.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getSyncLogCurrentPosition(ByVal Token As ueSecurityToken, ByVal ObjectName As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getSyncLogCurrentPositionReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> String
        
        ''' <summary>
        ''' The Task yields the position as xsd:integer text, the same wire type as
        ''' getSyncLogAsync's FromPosition. Reading the position and then fetching from it are two
        ''' separate requests, so entries can be added between them. Keep the text as received.
        ''' Converting it through Integer throws OverflowException for "2147483648", while Long
        ''' still holds that value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getSyncLogCurrentPositionAsync(ByVal Token As ueSecurityToken, ByVal ObjectName As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getSyncLogCurrentPositionReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The token is the only input, and the reply is one SystemInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getSystemInfo(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getSystemInfoReturn")> SystemInfo
        
        ''' <summary>
        ''' Only the token goes out, and the Task yields one SystemInfo from getSystemInfoReturn.
        ''' getAccountDetails, getBankList, getCustomFields, getProductCategories and
        ''' getSupportedCurrencies share this token-only shape. When one of these fails, the cause
        ''' lies in the token, the endpoint or the binding, not in operation arguments, which makes
        ''' this a simple first call for checking a new configuration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getSystemInfoAsync(ByVal Token As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="getSystemInfoReturn")> System.Threading.Tasks.Task(Of SystemInfo)
        
        ''' <summary>
        ''' RefNum is an xsd:integer string. The reply is one TransactionObject.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getTransactionReturn")> TransactionObject
        
        ''' <summary>
        ''' RefNum keeps the integer DataType, and the Task yields a full TransactionObject.
        ''' getTransactionCustomAsync takes the same RefNum with a list of field names and yields
        ''' FieldValue items. getTransactionStatusAsync yields a TransactionResponse. All three
        ''' identify the transaction the same way, so one stored RefNum string serves each of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getTransactionAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getTransactionReturn")> System.Threading.Tasks.Task(Of TransactionObject)
        
        ''' <summary>
        ''' Fields is a String array of field names. The reply is a FieldValue array rather than a
        ''' TransactionObject.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getTransactionCustom(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Fields() As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getTransactionCustomReturn")> FieldValue()
        
        ''' <summary>
        ''' Fields is a String array of names, sent as an encoded array after RefNum. The names are
        ''' not checked at compile time, so a typo still gives a well-formed request. The Task
        ''' yields a FieldValue array, not a TransactionObject. The parameter list, including the
        ''' integer DataType on RefNum and the Fields() array type, must match getTransactionCustom.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getTransactionCustomAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Fields() As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getTransactionCustomReturn")> System.Threading.Tasks.Task(Of FieldValue())
        
        ''' <summary>
        ''' StartDate and EndDate are plain xsd:string values, not dates, so the serializer does no
        ''' date formatting and the caller builds the text. The four string parameters StartDate,
        ''' EndDate, Report and Format are all the same type, so a swap compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getTransactionReport(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getTransactionReportReturn")> String
        
        ''' <summary>
        ''' StartDate and EndDate are text that the caller formats. A DateTime must be converted
        ''' first, with an explicit format string and CultureInfo.InvariantCulture, because the
        ''' current culture can change digit order and separators. This declaration sets no format.
        ''' The four strings after the token keep the order StartDate, EndDate, Report, Format. The
        ''' Task yields the report as one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getTransactionReportAsync(ByVal Token As ueSecurityToken, ByVal StartDate As String, ByVal EndDate As String, ByVal Report As String, ByVal Format As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getTransactionReportReturn")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The reply is a TransactionResponse, the same type the run* operations return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function getTransactionStatus(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getTransactionStatusReturn")> TransactionResponse
        
        ''' <summary>
        ''' The Task yields a TransactionResponse, the type yielded by the run* calls,
        ''' captureTransaction and refundTransaction. Code that reads the response of a sale can
        ''' read a later status check the same way. RefNum keeps the integer DataType on both
        ''' declarations. A response stored when a transaction was created and one fetched here come
        ''' from separate requests and can differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function getTransactionStatusAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="getTransactionStatusReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' As in copyCustomer, MoveFromToken is first and MoveToToken is third, both of the same
        ''' type, so the compiler cannot catch them being swapped. CustNum is an xsd:integer string,
        ''' for example "10482", and the reply moveCustomerReturn has the same integer type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function moveCustomer(ByVal MoveFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="moveCustomerReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> String
        
        ''' <summary>
        ''' The parameter names and order must equal moveCustomer's, including the two tokens.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function moveCustomerAsync(ByVal MoveFromToken As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal MoveToToken As ueSecurityToken) As <System.ServiceModel.MessageParameterAttribute(Name:="moveCustomerReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The Boolean reply comes under pauseBatchUploadReturn. A failure reported as a SOAP fault
        ''' throws instead of returning False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function pauseBatchUpload(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="pauseBatchUploadReturn")> Boolean
        
        ''' <summary>
        ''' UploadRefNum keeps the integer DataType, as in runBatchUploadAsync and
        ''' getBatchUploadStatusAsync. Pause and run have identical signatures, so calling the wrong
        ''' one compiles. The Task yields pauseBatchUploadReturn. If pause and run are both started
        ''' without awaiting the first, nothing in this contract sets the order in which they reach
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function pauseBatchUploadAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="pauseBatchUploadReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' Params is a TransactionRequestObject, the same type runSale takes. The parameter name
        ''' Params is the element sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function postAuth(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="postAuthReturn")> TransactionResponse
        
        ''' <summary>
        ''' Params is the same TransactionRequestObject that runSaleAsync and runAuthOnlyAsync take,
        ''' so shared code can build the request. The wrapper element postAuth is what selects this
        ''' operation. The Task yields a TransactionResponse from postAuthReturn. The parameter is
        ''' named Params on both declarations, not Parameters as in runTransaction, and that name is
        ''' the element sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function postAuthAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="postAuthReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' UpdateData is a FieldValue array, so the field names inside it are plain strings the
        ''' compiler does not check. CustNum is an xsd:integer string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function quickUpdateCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal UpdateData() As FieldValue) As <System.ServiceModel.MessageParameterAttribute(Name:="quickUpdateCustomerReturn")> Boolean
        
        ''' <summary>
        ''' UpdateData is a FieldValue array sent after the integer CustNum. updateCustomerAsync
        ''' sends the whole CustomerObject instead. The Task yields quickUpdateCustomerReturn. An
        ''' empty array is still a valid encoded array, so whether such a call changes anything is
        ''' up to the service, not this contract. CustNum keeps the integer DataType on both
        ''' declarations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function quickUpdateCustomerAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal UpdateData() As FieldValue) As <System.ServiceModel.MessageParameterAttribute(Name:="quickUpdateCustomerReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' ProductRefNum is a plain string here, unlike CustNum in quickUpdateCustomer. UpdateData
        ''' is a FieldValue array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function quickUpdateProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue) As <System.ServiceModel.MessageParameterAttribute(Name:="quickUpdateProductReturn")> Boolean
        
        ''' <summary>
        ''' ProductRefNum is untyped here, while quickUpdateCustomerAsync's CustNum carries the
        ''' integer DataType. Otherwise the two share one shape: an identifier, a FieldValue array,
        ''' a Boolean reply. Each declaration sets its own wire type, so the same String variable
        ''' goes out as xsd:integer in one call and as xsd:string in the other. The Task yields
        ''' quickUpdateProductReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function quickUpdateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal UpdateData() As FieldValue) As <System.ServiceModel.MessageParameterAttribute(Name:="quickUpdateProductReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' Amount travels as xsd:double, like captureTransaction's. A value such as 19.99 * 3 is
        ''' 59.97 in decimal but 59.970000000000006 as a Double, so round before passing it. RefNum
        ''' comes before Amount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function refundTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.ServiceModel.MessageParameterAttribute(Name:="refundTransactionReturn")> TransactionResponse
        
        ''' <summary>
        ''' RefNum comes first and Amount second, as in refundTransaction. Amount goes out as
        ''' xsd:double. Math.Round(x, 2) uses banker's rounding by default, so Math.Round(0.125, 2)
        ''' gives 0.12, while Math.Round(0.125, 2, MidpointRounding.AwayFromZero) gives 0.13. Pick
        ''' the mode on purpose, because the Double that results is what is sent. The Task yields a
        ''' TransactionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function refundTransactionAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Amount As Double) As <System.ServiceModel.MessageParameterAttribute(Name:="refundTransactionReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' RefNum and ReceiptRefNum are adjacent xsd:integer strings, so the compiler cannot catch
        ''' them being swapped. ContentType is a plain string. The rendered receipt comes back as a
        ''' single String under renderReceiptReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function renderReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal ContentType As String) As <System.ServiceModel.MessageParameterAttribute(Name:="renderReceiptReturn")> String
        
        ''' <summary>
        ''' RefNum and ReceiptRefNum both carry the integer DataType, and ContentType is untyped
        ''' text sent unchanged. The Task yields the rendered receipt as one String from
        ''' renderReceiptReturn. If that text is written to a file, the caller chooses the file's
        ''' encoding, since the reply arrives as a .NET String. The DataType attributes must sit on
        ''' the same two parameters as in renderReceipt.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function renderReceiptAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal ContentType As String) As <System.ServiceModel.MessageParameterAttribute(Name:="renderReceiptReturn")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The receipt is chosen by the plain string ReceiptName instead of ReceiptRefNum.
        ''' Otherwise the layout is as in renderReceipt, and the reply is one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function renderReceiptByName(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String) As <System.ServiceModel.MessageParameterAttribute(Name:="renderReceiptByNameReturn")> String
        
        ''' <summary>
        ''' The layout is that of renderReceiptAsync, except that the middle argument, ReceiptName,
        ''' has no DataType. ReceiptName and ContentType are adjacent untyped strings, so swapping
        ''' them compiles and is sent without complaint. RefNum keeps the integer DataType. The Task
        ''' yields renderReceiptByNameReturn as one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function renderReceiptByNameAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal ReceiptName As String, ByVal ContentType As String) As <System.ServiceModel.MessageParameterAttribute(Name:="renderReceiptByNameReturn")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' UploadRefNum is an xsd:integer string, like in pauseBatchUpload. The reply is a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runBatchUpload(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="runBatchUploadReturn")> Boolean
        
        ''' <summary>
        ''' The Task yields runBatchUploadReturn. UploadRefNum has the same integer wire type that
        ''' getBatchUploadStatusAsync takes, so progress after starting is read there with the same
        ''' string. A True reply here and a status read later are separate facts from separate
        ''' requests. createBatchUpload's AutoStart flag is sent in a different call and is not
        ''' echoed here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runBatchUploadAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal UploadRefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="runBatchUploadReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' Params is a TransactionRequestObject. The reply is a TransactionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runCredit(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runCreditReturn")> TransactionResponse
        
        ''' <summary>
        ''' Params is a TransactionRequestObject, as in runSaleAsync, runAuthOnlyAsync,
        ''' runCheckSaleAsync, runCheckCreditAsync and postAuthAsync. All six have the same
        ''' signature, so the method name alone decides what the service does with the request. A
        ''' call written as runCreditAsync where runSaleAsync was meant compiles and sends a
        ''' well-formed message. The Task yields runCreditReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runCreditReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' The signature is identical to runCheckSale and runCredit, so only the operation name
        ''' chooses which one runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runCheckCredit(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runCheckCreditReturn")> TransactionResponse
        
        ''' <summary>
        ''' The parameter list and return type match runCreditAsync exactly. Only the wrapper
        ''' runCheckCredit and the part runCheckCreditReturn differ. A retry after a timed-out await
        ''' is a new request. This declaration does not decide whether the service treats it as a
        ''' repeat of the first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runCheckCreditAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runCheckCreditReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' The signature is identical to runSale, and the operation name is the only difference on
        ''' the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runCheckSale(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runCheckSaleReturn")> TransactionResponse
        
        ''' <summary>
        ''' This has the same signature as runSaleAsync. The operation name runCheckSale is the only
        ''' difference on the wire, and the Task yields runCheckSaleReturn. The parameter is named
        ''' Params, so the request element is Params, as in runSale; runTransactionAsync uses
        ''' Parameters. Awaiting inside a Try block catches a fault, a timeout or a communication
        ''' failure. Each of these leaves no TransactionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runCheckSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runCheckSaleReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' CustNum and PaymentMethodID are both xsd:integer strings in adjacent positions, so
        ''' swapping them compiles. Parameters is a CustomerTransactionRequest, not the
        ''' TransactionRequestObject the run* operations take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runCustomerTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="runCustomerTransactionReturn")> TransactionResponse
        
        ''' <summary>
        ''' CustNum and PaymentMethodID keep their integer DataType on both declarations. Parameters
        ''' is a CustomerTransactionRequest, and the name Parameters is its element. The Task yields
        ''' a TransactionResponse, the type the run* calls yield. A value from
        ''' addCustomerPaymentMethod's reply has the wire type of the second slot. Named arguments
        ''' CustNum:= and PaymentMethodID:= keep the two integer strings from being swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runCustomerTransactionAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal PaymentMethodID As String, ByVal Parameters As CustomerTransactionRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="runCustomerTransactionReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' RefNum is an xsd:integer string. AuthOnly is the only flag and comes last. Details is a
        ''' TransactionDetail rather than a full TransactionRequestObject.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runQuickSale(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean) As <System.ServiceModel.MessageParameterAttribute(Name:="runQuickSaleReturn")> TransactionResponse
        
        ''' <summary>
        ''' The order is RefNum, Details, AuthOnly. AuthOnly is a bare Boolean at the end, so in a
        ''' positional call such as runQuickSaleAsync(token, ref, details, True) the meaning of True
        ''' is easy to misread. AuthOnly:=True makes it explicit. Details is a TransactionDetail,
        ''' not the TransactionRequestObject that runSaleAsync takes. The Task yields
        ''' runQuickSaleReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runQuickSaleAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail, ByVal AuthOnly As Boolean) As <System.ServiceModel.MessageParameterAttribute(Name:="runQuickSaleReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' This has the same shape as runQuickSale but without the AuthOnly flag. RefNum is an
        ''' xsd:integer string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runQuickCredit(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail) As <System.ServiceModel.MessageParameterAttribute(Name:="runQuickCreditReturn")> TransactionResponse
        
        ''' <summary>
        ''' RefNum comes first, then Details, with no AuthOnly flag. Adding a Boolean to mirror
        ''' runQuickSale would change the parameter list and break the pairing with runQuickCredit.
        ''' Details is a TransactionDetail, the type runQuickSaleAsync also sends, so an object
        ''' built for one call can be passed to the other. The Task yields runQuickCreditReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runQuickCreditAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Details As TransactionDetail) As <System.ServiceModel.MessageParameterAttribute(Name:="runQuickCreditReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' This takes the same Params object as runSale. The operation name alone selects the
        ''' authorization-only form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runAuthOnly(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runAuthOnlyReturn")> TransactionResponse
        
        ''' <summary>
        ''' This has the same signature as runSaleAsync, and the wrapper element runAuthOnly selects
        ''' the authorization-only form. Swapping the method name with runSaleAsync passes
        ''' compilation and still produces a valid response, so only the name in the source shows
        ''' which form was requested. The Task yields runAuthOnlyReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runAuthOnlyAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runAuthOnlyReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' Params is a TransactionRequestObject. Reply failures reported as SOAP faults throw
        ''' rather than returning a TransactionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runSale(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runSaleReturn")> TransactionResponse
        
        ''' <summary>
        ''' Params is a TransactionRequestObject, and the Task yields runSaleReturn. A fault, a
        ''' timeout or a dropped connection comes out of the await as an exception, not as a
        ''' TransactionResponse. A timeout in particular does not show whether the service processed
        ''' the sale. Checking with searchTransactionsAsync before retrying avoids sending the same
        ''' sale twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runSaleAsync(ByVal Token As ueSecurityToken, ByVal Params As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runSaleReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' The request parameter here is named Parameters, while runSale, runAuthOnly, runCredit,
        ''' runCheckSale, runCheckCredit and postAuth name theirs Params. Under RPC style that name
        ''' is the element sent, so keep each as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runTransaction(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runTransactionReturn")> TransactionResponse
        
        ''' <summary>
        ''' The argument is named Parameters on both declarations, and that is the element inside
        ''' the runTransaction wrapper. Copying the name Params from runSaleAsync would change the
        ''' element and break the pairing. The type is still TransactionRequestObject, so an object
        ''' built for runSaleAsync can be passed here unchanged. The Task yields
        ''' runTransactionReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runTransactionAsync(ByVal Token As ueSecurityToken, ByVal Parameters As TransactionRequestObject) As <System.ServiceModel.MessageParameterAttribute(Name:="runTransactionReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' Parameters is a FieldValue array rather than a typed request object, so field names are
        ''' not checked by the compiler. FieldValue is in the known-type list because it travels
        ''' inside an encoded array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function runTransactionAPI(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue) As <System.ServiceModel.MessageParameterAttribute(Name:="runTransactionAPIReturn")> TransactionResponse
        
        ''' <summary>
        ''' Parameters is a FieldValue array, so the request is built from FieldValue items rather
        ''' than from the typed members of TransactionRequestObject. Nothing at compile time checks
        ''' which items are present. The Task yields a TransactionResponse, the type
        ''' runTransactionAsync yields, so the results of both calls can be read by shared code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function runTransactionAPIAsync(ByVal Token As ueSecurityToken, ByVal Parameters() As FieldValue) As <System.ServiceModel.MessageParameterAttribute(Name:="runTransactionAPIReturn")> System.Threading.Tasks.Task(Of TransactionResponse)
        
        ''' <summary>
        ''' Search is a SearchParam array and MatchAll is a separate Boolean. Start and Limit are
        ''' xsd:integer strings rather than numbers, so a page of 100 rows from the first is Start
        ''' "0", Limit "100". Sort is a plain string and comes last.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchBatches(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchBatchesReturn")> BatchSearchResult
        
        ''' <summary>
        ''' Search, MatchAll, Start, Limit and Sort follow the token in that order on both
        ''' declarations, with the integer DataType on Start and Limit. The caller does the paging
        ''' arithmetic. Taking the searchBatches note that the first row is Start "0", the third
        ''' page of 50 rows is Start (3 - 1) * 50 = "100", Limit "50". The Task yields a
        ''' BatchSearchResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchBatchesAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchBatchesReturn")> System.Threading.Tasks.Task(Of BatchSearchResult)
        
        ''' <summary>
        ''' This has exactly the same parameters and return type as searchBatches. Only the wrapper
        ''' element name and the reply part name searchBatchesCountReturn differ, so calling the
        ''' wrong one compiles without complaint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchBatchesCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchBatchesCountReturn")> BatchSearchResult
        
        ''' <summary>
        ''' This has the same parameters and the same BatchSearchResult as searchBatchesAsync. The
        ''' only differences are the wrapper and the part name searchBatchesCountReturn, so swapping
        ''' the two method names compiles. Start, Limit and Sort are still sent here, in their order
        ''' and with the integer DataType, because the list has to match searchBatchesCount exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchBatchesCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchBatchesCountReturn")> System.Threading.Tasks.Task(Of BatchSearchResult)
        
        ''' <summary>
        ''' CustID is a plain xsd:string, while the reply searchCustomerIDReturn is an xsd:integer
        ''' string. The input and the output are therefore different kinds of identifier on the
        ''' wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchCustomerID(ByVal Token As ueSecurityToken, ByVal CustID As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchCustomerIDReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> String
        
        ''' <summary>
        ''' CustID goes out as untyped text, and the Task yields an xsd:integer string, the kind
        ''' that CustNum parameters take, so it can feed getCustomerAsync directly. The integer
        ''' DataType sits only on the return, on both declarations. Input such as "A-100" is
        ''' therefore valid, while the reply is in xsd:integer's form: an optional sign followed by
        ''' digits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchCustomerIDAsync(ByVal Token As ueSecurityToken, ByVal CustID As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchCustomerIDReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The argument layout is the same as searchBatches. The reply is a CustomerSearchResult
        ''' under searchCustomersReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchCustomers(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchCustomersReturn")> CustomerSearchResult
        
        ''' <summary>
        ''' The argument layout is that of searchBatchesAsync, and the Task yields a
        ''' CustomerSearchResult. SearchParam is in the sync declaration's known-type list, which
        ''' lets each Search array item be written with its xsi:type. Produce Start and Limit with
        ''' ToString(CultureInfo.InvariantCulture), so that a negative value uses the ASCII minus
        ''' sign that xsd:integer requires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchCustomersAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchCustomersReturn")> System.Threading.Tasks.Task(Of CustomerSearchResult)
        
        ''' <summary>
        ''' The signature is identical to searchCustomers, including the CustomerSearchResult
        ''' return. Only the operation and reply part names differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchCustomersCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchCustomersCountReturn")> CustomerSearchResult
        
        ''' <summary>
        ''' The parameters and result type equal those of searchCustomersAsync, and
        ''' searchCustomersCountReturn is the part read. Code that only needs the count still has to
        ''' supply Start, Limit and Sort, because all six parameters belong to the signature that
        ''' must match searchCustomersCount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchCustomersCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchCustomersCountReturn")> System.Threading.Tasks.Task(Of CustomerSearchResult)
        
        ''' <summary>
        ''' The argument layout is the same as the other searches. ProductSearchResult comes back
        ''' under searchProductsReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchProducts(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchProductsReturn")> ProductSearchResult
        
        ''' <summary>
        ''' The same five search arguments follow the token, and the Task yields a
        ''' ProductSearchResult. Here Sort is sixth, with no FieldList or Format before it, unlike
        ''' searchProductsCustomAsync. Moving a positional call between the two therefore needs two
        ''' arguments inserted before Sort. Start and Limit keep the integer DataType on both
        ''' declarations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchProductsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchProductsReturn")> System.Threading.Tasks.Task(Of ProductSearchResult)
        
        ''' <summary>
        ''' This takes the same arguments as searchProducts and returns the same ProductSearchResult
        ''' type. The operation name alone selects the count form on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchProductsCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchProductsCountReturn")> ProductSearchResult
        
        ''' <summary>
        ''' The parameters and result type match searchProductsAsync, and the reply is read from
        ''' searchProductsCountReturn. Only the operation name differs on the wire, and the compiler
        ''' accepts either one, so tests have to check which method was called. Start and Limit keep
        ''' the integer DataType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchProductsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchProductsCountReturn")> System.Threading.Tasks.Task(Of ProductSearchResult)
        
        ''' <summary>
        ''' FieldList and Format sit between Limit and Sort, so Sort is the last argument here but
        ''' the sixth in searchProducts. A positional call copied from searchProducts therefore
        ''' needs two more arguments inserted, not appended. The reply is one String under
        ''' searchProductsCustomReturn, not a ProductSearchResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchProductsCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchProductsCustomReturn")> String
        
        ''' <summary>
        ''' FieldList and Format stay between Limit and Sort, as in searchProductsCustom.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchProductsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchProductsCustomReturn")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Start and Limit are xsd:integer strings, so numbers must be turned into text by the
        ''' caller, for example 25.ToString(). The result type is the one getCustomerHistory also
        ''' returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchTransactions(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchTransactionsReturn")> TransactionSearchResult
        
        ''' <summary>
        ''' The Task yields a TransactionSearchResult, the type getCustomerHistoryAsync also yields.
        ''' When paging, await each call before computing the next Start. Starting every page at
        ''' once sends several searches, and the data can change between them, so rows may repeat or
        ''' be skipped across pages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchTransactionsAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchTransactionsReturn")> System.Threading.Tasks.Task(Of TransactionSearchResult)
        
        ''' <summary>
        ''' Parameters and return type match searchTransactions exactly, so the two are
        ''' interchangeable at compile time. The wrapper element searchTransactionsCount is what
        ''' sets them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchTransactionsCount(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchTransactionsCountReturn")> TransactionSearchResult
        
        ''' <summary>
        ''' The six parameters and the TransactionSearchResult are the same as in
        ''' searchTransactionsAsync. Only the wrapper and searchTransactionsCountReturn differ. A
        ''' count taken here and rows fetched by a later searchTransactionsAsync come from two
        ''' separate requests, so the count need not equal the number of rows returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchTransactionsCountAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchTransactionsCountReturn")> System.Threading.Tasks.Task(Of TransactionSearchResult)
        
        ''' <summary>
        ''' This has the same parameter layout as searchProductsCustom: FieldList and Format come
        ''' before Sort. The result is a single String rather than a TransactionSearchResult. Start
        ''' and Limit are xsd:integer strings, for example "0" and "50".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchTransactionsCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchTransactionsCustomReturn")> String
        
        ''' <summary>
        ''' The eight parameters follow searchTransactionsCustom's order: token, Search, MatchAll,
        ''' Start, Limit, FieldList, Format, Sort. FieldList is a String array, and Format and Sort
        ''' are adjacent plain strings, so swapping those two compiles. The Task yields one String
        ''' from searchTransactionsCustomReturn, not a TransactionSearchResult, and it is held
        ''' completely in memory.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchTransactionsCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchTransactionsCustomReturn")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' searchCustomersCustom follows the same positional layout as the other Custom searches,
        ''' with Sort last. It returns one String, while searchCustomers returns a
        ''' CustomerSearchResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function searchCustomersCustom(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchCustomersCustomReturn")> String
        
        ''' <summary>
        ''' Parameter order and types equal those of searchTransactionsCustomAsync and
        ''' searchProductsCustomAsync. Only the wrapper searchCustomersCustom and the part
        ''' searchCustomersCustomReturn differ. The Task yields one String. Start and Limit carry
        ''' the integer DataType, so a Limit of 100 is sent as the text "100".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function searchCustomersCustomAsync(ByVal Token As ueSecurityToken, ByVal Search() As SearchParam, ByVal MatchAll As Boolean, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Start As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal Limit As String, ByVal FieldList() As String, ByVal Format As String, ByVal Sort As String) As <System.ServiceModel.MessageParameterAttribute(Name:="searchCustomersCustomReturn")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' CustNum is an xsd:integer string, and CustomerData is the whole CustomerObject. The
        ''' reply is a Boolean, while addCustomer returns an integer string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function updateCustomer(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CustomerData As CustomerObject) As <System.ServiceModel.MessageParameterAttribute(Name:="updateCustomerReturn")> Boolean
        
        ''' <summary>
        ''' CustNum, with the integer DataType, comes before the full CustomerObject.
        ''' addCustomerAsync takes only the object and yields a customer number string. This call
        ''' yields updateCustomerReturn, a Boolean. quickUpdateCustomerAsync sends a FieldValue
        ''' array instead of the whole object. A CustomerObject fetched with getCustomerAsync can be
        ''' changed and sent back here with the same CustNum text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function updateCustomerAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal CustNum As String, ByVal CustomerData As CustomerObject) As <System.ServiceModel.MessageParameterAttribute(Name:="updateCustomerReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' There is no CustNum parameter: the call carries only the PaymentMethod object and the
        ''' Verify flag, unlike addCustomerPaymentMethod, which also sends CustNum and MakeDefault.
        ''' The reply is a Boolean under updateCustomerPaymentMethodReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function updateCustomerPaymentMethod(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean) As <System.ServiceModel.MessageParameterAttribute(Name:="updateCustomerPaymentMethodReturn")> Boolean
        
        ''' <summary>
        ''' Only PaymentMethod and Verify follow the token. Unlike addCustomerPaymentMethodAsync,
        ''' this call has no CustNum. The Task yields updateCustomerPaymentMethodReturn. Verify is
        ''' the last argument, and a bare True in a positional call is easy to misread, so
        ''' Verify:=True is clearer. The parameter list has to stay exactly as in
        ''' updateCustomerPaymentMethod.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function updateCustomerPaymentMethodAsync(ByVal Token As ueSecurityToken, ByVal PaymentMethod As PaymentMethod, ByVal Verify As Boolean) As <System.ServiceModel.MessageParameterAttribute(Name:="updateCustomerPaymentMethodReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' ProductRefNum is a plain string and comes before the Product object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function updateProduct(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product) As <System.ServiceModel.MessageParameterAttribute(Name:="updateProductReturn")> Boolean
        
        ''' <summary>
        ''' ProductRefNum is untyped text and comes before the Product object. Both must keep this
        ''' order and these names, as in updateProduct. The Task yields updateProductReturn. A
        ''' Product read with getProductAsync can be changed and sent back here with the
        ''' ProductRefNum used to read it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function updateProductAsync(ByVal Token As ueSecurityToken, ByVal ProductRefNum As String, ByVal Product As Product) As <System.ServiceModel.MessageParameterAttribute(Name:="updateProductReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' ProductCategoryRefNum is a plain string and precedes the ProductCategory object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function updateProductCategory(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory) As <System.ServiceModel.MessageParameterAttribute(Name:="updateProductCategoryReturn")> Boolean
        
        ''' <summary>
        ''' ProductCategoryRefNum, untyped, comes before the ProductCategory object, as in
        ''' updateProductCategory. The Task yields updateProductCategoryReturn. The reference has
        ''' the wire type addProductCategoryAsync yields. A product reference has the same type and
        ''' compiles in its place, so only the variable chosen keeps the two apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function updateProductCategoryAsync(ByVal Token As ueSecurityToken, ByVal ProductCategoryRefNum As String, ByVal ProductCategory As ProductCategory) As <System.ServiceModel.MessageParameterAttribute(Name:="updateProductCategoryReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' As with addReceipt, the reply part is named updateReceiptResponseReturn, and it returns
        ''' an xsd:integer string rather than a Boolean like the other update operations.
        ''' ReceiptRefNum is an integer string, for example "12", and Receipt is the full object
        ''' sent in the body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function updateReceipt(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Receipt As Receipt) As <System.ServiceModel.MessageParameterAttribute(Name:="updateReceiptResponseReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> String
        
        ''' <summary>
        ''' The return keeps the updateReceiptResponseReturn name and the integer DataType of
        ''' updateReceipt.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function updateReceiptAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal ReceiptRefNum As String, ByVal Receipt As Receipt) As <System.ServiceModel.MessageParameterAttribute(Name:="updateReceiptResponseReturn"), System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' RefNum is an xsd:integer string. The reply is a Boolean under voidTransactionReturn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function voidTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="voidTransactionReturn")> Boolean
        
        ''' <summary>
        ''' RefNum keeps the integer DataType, and the Task yields voidTransactionReturn.
        ''' overrideTransactionAsync also takes an integer RefNum but adds Reason, so the two differ
        ''' in argument count. A timed-out await does not show whether the void was applied. Call
        ''' getTransactionStatusAsync with the same RefNum to check before trying again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function voidTransactionAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String) As <System.ServiceModel.MessageParameterAttribute(Name:="voidTransactionReturn")> System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' RefNum is an xsd:integer string, and Reason is a plain string sent as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ProductInventory)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(PriceTier)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(CurrencyObject)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Bank)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(LineItem)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SyncLog)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(SearchParam)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(FieldValue))>  _
        Function overrideTransaction(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Reason As String) As <System.ServiceModel.MessageParameterAttribute(Name:="overrideTransactionReturn")> Boolean
        
        ''' <summary>
        ''' RefNum comes first and Reason second, as in overrideTransaction. Both parameters are
        ''' Strings, so swapping them compiles. A reason in the RefNum slot is not xsd:integer text,
        ''' while the RefNum text in the Reason slot goes out as a plain string. The Task yields
        ''' overrideTransactionReturn, a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ueSoapServerAction", ReplyAction:="*")>  _
        Function overrideTransactionAsync(ByVal Token As ueSecurityToken, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal RefNum As String, ByVal Reason As String) As <System.ServiceModel.MessageParameterAttribute(Name:="overrideTransactionReturn")> System.Threading.Tasks.Task(Of Boolean)
        
    End Interface
    
End Namespace
