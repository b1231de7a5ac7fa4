Public Class transaction
    Public merchantSourceKey As String
    Public name As String
    Public email As String
    Public amount As Decimal
    Public cardNumber As String
    Public expDate As String
    Public cvv As String
    Public zip As String
    Public PhoneNumber As String
    Public Description As String
    ''' <summary>
    ''' Nothing means no result was set, and the answer file then reports an error, not a decline.
    ''' </summary>
    Public approved As Boolean?
    Public refNumber As String
    Public responseMessage As String
End Class
