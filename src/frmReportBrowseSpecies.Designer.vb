<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReportBrowseSpecies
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReportBrowseSpecies))
        Me.SpeciestableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportBrowseSpeciesDataSet1 = New Sea_Angling_Tick_List.ReportBrowseSpeciesDataSet1
        Me.SpeciestableTableAdapter = New Sea_Angling_Tick_List.ReportBrowseSpeciesDataSet1TableAdapters.SpeciestableTableAdapter
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportBrowseLocation = New Sea_Angling_Tick_List.ReportBrowseLocation
        Me.locationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.locationTableAdapter = New Sea_Angling_Tick_List.ReportBrowseLocationTableAdapters.locationTableAdapter
        CType(Me.SpeciestableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportBrowseSpeciesDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportBrowseLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.locationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SpeciestableBindingSource
        '
        Me.SpeciestableBindingSource.DataMember = "Speciestable"
        Me.SpeciestableBindingSource.DataSource = Me.ReportBrowseSpeciesDataSet1
        '
        'ReportBrowseSpeciesDataSet1
        '
        Me.ReportBrowseSpeciesDataSet1.DataSetName = "ReportBrowseSpeciesDataSet1"
        Me.ReportBrowseSpeciesDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SpeciestableTableAdapter
        '
        Me.SpeciestableTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.DocumentMapWidth = 50
        ReportDataSource1.Name = "ReportBrowseSpeciesDataSet1_Speciestable"
        ReportDataSource1.Value = Me.SpeciestableBindingSource
        ReportDataSource2.Name = "ReportBrowseLocation_location"
        ReportDataSource2.Value = Me.locationBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Sea_Angling_Tick_List.ReportBrowseSpecies.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(866, 418)
        Me.ReportViewer1.TabIndex = 0
        '
        'ReportBrowseLocation
        '
        Me.ReportBrowseLocation.DataSetName = "ReportBrowseLocation"
        Me.ReportBrowseLocation.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'locationBindingSource
        '
        Me.locationBindingSource.DataMember = "location"
        Me.locationBindingSource.DataSource = Me.ReportBrowseLocation
        '
        'locationTableAdapter
        '
        Me.locationTableAdapter.ClearBeforeFill = True
        '
        'FrmReportBrowseSpecies
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 418)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmReportBrowseSpecies"
        Me.Text = "Anglers Diary; Browse Species Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.SpeciestableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportBrowseSpeciesDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportBrowseLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.locationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SpeciestableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportBrowseSpeciesDataSet1 As Sea_Angling_Tick_List.ReportBrowseSpeciesDataSet1
    Friend WithEvents SpeciestableTableAdapter As Sea_Angling_Tick_List.ReportBrowseSpeciesDataSet1TableAdapters.SpeciestableTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents locationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportBrowseLocation As Sea_Angling_Tick_List.ReportBrowseLocation
    Friend WithEvents locationTableAdapter As Sea_Angling_Tick_List.ReportBrowseLocationTableAdapters.locationTableAdapter
End Class
