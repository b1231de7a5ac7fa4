Imports drasadex.usaepay
Module service
    ''' <summary>
    ''' Charges the card through the gateway's runSale, on the endpoint of the config file, and
    ''' puts the result into t. A call that fails leaves approved Nothing, with the reason in
    ''' responseMessage.
    ''' </summary>
    Public Sub chargeCard(ByVal t As transaction)
        Dim factory As New ServiceModel.ChannelFactory(Of ueSoapServerPortType)("*")
        Try
            Dim token As New ueSecurityToken
            token.SourceKey = t.merchantSourceKey
            Dim request As New TransactionRequestObject
            request.Details = New TransactionDetail
            request.Details.Amount = t.amount
            request.Details.AmountSpecified = True
            request.CreditCardData = New CreditCardData
            request.CreditCardData.CardNumber = t.cardNumber
            request.CreditCardData.CardExpiration = t.expDate
            request.BillingAddress = New Address
            request.BillingAddress.Phone = t.PhoneNumber
            Dim response As TransactionResponse = factory.CreateChannel().runSale(token, request)
            If response.ResultCode = "A" Then
                t.approved = True
                t.refNumber = response.RefNum
            ElseIf response.ResultCode = "D" Then
                t.approved = False
            End If
            t.responseMessage = response.Error
        Catch ex As Exception
            t.responseMessage = ex.Message
        Finally
            factory.Abort()
        End Try
    End Sub
End Module
