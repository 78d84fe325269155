''' <summary>
''' Stand-in for the Windows Forms members that Mono lacks, so that the windows show, keep and
''' store their records, and take their searches, as they do on .NET (README, "Under Mono"). On .NET
''' it does nothing but the form's own Validate.
''' - Binding(..., formattingEnabled:=True) does not keep its argument, and a NULL picture is not
'''   shown as no picture.
''' - ContainerControl.Validate and BindingSource.EndEdit take nothing from the controls.
''' - The navigator's Add new does not move to the new record.
''' - A record changed under the current position (a new number after Save) is not shown again.
''' - A DataGridView does not show the rows of a refill, and its new-row line adds an empty record.
''' - A ToolStripTextBox sizes itself to its text, so an empty search box has no width.
''' The windows call MonoForm from their constructor and the data windows MonoValidate from their
''' Validate.
''' </summary>
Module MdlMonoForms
    Private ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing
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
            ' puts its new-row line into the refill as an empty record: it is bound again once filled.
            AddHandler source.ListChanged, Sub(sender, e)
                                               If e.ListChangedType <> ComponentModel.ListChangedType.Reset Then Exit Sub
                                               grid.DataSource = Nothing
                                               If source.Count > 0 Then grid.DataSource = source
                                           End Sub
        Next
        For Each navigator In ControlsOf(Of BindingNavigator)(form)
            Dim source = navigator.BindingSource
            ' The new record is the last one, where .NET's AddNew moves to.
            AddHandler navigator.AddNewItem.Click, Sub() source.Position = source.Count - 1
        Next
    End Sub

    ''' <summary>Writes every field changed since it was shown into the record, then validates the form.</summary>
    Public Function MonoValidate(ByVal form As ContainerControl) As Boolean
        If OnMono Then
            For Each grid In ControlsOf(Of DataGridView)(form)
                grid.EndEdit()
            Next
            For Each b In BindingsOf(form, Nothing)
                If Changed(b) Then b.WriteValue()
            Next
        End If
        Return form.Validate()
    End Function

    ''' <summary>Shows the current record again when it changes under the window, leaving what was changed in it.</summary>
    Private Sub ListChanged(ByVal form As Control, ByVal source As BindingSource, ByVal e As ComponentModel.ListChangedEventArgs)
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
        If Not Changed(b) Then e.Value = b.BindingManagerBase.GetItemProperties()(b.BindingMemberInfo.BindingField).GetValue(b.BindingManagerBase.Current)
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
