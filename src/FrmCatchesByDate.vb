''' <summary>
''' Shows catch records in a report viewer: it first loads the whole table, and the toolbar button
''' then reloads it filtered by two dates typed as text.
''' </summary>
Public Class FrmCatchesByDate

    Public Sub New()
        InitializeComponent()
        MonoForm(Me)
    End Sub


    Private Sub FrmCatchesByDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MainTableTableAdapter.Fill(Me.CatchesByDateReportDataSet.MainTable)
        Me.ReportViewer1.RefreshReport()


    End Sub

    Private Sub By_DateToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_DateToolStripButton.Click
        Try
            ' If either text box fails CDate, the exception is raised before the query runs, so
            ' the report refreshes over unchanged data.
            Me.MainTableTableAdapter.By_Date(Me.CatchesByDateReportDataSet.MainTable, CDate(Me._dateToolStripTextBox.Text), CDate(Me.Date1ToolStripTextBox.Text))
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        My.Forms.DialogHelpDates.ShowDialog()
    End Sub
End Class
