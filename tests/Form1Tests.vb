''' <summary>
''' Each test opens Form1 on a fresh sample folder from MakeSample, drives its tool buttons, and
''' answers the dialogs through Support. It then checks the loaded report's FileName, the server
''' that its second table logs on to, the viewer's text, the files that the exports wrote and the
''' message boxes read into Messages. AnswerDialogs is always called before the click that opens a
''' dialog, because the click returns only once its modal dialog has been closed. ChooseEachWay runs
''' the export tests once with OUTOFDIPS set and once without it, each time on a new sample.
''' </summary>
Public Class Form1Tests

    Private Shared Function ViewerText(window As DordaRia.Form1) As String
        ' The stub viewer's only child is its read-only TextBox, so Controls(0) holds the shown
        ' records; joining them with "|" lets a whole report be checked as one string.
        Return String.Join("|", CType(Find(Of Control)(window, "CRViewerMDB").Controls(0), TextBox).Lines)
    End Function

    Private Shared Function LogOnServer(window As DordaRia.Form1) As String
        ' Only the table at index 1 is read, so a report with fewer than two tables throws here.
        Return window.reportDiPS.Database.Tables(1).LogOnInfo.ConnectionInfo.ServerName
    End Function

    ' Opens Form1, picks the report in Choose Report's dialog and leaves the window open.
    Private Shared Function ChooseReport(folder As String, report As String) As DordaRia.Form1
        Dim window As New DordaRia.Form1
        window.Show()
        ' The answer is queued before the click because ChooseButton shows a modal file dialog,
        ' and PerformClick returns only after that dialog closes.
        AnswerDialogs(PickFile(folder & "/DiPS\DIPS\" & report & ".rpt"))
        ClickToolButton(window, "ChooseButton")
        Return window
    End Function

    Public Sub ErrorReportShowsAtStartOnlyWhenItsFileIsThere()
        Dim folder As String = MakeSample()
        Using window As New DordaRia.Form1
            window.Show()
            Check("rassdk://" & folder & "/DiPS\dips\ErrorReport.rpt", window.reportDiPS.FileName)
            Check(folder & "/DiPS\dips\__CUSTOM__.mdb", LogOnServer(window))
            ' These are the two records of the sample ErrorReport.rpt, in file order.
            Check("MON,1,DEPOT,Route has no vehicle|TUE,2,STATION HOTEL,Call outside its time window", ViewerText(window))
        End Using
        ' When the start report's file is gone, Form1 still opens, but its viewer shows no
        ' records.
        File.Delete(folder & "/DiPS\dips\ErrorReport.rpt")
        Using window As New DordaRia.Form1
            window.Show()
            Check("", ViewerText(window))
        End Using
    End Sub

    Public Sub ChooseReportShowsThePickedReport()
        Dim folder As String = MakeSample()
        Using window As DordaRia.Form1 = ChooseReport(folder, "Postcode Times")
            ' OpenFileDialog1 isn't public, so it is read by reflection through a non-public
            ' instance property.
            Dim dialog As OpenFileDialog = window.GetType().GetProperty("OpenFileDialog1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window)
            Check(folder & "/DiPS\dips\", dialog.InitialDirectory)
            Check("Crystal Reports|*.RPT", dialog.Filter)
            Check("rassdk://" & folder & "/DiPS\DIPS\Postcode Times.rpt", window.reportDiPS.FileName)
            Check(folder & "/DiPS\dips\__CUSTOM__.mdb", LogOnServer(window))
            Check("POSTCODE LS6 3HN TIME 08:10|POSTCODE HG1 1TE TIME 09:20", ViewerText(window))
            ' Picking a report shows no message box.
            Check(0, Messages.Count)
        End Using
    End Sub

    Public Sub ChooseReportCancelledAsksForAFile()
        MakeSample()
        Using window As New DordaRia.Form1
            window.Show()
            ' The file dialog is cancelled; the message box that follows is read into Messages and
            ' closed with OK.
            AnswerDialogs(ClickCancel())
            ClickToolButton(window, "ChooseButton")
            Check("Please Select a File", String.Join("|", Messages))
            ' Cancelling keeps the report that was loaded at start.
            Check(True, window.reportDiPS.FileName.EndsWith("\dips\ErrorReport.rpt"), "report still loaded")
        End Using
    End Sub

    ' Picks each report, with OUTOFDIPS set and unset, and hands inspect the report, its records quoted as the
    ' CSV export writes them, and the folder where the export belongs: OUTOFDIPS, else DIPS.
    Private Shared Sub ChooseEachWay(reports As String(), inspect As Action(Of String, String(), String))
        For Each report As String In reports
            For Each withOutOfDips As Boolean In {True, False}
                Dim folder As String = MakeSample(withOutOfDips)
                ' Choosing the report is what writes its export, so the window can close straight
                ' away.
                Using ChooseReport(folder, report)
                End Using
                ' This builds the expected lines in the CSV export's quoting, with each field
                ' wrapped in double quotes: the record MON,1 becomes "MON","1".
                Dim records As String() = File.ReadAllLines(folder & "/DiPS\DIPS\" & report & ".rpt").Skip(1).Select(Function(r) """" & r.Replace(",", """,""") & """").ToArray()
                ' Exports go to OUTOFDIPS when it is set, else to the DiPS folder.
                inspect(report, records, folder & If(withOutOfDips, "/out", "/DiPS"))
            Next
        Next
    End Sub

    Public Sub IsotrakReportsAreExportedToOutOfDipsElseDips()
        ChooseEachWay({"Brarevo-Isotrak", "Brarevo-SundayRoutes-Isotrak"},
                      Sub(report, records, exportFolder)
                          Dim exported As String() = File.ReadAllLines(exportFolder & "\ISOTRAK-EXPORT.CSV")
                          Check(records(0), exported(0), report)
                          ' Only the first line and the line count are compared.
                          Check(records.Length, exported.Length, report)
                      End Sub)
    End Sub

    Public Sub TextReportsWriteTheTextMessagesFileWithItsHeading()
        ChooseEachWay({"DiPS EAT Text Report", "DiPS Drivers Text Report"},
                      Sub(report, records, exportFolder)
                          ' The heading line ends in CR LF, but each record line ends in
                          ' Environment.NewLine, the ending that the export writes.
                          Dim expected As String = "msisdn,message" & vbCrLf & String.Concat(records.Select(Function(r) r & Environment.NewLine))
                          Check(expected, File.ReadAllText(exportFolder & "\dips_text_messages.CSV"), report)
                      End Sub)
    End Sub

    Public Sub PostcodeTimesIsExportedAsTextToTheMacFile()
        Dim folder As String = MakeSample()
        Using ChooseReport(folder, "Postcode Times")
        End Using
        ' This report is exported as plain text, so its records appear unquoted, one per line.
        Check("POSTCODE LS6 3HN TIME 08:10" & Environment.NewLine & "POSTCODE HG1 1TE TIME 09:20" & Environment.NewLine, File.ReadAllText(folder & "/DiPS\dips\postcode_times.mac"))
        ' This report writes neither the Isotrak nor the text-messages export.
        Check(False, File.Exists(folder & "/out\ISOTRAK-EXPORT.CSV") OrElse File.Exists(folder & "/out\dips_text_messages.CSV"))
    End Sub

    Public Sub CsvExportPutsTheHeaderBeforeTheReport()
        Dim folder As String = MakeSample()
        Using window As New DordaRia.Form1
            window.Show()
            AnswerDialogs()
            ClickToolButton(window, "GEButton")
        End Using
        Check("Data Exported to CSV", String.Join("|", Messages))
        ' The header file's content comes first, followed by the report's records quoted field by
        ' field.
        Check("ROUTE,VEHICLE,CALL,POSTCODE,ARRIVAL" & vbCrLf & """MON"",""1"",""DEPOT"",""Route has no vehicle""" & Environment.NewLine & """TUE"",""2"",""STATION HOTEL"",""Call outside its time window""" & Environment.NewLine,
              File.ReadAllText(folder & "/out\DiPS_Export.CSV"))
    End Sub

    Public Sub CsvExportWithoutHeaderFileOrReport()
        Dim folder As String = MakeSample()
        File.Delete(folder & "/DiPS\dips\DiPSHeader.CSV")
        Using window As New DordaRia.Form1
            window.Show()
            AnswerDialogs()
            ClickToolButton(window, "GEButton")
        End Using
        ' Without the header file, the export starts directly with the first record.
        Check("""MON"",""1"",""DEPOT"",""Route has no vehicle""", File.ReadAllLines(folder & "/out\DiPS_Export.CSV")(0))

        File.Delete(folder & "/DiPS\dips\ErrorReport.rpt")
        File.Delete(folder & "/out\DiPS_Export.CSV")
        Using window As New DordaRia.Form1
            window.Show()
            AnswerDialogs()
            ClickToolButton(window, "GEButton")
        End Using
        ' With neither the start report nor an earlier export present, the CSV export reports that
        ' it can't open the export file.
        Check("Cannot Open Export File - DiPS_Export.CSV", Messages(0))
    End Sub
End Class
