Imports drasadex.usaepay
Module weltazo
    Dim reqPath As String = "C:\DALTENIA"
    Dim exePath As String = AppDomain.CurrentDomain.BaseDirectory
    Sub Main()

        Console.WriteLine("WeltaZo Credit Card Processing - Version 1.1")

        Dim ArgList As String() = Environment.GetCommandLineArgs()
        Dim key As String = String.Empty
        Dim filePath As String = String.Empty
        If ArgList.Count > 1 Then
            For i = 1 To ArgList.Count - 1 Step 1
                If ArgList(i) = "-merchantSourceKey" Then
                    ' Each flag must be followed by its value, or reading i + 1 goes past the end.
                    key = ArgList(i + 1)
                End If
                If ArgList(i) = "-fileName" Then
                    filePath = ArgList(i + 1)
                    reqPath = filePath
                End If
            Next
        Else
            writeErrorAnsFile(" exe error, no merchantSourceKey was passed")
        End If
        If String.IsNullOrEmpty(filePath) Then
            filePath = "C:\DALTENIA\105182015.req"
            reqPath = filePath
        End If
        Dim p = readReqFile(filePath)
        If String.IsNullOrEmpty(key) Then
            key = "YOUR_MERCHANT_SOURCE_KEY"
        End If
        p.merchantSourceKey = key
        service.chargeCard(p)
        writeAnsFile(p)
    End Sub
    
    Public Function readReqFile(ByVal fileName As String) As transaction
        Console.WriteLine("Req Path: " + fileName)
        Dim reqFileDataStr As String = My.Computer.FileSystem.ReadAllText(fileName)
        Console.WriteLine("Req file read: " + reqFileDataStr.Length.ToString() + " chars")
        ' A quoted field may hold a comma, as in "Lee, Ann".
        Dim parser As New FileIO.TextFieldParser(New IO.StringReader(reqFileDataStr)) With {.Delimiters = {","}, .HasFieldsEnclosedInQuotes = True}
        Dim csv() As String = parser.ReadFields()
        Dim t As New transaction
        t.PhoneNumber = csv(2).Replace("-", "")
        t.cardNumber = csv(3).Trim()
        ' The two halves of the expiry are swapped: "2612" becomes "1226". The field must be at
        ' least four characters long.
        t.expDate = csv(4).Substring(2, 2) + csv(4).Substring(0, 2)
        ' The amount is written with a dot, whatever the machine's culture.
        t.amount = Convert.ToDecimal(csv(5).Trim(), Globalization.CultureInfo.InvariantCulture)
        ' The request file is deleted before the card is charged, so it is gone even if the charge
        ' fails.
        System.IO.File.Delete(fileName)
        Return t

    End Function
    Public Sub writeAnsFile(ByVal t As transaction)
        ' Only the "req" at the end of the path is replaced: "C:\x\105.req" becomes "C:\x\105.ans".
        IO.File.Delete(Text.RegularExpressions.Regex.Replace(reqPath, "req$", "ans"))
        Dim ansStr As String = ""
        If t.approved = True Then
            ansStr = "YY" + t.refNumber
        Else
            ' An approved value of Nothing is neither True nor False, so it lands on the error
            ' branch.
            If t.approved = False Then
                ansStr = "NNDeclined" + t.responseMessage
            Else
                ansStr = "NNError" + t.responseMessage

            End If
        End If
        System.IO.File.WriteAllText(Text.RegularExpressions.Regex.Replace(reqPath, "req$", "ans"), ansStr)
        Console.WriteLine("ans writen")
    End Sub
    Public Sub writeErrorAnsFile(ByVal message As String)
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(New Uri(exePath).LocalPath, FileIO.SearchOption.SearchTopLevelOnly, "*.ans")
            IO.File.Delete(foundFile)
        Next
        System.IO.File.WriteAllText(Text.RegularExpressions.Regex.Replace(reqPath, "req$", "ans"), "N" + message)
        Console.WriteLine("error ans writen")
        ' This ends the process with code 500, so the caller never resumes.
        Environment.Exit(500)
    End Sub

End Module
