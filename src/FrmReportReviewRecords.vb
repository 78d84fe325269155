''' <summary>
''' On load, fills the dataset's main table through its table adapter, then refreshes the viewer so
''' it renders that data.
''' </summary>
Public Class FrmReportReviewRecords

    Private Sub FrmReportReviewRecords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MainTableTableAdapter.Fill(Me.ReviewRecordsReportDataSet.MainTable)

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
