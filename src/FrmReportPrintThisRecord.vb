''' <summary>
''' Shows a report for a single record. On load, the full main table is filled first. The record
''' number in g_printrec is then copied into the text box. Finally the button click is triggered in
''' code, which runs GetRecNo with that number. The text must be set before PerformClick.
''' </summary>
Public Class FrmReportPrintThisRecord

    Public Sub New()
        InitializeComponent()
        MonoForm(Me)
    End Sub

    Private Sub FrmReportPrintThisRecord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MainTableTableAdapter.Fill(Me.PrintThisRecordDataSet.MainTable)
        RecnoToolStripTextBox.Text = g_printrec  'populates the textbox with global variable sent from the datagridview
        GetRecNoToolStripButton.PerformClick()
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub GetRecNoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetRecNoToolStripButton.Click
        Try
            ' CInt throws on empty or non-numeric text. The catch shows that message, and the
            ' report still refreshes.
            MainTableTableAdapter.GetRecNo(Me.PrintThisRecordDataSet.MainTable, CInt(RecnoToolStripTextBox.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
