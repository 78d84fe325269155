Public Class FrmLocation

    Public Sub New()
        InitializeComponent()
        MonoForm(Me)
    End Sub

    ''' <summary>Mono's own Validate takes nothing from the controls (MdlMonoForms).</summary>
    Public Shadows Function Validate() As Boolean
        Return MonoValidate(Me)
    End Function

    Private Sub LocationBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the field still being edited into the row; without them Update
        ' misses it.
        Me.Validate()
        Me.LocationBindingSource.EndEdit()
        Me.LocationTableAdapter.Update(Me.LocationDataSet.location)

    End Sub
    ''' <summary>
    ''' Saves on close too, so edits persist without pressing Save.
    ''' </summary>
    Private Sub FrmLocation_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Validate()
        Me.LocationBindingSource.EndEdit()
        Me.LocationTableAdapter.Update(Me.LocationDataSet.location)
    End Sub
    Private Sub FrmLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LocationTableAdapter.Fill(Me.LocationDataSet.location)
        'This if sentence allows the filter method to work correctly.
        'Filtering is only to be allowed for locations matching the Location No
        'In LogBook table.
        If g_details Then
            ' Walks forward until Record No matches g_recno; the position check comes first, so
            ' when no row matches the walk stops on the last record.
            Do While Not (Record_NoTextBox.Text = g_recno)
                If LocationBindingSource.Position >= LocationBindingSource.Count - 1 Then Exit Do
                If CDbl(g_recno) > -1 Then BindingNavigatorMoveNextItem.PerformClick()
            Loop
        End If
        ' Clearing these means the next open of the form starts at the first record again.
        g_recno = "" : g_details = False
        ' '%' is the wildcard shown in the search button tooltip, so this default pattern lists
        ' every location.
        LocationToolStripTextBox.Text = "%%"
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'This sub allows for the loading of an image onto the image box from a specifed file.
        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            Dim oldImage As Image = ImagePictureBox.Image
            ImagePictureBox.Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'This sub allows for the loading of an image onto the image box from the clipboard.
        If ImagePictureBox.Image Is Nothing Then
            ' GetData gives Nothing when the clipboard holds no bitmap, leaving the box empty.
            Dim bmp As Bitmap = Clipboard.GetDataObject.GetData("Bitmap")
            ImagePictureBox.Image = bmp
        Else
            Dim result As Integer = MsgBox("Are you sure you want to overwrite the current image?", MsgBoxStyle.OkCancel)
            If result = MsgBoxResult.Cancel Then Exit Sub
            Dim bmp As Bitmap = Clipboard.GetDataObject.GetData("Bitmap")
            ImagePictureBox.Image = bmp
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'This sub clears the imagebox and performs any necessary SQL commands to clear the bound database.
        Dim answer As String
        answer = MsgBox("If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.", MsgBoxStyle.OkCancel)
        If answer = MsgBoxResult.Cancel Then Exit Sub
        Try
            ' With no image this throws NullReferenceException, caught below.
            ImagePictureBox.Image.Dispose()
            ImagePictureBox.Image = Nothing

            'Must save data by force, as no change made to save by user - database is empty before and after.
            Me.Validate()
            Me.LocationBindingSource.EndEdit()
            Me.LocationTableAdapter.Update(Me.LocationDataSet.location)
        Catch ex As System.NullReferenceException
            MsgBox("You are trying to delete 'nothing'")
        End Try

    End Sub
    Private Sub CountyLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'This button sends the location data entered in the form into a variable
        'in the global variables.
        Dim recNo As Integer
        If Not Integer.TryParse(Record_NoTextBox.Text, recNo) Then
            MsgBox("No Location Selected")
            Exit Sub
        End If
        g_location = Name_of_areaTextBox.Text & " , " & CountyTextBox.Text & " , " & CountryTextBox.Text & " , " & NotesTextBox.Text
        g_locationnum = recNo
        g_satnavs = Sat_Nav_PositionTextBox.Text
        g_gridrefs = Grid_ReferenceTextBox.Text
        g_shoreboat = Shore_or_BoatComboBox.Text
        Me.Close()
    End Sub
    Private Sub ByLocationToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByLocationToolStripButton.Click
        Try
            ' Replaces the loaded rows with those matching the pattern.
            Me.LocationTableAdapter.ByLocation(Me.LocationDataSet.location, Me.LocationToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        g_google2 = Name_of_areaTextBox.Text
        If g_google2 = "" Then MsgBox("No Location Selected in Species Box")
        If g_google2 <> "" Then FrmPicSearch.ShowDialog()
    End Sub
End Class
