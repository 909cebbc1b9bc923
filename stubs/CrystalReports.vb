' Stand-in for the Crystal Reports runtime and viewer (CrystalDecisions.*), which can't be had off
' Windows: only the members that the program uses. A report file here is plain text: its first line
' names the report's database tables, separated by commas; each later line is one saved record, its
' fields separated by commas.

Namespace Global.CrystalDecisions.Shared

    Public Class ConnectionInfo
        Public Property ServerName As String
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    Public Class TableLogOnInfos
        Inherits List(Of TableLogOnInfo)
    End Class

    Public Enum ExportFormatType
        CharacterSeparatedValues
        Text
    End Enum
End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Private loadedFile As String
        Friend Records As String() = {}

        Public ReadOnly Property Database As New Database

        ' Loading a report throws when its file can't be read.
        Public Property FileName As String
            Get
                Return "rassdk://" & loadedFile
            End Get
            Set(value As String)
                Dim lines As String() = Global.System.IO.File.ReadAllLines(value)
                Database.Tables.Clear()
                For Each name As String In lines(0).Split(","c)
                    Database.Tables.Add(New Table With {.Name = name})
                Next
                Records = lines.Skip(1).ToArray()
                loadedFile = value
            End Set
        End Property

        Public Sub ExportToDisk(formatType As Global.CrystalDecisions.Shared.ExportFormatType, fileName As String)
            If loadedFile Is Nothing Then Throw New InvalidOperationException("No report is loaded.")
            Dim lines As String() = Records
            If formatType = Global.CrystalDecisions.Shared.ExportFormatType.CharacterSeparatedValues Then
                lines = Records.Select(Function(record) String.Join(",", record.Split(","c).Select(Function(field) """" & field.Replace("""", """""") & """"))).ToArray()
            End If
            Global.System.IO.File.WriteAllLines(fileName, lines)
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits List(Of Table)
    End Class

    Public Class Table
        Public Property Name As String
        Private logOn As New Global.CrystalDecisions.Shared.TableLogOnInfo

        Public ReadOnly Property LogOnInfo As Global.CrystalDecisions.Shared.TableLogOnInfo
            Get
                Return logOn
            End Get
        End Property

        ''' <summary>
        ''' This stub only stores the log-on info, unlike Crystal Reports, which uses it to connect
        ''' the table to its database.
        ''' </summary>
        Public Sub ApplyLogOnInfo(logOnInfo As Global.CrystalDecisions.Shared.TableLogOnInfo)
            logOn = logOnInfo
        End Sub
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    ' Shows the records of its report as read-only text.
    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Private ReadOnly view As New Global.System.Windows.Forms.TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = Global.System.Windows.Forms.ScrollBars.Both, .Dock = Global.System.Windows.Forms.DockStyle.Fill}

        Public Property ReportSource As Object
        Public Property LogOnInfo As New Global.CrystalDecisions.Shared.TableLogOnInfos
        Public Property ActiveViewIndex As Integer
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Sub New()
            Controls.Add(view)
        End Sub

        ''' <summary>
        ''' In this stub, refreshing shows every saved record and ignores SelectionFormula,
        ''' ViewTimeSelectionFormula and LogOnInfo, unlike the real viewer, which reads the data
        ''' through the tables' log-on info and shows only the records that the selection formula
        ''' picks.
        ''' </summary>
        Public Sub RefreshReport()
            Dim report = TryCast(ReportSource, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If report IsNot Nothing Then view.Lines = report.Records
        End Sub
    End Class
End Namespace
