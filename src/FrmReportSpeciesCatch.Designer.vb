<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReportSpeciesCatch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReportSpeciesCatch))
        Me.MainTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpeciesCatchReportDataSet = New Sea_Angling_Tick_List.SpeciesCatchReportDataSet
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ByspeciesToolStrip = New System.Windows.Forms.ToolStrip
        Me.SpeciesToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.SpeciesToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.ByspeciesToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MainTableTableAdapter = New Sea_Angling_Tick_List.SpeciesCatchReportDataSetTableAdapters.MainTableTableAdapter
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeciesCatchReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ByspeciesToolStrip.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainTableBindingSource
        '
        Me.MainTableBindingSource.DataMember = "MainTable"
        Me.MainTableBindingSource.DataSource = Me.SpeciesCatchReportDataSet
        '
        'SpeciesCatchReportDataSet
        '
        Me.SpeciesCatchReportDataSet.DataSetName = "SpeciesCatchReportDataSet"
        Me.SpeciesCatchReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "SpeciesCatchReportDataSet_MainTable"
        ReportDataSource1.Value = Me.MainTableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Sea_Angling_Tick_List.ReportSpeciesCaught.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(706, 651)
        Me.ReportViewer1.TabIndex = 0
        '
        'ByspeciesToolStrip
        '
        Me.ByspeciesToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.ByspeciesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeciesToolStripLabel, Me.SpeciesToolStripTextBox, Me.ByspeciesToolStripButton})
        Me.ByspeciesToolStrip.Location = New System.Drawing.Point(9, 31)
        Me.ByspeciesToolStrip.Name = "ByspeciesToolStrip"
        Me.ByspeciesToolStrip.Size = New System.Drawing.Size(284, 25)
        Me.ByspeciesToolStrip.TabIndex = 1
        Me.ByspeciesToolStrip.Text = "ByspeciesToolStrip"
        '
        'SpeciesToolStripLabel
        '
        Me.SpeciesToolStripLabel.Name = "SpeciesToolStripLabel"
        Me.SpeciesToolStripLabel.Size = New System.Drawing.Size(85, 22)
        Me.SpeciesToolStripLabel.Text = "Enter a Species:"
        '
        'SpeciesToolStripTextBox
        '
        Me.SpeciesToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeciesToolStripTextBox.Name = "SpeciesToolStripTextBox"
        Me.SpeciesToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ByspeciesToolStripButton
        '
        Me.ByspeciesToolStripButton.BackColor = System.Drawing.Color.Peru
        Me.ByspeciesToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByspeciesToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByspeciesToolStripButton.Name = "ByspeciesToolStripButton"
        Me.ByspeciesToolStripButton.Size = New System.Drawing.Size(85, 22)
        Me.ByspeciesToolStripButton.Text = "Then Click Here"
        Me.ByspeciesToolStripButton.ToolTipText = "Enter a species into the text box then click here"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox1.Location = New System.Drawing.Point(296, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'MainTableTableAdapter
        '
        Me.MainTableTableAdapter.ClearBeforeFill = True
        '
        'FrmReportSpeciesCatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 651)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ByspeciesToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmReportSpeciesCatch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sea Anglers Diary; Species Caught Report"
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpeciesCatchReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ByspeciesToolStrip.ResumeLayout(False)
        Me.ByspeciesToolStrip.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents MainTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpeciesCatchReportDataSet As Sea_Angling_Tick_List.SpeciesCatchReportDataSet
    Friend WithEvents MainTableTableAdapter As Sea_Angling_Tick_List.SpeciesCatchReportDataSetTableAdapters.MainTableTableAdapter
    Friend WithEvents ByspeciesToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SpeciesToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SpeciesToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ByspeciesToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
