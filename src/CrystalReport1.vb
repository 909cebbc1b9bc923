' The project's typed report: Form1 loads the report file that it shows through FileName.
Public Class CrystalReport1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

End Class
