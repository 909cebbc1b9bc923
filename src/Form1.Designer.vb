<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CRViewerMDB = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ChooseButton = New System.Windows.Forms.ToolStripButton()
        Me.GEButton = New System.Windows.Forms.ToolStripButton()
        Me.TextButton = New System.Windows.Forms.ToolStripButton()
        Me.CrystalReport11 = New DordaRia.CrystalReport1()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CRViewerMDB
        '
        Me.CRViewerMDB.ActiveViewIndex = -1
        Me.CRViewerMDB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CRViewerMDB.AutoScroll = True
        Me.CRViewerMDB.AutoSize = True
        Me.CRViewerMDB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CRViewerMDB.Cursor = System.Windows.Forms.Cursors.Default
        Me.CRViewerMDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CRViewerMDB.Location = New System.Drawing.Point(0, 30)
        Me.CRViewerMDB.Name = "CRViewerMDB"
        Me.CRViewerMDB.SelectionFormula = ""
        Me.CRViewerMDB.Size = New System.Drawing.Size(1055, 789)
        Me.CRViewerMDB.TabIndex = 0
        Me.CRViewerMDB.ViewTimeSelectionFormula = ""
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChooseButton, Me.GEButton, Me.TextButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1055, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ChooseButton
        '
        Me.ChooseButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ChooseButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ChooseButton.Image = CType(resources.GetObject("ChooseButton.Image"), System.Drawing.Image)
        Me.ChooseButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ChooseButton.Margin = New System.Windows.Forms.Padding(0, 1, 20, 2)
        Me.ChooseButton.Name = "ChooseButton"
        Me.ChooseButton.Size = New System.Drawing.Size(94, 22)
        Me.ChooseButton.Text = "Choose Report"
        Me.ChooseButton.ToolTipText = "Choose Route Report"
        '
        'GEButton
        '
        Me.GEButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GEButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GEButton.Image = CType(resources.GetObject("GEButton.Image"), System.Drawing.Image)
        Me.GEButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GEButton.Margin = New System.Windows.Forms.Padding(0, 1, 20, 2)
        Me.GEButton.Name = "GEButton"
        Me.GEButton.Size = New System.Drawing.Size(83, 22)
        Me.GEButton.Text = "Google Maps"
        '
        'TextButton
        '
        Me.TextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TextButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextButton.Image = CType(resources.GetObject("TextButton.Image"), System.Drawing.Image)
        Me.TextButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TextButton.Margin = New System.Windows.Forms.Padding(0, 1, 20, 2)
        Me.TextButton.Name = "TextButton"
        Me.TextButton.Size = New System.Drawing.Size(100, 22)
        Me.TextButton.Text = "Text Messaging"
        Me.TextButton.ToolTipText = "Process Text Messaging File"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1055, 819)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CRViewerMDB)
        Me.Name = "Form1"
        Me.Text = "DiPS Custom Report"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CRViewerMDB As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ChooseButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CrystalReport11 As CrystalReport1
    Friend WithEvents GEButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextButton As System.Windows.Forms.ToolStripButton

End Class
