<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmListView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmListView))
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MainTableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.MainTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListViewDataSet = New Sea_Angling_Tick_List.ListViewDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MainTableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.MainTableDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.By_User_Define2ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_User_Define2ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.UserDefine2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.By_User_Define1ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_User_Define1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Userdefine1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.By_State_TideToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_State_TideToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.StatetideToolStripTextBox = New System.Windows.Forms.ToolStripComboBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.By_NotesToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_NotesToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.NotesToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.By_BaitToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_BaitToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BaitToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.By_Personal_FirstToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_Personal_FirstToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.By_Personal_BestToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_Personal_BestToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.From_Date_To_DateToolStrip = New System.Windows.Forms.ToolStrip()
        Me._dateToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me._dateToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.Date1ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Date1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.From_Date_To_DateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.By_DateToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_DateToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me._dateToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.By_LocationToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_LocationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LocationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.By_SpeciesToolStrip = New System.Windows.Forms.ToolStrip()
        Me.By_SpeciesToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SpeciesToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Get_AllToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Get_AllToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.DateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainTableTableAdapter = New Sea_Angling_Tick_List.ListViewDataSetTableAdapters.MainTableTableAdapter()
        Me.DateDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpeciesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WindSpeedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OthersPresentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PersonalBestDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PersonalFirstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BaitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HabitatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreferredFoodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShoreCaughtRecordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoatCaughtRecordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeightTideDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WindDirectionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeaStateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarometricReadingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GeneralWeatherConditionsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AirTempDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WaterTempDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShoreOrBoatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatetidetextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserDefine1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserDefine2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeightLbozDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordsNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.MainTableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTableBindingNavigator.SuspendLayout()
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListViewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTableDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_User_Define2ToolStrip.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_User_Define1ToolStrip.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.By_State_TideToolStrip.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_NotesToolStrip.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_BaitToolStrip.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.By_Personal_FirstToolStrip.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.By_Personal_BestToolStrip.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.From_Date_To_DateToolStrip.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_DateToolStrip.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_LocationToolStrip.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.By_SpeciesToolStrip.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Get_AllToolStrip.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTableBindingNavigator
        '
        Me.MainTableBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MainTableBindingNavigator.BindingSource = Me.MainTableBindingSource
        Me.MainTableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MainTableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MainTableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MainTableBindingNavigatorSaveItem, Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton2})
        Me.MainTableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MainTableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MainTableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MainTableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MainTableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MainTableBindingNavigator.Name = "MainTableBindingNavigator"
        Me.MainTableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MainTableBindingNavigator.Size = New System.Drawing.Size(1004, 25)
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
        Me.MainTableBindingSource.DataSource = Me.ListViewDataSet
        '
        'ListViewDataSet
        '
        Me.ListViewDataSet.DataSetName = "ListViewDataSet"
        Me.ListViewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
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
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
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
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'MainTableBindingNavigatorSaveItem
        '
        Me.MainTableBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MainTableBindingNavigatorSaveItem.Image = CType(resources.GetObject("MainTableBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MainTableBindingNavigatorSaveItem.Name = "MainTableBindingNavigatorSaveItem"
        Me.MainTableBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MainTableBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(87, 22)
        Me.ToolStripButton1.Text = "Show Filter Tool"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripButton2.Text = "Hide Filter Tool"
        '
        'MainTableDataGridView
        '
        Me.MainTableDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MainTableDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle63
        Me.MainTableDataGridView.AutoGenerateColumns = False
        Me.MainTableDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateDataGridViewTextBoxColumn2, Me.LocationDataGridViewTextBoxColumn, Me.SpeciesDataGridViewTextBoxColumn, Me.WindSpeedDataGridViewTextBoxColumn, Me.OthersPresentDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn, Me.PersonalBestDataGridViewTextBoxColumn, Me.PersonalFirstDataGridViewTextBoxColumn, Me.BaitDataGridViewTextBoxColumn, Me.HabitatDataGridViewTextBoxColumn, Me.PreferredFoodDataGridViewTextBoxColumn, Me.ShoreCaughtRecordDataGridViewTextBoxColumn, Me.BoatCaughtRecordDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.HeightTideDataGridViewTextBoxColumn, Me.WindDirectionDataGridViewTextBoxColumn, Me.SeaStateDataGridViewTextBoxColumn, Me.BarometricReadingDataGridViewTextBoxColumn, Me.GeneralWeatherConditionsDataGridViewTextBoxColumn, Me.AirTempDataGridViewTextBoxColumn, Me.WaterTempDataGridViewTextBoxColumn, Me.ShoreOrBoatDataGridViewTextBoxColumn, Me.StatetidetextDataGridViewTextBoxColumn, Me.UserDefine1DataGridViewTextBoxColumn, Me.UserDefine2DataGridViewTextBoxColumn, Me.WeightLbozDataGridViewTextBoxColumn, Me.RecordsNoDataGridViewTextBoxColumn})
        Me.MainTableDataGridView.DataSource = Me.MainTableBindingSource
        Me.MainTableDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTableDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.MainTableDataGridView.Name = "MainTableDataGridView"
        Me.MainTableDataGridView.Size = New System.Drawing.Size(1004, 598)
        Me.MainTableDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.PictureBox5)
        Me.TabPage12.Controls.Add(Me.By_User_Define2ToolStrip)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(313, 36)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "By User Defined 2"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox5.Location = New System.Drawing.Point(298, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 100
        Me.PictureBox5.TabStop = False
        '
        'By_User_Define2ToolStrip
        '
        Me.By_User_Define2ToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_User_Define2ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_User_Define2ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_User_Define2ToolStripButton, Me.UserDefine2ToolStripTextBox})
        Me.By_User_Define2ToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.By_User_Define2ToolStrip.Name = "By_User_Define2ToolStrip"
        Me.By_User_Define2ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_User_Define2ToolStrip.Size = New System.Drawing.Size(307, 30)
        Me.By_User_Define2ToolStrip.TabIndex = 99
        Me.By_User_Define2ToolStrip.Text = "By_User_Define2ToolStrip"
        '
        'By_User_Define2ToolStripButton
        '
        Me.By_User_Define2ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_User_Define2ToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_User_Define2ToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_User_Define2ToolStripButton.Name = "By_User_Define2ToolStripButton"
        Me.By_User_Define2ToolStripButton.Size = New System.Drawing.Size(88, 27)
        Me.By_User_Define2ToolStripButton.Text = "By User Define2"
        '
        'UserDefine2ToolStripTextBox
        '
        Me.UserDefine2ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserDefine2ToolStripTextBox.Name = "UserDefine2ToolStripTextBox"
        Me.UserDefine2ToolStripTextBox.Size = New System.Drawing.Size(100, 30)
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.PictureBox4)
        Me.TabPage11.Controls.Add(Me.By_User_Define1ToolStrip)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(313, 36)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "By User Defined 1"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox4.Location = New System.Drawing.Point(298, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 99
        Me.PictureBox4.TabStop = False
        '
        'By_User_Define1ToolStrip
        '
        Me.By_User_Define1ToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_User_Define1ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_User_Define1ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_User_Define1ToolStripButton, Me.Userdefine1ToolStripTextBox})
        Me.By_User_Define1ToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.By_User_Define1ToolStrip.Name = "By_User_Define1ToolStrip"
        Me.By_User_Define1ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_User_Define1ToolStrip.Size = New System.Drawing.Size(307, 30)
        Me.By_User_Define1ToolStrip.TabIndex = 98
        Me.By_User_Define1ToolStrip.Text = "By_User_Define1ToolStrip"
        '
        'By_User_Define1ToolStripButton
        '
        Me.By_User_Define1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_User_Define1ToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_User_Define1ToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_User_Define1ToolStripButton.Name = "By_User_Define1ToolStripButton"
        Me.By_User_Define1ToolStripButton.Size = New System.Drawing.Size(88, 27)
        Me.By_User_Define1ToolStripButton.Text = "By User Define1"
        '
        'Userdefine1ToolStripTextBox
        '
        Me.Userdefine1ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Userdefine1ToolStripTextBox.Name = "Userdefine1ToolStripTextBox"
        Me.Userdefine1ToolStripTextBox.Size = New System.Drawing.Size(100, 30)
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Transparent
        Me.TabPage10.Controls.Add(Me.By_State_TideToolStrip)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(313, 36)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "By State of Tide"
        Me.TabPage10.ToolTipText = "Search records by a specific state of tide"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'By_State_TideToolStrip
        '
        Me.By_State_TideToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_State_TideToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_State_TideToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_State_TideToolStripButton, Me.StatetideToolStripTextBox})
        Me.By_State_TideToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.By_State_TideToolStrip.Name = "By_State_TideToolStrip"
        Me.By_State_TideToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_State_TideToolStrip.Size = New System.Drawing.Size(307, 30)
        Me.By_State_TideToolStrip.TabIndex = 97
        Me.By_State_TideToolStrip.Text = "By_State_TideToolStrip"
        '
        'By_State_TideToolStripButton
        '
        Me.By_State_TideToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_State_TideToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_State_TideToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_State_TideToolStripButton.Name = "By_State_TideToolStripButton"
        Me.By_State_TideToolStripButton.Size = New System.Drawing.Size(75, 27)
        Me.By_State_TideToolStripButton.Text = "By State Tide"
        '
        'StatetideToolStripTextBox
        '
        Me.StatetideToolStripTextBox.Items.AddRange(New Object() {"High Tide", "", "0.30: Hrs After High Tide", "1.00: Hrs After High Tide", "1.30: Hrs After High Tide", "2.00: Hrs After High Tide", "2.30: Hrs After High Tide", "3.00: Hrs After High Tide", "3.30: Hrs After High Tide", "4.00: Hrs After High Tide", "4.30: Hrs After High Tide", "5.00: Hrs After High Tide", "5.30: Hrs After High Tide", "", "Low Tide", "", "0.30: Hrs Before High Tide", "1.00: Hrs Before High Tide", "1.30: Hrs Before High Tide", "2.00: Hrs Before High Tide", "2.30: Hrs Before High Tide", "3.00: Hrs Before High Tide", "3.30: Hrs Before High Tide", "4.00: Hrs Before High Tide", "4.30: Hrs Before High Tide", "5.00: Hrs Before High Tide", "5.30: Hrs Before High Tide"})
        Me.StatetideToolStripTextBox.Name = "StatetideToolStripTextBox"
        Me.StatetideToolStripTextBox.Size = New System.Drawing.Size(100, 30)
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Transparent
        Me.TabPage8.Controls.Add(Me.PictureBox3)
        Me.TabPage8.Controls.Add(Me.By_NotesToolStrip)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(313, 36)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "By Notes"
        Me.TabPage8.ToolTipText = "Search record notes for a particular word or sentence, example: %breaking waves%"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox3.Location = New System.Drawing.Point(298, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 97
        Me.PictureBox3.TabStop = False
        '
        'By_NotesToolStrip
        '
        Me.By_NotesToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_NotesToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_NotesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_NotesToolStripButton, Me.NotesToolStripTextBox})
        Me.By_NotesToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.By_NotesToolStrip.Name = "By_NotesToolStrip"
        Me.By_NotesToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_NotesToolStrip.Size = New System.Drawing.Size(313, 36)
        Me.By_NotesToolStrip.TabIndex = 96
        Me.By_NotesToolStrip.Text = "By_NotesToolStrip"
        '
        'By_NotesToolStripButton
        '
        Me.By_NotesToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_NotesToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_NotesToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_NotesToolStripButton.Name = "By_NotesToolStripButton"
        Me.By_NotesToolStripButton.Size = New System.Drawing.Size(54, 33)
        Me.By_NotesToolStripButton.Text = "By Notes"
        '
        'NotesToolStripTextBox
        '
        Me.NotesToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NotesToolStripTextBox.Name = "NotesToolStripTextBox"
        Me.NotesToolStripTextBox.Size = New System.Drawing.Size(100, 36)
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Transparent
        Me.TabPage7.Controls.Add(Me.PictureBox2)
        Me.TabPage7.Controls.Add(Me.By_BaitToolStrip)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(313, 36)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "By Bait"
        Me.TabPage7.ToolTipText = "Search records by bait used, example: rag%"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox2.Location = New System.Drawing.Point(298, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 96
        Me.PictureBox2.TabStop = False
        '
        'By_BaitToolStrip
        '
        Me.By_BaitToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_BaitToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_BaitToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_BaitToolStripButton, Me.BaitToolStripTextBox})
        Me.By_BaitToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.By_BaitToolStrip.Name = "By_BaitToolStrip"
        Me.By_BaitToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_BaitToolStrip.Size = New System.Drawing.Size(313, 36)
        Me.By_BaitToolStrip.TabIndex = 95
        Me.By_BaitToolStrip.Text = "By_BaitToolStrip"
        '
        'By_BaitToolStripButton
        '
        Me.By_BaitToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_BaitToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_BaitToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_BaitToolStripButton.Name = "By_BaitToolStripButton"
        Me.By_BaitToolStripButton.Size = New System.Drawing.Size(44, 33)
        Me.By_BaitToolStripButton.Text = "By Bait"
        '
        'BaitToolStripTextBox
        '
        Me.BaitToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaitToolStripTextBox.Name = "BaitToolStripTextBox"
        Me.BaitToolStripTextBox.Size = New System.Drawing.Size(100, 36)
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Transparent
        Me.TabPage6.Controls.Add(Me.By_Personal_FirstToolStrip)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(313, 36)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "By Personal First"
        Me.TabPage6.ToolTipText = "Search for all records that are marked as personal firsts"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'By_Personal_FirstToolStrip
        '
        Me.By_Personal_FirstToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_Personal_FirstToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_Personal_FirstToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_Personal_FirstToolStripButton})
        Me.By_Personal_FirstToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.By_Personal_FirstToolStrip.Name = "By_Personal_FirstToolStrip"
        Me.By_Personal_FirstToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_Personal_FirstToolStrip.Size = New System.Drawing.Size(313, 36)
        Me.By_Personal_FirstToolStrip.TabIndex = 94
        Me.By_Personal_FirstToolStrip.Text = "By_Personal_FirstToolStrip"
        '
        'By_Personal_FirstToolStripButton
        '
        Me.By_Personal_FirstToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_Personal_FirstToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_Personal_FirstToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_Personal_FirstToolStripButton.Name = "By_Personal_FirstToolStripButton"
        Me.By_Personal_FirstToolStripButton.Size = New System.Drawing.Size(91, 33)
        Me.By_Personal_FirstToolStripButton.Text = "By Personal First"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.By_Personal_BestToolStrip)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(313, 36)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "By Personal Best"
        Me.TabPage5.ToolTipText = "Search for all records that are marked as personal best"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'By_Personal_BestToolStrip
        '
        Me.By_Personal_BestToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_Personal_BestToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_Personal_BestToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_Personal_BestToolStripButton})
        Me.By_Personal_BestToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.By_Personal_BestToolStrip.Name = "By_Personal_BestToolStrip"
        Me.By_Personal_BestToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_Personal_BestToolStrip.Size = New System.Drawing.Size(311, 34)
        Me.By_Personal_BestToolStrip.TabIndex = 93
        Me.By_Personal_BestToolStrip.Text = "By_Personal_BestToolStrip"
        '
        'By_Personal_BestToolStripButton
        '
        Me.By_Personal_BestToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_Personal_BestToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_Personal_BestToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_Personal_BestToolStripButton.Name = "By_Personal_BestToolStripButton"
        Me.By_Personal_BestToolStripButton.Size = New System.Drawing.Size(91, 31)
        Me.By_Personal_BestToolStripButton.Text = "By Personal Best"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Transparent
        Me.TabPage9.Controls.Add(Me.PictureBox8)
        Me.TabPage9.Controls.Add(Me.From_Date_To_DateToolStrip)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(313, 36)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "From Date To Date"
        Me.TabPage9.ToolTipText = "Search for all records between specific dates"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox8.Location = New System.Drawing.Point(298, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 93
        Me.PictureBox8.TabStop = False
        '
        'From_Date_To_DateToolStrip
        '
        Me.From_Date_To_DateToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.From_Date_To_DateToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.From_Date_To_DateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._dateToolStripLabel1, Me._dateToolStripTextBox1, Me.Date1ToolStripLabel, Me.Date1ToolStripTextBox, Me.From_Date_To_DateToolStripButton})
        Me.From_Date_To_DateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.From_Date_To_DateToolStrip.Name = "From_Date_To_DateToolStrip"
        Me.From_Date_To_DateToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.From_Date_To_DateToolStrip.Size = New System.Drawing.Size(313, 36)
        Me.From_Date_To_DateToolStrip.TabIndex = 92
        Me.From_Date_To_DateToolStrip.Text = "From_Date_To_DateToolStrip"
        '
        '_dateToolStripLabel1
        '
        Me._dateToolStripLabel1.Name = "_dateToolStripLabel1"
        Me._dateToolStripLabel1.Size = New System.Drawing.Size(61, 33)
        Me._dateToolStripLabel1.Text = "From Date:"
        '
        '_dateToolStripTextBox1
        '
        Me._dateToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._dateToolStripTextBox1.Name = "_dateToolStripTextBox1"
        Me._dateToolStripTextBox1.Size = New System.Drawing.Size(75, 36)
        '
        'Date1ToolStripLabel
        '
        Me.Date1ToolStripLabel.Name = "Date1ToolStripLabel"
        Me.Date1ToolStripLabel.Size = New System.Drawing.Size(49, 33)
        Me.Date1ToolStripLabel.Text = "To Date:"
        '
        'Date1ToolStripTextBox
        '
        Me.Date1ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Date1ToolStripTextBox.Name = "Date1ToolStripTextBox"
        Me.Date1ToolStripTextBox.Size = New System.Drawing.Size(75, 36)
        '
        'From_Date_To_DateToolStripButton
        '
        Me.From_Date_To_DateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.From_Date_To_DateToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.From_Date_To_DateToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.From_Date_To_DateToolStripButton.Name = "From_Date_To_DateToolStripButton"
        Me.From_Date_To_DateToolStripButton.Size = New System.Drawing.Size(28, 33)
        Me.From_Date_To_DateToolStripButton.Text = "Get"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.PictureBox7)
        Me.TabPage4.Controls.Add(Me.By_DateToolStrip)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(313, 36)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "By Date"
        Me.TabPage4.ToolTipText = "Search for a specific date, example: 12-03-06"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox7.Location = New System.Drawing.Point(296, -1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 92
        Me.PictureBox7.TabStop = False
        '
        'By_DateToolStrip
        '
        Me.By_DateToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_DateToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_DateToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_DateToolStripButton, Me._dateToolStripTextBox})
        Me.By_DateToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.By_DateToolStrip.Name = "By_DateToolStrip"
        Me.By_DateToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_DateToolStrip.Size = New System.Drawing.Size(311, 34)
        Me.By_DateToolStrip.TabIndex = 91
        Me.By_DateToolStrip.Text = "By_DateToolStrip"
        '
        'By_DateToolStripButton
        '
        Me.By_DateToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_DateToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_DateToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_DateToolStripButton.Name = "By_DateToolStripButton"
        Me.By_DateToolStripButton.Size = New System.Drawing.Size(49, 31)
        Me.By_DateToolStripButton.Text = "By Date"
        '
        '_dateToolStripTextBox
        '
        Me._dateToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._dateToolStripTextBox.Name = "_dateToolStripTextBox"
        Me._dateToolStripTextBox.Size = New System.Drawing.Size(100, 34)
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.PictureBox1)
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
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox1.Location = New System.Drawing.Point(297, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 91
        Me.PictureBox1.TabStop = False
        '
        'By_LocationToolStrip
        '
        Me.By_LocationToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_LocationToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_LocationToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_LocationToolStripButton, Me.LocationToolStripTextBox})
        Me.By_LocationToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.By_LocationToolStrip.Name = "By_LocationToolStrip"
        Me.By_LocationToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_LocationToolStrip.Size = New System.Drawing.Size(305, 28)
        Me.By_LocationToolStrip.TabIndex = 90
        Me.By_LocationToolStrip.Text = "By_LocationToolStrip"
        '
        'By_LocationToolStripButton
        '
        Me.By_LocationToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_LocationToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_LocationToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_LocationToolStripButton.Name = "By_LocationToolStripButton"
        Me.By_LocationToolStripButton.Size = New System.Drawing.Size(66, 25)
        Me.By_LocationToolStripButton.Text = "By Location"
        '
        'LocationToolStripTextBox
        '
        Me.LocationToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocationToolStripTextBox.Name = "LocationToolStripTextBox"
        Me.LocationToolStripTextBox.Size = New System.Drawing.Size(100, 28)
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.PictureBox6)
        Me.TabPage3.Controls.Add(Me.By_SpeciesToolStrip)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(313, 36)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "By Species"
        Me.TabPage3.ToolTipText = "Search by species of fish, Example: mack%"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = My.Resources.Resources.scr_symQuestion
        Me.PictureBox6.Location = New System.Drawing.Point(296, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 90
        Me.PictureBox6.TabStop = False
        '
        'By_SpeciesToolStrip
        '
        Me.By_SpeciesToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.By_SpeciesToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.By_SpeciesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.By_SpeciesToolStripButton, Me.SpeciesToolStripTextBox})
        Me.By_SpeciesToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.By_SpeciesToolStrip.Name = "By_SpeciesToolStrip"
        Me.By_SpeciesToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.By_SpeciesToolStrip.Size = New System.Drawing.Size(311, 34)
        Me.By_SpeciesToolStrip.TabIndex = 89
        Me.By_SpeciesToolStrip.Text = "By_SpeciesToolStrip"
        '
        'By_SpeciesToolStripButton
        '
        Me.By_SpeciesToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.By_SpeciesToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.By_SpeciesToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.By_SpeciesToolStripButton.Name = "By_SpeciesToolStripButton"
        Me.By_SpeciesToolStripButton.Size = New System.Drawing.Size(62, 31)
        Me.By_SpeciesToolStripButton.Text = "By Species"
        '
        'SpeciesToolStripTextBox
        '
        Me.SpeciesToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeciesToolStripTextBox.Name = "SpeciesToolStripTextBox"
        Me.SpeciesToolStripTextBox.Size = New System.Drawing.Size(100, 34)
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Get_AllToolStrip)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(313, 36)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Get All"
        Me.TabPage1.ToolTipText = "Get all records in the database"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Get_AllToolStrip
        '
        Me.Get_AllToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Get_AllToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Get_AllToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Get_AllToolStripButton})
        Me.Get_AllToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.Get_AllToolStrip.Name = "Get_AllToolStrip"
        Me.Get_AllToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Get_AllToolStrip.Size = New System.Drawing.Size(305, 28)
        Me.Get_AllToolStrip.TabIndex = 88
        Me.Get_AllToolStrip.Text = "Get_AllToolStrip"
        '
        'Get_AllToolStripButton
        '
        Me.Get_AllToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Get_AllToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.Get_AllToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.Get_AllToolStripButton.Name = "Get_AllToolStripButton"
        Me.Get_AllToolStripButton.Size = New System.Drawing.Size(42, 25)
        Me.Get_AllToolStripButton.Text = "Get All"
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
        Me.TabControl1.Location = New System.Drawing.Point(344, 362)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(321, 62)
        Me.TabControl1.TabIndex = 74
        '
        'DateDataGridViewTextBoxColumn1
        '
        Me.DateDataGridViewTextBoxColumn1.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn1.Name = "DateDataGridViewTextBoxColumn1"
        '
        'MainTableTableAdapter
        '
        Me.MainTableTableAdapter.ClearBeforeFill = True
        '
        'DateDataGridViewTextBoxColumn2
        '
        Me.DateDataGridViewTextBoxColumn2.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn2.Name = "DateDataGridViewTextBoxColumn2"
        '
        'LocationDataGridViewTextBoxColumn
        '
        Me.LocationDataGridViewTextBoxColumn.DataPropertyName = "Location"
        Me.LocationDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.LocationDataGridViewTextBoxColumn.Name = "LocationDataGridViewTextBoxColumn"
        '
        'SpeciesDataGridViewTextBoxColumn
        '
        Me.SpeciesDataGridViewTextBoxColumn.DataPropertyName = "Species"
        Me.SpeciesDataGridViewTextBoxColumn.HeaderText = "Species"
        Me.SpeciesDataGridViewTextBoxColumn.Name = "SpeciesDataGridViewTextBoxColumn"
        '
        'WindSpeedDataGridViewTextBoxColumn
        '
        Me.WindSpeedDataGridViewTextBoxColumn.DataPropertyName = "Wind speed"
        Me.WindSpeedDataGridViewTextBoxColumn.HeaderText = "Wind speed"
        Me.WindSpeedDataGridViewTextBoxColumn.Name = "WindSpeedDataGridViewTextBoxColumn"
        '
        'OthersPresentDataGridViewTextBoxColumn
        '
        Me.OthersPresentDataGridViewTextBoxColumn.DataPropertyName = "Others Present"
        Me.OthersPresentDataGridViewTextBoxColumn.HeaderText = "Others Present"
        Me.OthersPresentDataGridViewTextBoxColumn.Name = "OthersPresentDataGridViewTextBoxColumn"
        '
        'NotesDataGridViewTextBoxColumn
        '
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "Notes"
        Me.NotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        '
        'PersonalBestDataGridViewTextBoxColumn
        '
        Me.PersonalBestDataGridViewTextBoxColumn.DataPropertyName = "Personal Best"
        Me.PersonalBestDataGridViewTextBoxColumn.HeaderText = "Personal Best"
        Me.PersonalBestDataGridViewTextBoxColumn.Name = "PersonalBestDataGridViewTextBoxColumn"
        '
        'PersonalFirstDataGridViewTextBoxColumn
        '
        Me.PersonalFirstDataGridViewTextBoxColumn.DataPropertyName = "Personal First"
        Me.PersonalFirstDataGridViewTextBoxColumn.HeaderText = "Personal First"
        Me.PersonalFirstDataGridViewTextBoxColumn.Name = "PersonalFirstDataGridViewTextBoxColumn"
        '
        'BaitDataGridViewTextBoxColumn
        '
        Me.BaitDataGridViewTextBoxColumn.DataPropertyName = "Bait"
        Me.BaitDataGridViewTextBoxColumn.HeaderText = "Bait"
        Me.BaitDataGridViewTextBoxColumn.Name = "BaitDataGridViewTextBoxColumn"
        '
        'HabitatDataGridViewTextBoxColumn
        '
        Me.HabitatDataGridViewTextBoxColumn.DataPropertyName = "Habitat"
        Me.HabitatDataGridViewTextBoxColumn.HeaderText = "Habitat"
        Me.HabitatDataGridViewTextBoxColumn.Name = "HabitatDataGridViewTextBoxColumn"
        '
        'PreferredFoodDataGridViewTextBoxColumn
        '
        Me.PreferredFoodDataGridViewTextBoxColumn.DataPropertyName = "Preferred Food"
        Me.PreferredFoodDataGridViewTextBoxColumn.HeaderText = "Preferred Food"
        Me.PreferredFoodDataGridViewTextBoxColumn.Name = "PreferredFoodDataGridViewTextBoxColumn"
        '
        'ShoreCaughtRecordDataGridViewTextBoxColumn
        '
        Me.ShoreCaughtRecordDataGridViewTextBoxColumn.DataPropertyName = "Shore Caught Record"
        Me.ShoreCaughtRecordDataGridViewTextBoxColumn.HeaderText = "Shore Caught Record"
        Me.ShoreCaughtRecordDataGridViewTextBoxColumn.Name = "ShoreCaughtRecordDataGridViewTextBoxColumn"
        '
        'BoatCaughtRecordDataGridViewTextBoxColumn
        '
        Me.BoatCaughtRecordDataGridViewTextBoxColumn.DataPropertyName = "Boat Caught Record"
        Me.BoatCaughtRecordDataGridViewTextBoxColumn.HeaderText = "Boat Caught Record"
        Me.BoatCaughtRecordDataGridViewTextBoxColumn.Name = "BoatCaughtRecordDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'HeightTideDataGridViewTextBoxColumn
        '
        Me.HeightTideDataGridViewTextBoxColumn.DataPropertyName = "Height Tide"
        Me.HeightTideDataGridViewTextBoxColumn.HeaderText = "Height Tide"
        Me.HeightTideDataGridViewTextBoxColumn.Name = "HeightTideDataGridViewTextBoxColumn"
        '
        'WindDirectionDataGridViewTextBoxColumn
        '
        Me.WindDirectionDataGridViewTextBoxColumn.DataPropertyName = "Wind Direction"
        Me.WindDirectionDataGridViewTextBoxColumn.HeaderText = "Wind Direction"
        Me.WindDirectionDataGridViewTextBoxColumn.Name = "WindDirectionDataGridViewTextBoxColumn"
        '
        'SeaStateDataGridViewTextBoxColumn
        '
        Me.SeaStateDataGridViewTextBoxColumn.DataPropertyName = "Sea State"
        Me.SeaStateDataGridViewTextBoxColumn.HeaderText = "Sea State"
        Me.SeaStateDataGridViewTextBoxColumn.Name = "SeaStateDataGridViewTextBoxColumn"
        '
        'BarometricReadingDataGridViewTextBoxColumn
        '
        Me.BarometricReadingDataGridViewTextBoxColumn.DataPropertyName = "Barometric Reading"
        Me.BarometricReadingDataGridViewTextBoxColumn.HeaderText = "Barometric Reading"
        Me.BarometricReadingDataGridViewTextBoxColumn.Name = "BarometricReadingDataGridViewTextBoxColumn"
        '
        'GeneralWeatherConditionsDataGridViewTextBoxColumn
        '
        Me.GeneralWeatherConditionsDataGridViewTextBoxColumn.DataPropertyName = "General Weather Conditions"
        Me.GeneralWeatherConditionsDataGridViewTextBoxColumn.HeaderText = "General Weather Conditions"
        Me.GeneralWeatherConditionsDataGridViewTextBoxColumn.Name = "GeneralWeatherConditionsDataGridViewTextBoxColumn"
        '
        'AirTempDataGridViewTextBoxColumn
        '
        Me.AirTempDataGridViewTextBoxColumn.DataPropertyName = "Air Temp"
        Me.AirTempDataGridViewTextBoxColumn.HeaderText = "Air Temp"
        Me.AirTempDataGridViewTextBoxColumn.Name = "AirTempDataGridViewTextBoxColumn"
        '
        'WaterTempDataGridViewTextBoxColumn
        '
        Me.WaterTempDataGridViewTextBoxColumn.DataPropertyName = "Water Temp"
        Me.WaterTempDataGridViewTextBoxColumn.HeaderText = "Water Temp"
        Me.WaterTempDataGridViewTextBoxColumn.Name = "WaterTempDataGridViewTextBoxColumn"
        '
        'ShoreOrBoatDataGridViewTextBoxColumn
        '
        Me.ShoreOrBoatDataGridViewTextBoxColumn.DataPropertyName = "Shore or Boat"
        Me.ShoreOrBoatDataGridViewTextBoxColumn.HeaderText = "Shore or Boat"
        Me.ShoreOrBoatDataGridViewTextBoxColumn.Name = "ShoreOrBoatDataGridViewTextBoxColumn"
        '
        'StatetidetextDataGridViewTextBoxColumn
        '
        Me.StatetidetextDataGridViewTextBoxColumn.DataPropertyName = "statetidetext"
        Me.StatetidetextDataGridViewTextBoxColumn.HeaderText = "State of Tidetext"
        Me.StatetidetextDataGridViewTextBoxColumn.Name = "StatetidetextDataGridViewTextBoxColumn"
        '
        'UserDefine1DataGridViewTextBoxColumn
        '
        Me.UserDefine1DataGridViewTextBoxColumn.DataPropertyName = "UserDefine1"
        Me.UserDefine1DataGridViewTextBoxColumn.HeaderText = "UserDefine1"
        Me.UserDefine1DataGridViewTextBoxColumn.Name = "UserDefine1DataGridViewTextBoxColumn"
        '
        'UserDefine2DataGridViewTextBoxColumn
        '
        Me.UserDefine2DataGridViewTextBoxColumn.DataPropertyName = "UserDefine2"
        Me.UserDefine2DataGridViewTextBoxColumn.HeaderText = "UserDefine2"
        Me.UserDefine2DataGridViewTextBoxColumn.Name = "UserDefine2DataGridViewTextBoxColumn"
        '
        'WeightLbozDataGridViewTextBoxColumn
        '
        Me.WeightLbozDataGridViewTextBoxColumn.DataPropertyName = "Weight lb+oz"
        Me.WeightLbozDataGridViewTextBoxColumn.HeaderText = "Weight lb+oz"
        Me.WeightLbozDataGridViewTextBoxColumn.Name = "WeightLbozDataGridViewTextBoxColumn"
        '
        'RecordsNoDataGridViewTextBoxColumn
        '
        Me.RecordsNoDataGridViewTextBoxColumn.DataPropertyName = "Records No"
        Me.RecordsNoDataGridViewTextBoxColumn.HeaderText = "Record No"
        Me.RecordsNoDataGridViewTextBoxColumn.Name = "RecordsNoDataGridViewTextBoxColumn"
        Me.RecordsNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FrmListView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 623)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MainTableDataGridView)
        Me.Controls.Add(Me.MainTableBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmListView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anglers Diary; List View"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.MainTableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTableBindingNavigator.ResumeLayout(False)
        Me.MainTableBindingNavigator.PerformLayout()
        CType(Me.MainTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListViewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTableDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_User_Define2ToolStrip.ResumeLayout(False)
        Me.By_User_Define2ToolStrip.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_User_Define1ToolStrip.ResumeLayout(False)
        Me.By_User_Define1ToolStrip.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.By_State_TideToolStrip.ResumeLayout(False)
        Me.By_State_TideToolStrip.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_NotesToolStrip.ResumeLayout(False)
        Me.By_NotesToolStrip.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_BaitToolStrip.ResumeLayout(False)
        Me.By_BaitToolStrip.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.By_Personal_FirstToolStrip.ResumeLayout(False)
        Me.By_Personal_FirstToolStrip.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.By_Personal_BestToolStrip.ResumeLayout(False)
        Me.By_Personal_BestToolStrip.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.From_Date_To_DateToolStrip.ResumeLayout(False)
        Me.From_Date_To_DateToolStrip.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_DateToolStrip.ResumeLayout(False)
        Me.By_DateToolStrip.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_LocationToolStrip.ResumeLayout(False)
        Me.By_LocationToolStrip.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.By_SpeciesToolStrip.ResumeLayout(False)
        Me.By_SpeciesToolStrip.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Get_AllToolStrip.ResumeLayout(False)
        Me.Get_AllToolStrip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListViewDataSet As Sea_Angling_Tick_List.ListViewDataSet
    Friend WithEvents MainTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainTableTableAdapter As Sea_Angling_Tick_List.ListViewDataSetTableAdapters.MainTableTableAdapter
    Friend WithEvents MainTableBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MainTableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainTableDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Get_AllToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents Get_AllToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_SpeciesToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SpeciesToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents By_SpeciesToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_LocationToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LocationToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents By_LocationToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_DateToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents _dateToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents By_DateToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents From_Date_To_DateToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents _dateToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents _dateToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Date1ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Date1ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents From_Date_To_DateToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_Personal_BestToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents By_Personal_BestToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_Personal_FirstToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents By_Personal_FirstToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_BaitToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BaitToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents By_BaitToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_NotesToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NotesToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents By_NotesToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_State_TideToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents By_State_TideToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_User_Define1ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents Userdefine1ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents By_User_Define1ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents By_User_Define2ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents UserDefine2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents By_User_Define2ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatetideToolStripTextBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents DateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents DateDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpeciesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WindSpeedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OthersPresentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PersonalBestDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PersonalFirstDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HabitatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreferredFoodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShoreCaughtRecordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoatCaughtRecordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeightTideDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WindDirectionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeaStateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarometricReadingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GeneralWeatherConditionsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AirTempDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WaterTempDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShoreOrBoatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatetidetextDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserDefine1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserDefine2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeightLbozDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecordsNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
