' Edits angler diary records bound to a dataset, writing changes back through a table adapter when
' the save button is pressed and when the form closes. Load backs up the database, runs
' installFiles, fills two datasets, and loads the bait combo from baitList.txt. It then puts the
' user-defined names from define1.txt and define2.txt into labels, tab and toolbar text and
' g_user1/g_user2. Activated copies any values waiting in the shared g_ variables into the text
' boxes and clears each one, so each value is applied once. When g_editdrop is 1, Activated also
' rebuilds the bait combo from the file.
Imports System.IO
Partial Public Class FrmDiary
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so MonoForm receives the form with all its controls
        ' already created.
        MonoForm(Me)
    End Sub

    ''' <summary>Mono's own Validate takes nothing from the controls (MdlMonoForms).</summary>
    Public Shadows Function Validate() As Boolean
        Return MonoValidate(Me)
    End Function

    Private Sub MainTableBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTableBindingNavigatorSaveItem.Click
        ' An empty date stops the save before anything is validated or written, and the weight
        ' controls stay visible.
        If DateTextBox.Text = "" Then
            MsgBox("You must enter a date for your record before you save it")
            Exit Sub
        End If
        ' The order matters: Validate pushes pending control edits, EndEdit commits the current
        ' row into the DataTable, and Update then writes the changed rows to the database; without
        ' EndEdit the row being edited would not be included.
        Validate()
        MainTableBindingSource.EndEdit()
        MainTableTableAdapter.Update(Me.AnglersDiaryDataSet.MainTable)
        ' After a save the weight inputs and their labels are hidden again, matching their state
        ' after Load.
        Weight_lbNumericUpDown.Visible = False
        Weight_ozNumericUpDown.Visible = False
        Label2.Visible = False
        Label8.Visible = False
    End Sub
    Private Sub FrmDiary_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim line As String
        ' Both this block and the next test g_species, so the second image must be taken here
        ' before g_species is cleared below.
        If g_species <> "" Then
            Image_2PictureBox.Image = g_image2
            g_image2 = Nothing
        End If

        If g_species <> "" Then
            SpeciesTextBox.Text = g_species

            g_species = ""

            ' -------------------------------------------------------------------------
            ' If a species is selected in the species dropdown then show an image (if
            ' there is one) of the selected species.
            ' -------------------------------------------------------------------------
            If Image_1PictureBox.Image Is Nothing Then

                Image_1PictureBox.Image = g_image
                g_image = Nothing

            End If
            ' --------------------------------------------------------------------------
        End If
        ' Each field follows the same rule: an empty string means nothing is waiting, and a
        ' non-empty value is copied once and then reset to "" so later activations do not apply it
        ' again.
        If g_habitat <> "" Then

            HabitatTextBox.Text = g_habitat

            g_habitat = ""
        End If
        If g_bait <> "" Then

            Preferred_FoodTextBox.Text = g_bait

            g_bait = ""
        End If
        If g_shorecaught <> "" Then

            Shore_Caught_RecordTextBox.Text = g_shorecaught

            g_shorecaught = ""
        End If
        If g_boatcaught <> "" Then

            Boat_Caught_RecordTextBox.Text = g_boatcaught

            g_boatcaught = ""
        End If
        If g_description <> "" Then

            DescriptionTextBox.Text = g_description

            g_description = ""
        End If
        If g_location <> "" Then

            LocationTextBox.Text = g_location
            g_location = ""
            ' The record number is applied only together with a location and is reset to 0; CStr
            ' turns, for example, 12 into "12".
            LocationRecNoTextBox.Text = CStr(g_locationnum)
            g_locationnum = 0
        End If
        If g_shoreboat <> "" Then

            Shore_or_BoatTextBox.Text = g_shoreboat

            g_shoreboat = ""
        End If
        ' --------------------------------------------------------------------------
        If g_editdrop <> 1 Then

        Else
            BaitComboBox.Items.Clear()

            ' The True argument lets the reader detect the file's encoding; if baitList.txt is
            ' missing, the constructor throws FileNotFoundException.
            Dim objReader As New System.IO.StreamReader(System.AppDomain.CurrentDomain.BaseDirectory & "\baitList.txt", True)
            line = objReader.ReadLine
            ' ReadLine returns Nothing at end of file, which ends the loop; each line, blank ones
            ' included, becomes one item.
            Do While Not line Is Nothing
                BaitComboBox.Items.Add(line)
                line = objReader.ReadLine
            Loop
            objReader.Close()
            objReader.Dispose()
            ' Setting Sorted puts the items in alphabetical order regardless of their order in the
            ' file.
            BaitComboBox.Sorted = True
        End If
        g_editdrop = 0

    End Sub
    Private Sub FrmDiary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Uses the same three save steps as the save button, but runs on every close and does not
        ' check for a date.
        Validate()
        MainTableBindingSource.EndEdit()
        MainTableTableAdapter.Update(Me.AnglersDiaryDataSet.MainTable)
    End Sub
    Private Sub FrmDiary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '-------------------------------------------------------------
        ' Back up the angler's database
        '-------------------------------------------------------------
        backupdatabase()
        '-------------------------------------------------------------
        ' Check list box data and other required files are present
        '-------------------------------------------------------------
        installFiles()
        '-------------------------------------------------------------
        ' Fill the security dataset
        '-------------------------------------------------------------
        Me.MainTableTableAdapter1.Fill(Me.SecurityDataSet1.MainTable)
        '-------------------------------------------------------------
        ' Load the main database
        '-------------------------------------------------------------
        Me.MainTableTableAdapter.Fill(Me.AnglersDiaryDataSet.MainTable)
        '-------------------------------------------------------------
        ' Set up the tool tips
        '-------------------------------------------------------------
        Dim ToolTip1 As New ToolTip()
        ' The delays are in milliseconds: a tip stays up for 5 seconds, appears after 1 second and
        ' takes 0.5 seconds to move between controls. ShowAlways shows tips even when the form is
        ' not active.
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 1000
        ToolTip1.ReshowDelay = 500
        ToolTip1.ShowAlways = True

        ToolTip1.SetToolTip(Me.Button3, "Add an image from a file on your computer")

        ToolTip1.SetToolTip(Me.Button5, "Add an image from the clipboard")

        ToolTip1.SetToolTip(Me.Button4, "Delete the current image")

        ToolTip1.SetToolTip(Me.Button10, "Print the current record")
        '--------------------------------------------------------------------------
        ' Hide buttons
        '--------------------------------------------------------------------------
        Button7.Visible = False
        Button6.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button12.Visible = False

        '--------------------------------------------------------------------------
        ' Listbox data
        '--------------------------------------------------------------------------
        ' Load Bait List into bait combo
        Dim objBait As New System.IO.StreamReader(System.AppDomain.CurrentDomain.BaseDirectory & "\baitList.txt", True)
        Dim line As String = objBait.ReadLine

        Do While Not line Is Nothing

            BaitComboBox.Items.Add(line)
            line = objBait.ReadLine

        Loop
        objBait.Close()
        objBait.Dispose()
        BaitComboBox.Sorted = True
        '--------------------------------------------------------------------------

        '---------------------------------------------------------------------------
        ' Retrieve the first user-defined name.
        '---------------------------------------------------------------------------
        Dim testFileExists As Boolean
        Dim testfile3 As String = AppDomain.CurrentDomain.BaseDirectory & "\define1.txt"
        Dim def1 As String

        testFileExists = File.Exists(testfile3)
        If testFileExists = True Then
            ' ReadToEnd takes the whole of define1.txt, line breaks included, while define2.txt
            ' below gives only its first line.
            Dim obj1 As New System.IO.StreamReader(System.AppDomain.CurrentDomain.BaseDirectory & "\define1.txt")
            def1 = obj1.ReadToEnd

            obj1.Close()
        End If
        '---------------------------------------------------------------------------
        ' Retrieve the second user-defined name.
        '---------------------------------------------------------------------------
        Dim testfile4 As String = AppDomain.CurrentDomain.BaseDirectory & "\define2.txt"
        Dim def2 As String

        testFileExists = File.Exists(testfile4)
        If testFileExists = True Then
            Dim obj2 As New System.IO.StreamReader(System.AppDomain.CurrentDomain.BaseDirectory & "\define2.txt")
            def2 = obj2.ReadLine

            obj2.Close()
        End If
        '---------------------------------------------------------------------------

        '---------------------------------------------------------------------------
        ' Labels - work out what they should read.
        '---------------------------------------------------------------------------
        If def1 = "" Then
            def1 = "Define "
        End If

        If def2 = "" Then
            def2 = "Define "
        End If

        Label6.Text = def1 & " :"
        Label7.Text = def2 & " :"

        '--------------------------------------------------------------------------
        ' Hide the weight NumericUpDowns
        '--------------------------------------------------------------------------
        Weight_lbNumericUpDown.Visible = False
        Weight_ozNumericUpDown.Visible = False
        Label2.Visible = False
        Label8.Visible = False

        '--------------------------------------------------------------------------
        ' Retrieve the google location names
        '--------------------------------------------------------------------------
        Dim testfile1 As String = AppDomain.CurrentDomain.BaseDirectory & "\googlea.txt"
        If File.Exists(testfile1) = True Then
            Dim objGoogle1 As New System.IO.StreamReader(System.AppDomain.CurrentDomain.BaseDirectory & "\googlea.txt")
            ' Only the first line of each file is read; googleb.txt goes into g_google3. If a file
            ' is absent, the shared variable keeps its previous value.
            g_google1 = objGoogle1.ReadLine
            objGoogle1.Close()
        End If

        Dim testfile2 As String = AppDomain.CurrentDomain.BaseDirectory & "\googleb.txt"
        If File.Exists(testfile2) = True Then
            Dim objGoogle2 As New System.IO.StreamReader(System.AppDomain.CurrentDomain.BaseDirectory & "\googleb.txt")
            g_google3 = objGoogle2.ReadLine
            objGoogle2.Close()
        End If

        '---------------------------------------------------------------------
        ' Now record the user-defined headings and show them on tabs and buttons
        '---------------------------------------------------------------------
        g_user1 = "By " & def1
        g_user2 = "By " & def2

        TabPage11.Text = "By " & def1
        TabPage12.Text = "By " & def2

        By_User_Define_1ToolStripButton.Text = "By " & def1
        By_user_Define_2ToolStripButton.Text = "By " & def2

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show is not modal, so this form's Activated handler runs when the user returns to it,
        ' and that is where the shared values are picked up.
        FrmSpecies.Show()
    End Sub

    Private Sub Shore_Caught_RecordLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The navigator's built-in items carry out adding and moving themselves; these handlers add
    ''' nothing to that behaviour.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Every dialog result other than Cancel loads the file. Reading the bytes into a
        ' MemoryStream means the image does not keep the file on disk open.
        If Not OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Image_1PictureBox.Image = System.Drawing.Image.FromStream(New MemoryStream(File.ReadAllBytes(OpenFileDialog1.FileName)))
    End Sub
End Class
