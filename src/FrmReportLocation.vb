''' <summary>
''' Lets the user filter a report by a location typed into the toolbar. On load, focus goes to that
''' text box. The button loads the table adapter's Location query into the dataset, shows any error
''' text, then refreshes the viewer. The picture opens a help dialog.
''' </summary>
Public Class FrmReportLocation

    Public Sub New()
        InitializeComponent()
        MonoForm(Me)
    End Sub

    Private Sub FrmReportLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LocationToolStripTextBox.Focus()
    End Sub

    Private Sub LocationToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationToolStripButton.Click
        Try
            MainTableTableAdapter.Location(Me.LocationReportDataSet.MainTable, LocationToolStripTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Outside the Try, so the viewer refreshes even after a failed query.
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        DialogHelpSearchQueries.ShowDialog()
    End Sub
End Class
