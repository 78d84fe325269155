' Stand-in for Microsoft's ReportViewer control (Microsoft.Reporting.WinForms), which renders
' .rdlc layouts. This one reads no layout: RefreshReport shows, plainly, the rows that each data
' source holds at that moment, in one read-only grid per source under the source's name.
' Byte() columns (stored pictures) are shown as pictures.

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)
        ' Kept only because the forms set it; no layout is read.
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly page As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 1}

        Public Property DocumentMapWidth As Integer
        Public ReadOnly Property LocalReport As New LocalReport()

        Public Sub New()
            ' The real viewer's toolbar takes a band at the top, under which the forms put their own
            ' search strip; the rows start below both.
            Padding = New Padding(0, 60, 0, 0)
            Controls.Add(page)
        End Sub

        ' Replaces whatever was shown with the sources' current rows.
        Public Sub RefreshReport()
            page.SuspendLayout()
            For Each old As Control In page.Controls.Cast(Of Control)().ToList()
                old.Dispose()
            Next
            page.RowStyles.Clear()
            page.RowCount = 2 * LocalReport.DataSources.Count
            Dim share As Single = 100.0F / Math.Max(1, LocalReport.DataSources.Count)
            Dim row As Integer = 0
            For Each source As ReportDataSource In LocalReport.DataSources
                page.RowStyles.Add(New RowStyle(SizeType.AutoSize))
                page.RowStyles.Add(New RowStyle(SizeType.Percent, share))
                page.Controls.Add(New Label With {.Text = source.Name, .AutoSize = True,
                                                  .Font = New Font(Font, FontStyle.Bold)}, 0, row)
                page.Controls.Add(MakeGrid(Snapshot(source.Value)), 0, row + 1)
                row += 2
            Next
            page.ResumeLayout()
        End Sub

        ' Copies the rows the source holds now, with pictures decoded, so the grid
        ' neither follows nor moves the form's current record.
        Private Shared Function Snapshot(value As Object) As DataTable
            Dim table As New DataTable()
            If value Is Nothing Then Return table
            Dim fields As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(value)
            For Each field As PropertyDescriptor In fields
                Dim type As Type = If(Nullable.GetUnderlyingType(field.PropertyType), field.PropertyType)
                If type Is GetType(Byte()) Then type = GetType(Image)
                table.Columns.Add(field.Name, type)
            Next
            Dim list = TryCast(ListBindingHelper.GetList(value), IList)
            If list Is Nothing Then Return table
            For Each item As Object In list
                Dim cells(fields.Count - 1) As Object
                For i As Integer = 0 To fields.Count - 1
                    Dim cell As Object = fields(i).GetValue(item)
                    If TypeOf cell Is Byte() Then cell = ToPicture(DirectCast(cell, Byte()))
                    cells(i) = If(cell, DBNull.Value)
                Next
                table.Rows.Add(cells)
            Next
            Return table
        End Function

        Private Shared Function ToPicture(bytes As Byte()) As Object
            Try
                Return Image.FromStream(New MemoryStream(bytes))
            Catch ex As ArgumentException
                Return DBNull.Value
            End Try
        End Function

        Private Shared Function MakeGrid(table As DataTable) As DataGridView
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
                .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .AutoGenerateColumns = False, .RowHeadersVisible = False}
            For Each column As DataColumn In table.Columns
                Dim shown As DataGridViewColumn
                If column.DataType Is GetType(Image) Then
                    shown = New DataGridViewImageColumn With {.ImageLayout = DataGridViewImageCellLayout.Zoom}
                    grid.RowTemplate.Height = 64
                Else
                    shown = New DataGridViewTextBoxColumn()
                End If
                shown.DataPropertyName = column.ColumnName
                shown.HeaderText = column.ColumnName
                grid.Columns.Add(shown)
            Next
            ' A record without a picture shows an empty cell.
            AddHandler grid.CellFormatting, Sub(sender, e)
                                                If TypeOf e.Value Is DBNull AndAlso grid.Columns(e.ColumnIndex).GetType() Is GetType(DataGridViewImageColumn) Then
                                                    e.Value = Nothing
                                                    e.FormattingApplied = True
                                                End If
                                            End Sub
            grid.DataSource = table
            Return grid
        End Function
    End Class

End Namespace
