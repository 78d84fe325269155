Public Class WindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub EveryFormOpensWithItsResources()
        Dim forms = GetType(FrmDiary).Assembly.GetTypes().Where(Function(t) GetType(Form).IsAssignableFrom(t)).ToList()
        Assert.True(forms.Count >= 25)
        OnUi(Sub()
                 For Each kind In forms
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
                 Seed(d, "Date", New Date(2004, 8, 1), "Species", "List Mullet", "Location", "List Harbour")
                 Seed(d, "Date", New Date(2004, 8, 2), "Species", "List Garfish", "Location", "List Point")
                 d.ListViewToolStripMenuItem.PerformClick()
                 Dim list = MyProject.Forms.FrmListView
                 Assert.Same(list.ListViewDataSet.MainTable, CType(list.MainTableDataGridView.DataSource, BindingSource).List.Cast(Of DataRowView)().First().Row.Table)
                 Assert.Contains("List Garfish", Column(list.ListViewDataSet.MainTable, "Species"))
                 Dim row = Column(list.ListViewDataSet.MainTable, "Species").IndexOf("List Mullet")
                 list.ListViewDataSet.MainTable.Rows(row)("Notes") = "grey mullet on bread"
                 list.MainTableBindingNavigatorSaveItem.PerformClick()
                 list.SpeciesToolStripTextBox.Text = "list g%"
                 list.By_SpeciesToolStripButton.PerformClick()
                 Assert.Equal({"List Garfish"}, Column(list.ListViewDataSet.MainTable, "Species"))
                 list.Get_AllToolStripButton.PerformClick()
                 Assert.Contains("grey mullet on bread", Column(list.ListViewDataSet.MainTable, "Notes"))
                 list.ToolStripButton2.PerformClick()
                 Assert.False(list.TabControl1.Visible)
                 list.ToolStripButton1.PerformClick()
                 Assert.True(list.TabControl1.Visible, "tabs shown again")
                 Dim opened = ""
                 WhenShown(Of DialogHelpSearchQueries)(Sub(f)
                                                           opened = f.GetType().Name
                                                           f.Close()
                                                       End Sub)
                 Raise(list.PictureBox1, "Click")
                 Assert.Equal("DialogHelpSearchQueries", opened)
             End Sub)
    End Sub

    <Fact>
    Public Sub SpeciesDatabaseKeepsSearchesAndDeletesSpeciesWithTheirImages()
        Dim picture = PictureFile("species.png", 5)
        OnUi(Sub()
                 Dim s As FrmSpecies = Nothing
                 For Each name In {"Thornback Ray", "Spotted Ray"}
                     s = Species()
                     OpenDiary().FishDatabaseToolStripMenuItem.PerformClick()
                     s.BindingNavigatorAddNewItem.PerformClick()
                     s.BindingNavigatorMoveLastItem.PerformClick()
                     Enter(s.Species_NameTextBox, name)
                     s.SpeciestableBindingNavigatorSaveItem.PerformClick()
                     If name <> "Spotted Ray" Then s.Close()
                 Next
                 WhenFileAsked(picture)
                 s.Button2.PerformClick()
                 Assert.Equal(5, s.ImagePictureBox.Image.Width)
                 WhenFileAsked(picture)
                 s.Button7.PerformClick()
                 Assert.Equal(5, s.Image2PictureBox.Image.Width)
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
                 s.Close()
             End Sub)
        OnUi(Sub()
                 Dim s = Species()
                 s.Show()
                 Dim table = s.SpeciesDataSet.Speciestable
                 Assert.Contains("Spotted Ray", Column(table, "Species Name"))
                 s.SpeciesToolStripTextBox.Text = "thorn%"
                 s.BySpeciesToolStripButton.PerformClick()
                 Assert.Equal({"Thornback Ray"}, Column(table, "Species Name"))
                 s.BindingNavigatorDeleteItem.PerformClick()
                 s.SpeciestableBindingNavigatorSaveItem.PerformClick()
                 s.ToolStripButton1.PerformClick()
                 Assert.True(MyProject.Forms.FrmReportBrowseSpecies.Visible, "browse species report")
                 s.SpeciesToolStripTextBox.Text = "%ray"
                 s.BySpeciesToolStripButton.PerformClick()
                 Assert.Equal({"Spotted Ray"}, Column(table, "Species Name"))
                 WhenShown(Of FrmPicSearch)(Sub(f) f.Close())
                 s.Button11.PerformClick()
                 Assert.Equal("Spotted Ray", g_google2)
             End Sub)
        Assert.Contains("You are trying to delete 'nothing'", Messages)
    End Sub

    <Fact>
    Public Sub LocationDatabaseKeepsSearchesAndDeletesLocations()
        Dim picture = PictureFile("location.png", 4)
        OnUi(Sub()
                 Dim l As FrmLocation = Nothing
                 For Each name In {"Kimmeridge Ledges", "Kimmeridge Bay", "Worbarrow"}
                     l = Location()
                     OpenDiary().LocationDatabaseToolStripMenuItem.PerformClick()
                     l.BindingNavigatorAddNewItem.PerformClick()
                     l.BindingNavigatorMoveLastItem.PerformClick()
                     Enter(l.Name_of_areaTextBox, name)
                     l.LocationBindingNavigatorSaveItem.PerformClick()
                     If name <> "Worbarrow" Then l.Close()
                 Next
                 WhenFileAsked(picture)
                 l.Button2.PerformClick()
                 Assert.Equal(4, l.ImagePictureBox.Image.Width)
                 Clipboard.SetText("a note, not a picture")
                 l.Button5.PerformClick()
                 Assert.Null(l.ImagePictureBox.Image)
                 l.Button3.PerformClick()
                 l.Close()
             End Sub)
        OnUi(Sub()
                 Dim l = Location()
                 l.Show()
                 Dim table = l.LocationDataSet.location
                 Assert.Contains("Worbarrow", Column(table, "Name of area"))
                 l.LocationToolStripTextBox.Text = "kimmeridge%"
                 l.ByLocationToolStripButton.PerformClick()
                 Assert.Equal({"Kimmeridge Ledges", "Kimmeridge Bay"}, Column(table, "Name of area"))
                 l.BindingNavigatorDeleteItem.PerformClick()
                 l.LocationBindingNavigatorSaveItem.PerformClick()
                 l.ByLocationToolStripButton.PerformClick()
                 Assert.Equal({"Kimmeridge Bay"}, Column(table, "Name of area"))
                 WhenShown(Of FrmPicSearch)(Sub(f) f.Close())
                 l.Button11.PerformClick()
                 Assert.Equal("Kimmeridge Bay", g_google2)
             End Sub)
        Assert.Equal({"Are you sure you want to overwrite the current image?",
                      "If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.",
                      "You are trying to delete 'nothing'"}, Messages.Take(3))
    End Sub

    <Fact>
    Public Sub PictureSearchOpensTheAddressBuiltFromTheNameAndGoesBack()
        OnUi(Sub()
                 OpenDiary()
                 g_google2 = "Ballan Wrasse"
                 Dim search = MyProject.Forms.FrmPicSearch
                 search.Show()
                 Assert.Equal(File.ReadAllLines(Path.Combine(Bin, "googlea.txt"))(0) & "Ballan Wrasse" & File.ReadAllLines(Path.Combine(Bin, "googleb.txt"))(0), g_google1 & g_google2 & g_google3)
                 search.ToolStripButton1.PerformClick()
             End Sub)
    End Sub
End Class
