' A stand-in for the card gateway, which can't be had here: it answers the one call that
' drasadex makes, runSale, on http://127.0.0.1:<port>/, deciding from the request's own data.
' Start: mono CardGatewayStub.exe <port> <sourceKey> [<sourceKey>...]
Module Program
    Dim sourceKeys As String()
    Dim lastRefNum As Long = 1000

    Sub Main(ByVal args As String())
        sourceKeys = args.Skip(1).ToArray()
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Card gateway stand-in listening on port " & args(0))
        Do
            Dim context = listener.GetContext()
            Dim answer As String
            Try
                Dim request = XDocument.Load(context.Request.InputStream)
                Dim call1 = request.Descendants().First(Function(e) e.Name.LocalName = "Body").Elements().First()
                ' Only runSale is answered here: any other operation gets a SOAP fault with status
                ' 500, while the real gateway's SOAP service offers many more operations.
                If call1.Name.LocalName <> "runSale" Then Throw New NotSupportedException(call1.Name.LocalName & " is not served here")
                Dim result = RunSale(request)
                Console.WriteLine("runSale " & String.Join(" ", {"SourceKey", "CardNumber", "CardExpiration", "Amount", "Phone"}.Select(Function(n) n & "=" & Value(request, n))) & ": " & result)
                answer = Envelope("<runSaleResponse xmlns=""urn:usaepay""><runSaleReturn>" & result & "</runSaleReturn></runSaleResponse>")
                context.Response.StatusCode = 200
            Catch ex As Exception
                answer = Envelope("<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>")
                context.Response.StatusCode = 500
            End Try
            Dim bytes = Text.Encoding.UTF8.GetBytes(answer)
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    Function Envelope(ByVal body As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" & body & "</soap:Body></soap:Envelope>"
    End Function

    Function Value(ByVal request As XDocument, ByVal name As String) As String
        Dim element = request.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = name)
        Return If(element Is Nothing, "", element.Value.Trim())
    End Function

    ''' <summary>Decides a sale and returns the TransactionResponse's elements.</summary>
    Function RunSale(ByVal request As XDocument) As String
        Dim amount As Double
        If Not sourceKeys.Contains(Value(request, "SourceKey")) Then Return Result("E", "Specified source key not found.")
        If Not LuhnValid(Value(request, "CardNumber")) Then Return Result("E", "Invalid Card Number")
        If Not NotExpired(Value(request, "CardExpiration")) Then Return Result("D", "Card Expired")
        If Not Double.TryParse(Value(request, "Amount"), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, amount) OrElse amount <= 0 Then
            Return Result("E", "Amount must be above zero")
        End If
        Return Result("A", "Approved", Threading.Interlocked.Increment(lastRefNum).ToString())
    End Function

    Function Result(ByVal code As String, ByVal message As String, Optional ByVal refNum As String = "") As String
        Return "<Error>" & message & "</Error><RefNum>" & refNum & "</RefNum><ResultCode>" & code & "</ResultCode>"
    End Function

    Function LuhnValid(ByVal number As String) As Boolean
        If number.Length < 12 OrElse Not number.All(AddressOf Char.IsDigit) Then Return False
        Dim sum = 0
        For i = 0 To number.Length - 1
            Dim digit = AscW(number(number.Length - 1 - i)) - AscW("0"c)
            If i Mod 2 = 1 Then digit = If(digit * 2 > 9, digit * 2 - 9, digit * 2)
            sum += digit
        Next
        Return sum Mod 10 = 0
    End Function

    ''' <summary>An expiry MMYY holds a month, and that month isn't past.</summary>
    Function NotExpired(ByVal expiry As String) As Boolean
        Dim month, year As Integer
        If expiry.Length <> 4 OrElse Not Integer.TryParse(expiry.Substring(0, 2), month) OrElse Not Integer.TryParse(expiry.Substring(2, 2), year) Then Return False
        If month < 1 OrElse month > 12 Then Return False
        Return (2000 + year) * 12 + month >= Date.Today.Year * 12 + Date.Today.Month
    End Function
End Module
