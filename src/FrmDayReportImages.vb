''' <summary>
''' Fills the dataset's main table on load, then renders it in the report viewer.
''' </summary>
Public Class FrmDayReportImages

    Private Sub FrmDayReportImages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MainTableTableAdapter.Fill(Me.AnglersDiaryDataSet1.MainTable)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
