''' <summary>
''' Opens each report form from the diary window's menus and buttons, drives its search strip, and
''' checks which values its viewer shows. Diary adds two dated rows only when they are not already
''' in the data set. Shown reads the results back by finding every DataGridView under a viewer and
''' joining the named column of each bound DataTable. SearchStripIsClear then checks the layout:
''' every search box must be wide enough, and the report caption must start below the strip. Dispose
''' calls CloseAll after each test.
''' </summary>
Public Class ReportTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>The values of one column in the grids that a report viewer shows.</summary>
    Private Shared Function Shown(viewer As Control, name As String) As List(Of String)
        Dim grids As New List(Of DataGridView)
        ' The lambda is declared as Nothing first so that its body can call itself through the
        ' variable.
        Dim walk As Action(Of Control) = Nothing
        ' The walk goes through every nested control, because the viewer's grids need not be its
        ' direct children.
        walk = Sub(c)
                   If TypeOf c Is DataGridView Then grids.Add(CType(c, DataGridView))
                   For Each child As Control In c.Controls
                       walk(child)
                   Next
               End Sub
        walk(viewer)
        ' Tables without the column are skipped, so they do not cause a failure. Values come in
        ' grid order, then in row order within each table, so a column found in two grids is
        ' listed twice.
        Return grids.Select(Function(g) CType(g.DataSource, DataTable)).Where(Function(t) t.Columns.Contains(name)).SelectMany(Function(t) Column(t, name)).ToList()
    End Function

    Private Shared Function Diary() As FrmDiary
        Dim d = OpenDiary()
        ' Seeding is skipped when 'Report Cod' is already in MainTable, so every test can call
        ' Diary without adding the two rows to the same data set again.
        If Not Column(d.AnglersDiaryDataSet.MainTable, "Species").Contains("Report Cod") Then
            ' The cod is dated 2003-03-03 and carries the notes that the day reports look for. The
            ' ling is dated 2003-04-04, and the date-range test relies on both dates.
            Seed(d, "Date", New Date(2003, 3, 3), "Location", "Report Pier", "Species", "Report Cod", "Notes", "day report")
            Seed(d, "Date", New Date(2003, 4, 4), "Location", "Report Beach", "Species", "Report Ling")
        End If
        Return d
    End Function

    <Fact>
    Public Sub LocationReportShowsTheSearchedLocation()
        OnUi(Sub()
                 Diary().LocationReportToolStripMenuItem.PerformClick()
                 Dim report = MyProject.Forms.FrmReportLocation
                 ' Lower case with a trailing % is expected to match 'Report Pier' and nothing
                 ' else, so the search is treated as case-insensitive with % as a wildcard.
                 report.LocationToolStripTextBox.Text = "report pier%"
                 report.LocationToolStripButton.PerformClick()
                 Assert.Equal({"Report Pier"}, Shown(report.ReportViewer1, "Location"))
                 SearchStripIsClear(report.LocationToolStrip, report.ReportViewer1)
             End Sub)
    End Sub

    <Fact>
    Public Sub SpeciesCatchReportShowsTheSearchedSpecies()
        OnUi(Sub()
                 Diary().SpeciesCatchReportToolStripMenuItem.PerformClick()
                 Dim report = MyProject.Forms.FrmReportSpeciesCatch
                 ' A leading % matches on the end of the name, which picks 'Report Ling' but not
                 ' 'Report Cod'.
                 report.SpeciesToolStripTextBox.Text = "%ling"
                 report.ByspeciesToolStripButton.PerformClick()
                 Assert.Equal({"Report Ling"}, Shown(report.ReportViewer1, "Species"))
                 SearchStripIsClear(report.ByspeciesToolStrip, report.ReportViewer1)
             End Sub)
    End Sub

    <Fact>
    Public Sub CatchesByDateShowsTheCatchesBetweenTheDates()
        OnUi(Sub()
                 Diary().CatchesByDateToolStripMenuItem.PerformClick()
                 Dim report = MyProject.Forms.FrmCatchesByDate
                 ' Before any search, the viewer lists all catches, including the seeded cod.
                 Assert.Contains("Report Cod", Shown(report.ReportViewer1, "Species"))
                 ' For the range 2003-03-03 to 2003-04-05, only the ling dated 2003-04-04 is
                 ' expected, and not the cod dated on the first day. The 'Report' prefix filters
                 ' out any other rows the shared diary holds.
                 report._dateToolStripTextBox.Text = "2003-03-03"
                 report.Date1ToolStripTextBox.Text = "2003-04-05"
                 report.By_DateToolStripButton.PerformClick()
                 Assert.Equal({"Report Ling"}, Shown(report.ReportViewer1, "Species").Where(Function(s) s.StartsWith("Report")))
                 SearchStripIsClear(report.By_DateToolStrip, report.ReportViewer1)
                 ' An unreadable end date must leave the earlier result in the viewer. The whole
                 ' test must produce exactly one message.
                 report.Date1ToolStripTextBox.Text = "no date"
                 report.By_DateToolStripButton.PerformClick()
                 Assert.Equal({"Report Ling"}, Shown(report.ReportViewer1, "Species").Where(Function(s) s.StartsWith("Report")))
             End Sub)
        Assert.Single(Messages)
    End Sub

    <Fact>
    Public Sub DayReportsShowTheRecordsWithAndWithoutImages()
        OnUi(Sub()
                 Dim d = Diary()
                 d.DayReportWithImagesToolStripMenuItem.PerformClick()
                 Assert.Contains("day report", Shown(MyProject.Forms.FrmDayReportImages.ReportViewer1, "Notes"))
                 ' AllGrids looks only one level deep. The first grid must have an 'Image 1'
                 ' column whether or not that column holds any values.
                 Assert.Contains("Image 1", CType(AllGrids(MyProject.Forms.FrmDayReportImages.ReportViewer1).First().DataSource, DataTable).Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
                 d.DayReportWithoutImagesToolStripMenuItem.PerformClick()
                 Assert.Contains("day report", Shown(MyProject.Forms.FrmDayReportNoImages.ReportViewer1, "Notes"))
             End Sub)
    End Sub

    <Fact>
    Public Sub PrintThisRecordShowsOnlyTheCurrentRecord()
        OnUi(Sub()
                 Dim d = Diary()
                 ' The binding position is set to the row's index in MainTable. Button10 and the
                 ' menu item both print the current record.
                 d.MainTableBindingSource.Position = Column(d.AnglersDiaryDataSet.MainTable, "Species").IndexOf("Report Ling")
                 d.Button10.PerformClick()
                 Assert.Equal({"Report Ling"}, Shown(MyProject.Forms.FrmReportPrintThisRecord.ReportViewer1, "Species"))
                 ' Closing the form lets the second print come up in a newly created default
                 ' instance, at the new position.
                 MyProject.Forms.FrmReportPrintThisRecord.Close()
                 d.MainTableBindingSource.Position = Column(d.AnglersDiaryDataSet.MainTable, "Species").IndexOf("Report Cod")
                 d.PrintThisRecordReportToolStripMenuItem.PerformClick()
                 Assert.Equal({"Report Cod"}, Shown(MyProject.Forms.FrmReportPrintThisRecord.ReportViewer1, "Species"))
                 SearchStripIsClear(MyProject.Forms.FrmReportPrintThisRecord.GetRecNoToolStrip, MyProject.Forms.FrmReportPrintThisRecord.ReportViewer1)
             End Sub)
    End Sub

    <Fact>
    Public Sub BrowseReportsShowRecordsSpeciesLocationsAndImages()
        OnUi(Sub()
                 Dim d = Diary()
                 d.BrowseRecordsToolStripMenuItem.PerformClick()
                 Assert.Contains("Report Cod", Shown(MyProject.Forms.FrmReportReviewRecords.ReportViewer1, "Species"))
                 d.BrowseImagesToolStripMenuItem.PerformClick()
                 Assert.NotEmpty(Shown(MyProject.Forms.FrmReportBrowseImages.ReportViewer1, "Image 1"))
                 Dim species = MyProject.Forms.FrmSpecies
                 species.Show()
                 ' The species and the location are added through their own forms, so the browse
                 ' report must show rows created after the diary opened.
                 species.BindingNavigatorAddNewItem.PerformClick()
                 Enter(species.Species_NameTextBox, "Browse Wrasse")
                 species.Close()
                 Dim location = MyProject.Forms.FrmLocation
                 location.Show()
                 location.BindingNavigatorAddNewItem.PerformClick()
                 Enter(location.Name_of_areaTextBox, "Browse Rocks")
                 location.Close()
                 d.BrowseSpeciesDatabaseToolStripMenuItem.PerformClick()
                 ' One report is expected to hold both the species-name and the area-name columns.
                 Assert.Contains("Browse Wrasse", Shown(MyProject.Forms.FrmReportBrowseSpecies.ReportViewer1, "Species Name"))
                 Assert.Contains("Browse Rocks", Shown(MyProject.Forms.FrmReportBrowseSpecies.ReportViewer1, "Name of area"))
                 MyProject.Forms.FrmReportBrowseSpecies.Close()
                 d.BrowseLocationDatabaseToolStripMenuItem.PerformClick()
                 ' After that report is closed, the location menu item is expected to show the
                 ' same browse form again.
                 Assert.True(MyProject.Forms.FrmReportBrowseSpecies.Visible)
             End Sub)
    End Sub

    ''' <summary>The form's search strip shows its boxes, and the report's caption starts below it.</summary>
    Private Shared Sub SearchStripIsClear(strip As ToolStrip, viewer As Control)
        For Each box In strip.Items.OfType(Of ToolStripTextBox)()
            ' Every text box must be at least 100 pixels wide, and a failure message gives the
            ' box's name and width.
            Assert.True(box.Width >= 100, box.Name & " is " & box.Width & " wide")
        Next
        ' The caption is the first Label under the viewer's first child control.
        Dim caption = viewer.Controls(0).Controls.OfType(Of Label)().First()
        ' The caption's position is converted through screen coordinates into the strip's form.
        ' For example, a caption at form Y 20 under a strip whose Bottom is 25 fails.
        Assert.True(strip.FindForm().PointToClient(caption.PointToScreen(Point.Empty)).Y >= strip.Bottom, "the strip covers the caption")
    End Sub

    Private Shared Function AllGrids(viewer As Control) As List(Of DataGridView)
        ' Unlike Shown, this finds only grids that are children of the viewer's direct children,
        ' in control order.
        Return viewer.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of DataGridView)()).ToList()
    End Function
End Class
