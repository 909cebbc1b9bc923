''' <summary>
''' These tests start the program through its application object, as its users do, and look at the
''' first visible window. With no arguments that window is Form1, whose second tool item reads CSV
''' Export; with /map it is MapWindow.
''' </summary>
Public Class StartTests

    Public Sub StartOpensForm1WithItsCsvExportButton()
        MakeSample()
        Dim window As String = Nothing, secondButton As String = Nothing
        StartProgram(Sub(main)
                         window = main.Name
                         secondButton = Find(Of ToolStrip)(main, "ToolStrip1").Items(1).Text
                     End Sub)
        Check("Form1", window)
        Check("CSV Export", secondButton)
    End Sub

    Public Sub StartWithMapArgumentOpensMapWindow()
        MakeSample()
        Dim window As String = Nothing
        StartProgram(Sub(main) window = main.Name, "/map")
        Check("MapWindow", window)
    End Sub
End Class
