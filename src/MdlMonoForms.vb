''' <summary>
''' Stand-in for the Windows Forms members that Mono lacks, so that the windows show, keep and
''' store their records, and take their searches, as they do on .NET (README, "Under Mono"). On .NET
''' it does nothing but the form's own Validate.
''' - Binding(..., formattingEnabled:=True) does not keep its argument, and a NULL picture is not
'''   shown as no picture.
''' - ContainerControl.Validate and BindingSource.EndEdit take nothing from the controls.
''' - The navigator takes nothing from the controls before it moves or adds, and its Add new does
'''   not move to the new record.
''' - An emptied date is parsed as 1 January 0001.
''' - A record changed under the current position (a new number after Save) is not shown again.
''' - A list left with no records leaves the last record's values in the fields.
''' - A DataGridView does not show the rows of a refill. Its new-row line puts in a record as soon
'''   as it is entered, two when entered from the last row or on a list with none, and keeps them
'''   when left untyped. It adds a line each time its list reports a new record, which Mono's list
'''   does twice. An edit ended in the record that the line put in cancels that record and can end
'''   the program.
''' - A ToolStripTextBox sizes itself to its text, so an empty search box has no width.
''' The windows call MonoForm from their constructor and the data windows MonoValidate from their
''' Validate.
''' </summary>
Module MdlMonoForms
    Private ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
    ' Mono's grid notes in new_row_editing that the record its new-row line put in takes the line's
    ' place; PrepareEditingRow shows the line again.
    Private ReadOnly NonPublicInstance As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    Private ReadOnly NewRowEditing As Reflection.FieldInfo = GetType(DataGridView).GetField("new_row_editing", NonPublicInstance)
    Private ReadOnly PrepareEditingRow As Reflection.MethodInfo = GetType(DataGridView).GetMethod("PrepareEditingRow", NonPublicInstance)
    Private ReadOnly RemoveRow As Reflection.MethodInfo = GetType(DataGridViewRowCollection).GetMethod("RemoveInternal", NonPublicInstance)
    ' What each binding last put into its control or took from it: a control whose value differs
    ' has been changed since, by the user or by the program.
    Private ReadOnly Shown As New Runtime.CompilerServices.ConditionalWeakTable(Of Binding, Runtime.CompilerServices.StrongBox(Of Object))

    Public Sub MonoForm(ByVal form As Form)
        If Not OnMono Then Exit Sub
        For Each strip In ControlsOf(Of ToolStrip)(form)
            For Each item As ToolStripItem In strip.Items
                ' 100 is Windows Forms' default width of a ToolStripTextBox.
                If TypeOf item Is ToolStripTextBox AndAlso item.AutoSize Then CType(item, ToolStripTextBox).TextBox.MinimumSize = New Size(100, 0)
            Next
            strip.PerformLayout()
        Next
        Dim sources As New List(Of BindingSource)
        For Each b In BindingsOf(form, Nothing)
            b.FormattingEnabled = True
            AddHandler b.BindingComplete, AddressOf BindingDone
            AddHandler b.Parse, AddressOf Parsing
            If Not sources.Contains(b.DataSource) Then sources.Add(b.DataSource)
        Next
        For Each source In sources
            AddHandler source.ListChanged, Sub(sender, e) ListChanged(form, sender, e)
        Next
        For Each grid In ControlsOf(Of DataGridView)(form)
            Dim source As BindingSource = grid.DataSource
            ' Mono's grid keeps the rows it was bound to, and bound while a refill is under way it
            ' puts its new-row line into the refill as an empty record: it is bound again once filled,
            ' and a list left empty once the refill is over, so that its new-row line puts in records.
            ' A record put in is reported again when it is ended: the line that the grid adds then,
            ' the last, is taken out.
            AddHandler source.ListChanged, Sub(sender, e)
                                               If e.ListChangedType = ComponentModel.ListChangedType.ItemAdded AndAlso
                                                  grid.Rows.Count > source.Count + If(NewRowEditing.GetValue(grid), 0, 1) Then RemoveRow.Invoke(grid.Rows, {grid.Rows(grid.Rows.Count - 1)})
                                               If e.ListChangedType <> ComponentModel.ListChangedType.Reset Then Exit Sub
                                               grid.DataSource = Nothing
                                               If source.Count > 0 Then
                                                   grid.DataSource = source
                                               ElseIf form.IsHandleCreated Then
                                                   form.BeginInvoke(New MethodInvoker(Sub() If grid.DataSource Is Nothing Then grid.DataSource = source))
                                               End If
                                           End Sub
            ' Its current cell entering the new-row line puts in a record that stays when the user
            ' leaves the line without typing: .NET drops the one that it puts in.
            AddHandler grid.CurrentCellChanged, Sub() If form.IsHandleCreated Then form.BeginInvoke(New MethodInvoker(Sub() DropUntyped(source)))
            ' Entered from the last row, the line takes the current cell away as it goes and puts in
            ' a second record: the current cell steps back to the last row first, as a click does. With
            ' no row above the line it leaves the grid, and comes back to its column on the new record.
            Dim column = 0
            AddHandler grid.CurrentCellChanged, Sub()
                                                    If grid.CurrentCellAddress.Y <> source.Count OrElse grid.CurrentCellAddress.Y <> grid.NewRowIndex OrElse NewRowEditing.GetValue(grid) Then Exit Sub
                                                    column = grid.CurrentCellAddress.X
                                                    grid.CurrentCell = If(grid.NewRowIndex > 0, grid(column, grid.NewRowIndex - 1), Nothing)
                                                End Sub
            ' The record that the line put in is then a record like any other, with the line below
            ' it, as a fresh bind shows it.
            AddHandler grid.UserAddedRow, Sub()
                                              NewRowEditing.SetValue(grid, False)
                                              PrepareEditingRow.Invoke(grid, {False, False})
                                              If grid.CurrentCellAddress.Y = 0 Then grid.CurrentCell = grid(column, 0)
                                          End Sub
        Next
        For Each navigator In ControlsOf(Of BindingNavigator)(form)
            Dim source = navigator.BindingSource
            ' .NET's navigator takes the changed fields into the record before it moves or adds:
            ' the navigator's own handlers are hooked again, behind one that does.
            For Each slot In {"MoveFirstItem", "MovePreviousItem", "MoveNextItem", "MoveLastItem", "AddNewItem"}.Select(Function(name) GetType(BindingNavigator).GetProperty(name))
                Dim item As ToolStripItem = slot.GetValue(navigator)
                slot.SetValue(navigator, Nothing)
                AddHandler item.Click, Sub() TakeChanged(form)
                slot.SetValue(navigator, item)
            Next
            ' The new record is the last one, where .NET's AddNew moves to.
            AddHandler navigator.AddNewItem.Click, Sub() source.Position = source.Count - 1
        Next
    End Sub

    ''' <summary>Writes every field changed since it was shown into the record, then validates the form.</summary>
    Public Function MonoValidate(ByVal form As ContainerControl) As Boolean
        If OnMono Then TakeChanged(form)
        Return form.Validate()
    End Function

    Private Sub TakeChanged(ByVal form As Control)
        For Each grid In ControlsOf(Of DataGridView)(form)
            grid.EndEdit()
        Next
        For Each b In BindingsOf(form, Nothing)
            If Changed(b) Then b.WriteValue()
        Next
    End Sub

    ''' <summary>
    ''' Shows the current record again when it changes under the window, leaving what was changed in
    ''' it; a list left with no records empties the fields, as .NET does.
    ''' </summary>
    Private Sub ListChanged(ByVal form As Control, ByVal source As BindingSource, ByVal e As ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = ComponentModel.ListChangedType.Reset AndAlso source.Count = 0 Then
            For Each b In BindingsOf(form, source)
                Dim target = ComponentModel.TypeDescriptor.GetProperties(b.Control)(b.PropertyName)
                If Not target.PropertyType.IsValueType Then target.SetValue(b.Control, Nothing)
                Shown.GetOrCreateValue(b).Value = target.GetValue(b.Control)
            Next
        End If
        If e.ListChangedType <> ComponentModel.ListChangedType.ItemChanged OrElse e.NewIndex <> source.Position Then Exit Sub
        For Each b In BindingsOf(form, source)
            If Not Changed(b) Then b.ReadValue()
        Next
    End Sub

    ''' <summary>Notes what a binding has shown or taken; a NULL picture shows none, as on .NET.</summary>
    Private Sub BindingDone(ByVal sender As Object, ByVal e As BindingCompleteEventArgs)
        Dim target = ComponentModel.TypeDescriptor.GetProperties(e.Binding.Control)(e.Binding.PropertyName)
        If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate AndAlso e.Exception IsNot Nothing AndAlso
           Not target.PropertyType.IsValueType Then target.SetValue(e.Binding.Control, Nothing)
        Shown.GetOrCreateValue(e.Binding).Value = target.GetValue(e.Binding.Control)
    End Sub

    ''' <summary>
    ''' Mono takes a control's value into the record whenever the control loses the focus, .NET only
    ''' when it was changed: an unchanged control gives the record back its own value.
    ''' </summary>
    Private Sub Parsing(ByVal sender As Object, ByVal e As ConvertEventArgs)
        Dim b As Binding = sender
        Dim field = b.BindingManagerBase.GetItemProperties()(b.BindingMemberInfo.BindingField)
        ' .NET does not parse an emptied date, where Mono makes it 1 January 0001: the record keeps its date.
        If Not Changed(b) OrElse (field.PropertyType Is GetType(Date) AndAlso Equals(e.Value, "")) Then e.Value = field.GetValue(b.BindingManagerBase.Current)
    End Sub

    ''' <summary>Drops the records put in and left with nothing typed, but the current one, once none is being put in.</summary>
    Private Sub DropUntyped(ByVal source As BindingSource)
        Dim current As DataRowView = source.Current
        ' Mono's grid cancels the record being put in when a record before it goes.
        If current IsNot Nothing AndAlso current.IsNew Then Exit Sub
        For Each record In source.List.Cast(Of DataRowView)().Where(Function(r) r IsNot current AndAlso r.Row.RowState = DataRowState.Added AndAlso
            r.Row.Table.Columns.Cast(Of DataColumn)().All(Function(c) c.AutoIncrement OrElse Equals(r.Row(c), c.DefaultValue))).ToList()
            record.Delete()
        Next
    End Sub

    Private Function Changed(ByVal b As Binding) As Boolean
        Return Not Equals(ComponentModel.TypeDescriptor.GetProperties(b.Control)(b.PropertyName).GetValue(b.Control), Shown.GetOrCreateValue(b).Value)
    End Function

    Private Iterator Function BindingsOf(ByVal form As Control, ByVal source As BindingSource) As IEnumerable(Of Binding)
        For Each c In ControlsOf(Of Control)(form)
            For Each b As Binding In c.DataBindings
                If TypeOf b.DataSource Is BindingSource AndAlso (source Is Nothing OrElse b.DataSource Is source) Then Yield b
            Next
        Next
    End Function

    Private Iterator Function ControlsOf(Of T As Control)(ByVal parent As Control) As IEnumerable(Of T)
        For Each child As Control In parent.Controls
            If TypeOf child Is T Then Yield DirectCast(child, T)
            For Each inner In ControlsOf(Of T)(child)
                Yield inner
            Next
        Next
    End Function
End Module
