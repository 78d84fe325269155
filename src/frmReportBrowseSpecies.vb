''' <summary>
''' Fills the location and species tables, then renders the species report.
''' </summary>
Public Class FrmReportBrowseSpecies

    Private Sub FrmReportBrowseSpecies_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.locationTableAdapter.Fill(Me.ReportBrowseLocation.location)
        ' Both fills come before the refresh so the report draws the loaded rows.
        Me.SpeciestableTableAdapter.Fill(Me.ReportBrowseSpeciesDataSet1.Speciestable)

        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
