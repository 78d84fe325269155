<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSpecies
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
        Me.components = New System.ComponentModel.Container
        Dim Record_NumberLabel As System.Windows.Forms.Label
        Dim Species_NameLabel As System.Windows.Forms.Label
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSpecies))
        Dim Shore_Caught_Record_WeightLabel As System.Windows.Forms.Label
        Dim Boat_Caught_Record_WeightLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim HabitatLabel As System.Windows.Forms.Label
        Dim TackleLabel As System.Windows.Forms.Label
        Dim BaitLabel As System.Windows.Forms.Label
        Dim Image2Label As System.Windows.Forms.Label
        Me.SpeciestableBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.SpeciestableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpeciesDataSet = New Sea_Angling_Tick_List.SpeciesDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SpeciestableBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.Record_NumberTextBox = New System.Windows.Forms.TextBox
        Me.Species_NameTextBox = New System.Windows.Forms.TextBox
        Me.Shore_Caught_Record_WeightTextBox = New System.Windows.Forms.TextBox
        Me.Boat_Caught_Record_WeightTextBox = New System.Windows.Forms.TextBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.HabitatTextBox = New System.Windows.Forms.TextBox
        Me.TackleTextBox = New System.Windows.Forms.TextBox
        Me.BaitTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.BySpeciesToolStrip = New System.Windows.Forms.ToolStrip
        Me.SpeciesToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.SpeciesToolStripTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.BySpeciesToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SpeciestableTableAdapter = New Sea_Angling_Tick_List.SpeciesDataSetTableAdapters.SpeciestableTableAdapter
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Image2PictureBox = New System.Windows.Forms.PictureBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ImagePictureBox = New System.Windows.Forms.PictureBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Record_NumberLabel = New System.Windows.Forms.Label
        Species_NameLabel = New System.Windows.Forms.Label
        Shore_Caught_Record_WeightLabel = New System.Windows.Forms.Label
        Boat_Caught_Record_WeightLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        HabitatLabel = New System.Windows.Forms.Label
        TackleLabel = New System.Windows.Forms.Label
        BaitLabel = New System.Windows.Forms.Label
        Image2Label = New System.Windows.Forms.Label
        CType(Me.SpeciestableBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpeciestableBindingNavigator.SuspendLayout()
        CType(Me.SpeciestableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeciesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BySpeciesToolStrip.SuspendLayout()
        CType(Me.Image2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Record_NumberLabel
        '
        Record_NumberLabel.AutoSize = True
        Record_NumberLabel.BackColor = System.Drawing.Color.Transparent
        Record_NumberLabel.Location = New System.Drawing.Point(457, 5)
        Record_NumberLabel.Name = "Record_NumberLabel"
        Record_NumberLabel.Size = New System.Drawing.Size(85, 13)
        Record_NumberLabel.TabIndex = 12
        Record_NumberLabel.Text = "Record Number:"
        '
        'Species_NameLabel
        '
        Species_NameLabel.AutoSize = True
        Species_NameLabel.Location = New System.Drawing.Point(26, 53)
        Species_NameLabel.Name = "Species_NameLabel"
        Species_NameLabel.Size = New System.Drawing.Size(48, 13)
        Species_NameLabel.TabIndex = 3
        Species_NameLabel.Text = "Species:"
        '
        'Shore_Caught_Record_WeightLabel
        '
        Shore_Caught_Record_WeightLabel.AutoSize = True
        Shore_Caught_Record_WeightLabel.Location = New System.Drawing.Point(418, 268)
        Shore_Caught_Record_WeightLabel.Name = "Shore_Caught_Record_WeightLabel"
        Shore_Caught_Record_WeightLabel.Size = New System.Drawing.Size(76, 13)
        Shore_Caught_Record_WeightLabel.TabIndex = 5
        Shore_Caught_Record_WeightLabel.Text = "Shore Record:"
        '
        'Boat_Caught_Record_WeightLabel
        '
        Boat_Caught_Record_WeightLabel.AutoSize = True
        Boat_Caught_Record_WeightLabel.Location = New System.Drawing.Point(424, 237)
        Boat_Caught_Record_WeightLabel.Name = "Boat_Caught_Record_WeightLabel"
        Boat_Caught_Record_WeightLabel.Size = New System.Drawing.Size(70, 13)
        Boat_Caught_Record_WeightLabel.TabIndex = 7
        Boat_Caught_Record_WeightLabel.Text = "Boat Record:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(11, 87)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 11
        DescriptionLabel.Text = "Description:"
        '
        'HabitatLabel
        '
        HabitatLabel.AutoSize = True
        HabitatLabel.Location = New System.Drawing.Point(12, 151)
        HabitatLabel.Name = "HabitatLabel"
        HabitatLabel.Size = New System.Drawing.Size(44, 13)
        HabitatLabel.TabIndex = 13
        HabitatLabel.Text = "Habitat:"
        '
        'TackleLabel
        '
        TackleLabel.AutoSize = True
        TackleLabel.Location = New System.Drawing.Point(12, 237)
        TackleLabel.Name = "TackleLabel"
        TackleLabel.Size = New System.Drawing.Size(43, 13)
        TackleLabel.TabIndex = 15
        TackleLabel.Text = "Tackle:"
        '
        'BaitLabel
        '
        BaitLabel.AutoSize = True
        BaitLabel.Location = New System.Drawing.Point(27, 197)
        BaitLabel.Name = "BaitLabel"
        BaitLabel.Size = New System.Drawing.Size(28, 13)
        BaitLabel.TabIndex = 17
        BaitLabel.Text = "Bait:"
        '
        'Image2Label
        '
        Image2Label.AutoSize = True
        Image2Label.Location = New System.Drawing.Point(424, 44)
        Image2Label.Name = "Image2Label"
        Image2Label.Size = New System.Drawing.Size(21, 13)
        Image2Label.TabIndex = 55
        Image2Label.Text = "ID:"
        '
        'SpeciestableBindingNavigator
        '
        Me.SpeciestableBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SpeciestableBindingNavigator.BindingSource = Me.SpeciestableBindingSource
        Me.SpeciestableBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SpeciestableBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SpeciestableBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SpeciestableBindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.SpeciestableBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SpeciestableBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SpeciestableBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SpeciestableBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SpeciestableBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SpeciestableBindingNavigator.Name = "SpeciestableBindingNavigator"
        Me.SpeciestableBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SpeciestableBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.SpeciestableBindingNavigator.Size = New System.Drawing.Size(627, 25)
        Me.SpeciestableBindingNavigator.TabIndex = 10
        Me.SpeciestableBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'SpeciestableBindingSource
        '
        Me.SpeciestableBindingSource.DataMember = "Speciestable"
        Me.SpeciestableBindingSource.DataSource = Me.SpeciesDataSet
        '
        'SpeciesDataSet
        '
        Me.SpeciesDataSet.DataSetName = "SpeciesDataSet"
        Me.SpeciesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorDeleteItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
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
        Me.BindingNavigatorMoveNextItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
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
        'SpeciestableBindingNavigatorSaveItem
        '
        Me.SpeciestableBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SpeciestableBindingNavigatorSaveItem.Image = CType(ComponentResourceManager.GetObject("SpeciestableBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SpeciestableBindingNavigatorSaveItem.Name = "SpeciestableBindingNavigatorSaveItem"
        Me.SpeciestableBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.SpeciestableBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(ComponentResourceManager.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripButton1.Text = "Browse/Print Records"
        '
        'Record_NumberTextBox
        '
        Me.Record_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpeciestableBindingSource, "Record Number", True))
        Me.Record_NumberTextBox.Location = New System.Drawing.Point(548, 0)
        Me.Record_NumberTextBox.Name = "Record_NumberTextBox"
        Me.Record_NumberTextBox.ReadOnly = True
        Me.Record_NumberTextBox.Size = New System.Drawing.Size(52, 20)
        Me.Record_NumberTextBox.TabIndex = 2
        Me.Record_NumberTextBox.TabStop = False
        '
        'Species_NameTextBox
        '
        Me.Species_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpeciestableBindingSource, "Species Name", True))
        Me.Species_NameTextBox.Location = New System.Drawing.Point(80, 53)
        Me.Species_NameTextBox.Name = "Species_NameTextBox"
        Me.Species_NameTextBox.Size = New System.Drawing.Size(331, 20)
        Me.Species_NameTextBox.TabIndex = 0
        '
        'Shore_Caught_Record_WeightTextBox
        '
        Me.Shore_Caught_Record_WeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpeciestableBindingSource, "Shore Caught Record Weight", True))
        Me.Shore_Caught_Record_WeightTextBox.Location = New System.Drawing.Point(500, 268)
        Me.Shore_Caught_Record_WeightTextBox.Name = "Shore_Caught_Record_WeightTextBox"
        Me.Shore_Caught_Record_WeightTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Shore_Caught_Record_WeightTextBox.TabIndex = 6
        '
        'Boat_Caught_Record_WeightTextBox
        '
        Me.Boat_Caught_Record_WeightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpeciestableBindingSource, "Boat Caught Record Weight", True))
        Me.Boat_Caught_Record_WeightTextBox.Location = New System.Drawing.Point(500, 237)
        Me.Boat_Caught_Record_WeightTextBox.Name = "Boat_Caught_Record_WeightTextBox"
        Me.Boat_Caught_Record_WeightTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Boat_Caught_Record_WeightTextBox.TabIndex = 5
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpeciestableBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(80, 84)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(331, 53)
        Me.DescriptionTextBox.TabIndex = 1
        '
        'HabitatTextBox
        '
        Me.HabitatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpeciestableBindingSource, "Habitat", True))
        Me.HabitatTextBox.Location = New System.Drawing.Point(80, 151)
        Me.HabitatTextBox.Multiline = True
        Me.HabitatTextBox.Name = "HabitatTextBox"
        Me.HabitatTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HabitatTextBox.Size = New System.Drawing.Size(331, 34)
        Me.HabitatTextBox.TabIndex = 2
        '
        'TackleTextBox
        '
        Me.TackleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpeciestableBindingSource, "Tackle", True))
        Me.TackleTextBox.Location = New System.Drawing.Point(80, 248)
        Me.TackleTextBox.Multiline = True
        Me.TackleTextBox.Name = "TackleTextBox"
        Me.TackleTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TackleTextBox.Size = New System.Drawing.Size(331, 51)
        Me.TackleTextBox.TabIndex = 4
        '
        'BaitTextBox
        '
        Me.BaitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpeciestableBindingSource, "Bait", True))
        Me.BaitTextBox.Location = New System.Drawing.Point(80, 197)
        Me.BaitTextBox.Multiline = True
        Me.BaitTextBox.Name = "BaitTextBox"
        Me.BaitTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BaitTextBox.Size = New System.Drawing.Size(331, 34)
        Me.BaitTextBox.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(361, 400)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(239, 22)
        Me.Button1.TabIndex = 19
        Me.Button1.TabStop = False
        Me.Button1.Text = "Use This Fish For My Record"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(80, 305)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 25
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'BySpeciesToolStrip
        '
        Me.BySpeciesToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.BySpeciesToolStrip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.BySpeciesToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BySpeciesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeciesToolStripLabel, Me.SpeciesToolStripTextBox, Me.BySpeciesToolStripButton})
        Me.BySpeciesToolStrip.Location = New System.Drawing.Point(120, 25)
        Me.BySpeciesToolStrip.Name = "BySpeciesToolStrip"
        Me.BySpeciesToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BySpeciesToolStrip.Size = New System.Drawing.Size(263, 25)
        Me.BySpeciesToolStrip.TabIndex = 0
        Me.BySpeciesToolStrip.Text = "BySpeciesToolStrip"
        '
        'SpeciesToolStripLabel
        '
        Me.SpeciesToolStripLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SpeciesToolStripLabel.Name = "SpeciesToolStripLabel"
        Me.SpeciesToolStripLabel.Size = New System.Drawing.Size(100, 22)
        Me.SpeciesToolStripLabel.Text = "Search for Species:"
        '
        'SpeciesToolStripTextBox
        '
        Me.SpeciesToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeciesToolStripTextBox.Name = "SpeciesToolStripTextBox"
        Me.SpeciesToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'BySpeciesToolStripButton
        '
        Me.BySpeciesToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BySpeciesToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.BySpeciesToolStripButton.Name = "BySpeciesToolStripButton"
        Me.BySpeciesToolStripButton.Size = New System.Drawing.Size(58, 22)
        Me.BySpeciesToolStripButton.Text = "Click Here"
        Me.BySpeciesToolStripButton.ToolTipText = "Example: Type' B%' for all fish starting with ' B'"
        '
        'SpeciestableTableAdapter
        '
        Me.SpeciestableTableAdapter.ClearBeforeFill = True
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.BackgroundImage = CType(ComponentResourceManager.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.Location = New System.Drawing.Point(476, 191)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(28, 25)
        Me.Button4.TabIndex = 59
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImage = CType(ComponentResourceManager.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.Location = New System.Drawing.Point(544, 191)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(28, 25)
        Me.Button6.TabIndex = 58
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImage = CType(ComponentResourceManager.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button7.Location = New System.Drawing.Point(510, 191)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(28, 25)
        Me.Button7.TabIndex = 9
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Image2PictureBox
        '
        Me.Image2PictureBox.BackColor = System.Drawing.SystemColors.Window
        Me.Image2PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image2PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.SpeciestableBindingSource, "Image2", True))
        Me.Image2PictureBox.Location = New System.Drawing.Point(451, 44)
        Me.Image2PictureBox.Name = "Image2PictureBox"
        Me.Image2PictureBox.Size = New System.Drawing.Size(149, 141)
        Me.Image2PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Image2PictureBox.TabIndex = 56
        Me.Image2PictureBox.TabStop = False
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.BackgroundImage = CType(ComponentResourceManager.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.Location = New System.Drawing.Point(176, 522)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 25)
        Me.Button5.TabIndex = 55
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(ComponentResourceManager.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Location = New System.Drawing.Point(244, 521)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 25)
        Me.Button3.TabIndex = 28
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(ComponentResourceManager.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Location = New System.Drawing.Point(210, 522)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 25)
        Me.Button2.TabIndex = 8
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ImagePictureBox
        '
        Me.ImagePictureBox.BackColor = System.Drawing.SystemColors.Window
        Me.ImagePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImagePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.SpeciestableBindingSource, "Image", True))
        Me.ImagePictureBox.Location = New System.Drawing.Point(80, 305)
        Me.ImagePictureBox.Name = "ImagePictureBox"
        Me.ImagePictureBox.Size = New System.Drawing.Size(263, 211)
        Me.ImagePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagePictureBox.TabIndex = 10
        Me.ImagePictureBox.TabStop = False
        '
        'Button11
        '
        Me.Button11.BackgroundImage = Global.Sea_Angling_Tick_List.My.Resources.Resources.Download_Gray
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button11.Location = New System.Drawing.Point(296, 523)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(47, 24)
        Me.Button11.TabIndex = 79
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(269, 546)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 12)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "Get Image on the Web"
        '
        'FrmSpecies
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(627, 567)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.BySpeciesToolStrip)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Image2Label)
        Me.Controls.Add(Me.Image2PictureBox)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Record_NumberLabel)
        Me.Controls.Add(Me.Record_NumberTextBox)
        Me.Controls.Add(Species_NameLabel)
        Me.Controls.Add(Me.Species_NameTextBox)
        Me.Controls.Add(Shore_Caught_Record_WeightLabel)
        Me.Controls.Add(Me.Shore_Caught_Record_WeightTextBox)
        Me.Controls.Add(Boat_Caught_Record_WeightLabel)
        Me.Controls.Add(Me.Boat_Caught_Record_WeightTextBox)
        Me.Controls.Add(Me.ImagePictureBox)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(HabitatLabel)
        Me.Controls.Add(Me.HabitatTextBox)
        Me.Controls.Add(TackleLabel)
        Me.Controls.Add(Me.TackleTextBox)
        Me.Controls.Add(BaitLabel)
        Me.Controls.Add(Me.BaitTextBox)
        Me.Controls.Add(Me.SpeciestableBindingNavigator)
        Me.Icon = CType(ComponentResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSpecies"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anglers Diary; Species Database"
        CType(Me.SpeciestableBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpeciestableBindingNavigator.ResumeLayout(False)
        Me.SpeciestableBindingNavigator.PerformLayout()
        CType(Me.SpeciestableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpeciesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BySpeciesToolStrip.ResumeLayout(False)
        Me.BySpeciesToolStrip.PerformLayout()
        CType(Me.Image2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SpeciesDataSet As Sea_Angling_Tick_List.SpeciesDataSet
    Friend WithEvents SpeciestableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpeciestableTableAdapter As Sea_Angling_Tick_List.SpeciesDataSetTableAdapters.SpeciestableTableAdapter
    Friend WithEvents SpeciestableBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents SpeciestableBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Record_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Species_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Shore_Caught_Record_WeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Boat_Caught_Record_WeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImagePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HabitatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TackleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BaitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Image2PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents BySpeciesToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SpeciesToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SpeciesToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BySpeciesToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
