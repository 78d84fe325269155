' Handles the events of the angling diary entry form, which edits MainTable rows through
' MainTableBindingSource and saves them with MainTableTableAdapter. The toolbar filter buttons
' reload AnglersDiaryDataSet.MainTable through the adapter's query methods, and they report any
' failure in a message box. Each CheckBox handler copies a group of fields from the current record
' into module-level g_ variables and shows a paste button, and that button writes those values
' into whichever record is current later. The box must be ticked while the source record is on
' screen. Menu handlers open other forms; several first set a shared g_ value, and the backup and
' reinstall items write an empty marker file and end the program.
Imports System.IO
Partial Public Class FrmDiary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the picture from the current record. The change is written to the database here
    ''' rather than waiting for a later save.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'confirm user input
        Dim msg As String = MsgBox("If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.", MsgBoxStyle.OkCancel)
        If msg = MsgBoxResult.Cancel Then Exit Sub
        'delete the image from the current record

        Try
            ' When the PictureBox holds no image, Image is Nothing and this call throws
            ' NullReferenceException. Control then jumps to the Catch below, so nothing is cleared
            ' or saved.
            Image_1PictureBox.Image.Dispose()
            Image_1PictureBox.Image = Nothing
            ' The order matters. Validate pushes the controls' values into the binding, EndEdit
            ' commits the pending edit to the DataRow, and Update then sends the changed row to
            ' the database. Without EndEdit the row would still be mid-edit and Update would not
            ' see the cleared image.
            Me.Validate()
            Me.MainTableBindingSource.EndEdit()
            Me.MainTableTableAdapter.Update(Me.AnglersDiaryDataSet.MainTable)
        Catch ex As NullReferenceException
            ' Only reached when there was no image to dispose.
            MsgBox("You are trying to delete 'nothing'")
        End Try


    End Sub

    'copy image to diary from clipboard
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        'confirm overwrite
        If Image_1PictureBox.Image Is Nothing Then
            'if image is nothing no message appears
        Else
            'if image exists message appears ot leave or overwrite image
            Dim msg As Integer = MsgBox("Are you sure you want to overwrite the current image?", MsgBoxStyle.OkCancel)
            ' Cancel keeps the existing image; with no image present the paste goes ahead without
            ' asking.
            If msg = MsgBoxResult.Cancel Then Exit Sub
        End If

        'then copy
        Dim bmp As System.Drawing.Bitmap

        ' GetData returns Nothing when the clipboard holds no bitmap, and then the box is simply
        ' cleared. This handler does not call Update, so the pasted image only reaches the
        ' database when the record is saved by another path.
        bmp = CType(Clipboard.GetDataObject().GetData(DataFormats.Bitmap), System.Drawing.Bitmap)
        Image_1PictureBox.Image = bmp
    End Sub

    ''' <summary>
    ''' Carry-over for location. Ticking turns both location boxes peach, snapshots their text and
    ''' the location record number into g_ variables, and reveals Button7. Unticking restores white
    ''' and hides Button7, but it leaves the g_ values as they were.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then
            LocationTextBox.BackColor = Color.PeachPuff
        Else
            LocationTextBox.BackColor = Color.White
        End If

        If CheckBox1.Checked = True Then
            Shore_or_BoatTextBox.BackColor = Color.PeachPuff
        Else
            Shore_or_BoatTextBox.BackColor = Color.White
        End If


        'global variables contain copy paste values
        If CheckBox1.Checked = True Then g_locations = Me.LocationTextBox.Text
        ' The snapshot is taken once, at the moment of ticking. Edits made to the source record
        ' afterwards are only captured if the box is unticked and ticked again.
        If CheckBox1.Checked = True Then g_ShoreOrBoat = Me.Shore_or_BoatTextBox.Text
        ' g_reclocation and g_recnopaste are both filled from the same box here, so they hold the
        ' same text.
        If CheckBox1.Checked = True Then g_reclocation = Me.LocationRecNoTextBox.Text

        'paste into location record no to another record
        If CheckBox1.Checked = True Then g_recnopaste = Me.LocationRecNoTextBox.Text

        If CheckBox1.Checked = True Then
            Button7.Visible = True
        Else
            Button7.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Pastes the location snapshot into the record now showing. That lets one location be reused
    ''' across several catch records without retyping.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.LocationTextBox.Text = g_locations
        Me.Shore_or_BoatTextBox.Text = g_ShoreOrBoat
        ' LocationRecNoTextBox is assigned twice. Because CheckBox1_CheckedChanged fills both g_
        ' values from the same box, the second assignment writes the same text as the first.
        Me.LocationRecNoTextBox.Text = g_reclocation

        'paste into a new record
        Me.LocationRecNoTextBox.Text = g_recnopaste
    End Sub
    ''' <summary>
    ''' Carry-over for bait, following the same pattern as CheckBox1: highlight the box, snapshot
    ''' the text into g_baits, and show Button6 only while ticked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

        If CheckBox2.Checked = True Then
            BaitComboBox.BackColor = Color.PeachPuff
        Else
            BaitComboBox.BackColor = Color.White
        End If

        ' BaitComboBox.Text holds whatever is typed or selected, so a value not in the drop list
        ' is carried over as well.
        If CheckBox2.Checked = True Then g_baits = Me.BaitComboBox.Text

        If CheckBox2.Checked = True Then
            Button6.Visible = True
        Else
            Button6.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Writes the bait snapshot into the current record's BaitComboBox.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.BaitComboBox.Text = g_baits
    End Sub
    ''' <summary>
    ''' Carry-over for the tide fields, with Button8 as the paste button. Unlike the other groups,
    ''' it captures a field only when that field is non-empty.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        If CheckBox3.Checked = True Then
            Height_TideComboBox.BackColor = Color.PeachPuff
        Else
            Height_TideComboBox.BackColor = Color.White
        End If

        If CheckBox3.Checked = True Then
            StatetidetextComboBox.BackColor = Color.PeachPuff
        Else
            StatetidetextComboBox.BackColor = Color.White
        End If


        ' Tide values are captured only when the box is not empty, so a blank box keeps the value
        ' captured earlier. Button8 restores them.
        If CheckBox3.Checked = True And Not (Me.Height_TideComboBox.Text = "") Then g_tideheight = Me.Height_TideComboBox.Text
        If CheckBox3.Checked = True And Not (Me.StatetidetextComboBox.Text = "") Then g_tidestate = Me.StatetidetextComboBox.Text

        ' Button8 is visible only while CheckBox3 is ticked. Unticking hides it but does not clear
        ' g_tideheight or g_tidestate.
        If CheckBox3.Checked = True Then
            Button8.Visible = True
        Else
            Button8.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Carry-over for the seven weather fields. All seven are highlighted and snapshotted together,
    ''' and Button9 is shown while the box is ticked.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

        If CheckBox4.Checked = True Then
            Wind_speedComboBox.BackColor = Color.PeachPuff
        Else
            Wind_speedComboBox.BackColor = Color.White
        End If

        If CheckBox4.Checked = True Then
            Wind_DirectionComboBox.BackColor = Color.PeachPuff
        Else
            Wind_DirectionComboBox.BackColor = Color.White
        End If

        If CheckBox4.Checked = True Then
            Sea_StateComboBox.BackColor = Color.PeachPuff
        Else
            Sea_StateComboBox.BackColor = Color.White
        End If

        If CheckBox4.Checked = True Then
            Air_TempComboBox.BackColor = Color.PeachPuff
        Else
            Air_TempComboBox.BackColor = Color.White
        End If

        If CheckBox4.Checked = True Then
            Water_TempComboBox.BackColor = Color.PeachPuff
        Else
            Water_TempComboBox.BackColor = Color.White
        End If

        If CheckBox4.Checked = True Then
            Barometric_ReadingTextBox.BackColor = Color.PeachPuff
        Else
            Barometric_ReadingTextBox.BackColor = Color.White
        End If

        If CheckBox4.Checked = True Then
            General_Weather_ConditionsTextBox.BackColor = Color.PeachPuff
        Else
            General_Weather_ConditionsTextBox.BackColor = Color.White
        End If

        ' Every weather field is captured even when blank. Pasting can therefore overwrite filled
        ' fields in the target record with empty text.
        If CheckBox4.Checked = True Then g_speed = Me.Wind_speedComboBox.Text
        If CheckBox4.Checked = True Then g_direction = Me.Wind_DirectionComboBox.Text
        If CheckBox4.Checked = True Then g_state = Me.Sea_StateComboBox.Text
        If CheckBox4.Checked = True Then g_air = Me.Air_TempComboBox.Text
        If CheckBox4.Checked = True Then g_water = Me.Water_TempComboBox.Text
        If CheckBox4.Checked = True Then g_barom = Me.Barometric_ReadingTextBox.Text
        If CheckBox4.Checked = True Then g_general = Me.General_Weather_ConditionsTextBox.Text

        If CheckBox4.Checked = True Then
            Button9.Visible = True
        Else
            Button9.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Restores all seven weather fields from the snapshot taken in CheckBox4_CheckedChanged.
    ''' Fields that were blank at capture time become blank here.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Me.Wind_speedComboBox.Text = g_speed
        Me.Wind_DirectionComboBox.Text = g_direction
        Me.Sea_StateComboBox.Text = g_state
        Me.Air_TempComboBox.Text = g_air
        Me.Water_TempComboBox.Text = g_water
        Me.Barometric_ReadingTextBox.Text = g_barom
        Me.General_Weather_ConditionsTextBox.Text = g_general

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' FrmLocation is the form's default instance, so repeated clicks reuse one form rather
        ' than opening copies. Unlike Label1_Click, this handler sets neither g_details nor
        ' g_recno first.
        FrmLocation.Show()

    End Sub

    ''' <summary>
    ''' Opens location details for the current record. An empty LocationRecNoTextBox is taken to
    ''' mean the record's location was typed in rather than picked.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        If Me.LocationRecNoTextBox.Text <> "" Then
            ' g_details and g_recno are set before Show. Nothing in this file sets g_details back
            ' to False.
            g_details = True
            g_recno = Me.LocationRecNoTextBox.Text
            FrmLocation.Show()

        Else

            MsgBox("This record was not entered using the 'Get location button' further details are not available")
        End If
    End Sub


    Private Sub WeightTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LengthTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The position box's text changes on every record move, so this re-applies the gold highlight
    ''' for the newly current row. The test is an exact match with the text "Yes".
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged

        If Personal_BestComboBox.Text = "Yes" Then
            Label4.BackColor = Color.Gold
        Else
            Label4.BackColor = Color.Transparent
        End If

        If Personal_FirstComboBox.Text = "Yes" Then
            Label5.BackColor = Color.Gold
        Else
            Label5.BackColor = Color.Transparent
        End If

    End Sub

    ''' <summary>
    ''' The same test as in the navigator handler, run when the user picks a new value for the
    ''' current record.
    ''' </summary>
    Private Sub Personal_BestComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Personal_BestComboBox.SelectedIndexChanged
        If Personal_BestComboBox.Text = "Yes" Then
            Label4.BackColor = Color.Gold
        Else
            Label4.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Label5 follows Personal_FirstComboBox just as Label4 follows Personal_BestComboBox.
    ''' </summary>
    Private Sub Personal_FirstComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Personal_FirstComboBox.SelectedIndexChanged
        If Personal_FirstComboBox.Text = "Yes" Then
            Label5.BackColor = Color.Gold
        Else
            Label5.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub EditBaitDropListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditBaitDropListToolStripMenuItem.Click
        ' g_editdrop is set to 1 before the dialog opens. ShowDialog is modal, so this form waits
        ' until the bait list editor closes.
        g_editdrop = 1
        FrmEditBaitDropList.ShowDialog()

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewToolStripMenuItem.Click
        FrmListView.Show()

    End Sub

    ''' <summary>
    ''' Renames the second user-defined field. InputBox returns an empty string both on Cancel and
    ''' on OK with nothing typed, so both cases leave the file and label unchanged.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click


        Dim strDefine As String

        'Display the InputBox. 
        strDefine = InputBox("Enter A Name For This Field", "User Defined Record Fields")

        'Check for Cancel being Pressed. 
        If strDefine = "" Then
            Exit Sub

        Else

            ' The name is kept in define2.txt in the application's base directory; Label6 uses
            ' define1.txt for the first field.
            Const strPath As String = "define2.txt"


            ' The False argument opens the file for overwrite, not append, so the file only ever
            ' holds the latest name. For example, entering Hook size leaves the file containing
            ' Hook size and the label reading "Hook size :".
            Dim objWriter As New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory _
                                              & "\" & strPath, False)

            objWriter.Write(strDefine)
            objWriter.Close()
            ' The label gets a trailing " :" added, while the file stores the bare name.
            Label7.Text = strDefine + " :"
        End If

    End Sub

    ''' <summary>
    ''' Same flow as Label7_Click, but for the first user-defined field and define1.txt.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

        Dim strDefine As String

        'Display the InputBox. 
        strDefine = InputBox("Enter A Name For This Field", "User Defined Record Fields")

        'Check for Cancel being Pressed. 
        If strDefine = "" Then
            Exit Sub
        Else
            Const strPath As String = "define1.txt"


            Dim objWriter As New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory _
                                              & "\" & strPath, False)

            objWriter.Write(strDefine)
            objWriter.Close()
            Label6.Text = strDefine + " :"
        End If
    End Sub

    ''' <summary>
    ''' Schedules a database backup for the next start instead of doing it now. It asks for
    ''' confirmation, writes an empty backup.txt beside the executable and then ends the program.
    ''' </summary>
    Private Sub BackUpDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackUpDatabaseToolStripMenuItem.Click
        Dim msg As String = MsgBox("To make a backup and prepare the Database the program needs to be closed, click OK to continue", MsgBoxStyle.OkCancel)
        If msg = MsgBoxResult.Cancel Then Exit Sub

        Const strPath As String = "backup.txt"
        ' Without an append argument, StreamWriter creates the file or empties an existing one.
        ' Only the file's presence carries meaning here, since nothing is written to it.
        Dim objWriter As New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory _
                                          & "\" & strPath)
        objWriter.Close()

        ' End stops the process at once, without running the form's normal closing events.
        MsgBox("When you restart Bird Tick List the Database backup dialog will appear")
        End
    End Sub

    ''' <summary>
    ''' Same pattern as the backup item, with install.txt as the marker file. The message warns that
    ''' the reinstall will overwrite the database in use.
    ''' </summary>
    Private Sub ReInstallDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReInstallDatabaseToolStripMenuItem.Click
        Dim msg As String = MsgBox("WARNING! This operation loads the database files from a backup copy, it will overwrite the Database you are currently using, the program needs to be closed to prepare the files, click OK to continue or cancel if you are not sure!", MsgBoxStyle.OkCancel)
        If msg = MsgBoxResult.Cancel Then Exit Sub

        Const strPath As String = "install.txt"
        Dim objWriter As New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory _
                                          & "\" & strPath)
        objWriter.Close()

        MsgBox("The Database is now prepared, the program will now close, when you restart the program, the re-install routine will begin")
        End
    End Sub

    Private Sub LocationReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationReportToolStripMenuItem.Click
        FrmReportLocation.Show()

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' DateTextBox receives the picker's displayed text, not its Date value. The stored date
        ' text therefore follows the picker's Format setting.
        DateTextBox.Text = DateTimePicker1.Text
    End Sub

    Private Sub SpeciesCatchReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeciesCatchReportToolStripMenuItem.Click
        FrmReportSpeciesCatch.Show()
    End Sub

    Private Sub CatchesByDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CatchesByDateToolStripMenuItem.Click
        FrmCatchesByDate.Show()
    End Sub

    Private Sub DayReportWithImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayReportWithImagesToolStripMenuItem.Click
        FrmDayReportImages.Show()
    End Sub

    Private Sub DayReportWithoutImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayReportWithoutImagesToolStripMenuItem.Click
        FrmDayReportNoImages.Show()
    End Sub

    Private Sub LocationDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationDatabaseToolStripMenuItem.Click
        FrmLocation.Show()
    End Sub

    Private Sub FishDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FishDatabaseToolStripMenuItem.Click
        FrmSpecies.Show()

    End Sub

    Private Sub Get_All_RecordsToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Get_All_RecordsToolStripButton.Click
        Try
            ' Each filter handler reloads MainTable through one adapter query. Any exception, such
            ' as a failed connection, is shown as a message instead of stopping the form.
            Me.MainTableTableAdapter.Get_All_Records(Me.AnglersDiaryDataSet.MainTable)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub By_LocationToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_LocationToolStripButton.Click
        Try
            ' The typed location is passed to the adapter query as it stands; an empty box is
            ' passed as an empty string.
            Me.MainTableTableAdapter.By_Location(Me.AnglersDiaryDataSet.MainTable, LocationToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BySpeciesToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BySpeciesToolStripButton.Click
        Try
            Me.MainTableTableAdapter.BySpecies(Me.AnglersDiaryDataSet.MainTable, SpeciesToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ByDateToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByDateToolStripButton.Click
        Try
            ' CDate parses the text using the current culture. Unparsable text throws
            ' InvalidCastException, which the same Catch shows as a message, so the query is never
            ' run.
            Me.MainTableTableAdapter.ByDate(Me.AnglersDiaryDataSet.MainTable, CDate(_dateToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FromDateToDateToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromDateToDateToolStripButton.Click
        Try
            ' The first box supplies the start date and Date1ToolStripTextBox the end date. A bad
            ' value in either box stops the query before it runs.
            Me.MainTableTableAdapter.FromDateToDate(Me.AnglersDiaryDataSet.MainTable, CDate(_dateToolStripTextBox1.Text), CDate(Date1ToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ByPersonalBestToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByPersonalBestToolStripButton.Click
        Try
            ' This query takes no text parameter; it only needs the table to fill.
            Me.MainTableTableAdapter.ByPersonalBest(Me.AnglersDiaryDataSet.MainTable)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Click

    End Sub

    Private Sub ByPersonalFirstToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByPersonalFirstToolStripButton.Click
        Try
            Me.MainTableTableAdapter.ByPersonalFirst(Me.AnglersDiaryDataSet.MainTable)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ByBaitToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByBaitToolStripButton.Click
        Try
            Me.MainTableTableAdapter.ByBait(Me.AnglersDiaryDataSet.MainTable, BaitToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ByNotesToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByNotesToolStripButton.Click
        Try
            Me.MainTableTableAdapter.ByNotes(Me.AnglersDiaryDataSet.MainTable, NotesToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ByStateTideToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByStateTideToolStripButton.Click
        Try
            ' Filters on the tide state text typed in the toolbar box.
            Me.MainTableTableAdapter.ByStateTide(Me.AnglersDiaryDataSet.MainTable, StatetidetextToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Writes back the last non-empty tide values captured while CheckBox3 was ticked.
        Me.Height_TideComboBox.Text = g_tideheight
        Me.StatetidetextComboBox.Text = g_tidestate
    End Sub

    Private Sub Weight_lbNumericUpDown_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Weight_lbNumericUpDown.Leave
        ' Builds the display text from the two spinners' displayed text. For example, 5 and 3 give
        ' "5 lb 3 oz". The same line runs when leaving either spinner, so changing either one
        ' refreshes the text.
        Weight_lb_ozTextBox.Text = Weight_lbNumericUpDown.Text + " lb " + Weight_ozNumericUpDown.Text + " oz"
    End Sub

    Private Sub Weight_ozNumericUpDown_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Weight_ozNumericUpDown.Leave
        Weight_lb_ozTextBox.Text = Weight_lbNumericUpDown.Text + " lb " + Weight_ozNumericUpDown.Text + " oz"
    End Sub

    ''' <summary>
    ''' Entering the combined weight box reveals the pound and ounce spinners and their labels.
    ''' Nothing in this file hides them again.
    ''' </summary>
    Private Sub Weight_lb_ozTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Weight_lb_ozTextBox.Enter
        Weight_lbNumericUpDown.Visible = True
        Weight_ozNumericUpDown.Visible = True
        Label2.Visible = True
        Label8.Visible = True
    End Sub


    Private Sub PrintThisRecordReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintThisRecordReportToolStripMenuItem.Click
        ' The current record number is placed in g_printrec before the report form is shown.
        ' Button10_Click does the same for the on-form button.
        g_printrec = Me.Records_NoTextBox.Text
        FrmReportPrintThisRecord.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        g_printrec = Me.Records_NoTextBox.Text
        FrmReportPrintThisRecord.Show()
    End Sub

    Private Sub BrowseRecordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseRecordsToolStripMenuItem.Click
        FrmReportReviewRecords.Show()
    End Sub

    Private Sub AboutAnglersDiaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutAnglersDiaryToolStripMenuItem.Click
        ' The about box is shown modally.
        AboutBox1.ShowDialog()
    End Sub

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripButton.Click
        Try
            Me.MainTableTableAdapter.Fill(Me.AnglersDiaryDataSet.MainTable)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A second toolbar repeats the filters with its own text boxes, whose names end in 1. It calls
    ''' the same adapter methods as the first set.
    ''' </summary>
    Private Sub By_LocationToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_LocationToolStripButton1.Click
        Try
            Me.MainTableTableAdapter.By_Location(Me.AnglersDiaryDataSet.MainTable, LocationToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ByBaitToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByBaitToolStripButton1.Click
        Try
            Me.MainTableTableAdapter.ByBait(Me.AnglersDiaryDataSet.MainTable, BaitToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ByDateToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByDateToolStripButton1.Click
        Try
            ' The single-date filter on this toolbar reads _dateToolStripTextBox2; the range
            ' filter below reads _dateToolStripTextBox3 and Date1ToolStripTextBox1.
            Me.MainTableTableAdapter.ByDate(Me.AnglersDiaryDataSet.MainTable, CDate(_dateToolStripTextBox2.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ByNotesToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByNotesToolStripButton1.Click
        Try
            Me.MainTableTableAdapter.ByNotes(Me.AnglersDiaryDataSet.MainTable, NotesToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ByPersonalBestToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByPersonalBestToolStripButton1.Click
        Try
            Me.MainTableTableAdapter.ByPersonalBest(Me.AnglersDiaryDataSet.MainTable)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ByPersonalFirstToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByPersonalFirstToolStripButton1.Click
        Try
            Me.MainTableTableAdapter.ByPersonalFirst(Me.AnglersDiaryDataSet.MainTable)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BySpeciesToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BySpeciesToolStripButton1.Click
        Try
            Me.MainTableTableAdapter.BySpecies(Me.AnglersDiaryDataSet.MainTable, SpeciesToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ByStateTideToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByStateTideToolStripButton1.Click
        Try
            Me.MainTableTableAdapter.ByStateTide(Me.AnglersDiaryDataSet.MainTable, StatetidetextToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FromDateToDateToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromDateToDateToolStripButton1.Click
        Try
            Me.MainTableTableAdapter.FromDateToDate(Me.AnglersDiaryDataSet.MainTable, CDate(_dateToolStripTextBox3.Text), CDate(Date1ToolStripTextBox1.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Handles two menu items, so browsing species and browsing locations open the same report
    ''' form.
    ''' </summary>
    Private Sub BrowseSpeciesDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseSpeciesDatabaseToolStripMenuItem.Click, BrowseLocationDatabaseToolStripMenuItem.Click
        ' One report form loads both the species and the location tables.
        FrmReportBrowseSpecies.Show()
    End Sub

    Private Sub BrowseImagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseImagesToolStripMenuItem.Click
        FrmReportBrowseImages.Show()
    End Sub

    ''' <summary>
    ''' The online help and getting-started tutorial items both open FrmOnlineHelp.
    ''' </summary>
    Private Sub OnlineHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineHelpToolStripMenuItem.Click, GettingStartedTutorialToolStripMenuItem.Click
        FrmOnlineHelp.Show()
    End Sub

    Private Sub AdobeFileSharingAndReportViewingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdobeFileSharingAndReportViewingToolStripMenuItem.Click
        ' The shell opens Adobe's Reader download page in the default browser.
        Dim info As New ProcessStartInfo("http://get.adobe.com/reader/")
        ' Starting a process with a web address hands it to the shell, which opens the default
        ' browser.
        Process.Start(info)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The species name is copied into g_google2 first. The picture search dialog opens modally
        ' only when the name is not empty.
        g_google2 = Me.SpeciesTextBox.Text
        If g_google2 = "" Then MsgBox("No Species Selected in Species Box")
        If g_google2 <> "" Then FrmPicSearch.ShowDialog()
    End Sub

    ''' <summary>
    ''' Carry-over for the date text, following the same pattern as the other checkboxes, with
    ''' Button12 as the paste button.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged

        If CheckBox5.Checked = True Then
            DateTextBox.BackColor = Color.PeachPuff
        Else
            DateTextBox.BackColor = Color.White
        End If

        If CheckBox5.Checked = True Then g_dates = Me.DateTextBox.Text

        If CheckBox5.Checked = True Then
            Button12.Visible = True
        Else
            Button12.Visible = False
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Writes the captured date text straight into DateTextBox. DateTimePicker1 is not changed.
        Me.DateTextBox.Text = g_dates
    End Sub

    Private Sub By_User_Define_1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_User_Define_1ToolStripButton.Click
        Try
            ' Filters on the first user-defined field, the one whose label Label6_Click renames.
            Me.MainTableTableAdapter.by_User_Define_1(Me.AnglersDiaryDataSet.MainTable, Userdefine1ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_user_Define_2ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_user_Define_2ToolStripButton.Click
        Try
            ' Filters on the second user-defined field, the one whose label Label7_Click renames.
            Me.MainTableTableAdapter.by_user_Define_2(Me.AnglersDiaryDataSet.MainTable, UserDefine2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' All six picture boxes open the same modal help dialog for search queries.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click, PictureBox8.Click, PictureBox9.Click
        DialogHelpSearchQueries.ShowDialog()
    End Sub

    ''' <summary>
    ''' The two picture boxes beside the date filters share one modal dates help dialog.
    ''' </summary>
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click, PictureBox11.Click
        DialogHelpDates.ShowDialog()
    End Sub

End Class
