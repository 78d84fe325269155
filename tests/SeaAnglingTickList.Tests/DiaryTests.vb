''' <summary>
''' Drives FrmDiary and the windows it opens through their own buttons, menus and boxes, the way a
''' user would, with every step run on the shared UI thread through OnUi. Each check of what was
''' stored closes or disposes the diary and reopens it with OpenDiary or DiaryAt, so the values come
''' back from the database rather than from the open form. Message box texts gather in Messages and
''' are asserted after the UI block ends. The database lasts for the whole run, and rows are found
''' by species with IndexOf, which takes the first match, so each test gives its records species
''' names of their own. Dispose runs CloseAll after every test, so the next test gets new default
''' form instances, an empty Messages list and an OK answer.
''' </summary>
Public Class DiaryTests
    Implements IDisposable

    ''' <summary>
    ''' CloseAll disposes every open window, clears Messages and sets MessageAnswer back to OK;
    ''' without it, My.Forms would hand the next test the same diary this test left behind.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Split into three OnUi blocks so that the dateless save's message can be checked between
    ''' them, and the deletion is checked in a diary opened afresh.
    ''' </summary>
    <Fact>
    Public Sub RecordIsAddedEditedMovedDeletedAndSavedOnClose()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 d.BindingNavigatorAddNewItem.PerformClick()
                 Enter(d.SpeciesTextBox, "Tope")
                 ' With only a species and no date the save is refused, which gives the single
                 ' message asserted below. The row stays pending and is completed in the next
                 ' steps.
                 d.MainTableBindingNavigatorSaveItem.PerformClick()
                 Enter(d.DateTextBox, "2010-06-01")
                 Enter(d.LocationTextBox, "Hayling Island")
                 ' Save is clicked while the notes are still being typed.
                 d.NotesTextBox.Focus()
                 ' The text is set without tabbing out, unlike Enter, so it reaches the row only
                 ' if the save itself ends the edit; the later check on "off the pier" proves that
                 ' it does.
                 d.NotesTextBox.Text = "off the pier"
                 d.MainTableBindingNavigatorSaveItem.PerformClick()
                 d.BindingNavigatorAddNewItem.PerformClick()
                 ' A new record starts with blank boxes, so nothing from the Tope record leaks
                 ' into it.
                 Assert.Equal({"", "", ""}, {d.DateTextBox.Text, d.SpeciesTextBox.Text, d.NotesTextBox.Text})
                 Enter(d.DateTextBox, "2010-06-02")
                 Enter(d.SpeciesTextBox, "Smoothhound")
                 d.BindingNavigatorMovePreviousItem.PerformClick()
                 Assert.Equal({"Tope", "off the pier"}, {d.SpeciesTextBox.Text, d.NotesTextBox.Text})
                 ' Smoothhound is dated but never saved; the reopened diary finds it right after
                 ' Tope, so closing has stored it without asking anything.
                 d.Close()
             End Sub)
        ' Exactly one message: the close with a dated pending record raises none.
        Assert.Equal({"You must enter a date for your record before you save it"}, Messages)
        OnUi(Sub()
                 ' Saved without weights or pictures, each record shows all its fields; opening and
                 ' closing the window changes none of them.
                 For Each closing In {True, False}
                     Dim d = OpenDiary()
                     ' The table's row index is used as the binding position. That holds while the
                     ' binding source shows the table's rows in their own order, with no sort or
                     ' filter.
                     d.MainTableBindingSource.Position = Column(d.AnglersDiaryDataSet.MainTable, "Species").IndexOf("Tope")
                     Assert.Equal({"Hayling Island", "Tope", "off the pier"}, {d.LocationTextBox.Text, d.SpeciesTextBox.Text, d.NotesTextBox.Text})
                     ' Bait was never touched, so the stored value is null rather than an empty
                     ' string.
                     Assert.True(d.AnglersDiaryDataSet.MainTable.Rows(d.MainTableBindingSource.Position).IsNull("Bait"))
                     d.BindingNavigatorMoveNextItem.PerformClick()
                     Assert.Equal("Smoothhound", d.SpeciesTextBox.Text)
                     ' On the first pass, closing disposes the form, and the next OpenDiary builds
                     ' a new default instance that reloads from the database. The second pass
                     ' leaves the diary open on Smoothhound for the delete below.
                     If closing Then d.Close()
                 Next
                 ' The open diary is still on Smoothhound after MoveNext, so that is the record
                 ' deleted and saved here.
                 MyProject.Forms.FrmDiary.BindingNavigatorDeleteItem.PerformClick()
                 MyProject.Forms.FrmDiary.MainTableBindingNavigatorSaveItem.PerformClick()
                 MyProject.Forms.FrmDiary.Close()
             End Sub)
        OnUi(Sub() Assert.DoesNotContain("Smoothhound", Column(OpenDiary().AnglersDiaryDataSet.MainTable, "Species")))
    End Sub

    <Fact>
    Public Sub FieldStillBeingTypedIsKeptWhenTheNavigatorMovesOrAdds()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 ' Seeded rows go through the diary's own adapter one after the other, so Moved
                 ' Pollack is the record that follows Moved Bass.
                 Seed(d, "Date", New Date(2011, 5, 1), "Species", "Moved Bass")
                 Seed(d, "Date", New Date(2011, 5, 2), "Species", "Moved Pollack")
                 d.MainTableBindingSource.Position = Column(d.AnglersDiaryDataSet.MainTable, "Species").IndexOf("Moved Bass")
                 d.NotesTextBox.Focus()
                 d.NotesTextBox.Text = "wreck mark"
                 ' Moving away and back must commit the notes typed without leaving the box, or
                 ' they would be lost on the return.
                 d.BindingNavigatorMoveNextItem.PerformClick()
                 d.BindingNavigatorMovePreviousItem.PerformClick()
                 Assert.Equal("wreck mark", d.NotesTextBox.Text)
                 d.BindingNavigatorMoveNextItem.PerformClick()
                 d.Others_PresentTextBox.Focus()
                 d.Others_PresentTextBox.Text = "Tom"
                 ' Adding a record must first commit the Others_Present text typed into Moved
                 ' Pollack.
                 d.BindingNavigatorAddNewItem.PerformClick()
                 Enter(d.DateTextBox, "2011-05-03")
                 Enter(d.SpeciesTextBox, "Added Wrasse")
                 d.MainTableBindingNavigatorSaveItem.PerformClick()
                 ' The diary is disposed rather than closed; the values read back below are those
                 ' stored by the explicit save just before.
                 d.Dispose()
                 Assert.Equal("wreck mark", DiaryAt("Moved Bass").NotesTextBox.Text)
                 Assert.Equal("Tom", DiaryAt("Moved Pollack").Others_PresentTextBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub EmptiedDateIsRefusedAndTheRecordKeepsItsDate()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 Seed(d, "Date", New Date(2011, 6, 1), "Species", "Undated Mackerel")
                 ' The diary is still open, so DiaryAt only moves the same instance to the seeded
                 ' record.
                 d = DiaryAt("Undated Mackerel")
                 Enter(d.DateTextBox, "")
                 d.MainTableBindingNavigatorSaveItem.PerformClick()
                 d.Close()
                 ' Neither the refused save nor the close stored the empty date; CDate parses the
                 ' shown text back, so the check holds whatever the display format is.
                 Assert.Equal(New Date(2011, 6, 1), CDate(DiaryAt("Undated Mackerel").DateTextBox.Text))
             End Sub)
        ' The close that follows the refused save adds no second message.
        Assert.Equal({"You must enter a date for your record before you save it"}, Messages)
    End Sub

    <Fact>
    Public Sub SavingARecordChangedMeanwhileReportsTheConcurrencyError()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 Seed(d, "Date", New Date(2006, 6, 6), "Species", "Twice Edited Bass")
                 ' The list view loads its own copy of the table, so the diary still holds the row
                 ' as it was before the edit below.
                 d.ListViewToolStripMenuItem.PerformClick()
                 Dim list = MyProject.Forms.FrmListView
                 list.ListViewDataSet.MainTable.Rows(Column(list.ListViewDataSet.MainTable, "Species").IndexOf("Twice Edited Bass"))("Date") = New Date(2006, 6, 7)
                 list.MainTableBindingNavigatorSaveItem.PerformClick()
                 d.MainTableBindingSource.Position = Column(d.AnglersDiaryDataSet.MainTable, "Species").IndexOf("Twice Edited Bass")
                 Enter(d.NotesTextBox, "edited in the diary too")
                 ' The diary's update finds the row changed by the list view's save, and the
                 ' DBConcurrencyException comes out of the save button's click unhandled.
                 Assert.Throws(Of DBConcurrencyException)(Sub() d.MainTableBindingNavigatorSaveItem.PerformClick())
             End Sub)
    End Sub

    <Fact>
    Public Sub SpeciesChosenInTheSpeciesDatabaseIsCopiedIntoTheRecord()
        ' A 4-pixel square picture; its width is how the copied image is recognised later.
        Dim picture = PictureFile("bream.png", 4)
        OnUi(Sub()
                 Dim d = OpenDiary()
                 d.BindingNavigatorAddNewItem.PerformClick()
                 Enter(d.DateTextBox, "2009-09-09")
                 d.Button1.PerformClick()
                 Dim s = MyProject.Forms.FrmSpecies
                 Assert.True(s.Visible)
                 s.BindingNavigatorAddNewItem.PerformClick()
                 Enter(s.Species_NameTextBox, "Black Bream")
                 Enter(s.HabitatTextBox, "Reefs and wrecks")
                 Enter(s.BaitTextBox, "Squid strip")
                 ' Armed before Button7, so the file dialog that button opens is answered with the
                 ' picture.
                 WhenFileAsked(picture)
                 s.Button7.PerformClick()
                 s.Button1.PerformClick()
                 Pump()
                 ' The choice reaches the diary only when it is activated, so the Activated event
                 ' is raised by hand after Pump has let the species window finish. After the copy,
                 ' g_species holds an empty string.
                 Raise(d, "Activated")
                 Assert.Equal("Black Bream", d.SpeciesTextBox.Text)
                 Assert.Equal("Reefs and wrecks", d.HabitatTextBox.Text)
                 Assert.Equal("Squid strip", d.Preferred_FoodTextBox.Text)
                 Assert.Equal(4, d.Image_2PictureBox.Image.Width)
                 Assert.Equal("", g_species)
                 d.MainTableBindingNavigatorSaveItem.PerformClick()
                 d.Dispose()
                 d = DiaryAt("Black Bream")
                 Assert.Equal({"Reefs and wrecks", "Squid strip"}, {d.HabitatTextBox.Text, d.Preferred_FoodTextBox.Text})
                 Assert.Equal(4, d.Image_2PictureBox.Image.Width)
             End Sub)
    End Sub

    <Fact>
    Public Sub LocationChosenInTheLocationDatabaseIsCopiedAndItsDetailsOpenFromLabel1()
        ' Declared outside OnUi so the record number can be compared after the location window has
        ' handed it on.
        Dim number = ""
        OnUi(Sub()
                 Dim d = OpenDiary()
                 d.BindingNavigatorAddNewItem.PerformClick()
                 Enter(d.DateTextBox, "2009-09-10")
                 Enter(d.SpeciesTextBox, "Tub Gurnard")
                 d.Button2.PerformClick()
                 Dim l = MyProject.Forms.FrmLocation
                 ' A search that finds no location leaves nothing to choose.
                 l.LocationToolStripTextBox.Text = "Nowhere%"
                 l.ByLocationToolStripButton.PerformClick()
                 ' Button1 with nothing found shows "No Location Selected", the first message
                 ' asserted at the end, and the window stays open.
                 l.Button1.PerformClick()
                 Assert.True(l.Visible)
                 ' The location deleted last leaves a gap, so the next new number comes from the database.
                 For Each area In {"Chesil Beach", "Lost Cove"}
                     l.BindingNavigatorAddNewItem.PerformClick()
                     Enter(l.Name_of_areaTextBox, area)
                     Enter(l.CountyTextBox, "Dorset")
                     l.LocationBindingNavigatorSaveItem.PerformClick()
                 Next
                 ' Deletes Lost Cove, the location just added, so the next new number is not
                 ' simply the last one shown plus one.
                 l.BindingNavigatorDeleteItem.PerformClick()
                 l.LocationBindingNavigatorSaveItem.PerformClick()
                 l.Close()
                 ' The closed window was disposed, so this click opens a new default FrmLocation.
                 d.Button2.PerformClick()
                 l = MyProject.Forms.FrmLocation
                 l.BindingNavigatorAddNewItem.PerformClick()
                 Enter(l.Name_of_areaTextBox, "Portland Bill")
                 Enter(l.CountyTextBox, "Dorset")
                 l.LocationBindingNavigatorSaveItem.PerformClick()
                 ' The new record's number shows as soon as it is saved, and is handed on.
                 number = l.Record_NoTextBox.Text
                 l.Button1.PerformClick()
                 Pump()
                 Raise(d, "Activated")
                 ' The location text starts with the area name and the county joined by " , ", so
                 ' only its start is compared.
                 Assert.StartsWith("Portland Bill , Dorset", d.LocationTextBox.Text)
                 Assert.Equal(number, d.LocationRecNoTextBox.Text)
                 d.Close()
                 d = DiaryAt("Tub Gurnard")
                 Assert.StartsWith("Portland Bill , Dorset", d.LocationTextBox.Text)
                 ' Clicking Label1 opens FrmLocation on the record whose number the diary kept.
                 Raise(d.Label1, "Click")
                 Pump()
                 Assert.Equal(number, MyProject.Forms.FrmLocation.Record_NoTextBox.Text)
                 Assert.Equal("Portland Bill", MyProject.Forms.FrmLocation.Name_of_areaTextBox.Text)
                 MyProject.Forms.FrmLocation.Close()
                 d.LocationRecNoTextBox.Text = ""
                 ' With no record number kept, the click gives the second message instead of
                 ' opening the window.
                 Raise(d.Label1, "Click")
             End Sub)
        Assert.Equal({"No Location Selected", "This record was not entered using the 'Get location button' further details are not available"}, Messages)
    End Sub

    <Fact>
    Public Sub RecordImageComesFromAFileOrTheClipboardAndIsDeleted()
        ' A 6-pixel picture, told apart by its width from a picture of any other size.
        Dim picture = PictureFile("catch.png", 6)
        OnUi(Sub()
                 Dim d = OpenDiary()
                 d.BindingNavigatorAddNewItem.PerformClick()
                 Enter(d.DateTextBox, "2011-01-01")
                 Enter(d.SpeciesTextBox, "Pictured Plaice")
                 WhenFileAsked(picture)
                 d.Button3.PerformClick()
                 Assert.Equal(6, d.Image_1PictureBox.Image.Width)
                 d.MainTableBindingNavigatorSaveItem.PerformClick()
                 d.BindingNavigatorAddNewItem.PerformClick()
                 Assert.Null(d.Image_1PictureBox.Image)
                 Enter(d.DateTextBox, "2011-01-02")
                 Enter(d.SpeciesTextBox, "Plain Plaice")
                 ' Closing stores the dated Plain Plaice record, which the reopened diary finds as
                 ' the next record with no picture.
                 d.Close()
                 d = DiaryAt("Pictured Plaice")
                 Assert.Equal(6, d.Image_1PictureBox.Image.Width)
                 d.BindingNavigatorMoveNextItem.PerformClick()
                 Assert.Equal("Plain Plaice", d.SpeciesTextBox.Text)
                 Assert.Null(d.Image_1PictureBox.Image)
                 d.BindingNavigatorMovePreviousItem.PerformClick()
                 MessageAnswer = DialogResult.Cancel
                 Clipboard.SetText("a note, not a picture")
                 ' With Cancel as the answer, Button4's removal question and Button5's overwrite
                 ' question both leave the 6-pixel picture in place.
                 d.Button4.PerformClick()
                 d.Button5.PerformClick()
                 Assert.Equal(6, d.Image_1PictureBox.Image.Width)
                 MessageAnswer = DialogResult.OK
                 d.Button4.PerformClick()
                 Assert.Null(d.Image_1PictureBox.Image)
                 ' With the picture gone and only text on the clipboard, Button5 asks nothing and
                 ' pastes nothing.
                 d.Button5.PerformClick()
                 d.Button4.PerformClick()
                 d.Dispose()
                 Assert.Null(DiaryAt("Pictured Plaice").Image_1PictureBox.Image)
             End Sub)
        ' In order: Button4 cancelled, Button5 cancelled, Button4 accepted, then Button4 on an
        ' empty picture, which still asks first and then reports that there is nothing to delete.
        Assert.Equal({"If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.",
                      "Are you sure you want to overwrite the current image?",
                      "If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.",
                      "If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.",
                      "You are trying to delete 'nothing'"}, Messages)
    End Sub

    <Fact>
    Public Sub TickedValuesAreCarriedToAnotherRecord()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 d.BindingNavigatorAddNewItem.PerformClick()
                 ' These values are set without Enter; the ticked boxes and the carry buttons
                 ' below are what move them into the next record.
                 d.LocationTextBox.Text = "Dungeness"
                 d.BaitComboBox.Text = "Lugworm"
                 d.Height_TideComboBox.Text = "5"
                 d.StatetidetextComboBox.Text = "Flood"
                 d.Wind_speedComboBox.Text = "Force 3"
                 d.DateTextBox.Text = "2012-03-04"
                 For Each box In {d.CheckBox1, d.CheckBox2, d.CheckBox3, d.CheckBox4, d.CheckBox5}
                     box.Checked = True
                 Next
                 ' Ticking the boxes tints the date box PeachPuff and shows Button12.
                 Assert.Equal(Color.PeachPuff, d.DateTextBox.BackColor)
                 Assert.True(d.Button12.Visible)
                 d.BindingNavigatorAddNewItem.PerformClick()
                 Enter(d.SpeciesTextBox, "Carried Dab")
                 ' On the new record, each of these buttons copies a ticked value from the
                 ' previous record; Button12 carries the date.
                 For Each button In {d.Button7, d.Button6, d.Button8, d.Button9, d.Button12}
                     button.PerformClick()
                 Next
                 ' CDate and a fixed format make the date comparable whatever format the box shows
                 ' it in.
                 Dim carried = Function(f As FrmDiary) {f.LocationTextBox.Text, f.BaitComboBox.Text, f.Height_TideComboBox.Text, f.StatetidetextComboBox.Text, f.Wind_speedComboBox.Text, CDate(f.DateTextBox.Text).ToString("yyyy-MM-dd")}
                 Assert.Equal({"Dungeness", "Lugworm", "5", "Flood", "Force 3", "2012-03-04"}, carried(d))
                 d.MainTableBindingNavigatorSaveItem.PerformClick()
                 ' Unticking CheckBox5 alone hides Button12 and turns the date box white again, so
                 ' that box goes with the date.
                 d.CheckBox5.Checked = False
                 Assert.False(d.Button12.Visible)
                 Assert.Equal(Color.White, d.DateTextBox.BackColor)
                 d.Dispose()
                 ' The tide height, typed as "5", reads back from the database as "5.0".
                 Assert.Equal({"Dungeness", "Lugworm", "5.0", "Flood", "Force 3", "2012-03-04"}, carried(DiaryAt("Carried Dab")))
             End Sub)
    End Sub

    <Fact>
    Public Sub WeightComesFromTheSpinnersAndPersonalBestIsHighlighted()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 d.BindingNavigatorAddNewItem.PerformClick()
                 Enter(d.SpeciesTextBox, "Weighed Wrasse")
                 ' Entering the weight box brings up the lb and oz spinners.
                 Raise(d.Weight_lb_ozTextBox, "Enter")
                 Assert.True(d.Weight_lbNumericUpDown.Visible, "spinners shown")
                 d.Weight_lbNumericUpDown.Value = 5
                 d.Weight_ozNumericUpDown.Value = 3
                 ' Leaving the oz spinner writes both spinner values into the weight text as "5 lb
                 ' 3 oz".
                 Raise(d.Weight_ozNumericUpDown, "Leave")
                 Assert.Equal("5 lb 3 oz", d.Weight_lb_ozTextBox.Text)
                 d.Personal_BestComboBox.Text = "Yes"
                 ' The handler is raised directly; a "Yes" turns Label4 Gold.
                 Raise(d.Personal_BestComboBox, "SelectedIndexChanged")
                 Assert.Equal(Color.Gold, d.Label4.BackColor)
                 d.DateTimePicker1.Value = New Date(2013, 7, 8)
                 ' Setting the picker fills the date box with the picker's own text.
                 Assert.Equal(d.DateTimePicker1.Text, d.DateTextBox.Text)
                 d.Close()
                 d = DiaryAt("Weighed Wrasse")
                 ' The reopened record shows the stored weight text, and the spinners read 5 and 3
                 ' again.
                 Assert.Equal({"5 lb 3 oz", "5", "3", "2013-07-08"}, {d.Weight_lb_ozTextBox.Text, d.Weight_lbNumericUpDown.Text, d.Weight_ozNumericUpDown.Text, CDate(d.DateTextBox.Text).ToString("yyyy-MM-dd")})
                 Assert.Equal(Color.Gold, d.Label4.BackColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub UserDefinedFieldNameIsKeptForTheNextStart()
        Try
            OnUi(Sub()
                     Dim d = OpenDiary()
                     ' Matches the first new window that is not a message box, which is the name
                     ' prompt Label6 opens; it types the name and accepts.
                     WhenShown(Of Form)(Sub(box)
                                            box.Controls.OfType(Of TextBox)().First().Text = "Boat Name"
                                            box.AcceptButton.PerformClick()
                                        End Sub)
                     Raise(d.Label6, "Click")
                     ' The label shows the name followed by " :".
                     Assert.Equal("Boat Name :", d.Label6.Text)
                 End Sub)
            ' Disposing every window between the blocks makes the second diary a new instance,
            ' which must read the name back from define1.txt.
            CloseAll()
            OnUi(Sub()
                     Assert.Equal("Boat Name :", OpenDiary().Label6.Text)
                     ' g_user1 holds the name with "By " in front of it.
                     Assert.Equal("By Boat Name", g_user1)
                 End Sub)
        Finally
            ' The name file is removed even when an assertion fails, so later tests and runs start
            ' without it.
            File.Delete(Path.Combine(Bin, "define1.txt"))
        End Try
    End Sub

    <Fact>
    Public Sub EditedBaitListReloadsTheBaitCombo()
        Dim list = Path.Combine(Bin, "baitList.txt")
        ' The bait list is restored from this copy in the Finally block, so the added bait does
        ' not outlast the test.
        Dim original = File.ReadAllText(list)
        Try
            OnUi(Sub()
                     Dim d = OpenDiary()
                     WhenShown(Of FrmEditBaitDropList)(Sub(f)
                                                           ' The new line ends with CRLF, as the editor's text
                                                           ' box expects between entries.
                                                           f.TextBox1.Text = f.TextBox1.Text & "Razor Clam" & vbCrLf
                                                           f.OK_Button.PerformClick()
                                                       End Sub)
                     d.EditBaitDropListToolStripMenuItem.PerformClick()
                     ' The combo reloads when the diary is activated; Lugworm appearing only once
                     ' shows the reload replaces the items instead of adding to them.
                     Raise(d, "Activated")
                     Assert.Contains("Razor Clam", d.BaitComboBox.Items.Cast(Of String)())
                     Assert.Equal(1, d.BaitComboBox.Items.Cast(Of String)().Count(Function(b) b = "Lugworm"))
                 End Sub)
            ' The edited list was written back to baitList.txt itself.
            Assert.Contains("Razor Clam", File.ReadAllLines(list))
        Finally
            File.WriteAllText(list, original)
        End Try
    End Sub

    <Fact>
    Public Sub EverySearchFindsItsRecordsAndNotTheOthers()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 Seed(d, "Date", New Date(2001, 5, 1), "Location", "Hurst Spit", "Species", "Bass", "Bait", "Peeler Crab", "Notes", "calm sea", "Personal Best", "Yes", "statetidetext", "Ebb", "UserDefine1", "Red Boat", "UserDefine2", "Night")
                 Seed(d, "Date", New Date(2001, 5, 9), "Location", "Chesil", "Species", "Pollack", "Bait", "Ragworm", "Notes", "breaking waves", "Personal First", "Yes", "statetidetext", "Flood", "UserDefine1", "Blue Boat", "UserDefine2", "Day")
                 ' Clicks a search and returns only the two seeded species among the rows found,
                 ' so rows left by other tests do not affect the result.
                 Dim found = Function(button As ToolStripButton) As String
                                 button.PerformClick()
                                 Return String.Join(",", Column(d.AnglersDiaryDataSet.MainTable, "Species").Where(Function(s) s = "Bass" OrElse s = "Pollack"))
                             End Function
                 ' "hurst%" finds "Hurst Spit", so these searches ignore case and take % as a
                 ' wildcard.
                 d.LocationToolStripTextBox.Text = "hurst%"
                 Assert.Equal("Bass", found(d.By_LocationToolStripButton))
                 d.SpeciesToolStripTextBox1.Text = "poll%"
                 Assert.Equal("Pollack", found(d.BySpeciesToolStripButton1))
                 d._dateToolStripTextBox.Text = "2001-05-09"
                 Assert.Equal("Pollack", found(d.ByDateToolStripButton))
                 d._dateToolStripTextBox1.Text = "2001-04-30"
                 d.Date1ToolStripTextBox.Text = "2001-05-02"
                 Assert.Equal("Bass", found(d.FromDateToDateToolStripButton))
                 ' The Personal Best and Personal First searches take no text and find the rows
                 ' marked "Yes".
                 Assert.Equal("Bass", found(d.ByPersonalBestToolStripButton))
                 Assert.Equal("Pollack", found(d.ByPersonalFirstToolStripButton1))
                 d.BaitToolStripTextBox.Text = "%crab"
                 Assert.Equal("Bass", found(d.ByBaitToolStripButton))
                 d.NotesToolStripTextBox1.Text = "%breaking waves%"
                 Assert.Equal("Pollack", found(d.ByNotesToolStripButton1))
                 ' "ebb" with no wildcard matches "Ebb" exactly, ignoring case.
                 d.StatetidetextToolStripTextBox.Text = "ebb"
                 Assert.Equal("Bass", found(d.ByStateTideToolStripButton))
                 d.Userdefine1ToolStripTextBox.Text = "blue%"
                 Assert.Equal("Pollack", found(d.By_User_Define_1ToolStripButton))
                 d.UserDefine2ToolStripTextBox.Text = "night"
                 Assert.Equal("Bass", found(d.By_user_Define_2ToolStripButton))
                 Assert.Equal("Bass,Pollack", found(d.Get_All_RecordsToolStripButton))
                 d._dateToolStripTextBox2.Text = "not a date"
                 ' A date that cannot be read gives the single message and leaves the rows of the
                 ' previous search, all records, in place.
                 Assert.Equal("Bass,Pollack", found(d.ByDateToolStripButton1))
             End Sub)
        Assert.Single(Messages)
    End Sub

    <Fact>
    Public Sub QuestionMarksOpenTheSearchHelp()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 Dim opened As New List(Of String)
                 ' A handler is armed before each click and closes the window it catches; the
                 ' first six marks open the query help and the last two the dates help.
                 For Each mark In {d.PictureBox4, d.PictureBox5, d.PictureBox6, d.PictureBox7, d.PictureBox8, d.PictureBox9, d.PictureBox10, d.PictureBox11}
                     WhenShown(Of Form)(Sub(f)
                                            opened.Add(f.GetType().Name)
                                            f.Close()
                                        End Sub)
                     Raise(mark, "Click")
                 Next
                 Assert.Equal(Enumerable.Repeat("DialogHelpSearchQueries", 6).Concat({"DialogHelpDates", "DialogHelpDates"}), opened)
             End Sub)
    End Sub

    <Fact>
    Public Sub PictureSearchOpensForTheRecordsSpeciesOnly()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 d.BindingNavigatorAddNewItem.PerformClick()
                 Enter(d.DateTextBox, "2009-09-11")
                 ' With the species box empty, Button11 only shows the message asserted at the
                 ' end.
                 d.Button11.PerformClick()
                 d.SpeciesTextBox.Text = "Conger Eel"
                 Dim shown = False
                 WhenShown(Of FrmPicSearch)(Sub(f)
                                                shown = True
                                                f.Close()
                                            End Sub)
                 d.Button11.PerformClick()
                 Assert.True(shown)
                 ' The species is handed to the picture search through g_google2.
                 Assert.Equal("Conger Eel", g_google2)
             End Sub)
        Assert.Equal({"No Species Selected in Species Box"}, Messages)
    End Sub

    <Fact>
    Public Sub HelpMenuOpensTheAboutBoxAndTheHelpWindow()
        OnUi(Sub()
                 Dim d = OpenDiary()
                 Dim product = ""
                 WhenShown(Of AboutBox1)(Sub(f)
                                             product = f.LabelProductName.Text
                                             f.OKButton.PerformClick()
                                         End Sub)
                 d.AboutAnglersDiaryToolStripMenuItem.PerformClick()
                 Assert.Equal("Anglers Diary", product)
                 d.OnlineHelpToolStripMenuItem.PerformClick()
                 Assert.True(MyProject.Forms.FrmOnlineHelp.Visible)
                 ' Closing disposes the help window, so the tutorial item must show a new default
                 ' instance.
                 MyProject.Forms.FrmOnlineHelp.Close()
                 d.GettingStartedTutorialToolStripMenuItem.PerformClick()
                 Assert.True(MyProject.Forms.FrmOnlineHelp.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub AdobeMenuItemAsksTheDesktopToOpenTheReaderPage()
        ' This machine has no desktop browser (README), so the shell's refusal shows the handler
        ' handed the page to it.
        Dim refused = Assert.Throws(Of ComponentModel.Win32Exception)(Sub() OnUi(Sub() OpenDiary().AdobeFileSharingAndReportViewingToolStripMenuItem.PerformClick()))
        ' The handler's name in the stack trace ties the Win32Exception to the menu item's own
        ' click handler, not to opening the diary.
        Assert.Contains("AdobeFileSharingAndReportViewingToolStripMenuItem_Click", refused.StackTrace)
    End Sub
End Class
