' Stand-in for the SMS gateway's HTTP API, which can't be reached from here: a console program that
' listens on this machine, where the program reaches it through the http_proxy setting. It takes the
' batch that Form1's Text Messaging posts, checks the account that it was started with, records each
' accepted message (printed, and appended to the log file) and answers "status|description|batch id".
' Usage: SmsGateway PORT USERNAME,PASSWORD LOGFILE
Module Program

    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding("ISO-8859-1")
    Private batchCount As Integer

    Sub Main(args As String())
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://+:" & args(0) & "/")
        listener.Start()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim body As String
            Using reader As New StreamReader(context.Request.InputStream, Latin1)
                body = reader.ReadToEnd()
            End Using
            Dim reply As Byte() = Latin1.GetBytes(Submit(System.Web.HttpUtility.ParseQueryString(body, Latin1), args(1), args(2)))
            context.Response.OutputStream.Write(reply, 0, reply.Length)
            context.Response.Close()
        Loop
    End Sub

    ' A batch is CSV headed msisdn,message; each row needs an msisdn of digits and a message.
    Function Submit(form As Specialized.NameValueCollection, account As String, logFile As String) As String
        If form("username") & "," & form("password") <> account Then Return "1|Unknown username or wrong password|"
        Dim rows As New List(Of String())
        Try
            Using parser As New FileIO.TextFieldParser(New StringReader(If(form("batch_data"), "")))
                parser.SetDelimiters(",")
                parser.HasFieldsEnclosedInQuotes = True
                Do Until parser.EndOfData
                    rows.Add(parser.ReadFields())
                Loop
            End Using
        Catch ex As FileIO.MalformedLineException
            Return "2|Batch line " & ex.LineNumber & " is not valid CSV|"
        End Try
        If rows.Count < 2 OrElse String.Join(",", rows(0)) <> "msisdn,message" Then Return "2|Batch needs the heading msisdn,message and at least one message|"
        For i As Integer = 1 To rows.Count - 1
            If rows(i).Length <> 2 OrElse rows(i)(0) = "" OrElse Not rows(i)(0).All(AddressOf Char.IsDigit) OrElse rows(i)(1) = "" Then
                Return "2|Batch row " & i & " needs an msisdn of digits and a message|"
            End If
        Next
        batchCount += 1
        For Each row As String() In rows.Skip(1)
            Dim record As String = "batch " & batchCount & " to " & row(0) & ": " & row(1)
            Console.WriteLine(record)
            File.AppendAllText(logFile, record & Environment.NewLine)
        Next
        Return "0|Batch accepted|" & batchCount
    End Function
End Module
