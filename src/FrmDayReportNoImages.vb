''' <summary>
''' On load, fills MainTable through its table adapter, then refreshes the report viewer.
''' </summary>
Public Class FrmDayReportNoImages
    Private Sub FrmDayReportNoImages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.MainTableTableAdapter.Fill(Me.ReportNoImagesDataSet.MainTable)


        ' Runs after Fill so the report draws the loaded rows.
        Me.ReportViewer1.RefreshReport()


    End Sub
End Class
