<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCatchesByDate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCatchesByDate))
        Me.MainTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CatchesByDateReportDataSet = New Sea_Angling_Tick_List.CatchesByDateReportDataSet
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.By_DateToolStrip = New System.Windows.Forms.ToolStrip
        Me._dateToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me._dateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.Date1ToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.Date1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.By_DateToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.MainTableTableAdapter = New Sea_Angling_Tick_List.CatchesByDateReportDataSetTableAdapters.MainTableTableAdapter
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatchesByDateReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_DateToolStrip.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainTableBindingSource
        '
        Me.MainTableBindingSource.DataMember = "MainTable"
        Me.MainTableBindingSource.DataSource = Me.CatchesByDateReportDataSet
        '
        'CatchesByDateReportDataSet
        '
        Me.CatchesByDateReportDataSet.DataSetName = "CatchesByDateReportDataSet"
        Me.CatchesByDateReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "CatchesByDateReportDataSet_MainTable"
        ReportDataSource1.Value = Me.MainTableBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Sea_Angling_Tick_List.ReportCatchesByDateReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(514, 651)
        Me.ReportViewer1.TabIndex = 0
        '
        'By_DateToolStrip
        '
        Me.By_DateToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.By_DateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._dateToolStripLabel, Me._dateToolStripTextBox, Me.Date1ToolStripLabel, Me.Date1ToolStripTextBox, Me.By_DateToolStripButton})
        Me.By_DateToolStrip.Location = New System.Drawing.Point(0, 30)
        Me.By_DateToolStrip.Name = "By_DateToolStrip"
        Me.By_DateToolStrip.Size = New System.Drawing.Size(475, 25)
        Me.By_DateToolStrip.TabIndex = 1
        Me.By_DateToolStrip.Text = "By_DateToolStrip"
        '
        '_dateToolStripLabel
        '
        Me._dateToolStripLabel.Name = "_dateToolStripLabel"
        Me._dateToolStripLabel.Size = New System.Drawing.Size(90, 22)
        Me._dateToolStripLabel.Text = "Enter Start Date:"
        '
        '_dateToolStripTextBox
        '
        Me._dateToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._dateToolStripTextBox.Name = "_dateToolStripTextBox"
        Me._dateToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'Date1ToolStripLabel
        '
        Me.Date1ToolStripLabel.Name = "Date1ToolStripLabel"
        Me.Date1ToolStripLabel.Size = New System.Drawing.Size(84, 22)
        Me.Date1ToolStripLabel.Text = "Enter End Date:"
        '
        'Date1ToolStripTextBox
        '
        Me.Date1ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Date1ToolStripTextBox.Name = "Date1ToolStripTextBox"
        Me.Date1ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'By_DateToolStripButton
        '
        Me.By_DateToolStripButton.BackColor = System.Drawing.Color.Peru
        Me.By_DateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_DateToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_DateToolStripButton.Name = "By_DateToolStripButton"
        Me.By_DateToolStripButton.Size = New System.Drawing.Size(85, 22)
        Me.By_DateToolStripButton.Text = "Then Click Here"
        '
        'MainTableTableAdapter
        '
        Me.MainTableTableAdapter.ClearBeforeFill = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox4.Location = New System.Drawing.Point(478, 30)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 87
        Me.PictureBox4.TabStop = False
        '
        'FrmCatchesByDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 651)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.By_DateToolStrip)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCatchesByDate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sea Anglers Diary; Catches By Date Report"
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatchesByDateReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_DateToolStrip.ResumeLayout(False)
        Me.By_DateToolStrip.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents MainTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CatchesByDateReportDataSet As Sea_Angling_Tick_List.CatchesByDateReportDataSet
    Friend WithEvents MainTableTableAdapter As Sea_Angling_Tick_List.CatchesByDateReportDataSetTableAdapters.MainTableTableAdapter
    Friend WithEvents By_DateToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents _dateToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents _dateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Date1ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Date1ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents By_DateToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
End Class
