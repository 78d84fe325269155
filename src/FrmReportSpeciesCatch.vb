''' <summary>
''' Shows a species catch report that is filled on load and can be refilled by the species entered
''' in the toolbar text box, with a help dialog on the picture box.
''' </summary>
Public Class FrmReportSpeciesCatch

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the designer-created controls already exist.
        MonoForm(Me)
    End Sub

    Private Sub FrmReportSpeciesCatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MainTableTableAdapter.Fill(Me.SpeciesCatchReportDataSet.MainTable)
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub ByspeciesToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByspeciesToolStripButton.Click
        'generate the report based on the criteria in the text box
        Try
            ' Refills the same table as the load handler, with the text box value as the query
            ' argument.
            Me.MainTableTableAdapter.Byspecies(Me.SpeciesCatchReportDataSet.MainTable, SpeciesToolStripTextBox.Text)
        Catch ex As Exception
            ' After an error, the report still refreshes with the table's current contents.
            MessageBox.Show(ex.Message)
        End Try

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Opens modally and blocks until closed.
        DialogHelpSearchQueries.ShowDialog()
    End Sub
End Class
