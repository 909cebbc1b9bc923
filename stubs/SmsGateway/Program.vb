' Stand-in for the SMS gateway's HTTPS API, which can't be reached from here: a console program that
' listens on this machine, where the program reaches it through the http_proxy setting, as a CONNECT tunnel
' and then TLS with the certificate that certificate.sh makes. It takes the batch that Form1's Text Messaging
' posts, checks the account that it was started with, records each accepted message (printed, and appended to
' the log file) and answers "status|description|batch id". A batch in test mode (test_always_succeed=1) is
' accepted and not delivered; a request that isn't tunnelled gets HTTP 400, and a failure to record HTTP 500.
' Usage: SmsGateway PORT USERNAME,PASSWORD LOGFILE CERTIFICATE.pfx
Module Program

    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding("ISO-8859-1")
    Private batchCount As Integer

    Sub Main(args As String())
        Dim certificate As New X509Certificate2(args(3), "")
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Dim tunnel As Stream = client.GetStream()
                    If Not ReadHead(tunnel)(0).StartsWith("CONNECT ") Then
                        Answer(tunnel, "400 Bad Request", "Batches are taken over HTTPS only")
                        Continue Do
                    End If
                    Dim established As Byte() = Latin1.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                    tunnel.Write(established, 0, established.Length)
                    Using secure As New SslStream(tunnel)
                        secure.AuthenticateAsServer(certificate)
                        Dim length As String = ReadHead(secure).Where(Function(line) line.ToLowerInvariant().StartsWith("content-length:")).DefaultIfEmpty(":0").First()
                        Dim body(CInt(length.Substring(length.IndexOf(":"c) + 1)) - 1) As Byte
                        Dim read As Integer = 0
                        Do While read < body.Length
                            read += secure.Read(body, read, body.Length - read)
                        Loop
                        Dim status As String = "200 OK", reply As String
                        Try
                            reply = Submit(System.Web.HttpUtility.ParseQueryString(Latin1.GetString(body), Latin1), args(1), args(2))
                        Catch ex As Exception
                            status = "500 Internal Server Error"
                            reply = ex.Message
                        End Try
                        Answer(secure, status, reply)
                    End Using
                Catch ex As Exception
                    Console.Error.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    ' The request line and the headers, read a byte at a time so that nothing after the blank line is taken.
    Function ReadHead(stream As Stream) As List(Of String)
        Dim lines As New List(Of String), line As New StringBuilder
        Do
            Dim b As Integer = stream.ReadByte()
            If b = -1 OrElse b = 10 Then
                If line.Length = 0 Then Return lines
                lines.Add(line.ToString())
                line.Clear()
            ElseIf b <> 13 Then
                line.Append(ChrW(b))
            End If
        Loop
    End Function

    Sub Answer(stream As Stream, status As String, body As String)
        Dim bytes As Byte() = Latin1.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & Latin1.GetByteCount(body) & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & body)
        stream.Write(bytes, 0, bytes.Length)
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
        If form("test_always_succeed") = "1" Then Return "0|Batch accepted in test mode, not delivered|" & batchCount
        For Each row As String() In rows.Skip(1)
            Dim record As String = "batch " & batchCount & " to " & row(0) & ": " & row(1)
            Console.WriteLine(record)
            File.AppendAllText(logFile, record & Environment.NewLine)
        Next
        Return "0|Batch accepted|" & batchCount
    End Function
End Module
