''' <summary>
''' These tests open MapWindow on a fresh sample and check that its grid lists the route rows. They
''' also check that its two Find buttons fill TextBoxPostCode from the current cell or its row, or
''' show a message instead. LookUp queues AnswerDialogs before the click, so any message box is read
''' into Messages.
''' </summary>
Public Class MapWindowTests

    Private Shared Function Grid(window As DordaRia.MapWindow) As DataGridView
        Return Find(Of DataGridView)(window, "DataGridView1")
    End Function

    ' Opens MapWindow on the sample, makes a cell current and clicks the button.
    Private Shared Function LookUp(button As String, row As Integer, column As Integer) As String
        MakeSample()
        Using window As New DordaRia.MapWindow
            window.Show()
            Grid(window).CurrentCell = Grid(window).Rows(row).Cells(column)
            AnswerDialogs()
            Find(Of Button)(window, button).PerformClick()
            Return Find(Of TextBox)(window, "TextBoxPostCode").Text
        End Using
    End Function

    Public Sub GridListsTheRoutesRows()
        MakeSample()
        Using window As New DordaRia.MapWindow
            window.Show()
            Check("DEPOT,CORNER STORES,PARK CAFE,STATION HOTEL", String.Join(",", Grid(window).Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells(0).Value)))
            Check("HG1 1TE", Grid(window).Rows(3).Cells(6).Value)
        End Using
    End Sub

    Public Sub FindSelectedPostcodeTakesTheCurrentCell()
        Check("LS6 3HN", LookUp("ButtonMap", 1, 6))
        Check(0, Messages.Count)
    End Sub

    Public Sub FindSelectedPostcodeOnAnEmptyCellAsksForOne()
        ' The postcode cell of row 2 is empty, so nothing is filled in and a message asks for a
        ' cell.
        Check("", LookUp("ButtonMap", 2, 6))
        Check("Please Select a Postcode Cell from The Table", String.Join("|", Messages))
    End Sub

    Public Sub FindSelectedAddressRowJoinsCellsTwoToFive()
        ' Cells 2 to 5 of row 1 are joined with commas, and the trailing comma shows that cell 5
        ' is empty.
        Check("Headingley,Leeds,West Yorkshire,", LookUp("ButtonAddress", 1, 0))
        Check(0, Messages.Count)
    End Sub
End Class
