<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLocation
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
        Dim Record_NoLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim Name_of_areaLabel As System.Windows.Forms.Label
        Dim Sat_Nav_PositionLabel As System.Windows.Forms.Label
        Dim Grid_ReferenceLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim Shore_or_BoatLabel As System.Windows.Forms.Label
        Dim DepthLabel As System.Windows.Forms.Label
        Dim BottomLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLocation))
        Me.LocationBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.LocationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocationDataSet = New Sea_Angling_Tick_List.LocationDataSet()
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
        Me.LocationBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Record_NoTextBox = New System.Windows.Forms.TextBox()
        Me.CountryTextBox = New System.Windows.Forms.TextBox()
        Me.CountyTextBox = New System.Windows.Forms.TextBox()
        Me.Name_of_areaTextBox = New System.Windows.Forms.TextBox()
        Me.Sat_Nav_PositionTextBox = New System.Windows.Forms.TextBox()
        Me.Grid_ReferenceTextBox = New System.Windows.Forms.TextBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.ImagePictureBox = New System.Windows.Forms.PictureBox()
        Me.Shore_or_BoatComboBox = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DepthTextBox = New System.Windows.Forms.TextBox()
        Me.BottomComboBox = New System.Windows.Forms.ComboBox()
        Me.ByLocationToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LocationToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LocationToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ByLocationToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LocationTableAdapter = New Sea_Angling_Tick_List.LocationDataSetTableAdapters.locationTableAdapter()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Record_NoLabel = New System.Windows.Forms.Label()
        CountryLabel = New System.Windows.Forms.Label()
        Name_of_areaLabel = New System.Windows.Forms.Label()
        Sat_Nav_PositionLabel = New System.Windows.Forms.Label()
        Grid_ReferenceLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        Shore_or_BoatLabel = New System.Windows.Forms.Label()
        DepthLabel = New System.Windows.Forms.Label()
        BottomLabel = New System.Windows.Forms.Label()
        CType(Me.LocationBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LocationBindingNavigator.SuspendLayout()
        CType(Me.LocationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ByLocationToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Record_NoLabel
        '
        Record_NoLabel.AutoSize = True
        Record_NoLabel.BackColor = System.Drawing.Color.Transparent
        Record_NoLabel.Location = New System.Drawing.Point(534, 6)
        Record_NoLabel.Name = "Record_NoLabel"
        Record_NoLabel.Size = New System.Drawing.Size(53, 13)
        Record_NoLabel.TabIndex = 1
        Record_NoLabel.Text = "Index No:"
        '
        'CountryLabel
        '
        CountryLabel.AutoSize = True
        CountryLabel.Location = New System.Drawing.Point(319, 110)
        CountryLabel.Name = "CountryLabel"
        CountryLabel.Size = New System.Drawing.Size(46, 13)
        CountryLabel.TabIndex = 3
        CountryLabel.Text = "Country:"
        '
        'Name_of_areaLabel
        '
        Name_of_areaLabel.AutoSize = True
        Name_of_areaLabel.Location = New System.Drawing.Point(14, 66)
        Name_of_areaLabel.Name = "Name_of_areaLabel"
        Name_of_areaLabel.Size = New System.Drawing.Size(94, 13)
        Name_of_areaLabel.TabIndex = 7
        Name_of_areaLabel.Text = "Name of Location:"
        '
        'Sat_Nav_PositionLabel
        '
        Sat_Nav_PositionLabel.AutoSize = True
        Sat_Nav_PositionLabel.Location = New System.Drawing.Point(14, 152)
        Sat_Nav_PositionLabel.Name = "Sat_Nav_PositionLabel"
        Sat_Nav_PositionLabel.Size = New System.Drawing.Size(89, 13)
        Sat_Nav_PositionLabel.TabIndex = 9
        Sat_Nav_PositionLabel.Text = "Sat Nav Position:"
        '
        'Grid_ReferenceLabel
        '
        Grid_ReferenceLabel.AutoSize = True
        Grid_ReferenceLabel.Location = New System.Drawing.Point(20, 195)
        Grid_ReferenceLabel.Name = "Grid_ReferenceLabel"
        Grid_ReferenceLabel.Size = New System.Drawing.Size(82, 13)
        Grid_ReferenceLabel.TabIndex = 11
        Grid_ReferenceLabel.Text = "Grid Reference:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(64, 238)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(38, 13)
        NotesLabel.TabIndex = 13
        NotesLabel.Text = "Notes:"
        '
        'Shore_or_BoatLabel
        '
        Shore_or_BoatLabel.AutoSize = True
        Shore_or_BoatLabel.Location = New System.Drawing.Point(547, 66)
        Shore_or_BoatLabel.Name = "Shore_or_BoatLabel"
        Shore_or_BoatLabel.Size = New System.Drawing.Size(75, 13)
        Shore_or_BoatLabel.TabIndex = 17
        Shore_or_BoatLabel.Text = "Shore or Boat:"
        '
        'DepthLabel
        '
        DepthLabel.AutoSize = True
        DepthLabel.Location = New System.Drawing.Point(337, 155)
        DepthLabel.Name = "DepthLabel"
        DepthLabel.Size = New System.Drawing.Size(39, 13)
        DepthLabel.TabIndex = 60
        DepthLabel.Text = "Depth:"
        '
        'BottomLabel
        '
        BottomLabel.AutoSize = True
        BottomLabel.Location = New System.Drawing.Point(306, 198)
        BottomLabel.Name = "BottomLabel"
        BottomLabel.Size = New System.Drawing.Size(70, 13)
        BottomLabel.TabIndex = 61
        BottomLabel.Text = "Bottom Type:"
        '
        'LocationBindingNavigator
        '
        Me.LocationBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LocationBindingNavigator.BindingSource = Me.LocationBindingSource
        Me.LocationBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LocationBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LocationBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LocationBindingNavigatorSaveItem})
        Me.LocationBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LocationBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LocationBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LocationBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LocationBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LocationBindingNavigator.Name = "LocationBindingNavigator"
        Me.LocationBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LocationBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.LocationBindingNavigator.Size = New System.Drawing.Size(758, 25)
        Me.LocationBindingNavigator.TabIndex = 0
        Me.LocationBindingNavigator.Text = "BindingNavigator1"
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
        'LocationBindingSource
        '
        Me.LocationBindingSource.DataMember = "location"
        Me.LocationBindingSource.DataSource = Me.LocationDataSet
        '
        'LocationDataSet
        '
        Me.LocationDataSet.DataSetName = "LocationDataSet"
        Me.LocationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'LocationBindingNavigatorSaveItem
        '
        Me.LocationBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LocationBindingNavigatorSaveItem.Image = CType(resources.GetObject("LocationBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LocationBindingNavigatorSaveItem.Name = "LocationBindingNavigatorSaveItem"
        Me.LocationBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LocationBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Record_NoTextBox
        '
        Me.Record_NoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "Record No", True))
        Me.Record_NoTextBox.Location = New System.Drawing.Point(588, 3)
        Me.Record_NoTextBox.Name = "Record_NoTextBox"
        Me.Record_NoTextBox.ReadOnly = True
        Me.Record_NoTextBox.Size = New System.Drawing.Size(52, 20)
        Me.Record_NoTextBox.TabIndex = 2
        Me.Record_NoTextBox.TabStop = False
        '
        'CountryTextBox
        '
        Me.CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "Country", True))
        Me.CountryTextBox.Location = New System.Drawing.Point(371, 110)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(152, 20)
        Me.CountryTextBox.TabIndex = 2
        '
        'CountyTextBox
        '
        Me.CountyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "County", True))
        Me.CountyTextBox.Location = New System.Drawing.Point(108, 109)
        Me.CountyTextBox.Name = "CountyTextBox"
        Me.CountyTextBox.Size = New System.Drawing.Size(190, 20)
        Me.CountyTextBox.TabIndex = 1
        '
        'Name_of_areaTextBox
        '
        Me.Name_of_areaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "Name of area", True))
        Me.Name_of_areaTextBox.Location = New System.Drawing.Point(108, 66)
        Me.Name_of_areaTextBox.Name = "Name_of_areaTextBox"
        Me.Name_of_areaTextBox.Size = New System.Drawing.Size(415, 20)
        Me.Name_of_areaTextBox.TabIndex = 0
        '
        'Sat_Nav_PositionTextBox
        '
        Me.Sat_Nav_PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "Sat Nav Position", True))
        Me.Sat_Nav_PositionTextBox.Location = New System.Drawing.Point(109, 152)
        Me.Sat_Nav_PositionTextBox.Name = "Sat_Nav_PositionTextBox"
        Me.Sat_Nav_PositionTextBox.Size = New System.Drawing.Size(189, 20)
        Me.Sat_Nav_PositionTextBox.TabIndex = 3
        '
        'Grid_ReferenceTextBox
        '
        Me.Grid_ReferenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "Grid Reference", True))
        Me.Grid_ReferenceTextBox.Location = New System.Drawing.Point(108, 195)
        Me.Grid_ReferenceTextBox.Name = "Grid_ReferenceTextBox"
        Me.Grid_ReferenceTextBox.Size = New System.Drawing.Size(190, 20)
        Me.Grid_ReferenceTextBox.TabIndex = 5
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "Notes", True))
        Me.NotesTextBox.Location = New System.Drawing.Point(108, 238)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotesTextBox.Size = New System.Drawing.Size(415, 75)
        Me.NotesTextBox.TabIndex = 7
        '
        'ImagePictureBox
        '
        Me.ImagePictureBox.BackColor = System.Drawing.SystemColors.Window
        Me.ImagePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImagePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.LocationBindingSource, "Image", True))
        Me.ImagePictureBox.Location = New System.Drawing.Point(537, 115)
        Me.ImagePictureBox.Name = "ImagePictureBox"
        Me.ImagePictureBox.Size = New System.Drawing.Size(200, 200)
        Me.ImagePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagePictureBox.TabIndex = 16
        Me.ImagePictureBox.TabStop = False
        '
        'Shore_or_BoatComboBox
        '
        Me.Shore_or_BoatComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "Shore or Boat", True))
        Me.Shore_or_BoatComboBox.FormattingEnabled = True
        Me.Shore_or_BoatComboBox.Items.AddRange(New Object() {"Shore", "Boat"})
        Me.Shore_or_BoatComboBox.Location = New System.Drawing.Point(628, 65)
        Me.Shore_or_BoatComboBox.Name = "Shore_or_BoatComboBox"
        Me.Shore_or_BoatComboBox.Size = New System.Drawing.Size(96, 21)
        Me.Shore_or_BoatComboBox.TabIndex = 8
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.Location = New System.Drawing.Point(580, 321)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 25)
        Me.Button5.TabIndex = 58
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.Location = New System.Drawing.Point(648, 321)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 25)
        Me.Button3.TabIndex = 57
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button2.Location = New System.Drawing.Point(614, 321)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 25)
        Me.Button2.TabIndex = 56
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(180, 324)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(239, 22)
        Me.Button1.TabIndex = 59
        Me.Button1.TabStop = False
        Me.Button1.Text = "Use This Location For My Record"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(59, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "County:"
        '
        'DepthTextBox
        '
        Me.DepthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "Depth", True))
        Me.DepthTextBox.Location = New System.Drawing.Point(382, 155)
        Me.DepthTextBox.Name = "DepthTextBox"
        Me.DepthTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DepthTextBox.TabIndex = 4
        '
        'BottomComboBox
        '
        Me.BottomComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocationBindingSource, "Bottom", True))
        Me.BottomComboBox.FormattingEnabled = True
        Me.BottomComboBox.Items.AddRange(New Object() {"Mud", "Sand", "Gravel", "Shingle", "Boulders", "Smooth Rock", "Rock Gullies", "Rock Pinnacles", "Mixed Sand and Rock"})
        Me.BottomComboBox.Location = New System.Drawing.Point(382, 194)
        Me.BottomComboBox.Name = "BottomComboBox"
        Me.BottomComboBox.Size = New System.Drawing.Size(141, 21)
        Me.BottomComboBox.TabIndex = 6
        '
        'ByLocationToolStrip
        '
        Me.ByLocationToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.ByLocationToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ByLocationToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LocationToolStripLabel, Me.LocationToolStripTextBox, Me.ByLocationToolStripButton})
        Me.ByLocationToolStrip.Location = New System.Drawing.Point(180, 33)
        Me.ByLocationToolStrip.Name = "ByLocationToolStrip"
        Me.ByLocationToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ByLocationToolStrip.Size = New System.Drawing.Size(276, 25)
        Me.ByLocationToolStrip.TabIndex = 63
        Me.ByLocationToolStrip.Text = "ByLocationToolStrip"
        '
        'LocationToolStripLabel
        '
        Me.LocationToolStripLabel.Name = "LocationToolStripLabel"
        Me.LocationToolStripLabel.Size = New System.Drawing.Size(113, 22)
        Me.LocationToolStripLabel.Text = "Search for a Location:"
        '
        'LocationToolStripTextBox
        '
        Me.LocationToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocationToolStripTextBox.Name = "LocationToolStripTextBox"
        Me.LocationToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ByLocationToolStripButton
        '
        Me.ByLocationToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ByLocationToolStripButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.ByLocationToolStripButton.ForeColor = System.Drawing.Color.BlueViolet
        Me.ByLocationToolStripButton.Name = "ByLocationToolStripButton"
        Me.ByLocationToolStripButton.Size = New System.Drawing.Size(58, 22)
        Me.ByLocationToolStripButton.Text = "Click Here"
        Me.ByLocationToolStripButton.ToolTipText = "Example: Type '%mouth% for all locations with 'mouth' in the name."
        '
        'LocationTableAdapter
        '
        Me.LocationTableAdapter.ClearBeforeFill = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(658, 345)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 12)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "Get Image on the Web"
        '
        'Button11
        '
        Me.Button11.BackgroundImage = My.Resources.Resources.Download_Gray
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button11.Location = New System.Drawing.Point(682, 321)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(47, 24)
        Me.Button11.TabIndex = 80
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = True
        '
        'FrmLocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 365)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.ByLocationToolStrip)
        Me.Controls.Add(BottomLabel)
        Me.Controls.Add(Me.BottomComboBox)
        Me.Controls.Add(DepthLabel)
        Me.Controls.Add(Me.DepthTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Record_NoLabel)
        Me.Controls.Add(Me.Record_NoTextBox)
        Me.Controls.Add(CountryLabel)
        Me.Controls.Add(Me.CountryTextBox)
        Me.Controls.Add(Me.CountyTextBox)
        Me.Controls.Add(Name_of_areaLabel)
        Me.Controls.Add(Me.Name_of_areaTextBox)
        Me.Controls.Add(Sat_Nav_PositionLabel)
        Me.Controls.Add(Me.Sat_Nav_PositionTextBox)
        Me.Controls.Add(Grid_ReferenceLabel)
        Me.Controls.Add(Me.Grid_ReferenceTextBox)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.ImagePictureBox)
        Me.Controls.Add(Shore_or_BoatLabel)
        Me.Controls.Add(Me.Shore_or_BoatComboBox)
        Me.Controls.Add(Me.LocationBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmLocation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sea Anglers Diary; Location Database"
        CType(Me.LocationBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LocationBindingNavigator.ResumeLayout(False)
        Me.LocationBindingNavigator.PerformLayout()
        CType(Me.LocationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ByLocationToolStrip.ResumeLayout(False)
        Me.ByLocationToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LocationDataSet As Sea_Angling_Tick_List.LocationDataSet
    Friend WithEvents LocationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocationTableAdapter As Sea_Angling_Tick_List.LocationDataSetTableAdapters.locationTableAdapter
    Friend WithEvents LocationBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents LocationBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Record_NoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Name_of_areaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sat_Nav_PositionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Grid_ReferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImagePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Shore_or_BoatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DepthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BottomComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ByLocationToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents LocationToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents LocationToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ByLocationToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button

End Class
