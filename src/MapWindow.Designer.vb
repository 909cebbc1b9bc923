<Global.System.Runtime.InteropServices.ComVisible(False)> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MapWindow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ButtonAddress = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDENTOFCALLORDEPOTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADDRESSLINE1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADDRESSLINE2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADDRESSLINE3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADDRESSLINE4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADDRESSLINE5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.POSTCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COUNTRYCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAGFIELDOFCALLORDEPOTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROUTESEQNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TRIPSEQNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LINKSEQNODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUSTOMERSEQDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEPARTUREDAYNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROUTESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.__CUSTOM__DataSet = New DordaRia.__CUSTOM__DataSet()
        Me.ButtonMap = New System.Windows.Forms.Button()
        Me.TextBoxPostCode = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.IDENTOFCALLORDEPOTDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ROUTESTableAdapter = New DordaRia.__CUSTOM__DataSetTableAdapters.ROUTESTableAdapter()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROUTESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__CUSTOM__DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonAddress)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonMap)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxPostCode)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.WebBrowser1)
        Me.SplitContainer1.Size = New System.Drawing.Size(991, 610)
        Me.SplitContainer1.SplitterDistance = 192
        Me.SplitContainer1.TabIndex = 0
        '
        'ButtonAddress
        '
        Me.ButtonAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddress.Location = New System.Drawing.Point(889, 73)
        Me.ButtonAddress.Name = "ButtonAddress"
        Me.ButtonAddress.Size = New System.Drawing.Size(90, 57)
        Me.ButtonAddress.TabIndex = 4
        Me.ButtonAddress.Text = "Find Selected Address Row"
        Me.ButtonAddress.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDENTOFCALLORDEPOTDataGridViewTextBoxColumn, Me.ADDRESSLINE1DataGridViewTextBoxColumn, Me.ADDRESSLINE2DataGridViewTextBoxColumn, Me.ADDRESSLINE3DataGridViewTextBoxColumn, Me.ADDRESSLINE4DataGridViewTextBoxColumn, Me.ADDRESSLINE5DataGridViewTextBoxColumn, Me.POSTCODEDataGridViewTextBoxColumn, Me.COUNTRYCODEDataGridViewTextBoxColumn, Me.TAGFIELDOFCALLORDEPOTDataGridViewTextBoxColumn, Me.ROUTESEQNODataGridViewTextBoxColumn, Me.TRIPSEQNODataGridViewTextBoxColumn, Me.LINKSEQNODataGridViewTextBoxColumn, Me.CUSTOMERSEQDataGridViewTextBoxColumn, Me.DEPARTUREDAYNAMEDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ROUTESBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(778, 192)
        Me.DataGridView1.TabIndex = 3
        '
        'IDENTOFCALLORDEPOTDataGridViewTextBoxColumn
        '
        Me.IDENTOFCALLORDEPOTDataGridViewTextBoxColumn.DataPropertyName = "IDENT OF CALL OR DEPOT"
        Me.IDENTOFCALLORDEPOTDataGridViewTextBoxColumn.HeaderText = "IDENT"
        Me.IDENTOFCALLORDEPOTDataGridViewTextBoxColumn.Name = "IDENTOFCALLORDEPOTDataGridViewTextBoxColumn"
        '
        'ADDRESSLINE1DataGridViewTextBoxColumn
        '
        Me.ADDRESSLINE1DataGridViewTextBoxColumn.DataPropertyName = "ADDRESS LINE 1"
        Me.ADDRESSLINE1DataGridViewTextBoxColumn.HeaderText = "ADDRESS LINE 1"
        Me.ADDRESSLINE1DataGridViewTextBoxColumn.Name = "ADDRESSLINE1DataGridViewTextBoxColumn"
        '
        'ADDRESSLINE2DataGridViewTextBoxColumn
        '
        Me.ADDRESSLINE2DataGridViewTextBoxColumn.DataPropertyName = "ADDRESS LINE 2"
        Me.ADDRESSLINE2DataGridViewTextBoxColumn.HeaderText = "ADDRESS LINE 2"
        Me.ADDRESSLINE2DataGridViewTextBoxColumn.Name = "ADDRESSLINE2DataGridViewTextBoxColumn"
        '
        'ADDRESSLINE3DataGridViewTextBoxColumn
        '
        Me.ADDRESSLINE3DataGridViewTextBoxColumn.DataPropertyName = "ADDRESS LINE 3"
        Me.ADDRESSLINE3DataGridViewTextBoxColumn.HeaderText = "ADDRESS LINE 3"
        Me.ADDRESSLINE3DataGridViewTextBoxColumn.Name = "ADDRESSLINE3DataGridViewTextBoxColumn"
        '
        'ADDRESSLINE4DataGridViewTextBoxColumn
        '
        Me.ADDRESSLINE4DataGridViewTextBoxColumn.DataPropertyName = "ADDRESS LINE 4"
        Me.ADDRESSLINE4DataGridViewTextBoxColumn.HeaderText = "ADDRESS LINE 4"
        Me.ADDRESSLINE4DataGridViewTextBoxColumn.Name = "ADDRESSLINE4DataGridViewTextBoxColumn"
        '
        'ADDRESSLINE5DataGridViewTextBoxColumn
        '
        Me.ADDRESSLINE5DataGridViewTextBoxColumn.DataPropertyName = "ADDRESS LINE 5"
        Me.ADDRESSLINE5DataGridViewTextBoxColumn.HeaderText = "ADDRESS LINE 5"
        Me.ADDRESSLINE5DataGridViewTextBoxColumn.Name = "ADDRESSLINE5DataGridViewTextBoxColumn"
        '
        'POSTCODEDataGridViewTextBoxColumn
        '
        Me.POSTCODEDataGridViewTextBoxColumn.DataPropertyName = "POSTCODE"
        Me.POSTCODEDataGridViewTextBoxColumn.HeaderText = "POSTCODE"
        Me.POSTCODEDataGridViewTextBoxColumn.Name = "POSTCODEDataGridViewTextBoxColumn"
        '
        'COUNTRYCODEDataGridViewTextBoxColumn
        '
        Me.COUNTRYCODEDataGridViewTextBoxColumn.DataPropertyName = "COUNTRY CODE"
        Me.COUNTRYCODEDataGridViewTextBoxColumn.HeaderText = "COUNTRY CODE"
        Me.COUNTRYCODEDataGridViewTextBoxColumn.Name = "COUNTRYCODEDataGridViewTextBoxColumn"
        '
        'TAGFIELDOFCALLORDEPOTDataGridViewTextBoxColumn
        '
        Me.TAGFIELDOFCALLORDEPOTDataGridViewTextBoxColumn.DataPropertyName = "TAG FIELD OF CALL OR DEPOT"
        Me.TAGFIELDOFCALLORDEPOTDataGridViewTextBoxColumn.HeaderText = "TAG FIELD OF CALL OR DEPOT"
        Me.TAGFIELDOFCALLORDEPOTDataGridViewTextBoxColumn.Name = "TAGFIELDOFCALLORDEPOTDataGridViewTextBoxColumn"
        '
        'ROUTESEQNODataGridViewTextBoxColumn
        '
        Me.ROUTESEQNODataGridViewTextBoxColumn.DataPropertyName = "ROUTE SEQ NO"
        Me.ROUTESEQNODataGridViewTextBoxColumn.HeaderText = "ROUTE SEQ NO"
        Me.ROUTESEQNODataGridViewTextBoxColumn.Name = "ROUTESEQNODataGridViewTextBoxColumn"
        '
        'TRIPSEQNODataGridViewTextBoxColumn
        '
        Me.TRIPSEQNODataGridViewTextBoxColumn.DataPropertyName = "TRIP SEQ NO"
        Me.TRIPSEQNODataGridViewTextBoxColumn.HeaderText = "TRIP SEQ NO"
        Me.TRIPSEQNODataGridViewTextBoxColumn.Name = "TRIPSEQNODataGridViewTextBoxColumn"
        '
        'LINKSEQNODataGridViewTextBoxColumn
        '
        Me.LINKSEQNODataGridViewTextBoxColumn.DataPropertyName = "LINK SEQ NO"
        Me.LINKSEQNODataGridViewTextBoxColumn.HeaderText = "LINK SEQ NO"
        Me.LINKSEQNODataGridViewTextBoxColumn.Name = "LINKSEQNODataGridViewTextBoxColumn"
        '
        'CUSTOMERSEQDataGridViewTextBoxColumn
        '
        Me.CUSTOMERSEQDataGridViewTextBoxColumn.DataPropertyName = "CUSTOMER SEQ"
        Me.CUSTOMERSEQDataGridViewTextBoxColumn.HeaderText = "CUSTOMER SEQ"
        Me.CUSTOMERSEQDataGridViewTextBoxColumn.Name = "CUSTOMERSEQDataGridViewTextBoxColumn"
        '
        'DEPARTUREDAYNAMEDataGridViewTextBoxColumn
        '
        Me.DEPARTUREDAYNAMEDataGridViewTextBoxColumn.DataPropertyName = "DEPARTURE DAY NAME"
        Me.DEPARTUREDAYNAMEDataGridViewTextBoxColumn.HeaderText = "DEPARTURE DAY NAME"
        Me.DEPARTUREDAYNAMEDataGridViewTextBoxColumn.Name = "DEPARTUREDAYNAMEDataGridViewTextBoxColumn"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.__CUSTOM__DataSet
        Me.BindingSource1.Position = 0
        '
        '__CUSTOM__DataSet
        '
        Me.__CUSTOM__DataSet.DataSetName = "__CUSTOM__DataSet"
        Me.__CUSTOM__DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonMap
        '
        Me.ButtonMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMap.Location = New System.Drawing.Point(794, 73)
        Me.ButtonMap.Name = "ButtonMap"
        Me.ButtonMap.Size = New System.Drawing.Size(69, 57)
        Me.ButtonMap.TabIndex = 2
        Me.ButtonMap.Text = "Find Selected Postcode"
        Me.ButtonMap.UseVisualStyleBackColor = True
        '
        'TextBoxPostCode
        '
        Me.TextBoxPostCode.Location = New System.Drawing.Point(809, 31)
        Me.TextBoxPostCode.Name = "TextBoxPostCode"
        Me.TextBoxPostCode.Size = New System.Drawing.Size(158, 20)
        Me.TextBoxPostCode.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(991, 414)
        Me.WebBrowser1.TabIndex = 0
        '
        'IDENTOFCALLORDEPOTDataGridViewTextBoxColumn1
        '
        Me.IDENTOFCALLORDEPOTDataGridViewTextBoxColumn1.DataPropertyName = "IDENT OF CALL OR DEPOT"
        Me.IDENTOFCALLORDEPOTDataGridViewTextBoxColumn1.HeaderText = "IDENT OF CALL OR DEPOT"
        Me.IDENTOFCALLORDEPOTDataGridViewTextBoxColumn1.Name = "IDENTOFCALLORDEPOTDataGridViewTextBoxColumn1"
        '
        'ROUTESTableAdapter
        '
        Me.ROUTESTableAdapter.ClearBeforeFill = True
        '
        'MapWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 610)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "MapWindow"
        Me.Text = "MapWindow"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROUTESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__CUSTOM__DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        'ROUTESBindingSource (set last: Mono's BindingSource drops a DataMember that its DataSource doesn't list yet;
        'and Mono's grid loses the rows that a Fill brings while its row for new records is current, so it has none)
        '
        Me.ROUTESBindingSource.DataMember = "ROUTES"
        Me.ROUTESBindingSource.DataSource = Me.BindingSource1
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents IDENTOFCALLORDEPOTDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonMap As System.Windows.Forms.Button
    Friend WithEvents TextBoxPostCode As System.Windows.Forms.TextBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents __CUSTOM__DataSet As DordaRia.__CUSTOM__DataSet
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ROUTESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ROUTESTableAdapter As DordaRia.__CUSTOM__DataSetTableAdapters.ROUTESTableAdapter
    Friend WithEvents IDENTOFCALLORDEPOTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADDRESSLINE1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADDRESSLINE2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADDRESSLINE3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADDRESSLINE4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADDRESSLINE5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents POSTCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COUNTRYCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LONGITUDEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LATITUDEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAGFIELDOFCALLORDEPOTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROUTESEQNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRIPSEQNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LINKSEQNODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUSTOMERSEQDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEPARTUREDAYNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonAddress As System.Windows.Forms.Button
End Class
