''' <summary>
''' Fills the main table from the database, then renders the images report over it.
''' </summary>
Public Class FrmReportBrowseImages

    Private Sub FrmReportBrowseImages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MainTableTableAdapter.Fill(Me.ReportBrowseImagesDataSet.MainTable)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
