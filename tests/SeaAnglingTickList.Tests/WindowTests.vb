''' <summary>
''' Drives the editing forms through their controls. Every form in the program is opened once. The
''' List View grid is edited with typed key messages and saved. The species and location forms add
''' records, attach pictures, search and delete. Shown reads a grid column as text and Cell finds
''' the column bound to a field, while SpeciesAt and LocationAt reopen a form at a named row. After
''' saving, most tests close or dispose the form and reopen it, so the checks read the records as
''' stored. Dispose calls CloseAll after each test.
''' </summary>
Public Class WindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub EveryFormOpensWithItsResources()
        ' Every Form subclass in the program's assembly is taken, and at least 25 are expected so
        ' that an empty scan cannot pass. Activator needs a public parameterless constructor on
        ' each form.
        Dim forms = GetType(FrmDiary).Assembly.GetTypes().Where(Function(t) GetType(Form).IsAssignableFrom(t)).ToList()
        Assert.True(forms.Count >= 25)
        OnUi(Sub()
                 For Each kind In forms
                     ' Using disposes each form after its check, so no window outlives its own
                     ' pass of the loop. The type name serves as the failure message.
                     Using window = CType(Activator.CreateInstance(kind), Form)
                         window.Show()
                         Pump(50)
                         Assert.True(window.Visible, kind.Name)
                     End Using
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub ListViewShowsSavesAndSearchesTheRecords()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 ' Two rows with distinct species and locations let the checks find them among
                 ' whatever the diary already holds.
                 Seed(d, "Date", New Date(2004, 8, 1), "Species", "List Mullet", "Location", "List Harbour")
                 Seed(d, "Date", New Date(2004, 8, 2), "Species", "List Garfish", "Location", "List Point")
                 Dim records = d.AnglersDiaryDataSet.MainTable.Rows.Count
                 d.ListViewToolStripMenuItem.PerformClick()
                 Dim list = MyProject.Forms.FrmListView
                 ' The grid rows are expected to appear in the same order as MainTable.
                 Assert.Equal(Column(list.ListViewDataSet.MainTable, "Species"), Shown(list, "Species"))
                 ' The notes are typed into the grid, and Save is clicked while the cell is still being edited.
                 Dim grid = list.MainTableDataGridView
                 ' The row is found by species and the column by its bound field. The edit is left
                 ' open, so Save itself must commit the cell.
                 grid.CurrentCell = grid.Rows(Shown(list, "Species").IndexOf("List Mullet")).Cells(Cell(list, "Notes"))
                 grid.BeginEdit(True)
                 grid.EditingControl.Text = "grey mullet on bread"
                 list.MainTableBindingNavigatorSaveItem.PerformClick()
                 list.Close()
                 d.ListViewToolStripMenuItem.PerformClick()
                 list = MyProject.Forms.FrmListView
                 ' Reopening must show the same number of records, so saving during an edit
                 ' neither drops nor duplicates a row.
                 Assert.Equal(records, Shown(list, "Species").Count)
                 Assert.Equal("grey mullet on bread", Shown(list, "Notes")(Shown(list, "Species").IndexOf("List Mullet")))
                 ' 'list g%' matches 'List Garfish' regardless of case, but not 'List Mullet'.
                 list.SpeciesToolStripTextBox.Text = "list g%"
                 list.By_SpeciesToolStripButton.PerformClick()
                 Assert.Equal({"List Garfish"}, Shown(list, "Species"))
                 list.Get_AllToolStripButton.PerformClick()
                 Assert.Equal(records, Shown(list, "Species").Count)
                 ' ToolStripButton2 hides the tab control and ToolStripButton1 shows it again.
                 list.ToolStripButton2.PerformClick()
                 Assert.False(list.TabControl1.Visible)
                 list.ToolStripButton1.PerformClick()
                 Assert.True(list.TabControl1.Visible, "tabs shown again")
                 Dim opened = ""
                 WhenShown(Of DialogHelpSearchQueries)(Sub(f)
                                                           opened = f.GetType().Name
                                                           f.Close()
                                                       End Sub)
                 ' Raise fires Click on the picture box, which must open the help dialog.
                 ' WhenShown records the dialog's type name and closes it.
                 Raise(list.PictureBox1, "Click")
                 Assert.Equal("DialogHelpSearchQueries", opened)
             End Sub)
    End Sub

    <Fact>
    Public Sub ListViewKeepsTheRecordsTypedOnItsNewRowLine()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 Seed(d, "Date", New Date(2004, 9, 1), "Species", "Entered Bream")
                 d.ListViewToolStripMenuItem.PerformClick()
                 Dim list = MyProject.Forms.FrmListView
                 Dim grid = list.MainTableDataGridView
                 ' This count is taken before any typing, and four more rows are expected at the
                 ' end.
                 Dim records = Shown(list, "Species").Count
                 ' Two records typed on the new-row line, each left by a click on the first row; the
                 ' second line is clicked twice, the second time when it has moved down a row.
                 For Each clicks In {1, 2}
                     For click = 1 To clicks
                         grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(Cell(list, "Location"))
                     Next
                     ' The string is picked with clicks - 1, so index 0 on the first pass and
                     ' index 1 on the second. Tab moves from the Location cell to the next column,
                     ' which the final checks expect to hold the species.
                     TypeInto(grid, {"Line Cove" & vbTab & "Line Wrasse", "Line Chesil" & vbTab & "Line Cod"}(clicks - 1))
                     ' Moving to row 0 leaves the new-row line, and the final checks expect the
                     ' typed values to be kept as a record.
                     grid.CurrentCell = grid.Rows(0).Cells(Cell(list, "Location"))
                     Pump()
                 Next
                 ' Enter on the last row goes on to the new-row line, and Save is clicked from there.
                 grid.CurrentCell = grid.Rows(grid.NewRowIndex - 1).Cells(Cell(list, "Notes"))
                 ' vbCr on the last row moves to the new-row line, where 'new line' starts a
                 ' record that must appear exactly once.
                 TypeInto(grid, "last row" & vbCr & "new line" & vbTab)
                 list.MainTableBindingNavigatorSaveItem.PerformClick()
                 ' A search that finds nothing leaves the line alone, and a record typed on it is kept.
                 list.SpeciesToolStripTextBox.Text = "Line Haddock"
                 list.By_SpeciesToolStripButton.PerformClick()
                 Pump()
                 grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(Cell(list, "Species"))
                 TypeInto(grid, "Line Haddock")
                 list.MainTableBindingNavigatorSaveItem.PerformClick()
                 list.Close()
                 d.ListViewToolStripMenuItem.PerformClick()
                 list = MyProject.Forms.FrmListView
                 Dim species = Shown(list, "Species")
                 ' The four added rows are Line Wrasse, Line Cod, the 'new line' record and Line
                 ' Haddock. 'last row' went into the notes of Line Cod, the last record before the
                 ' new-row line.
                 Assert.Equal(records + 4, species.Count)
                 Assert.Contains("Line Haddock", species)
                 Assert.Equal("Line Cove", Shown(list, "Location")(species.IndexOf("Line Wrasse")))
                 Assert.Equal("Line Chesil", Shown(list, "Location")(species.IndexOf("Line Cod")))
                 Assert.Equal("last row", Shown(list, "Notes")(species.IndexOf("Line Cod")))
                 Assert.Single(Shown(list, "Notes").Where(Function(n) n = "new line"))
             End Sub)
    End Sub

    ''' <summary>Keys typed into the grid as its message loop hands them on: each key down, then the character that it types.</summary>
    Private Shared Sub TypeInto(grid As DataGridView, keys As String)
        For Each key In keys
            ' &H100 is WM_KEYDOWN and &H102 is WM_CHAR. Tab and Enter send only a key down whose
            ' code is the character itself. Other characters send a key down with the upper-case
            ' code, which for letters equals the virtual key, and then the character. For example,
            ' 'i' sends key down &H49 and then character &H69.
            For Each m In If(key = vbTab OrElse key = vbCr, {(&H100, AscW(key))}, {(&H100, AscW(Char.ToUpper(key))), (&H102, AscW(key))})
                ' The target is chosen again for every message, because a key can open or close
                ' the cell editor. While a cell is being edited, messages go to the editing
                ' control.
                Dim target = If(grid.IsCurrentCellInEditMode, grid.EditingControl, grid)
                Dim msg = Message.Create(target.Handle, m.Item1, New IntPtr(m.Item2), IntPtr.Zero)
                ' PreProcessMessage gives the control the first chance at dialog keys such as Tab
                ' and Enter. Only a message it does not handle is passed to the window procedure.
                If Not target.PreProcessMessage(msg) Then target.WindowTarget.OnMessage(msg)
            Next
            Pump(20)
        Next
    End Sub

    <Fact>
    Public Sub SpeciesDatabaseKeepsSearchesAndDeletesSpeciesWithTheirImages()
        ' The assertions expect a picture loaded from this file to be 5 pixels wide.
        Dim picture = PictureFile("species.png", 5)
        OnUi(Sub()
                 Dim s As FrmSpecies = Nothing
                 ' Each name opens the species form anew from the diary menu. The form for the
                 ' last name stays open for the picture steps.
                 For Each name In {"Thornback Ray", "Spotted Ray"}
                     OpenDiary().FishDatabaseToolStripMenuItem.PerformClick()
                     s = MyProject.Forms.FrmSpecies
                     s.BindingNavigatorAddNewItem.PerformClick()
                     ' A new record must start with an empty name.
                     Assert.Equal("", s.Species_NameTextBox.Text)
                     Enter(s.Species_NameTextBox, name)
                     Enter(s.HabitatTextBox, "Sandy bottoms")
                     s.SpeciestableBindingNavigatorSaveItem.PerformClick()
                     If name <> "Spotted Ray" Then s.Close()
                 Next
                 ' WhenFileAsked answers the next file prompt with the picture. Button2 fills the
                 ' first picture box and Button7 fills the second.
                 WhenFileAsked(picture)
                 s.Button2.PerformClick()
                 Assert.Equal(5, s.ImagePictureBox.Image.Width)
                 WhenFileAsked(picture)
                 s.Button7.PerformClick()
                 s.Close()
                 ' Both pictures were kept on closing; the species before shows all its fields and no picture.
                 s = SpeciesAt("Spotted Ray")
                 Assert.Equal({5, 5}, {s.ImagePictureBox.Image.Width, s.Image2PictureBox.Image.Width})
                 s.BindingNavigatorMovePreviousItem.PerformClick()
                 Assert.Equal({"Thornback Ray", "Sandy bottoms"}, {s.Species_NameTextBox.Text, s.HabitatTextBox.Text})
                 Assert.Equal({True, True}, {s.ImagePictureBox.Image Is Nothing, s.Image2PictureBox.Image Is Nothing})
                 s.BindingNavigatorMoveNextItem.PerformClick()
                 ' Button6 empties the second picture and Button3 empties the first. Button3 is
                 ' then pressed again with no picture left, and the test later expects the
                 ' delete-nothing message among Messages.
                 s.Button6.PerformClick()
                 Assert.Null(s.Image2PictureBox.Image)
                 s.Button3.PerformClick()
                 Assert.Null(s.ImagePictureBox.Image)
                 s.Button3.PerformClick()
                 ' A clipboard without a bitmap leaves the pictures empty (Mono's here holds none, README).
                 Clipboard.SetText("a note, not a picture")
                 s.Button5.PerformClick()
                 s.Button4.PerformClick()
                 Assert.Null(s.ImagePictureBox.Image)
                 ' Disposing the form makes SpeciesAt create a new default instance, so the checks
                 ' read the record as stored.
                 s.Dispose()
                 s = SpeciesAt("Spotted Ray")
                 Assert.Equal("Sandy bottoms", s.HabitatTextBox.Text)
                 Assert.Equal({True, True}, {s.ImagePictureBox.Image Is Nothing, s.Image2PictureBox.Image Is Nothing})
                 ' 'thorn%' leaves only Thornback Ray in Speciestable and shows it in the fields.
                 s.SpeciesToolStripTextBox.Text = "thorn%"
                 s.BySpeciesToolStripButton.PerformClick()
                 Assert.Equal({"Thornback Ray", "Sandy bottoms"}, {s.Species_NameTextBox.Text, s.HabitatTextBox.Text})
                 Assert.Equal({"Thornback Ray"}, Column(s.SpeciesDataSet.Speciestable, "Species Name"))
                 ' The search leaves Thornback Ray as the current record, so delete and save
                 ' remove it. The later '%ray' search is then expected to find only Spotted Ray.
                 s.BindingNavigatorDeleteItem.PerformClick()
                 s.SpeciestableBindingNavigatorSaveItem.PerformClick()
                 s.ToolStripButton1.PerformClick()
                 Assert.True(MyProject.Forms.FrmReportBrowseSpecies.Visible, "browse species report")
                 s.SpeciesToolStripTextBox.Text = "%ray"
                 s.BySpeciesToolStripButton.PerformClick()
                 Assert.Equal({"Spotted Ray"}, Column(s.SpeciesDataSet.Speciestable, "Species Name"))
                 WhenShown(Of FrmPicSearch)(Sub(f) f.Close())
                 ' Button11 opens the picture search, which WhenShown closes at once. It must
                 ' leave the current species name in g_google2.
                 s.Button11.PerformClick()
                 Assert.Equal("Spotted Ray", g_google2)
             End Sub)
        Assert.Contains("You are trying to delete 'nothing'", Messages)
    End Sub

    <Fact>
    Public Sub LocationDatabaseKeepsSearchesAndDeletesLocations()
        ' The assertions expect a picture loaded from this file to be 4 pixels wide.
        Dim picture = PictureFile("location.png", 4)
        OnUi(Sub()
                 Dim l As FrmLocation = Nothing
                 ' Three places are added and the form for the last stays open. Two of them share
                 ' the 'Kimmeridge' prefix used by the search below.
                 For Each name In {"Kimmeridge Ledges", "Kimmeridge Bay", "Worbarrow"}
                     OpenDiary().LocationDatabaseToolStripMenuItem.PerformClick()
                     l = MyProject.Forms.FrmLocation
                     l.BindingNavigatorAddNewItem.PerformClick()
                     Assert.Equal("", l.Name_of_areaTextBox.Text)
                     Enter(l.Name_of_areaTextBox, name)
                     Enter(l.CountyTextBox, "Dorset")
                     l.LocationBindingNavigatorSaveItem.PerformClick()
                     If name <> "Worbarrow" Then l.Close()
                 Next
                 WhenFileAsked(picture)
                 l.Button2.PerformClick()
                 Assert.Equal(4, l.ImagePictureBox.Image.Width)
                 l.LocationBindingNavigatorSaveItem.PerformClick()
                 ' Disposing after the save makes LocationAt create a new default instance, so the
                 ' 4-pixel picture is read back from the stored record.
                 l.Dispose()
                 l = LocationAt("Worbarrow")
                 Assert.Equal(4, l.ImagePictureBox.Image.Width)
                 l.BindingNavigatorMovePreviousItem.PerformClick()
                 Assert.Equal({"Kimmeridge Bay", "Dorset"}, {l.Name_of_areaTextBox.Text, l.CountyTextBox.Text})
                 Assert.Null(l.ImagePictureBox.Image)
                 l.BindingNavigatorMoveNextItem.PerformClick()
                 Clipboard.SetText("a note, not a picture")
                 ' With only text on the clipboard, Button5 is expected to leave the record
                 ' without a picture. Reopening after Button3 shows that it stayed empty.
                 l.Button5.PerformClick()
                 Assert.Null(l.ImagePictureBox.Image)
                 l.Button3.PerformClick()
                 l.Close()
                 l = LocationAt("Worbarrow")
                 Assert.Null(l.ImagePictureBox.Image)
                 l.LocationToolStripTextBox.Text = "kimmeridge%"
                 ' The search finds two places, listed Ledges before Bay, with Ledges current.
                 ' Deleting it, saving and searching again leaves only Bay.
                 l.ByLocationToolStripButton.PerformClick()
                 Assert.Equal("Kimmeridge Ledges", l.Name_of_areaTextBox.Text)
                 Assert.Equal({"Kimmeridge Ledges", "Kimmeridge Bay"}, Column(l.LocationDataSet.location, "Name of area"))
                 l.BindingNavigatorDeleteItem.PerformClick()
                 l.LocationBindingNavigatorSaveItem.PerformClick()
                 l.ByLocationToolStripButton.PerformClick()
                 Assert.Equal({"Kimmeridge Bay"}, Column(l.LocationDataSet.location, "Name of area"))
                 WhenShown(Of FrmPicSearch)(Sub(f) f.Close())
                 ' Button11 must leave the current area name in g_google2, and WhenShown closes
                 ' the search form it opens.
                 l.Button11.PerformClick()
                 Assert.Equal("Kimmeridge Bay", g_google2)
             End Sub)
        ' The first three messages are expected in exactly this order: the overwrite question, the
        ' removal warning, then the delete-nothing message.
        Assert.Equal({"Are you sure you want to overwrite the current image?",
                      "If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.",
                      "You are trying to delete 'nothing'"}, Messages.Take(3))
    End Sub

    ''' <summary>The values that the List View's grid shows in the column of this field.</summary>
    Private Shared Function Shown(list As FrmListView, field As String) As List(Of String)
        ' The new-row placeholder is skipped, and Convert.ToString turns a DBNull cell into an
        ' empty string. This keeps each value at the same index as its record.
        Return list.MainTableDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(Cell(list, field)).Value)).ToList()
    End Function

    Private Shared Function Cell(list As FrmListView, field As String) As Integer
        ' Columns are matched by bound field name, not by header text. First throws if no column
        ' binds the field.
        Return list.MainTableDataGridView.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = field).Index
    End Function

    Private Shared Function SpeciesAt(name As String) As FrmSpecies
        Dim s = MyProject.Forms.FrmSpecies
        s.Show()
        ' The name's row index in Speciestable is used as the binding position.
        s.SpeciestableBindingSource.Position = Column(s.SpeciesDataSet.Speciestable, "Species Name").IndexOf(name)
        Return s
    End Function

    Private Shared Function LocationAt(name As String) As FrmLocation
        Dim l = MyProject.Forms.FrmLocation
        l.Show()
        ' The area's row index in the location table is used as the binding position.
        l.LocationBindingSource.Position = Column(l.LocationDataSet.location, "Name of area").IndexOf(name)
        Return l
    End Function

    <Fact>
    Public Sub PictureSearchOpensTheAddressBuiltFromTheNameAndGoesBack()
        OnUi(Sub()
                 OpenDiary()
                 ' g_google2 is set before the form is shown, so the address the form builds
                 ' includes the name.
                 g_google2 = "Ballan Wrasse"
                 Dim search = MyProject.Forms.FrmPicSearch
                 search.Show()
                 ' The address is expected to be the first line of googlea.txt, then the name,
                 ' then the first line of googleb.txt, held in g_google1, g_google2 and g_google3.
                 Assert.Equal(File.ReadAllLines(Path.Combine(Bin, "googlea.txt"))(0) & "Ballan Wrasse" & File.ReadAllLines(Path.Combine(Bin, "googleb.txt"))(0), g_google1 & g_google2 & g_google3)
                 search.ToolStripButton1.PerformClick()
             End Sub)
    End Sub
End Class
