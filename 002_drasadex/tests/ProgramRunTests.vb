''' <summary>
''' Runs drasadex.exe as its callers do, a process of its own in a folder of the test's own, against
''' the card gateway stand-in of stubs/ started on a free port, under a culture that writes decimals
''' with a comma. The folder's name holds "req", which only the request file's extension gives up to "ans".
''' </summary>
Public Class ProgramRunTests
    Implements IDisposable

    ''' <summary>
    ''' A new Guid names the folder for each test-class instance, so the request and answer files of
    ''' one test never meet another's, and Dispose removes the whole tree afterwards.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "drasadex-requests-" & Guid.NewGuid().ToString("N"))).FullName
    Private ReadOnly gatewayPort As Integer = FreePort()
    Private ReadOnly gateway As Process
    ''' <summary>
    ''' OutputDataReceived fires on a thread-pool thread while the test thread reads the log, hence
    ''' a concurrent queue; the end of the stream arrives as Nothing, which String.Join later treats
    ''' as empty.
    ''' </summary>
    Private ReadOnly gatewayLog As New Concurrent.ConcurrentQueue(Of String)

    Public Sub New()
        ' The gateway gets the port and KEY1 as the single key it accepts, so any other key is
        ' answered as unknown.
        gateway = Start("CardGatewayStub.exe", gatewayPort & " KEY1", AppDomain.CurrentDomain.BaseDirectory)
        AddHandler gateway.OutputDataReceived, Sub(sender, e) gatewayLog.Enqueue(e.Data)
        ' OutputDataReceived only fires once asynchronous reading has begun, and the reading also
        ' keeps the redirected pipe from filling.
        gateway.BeginOutputReadLine()
        CopyProgram(gatewayPort)
        ' Polls for up to 20 seconds, every 100 ms, until a TCP connect succeeds; if the deadline
        ' passes, the constructor still returns and the charges then fail instead.
        Dim deadline = Date.Now.AddSeconds(20)
        Do Until Listening(gatewayPort) OrElse Date.Now > deadline
            Threading.Thread.Sleep(100)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The gateway loops forever and never exits by itself.
        gateway.Kill()
        Directory.Delete(folder, True)
    End Sub

    Private Shared Function FreePort() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function

    Private Shared Function Listening(ByVal port As Integer) As Boolean
        Try
            Using client As New Net.Sockets.TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    Private Shared Function Start(ByVal exe As String, ByVal arguments As String, ByVal workingFolder As String) As Process
        Dim info As New ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe), arguments)
        ' Under Mono, the exe path becomes mono's first, quoted argument; LANG de_DE makes the
        ' child's culture write decimals with a comma.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            info.Arguments = """" & info.FileName & """ " & arguments
            info.FileName = "mono"
        End If
        info.WorkingDirectory = workingFolder
        info.EnvironmentVariables("LANG") = "de_DE.UTF-8"
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Return Process.Start(info)
    End Function

    ''' <summary>Copies the program into the test's folder, its endpoint on the given port.</summary>
    Private Sub CopyProgram(ByVal port As Integer)
        Dim bin = AppDomain.CurrentDomain.BaseDirectory
        File.Copy(Path.Combine(bin, "drasadex.exe"), Path.Combine(folder, "drasadex.exe"), True)
        ' The endpoint is retargeted by text replacement, so the config must contain ":8085/" or
        ' the program keeps its old port.
        File.WriteAllText(Path.Combine(folder, "drasadex.exe.config"), File.ReadAllText(Path.Combine(bin, "drasadex.exe.config")).Replace(":8085/", ":" & port & "/"))
    End Sub

    Private Function Run(ByVal arguments As String) As Integer
        Using program = Start(Path.Combine(folder, "drasadex.exe"), arguments, folder)
            ' Reading stdout to the end before waiting keeps a full pipe buffer from blocking the
            ' child.
            program.StandardOutput.ReadToEnd()
            Assert.True(program.WaitForExit(60000))
            Return program.ExitCode
        End Using
    End Function

    ''' <summary>Writes a request file, runs a charge on it and returns the answer file's text.</summary>
    Private Function Charge(ByVal key As String, ByVal request As String) As String
        Dim reqFile = Path.Combine(folder, "105182015.req")
        File.WriteAllText(reqFile, request)
        Assert.Equal(0, Run("-merchantSourceKey " & key & " -fileName " & reqFile))
        Assert.False(File.Exists(reqFile))
        Return File.ReadAllText(Path.Combine(folder, "105182015.ans"))
    End Function

    Private Shared Function NextYear() As String
        ' Two-digit next year, e.g. 2025 gives "26", so the expiry "2608" is never past.
        Return (Date.Today.Year + 1 - 2000).ToString()
    End Function

    <Fact>
    Public Sub ApprovedCharge_AnswersYYAndTheReferenceNumber()
        Dim answer = Charge("KEY1", """Lee, Ann"",""ann@example.com"",""555-123-4567"",""4111111111111111"",""" & NextYear() & "08"",""12.50""")
        Assert.Matches("^YY[0-9]+$", answer)
        Assert.NotEqual(answer, Charge("KEY1", "Bo,bo@example.com,555-0100,4012888888881881," & NextYear() & "01,3"))
        ' The log shows how the program transforms the request: "2608" goes out as "0826",
        ' "555-123-4567" as "5551234567" and "12.50" as 12.5.
        Assert.Contains("SourceKey=KEY1 CardNumber=4111111111111111 CardExpiration=08" & NextYear() & " Amount=12.5 Phone=5551234567: ", String.Join(vbLf, gatewayLog))
    End Sub

    <Fact>
    Public Sub DeclinesAndErrors_AnswerNNDeclinedOrNNError()
        ' Expiry "2001" is sent as "0120", January 2020, which is past, so the gateway declines
        ' with that message.
        Assert.Equal("NNDeclinedCard Expired", Charge("KEY1", "Ann,a@example.com,555-1234,4111111111111111,2001,12.50"))
        Assert.Equal("NNErrorSpecified source key not found.", Charge("OTHER", "Ann,a@example.com,555-1234,4111111111111111," & NextYear() & "08,12.50"))
        ' A fresh free port has no listener, so the call itself fails and the answer carries the
        ' exception message.
        CopyProgram(FreePort())
        Assert.StartsWith("NNError", Charge("KEY1", "Ann,a@example.com,555-1234,4111111111111111," & NextYear() & "08,12.50"))
    End Sub

    <Fact>
    Public Sub NoArguments_AnswersAnErrorAndEndsWithCode500()
        File.WriteAllText(Path.Combine(folder, "stale.ans"), "YY1")
        ' Only the low byte is compared, since Unix keeps 8 bits of an exit code: 500 And 255 is
        ' 244.
        Assert.Equal(500 And &HFF, Run("") And &HFF)
        Assert.False(File.Exists(Path.Combine(folder, "stale.ans")))
        ' Path.Combine returns a rooted second path as is, so on Windows this reads C:\DALTENIA
        ' itself; on Unix, where a backslash is no separator, it reads a file of that literal name
        ' in the folder.
        Assert.Equal("N exe error, no merchantSourceKey was passed", File.ReadAllText(Path.Combine(folder, "C:\DALTENIA")))
    End Sub
End Class
