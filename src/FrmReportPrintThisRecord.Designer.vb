<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReportPrintThisRecord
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReportPrintThisRecord))
        Me.MainTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintThisRecordDataSet = New Sea_Angling_Tick_List.PrintThisRecordDataSet()
        Me.GetRecNoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.RecnoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.RecnoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.GetRecNoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MainTableTableAdapter = New Sea_Angling_Tick_List.PrintThisRecordDataSetTableAdapters.MainTableTableAdapter()
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintThisRecordDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GetRecNoToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTableBindingSource
        '
        Me.MainTableBindingSource.DataMember = "MainTable"
        Me.MainTableBindingSource.DataSource = Me.PrintThisRecordDataSet
        '
        'PrintThisRecordDataSet
        '
        Me.PrintThisRecordDataSet.DataSetName = "PrintThisRecordDataSet"
        Me.PrintThisRecordDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetRecNoToolStrip
        '
        Me.GetRecNoToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.GetRecNoToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.GetRecNoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecnoToolStripLabel, Me.RecnoToolStripTextBox, Me.GetRecNoToolStripButton})
        Me.GetRecNoToolStrip.Location = New System.Drawing.Point(821, 28)
        Me.GetRecNoToolStrip.Name = "GetRecNoToolStrip"
        Me.GetRecNoToolStrip.Size = New System.Drawing.Size(174, 25)
        Me.GetRecNoToolStrip.TabIndex = 1
        Me.GetRecNoToolStrip.Text = "GetRecNoToolStrip"
        '
        'RecnoToolStripLabel
        '
        Me.RecnoToolStripLabel.Name = "RecnoToolStripLabel"
        Me.RecnoToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.RecnoToolStripLabel.Text = "Record No:"
        '
        'RecnoToolStripTextBox
        '
        Me.RecnoToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecnoToolStripTextBox.Name = "RecnoToolStripTextBox"
        Me.RecnoToolStripTextBox.Size = New System.Drawing.Size(50, 25)
        '
        'GetRecNoToolStripButton
        '
        Me.GetRecNoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GetRecNoToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.GetRecNoToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GetRecNoToolStripButton.Name = "GetRecNoToolStripButton"
        Me.GetRecNoToolStripButton.Size = New System.Drawing.Size(58, 22)
        Me.GetRecNoToolStripButton.Text = "Click Here"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.BackColor = My.MySettings.Default.back_color
        Me.ReportViewer1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "Fore_color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ReportViewer1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "back_color", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.ForeColor = My.MySettings.Default.Fore_color
        ReportDataSource1.Name = "PrintThisRecordDataSet_MainTable"
        ReportDataSource1.Value = Me.MainTableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Sea_Angling_Tick_List.ReportPrintThisRecord.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1035, 670)
        Me.ReportViewer1.TabIndex = 0
        '
        'MainTableTableAdapter
        '
        Me.MainTableTableAdapter.ClearBeforeFill = True
        '
        'FrmReportPrintThisRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1035, 670)
        Me.Controls.Add(Me.GetRecNoToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmReportPrintThisRecord"
        Me.Text = "Anglers Diary; Print a Record"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintThisRecordDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetRecNoToolStrip.ResumeLayout(False)
        Me.GetRecNoToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents MainTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrintThisRecordDataSet As Sea_Angling_Tick_List.PrintThisRecordDataSet
    Friend WithEvents MainTableTableAdapter As Sea_Angling_Tick_List.PrintThisRecordDataSetTableAdapters.MainTableTableAdapter
    Friend WithEvents GetRecNoToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents RecnoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RecnoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents GetRecNoToolStripButton As System.Windows.Forms.ToolStripButton
End Class
