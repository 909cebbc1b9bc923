Public Class TextMessagingTests

    Private Shared gateway As Process
    Private Shared ReadOnly sentLog As String = Path.Combine(Path.GetTempPath(), "dordaria-sent-" & Guid.NewGuid().ToString("N") & ".txt")

    ' The SMS gateway stand-in, for the account user,secret, listening where http_proxy points the program, with
    ' a certificate that this process trusts.
    Private Shared Sub StartGateway()
        ' The gateway is started once per test run; later calls reuse it.
        If gateway IsNot Nothing Then Return
        ' The gateway listens on the http_proxy port, so the program's HTTPS request reaches it as
        ' a CONNECT tunnel; http_proxy must be set before these tests run.
        Dim port As Integer = New Uri(Environment.GetEnvironmentVariable("http_proxy")).Port
        Dim trust As String = Directory.CreateDirectory(sentLog & ".trust").FullName
        Process.Start(New ProcessStartInfo("sh", """" & Root & "/stubs/SmsGateway/certificate.sh"" """ & trust & """") With {.UseShellExecute = False}).WaitForExit()
        ' Pointing XDG_CONFIG_HOME at the trust folder lets this process find the certificate that
        ' certificate.sh prepared there as trusted.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", trust)
        gateway = Process.Start(New ProcessStartInfo("mono", """" & AppDomain.CurrentDomain.BaseDirectory & "SmsGateway.exe"" " & port & " user,secret """ & sentLog & """ """ & trust & "/gateway.pfx""") With {.UseShellExecute = False})
        ' The gateway loops forever, so it is killed when this process exits.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() gateway.Kill()
        ' This waits up to about ten seconds, in 100 tries of 100 ms, for the port to accept a
        ' connection; if it never does, the method returns anyway and the checks fail later.
        For attempt As Integer = 1 To 100
            Try
                Using New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Return
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Private Shared Function SentMessages() As String()
        ' The log appears only once a batch has been delivered, so a missing file counts as no
        ' messages.
        Return If(File.Exists(sentLog), File.ReadAllLines(sentLog), {})
    End Function

    ' Picks the EAT text report, which writes the batch, then clicks Text Messaging, answers its prompt
    ' and returns what the program printed.
    Private Shared Function SendBatch(reply As Action(Of Form), Optional beforeSending As Action(Of String) = Nothing) As String
        StartGateway()
        Dim folder As String = MakeSample()
        Dim printed As New StringWriter, terminal As TextWriter = Console.Out
        Using window As New DordaRia.Form1
            window.Show()
            AnswerDialogs(PickFile(folder & "/DiPS\DIPS\DiPS EAT Text Report.rpt"))
            ClickToolButton(window, "ChooseButton")
            If beforeSending IsNot Nothing Then beforeSending(folder)
            AnswerDialogs(reply)
            ' With empty console input, any read that the program makes meets end of input instead
            ' of waiting.
            Console.SetIn(New StringReader(""))
            ' The console output is restored in Finally even when the click throws.
            Console.SetOut(printed)
            Try
                ClickToolButton(window, "TextButton")
            Finally
                Console.SetOut(terminal)
            End Try
        End Using
        Return printed.ToString()
    End Function

    Public Sub TextMessagingSendsTheBatch()
        Dim before As Integer = SentMessages().Length
        Dim printed As String = SendBatch(TypeReply("user,secret"))
        ' Each log line reads "batch N to ...", so the word at index 1 is the batch number.
        Dim batch As String = SentMessages().Last().Split(" "c)(1)
        Check(True, printed.Contains("Message sent: batch " & batch), printed)
        Check("batch " & batch & " to 447700900123: Route 1 leaves the depot at 07:30|batch " & batch & " to 447700900456: Route 2 leaves the depot at 08:15",
              String.Join("|", SentMessages().Skip(before)))
        Check(0, Messages.Count)
    End Sub

    Public Sub TextMessagingSendsNothingForAWrongAccountAReplyWithoutCommaOrCancel()
        Dim before As Integer = SentMessages().Length
        SendBatch(TypeReply("user,wrong"))
        Check("Error sending message: 1 Unknown username or wrong password", String.Join("|", Messages))
        ' A reply without a comma, or a cancelled prompt, sends and prints nothing and shows no
        ' message.
        For Each reply As Action(Of Form) In {TypeReply("user secret"), ClickCancel()}
            Check("", SendBatch(reply))
            Check(0, Messages.Count)
        Next
        Check(before, SentMessages().Length)
    End Sub

    Public Sub TextMessagingShowsWhyABatchWasNotSent()
        Dim before As Integer = SentMessages().Length
        ' Deleting the batch file between choosing the report and sending makes the send fail
        ' before anything reaches the gateway.
        SendBatch(TypeReply("user,secret"), Sub(folder) File.Delete(folder & "/out\dips_text_messages.CSV"))
        Check("Cannot Open Export File - dips_text_messages.csv", String.Join("|", Messages))
        ' The gateway can't record the batch when its log is a folder, and answers HTTP 500.
        File.AppendAllText(sentLog, "")
        File.Move(sentLog, sentLog & ".kept")
        ' With a folder where the log file was, the gateway's append throws, and it answers HTTP
        ' 500.
        Directory.CreateDirectory(sentLog)
        Try
            SendBatch(TypeReply("user,secret"))
        Finally
            Directory.Delete(sentLog)
            ' The saved log is put back even if the send throws.
            File.Move(sentLog & ".kept", sentLog)
        End Try
        Check("Error sending message: The remote server returned an error: (500) Internal Server Error.", String.Join("|", Messages))
        ' Neither failure added a line to the log.
        Check(before, SentMessages().Length)
    End Sub
End Class
