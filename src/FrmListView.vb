''' <summary>
''' Loads every row of the dataset's MainTable through its table adapter into the form's bound
''' controls, then lets the user load the results of one of several filtered queries into that same
''' table, each query fed from a toolbar text box. Edits go back through the binding source and the
''' adapter when the navigator's save button is clicked. On load, the global strings g_user1 and
''' g_user2 relabel the tab pages, search buttons and grid columns for the two user-defined fields.
''' Query errors are shown in a message box instead of being raised. Further buttons show or hide
''' the tab control, and picture boxes open help dialogs.
''' </summary>
Public Class FrmListView

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the controls that MonoForm receives through Me
        ' already exist.
        MonoForm(Me)
    End Sub

    ''' <summary>Mono's own Validate takes nothing from the controls (MdlMonoForms).</summary>
    Public Shadows Function Validate() As Boolean
        ' Shadows hides Form.Validate only when it is called through a FrmListView reference, so
        ' the save handler's Me.Validate reaches MonoValidate.
        Return MonoValidate(Me)
    End Function

    Private Sub MainTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTableBindingNavigatorSaveItem.Click
        ' The order matters: validate first, then EndEdit commits the binding source's pending row
        ' into MainTable so that Update sees it. Without EndEdit, the row being edited would be
        ' left out of the save. Update writes only rows that were added, changed or deleted.
        Me.Validate()
        Me.MainTableBindingSource.EndEdit()
        Me.MainTableTableAdapter.Update(Me.ListViewDataSet.MainTable)

    End Sub


    Private Sub FrmListView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before the labels are set. If the fill throws, Load stops here and
        ' the default labels remain.
        Me.MainTableTableAdapter.Fill(Me.ListViewDataSet.MainTable)

        ' The same two strings name the tab page, the search button and the grid column for each
        ' user-defined field, keeping all three in step.
        TabPage11.Text = g_user1
        TabPage12.Text = g_user2
        By_User_Define1ToolStripButton.Text = g_user1
        By_User_Define2ToolStripButton.Text = g_user2
        UserDefine1DataGridViewTextBoxColumn.HeaderText = g_user1
        UserDefine2DataGridViewTextBoxColumn.HeaderText = g_user2

    End Sub

    Private Sub Get_AllToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Get_AllToolStripButton.Click
        Try
            ' Any exception from the adapter, such as a database failure, is caught and shown. The
            ' table keeps whatever the failed call left in it.
            Me.MainTableTableAdapter.Get_All(Me.ListViewDataSet.MainTable)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_SpeciesToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_SpeciesToolStripButton.Click
        Try
            ' The text box value is passed unchanged, with no trimming and no check for an empty
            ' string. The same pattern holds for the location, bait, notes, state tide and
            ' user-defined searches.
            Me.MainTableTableAdapter.By_Species(Me.ListViewDataSet.MainTable, Me.SpeciesToolStripTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_LocationToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_LocationToolStripButton.Click
        Try
            Me.MainTableTableAdapter.By_Location(Me.ListViewDataSet.MainTable, Me.LocationToolStripTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_DateToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_DateToolStripButton.Click
        Try
            ' CDate parses with the current culture. Text that cannot be read as a date, or an
            ' empty box, throws before the query runs, and the Catch shows that message.
            Me.MainTableTableAdapter.By_Date(Me.ListViewDataSet.MainTable, CDate(_dateToolStripTextBox.Text))

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub From_Date_To_DateToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles From_Date_To_DateToolStripButton.Click
        Try
            ' The first box supplies the start date and the second the end date. If either
            ' conversion fails, no query runs.
            Me.MainTableTableAdapter.From_Date_To_Date(Me.ListViewDataSet.MainTable, CDate(_dateToolStripTextBox1.Text), CDate(Date1ToolStripTextBox.Text))

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_Personal_BestToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_Personal_BestToolStripButton.Click
        Try
            ' Takes no filter value; the selection rule lives entirely in the adapter's query. The
            ' same is true of By_Personal_First.
            Me.MainTableTableAdapter.By_Personal_Best(Me.ListViewDataSet.MainTable)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_Personal_FirstToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_Personal_FirstToolStripButton.Click
        Try
            Me.MainTableTableAdapter.By_Personal_First(Me.ListViewDataSet.MainTable)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_BaitToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_BaitToolStripButton.Click
        Try
            Me.MainTableTableAdapter.By_Bait(Me.ListViewDataSet.MainTable, Me.BaitToolStripTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_NotesToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_NotesToolStripButton.Click
        Try
            Me.MainTableTableAdapter.By_Notes(Me.ListViewDataSet.MainTable, Me.NotesToolStripTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_State_TideToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_State_TideToolStripButton.Click
        Try
            Me.MainTableTableAdapter.By_State_Tide(Me.ListViewDataSet.MainTable, Me.StatetideToolStripTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_User_Define1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_User_Define1ToolStripButton.Click
        Try
            Me.MainTableTableAdapter.By_User_Define1(Me.ListViewDataSet.MainTable, Me.Userdefine1ToolStripTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub By_User_Define2ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles By_User_Define2ToolStripButton.Click
        Try
            Me.MainTableTableAdapter.By_User_Define2(Me.ListViewDataSet.MainTable, Me.UserDefine2ToolStripTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Only changes visibility; the loaded data and any pending edits are untouched.
        TabControl1.Visible = True
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        TabControl1.Visible = False
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' Shows the search help dialog modally, blocking this form until it closes. Picture boxes
        ' 1 through 6 all open this same dialog.
        DialogHelpSearchQueries.ShowDialog()

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        DialogHelpSearchQueries.ShowDialog()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        DialogHelpSearchQueries.ShowDialog()

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        DialogHelpSearchQueries.ShowDialog()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        DialogHelpSearchQueries.ShowDialog()

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        DialogHelpSearchQueries.ShowDialog()

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' Picture boxes 7 and 8 open the date help dialog instead of the search help dialog.
        DialogHelpDates.ShowDialog()

    End Sub


    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        DialogHelpDates.ShowDialog()
    End Sub


End Class
