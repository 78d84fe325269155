' Edits a species reference table through a data-bound form. Load fills the typed DataSet from its
' table adapter. The navigator's save button and form closing both push edits back through the
' adapter in the same order: validate, end the edit, then update. Two picture boxes take images
' from a file or the clipboard and can be cleared, and clearing saves at once. Button1 copies the
' current record's fields and images into shared globals from MdlDeclareGlobalVariables, then
' closes the form, which runs the closing save.
Imports Sea_Angling_Tick_List.MdlDeclareGlobalVariables

Public Class FrmSpecies
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' MonoForm runs after InitializeComponent so that it receives the form with all
        ' designer-created controls already in place.
        MonoForm(Me)
    End Sub

    ''' <summary>Mono's own Validate takes nothing from the controls (MdlMonoForms).</summary>
    Public Shadows Function Validate() As Boolean
        Return MonoValidate(Me)
    End Function

    Private Sub SpeciestableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeciestableBindingNavigatorSaveItem.Click
        ' Order matters: validation commits the focused control, EndEdit moves the pending row
        ' edit into the DataTable, and only then can Update send the changed rows to the database;
        ' skipping EndEdit would leave the current row's edit unsaved.
        Me.Validate()
        Me.SpeciestableBindingSource.EndEdit()
        Me.SpeciestableTableAdapter.Update(Me.SpeciesDataSet.Speciestable)

    End Sub

    Private Sub FrmSpecies_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Saving again on close means edits made without pressing the navigator's save button
        ' still reach the database, including when Button1 closes the form.
        Me.Validate()
        Me.SpeciestableBindingSource.EndEdit()
        Me.SpeciestableTableAdapter.Update(Me.SpeciesDataSet.Speciestable)

    End Sub

    Private Sub FrmSpecies_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before anything else so the bound controls show the first record as
        ' soon as the form appears.
        Me.SpeciestableTableAdapter.Fill(Me.SpeciesDataSet.Speciestable)
        Dim toolTip1 As New ToolTip()
        ' Set up the delays for the ToolTip.
        toolTip1.AutoPopDelay = 5000
        ' Delays are in milliseconds: a tip appears after one second of hovering, stays five
        ' seconds, and reappears after half a second when moving between controls.
        toolTip1.InitialDelay = 1000
        toolTip1.ReshowDelay = 500
        ' Force the ToolTip text to be displayed whether or not the form is active.
        toolTip1.ShowAlways = True
        ' Set up the ToolTip text for the Object.
        toolTip1.SetToolTip(Button2, "Add an image from a file on your computer")
        toolTip1.SetToolTip(Button5, "Add an image from the clipboard")
        toolTip1.SetToolTip(Button3, "Delete the current image")

        ' Seeds the filter box with the SQL wildcard pattern %%, which BySpeciesToolStripButton
        ' passes unchanged to the adapter's BySpecies query.
        SpeciesToolStripTextBox.Text = "%%"

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every field of the record on screen is copied into globals before closing, so other
        ' forms can read the chosen species after this one is gone.
        g_species = Species_NameTextBox.Text
        g_habitat = HabitatTextBox.Text
        g_bait = BaitTextBox.Text
        g_shorecaught = Shore_Caught_Record_WeightTextBox.Text
        g_boatcaught = Boat_Caught_Record_WeightTextBox.Text
        g_description = DescriptionTextBox.Text
        g_image2 = Image2PictureBox.Image
        ' When CheckBox6 is unchecked, g_image is not touched and keeps whatever value it held
        ' before.
        If CheckBox6.Checked = True Then
            g_image = ImagePictureBox.Image
        End If

        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Dim oldImage As System.Drawing.Image = ImagePictureBox.Image
        ' Reading the whole file into a MemoryStream first means the picture does not depend on
        ' the file staying open, so the file is not held by the loaded image.
        ImagePictureBox.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
        ' The old image is disposed only after the new one is assigned, so the picture box never
        ' holds a disposed image.
        If oldImage IsNot Nothing Then oldImage.Dispose()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim answer As String
        answer = MsgBox("If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.", MsgBoxStyle.OkCancel)

        If answer = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Try
            ' When no image is loaded, Image is Nothing, so this Dispose throws
            ' NullReferenceException; control jumps to the catch and nothing is saved.
            ImagePictureBox.Image.Dispose()
            ImagePictureBox.Image = Nothing
            Me.Validate()
            Me.SpeciestableBindingSource.EndEdit()
            Me.SpeciestableTableAdapter.Update(Me.SpeciesDataSet.Speciestable)

        Catch ex As NullReferenceException

            MsgBox("You are trying to delete 'nothing'")
        End Try
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ImagePictureBox.Image Is Nothing Then
            Dim bm As Bitmap
            ' GetData returns Nothing when the clipboard holds no bitmap, and assigning that
            ' clears the picture box; clipboard images are not saved until the next save or close.
            bm = Clipboard.GetDataObject.GetData(DataFormats.Bitmap)
            ImagePictureBox.Image = bm
        Else
            Dim myanswer As Integer
            ' Confirmation is asked only when an image would be replaced; an empty box is filled
            ' without asking.
            myanswer = MsgBox("Are you sure you want to overwrite the current image?", MsgBoxStyle.OkCancel)
            If myanswer = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            Dim bm As Bitmap
            bm = Clipboard.GetDataObject.GetData(DataFormats.Bitmap)
            ImagePictureBox.Image = bm

        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        MsgBox("The image from the Species Database will only be copied over, if you do not already have an image allocated to your current diary entry")
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Image2PictureBox.Image Is Nothing Then
            Dim bm As Bitmap
            bm = Clipboard.GetDataObject.GetData(DataFormats.Bitmap)
            Image2PictureBox.Image = bm
        Else
            Dim myanswer As Integer
            myanswer = MsgBox("Are you sure you want to overwrite the current image?", MsgBoxStyle.OkCancel)
            If myanswer = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            Dim bm As Bitmap
            bm = Clipboard.GetDataObject.GetData(DataFormats.Bitmap)
            Image2PictureBox.Image = bm

        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Dim oldImage As System.Drawing.Image = Image2PictureBox.Image
        ' Same file-loading steps as Button2, applied to the second picture box.
        Image2PictureBox.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim answer As String
        answer = MsgBox("If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.", MsgBoxStyle.OkCancel)

        If answer = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Try
            ' Mirrors Button3 for the second image: clearing it and saving at once, with a missing
            ' image reported through the NullReferenceException catch.
            Image2PictureBox.Image.Dispose()
            Image2PictureBox.Image = Nothing
            Me.Validate()
            Me.SpeciestableBindingSource.EndEdit()
            Me.SpeciestableTableAdapter.Update(Me.SpeciesDataSet.Speciestable)

        Catch ex As NullReferenceException

            MsgBox("You are trying to delete 'nothing'")
        End Try
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub BySpeciesToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BySpeciesToolStripButton.Click
        Try
            ' Reloads the table with only the rows the BySpecies query returns for the filter
            ' text; any failure is shown as a message instead of ending the program.
            Me.SpeciestableTableAdapter.BySpecies(Me.SpeciesDataSet.Speciestable, SpeciesToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SpeciesToolStripLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeciesToolStripLabel.Click

    End Sub

    Private Sub SpeciesToolStripTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeciesToolStripTextBox.Click

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Show opens the report form without blocking, so this form stays usable alongside it.
        FrmReportBrowseSpecies.Show()
    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        g_google2 = Me.Species_NameTextBox.Text

        ' An empty species name only shows a message; otherwise the name is left in g_google2 and
        ' the search form opens modally.
        If g_google2 = "" Then
            MsgBox("No Fish Selected in Species Box")
        End If
        If g_google2 <> "" Then
            FrmPicSearch.ShowDialog()

        End If
    End Sub
End Class
