Imports System.IO
Imports System.Text
Imports System.Net
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Web
Imports Microsoft.VisualBasic.FileIO


Public Class Form1

    Public DiPSDrive As String = Environment.GetEnvironmentVariable("DIPS")
    Public reportDiPS As New CrystalReport1



    Private Sub ConfigureCrystalReports()
        Dim myConnectionInfo As New ConnectionInfo
        myConnectionInfo.ServerName = DiPSDrive & "\dips\__CUSTOM__.mdb"

    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ConfigureCrystalReports()


        ' Need to use MDB not MDW - Modified Following MS Tech Report 131605

        Dim rt As String

        Dim myConnectionInfo As ConnectionInfo


        ' Check for __CUSTOM__.MDB

        rt = Dir$(DiPSDrive & "\dips\__CUSTOM__.mdb", FileAttribute.Normal)
        If rt = "" Then
            MsgBox("Cannot Find Reports File __CUSTOM__.MDB in the DiPS folder" & vbCrLf & vbCrLf & _
                   "Please Try the Reports Option Again", MsgBoxStyle.Critical)
            End
        End If

        GEButton.Text = "CSV Export"

        ' Check for "ErrorReport.rpt"
        rt = Dir$(DiPSDrive & "\dips\ErrorReport.rpt", FileAttribute.Normal)
        If rt = "" Then

        Else

            reportDiPS.FileName = DiPSDrive & "\dips\ErrorReport.rpt"

            Dim myTableLogonInfo As TableLogOnInfo
            myTableLogonInfo = reportDiPS.Database.Tables(1).LogOnInfo 'In this case LogOnInfo is the second table in the report.

            myConnectionInfo = reportDiPS.Database.Tables(1).LogOnInfo.ConnectionInfo
            myConnectionInfo.ServerName = DiPSDrive & "\dips\__CUSTOM__.mdb"


            reportDiPS.Database.Tables(1).ApplyLogOnInfo(myTableLogonInfo)

            Me.CRViewerMDB.ReportSource = reportDiPS
            Me.CRViewerMDB.RefreshReport()


        End If

    End Sub

    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo)

        Dim myTableLogOnInfos As TableLogOnInfos = CRViewerMDB.LogOnInfo

        For Each myTableLogOnInfo As TableLogOnInfo In myTableLogOnInfos
            myTableLogOnInfo.ConnectionInfo = myConnectionInfo
        Next

    End Sub

    Private Sub CRViewerMDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRViewerMDB.Load

    End Sub

    Private Sub CrystalReport11_InitReport(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub


    Private Sub ChooseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChooseButton.Click
        Dim rt As String

        OpenFileDialog1.FileName = "DiPSReport.rpt"
        OpenFileDialog1.InitialDirectory = DiPSDrive & "\dips\"
        OpenFileDialog1.Filter = "Crystal Reports|*.RPT"

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            reportDiPS.FileName = OpenFileDialog1.FileName
        Else
            MsgBox("Please Select a File", MsgBoxStyle.MsgBoxHelp)
            Exit Sub
        End If

        ' Need to use MDB not MDW - Modified Following MS Tech Report 131605

        Dim myConnectionInfo As ConnectionInfo

        Dim myTableLogonInfo As TableLogOnInfo
        myTableLogonInfo = reportDiPS.Database.Tables(1).LogOnInfo 'In this case LogOnInfo is the second table in the report.

        myConnectionInfo = reportDiPS.Database.Tables(1).LogOnInfo.ConnectionInfo
        myConnectionInfo.ServerName = DiPSDrive & "\dips\__CUSTOM__.mdb"


        reportDiPS.Database.Tables(1).ApplyLogOnInfo(myTableLogonInfo)

        Me.CRViewerMDB.ReportSource = reportDiPS
        Me.CRViewerMDB.RefreshReport()


        ' Check Report File Name for Export - if Isotrak EAT file - will need to re-write as CSV
        rt = "rassdk://" & DiPSDrive
        If reportDiPS.FileName = rt + "\DIPS\Brarevo-Isotrak.rpt" Or _
            reportDiPS.FileName = rt + "\DIPS\Brarevo-SundayRoutes-Isotrak.rpt" Then

            Dim ExportLocation As String
            Dim OutOfDiPSDrive As String = Environment.GetEnvironmentVariable("OUTOFDIPS")
            If OutOfDiPSDrive = vbNullString Then
                ExportLocation = DiPSDrive
            Else
                ExportLocation = Environment.GetEnvironmentVariable("OUTOFDIPS")
            End If

            Dim IsotrakExport = ExportLocation & "\ISOTRAK-EXPORT.CSV"
            reportDiPS.ExportToDisk(ExportFormatType.CharacterSeparatedValues, IsotrakExport)

        End If

        If reportDiPS.FileName = rt + "\DIPS\DiPS EAT Text Report.rpt" _
            Or reportDiPS.FileName = rt + "\DIPS\DiPS Drivers Text Report.rpt" Then

            Dim ExportLocation As String
            Dim OutOfDiPSDrive As String = Environment.GetEnvironmentVariable("OUTOFDIPS")
            If OutOfDiPSDrive = vbNullString Then
                ExportLocation = DiPSDrive
            Else
                ExportLocation = Environment.GetEnvironmentVariable("OUTOFDIPS")
            End If

            Dim TextMessages As String
            Dim CSVExport = ExportLocation & "\dips_text_messages.CSV"

            Try
                reportDiPS.ExportToDisk(ExportFormatType.CharacterSeparatedValues, CSVExport)
            Catch ex As Exception
                MsgBox("Cannot Open Export File - dips_text_messages.csv")
                Exit Sub
            End Try

            ' Rewrite file with heading and commas
            TextMessages = ""
            Try
                Dim MyReader As New System.IO.StreamReader(CSVExport)
                TextMessages = MyReader.ReadToEnd
                MyReader.Close()
            Catch ex As Exception
                MsgBox("Cannot Open Export File - dips_text_messages.csv")
                Exit Sub
            End Try

            Try
                Dim MyWriter As New System.IO.StreamWriter(CSVExport)
                MyWriter.Write("msisdn,message" + vbCrLf + TextMessages)
                MyWriter.Close()
            Catch ex As Exception
                MsgBox("Cannot Write Header Text to Export File")
            End Try



        End If

        If reportDiPS.FileName = rt + "\DIPS\Postcode Times.rpt" Then

            Dim PostcodeMacFile As String

            PostcodeMacFile = DiPSDrive & "\dips\postcode_times.mac"

            Try
                reportDiPS.ExportToDisk(ExportFormatType.Text, PostcodeMacFile)
            Catch ex As Exception
                MsgBox("Cannot Open Export File - postcode_times.mac")
                Exit Sub
            End Try

            Dim PostcodeRead As String = ""

            Try
                Dim MyReader As New System.IO.StreamReader(PostcodeMacFile)
                PostcodeRead = MyReader.ReadToEnd
                MyReader.Close()
            Catch ex As Exception
                MsgBox("Cannot Open Export File - postcode_times.mac")
                Exit Sub
            End Try

            Try
                Dim MyWriter As New System.IO.StreamWriter(PostcodeMacFile)
                MyWriter.Write(PostcodeRead)
                MyWriter.Close()
            Catch ex As Exception
                MsgBox("Cannot Write Text to Export File - postcode_times.mac")
            End Try

        End If

    End Sub

    Private Sub GEButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GEButton.Click
        Dim OutOfDiPSDrive As String = Environment.GetEnvironmentVariable("OUTOFDIPS")
        Dim ExportLocation As String
        Dim DiPSExport As String

        If OutOfDiPSDrive = vbNullString Then
            ExportLocation = DiPSDrive & "\dips"
        Else
            ExportLocation = Environment.GetEnvironmentVariable("OUTOFDIPS")
        End If

        DiPSExport = ExportLocation & "\DiPS_Export.CSV"

        Try
            reportDiPS.ExportToDisk(ExportFormatType.CharacterSeparatedValues, DiPSExport)
        Catch ex As Exception
            MsgBox("Cannot Open Export File - DiPS_Export.CSV")
            Exit Sub
        End Try

        Dim HeadingFile As String = DiPSDrive & "\dips\DiPSHeader.CSV"

        Dim CSVHeading As String = ""

        ' if Headering File Exists
        If System.IO.File.Exists(HeadingFile) Then

            Try
                Dim MyReader As New System.IO.StreamReader(HeadingFile)
                CSVHeading = MyReader.ReadToEnd
                MyReader.Close()
            Catch ex As Exception
                MsgBox("Cannot Open File with Header Line - DiPSHeader.CSV")
                Exit Sub
            End Try

        End If

        Dim DiPSExportString As String = ""

        Try
            Dim MyReader As New System.IO.StreamReader(DiPSExport)
            DiPSExportString = MyReader.ReadToEnd
            MyReader.Close()
        Catch ex As Exception
            MsgBox("Cannot Open Export File - DiPS_Export.CSV")
            Exit Sub
        End Try

        Try
            Dim MyWriter As New System.IO.StreamWriter(DiPSExport)
            MyWriter.Write(CSVHeading + DiPSExportString)
            MyWriter.Close()
        Catch ex As Exception
            MsgBox("Cannot Write Header Line and Text to Export File")
            Exit Sub
        End Try


        MsgBox("Data Exported to CSV")
    End Sub

    Private Sub TextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextButton.Click
        ' Send the text messages file as a batch to the SMS gateway
        ' Requires; BulkSMS account
        ' BulkSMS API Username & Password

        Dim Username As String
        Dim Password As String

        ' The Uri of the HTTP API server
        Dim bulk_uri As Uri = New Uri("https://www.bulksms.co.uk/eapi/submission/send_batch/1/1.0")

        ' The payload containing the batch data.  This is prepared in the correct format for sending as
        ' a MIME-type URL-encoded stream of bytes.
        Dim payload As Byte()

        ' The web request object.  It manages our request before sending to the API server
        Dim request As HttpWebRequest

        ' The stream object which holds the payload data in memory for us
        Dim payloadStream As Stream = Nothing

        ' The stream object which holds the response data returned to us
        Dim responseStream As StreamReader

        ' The response data as a string
        Dim responseString As String

        ' The string containing the batch data
        Dim batch_data As String = ""

        ' A string builder object used temporarily to make up our request data string
        Dim stringBuilder As StringBuilder = New StringBuilder

        ' The path to the file containing the batch to send

        Dim OutOfDiPSDrive As String
        Dim ExportLocation As String

        ' Create the request object
        request = CType(WebRequest.Create(bulk_uri), HttpWebRequest)

        ' Set the values for the request headers
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"

        ' Prompt for user input
        Dim prompt As String
        prompt = "Please Enter your BULKSMS Username and Password separated by a comma"
        Dim title As String = "BULKSMS Username & Password"
        Dim defaultValue As String = "YOUR_USERNAME,YOUR_PASSWORD"
        Dim MyReply As Object
        Dim MyArray() As String
        Dim MyDefaultFile As String

        ' Display message, title, and default value.
        MyReply = InputBox(prompt, title, defaultValue, -1, -1)

        MyArray = Split(MyReply.ToString, ",")
        ' Test MyReply to determine whether the user clicked OK.
        If MyArray.Length < 2 Then Exit Sub
        Username = MyArray(0)
        Password = MyArray(1)

        OutOfDiPSDrive = Environment.GetEnvironmentVariable("OUTOFDIPS")
        If OutOfDiPSDrive = vbNullString Then
            ExportLocation = DiPSDrive
        Else
            ExportLocation = Environment.GetEnvironmentVariable("OUTOFDIPS")
        End If

        MyDefaultFile = ExportLocation + "\dips_text_messages.CSV"

        Dim objReader As System.IO.StreamReader
        Try
            objReader = System.IO.File.OpenText(MyDefaultFile)
        Catch ex As Exception
            MsgBox("Cannot Open Export File - dips_text_messages.csv")
            Exit Sub
        End Try

        Try
            Do While objReader.Peek <> -1
                batch_data = batch_data + objReader.ReadLine() + vbLf
            Loop
        Finally
            objReader.Close()
        End Try

        Console.WriteLine(batch_data)

        ' Build the post data
        stringBuilder.Append("username=" + HttpUtility.UrlEncode(Username, Encoding.GetEncoding("ISO-8859-1")))
        stringBuilder.Append("&password=" + HttpUtility.UrlEncode(Password, Encoding.GetEncoding("ISO-8859-1")))

        stringBuilder.Append("&batch_data=" + HttpUtility.UrlEncode(batch_data, Encoding.GetEncoding("ISO-8859-1")))
        payload = Encoding.GetEncoding("ISO-8859-1").GetBytes(stringBuilder.ToString)

        ' Set the content length of the string being posted
        request.ContentLength = payload.Length

        Try
            ' Get the request stream and write the post data to it
            payloadStream = request.GetRequestStream()
            payloadStream.Write(payload, 0, payload.Length)
        Catch e1 As Exception
            Console.WriteLine(e1.ToString())
            MsgBox("Error sending message: " + e1.Message)
            Exit Sub
        Finally
            If Not (payloadStream Is Nothing) Then payloadStream.Close()
        End Try

        ' The response object returned from the server
        Dim response As HttpWebResponse = Nothing

        ' Send the request to the server and attempt to get response
        Try

            response = request.GetResponse()
            responseStream = New StreamReader(response.GetResponseStream())

            ' Read response into a string
            responseString = responseStream.ReadToEnd()
            Dim retvalues() As String = responseString.Split(New Char() {"|"c})

            ' If the returned array does not have exactly 3 elements in then something went wrong at the server
            ' end.  If this happens the message batch is held in a pending state on the server and you will
            ' need to contact us via the support helpdesk to find out what happened
            If retvalues.Length <> 3 Then
                MsgBox("Error : could not parse valid return return data from server")
                Exit Try
            End If

            ' Check the status code in the first index of the array.  If it is "0" then the batch was
            ' accepted for processing.  The second index contains a descriptive string of the status, whilst the third index
            ' contains the batch ID the server issued for this batch
            If (String.Compare(retvalues(0).ToString(), "0") = 0) Then
                Console.WriteLine("Message sent: batch " + retvalues(2).ToString())
            Else
                MsgBox("Error sending message: " + retvalues(0) + " " + retvalues(1))
            End If

        Catch e2 As Exception
            Console.WriteLine(e2.ToString())
            MsgBox("Error sending message: " + e2.Message)
        Finally
            If Not (response Is Nothing) Then response.Close()
        End Try

        Console.ReadLine()

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub
End Class
