'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AnglersDiaryDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class AnglersDiaryDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMainTable As MainTableDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("MainTable")) Is Nothing) Then
                MyBase.Tables.Add(New MainTableDataTable(ds.Tables("MainTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MainTable() As MainTableDataTable
        Get
            Return Me.tableMainTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AnglersDiaryDataSet = CType(MyBase.Clone,AnglersDiaryDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("MainTable")) Is Nothing) Then
                MyBase.Tables.Add(New MainTableDataTable(ds.Tables("MainTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMainTable = CType(MyBase.Tables("MainTable"),MainTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMainTable) Is Nothing) Then
                Me.tableMainTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AnglersDiaryDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AnglersDiaryDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMainTable = New MainTableDataTable()
        MyBase.Tables.Add(Me.tableMainTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMainTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AnglersDiaryDataSet = New AnglersDiaryDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub MainTableRowChangeEventHandler(ByVal sender As Object, ByVal e As MainTableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Serializable()>  _
    Public Class MainTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRecords_No As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnSpecies As Global.System.Data.DataColumn
        
        Private columnRig As Global.System.Data.DataColumn
        
        Private columnSat_Nav_Position As Global.System.Data.DataColumn
        
        Private columnOthers_Present As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnPersonal_Best As Global.System.Data.DataColumn
        
        Private columnPersonal_First As Global.System.Data.DataColumn
        
        Private columnImage_1 As Global.System.Data.DataColumn
        
        Private columnImage_2 As Global.System.Data.DataColumn
        
        Private columnBait As Global.System.Data.DataColumn
        
        Private columnHabitat As Global.System.Data.DataColumn
        
        Private columnPreferred_Food As Global.System.Data.DataColumn
        
        Private columnShore_Caught_Record As Global.System.Data.DataColumn
        
        Private columnBoat_Caught_Record As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnHeight_Tide As Global.System.Data.DataColumn
        
        Private columnWind_speed As Global.System.Data.DataColumn
        
        Private columnWind_Direction As Global.System.Data.DataColumn
        
        Private columnSea_State As Global.System.Data.DataColumn
        
        Private columnBarometric_Reading As Global.System.Data.DataColumn
        
        Private columnGeneral_Weather_Conditions As Global.System.Data.DataColumn
        
        Private columnAir_Temp As Global.System.Data.DataColumn
        
        Private columnWater_Temp As Global.System.Data.DataColumn
        
        Private columnShore_or_Boat As Global.System.Data.DataColumn
        
        Private columnlocationRecNo As Global.System.Data.DataColumn
        
        Private columnstatetidetext As Global.System.Data.DataColumn
        
        Private columnUserDefine1 As Global.System.Data.DataColumn
        
        Private columnUserDefine2 As Global.System.Data.DataColumn
        
        Private columnUserDefine3 As Global.System.Data.DataColumn
        
        Private columnWeight_lb As Global.System.Data.DataColumn
        
        Private columnWeight_oz As Global.System.Data.DataColumn
        
        Private _columnWeight_lb_oz As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MainTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Records_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecords_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpeciesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sat_Nav_PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSat_Nav_Position
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Others_PresentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthers_Present
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Personal_BestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal_Best
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Personal_FirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal_First
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Image_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Image_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImage_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BaitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBait
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HabitatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHabitat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Preferred_FoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreferred_Food
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shore_Caught_RecordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShore_Caught_Record
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Boat_Caught_RecordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoat_Caught_Record
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Height_TideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight_Tide
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Wind_speedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWind_speed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Wind_DirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWind_Direction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sea_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSea_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Barometric_ReadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarometric_Reading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property General_Weather_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneral_Weather_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Air_TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAir_Temp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Water_TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWater_Temp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Shore_or_BoatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShore_or_Boat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property locationRecNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocationRecNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statetidetextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatetidetext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserDefine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserDefine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefine2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserDefine3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserDefine3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Weight_lbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight_lb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Weight_ozColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight_oz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Weight_lb_ozColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnWeight_lb_oz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MainTableRow
            Get
                Return CType(Me.Rows(index),MainTableRow)
            End Get
        End Property
        
        Public Event MainTableRowChanging As MainTableRowChangeEventHandler
        
        Public Event MainTableRowChanged As MainTableRowChangeEventHandler
        
        Public Event MainTableRowDeleting As MainTableRowChangeEventHandler
        
        Public Event MainTableRowDeleted As MainTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMainTableRow(ByVal row As MainTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMainTableRow( _
                    ByVal _Date As Date,  _
                    ByVal Location As String,  _
                    ByVal Species As String,  _
                    ByVal Rig As String,  _
                    ByVal Sat_Nav_Position As String,  _
                    ByVal Others_Present As String,  _
                    ByVal Notes As String,  _
                    ByVal Personal_Best As String,  _
                    ByVal Personal_First As String,  _
                    ByVal Image_1() As Byte,  _
                    ByVal Image_2() As Byte,  _
                    ByVal Bait As String,  _
                    ByVal Habitat As String,  _
                    ByVal Preferred_Food As String,  _
                    ByVal Shore_Caught_Record As String,  _
                    ByVal Boat_Caught_Record As String,  _
                    ByVal Description As String,  _
                    ByVal Height_Tide As Decimal,  _
                    ByVal Wind_speed As String,  _
                    ByVal Wind_Direction As String,  _
                    ByVal Sea_State As String,  _
                    ByVal Barometric_Reading As String,  _
                    ByVal General_Weather_Conditions As String,  _
                    ByVal Air_Temp As Integer,  _
                    ByVal Water_Temp As Integer,  _
                    ByVal Shore_or_Boat As String,  _
                    ByVal locationRecNo As Integer,  _
                    ByVal statetidetext As String,  _
                    ByVal UserDefine1 As String,  _
                    ByVal UserDefine2 As String,  _
                    ByVal UserDefine3 As String,  _
                    ByVal Weight_lb As Integer,  _
                    ByVal Weight_oz As Integer,  _
                    ByVal _Weight_lb_oz As String) As MainTableRow
            Dim rowMainTableRow As MainTableRow = CType(Me.NewRow,MainTableRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, _Date, Location, Species, Rig, Sat_Nav_Position, Others_Present, Notes, Personal_Best, Personal_First, Image_1, Image_2, Bait, Habitat, Preferred_Food, Shore_Caught_Record, Boat_Caught_Record, Description, Height_Tide, Wind_speed, Wind_Direction, Sea_State, Barometric_Reading, General_Weather_Conditions, Air_Temp, Water_Temp, Shore_or_Boat, locationRecNo, statetidetext, UserDefine1, UserDefine2, UserDefine3, Weight_lb, Weight_oz, _Weight_lb_oz}
            rowMainTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMainTableRow)
            Return rowMainTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecords_No(ByVal Records_No As Integer) As MainTableRow
            Return CType(Me.Rows.Find(New Object() {Records_No}),MainTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MainTableDataTable = CType(MyBase.Clone,MainTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MainTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRecords_No = MyBase.Columns("Records No")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnSpecies = MyBase.Columns("Species")
            Me.columnRig = MyBase.Columns("Rig")
            Me.columnSat_Nav_Position = MyBase.Columns("Sat Nav Position")
            Me.columnOthers_Present = MyBase.Columns("Others Present")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnPersonal_Best = MyBase.Columns("Personal Best")
            Me.columnPersonal_First = MyBase.Columns("Personal First")
            Me.columnImage_1 = MyBase.Columns("Image 1")
            Me.columnImage_2 = MyBase.Columns("Image 2")
            Me.columnBait = MyBase.Columns("Bait")
            Me.columnHabitat = MyBase.Columns("Habitat")
            Me.columnPreferred_Food = MyBase.Columns("Preferred Food")
            Me.columnShore_Caught_Record = MyBase.Columns("Shore Caught Record")
            Me.columnBoat_Caught_Record = MyBase.Columns("Boat Caught Record")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnHeight_Tide = MyBase.Columns("Height Tide")
            Me.columnWind_speed = MyBase.Columns("Wind speed")
            Me.columnWind_Direction = MyBase.Columns("Wind Direction")
            Me.columnSea_State = MyBase.Columns("Sea State")
            Me.columnBarometric_Reading = MyBase.Columns("Barometric Reading")
            Me.columnGeneral_Weather_Conditions = MyBase.Columns("General Weather Conditions")
            Me.columnAir_Temp = MyBase.Columns("Air Temp")
            Me.columnWater_Temp = MyBase.Columns("Water Temp")
            Me.columnShore_or_Boat = MyBase.Columns("Shore or Boat")
            Me.columnlocationRecNo = MyBase.Columns("locationRecNo")
            Me.columnstatetidetext = MyBase.Columns("statetidetext")
            Me.columnUserDefine1 = MyBase.Columns("UserDefine1")
            Me.columnUserDefine2 = MyBase.Columns("UserDefine2")
            Me.columnUserDefine3 = MyBase.Columns("UserDefine3")
            Me.columnWeight_lb = MyBase.Columns("Weight lb")
            Me.columnWeight_oz = MyBase.Columns("Weight oz")
            Me._columnWeight_lb_oz = MyBase.Columns("Weight lb+oz")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRecords_No = New Global.System.Data.DataColumn("Records No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecords_No)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnSpecies = New Global.System.Data.DataColumn("Species", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecies)
            Me.columnRig = New Global.System.Data.DataColumn("Rig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRig)
            Me.columnSat_Nav_Position = New Global.System.Data.DataColumn("Sat Nav Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSat_Nav_Position)
            Me.columnOthers_Present = New Global.System.Data.DataColumn("Others Present", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthers_Present)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnPersonal_Best = New Global.System.Data.DataColumn("Personal Best", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal_Best)
            Me.columnPersonal_First = New Global.System.Data.DataColumn("Personal First", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal_First)
            Me.columnImage_1 = New Global.System.Data.DataColumn("Image 1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage_1)
            Me.columnImage_2 = New Global.System.Data.DataColumn("Image 2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImage_2)
            Me.columnBait = New Global.System.Data.DataColumn("Bait", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBait)
            Me.columnHabitat = New Global.System.Data.DataColumn("Habitat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHabitat)
            Me.columnPreferred_Food = New Global.System.Data.DataColumn("Preferred Food", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreferred_Food)
            Me.columnShore_Caught_Record = New Global.System.Data.DataColumn("Shore Caught Record", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShore_Caught_Record)
            Me.columnBoat_Caught_Record = New Global.System.Data.DataColumn("Boat Caught Record", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoat_Caught_Record)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnHeight_Tide = New Global.System.Data.DataColumn("Height Tide", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight_Tide)
            Me.columnWind_speed = New Global.System.Data.DataColumn("Wind speed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWind_speed)
            Me.columnWind_Direction = New Global.System.Data.DataColumn("Wind Direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWind_Direction)
            Me.columnSea_State = New Global.System.Data.DataColumn("Sea State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSea_State)
            Me.columnBarometric_Reading = New Global.System.Data.DataColumn("Barometric Reading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarometric_Reading)
            Me.columnGeneral_Weather_Conditions = New Global.System.Data.DataColumn("General Weather Conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_Weather_Conditions)
            Me.columnAir_Temp = New Global.System.Data.DataColumn("Air Temp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAir_Temp)
            Me.columnWater_Temp = New Global.System.Data.DataColumn("Water Temp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWater_Temp)
            Me.columnShore_or_Boat = New Global.System.Data.DataColumn("Shore or Boat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShore_or_Boat)
            Me.columnlocationRecNo = New Global.System.Data.DataColumn("locationRecNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocationRecNo)
            Me.columnstatetidetext = New Global.System.Data.DataColumn("statetidetext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatetidetext)
            Me.columnUserDefine1 = New Global.System.Data.DataColumn("UserDefine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefine1)
            Me.columnUserDefine2 = New Global.System.Data.DataColumn("UserDefine2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefine2)
            Me.columnUserDefine3 = New Global.System.Data.DataColumn("UserDefine3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserDefine3)
            Me.columnWeight_lb = New Global.System.Data.DataColumn("Weight lb", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_lb)
            Me.columnWeight_oz = New Global.System.Data.DataColumn("Weight oz", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight_oz)
            Me._columnWeight_lb_oz = New Global.System.Data.DataColumn("Weight lb+oz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnWeight_lb_oz.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnWeight_lb_oz")
            Me._columnWeight_lb_oz.ExtendedProperties.Add("Generator_UserColumnName", "Weight lb+oz")
            MyBase.Columns.Add(Me._columnWeight_lb_oz)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecords_No}, true))
            Me.columnRecords_No.AutoIncrement = true
            Me.columnRecords_No.AllowDBNull = false
            Me.columnRecords_No.ReadOnly = true
            Me.columnRecords_No.Unique = true
            Me.columnLocation.MaxLength = 2147483647
            Me.columnSpecies.MaxLength = 2147483647
            Me.columnRig.MaxLength = 2147483647
            Me.columnSat_Nav_Position.MaxLength = 2147483647
            Me.columnOthers_Present.MaxLength = 2147483647
            Me.columnNotes.MaxLength = 2147483647
            Me.columnPersonal_Best.MaxLength = 2147483647
            Me.columnPersonal_First.MaxLength = 2147483647
            Me.columnBait.MaxLength = 2147483647
            Me.columnHabitat.MaxLength = 2147483647
            Me.columnPreferred_Food.MaxLength = 2147483647
            Me.columnShore_Caught_Record.MaxLength = 2147483647
            Me.columnBoat_Caught_Record.MaxLength = 2147483647
            Me.columnDescription.MaxLength = 2147483647
            Me.columnWind_speed.MaxLength = 2147483647
            Me.columnWind_Direction.MaxLength = 2147483647
            Me.columnSea_State.MaxLength = 2147483647
            Me.columnBarometric_Reading.MaxLength = 2147483647
            Me.columnGeneral_Weather_Conditions.MaxLength = 2147483647
            Me.columnShore_or_Boat.MaxLength = 2147483647
            Me.columnstatetidetext.MaxLength = 2147483647
            Me.columnUserDefine1.MaxLength = 2147483647
            Me.columnUserDefine2.MaxLength = 2147483647
            Me.columnUserDefine3.MaxLength = 2147483647
            Me._columnWeight_lb_oz.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMainTableRow() As MainTableRow
            Return CType(Me.NewRow,MainTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MainTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MainTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MainTableRowChangedEvent) Is Nothing) Then
                RaiseEvent MainTableRowChanged(Me, New MainTableRowChangeEvent(CType(e.Row,MainTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MainTableRowChangingEvent) Is Nothing) Then
                RaiseEvent MainTableRowChanging(Me, New MainTableRowChangeEvent(CType(e.Row,MainTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MainTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent MainTableRowDeleted(Me, New MainTableRowChangeEvent(CType(e.Row,MainTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MainTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent MainTableRowDeleting(Me, New MainTableRowChangeEvent(CType(e.Row,MainTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMainTableRow(ByVal row As MainTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AnglersDiaryDataSet = New AnglersDiaryDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MainTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MainTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableMainTable As MainTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMainTable = CType(Me.Table,MainTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Records_No() As Integer
            Get
                Return CType(Me(Me.tableMainTable.Records_NoColumn),Integer)
            End Get
            Set
                Me(Me.tableMainTable.Records_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Species() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.SpeciesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Species' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.SpeciesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rig() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.RigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rig' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.RigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sat_Nav_Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Sat_Nav_PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sat Nav Position' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Sat_Nav_PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Others_Present() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Others_PresentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Others Present' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Others_PresentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Personal_Best() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Personal_BestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal Best' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Personal_BestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Personal_First() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Personal_FirstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal First' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Personal_FirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image_1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Image_1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image 1' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Image_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Image_2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Image_2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Image 2' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Image_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bait() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.BaitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bait' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.BaitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Habitat() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.HabitatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Habitat' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.HabitatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preferred_Food() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Preferred_FoodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preferred Food' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Preferred_FoodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shore_Caught_Record() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Shore_Caught_RecordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shore Caught Record' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Shore_Caught_RecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Boat_Caught_Record() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Boat_Caught_RecordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Boat Caught Record' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Boat_Caught_RecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height_Tide() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Height_TideColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height Tide' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Height_TideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wind_speed() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Wind_speedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wind speed' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Wind_speedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wind_Direction() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Wind_DirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wind Direction' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Wind_DirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sea_State() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Sea_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sea State' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Sea_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Barometric_Reading() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Barometric_ReadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Barometric Reading' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Barometric_ReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property General_Weather_Conditions() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.General_Weather_ConditionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'General Weather Conditions' in table 'MainTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.General_Weather_ConditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Air_Temp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Air_TempColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Air Temp' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Air_TempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Water_Temp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Water_TempColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Water Temp' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Water_TempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shore_or_Boat() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Shore_or_BoatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shore or Boat' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Shore_or_BoatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property locationRecNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.locationRecNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'locationRecNo' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.locationRecNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statetidetext() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.statetidetextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statetidetext' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.statetidetextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserDefine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.UserDefine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefine1' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.UserDefine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserDefine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.UserDefine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefine2' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.UserDefine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserDefine3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.UserDefine3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefine3' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.UserDefine3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight_lb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Weight_lbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight lb' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Weight_lbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight_oz() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMainTable.Weight_ozColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight oz' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable.Weight_ozColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Weight_lb_oz() As String
            Get
                Try 
                    Return CType(Me(Me.tableMainTable._Weight_lb_ozColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight lb+oz' in table 'MainTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainTable._Weight_lb_ozColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableMainTable.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationNull()
            Me(Me.tableMainTable.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeciesNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.SpeciesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeciesNull()
            Me(Me.tableMainTable.SpeciesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRigNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.RigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRigNull()
            Me(Me.tableMainTable.RigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSat_Nav_PositionNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Sat_Nav_PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSat_Nav_PositionNull()
            Me(Me.tableMainTable.Sat_Nav_PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOthers_PresentNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Others_PresentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOthers_PresentNull()
            Me(Me.tableMainTable.Others_PresentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableMainTable.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonal_BestNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Personal_BestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersonal_BestNull()
            Me(Me.tableMainTable.Personal_BestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonal_FirstNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Personal_FirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersonal_FirstNull()
            Me(Me.tableMainTable.Personal_FirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImage_1Null() As Boolean
            Return Me.IsNull(Me.tableMainTable.Image_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImage_1Null()
            Me(Me.tableMainTable.Image_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImage_2Null() As Boolean
            Return Me.IsNull(Me.tableMainTable.Image_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImage_2Null()
            Me(Me.tableMainTable.Image_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaitNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.BaitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaitNull()
            Me(Me.tableMainTable.BaitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHabitatNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.HabitatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHabitatNull()
            Me(Me.tableMainTable.HabitatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreferred_FoodNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Preferred_FoodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreferred_FoodNull()
            Me(Me.tableMainTable.Preferred_FoodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShore_Caught_RecordNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Shore_Caught_RecordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShore_Caught_RecordNull()
            Me(Me.tableMainTable.Shore_Caught_RecordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoat_Caught_RecordNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Boat_Caught_RecordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoat_Caught_RecordNull()
            Me(Me.tableMainTable.Boat_Caught_RecordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableMainTable.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeight_TideNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Height_TideColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeight_TideNull()
            Me(Me.tableMainTable.Height_TideColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWind_speedNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Wind_speedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWind_speedNull()
            Me(Me.tableMainTable.Wind_speedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWind_DirectionNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Wind_DirectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWind_DirectionNull()
            Me(Me.tableMainTable.Wind_DirectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSea_StateNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Sea_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSea_StateNull()
            Me(Me.tableMainTable.Sea_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarometric_ReadingNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Barometric_ReadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarometric_ReadingNull()
            Me(Me.tableMainTable.Barometric_ReadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeneral_Weather_ConditionsNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.General_Weather_ConditionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeneral_Weather_ConditionsNull()
            Me(Me.tableMainTable.General_Weather_ConditionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAir_TempNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Air_TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAir_TempNull()
            Me(Me.tableMainTable.Air_TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWater_TempNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Water_TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWater_TempNull()
            Me(Me.tableMainTable.Water_TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShore_or_BoatNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Shore_or_BoatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShore_or_BoatNull()
            Me(Me.tableMainTable.Shore_or_BoatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocationRecNoNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.locationRecNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocationRecNoNull()
            Me(Me.tableMainTable.locationRecNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatetidetextNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.statetidetextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatetidetextNull()
            Me(Me.tableMainTable.statetidetextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserDefine1Null() As Boolean
            Return Me.IsNull(Me.tableMainTable.UserDefine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserDefine1Null()
            Me(Me.tableMainTable.UserDefine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserDefine2Null() As Boolean
            Return Me.IsNull(Me.tableMainTable.UserDefine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserDefine2Null()
            Me(Me.tableMainTable.UserDefine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserDefine3Null() As Boolean
            Return Me.IsNull(Me.tableMainTable.UserDefine3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserDefine3Null()
            Me(Me.tableMainTable.UserDefine3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeight_lbNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Weight_lbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeight_lbNull()
            Me(Me.tableMainTable.Weight_lbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeight_ozNull() As Boolean
            Return Me.IsNull(Me.tableMainTable.Weight_ozColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeight_ozNull()
            Me(Me.tableMainTable.Weight_ozColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Weight_lb_ozNull() As Boolean
            Return Me.IsNull(Me.tableMainTable._Weight_lb_ozColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Weight_lb_ozNull()
            Me(Me.tableMainTable._Weight_lb_ozColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MainTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MainTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MainTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MainTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
