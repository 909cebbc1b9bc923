''' <summary>
''' Loads the ROUTES table from an Access database on the drive named by the DIPS variable into a
''' grid, and shows Google Maps searches in an embedded browser. On load, the adapter's connection
''' string is rebuilt before Fill. Each button reads the grid's current cell or row, copies the
''' query into the postcode box and navigates to GEMapURL plus that query. An empty selection shows
''' a message and leaves the map as it was.
''' </summary>
<System.Serializable> Public Class MapWindow
    Public DiPSDrive As String = System.Environment.GetEnvironmentVariable("DIPS")
    Public GEMapURL As String = "http://maps.google.com/maps?q="


    Sub New()    'sets default postcode
        MyBase.new()
        ' This call is required by the designer.  
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        WebBrowser1.Navigate(GEMapURL & "ZZ1 1ZZ")

    End Sub 'New

    Private Sub ButtonMap_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMap.Click
        Dim selposcode As String = ""
        ' Convert.ToString turns a DBNull cell into "", which leads to the prompt below.
        TextBoxPostCode.Text = Convert.ToString(DataGridView1.CurrentCell.Value)   'fills Text box with cell value from address table
        If TextBoxPostCode.Text = "" Then
            MsgBox("Please Select a Postcode Cell from The Table")
            Exit Sub
        Else
            selposcode = TextBoxPostCode.Text
        End If
        WebBrowser1.Navigate(GEMapURL & selposcode)     'Navigate to selected address


    End Sub

    Private Sub MapWindow_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This must run before Fill so that the data comes from the DIPS drive.
        ROUTESTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & DiPSDrive & "\dips\__CUSTOM__.mdb"
        ROUTESTableAdapter.Fill(Me.__CUSTOM__DataSet.ROUTES)
    End Sub

    Private Sub TextBoxPostCode_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxPostCode.TextChanged

    End Sub

    Private Sub ButtonAddress_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddress.Click
        Dim selposcode As String = ""
        Dim AddrLine1 As String = ""
        Dim AddrLine2 As String = ""
        Dim AddrLine3 As String = ""
        Dim AddrLine4 As String = ""
        Dim mypcell As DataGridViewCellCollection

        mypcell = DataGridView1.CurrentRow.Cells
        ' Cells 2 to 5 are read by position, so reordering the grid columns changes the query.
        AddrLine1 = Convert.ToString(mypcell.Item(2).Value)
        AddrLine2 = Convert.ToString(mypcell.Item(3).Value)
        AddrLine3 = Convert.ToString(mypcell.Item(4).Value)
        AddrLine4 = Convert.ToString(mypcell.Item(5).Value)
        TextBoxPostCode.Text = AddrLine1 + "," + AddrLine2 + "," + AddrLine3 + "," + AddrLine4
        ' The joined text is at least ",,," so the commas are removed to spot an empty row.
        If TextBoxPostCode.Text.Replace(",", "") = "" Then
            MsgBox("Please Select a Row from The Table")
            Exit Sub
        Else
            selposcode = TextBoxPostCode.Text
        End If
        ' Lines "1 High St", "", "Town" and "ZZ1 1ZZ" give "1 High St,,Town,ZZ1 1ZZ".
        WebBrowser1.Navigate(GEMapURL & selposcode)     'Navigate to selected address


    End Sub
End Class
