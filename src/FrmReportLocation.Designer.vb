<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReportLocation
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReportLocation))
        Me.MainTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocationReportDataSet = New Sea_Angling_Tick_List.LocationReportDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.LocationToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LocationToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LocationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.LocationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.MainTableTableAdapter = New Sea_Angling_Tick_List.LocationReportDataSetTableAdapters.MainTableTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LocationToolStrip.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainTableBindingSource
        '
        Me.MainTableBindingSource.DataMember = "MainTable"
        Me.MainTableBindingSource.DataSource = Me.LocationReportDataSet
        '
        'LocationReportDataSet
        '
        Me.LocationReportDataSet.DataSetName = "LocationReportDataSet"
        Me.LocationReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "LocationReportDataSet_MainTable"
        ReportDataSource1.Value = Me.MainTableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Sea_Angling_Tick_List.ReportLocation.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1004, 651)
        Me.ReportViewer1.TabIndex = 0
        '
        'LocationToolStrip
        '
        Me.LocationToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.LocationToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.LocationToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LocationToolStripLabel, Me.LocationToolStripTextBox, Me.LocationToolStripButton})
        Me.LocationToolStrip.Location = New System.Drawing.Point(9, 27)
        Me.LocationToolStrip.Name = "LocationToolStrip"
        Me.LocationToolStrip.Size = New System.Drawing.Size(329, 25)
        Me.LocationToolStrip.TabIndex = 1
        Me.LocationToolStrip.Text = "LocationToolStrip"
        '
        'LocationToolStripLabel
        '
        Me.LocationToolStripLabel.Name = "LocationToolStripLabel"
        Me.LocationToolStripLabel.Size = New System.Drawing.Size(89, 22)
        Me.LocationToolStripLabel.Text = "Enter a Location:"
        '
        'LocationToolStripTextBox
        '
        Me.LocationToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocationToolStripTextBox.Name = "LocationToolStripTextBox"
        Me.LocationToolStripTextBox.Size = New System.Drawing.Size(150, 25)
        '
        'LocationToolStripButton
        '
        Me.LocationToolStripButton.BackColor = System.Drawing.Color.Peru
        Me.LocationToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LocationToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.LocationToolStripButton.Name = "LocationToolStripButton"
        Me.LocationToolStripButton.Size = New System.Drawing.Size(85, 22)
        Me.LocationToolStripButton.Text = "Then Click Here"
        Me.LocationToolStripButton.ToolTipText = "Enter a location into the text box then click here"
        '
        'MainTableTableAdapter
        '
        Me.MainTableTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox1.Location = New System.Drawing.Point(341, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'FrmReportLocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 651)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LocationToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmReportLocation"
        Me.Text = "Sea Anglers Diary: Location Report"
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LocationToolStrip.ResumeLayout(False)
        Me.LocationToolStrip.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents MainTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocationReportDataSet As Sea_Angling_Tick_List.LocationReportDataSet
    Friend WithEvents MainTableTableAdapter As Sea_Angling_Tick_List.LocationReportDataSetTableAdapters.MainTableTableAdapter
    Friend WithEvents LocationToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LocationToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LocationToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LocationToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
