Partial Class FrmDiary
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Weight_lbLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim State_Of_TideLabel As System.Windows.Forms.Label
        Dim SpeciesLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim Records_NoLabel As System.Windows.Forms.Label
        Dim Others_PresentLabel As System.Windows.Forms.Label
        Dim BaitLabel As System.Windows.Forms.Label
        Dim HabitatLabel As System.Windows.Forms.Label
        Dim Preferred_FoodLabel As System.Windows.Forms.Label
        Dim Shore_Caught_RecordLabel As System.Windows.Forms.Label
        Dim Boat_Caught_RecordLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim Height_TideLabel As System.Windows.Forms.Label
        Dim Barometric_ReadingLabel As System.Windows.Forms.Label
        Dim General_Weather_ConditionsLabel As System.Windows.Forms.Label
        Dim Wind_speedLabel As System.Windows.Forms.Label
        Dim Wind_DirectionLabel As System.Windows.Forms.Label
        Dim Sea_StateLabel1 As System.Windows.Forms.Label
        Dim Air_TempLabel As System.Windows.Forms.Label
        Dim Water_TempLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDiary))
        Me.MainTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.MainTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AnglersDiaryDataSet = New Sea_Angling_Tick_List.AnglersDiaryDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EditBaitDropListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackUpDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReInstallDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.LocationReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeciesCatchReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CatchesByDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DayReportWithImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DayReportWithoutImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintThisRecordReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrowseRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrowseSpeciesDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrowseLocationDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrowseImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FishDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocationDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton6 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AdobeFileSharingAndReportViewingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AboutAnglersDiaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.MainTableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Records_NoTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.SpeciesTextBox = New System.Windows.Forms.TextBox()
        Me.Others_PresentTextBox = New System.Windows.Forms.TextBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.HabitatTextBox = New System.Windows.Forms.TextBox()
        Me.Preferred_FoodTextBox = New System.Windows.Forms.TextBox()
        Me.Shore_Caught_RecordTextBox = New System.Windows.Forms.TextBox()
        Me.Boat_Caught_RecordTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Height_TideComboBox = New System.Windows.Forms.ComboBox()
        Me.Barometric_ReadingTextBox = New System.Windows.Forms.TextBox()
        Me.General_Weather_ConditionsTextBox = New System.Windows.Forms.TextBox()
        Me.Wind_speedComboBox = New System.Windows.Forms.ComboBox()
        Me.Wind_DirectionComboBox = New System.Windows.Forms.ComboBox()
        Me.Sea_StateComboBox = New System.Windows.Forms.ComboBox()
        Me.Air_TempComboBox = New System.Windows.Forms.ComboBox()
        Me.Water_TempComboBox = New System.Windows.Forms.ComboBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LocationRecNoTextBox = New System.Windows.Forms.TextBox()
        Me.Shore_or_BoatTextBox = New System.Windows.Forms.TextBox()
        Me.BaitComboBox = New System.Windows.Forms.ComboBox()
        Me.StatetidetextTextBox = New System.Windows.Forms.TextBox()
        Me.Personal_BestComboBox = New System.Windows.Forms.ComboBox()
        Me.Personal_FirstComboBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EditBaitListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainTableBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SecurityDataSet1 = New Sea_Angling_Tick_List.securityDataSet1()
        Me.UserDefine1TextBox = New System.Windows.Forms.TextBox()
        Me.UserDefine2TextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTextBox = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.BySpeciesToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BySpeciesToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.SpeciesToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.By_LocationToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_LocationToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.LocationToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.ByDateToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ByDateToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me._dateToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.FromDateToDateToolStrip = New System.Windows.Forms.ToolStrip()
        Me._dateToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me._dateToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.Date1ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Date1ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FromDateToDateToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ByPersonalBestToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ByPersonalBestToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ByPersonalFirstToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ByPersonalFirstToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ByBaitToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ByBaitToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.BaitToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.ByNotesToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ByNotesToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.NotesToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.ByStateTideToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ByStateTideToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.StatetidetextToolStripTextBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.By_User_Define_1ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_User_Define_1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Userdefine1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.By_user_Define_2ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_user_Define_2ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.UserDefine2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Get_All_RecordsToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BySpeciesToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SpeciesToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.By_LocationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LocationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ByDateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me._dateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me._dateToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me._dateToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.Date1ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Date1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FromDateToDateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ByPersonalBestToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ByPersonalFirstToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ByBaitToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BaitToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ByNotesToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.NotesToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ByStateTideToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatetidetextToolStripTextBox = New System.Windows.Forms.ToolStripComboBox()
        Me.StatetidetextComboBox = New System.Windows.Forms.ComboBox()
        Me.Weight_lbNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Weight_ozNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Weight_lb_ozTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.MainTableTableAdapter1 = New Sea_Angling_Tick_List.securityDataSet1TableAdapters.MainTableTableAdapter()
        Me.MainTableTableAdapter = New Sea_Angling_Tick_List.AnglersDiaryDataSetTableAdapters.MainTableTableAdapter()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Image_2PictureBox = New System.Windows.Forms.PictureBox()
        Me.Image_1PictureBox = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GettingStartedTutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Records_NoLabel = New System.Windows.Forms.Label()
        DateLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        SpeciesLabel = New System.Windows.Forms.Label()
        State_Of_TideLabel = New System.Windows.Forms.Label()
        Others_PresentLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        BaitLabel = New System.Windows.Forms.Label()
        HabitatLabel = New System.Windows.Forms.Label()
        Preferred_FoodLabel = New System.Windows.Forms.Label()
        Shore_Caught_RecordLabel = New System.Windows.Forms.Label()
        Boat_Caught_RecordLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        Height_TideLabel = New System.Windows.Forms.Label()
        Barometric_ReadingLabel = New System.Windows.Forms.Label()
        General_Weather_ConditionsLabel = New System.Windows.Forms.Label()
        Wind_speedLabel = New System.Windows.Forms.Label()
        Wind_DirectionLabel = New System.Windows.Forms.Label()
        Sea_StateLabel1 = New System.Windows.Forms.Label()
        Air_TempLabel = New System.Windows.Forms.Label()
        Water_TempLabel = New System.Windows.Forms.Label()
        Weight_lbLabel = New System.Windows.Forms.Label()
        CType(Me.MainTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTableBindingNavigator.SuspendLayout()
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnglersDiaryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTableBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SecurityDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.FillToolStrip.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BySpeciesToolStrip.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_LocationToolStrip.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ByDateToolStrip.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FromDateToDateToolStrip.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.ByPersonalBestToolStrip.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.ByPersonalFirstToolStrip.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ByBaitToolStrip.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ByNotesToolStrip.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.ByStateTideToolStrip1.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_User_Define_1ToolStrip.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_user_Define_2ToolStrip.SuspendLayout()
        CType(Me.Weight_lbNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Weight_ozNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image_2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image_1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainTableBindingNavigator
        '
        Me.MainTableBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MainTableBindingNavigator.BindingSource = Me.MainTableBindingSource
        Me.MainTableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MainTableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MainTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton2, Me.ToolStripDropDownButton4, Me.ToolStripDropDownButton3, Me.ToolStripDropDownButton6, Me.ToolStripDropDownButton5, Me.BindingNavigatorSeparator, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.MainTableBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorSeparator2})
        Me.MainTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainTableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MainTableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MainTableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MainTableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MainTableBindingNavigator.Name = "MainTableBindingNavigator"
        Me.MainTableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MainTableBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MainTableBindingNavigator.Size = New System.Drawing.Size(1042, 25)
        Me.MainTableBindingNavigator.TabIndex = 0
        Me.MainTableBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'MainTableBindingSource
        '
        Me.MainTableBindingSource.DataMember = "MainTable"
        Me.MainTableBindingSource.DataSource = Me.AnglersDiaryDataSet
        '
        'AnglersDiaryDataSet
        '
        Me.AnglersDiaryDataSet.DataSetName = "AnglersDiaryDataSet"
        Me.AnglersDiaryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditBaitDropListToolStripMenuItem, Me.BackUpDatabaseToolStripMenuItem, Me.ReInstallDatabaseToolStripMenuItem})
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(38, 22)
        Me.ToolStripDropDownButton2.Text = "File"
        '
        'EditBaitDropListToolStripMenuItem
        '
        Me.EditBaitDropListToolStripMenuItem.Name = "EditBaitDropListToolStripMenuItem"
        Me.EditBaitDropListToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.EditBaitDropListToolStripMenuItem.Text = "Edit Bait Drop List"
        '
        'BackUpDatabaseToolStripMenuItem
        '
        Me.BackUpDatabaseToolStripMenuItem.Name = "BackUpDatabaseToolStripMenuItem"
        Me.BackUpDatabaseToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.BackUpDatabaseToolStripMenuItem.Text = "Back up Database"
        '
        'ReInstallDatabaseToolStripMenuItem
        '
        Me.ReInstallDatabaseToolStripMenuItem.Name = "ReInstallDatabaseToolStripMenuItem"
        Me.ReInstallDatabaseToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ReInstallDatabaseToolStripMenuItem.Text = "Re-Install Database"
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LocationReportToolStripMenuItem, Me.SpeciesCatchReportToolStripMenuItem, Me.CatchesByDateToolStripMenuItem, Me.DayReportWithImagesToolStripMenuItem, Me.DayReportWithoutImagesToolStripMenuItem, Me.PrintThisRecordReportToolStripMenuItem, Me.BrowseRecordsToolStripMenuItem, Me.BrowseSpeciesDatabaseToolStripMenuItem, Me.BrowseLocationDatabaseToolStripMenuItem, Me.BrowseImagesToolStripMenuItem})
        Me.ToolStripDropDownButton4.Image = CType(resources.GetObject("ToolStripDropDownButton4.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripDropDownButton4.Text = "Reports"
        '
        'LocationReportToolStripMenuItem
        '
        Me.LocationReportToolStripMenuItem.Name = "LocationReportToolStripMenuItem"
        Me.LocationReportToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.LocationReportToolStripMenuItem.Text = "Location Report"
        '
        'SpeciesCatchReportToolStripMenuItem
        '
        Me.SpeciesCatchReportToolStripMenuItem.Name = "SpeciesCatchReportToolStripMenuItem"
        Me.SpeciesCatchReportToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SpeciesCatchReportToolStripMenuItem.Text = "Species Catch Report"
        '
        'CatchesByDateToolStripMenuItem
        '
        Me.CatchesByDateToolStripMenuItem.Name = "CatchesByDateToolStripMenuItem"
        Me.CatchesByDateToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.CatchesByDateToolStripMenuItem.Text = "Catches By Date"
        '
        'DayReportWithImagesToolStripMenuItem
        '
        Me.DayReportWithImagesToolStripMenuItem.Name = "DayReportWithImagesToolStripMenuItem"
        Me.DayReportWithImagesToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.DayReportWithImagesToolStripMenuItem.Text = "Day Report With Images"
        '
        'DayReportWithoutImagesToolStripMenuItem
        '
        Me.DayReportWithoutImagesToolStripMenuItem.Name = "DayReportWithoutImagesToolStripMenuItem"
        Me.DayReportWithoutImagesToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.DayReportWithoutImagesToolStripMenuItem.Text = "Day Report Without Images"
        '
        'PrintThisRecordReportToolStripMenuItem
        '
        Me.PrintThisRecordReportToolStripMenuItem.Name = "PrintThisRecordReportToolStripMenuItem"
        Me.PrintThisRecordReportToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintThisRecordReportToolStripMenuItem.Text = "Print This Record Report"
        '
        'BrowseRecordsToolStripMenuItem
        '
        Me.BrowseRecordsToolStripMenuItem.Name = "BrowseRecordsToolStripMenuItem"
        Me.BrowseRecordsToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.BrowseRecordsToolStripMenuItem.Text = "Browse Records"
        '
        'BrowseSpeciesDatabaseToolStripMenuItem
        '
        Me.BrowseSpeciesDatabaseToolStripMenuItem.Name = "BrowseSpeciesDatabaseToolStripMenuItem"
        Me.BrowseSpeciesDatabaseToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.BrowseSpeciesDatabaseToolStripMenuItem.Text = "Browse Species Database"
        '
        'BrowseLocationDatabaseToolStripMenuItem
        '
        Me.BrowseLocationDatabaseToolStripMenuItem.Name = "BrowseLocationDatabaseToolStripMenuItem"
        Me.BrowseLocationDatabaseToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.BrowseLocationDatabaseToolStripMenuItem.Text = "Browse Location Database"
        '
        'BrowseImagesToolStripMenuItem
        '
        Me.BrowseImagesToolStripMenuItem.Name = "BrowseImagesToolStripMenuItem"
        Me.BrowseImagesToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.BrowseImagesToolStripMenuItem.Text = "Browse Images"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FishDatabaseToolStripMenuItem, Me.LocationDatabaseToolStripMenuItem, Me.ListViewToolStripMenuItem})
        Me.ToolStripDropDownButton3.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripDropDownButton3.Text = "View"
        '
        'FishDatabaseToolStripMenuItem
        '
        Me.FishDatabaseToolStripMenuItem.Name = "FishDatabaseToolStripMenuItem"
        Me.FishDatabaseToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.FishDatabaseToolStripMenuItem.Text = "Species Database"
        '
        'LocationDatabaseToolStripMenuItem
        '
        Me.LocationDatabaseToolStripMenuItem.Name = "LocationDatabaseToolStripMenuItem"
        Me.LocationDatabaseToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.LocationDatabaseToolStripMenuItem.Text = "Location Database"
        '
        'ListViewToolStripMenuItem
        '
        Me.ListViewToolStripMenuItem.Name = "ListViewToolStripMenuItem"
        Me.ListViewToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ListViewToolStripMenuItem.Text = "List View"
        '
        'ToolStripDropDownButton6
        '
        Me.ToolStripDropDownButton6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdobeFileSharingAndReportViewingToolStripMenuItem})
        Me.ToolStripDropDownButton6.Image = My.Resources.Resources.adobeverysmall
        Me.ToolStripDropDownButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton6.Name = "ToolStripDropDownButton6"
        Me.ToolStripDropDownButton6.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripDropDownButton6.Text = "Adobe"
        '
        'AdobeFileSharingAndReportViewingToolStripMenuItem
        '
        Me.AdobeFileSharingAndReportViewingToolStripMenuItem.Name = "AdobeFileSharingAndReportViewingToolStripMenuItem"
        Me.AdobeFileSharingAndReportViewingToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.AdobeFileSharingAndReportViewingToolStripMenuItem.Text = "Adobe file sharing and report viewing"
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutAnglersDiaryToolStripMenuItem, Me.OnlineHelpToolStripMenuItem, Me.GettingStartedTutorialToolStripMenuItem})
        Me.ToolStripDropDownButton5.Image = My.Resources.Resources.scr_symQuestion1
        Me.ToolStripDropDownButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton5.Text = "ToolStripDropDownButton5"
        '
        'AboutAnglersDiaryToolStripMenuItem
        '
        Me.AboutAnglersDiaryToolStripMenuItem.Name = "AboutAnglersDiaryToolStripMenuItem"
        Me.AboutAnglersDiaryToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.AboutAnglersDiaryToolStripMenuItem.Text = "About Anglers Diary"
        '
        'OnlineHelpToolStripMenuItem
        '
        Me.OnlineHelpToolStripMenuItem.Name = "OnlineHelpToolStripMenuItem"
        Me.OnlineHelpToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.OnlineHelpToolStripMenuItem.Text = "Online help"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'MainTableBindingNavigatorSaveItem
        '
        Me.MainTableBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainTableBindingNavigatorSaveItem.Image = CType(resources.GetObject("MainTableBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MainTableBindingNavigatorSaveItem.Name = "MainTableBindingNavigatorSaveItem"
        Me.MainTableBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MainTableBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Records_NoTextBox
        '
        Me.Records_NoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Records No", True))
        Me.Records_NoTextBox.Location = New System.Drawing.Point(950, 3)
        Me.Records_NoTextBox.Name = "Records_NoTextBox"
        Me.Records_NoTextBox.ReadOnly = True
        Me.Records_NoTextBox.Size = New System.Drawing.Size(46, 20)
        Me.Records_NoTextBox.TabIndex = 2
        Me.Records_NoTextBox.TabStop = False
        '
        'LocationTextBox
        '
        Me.LocationTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Location", True))
        Me.LocationTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationTextBox.ForeColor = System.Drawing.Color.Blue
        Me.LocationTextBox.Location = New System.Drawing.Point(106, 155)
        Me.LocationTextBox.Multiline = True
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.ReadOnly = True
        Me.LocationTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.LocationTextBox.Size = New System.Drawing.Size(426, 42)
        Me.LocationTextBox.TabIndex = 6
        Me.LocationTextBox.TabStop = False
        '
        'SpeciesTextBox
        '
        Me.SpeciesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Species", True))
        Me.SpeciesTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeciesTextBox.ForeColor = System.Drawing.Color.Blue
        Me.SpeciesTextBox.Location = New System.Drawing.Point(106, 82)
        Me.SpeciesTextBox.Multiline = True
        Me.SpeciesTextBox.Name = "SpeciesTextBox"
        Me.SpeciesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.SpeciesTextBox.Size = New System.Drawing.Size(233, 20)
        Me.SpeciesTextBox.TabIndex = 1
        Me.SpeciesTextBox.TabStop = False
        '
        'Others_PresentTextBox
        '
        Me.Others_PresentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Others Present", True))
        Me.Others_PresentTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Others_PresentTextBox.ForeColor = System.Drawing.Color.Blue
        Me.Others_PresentTextBox.Location = New System.Drawing.Point(412, 122)
        Me.Others_PresentTextBox.Name = "Others_PresentTextBox"
        Me.Others_PresentTextBox.Size = New System.Drawing.Size(122, 20)
        Me.Others_PresentTextBox.TabIndex = 4
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Notes", True))
        Me.NotesTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTextBox.ForeColor = System.Drawing.Color.Blue
        Me.NotesTextBox.Location = New System.Drawing.Point(48, 488)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.NotesTextBox.Size = New System.Drawing.Size(635, 43)
        Me.NotesTextBox.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(605, 122)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 23)
        Me.Button1.TabIndex = 22
        Me.Button1.TabStop = False
        Me.Button1.Text = "Get Fish"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'HabitatTextBox
        '
        Me.HabitatTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.HabitatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HabitatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Habitat", True))
        Me.HabitatTextBox.Location = New System.Drawing.Point(790, 111)
        Me.HabitatTextBox.Multiline = True
        Me.HabitatTextBox.Name = "HabitatTextBox"
        Me.HabitatTextBox.ReadOnly = True
        Me.HabitatTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HabitatTextBox.Size = New System.Drawing.Size(212, 20)
        Me.HabitatTextBox.TabIndex = 1
        Me.HabitatTextBox.TabStop = False
        '
        'Preferred_FoodTextBox
        '
        Me.Preferred_FoodTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Preferred_FoodTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Preferred_FoodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Preferred Food", True))
        Me.Preferred_FoodTextBox.Location = New System.Drawing.Point(790, 138)
        Me.Preferred_FoodTextBox.Multiline = True
        Me.Preferred_FoodTextBox.Name = "Preferred_FoodTextBox"
        Me.Preferred_FoodTextBox.ReadOnly = True
        Me.Preferred_FoodTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Preferred_FoodTextBox.Size = New System.Drawing.Size(212, 20)
        Me.Preferred_FoodTextBox.TabIndex = 3
        Me.Preferred_FoodTextBox.TabStop = False
        '
        'Shore_Caught_RecordTextBox
        '
        Me.Shore_Caught_RecordTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Shore_Caught_RecordTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shore_Caught_RecordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Shore Caught Record", True))
        Me.Shore_Caught_RecordTextBox.Location = New System.Drawing.Point(790, 171)
        Me.Shore_Caught_RecordTextBox.Name = "Shore_Caught_RecordTextBox"
        Me.Shore_Caught_RecordTextBox.ReadOnly = True
        Me.Shore_Caught_RecordTextBox.Size = New System.Drawing.Size(75, 20)
        Me.Shore_Caught_RecordTextBox.TabIndex = 5
        Me.Shore_Caught_RecordTextBox.TabStop = False
        '
        'Boat_Caught_RecordTextBox
        '
        Me.Boat_Caught_RecordTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Boat_Caught_RecordTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Boat_Caught_RecordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Boat Caught Record", True))
        Me.Boat_Caught_RecordTextBox.Location = New System.Drawing.Point(790, 208)
        Me.Boat_Caught_RecordTextBox.Name = "Boat_Caught_RecordTextBox"
        Me.Boat_Caught_RecordTextBox.ReadOnly = True
        Me.Boat_Caught_RecordTextBox.Size = New System.Drawing.Size(75, 20)
        Me.Boat_Caught_RecordTextBox.TabIndex = 7
        Me.Boat_Caught_RecordTextBox.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(800, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 15)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Species Details"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.DescriptionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(790, 245)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ReadOnly = True
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(212, 41)
        Me.DescriptionTextBox.TabIndex = 34
        Me.DescriptionTextBox.TabStop = False
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(605, 212)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.TabStop = False
        Me.Button2.Text = "Get Location"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Height_TideComboBox
        '
        Me.Height_TideComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Height Tide", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "00.00"))
        Me.Height_TideComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Height_TideComboBox.ForeColor = System.Drawing.Color.Blue
        Me.Height_TideComboBox.FormattingEnabled = True
        Me.Height_TideComboBox.Items.AddRange(New Object() {"0.0", "3.3", "3.4", "3.5", "3.6", "3.7", "3.8", "3.9", "4.0", "4.1", "4.2", "4.3", "4.4", "4.5", "4.6", "4.7", "4.8", "4.9", "5.0", "5.1", "5.2", "5.3", "5.4", "5.5", "5.6", "5.7", "5.8", "5.9", "6.0", "6.1", "6.2", "6.3", "6.4", "6.5"})
        Me.Height_TideComboBox.Location = New System.Drawing.Point(152, 290)
        Me.Height_TideComboBox.Name = "Height_TideComboBox"
        Me.Height_TideComboBox.Size = New System.Drawing.Size(72, 21)
        Me.Height_TideComboBox.TabIndex = 7
        '
        'Barometric_ReadingTextBox
        '
        Me.Barometric_ReadingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Barometric Reading", True))
        Me.Barometric_ReadingTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barometric_ReadingTextBox.ForeColor = System.Drawing.Color.Blue
        Me.Barometric_ReadingTextBox.Location = New System.Drawing.Point(358, 412)
        Me.Barometric_ReadingTextBox.Name = "Barometric_ReadingTextBox"
        Me.Barometric_ReadingTextBox.Size = New System.Drawing.Size(45, 20)
        Me.Barometric_ReadingTextBox.TabIndex = 14
        '
        'General_Weather_ConditionsTextBox
        '
        Me.General_Weather_ConditionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "General Weather Conditions", True))
        Me.General_Weather_ConditionsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.General_Weather_ConditionsTextBox.ForeColor = System.Drawing.Color.Blue
        Me.General_Weather_ConditionsTextBox.Location = New System.Drawing.Point(554, 399)
        Me.General_Weather_ConditionsTextBox.Multiline = True
        Me.General_Weather_ConditionsTextBox.Name = "General_Weather_ConditionsTextBox"
        Me.General_Weather_ConditionsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.General_Weather_ConditionsTextBox.Size = New System.Drawing.Size(127, 40)
        Me.General_Weather_ConditionsTextBox.TabIndex = 15
        '
        'Wind_speedComboBox
        '
        Me.Wind_speedComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Wind speed", True))
        Me.Wind_speedComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wind_speedComboBox.ForeColor = System.Drawing.Color.Blue
        Me.Wind_speedComboBox.FormattingEnabled = True
        Me.Wind_speedComboBox.Items.AddRange(New Object() {"0 (less than 1mph)", "1 (1-3 mph)", "2 (4-7 mph)", "3 (8-12 mph)", "4 (13-18 mph)", "5 (19-24 mph)", "6 (25-31 mph)", "7 (32-38 mph)", "8 (39-46 mph)", "9 (47-54 mph)", "10 (55-63 mph)", "11 (64-73 mph)", "12 (74-82 mph)"})
        Me.Wind_speedComboBox.Location = New System.Drawing.Point(77, 372)
        Me.Wind_speedComboBox.Name = "Wind_speedComboBox"
        Me.Wind_speedComboBox.Size = New System.Drawing.Size(96, 21)
        Me.Wind_speedComboBox.TabIndex = 9
        '
        'Wind_DirectionComboBox
        '
        Me.Wind_DirectionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Wind Direction", True))
        Me.Wind_DirectionComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wind_DirectionComboBox.ForeColor = System.Drawing.Color.Blue
        Me.Wind_DirectionComboBox.FormattingEnabled = True
        Me.Wind_DirectionComboBox.Items.AddRange(New Object() {"N", "NE", "E", "SE", "S", "SW", "W", "NW"})
        Me.Wind_DirectionComboBox.Location = New System.Drawing.Point(265, 372)
        Me.Wind_DirectionComboBox.Name = "Wind_DirectionComboBox"
        Me.Wind_DirectionComboBox.Size = New System.Drawing.Size(52, 21)
        Me.Wind_DirectionComboBox.TabIndex = 10
        '
        'Sea_StateComboBox
        '
        Me.Sea_StateComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Sea State", True))
        Me.Sea_StateComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sea_StateComboBox.ForeColor = System.Drawing.Color.Blue
        Me.Sea_StateComboBox.FormattingEnabled = True
        Me.Sea_StateComboBox.Items.AddRange(New Object() {"Sea like a mirror", "Ripples", "Small wavelets", "Large wavelets", "Small waves 0.5 – 1.25 meters high, numerous whitecaps", "Moderate waves 1.25 – 2.5 meters high, sea spray", "Larger waves 2.5 – 4 meters high", "Sea heaps, waves 4 – 6 meters high, white foam from breaking waves", "Very high waves 6 – 9 meters high, sea appears white, wind blown foam", "Exceptionally high 9 – 14 meters, visibility reduced"})
        Me.Sea_StateComboBox.Location = New System.Drawing.Point(386, 372)
        Me.Sea_StateComboBox.Name = "Sea_StateComboBox"
        Me.Sea_StateComboBox.Size = New System.Drawing.Size(295, 21)
        Me.Sea_StateComboBox.TabIndex = 11
        '
        'Air_TempComboBox
        '
        Me.Air_TempComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Air Temp", True))
        Me.Air_TempComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Air_TempComboBox.ForeColor = System.Drawing.Color.Blue
        Me.Air_TempComboBox.FormattingEnabled = True
        Me.Air_TempComboBox.Items.AddRange(New Object() {"-5", "-4", "-3", "-2", "-1", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40"})
        Me.Air_TempComboBox.Location = New System.Drawing.Point(84, 412)
        Me.Air_TempComboBox.Name = "Air_TempComboBox"
        Me.Air_TempComboBox.Size = New System.Drawing.Size(49, 21)
        Me.Air_TempComboBox.TabIndex = 12
        '
        'Water_TempComboBox
        '
        Me.Water_TempComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Water Temp", True))
        Me.Water_TempComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Water_TempComboBox.ForeColor = System.Drawing.Color.Blue
        Me.Water_TempComboBox.FormattingEnabled = True
        Me.Water_TempComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.Water_TempComboBox.Location = New System.Drawing.Point(226, 411)
        Me.Water_TempComboBox.Name = "Water_TempComboBox"
        Me.Water_TempComboBox.Size = New System.Drawing.Size(49, 21)
        Me.Water_TempComboBox.TabIndex = 13
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Location = New System.Drawing.Point(3, 186)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(12, 11)
        Me.CheckBox1.TabIndex = 55
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox2.Location = New System.Drawing.Point(3, 122)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(12, 11)
        Me.CheckBox2.TabIndex = 58
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox3.Location = New System.Drawing.Point(4, 275)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(12, 11)
        Me.CheckBox3.TabIndex = 62
        Me.CheckBox3.TabStop = False
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox4.Location = New System.Drawing.Point(3, 348)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(12, 11)
        Me.CheckBox4.TabIndex = 63
        Me.CheckBox4.TabStop = False
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(54, 173)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Details"
        '
        'LocationRecNoTextBox
        '
        Me.LocationRecNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "locationRecNo", True))
        Me.LocationRecNoTextBox.Font = New System.Drawing.Font("Comic Sans MS", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocationRecNoTextBox.ForeColor = System.Drawing.Color.Blue
        Me.LocationRecNoTextBox.Location = New System.Drawing.Point(510, 169)
        Me.LocationRecNoTextBox.Name = "LocationRecNoTextBox"
        Me.LocationRecNoTextBox.Size = New System.Drawing.Size(22, 19)
        Me.LocationRecNoTextBox.TabIndex = 1
        Me.LocationRecNoTextBox.TabStop = False
        '
        'Shore_or_BoatTextBox
        '
        Me.Shore_or_BoatTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.Shore_or_BoatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Shore or Boat", True))
        Me.Shore_or_BoatTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shore_or_BoatTextBox.ForeColor = System.Drawing.Color.Blue
        Me.Shore_or_BoatTextBox.Location = New System.Drawing.Point(434, 211)
        Me.Shore_or_BoatTextBox.Name = "Shore_or_BoatTextBox"
        Me.Shore_or_BoatTextBox.ReadOnly = True
        Me.Shore_or_BoatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Shore_or_BoatTextBox.TabIndex = 9
        Me.Shore_or_BoatTextBox.TabStop = False
        '
        'BaitComboBox
        '
        Me.BaitComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Bait", True))
        Me.BaitComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaitComboBox.ForeColor = System.Drawing.Color.Blue
        Me.BaitComboBox.FormattingEnabled = True
        Me.BaitComboBox.Location = New System.Drawing.Point(106, 122)
        Me.BaitComboBox.Name = "BaitComboBox"
        Me.BaitComboBox.Size = New System.Drawing.Size(222, 21)
        Me.BaitComboBox.TabIndex = 3
        '
        'StatetidetextTextBox
        '
        Me.StatetidetextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "statetidetext", True))
        Me.StatetidetextTextBox.Location = New System.Drawing.Point(713, 381)
        Me.StatetidetextTextBox.Name = "StatetidetextTextBox"
        Me.StatetidetextTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StatetidetextTextBox.TabIndex = 1
        '
        'Personal_BestComboBox
        '
        Me.Personal_BestComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Personal Best", True))
        Me.Personal_BestComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal_BestComboBox.ForeColor = System.Drawing.Color.Blue
        Me.Personal_BestComboBox.FormattingEnabled = True
        Me.Personal_BestComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.Personal_BestComboBox.Location = New System.Drawing.Point(106, 211)
        Me.Personal_BestComboBox.Name = "Personal_BestComboBox"
        Me.Personal_BestComboBox.Size = New System.Drawing.Size(50, 21)
        Me.Personal_BestComboBox.TabIndex = 5
        '
        'Personal_FirstComboBox
        '
        Me.Personal_FirstComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Personal First", True))
        Me.Personal_FirstComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Personal_FirstComboBox.ForeColor = System.Drawing.Color.Blue
        Me.Personal_FirstComboBox.FormattingEnabled = True
        Me.Personal_FirstComboBox.Items.AddRange(New Object() {"Yes", "No"})
        Me.Personal_FirstComboBox.Location = New System.Drawing.Point(278, 211)
        Me.Personal_FirstComboBox.Name = "Personal_FirstComboBox"
        Me.Personal_FirstComboBox.Size = New System.Drawing.Size(50, 21)
        Me.Personal_FirstComboBox.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(25, 215)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Personal Best:"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(100, 100)
        Me.ToolStripDropDownButton1.Text = "Filettttttttttttttttttttttttttttttttttttttttttttttttttttttttttttt"
        '
        'EditBaitListToolStripMenuItem
        '
        Me.EditBaitListToolStripMenuItem.Name = "EditBaitListToolStripMenuItem"
        Me.EditBaitListToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.EditBaitListToolStripMenuItem.Text = "Edit Bait List"
        '
        'MainTableDataGridView
        '
        Me.MainTableDataGridView.AutoGenerateColumns = False
        Me.MainTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.MainTableDataGridView.DataSource = Me.MainTableBindingSource1
        Me.MainTableDataGridView.Location = New System.Drawing.Point(707, 491)
        Me.MainTableDataGridView.Name = "MainTableDataGridView"
        Me.MainTableDataGridView.Size = New System.Drawing.Size(84, 29)
        Me.MainTableDataGridView.TabIndex = 0
        Me.MainTableDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Records No"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Records No"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Date"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Location"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'MainTableBindingSource1
        '
        Me.MainTableBindingSource1.DataMember = "MainTable"
        Me.MainTableBindingSource1.DataSource = Me.SecurityDataSet1
        '
        'SecurityDataSet1
        '
        Me.SecurityDataSet1.DataSetName = "securityDataSet1"
        Me.SecurityDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserDefine1TextBox
        '
        Me.UserDefine1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "UserDefine1", True))
        Me.UserDefine1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserDefine1TextBox.ForeColor = System.Drawing.Color.Blue
        Me.UserDefine1TextBox.Location = New System.Drawing.Point(114, 578)
        Me.UserDefine1TextBox.Multiline = True
        Me.UserDefine1TextBox.Name = "UserDefine1TextBox"
        Me.UserDefine1TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.UserDefine1TextBox.Size = New System.Drawing.Size(200, 55)
        Me.UserDefine1TextBox.TabIndex = 17
        '
        'UserDefine2TextBox
        '
        Me.UserDefine2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "UserDefine2", True))
        Me.UserDefine2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserDefine2TextBox.ForeColor = System.Drawing.Color.Blue
        Me.UserDefine2TextBox.Location = New System.Drawing.Point(444, 578)
        Me.UserDefine2TextBox.Multiline = True
        Me.UserDefine2TextBox.Name = "UserDefine2TextBox"
        Me.UserDefine2TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.UserDefine2TextBox.Size = New System.Drawing.Size(200, 55)
        Me.UserDefine2TextBox.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(18, 593)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "User Defined 1:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(348, 593)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "User Defined 2:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(202, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "Personal First:"
        '
        'DateTextBox
        '
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Date", True))
        Me.DateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTextBox.ForeColor = System.Drawing.Color.Blue
        Me.DateTextBox.Location = New System.Drawing.Point(308, 42)
        Me.DateTextBox.Name = "DateTextBox"
        Me.DateTextBox.Size = New System.Drawing.Size(141, 20)
        Me.DateTextBox.TabIndex = 0
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(429, 42)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(20, 20)
        Me.DateTimePicker1.TabIndex = 0
        Me.DateTimePicker1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(693, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(321, 62)
        Me.TabControl1.TabIndex = 73
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.FillToolStrip)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(313, 36)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Get All"
        Me.TabPage1.ToolTipText = "Get all records in the database"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FillToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.FillToolStrip.Size = New System.Drawing.Size(305, 28)
        Me.FillToolStrip.TabIndex = 78
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.FillToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Size = New System.Drawing.Size(84, 25)
        Me.FillToolStripButton.Text = "Get All Records"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.PictureBox4)
        Me.TabPage3.Controls.Add(Me.BySpeciesToolStrip)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(313, 36)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "By Species"
        Me.TabPage3.ToolTipText = "Search by species of fish, Example: mack%"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox4.Location = New System.Drawing.Point(297, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 86
        Me.PictureBox4.TabStop = False
        '
        'BySpeciesToolStrip
        '
        Me.BySpeciesToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BySpeciesToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BySpeciesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BySpeciesToolStripButton1, Me.SpeciesToolStripTextBox1})
        Me.BySpeciesToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.BySpeciesToolStrip.Name = "BySpeciesToolStrip"
        Me.BySpeciesToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BySpeciesToolStrip.Size = New System.Drawing.Size(311, 34)
        Me.BySpeciesToolStrip.TabIndex = 85
        Me.BySpeciesToolStrip.Text = "BySpeciesToolStrip"
        '
        'BySpeciesToolStripButton1
        '
        Me.BySpeciesToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BySpeciesToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.BySpeciesToolStripButton1.ForeColor = System.Drawing.Color.BlueViolet
        Me.BySpeciesToolStripButton1.Name = "BySpeciesToolStripButton1"
        Me.BySpeciesToolStripButton1.Size = New System.Drawing.Size(82, 31)
        Me.BySpeciesToolStripButton1.Text = "Get By Species"
        '
        'SpeciesToolStripTextBox1
        '
        Me.SpeciesToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeciesToolStripTextBox1.Name = "SpeciesToolStripTextBox1"
        Me.SpeciesToolStripTextBox1.Size = New System.Drawing.Size(100, 34)
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.By_LocationToolStrip)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(313, 36)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "By Location"
        Me.TabPage2.ToolTipText = "Search by location, example Dart%"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox5.Location = New System.Drawing.Point(297, -1)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 87
        Me.PictureBox5.TabStop = False
        '
        'By_LocationToolStrip
        '
        Me.By_LocationToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_LocationToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_LocationToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_LocationToolStripButton1, Me.LocationToolStripTextBox1})
        Me.By_LocationToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.By_LocationToolStrip.Name = "By_LocationToolStrip"
        Me.By_LocationToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_LocationToolStrip.Size = New System.Drawing.Size(305, 28)
        Me.By_LocationToolStrip.TabIndex = 79
        Me.By_LocationToolStrip.Text = "By_LocationToolStrip"
        '
        'By_LocationToolStripButton1
        '
        Me.By_LocationToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_LocationToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_LocationToolStripButton1.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_LocationToolStripButton1.Name = "By_LocationToolStripButton1"
        Me.By_LocationToolStripButton1.Size = New System.Drawing.Size(86, 25)
        Me.By_LocationToolStripButton1.Text = "Get By Location"
        '
        'LocationToolStripTextBox1
        '
        Me.LocationToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocationToolStripTextBox1.Name = "LocationToolStripTextBox1"
        Me.LocationToolStripTextBox1.Size = New System.Drawing.Size(100, 28)
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.PictureBox10)
        Me.TabPage4.Controls.Add(Me.ByDateToolStrip)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(313, 36)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "By Date"
        Me.TabPage4.ToolTipText = "Search for a specific date, example: 12-03-06"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox10.Location = New System.Drawing.Point(298, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 87
        Me.PictureBox10.TabStop = False
        '
        'ByDateToolStrip
        '
        Me.ByDateToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ByDateToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ByDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByDateToolStripButton1, Me._dateToolStripTextBox2})
        Me.ByDateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ByDateToolStrip.Name = "ByDateToolStrip"
        Me.ByDateToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ByDateToolStrip.Size = New System.Drawing.Size(311, 34)
        Me.ByDateToolStrip.TabIndex = 81
        Me.ByDateToolStrip.Text = "ByDateToolStrip"
        '
        'ByDateToolStripButton1
        '
        Me.ByDateToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByDateToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByDateToolStripButton1.ForeColor = System.Drawing.Color.BlueViolet
        Me.ByDateToolStripButton1.Name = "ByDateToolStripButton1"
        Me.ByDateToolStripButton1.Size = New System.Drawing.Size(69, 31)
        Me.ByDateToolStripButton1.Text = "Get By Date"
        '
        '_dateToolStripTextBox2
        '
        Me._dateToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._dateToolStripTextBox2.Name = "_dateToolStripTextBox2"
        Me._dateToolStripTextBox2.Size = New System.Drawing.Size(100, 34)
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Transparent
        Me.TabPage9.Controls.Add(Me.PictureBox11)
        Me.TabPage9.Controls.Add(Me.FromDateToDateToolStrip)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(313, 36)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "From Date To Date"
        Me.TabPage9.ToolTipText = "Search for all records between specific dates"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox11.Location = New System.Drawing.Point(298, 0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 88
        Me.PictureBox11.TabStop = False
        '
        'FromDateToDateToolStrip
        '
        Me.FromDateToDateToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FromDateToDateToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FromDateToDateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._dateToolStripLabel2, Me._dateToolStripTextBox3, Me.Date1ToolStripLabel1, Me.Date1ToolStripTextBox1, Me.FromDateToDateToolStripButton1})
        Me.FromDateToDateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FromDateToDateToolStrip.Name = "FromDateToDateToolStrip"
        Me.FromDateToDateToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.FromDateToDateToolStrip.Size = New System.Drawing.Size(313, 36)
        Me.FromDateToDateToolStrip.TabIndex = 87
        Me.FromDateToDateToolStrip.Text = "FromDateToDateToolStrip"
        '
        '_dateToolStripLabel2
        '
        Me._dateToolStripLabel2.Name = "_dateToolStripLabel2"
        Me._dateToolStripLabel2.Size = New System.Drawing.Size(65, 33)
        Me._dateToolStripLabel2.Text = "From Date:"
        '
        '_dateToolStripTextBox3
        '
        Me._dateToolStripTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._dateToolStripTextBox3.Name = "_dateToolStripTextBox3"
        Me._dateToolStripTextBox3.Size = New System.Drawing.Size(75, 36)
        '
        'Date1ToolStripLabel1
        '
        Me.Date1ToolStripLabel1.Name = "Date1ToolStripLabel1"
        Me.Date1ToolStripLabel1.Size = New System.Drawing.Size(51, 33)
        Me.Date1ToolStripLabel1.Text = "To Date:"
        '
        'Date1ToolStripTextBox1
        '
        Me.Date1ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Date1ToolStripTextBox1.Name = "Date1ToolStripTextBox1"
        Me.Date1ToolStripTextBox1.Size = New System.Drawing.Size(75, 36)
        '
        'FromDateToDateToolStripButton1
        '
        Me.FromDateToDateToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FromDateToDateToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.FromDateToDateToolStripButton1.ForeColor = System.Drawing.Color.BlueViolet
        Me.FromDateToDateToolStripButton1.Name = "FromDateToDateToolStripButton1"
        Me.FromDateToDateToolStripButton1.Size = New System.Drawing.Size(28, 33)
        Me.FromDateToDateToolStripButton1.Text = "Get"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.ByPersonalBestToolStrip)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(313, 36)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "By Personal Best"
        Me.TabPage5.ToolTipText = "Search for all records that are marked as personal best"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ByPersonalBestToolStrip
        '
        Me.ByPersonalBestToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ByPersonalBestToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ByPersonalBestToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByPersonalBestToolStripButton1})
        Me.ByPersonalBestToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ByPersonalBestToolStrip.Name = "ByPersonalBestToolStrip"
        Me.ByPersonalBestToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ByPersonalBestToolStrip.Size = New System.Drawing.Size(311, 34)
        Me.ByPersonalBestToolStrip.TabIndex = 83
        Me.ByPersonalBestToolStrip.Text = "ByPersonalBestToolStrip"
        '
        'ByPersonalBestToolStripButton1
        '
        Me.ByPersonalBestToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByPersonalBestToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByPersonalBestToolStripButton1.ForeColor = System.Drawing.Color.BlueViolet
        Me.ByPersonalBestToolStripButton1.Name = "ByPersonalBestToolStripButton1"
        Me.ByPersonalBestToolStripButton1.Size = New System.Drawing.Size(111, 31)
        Me.ByPersonalBestToolStripButton1.Text = "Get By Personal Best"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Transparent
        Me.TabPage6.Controls.Add(Me.ByPersonalFirstToolStrip)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(313, 36)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "By Personal First"
        Me.TabPage6.ToolTipText = "Search for all records that are marked as personal firsts"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'ByPersonalFirstToolStrip
        '
        Me.ByPersonalFirstToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ByPersonalFirstToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ByPersonalFirstToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByPersonalFirstToolStripButton1})
        Me.ByPersonalFirstToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ByPersonalFirstToolStrip.Name = "ByPersonalFirstToolStrip"
        Me.ByPersonalFirstToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ByPersonalFirstToolStrip.Size = New System.Drawing.Size(313, 36)
        Me.ByPersonalFirstToolStrip.TabIndex = 84
        Me.ByPersonalFirstToolStrip.Text = "ByPersonalFirstToolStrip"
        '
        'ByPersonalFirstToolStripButton1
        '
        Me.ByPersonalFirstToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByPersonalFirstToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByPersonalFirstToolStripButton1.ForeColor = System.Drawing.Color.BlueViolet
        Me.ByPersonalFirstToolStripButton1.Name = "ByPersonalFirstToolStripButton1"
        Me.ByPersonalFirstToolStripButton1.Size = New System.Drawing.Size(111, 33)
        Me.ByPersonalFirstToolStripButton1.Text = "Get By Personal First"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Transparent
        Me.TabPage7.Controls.Add(Me.PictureBox6)
        Me.TabPage7.Controls.Add(Me.ByBaitToolStrip)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(313, 36)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "By Bait"
        Me.TabPage7.ToolTipText = "Search records by bait used, example: rag%"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox6.Location = New System.Drawing.Point(299, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 87
        Me.PictureBox6.TabStop = False
        '
        'ByBaitToolStrip
        '
        Me.ByBaitToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ByBaitToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ByBaitToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByBaitToolStripButton1, Me.BaitToolStripTextBox1})
        Me.ByBaitToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ByBaitToolStrip.Name = "ByBaitToolStrip"
        Me.ByBaitToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ByBaitToolStrip.Size = New System.Drawing.Size(313, 36)
        Me.ByBaitToolStrip.TabIndex = 80
        Me.ByBaitToolStrip.Text = "ByBaitToolStrip"
        '
        'ByBaitToolStripButton1
        '
        Me.ByBaitToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByBaitToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByBaitToolStripButton1.ForeColor = System.Drawing.Color.BlueViolet
        Me.ByBaitToolStripButton1.Name = "ByBaitToolStripButton1"
        Me.ByBaitToolStripButton1.Size = New System.Drawing.Size(64, 33)
        Me.ByBaitToolStripButton1.Text = "Get By Bait"
        '
        'BaitToolStripTextBox1
        '
        Me.BaitToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaitToolStripTextBox1.Name = "BaitToolStripTextBox1"
        Me.BaitToolStripTextBox1.Size = New System.Drawing.Size(100, 36)
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Transparent
        Me.TabPage8.Controls.Add(Me.PictureBox7)
        Me.TabPage8.Controls.Add(Me.ByNotesToolStrip)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(313, 36)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "By Notes"
        Me.TabPage8.ToolTipText = "Search record notes for a particular word or sentence, example: %breaking waves%"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox7.Location = New System.Drawing.Point(299, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 87
        Me.PictureBox7.TabStop = False
        '
        'ByNotesToolStrip
        '
        Me.ByNotesToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ByNotesToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ByNotesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByNotesToolStripButton1, Me.NotesToolStripTextBox1})
        Me.ByNotesToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ByNotesToolStrip.Name = "ByNotesToolStrip"
        Me.ByNotesToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ByNotesToolStrip.Size = New System.Drawing.Size(313, 36)
        Me.ByNotesToolStrip.TabIndex = 82
        Me.ByNotesToolStrip.Text = "ByNotesToolStrip"
        '
        'ByNotesToolStripButton1
        '
        Me.ByNotesToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByNotesToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByNotesToolStripButton1.ForeColor = System.Drawing.Color.BlueViolet
        Me.ByNotesToolStripButton1.Name = "ByNotesToolStripButton1"
        Me.ByNotesToolStripButton1.Size = New System.Drawing.Size(74, 33)
        Me.ByNotesToolStripButton1.Text = "Get By Notes"
        '
        'NotesToolStripTextBox1
        '
        Me.NotesToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesToolStripTextBox1.Name = "NotesToolStripTextBox1"
        Me.NotesToolStripTextBox1.Size = New System.Drawing.Size(200, 36)
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Transparent
        Me.TabPage10.Controls.Add(Me.ByStateTideToolStrip1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(313, 36)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "By State of Tide"
        Me.TabPage10.ToolTipText = "Search records by a specific state of tide"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'ByStateTideToolStrip1
        '
        Me.ByStateTideToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ByStateTideToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ByStateTideToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ByStateTideToolStripButton1, Me.StatetidetextToolStripTextBox1})
        Me.ByStateTideToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ByStateTideToolStrip1.Name = "ByStateTideToolStrip1"
        Me.ByStateTideToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ByStateTideToolStrip1.Size = New System.Drawing.Size(307, 30)
        Me.ByStateTideToolStrip1.TabIndex = 86
        Me.ByStateTideToolStrip1.Text = "ByStateTideToolStrip1"
        '
        'ByStateTideToolStripButton1
        '
        Me.ByStateTideToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByStateTideToolStripButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByStateTideToolStripButton1.ForeColor = System.Drawing.Color.BlueViolet
        Me.ByStateTideToolStripButton1.Name = "ByStateTideToolStripButton1"
        Me.ByStateTideToolStripButton1.Size = New System.Drawing.Size(108, 27)
        Me.ByStateTideToolStripButton1.Text = "Get By State of Tide"
        '
        'StatetidetextToolStripTextBox1
        '
        Me.StatetidetextToolStripTextBox1.Items.AddRange(New Object() {"High Tide", "", "0.30: Hrs After High Tide", "1.00: Hrs After High Tide", "1.30: Hrs After High Tide", "2.00: Hrs After High Tide", "2.30: Hrs After High Tide", "3.00: Hrs After High Tide", "3.30: Hrs After High Tide", "4.00: Hrs After High Tide", "4.30: Hrs After High Tide", "5.00: Hrs After High Tide", "5.30: Hrs After High Tide", "", "Low Tide", "", "0.30: Hrs Before High Tide", "1.00: Hrs Before High Tide", "1.30: Hrs Before High Tide", "2.00: Hrs Before High Tide", "2.30: Hrs Before High Tide", "3.00: Hrs Before High Tide", "3.30: Hrs Before High Tide", "4.00: Hrs Before High Tide", "4.30: Hrs Before High Tide", "5.00: Hrs Before High Tide", "5.30: Hrs Before High Tide"})
        Me.StatetidetextToolStripTextBox1.Name = "StatetidetextToolStripTextBox1"
        Me.StatetidetextToolStripTextBox1.Size = New System.Drawing.Size(150, 30)
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.PictureBox8)
        Me.TabPage11.Controls.Add(Me.By_User_Define_1ToolStrip)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(313, 36)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "By User Defined 1"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox8.Location = New System.Drawing.Point(298, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 87
        Me.PictureBox8.TabStop = False
        '
        'By_User_Define_1ToolStrip
        '
        Me.By_User_Define_1ToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_User_Define_1ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_User_Define_1ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_User_Define_1ToolStripButton, Me.Userdefine1ToolStripTextBox})
        Me.By_User_Define_1ToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.By_User_Define_1ToolStrip.Name = "By_User_Define_1ToolStrip"
        Me.By_User_Define_1ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_User_Define_1ToolStrip.Size = New System.Drawing.Size(307, 30)
        Me.By_User_Define_1ToolStrip.TabIndex = 85
        Me.By_User_Define_1ToolStrip.Text = "By_User_Define_1ToolStrip"
        '
        'By_User_Define_1ToolStripButton
        '
        Me.By_User_Define_1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_User_Define_1ToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.By_User_Define_1ToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_User_Define_1ToolStripButton.Name = "By_User_Define_1ToolStripButton"
        Me.By_User_Define_1ToolStripButton.Size = New System.Drawing.Size(91, 27)
        Me.By_User_Define_1ToolStripButton.Text = "By User Define 1"
        '
        'Userdefine1ToolStripTextBox
        '
        Me.Userdefine1ToolStripTextBox.Name = "Userdefine1ToolStripTextBox"
        Me.Userdefine1ToolStripTextBox.Size = New System.Drawing.Size(150, 30)
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.PictureBox9)
        Me.TabPage12.Controls.Add(Me.By_user_Define_2ToolStrip)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(313, 36)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "By User Defined 2"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox9.Location = New System.Drawing.Point(298, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 87
        Me.PictureBox9.TabStop = False
        '
        'By_user_Define_2ToolStrip
        '
        Me.By_user_Define_2ToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_user_Define_2ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_user_Define_2ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_user_Define_2ToolStripButton, Me.UserDefine2ToolStripTextBox})
        Me.By_user_Define_2ToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.By_user_Define_2ToolStrip.Name = "By_user_Define_2ToolStrip"
        Me.By_user_Define_2ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_user_Define_2ToolStrip.Size = New System.Drawing.Size(307, 30)
        Me.By_user_Define_2ToolStrip.TabIndex = 86
        Me.By_user_Define_2ToolStrip.Text = "By_user_Define_2ToolStrip"
        '
        'By_user_Define_2ToolStripButton
        '
        Me.By_user_Define_2ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_user_Define_2ToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.By_user_Define_2ToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_user_Define_2ToolStripButton.Name = "By_user_Define_2ToolStripButton"
        Me.By_user_Define_2ToolStripButton.Size = New System.Drawing.Size(91, 27)
        Me.By_user_Define_2ToolStripButton.Text = "By User Define 2"
        '
        'UserDefine2ToolStripTextBox
        '
        Me.UserDefine2ToolStripTextBox.Name = "UserDefine2ToolStripTextBox"
        Me.UserDefine2ToolStripTextBox.Size = New System.Drawing.Size(150, 30)
        '
        'Get_All_RecordsToolStripButton
        '
        Me.Get_All_RecordsToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Get_All_RecordsToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.Get_All_RecordsToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Get_All_RecordsToolStripButton.Name = "Get_All_RecordsToolStripButton"
        Me.Get_All_RecordsToolStripButton.Size = New System.Drawing.Size(84, 22)
        Me.Get_All_RecordsToolStripButton.Text = "Get All Records"
        '
        'BySpeciesToolStripButton
        '
        Me.BySpeciesToolStripButton.BackColor = System.Drawing.Color.DarkRed
        Me.BySpeciesToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BySpeciesToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.BySpeciesToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.BySpeciesToolStripButton.Name = "BySpeciesToolStripButton"
        Me.BySpeciesToolStripButton.Size = New System.Drawing.Size(62, 22)
        Me.BySpeciesToolStripButton.Text = "By Species"
        '
        'SpeciesToolStripTextBox
        '
        Me.SpeciesToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeciesToolStripTextBox.Name = "SpeciesToolStripTextBox"
        Me.SpeciesToolStripTextBox.Size = New System.Drawing.Size(150, 23)
        '
        'By_LocationToolStripButton
        '
        Me.By_LocationToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_LocationToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_LocationToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.By_LocationToolStripButton.Name = "By_LocationToolStripButton"
        Me.By_LocationToolStripButton.Size = New System.Drawing.Size(66, 22)
        Me.By_LocationToolStripButton.Text = "By Location"
        '
        'LocationToolStripTextBox
        '
        Me.LocationToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocationToolStripTextBox.Name = "LocationToolStripTextBox"
        Me.LocationToolStripTextBox.Size = New System.Drawing.Size(150, 23)
        '
        'ByDateToolStripButton
        '
        Me.ByDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByDateToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByDateToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ByDateToolStripButton.Name = "ByDateToolStripButton"
        Me.ByDateToolStripButton.Size = New System.Drawing.Size(49, 22)
        Me.ByDateToolStripButton.Text = "By Date"
        '
        '_dateToolStripTextBox
        '
        Me._dateToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._dateToolStripTextBox.Name = "_dateToolStripTextBox"
        Me._dateToolStripTextBox.Size = New System.Drawing.Size(100, 23)
        '
        '_dateToolStripLabel1
        '
        Me._dateToolStripLabel1.Name = "_dateToolStripLabel1"
        Me._dateToolStripLabel1.Size = New System.Drawing.Size(61, 22)
        Me._dateToolStripLabel1.Text = "From Date:"
        '
        '_dateToolStripTextBox1
        '
        Me._dateToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._dateToolStripTextBox1.Name = "_dateToolStripTextBox1"
        Me._dateToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        '
        'Date1ToolStripLabel
        '
        Me.Date1ToolStripLabel.Name = "Date1ToolStripLabel"
        Me.Date1ToolStripLabel.Size = New System.Drawing.Size(49, 22)
        Me.Date1ToolStripLabel.Text = "To Date:"
        '
        'Date1ToolStripTextBox
        '
        Me.Date1ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Date1ToolStripTextBox.Name = "Date1ToolStripTextBox"
        Me.Date1ToolStripTextBox.Size = New System.Drawing.Size(50, 23)
        '
        'FromDateToDateToolStripButton
        '
        Me.FromDateToDateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FromDateToDateToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.FromDateToDateToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.FromDateToDateToolStripButton.Name = "FromDateToDateToolStripButton"
        Me.FromDateToDateToolStripButton.Size = New System.Drawing.Size(58, 22)
        Me.FromDateToDateToolStripButton.Text = "Click Here"
        '
        'ByPersonalBestToolStripButton
        '
        Me.ByPersonalBestToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByPersonalBestToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByPersonalBestToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ByPersonalBestToolStripButton.Name = "ByPersonalBestToolStripButton"
        Me.ByPersonalBestToolStripButton.Size = New System.Drawing.Size(91, 22)
        Me.ByPersonalBestToolStripButton.Text = "By Personal Best"
        '
        'ByPersonalFirstToolStripButton
        '
        Me.ByPersonalFirstToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByPersonalFirstToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByPersonalFirstToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ByPersonalFirstToolStripButton.Name = "ByPersonalFirstToolStripButton"
        Me.ByPersonalFirstToolStripButton.Size = New System.Drawing.Size(91, 22)
        Me.ByPersonalFirstToolStripButton.Text = "By Personal First"
        '
        'ByBaitToolStripButton
        '
        Me.ByBaitToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByBaitToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByBaitToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ByBaitToolStripButton.Name = "ByBaitToolStripButton"
        Me.ByBaitToolStripButton.Size = New System.Drawing.Size(44, 22)
        Me.ByBaitToolStripButton.Text = "By Bait"
        '
        'BaitToolStripTextBox
        '
        Me.BaitToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaitToolStripTextBox.Name = "BaitToolStripTextBox"
        Me.BaitToolStripTextBox.Size = New System.Drawing.Size(150, 23)
        '
        'ByNotesToolStripButton
        '
        Me.ByNotesToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByNotesToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByNotesToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ByNotesToolStripButton.Name = "ByNotesToolStripButton"
        Me.ByNotesToolStripButton.Size = New System.Drawing.Size(54, 22)
        Me.ByNotesToolStripButton.Text = "By Notes"
        '
        'NotesToolStripTextBox
        '
        Me.NotesToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesToolStripTextBox.Name = "NotesToolStripTextBox"
        Me.NotesToolStripTextBox.Size = New System.Drawing.Size(200, 23)
        '
        'ByStateTideToolStripButton
        '
        Me.ByStateTideToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByStateTideToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByStateTideToolStripButton.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ByStateTideToolStripButton.Name = "ByStateTideToolStripButton"
        Me.ByStateTideToolStripButton.Size = New System.Drawing.Size(75, 22)
        Me.ByStateTideToolStripButton.Text = "By State Tide"
        '
        'StatetidetextToolStripTextBox
        '
        Me.StatetidetextToolStripTextBox.Items.AddRange(New Object() {"High Tide", "", "0.30: Hrs After High Tide", "1.00: Hrs After High Tide", "1.30: Hrs After High Tide", "2.00: Hrs After High Tide", "2.30: Hrs After High Tide", "3.00: Hrs After High Tide", "3.30: Hrs After High Tide", "4.00: Hrs After High Tide", "4.30: Hrs After High Tide", "5.00: Hrs After High Tide", "5.30: Hrs After High Tide", "", "Low Tide", "", "0.30: Hrs Before High Tide", "1.00: Hrs Before High Tide", "1.30: Hrs Before High Tide", "2.00: Hrs Before High Tide", "2.30: Hrs Before High Tide", "3.00: Hrs Before High Tide", "3.30: Hrs Before High Tide", "4.00: Hrs Before High Tide", "4.30: Hrs Before High Tide", "5.00: Hrs Before High Tide", "5.30: Hrs Before High Tide"})
        Me.StatetidetextToolStripTextBox.Name = "StatetidetextToolStripTextBox"
        Me.StatetidetextToolStripTextBox.Size = New System.Drawing.Size(155, 23)
        '
        'StatetidetextComboBox
        '
        Me.StatetidetextComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "statetidetext", True))
        Me.StatetidetextComboBox.ForeColor = System.Drawing.Color.Blue
        Me.StatetidetextComboBox.FormattingEnabled = True
        Me.StatetidetextComboBox.Items.AddRange(New Object() {"High Tide", "", "0.30: Hrs After High Tide", "1.00: Hrs After High Tide", "1.30: Hrs After High Tide", "2.00: Hrs After High Tide", "2.30: Hrs After High Tide", "3.00: Hrs After High Tide", "3.30: Hrs After High Tide", "4.00: Hrs After High Tide", "4.30: Hrs After High Tide", "5.00: Hrs After High Tide", "5.30: Hrs After High Tide", "", "Low Tide", "", "0.30: Hrs Before High Tide", "1.00: Hrs Before High Tide", "1.30: Hrs Before High Tide", "2.00: Hrs Before High Tide", "2.30: Hrs Before High Tide", "3.00: Hrs Before High Tide", "3.30: Hrs Before High Tide", "4.00: Hrs Before High Tide", "4.30: Hrs Before High Tide", "5.00: Hrs Before High Tide", "5.30: Hrs Before High Tide"})
        Me.StatetidetextComboBox.Location = New System.Drawing.Point(379, 290)
        Me.StatetidetextComboBox.Name = "StatetidetextComboBox"
        Me.StatetidetextComboBox.Size = New System.Drawing.Size(155, 21)
        Me.StatetidetextComboBox.TabIndex = 8
        '
        'Weight_lbNumericUpDown
        '
        Me.Weight_lbNumericUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.Weight_lbNumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Weight_lbNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MainTableBindingSource, "Weight lb", True))
        Me.Weight_lbNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Weight_lbNumericUpDown.ForeColor = System.Drawing.Color.Blue
        Me.Weight_lbNumericUpDown.Location = New System.Drawing.Point(408, 84)
        Me.Weight_lbNumericUpDown.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Weight_lbNumericUpDown.Name = "Weight_lbNumericUpDown"
        Me.Weight_lbNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Weight_lbNumericUpDown.Size = New System.Drawing.Size(41, 17)
        Me.Weight_lbNumericUpDown.TabIndex = 1
        '
        'Weight_ozNumericUpDown
        '
        Me.Weight_ozNumericUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.Weight_ozNumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Weight_ozNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MainTableBindingSource, "Weight oz", True))
        Me.Weight_ozNumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Weight_ozNumericUpDown.ForeColor = System.Drawing.Color.Blue
        Me.Weight_ozNumericUpDown.Location = New System.Drawing.Point(470, 84)
        Me.Weight_ozNumericUpDown.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Weight_ozNumericUpDown.Name = "Weight_ozNumericUpDown"
        Me.Weight_ozNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Weight_ozNumericUpDown.Size = New System.Drawing.Size(36, 17)
        Me.Weight_ozNumericUpDown.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(449, 84)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "lb"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(506, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 17)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "oz"
        '
        'Weight_lb_ozTextBox
        '
        Me.Weight_lb_ozTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MainTableBindingSource, "Weight lb+oz", True))
        Me.Weight_lb_ozTextBox.ForeColor = System.Drawing.Color.Blue
        Me.Weight_lb_ozTextBox.Location = New System.Drawing.Point(406, 82)
        Me.Weight_lb_ozTextBox.Name = "Weight_lb_ozTextBox"
        Me.Weight_lb_ozTextBox.Size = New System.Drawing.Size(128, 20)
        Me.Weight_lb_ozTextBox.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(363, 214)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 13)
        Me.Label9.TabIndex = 76
        Me.Label9.Text = "Shore/Boat:"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem1.Text = "Fish Database"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem2.Text = "Location Database"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem3.Text = "List View"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(926, 660)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 12)
        Me.Label10.TabIndex = 79
        Me.Label10.Text = "Get Image on the Web"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox5.Location = New System.Drawing.Point(268, 34)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(12, 11)
        Me.CheckBox5.TabIndex = 81
        Me.CheckBox5.TabStop = False
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'MainTableTableAdapter1
        '
        Me.MainTableTableAdapter1.ClearBeforeFill = True
        '
        'MainTableTableAdapter
        '
        Me.MainTableTableAdapter.ClearBeforeFill = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape6, Me.RectangleShape5, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1042, 692)
        Me.ShapeContainer1.TabIndex = 85
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape6.Location = New System.Drawing.Point(693, 94)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(317, 209)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape5.Location = New System.Drawing.Point(4, 564)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(684, 71)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape4.Location = New System.Drawing.Point(3, 477)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(685, 68)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape3.Location = New System.Drawing.Point(3, 342)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(685, 114)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape2.Location = New System.Drawing.Point(4, 265)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(684, 62)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.Location = New System.Drawing.Point(3, 78)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(683, 167)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.cod50x100
        Me.PictureBox3.Location = New System.Drawing.Point(116, 32)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(108, 41)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 84
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo1verysmallgrey
        Me.PictureBox1.Location = New System.Drawing.Point(3, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 46)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 83
        Me.PictureBox1.TabStop = False
        '
        'Button12
        '
        Me.Button12.AutoSize = True
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button12.Location = New System.Drawing.Point(242, 32)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(24, 21)
        Me.Button12.TabIndex = 80
        Me.Button12.TabStop = False
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackgroundImage = My.Resources.Resources.Download_Gray
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button11.Location = New System.Drawing.Point(950, 636)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(47, 24)
        Me.Button11.TabIndex = 78
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.BackgroundImage = My.Resources.Resources.Printers_and_Faxes_32
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button10.Location = New System.Drawing.Point(655, 38)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(32, 32)
        Me.Button10.TabIndex = 77
        Me.Button10.TabStop = False
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Image_2PictureBox
        '
        Me.Image_2PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image_2PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.MainTableBindingSource, "Image 2", True))
        Me.Image_2PictureBox.Location = New System.Drawing.Point(880, 164)
        Me.Image_2PictureBox.Name = "Image_2PictureBox"
        Me.Image_2PictureBox.Size = New System.Drawing.Size(105, 75)
        Me.Image_2PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Image_2PictureBox.TabIndex = 1
        Me.Image_2PictureBox.TabStop = False
        '
        'Image_1PictureBox
        '
        Me.Image_1PictureBox.BackColor = System.Drawing.SystemColors.Window
        Me.Image_1PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image_1PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.MainTableBindingSource, "Image 1", True))
        Me.Image_1PictureBox.Location = New System.Drawing.Point(694, 311)
        Me.Image_1PictureBox.Name = "Image_1PictureBox"
        Me.Image_1PictureBox.Size = New System.Drawing.Size(317, 319)
        Me.Image_1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Image_1PictureBox.TabIndex = 32
        Me.Image_1PictureBox.TabStop = False
        '
        'Button9
        '
        Me.Button9.AutoSize = True
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button9.Location = New System.Drawing.Point(12, 348)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(24, 21)
        Me.Button9.TabIndex = 61
        Me.Button9.TabStop = False
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.AutoSize = True
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button8.Location = New System.Drawing.Point(13, 275)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(24, 21)
        Me.Button8.TabIndex = 60
        Me.Button8.TabStop = False
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.AutoSize = True
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.Location = New System.Drawing.Point(12, 122)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 21)
        Me.Button6.TabIndex = 59
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.AutoSize = True
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.Location = New System.Drawing.Point(12, 186)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 21)
        Me.Button7.TabIndex = 57
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.Location = New System.Drawing.Point(803, 636)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 25)
        Me.Button5.TabIndex = 54
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.Location = New System.Drawing.Point(871, 636)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(28, 25)
        Me.Button4.TabIndex = 53
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Location = New System.Drawing.Point(837, 636)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 25)
        Me.Button3.TabIndex = 23
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.bass50x100
        Me.PictureBox2.Location = New System.Drawing.Point(494, 32)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(108, 41)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 49
        Me.PictureBox2.TabStop = False
        '
        'GettingStartedTutorialToolStripMenuItem
        '
        Me.GettingStartedTutorialToolStripMenuItem.Name = "GettingStartedTutorialToolStripMenuItem"
        Me.GettingStartedTutorialToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GettingStartedTutorialToolStripMenuItem.Text = "Getting Started Tutorial"
        '
        'Records_NoLabel
        '
        Records_NoLabel.AutoSize = True
        Records_NoLabel.Location = New System.Drawing.Point(891, 6)
        Records_NoLabel.Name = "Records_NoLabel"
        Records_NoLabel.Size = New System.Drawing.Size(53, 13)
        Records_NoLabel.TabIndex = 1
        Records_NoLabel.Text = "Index No:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.BackColor = System.Drawing.Color.Transparent
        DateLabel.Location = New System.Drawing.Point(275, 45)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(33, 13)
        DateLabel.TabIndex = 4
        DateLabel.Text = "Date:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.BackColor = System.Drawing.Color.Transparent
        LocationLabel.Location = New System.Drawing.Point(51, 158)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 5
        LocationLabel.Text = "Location:"
        '
        'SpeciesLabel
        '
        SpeciesLabel.AutoSize = True
        SpeciesLabel.BackColor = System.Drawing.Color.Transparent
        SpeciesLabel.Location = New System.Drawing.Point(54, 86)
        SpeciesLabel.Name = "SpeciesLabel"
        SpeciesLabel.Size = New System.Drawing.Size(48, 13)
        SpeciesLabel.TabIndex = 22
        SpeciesLabel.Text = "Species:"
        '
        'State_Of_TideLabel
        '
        State_Of_TideLabel.AutoSize = True
        State_Of_TideLabel.BackColor = System.Drawing.Color.Transparent
        State_Of_TideLabel.Location = New System.Drawing.Point(275, 288)
        State_Of_TideLabel.Name = "State_Of_TideLabel"
        State_Of_TideLabel.Size = New System.Drawing.Size(98, 26)
        State_Of_TideLabel.TabIndex = 9
        State_Of_TideLabel.Text = "State Of Tide" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When Fish Caught:"
        '
        'Others_PresentLabel
        '
        Others_PresentLabel.AutoSize = True
        Others_PresentLabel.BackColor = System.Drawing.Color.Transparent
        Others_PresentLabel.Location = New System.Drawing.Point(329, 125)
        Others_PresentLabel.Name = "Others_PresentLabel"
        Others_PresentLabel.Size = New System.Drawing.Size(80, 13)
        Others_PresentLabel.TabIndex = 19
        Others_PresentLabel.Text = "Others Present:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.BackColor = System.Drawing.Color.Transparent
        NotesLabel.Location = New System.Drawing.Point(7, 491)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(38, 13)
        NotesLabel.TabIndex = 21
        NotesLabel.Text = "Notes:"
        '
        'BaitLabel
        '
        BaitLabel.AutoSize = True
        BaitLabel.BackColor = System.Drawing.Color.Transparent
        BaitLabel.Location = New System.Drawing.Point(49, 125)
        BaitLabel.Name = "BaitLabel"
        BaitLabel.Size = New System.Drawing.Size(54, 13)
        BaitLabel.TabIndex = 35
        BaitLabel.Text = "Bait/Lure:"
        '
        'HabitatLabel
        '
        HabitatLabel.AutoSize = True
        HabitatLabel.Location = New System.Drawing.Point(740, 111)
        HabitatLabel.Name = "HabitatLabel"
        HabitatLabel.Size = New System.Drawing.Size(44, 13)
        HabitatLabel.TabIndex = 0
        HabitatLabel.Text = "Habitat:"
        '
        'Preferred_FoodLabel
        '
        Preferred_FoodLabel.AutoSize = True
        Preferred_FoodLabel.Location = New System.Drawing.Point(704, 138)
        Preferred_FoodLabel.Name = "Preferred_FoodLabel"
        Preferred_FoodLabel.Size = New System.Drawing.Size(80, 13)
        Preferred_FoodLabel.TabIndex = 2
        Preferred_FoodLabel.Text = "Preferred Food:"
        '
        'Shore_Caught_RecordLabel
        '
        Shore_Caught_RecordLabel.AutoSize = True
        Shore_Caught_RecordLabel.Location = New System.Drawing.Point(708, 173)
        Shore_Caught_RecordLabel.Name = "Shore_Caught_RecordLabel"
        Shore_Caught_RecordLabel.Size = New System.Drawing.Size(76, 13)
        Shore_Caught_RecordLabel.TabIndex = 4
        Shore_Caught_RecordLabel.Text = "Shore Record:"
        AddHandler Shore_Caught_RecordLabel.Click, AddressOf Me.Shore_Caught_RecordLabel_Click
        '
        'Boat_Caught_RecordLabel
        '
        Boat_Caught_RecordLabel.AutoSize = True
        Boat_Caught_RecordLabel.Location = New System.Drawing.Point(714, 210)
        Boat_Caught_RecordLabel.Name = "Boat_Caught_RecordLabel"
        Boat_Caught_RecordLabel.Size = New System.Drawing.Size(70, 13)
        Boat_Caught_RecordLabel.TabIndex = 6
        Boat_Caught_RecordLabel.Text = "Boat Record:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(721, 245)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 0
        DescriptionLabel.Text = "Description:"
        '
        'Height_TideLabel
        '
        Height_TideLabel.AutoSize = True
        Height_TideLabel.BackColor = System.Drawing.Color.Transparent
        Height_TideLabel.Location = New System.Drawing.Point(52, 293)
        Height_TideLabel.Name = "Height_TideLabel"
        Height_TideLabel.Size = New System.Drawing.Size(94, 13)
        Height_TideLabel.TabIndex = 0
        Height_TideLabel.Text = "Height Tide (Mtrs):"
        '
        'Barometric_ReadingLabel
        '
        Barometric_ReadingLabel.AutoSize = True
        Barometric_ReadingLabel.BackColor = System.Drawing.Color.Transparent
        Barometric_ReadingLabel.Location = New System.Drawing.Point(281, 415)
        Barometric_ReadingLabel.Name = "Barometric_ReadingLabel"
        Barometric_ReadingLabel.Size = New System.Drawing.Size(74, 13)
        Barometric_ReadingLabel.TabIndex = 6
        Barometric_ReadingLabel.Text = "Pressure (mb):"
        '
        'General_Weather_ConditionsLabel
        '
        General_Weather_ConditionsLabel.AutoSize = True
        General_Weather_ConditionsLabel.BackColor = System.Drawing.Color.Transparent
        General_Weather_ConditionsLabel.Location = New System.Drawing.Point(405, 415)
        General_Weather_ConditionsLabel.Name = "General_Weather_ConditionsLabel"
        General_Weather_ConditionsLabel.Size = New System.Drawing.Size(143, 13)
        General_Weather_ConditionsLabel.TabIndex = 8
        General_Weather_ConditionsLabel.Text = "General Weather Conditions:"
        '
        'Wind_speedLabel
        '
        Wind_speedLabel.AutoSize = True
        Wind_speedLabel.BackColor = System.Drawing.Color.Transparent
        Wind_speedLabel.Location = New System.Drawing.Point(9, 372)
        Wind_speedLabel.Name = "Wind_speedLabel"
        Wind_speedLabel.Size = New System.Drawing.Size(67, 26)
        Wind_speedLabel.TabIndex = 9
        Wind_speedLabel.Text = "Wind speed:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  (Beaufort)"
        '
        'Wind_DirectionLabel
        '
        Wind_DirectionLabel.AutoSize = True
        Wind_DirectionLabel.BackColor = System.Drawing.Color.Transparent
        Wind_DirectionLabel.Location = New System.Drawing.Point(179, 375)
        Wind_DirectionLabel.Name = "Wind_DirectionLabel"
        Wind_DirectionLabel.Size = New System.Drawing.Size(80, 13)
        Wind_DirectionLabel.TabIndex = 10
        Wind_DirectionLabel.Text = "Wind Direction:"
        '
        'Sea_StateLabel1
        '
        Sea_StateLabel1.AutoSize = True
        Sea_StateLabel1.BackColor = System.Drawing.Color.Transparent
        Sea_StateLabel1.Location = New System.Drawing.Point(323, 375)
        Sea_StateLabel1.Name = "Sea_StateLabel1"
        Sea_StateLabel1.Size = New System.Drawing.Size(57, 13)
        Sea_StateLabel1.TabIndex = 0
        Sea_StateLabel1.Text = "Sea State:"
        '
        'Air_TempLabel
        '
        Air_TempLabel.AutoSize = True
        Air_TempLabel.BackColor = System.Drawing.Color.Transparent
        Air_TempLabel.Location = New System.Drawing.Point(9, 415)
        Air_TempLabel.Name = "Air_TempLabel"
        Air_TempLabel.Size = New System.Drawing.Size(69, 13)
        Air_TempLabel.TabIndex = 0
        Air_TempLabel.Text = "Air Temp(°C):"
        '
        'Water_TempLabel
        '
        Water_TempLabel.AutoSize = True
        Water_TempLabel.BackColor = System.Drawing.Color.Transparent
        Water_TempLabel.Location = New System.Drawing.Point(137, 415)
        Water_TempLabel.Name = "Water_TempLabel"
        Water_TempLabel.Size = New System.Drawing.Size(86, 13)
        Water_TempLabel.TabIndex = 0
        Water_TempLabel.Text = "Water Temp(°C):"
        '
        'Weight_lbLabel
        '
        Weight_lbLabel.AutoSize = True
        Weight_lbLabel.Location = New System.Drawing.Point(351, 85)
        Weight_lbLabel.Name = "Weight_lbLabel"
        Weight_lbLabel.Size = New System.Drawing.Size(44, 13)
        Weight_lbLabel.TabIndex = 0
        Weight_lbLabel.Text = "Weight:"
        '
        'FrmDiary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1042, 692)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Image_2PictureBox)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Weight_ozNumericUpDown)
        Me.Controls.Add(Weight_lbLabel)
        Me.Controls.Add(Me.Weight_lbNumericUpDown)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatetidetextComboBox)
        Me.Controls.Add(Me.Image_1PictureBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DateTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.UserDefine2TextBox)
        Me.Controls.Add(Me.UserDefine1TextBox)
        Me.Controls.Add(Me.MainTableDataGridView)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Personal_FirstComboBox)
        Me.Controls.Add(Me.Personal_BestComboBox)
        Me.Controls.Add(Me.BaitComboBox)
        Me.Controls.Add(Me.Shore_or_BoatTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(HabitatLabel)
        Me.Controls.Add(Water_TempLabel)
        Me.Controls.Add(Me.Water_TempComboBox)
        Me.Controls.Add(Air_TempLabel)
        Me.Controls.Add(Me.Air_TempComboBox)
        Me.Controls.Add(Sea_StateLabel1)
        Me.Controls.Add(Me.Sea_StateComboBox)
        Me.Controls.Add(Wind_DirectionLabel)
        Me.Controls.Add(Me.Wind_DirectionComboBox)
        Me.Controls.Add(Wind_speedLabel)
        Me.Controls.Add(Me.Wind_speedComboBox)
        Me.Controls.Add(General_Weather_ConditionsLabel)
        Me.Controls.Add(Me.General_Weather_ConditionsTextBox)
        Me.Controls.Add(Barometric_ReadingLabel)
        Me.Controls.Add(Me.Barometric_ReadingTextBox)
        Me.Controls.Add(Height_TideLabel)
        Me.Controls.Add(Me.Height_TideComboBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Boat_Caught_RecordLabel)
        Me.Controls.Add(Me.Boat_Caught_RecordTextBox)
        Me.Controls.Add(Shore_Caught_RecordLabel)
        Me.Controls.Add(Me.Shore_Caught_RecordTextBox)
        Me.Controls.Add(Preferred_FoodLabel)
        Me.Controls.Add(Me.Preferred_FoodTextBox)
        Me.Controls.Add(Me.HabitatTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Records_NoLabel)
        Me.Controls.Add(Me.Records_NoTextBox)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(LocationLabel)
        Me.Controls.Add(Me.LocationTextBox)
        Me.Controls.Add(SpeciesLabel)
        Me.Controls.Add(Me.SpeciesTextBox)
        Me.Controls.Add(State_Of_TideLabel)
        Me.Controls.Add(Others_PresentLabel)
        Me.Controls.Add(Me.Others_PresentTextBox)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(BaitLabel)
        Me.Controls.Add(Me.MainTableBindingNavigator)
        Me.Controls.Add(Me.LocationRecNoTextBox)
        Me.Controls.Add(Me.Weight_lb_ozTextBox)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmDiary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anglers Diary; Home Page"
        CType(Me.MainTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTableBindingNavigator.ResumeLayout(False)
        Me.MainTableBindingNavigator.PerformLayout()
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnglersDiaryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTableBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SecurityDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BySpeciesToolStrip.ResumeLayout(False)
        Me.BySpeciesToolStrip.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_LocationToolStrip.ResumeLayout(False)
        Me.By_LocationToolStrip.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ByDateToolStrip.ResumeLayout(False)
        Me.ByDateToolStrip.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FromDateToDateToolStrip.ResumeLayout(False)
        Me.FromDateToDateToolStrip.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ByPersonalBestToolStrip.ResumeLayout(False)
        Me.ByPersonalBestToolStrip.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ByPersonalFirstToolStrip.ResumeLayout(False)
        Me.ByPersonalFirstToolStrip.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ByBaitToolStrip.ResumeLayout(False)
        Me.ByBaitToolStrip.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ByNotesToolStrip.ResumeLayout(False)
        Me.ByNotesToolStrip.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.ByStateTideToolStrip1.ResumeLayout(False)
        Me.ByStateTideToolStrip1.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_User_Define_1ToolStrip.ResumeLayout(False)
        Me.By_User_Define_1ToolStrip.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_user_Define_2ToolStrip.ResumeLayout(False)
        Me.By_user_Define_2ToolStrip.PerformLayout()
        CType(Me.Weight_lbNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Weight_ozNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image_2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image_1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
