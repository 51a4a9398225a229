Imports System.ComponentModel

''' <summary>
''' For Mono: a BindingSource that raises PositionChanged as .NET does. Mono raises it on every list
''' reset, also when an empty list stays without a position, so a handler that clears the form and
''' binds the list anew would call itself without end.
''' </summary>
Public Class MonoBindingSource
    Inherits System.Windows.Forms.BindingSource

    Private _lastPosition As Integer = -1
    Private _deleting As Boolean

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    Protected Overrides Sub OnPositionChanged(ByVal e As EventArgs)
        If _deleting OrElse (Position = -1 AndAlso _lastPosition = -1) Then Return
        _lastPosition = Position
        MyBase.OnPositionChanged(e)
    End Sub

    ''' <summary>
    ''' Mono moves the position off a deleted row with CurrentChanged alone; .NET raises PositionChanged too.
    ''' When the last row goes, Mono raises it before its grid hears of the deletion, as .NET does, but its
    ''' grid then removes the row even where a handler has bound the list anew and the grid has no rows
    ''' left (ArgumentOutOfRangeException); .NET's grid passes over a deletion its rows already show. So
    ''' PositionChanged waits here until the bound controls have taken the deletion.
    ''' </summary>
    Protected Overrides Sub OnListChanged(ByVal e As ListChangedEventArgs)
        _deleting = e.ListChangedType = ListChangedType.ItemDeleted
        Try
            MyBase.OnListChanged(e)
        Finally
            _deleting = False
        End Try
        If e.ListChangedType = ListChangedType.ItemDeleted AndAlso Position <> _lastPosition Then OnPositionChanged(EventArgs.Empty)
    End Sub

End Class

''' <summary>
''' For Mono: its Binding constructor drops the formattingEnabled argument, so the designer's
''' bindings, all made with True, would throw where .NET reports a value that a control cannot
''' show (a new record's empty date) or parse. This switches formatting on as the designer asked.
''' The designers also bind check boxes' CheckState to Boolean fields and up-downs' Decimal Value
''' to Nullable number fields; .NET's binding converts between these itself, Mono's asks the
''' types' converters and fails with an invalid cast, so Register adds those conversions.
''' </summary>
Module MonoBindings

    Friend Sub Register()
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        TypeDescriptor.AddAttributes(GetType(Boolean), New TypeConverterAttribute(GetType(BooleanToCheckStateConverter)))
        TypeDescriptor.AddAttributes(GetType(CheckState), New TypeConverterAttribute(GetType(CheckStateToBooleanConverter)))
        TypeDescriptor.AddAttributes(GetType(Decimal), New TypeConverterAttribute(GetType(DecimalToNullableConverter)))
        AddHandler Application.ThreadException, AddressOf OnThreadException
        AddHandler Application.ApplicationExit, AddressOf KeepHostsFromFinalizer
        For Each filter As IMessageFilter In {New EndEditFilter, New RowHeaderFilter, New PickListKeyFilter}
            Application.AddMessageFilter(New HandlerExceptionFilter(filter))
        Next
    End Sub

    ''' <summary>
    ''' For Mono, whose tool strip item that hosts a control (a navigator's position box, a pick list)
    ''' disposes the control from its finalizer too, which lays out the tool strip: at the program's
    ''' end the hosts of pages made and never shown were finalized after GDI+ had shut down, which
    ''' threw and ended the program with a crash (exit code 255). .NET's finalizer leaves the control;
    ''' when the message loop ends, no host of a tool strip (Mono keeps a list of them) is finalized.
    ''' </summary>
    Private Sub KeepHostsFromFinalizer(ByVal sender As Object, ByVal e As EventArgs)
        Dim leisten = CType(GetType(ToolStripManager).GetField("toolstrips", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing), List(Of WeakReference))
        For Each leiste In leisten.Select(Function(w) TryCast(w.Target, ToolStrip)).Where(Function(t) t IsNot Nothing).ToList
            For Each host In leiste.Items.OfType(Of ToolStripControlHost)
                GC.SuppressFinalize(host)
            Next
        Next
    End Sub

    ''' <summary>
    ''' For Mono, whose message loop lets an exception out of a message filter, which ends the program.
    ''' The filters run the program's handlers (a focus change validates, a written value raises its
    ''' change events); .NET runs handlers inside a window procedure, which hands their exceptions to
    ''' the thread-exception handling, as this does for each filter.
    ''' </summary>
    Private Class HandlerExceptionFilter
        Implements IMessageFilter

        Private ReadOnly _filter As IMessageFilter

        Public Sub New(ByVal filter As IMessageFilter)
            _filter = filter
        End Sub

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Try
                Return _filter.PreFilterMessage(m)
            Catch ex As Exception
                Application.OnThreadException(ex)
                Return False
            End Try
        End Function
    End Class

    ''' <summary>
    ''' For Mono, whose pick list drops its item on every key typed into its box (SelectedIndex -1,
    ''' without an event, its text kept), also on Return or Escape, which edit nothing; .NET keeps
    ''' the item. Its binding then wrote Nothing, and a record with an empty field, which unselects
    ''' nothing more, kept showing the text, which WriteEdited then stored. After such a key the item
    ''' is set back.
    ''' </summary>
    Private Class PickListKeyFilter
        Implements IMessageFilter

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Const WM_CHAR As Integer = &H102
            Dim feld = If(m.Msg = WM_CHAR, Control.FromChildHandle(m.HWnd), Nothing)
            Dim liste = If(TryCast(feld, ComboBox), TryCast(feld?.Parent, ComboBox))
            If liste Is Nothing OrElse liste.SelectedIndex < 0 Then Return False
            Dim index As Integer = liste.SelectedIndex, text As String = liste.Text
            liste.BeginInvoke(New Action(Sub() If liste.SelectedIndex < 0 AndAlso liste.Text = text Then GetType(ComboBox).GetField("selected_index", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(liste, index)))
            Return False
        End Function
    End Class

    ''' <summary>
    ''' For Mono, whose grid selects the row whose header is clicked but keeps the current row, so the
    ''' list's position stays and a navigator's Löschen deletes the row that was current before; .NET
    ''' makes the clicked row current at its first visible cell, as this does before the grid's click.
    ''' </summary>
    Private Class RowHeaderFilter
        Implements IMessageFilter

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Const WM_LBUTTONDOWN As Integer = &H201
            Dim grid = If(m.Msg = WM_LBUTTONDOWN, TryCast(Control.FromHandle(m.HWnd), DataGridView), Nothing)
            If grid Is Nothing Then Return False
            Dim hit = grid.HitTest(m.LParam.ToInt32() And &HFFFF, m.LParam.ToInt32() >> 16)
            If hit.Type = DataGridViewHitTestType.RowHeader AndAlso hit.RowIndex >= 0 AndAlso hit.RowIndex <> grid.CurrentCellAddress.Y Then
                Dim zelle = FirstVisibleCell(grid.Rows(hit.RowIndex))
                If zelle IsNot Nothing Then grid.CurrentCell = zelle
            End If
            Return False
        End Function
    End Class

    ''' <summary>A row's first cell on the screen (Mono's Columns.GetFirstColumn finds no visible column).</summary>
    Function FirstVisibleCell(ByVal zeile As DataGridViewRow) As DataGridViewCell
        Dim spalte = zeile.DataGridView.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).FirstOrDefault()
        Return If(spalte Is Nothing, Nothing, zeile.Cells(spalte.Index))
    End Function

    ''' <summary>
    ''' For Mono, whose EndEdit (its CurrencyManager's EndCurrentEdit) writes no control's value into
    ''' the record as .NET's does, and whose bindings do not reread a record that the code changed.
    ''' Tool bars and menus take no focus, so a save from them would miss the field being edited.
    ''' Before a click or a key that may save or leave (Return, Tab, a shortcut), the open forms'
    ''' bindings that .NET's EndEdit would pull are written: those changed since their record's value
    ''' was shown (see Prepare), and the control that has the focus. After the click or key, a
    ''' control whose record or record's value the code changed shows it again, and a date picker whose box
    ''' was ticked tells of its change.
    ''' </summary>
    Private Class EndEditFilter
        Implements IMessageFilter

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Const WM_KEYDOWN As Integer = &H100, WM_SYSKEYDOWN As Integer = &H104, WM_LBUTTONDOWN As Integer = &H201, WM_LBUTTONUP As Integer = &H202
            Dim taste As Keys = CType(m.WParam.ToInt32(), Keys)
            ' A tool bar button clicks on the button's release.
            Dim maus As Boolean = m.Msg = WM_LBUTTONDOWN OrElse m.Msg = WM_LBUTTONUP
            If Not (maus OrElse m.Msg = WM_SYSKEYDOWN OrElse (m.Msg = WM_KEYDOWN AndAlso (taste = Keys.Return OrElse taste = Keys.Tab OrElse (Control.ModifierKeys And Keys.Control) <> 0))) Then Return False
            ' A click into the control being edited leaves it as it is.
            Dim ziel As Control = If(maus, Control.FromChildHandle(m.HWnd), Nothing)
            Dim werte As New Dictionary(Of Object, Object)
            Dim formen = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.IsHandleCreated).ToList
            For Each f In formen
                WriteEdited(f, ziel, werte)
            Next
            If formen.Count > 0 Then formen(0).BeginInvoke(New Action(Sub()
                                                                           For Each w In werte
                                                                               Dim b = TryCast(w.Key, Binding), datum = TryCast(w.Key, DateTimePicker)
                                                                               If b IsNot Nothing AndAlso b.IsBinding AndAlso Not Object.Equals(Shown(b), w.Value) Then b.ReadValue()
                                                                               ' Mono's date picker raises no ValueChanged when its box is ticked, as .NET's does.
                                                                               If datum IsNot Nothing AndAlso datum.Checked <> CBool(w.Value) Then GetType(DateTimePicker).GetMethod("OnValueChanged", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(datum, {EventArgs.Empty})
                                                                           Next
                                                                       End Sub))
            ' Mono gives no control the focus back when a message box closes, and a click then focuses none (a container passes the focus on only while it holds it), so keys went nowhere; .NET's window takes the focus back on the click.
            If m.Msg = WM_LBUTTONDOWN AndAlso ziel IsNot Nothing AndAlso ziel.CanSelect AndAlso Not ziel.FindForm()?.ContainsFocus Then ziel.Focus()
            Return False
        End Function

        Private Shared Sub WriteEdited(ByVal c As Control, ByVal ziel As Control, ByVal werte As Dictionary(Of Object, Object))
            If TypeOf c Is DateTimePicker AndAlso CType(c, DateTimePicker).ShowCheckBox Then werte(c) = CType(c, DateTimePicker).Checked
            For Each b As Binding In c.DataBindings
                Dim gefolgt As Boolean = Prepare(b)
                ' Mono's up-down keeps its old value when its first typed key follows a text it set itself; its text is taken.
                Dim zahl As Decimal, feld = TryCast(c, NumericUpDown)
                If feld IsNot Nothing AndAlso Decimal.TryParse(feld.Text, zahl) AndAlso zahl <> feld.Value Then feld.Value = Math.Max(feld.Minimum, Math.Min(feld.Maximum, zahl))
                ' Mono's pick list keeps showing an item's text when its record's Nothing unselects it; that item is chosen, to be written as shown.
                Dim liste = TryCast(c, ComboBox)
                If gefolgt AndAlso liste IsNot Nothing AndAlso liste.SelectedIndex < 0 AndAlso liste.Text <> "" AndAlso liste.FindStringExact(liste.Text) >= 0 AndAlso IsEmpty(FieldValue(b)) Then liste.SelectedIndex = liste.FindStringExact(liste.Text)
                If b.IsBinding AndAlso b.BindingManagerBase.Count > 0 AndAlso b.BindingManagerBase.Position >= 0 AndAlso If(gefolgt, b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation, c.ContainsFocus AndAlso (ziel Is Nothing OrElse Not (c Is ziel OrElse c.Contains(ziel)))) Then b.WriteValue()
                werte(b) = Shown(b)
            Next
            For Each child As Control In c.Controls
                WriteEdited(child, ziel, werte)
            Next
        End Sub
    End Class

    Private Function FieldValue(ByVal b As Binding) As Object
        If b.BindingManagerBase Is Nothing OrElse b.BindingManagerBase.Count = 0 OrElse b.BindingManagerBase.Position < 0 Then Return Nothing
        Dim item As Object = b.BindingManagerBase.Current
        Dim feld As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(b.BindingMemberInfo.BindingField, True)
        Try
            Return If(feld Is Nothing, Nothing, feld.GetValue(item))
        Catch ex As Exception
            ' A computed field may throw (the Hautoberfläche of a record without a weight); out of the message filter it would end the program.
            Return Nothing
        End Try
    End Function

    ''' <summary>The binding's record and its field's value: a new record whose defaults the code set may hold the values of the record shown before.</summary>
    Private Function Shown(ByVal b As Binding) As Object
        Dim m As BindingManagerBase = b.BindingManagerBase
        Return Tuple.Create(If(m Is Nothing OrElse m.Count = 0 OrElse m.Position < 0, Nothing, m.Current), FieldValue(b))
    End Function

    Private Function IsEmpty(ByVal wert As Object) As Boolean
        Return wert Is Nothing OrElse IsDBNull(wert) OrElse (TypeOf wert Is ValueType AndAlso IsNumeric(wert) AndAlso CDec(wert) = 0)
    End Function

    ''' <summary>The bindings set up by Prepare, each with whether its changes are followed.</summary>
    Private ReadOnly Vorbereitet As New Runtime.CompilerServices.ConditionalWeakTable(Of Binding, Object)

    ''' <summary>
    ''' Sets a binding up once, as the designer asked (see the module's summary). As on .NET, a value
    ''' is written only once its control changed it since its record's value was shown, also when a
    ''' pick list moves to its first item while a new record holds 0 or Nothing; Mono wrote every
    ''' value on validation, so an untouched empty list failed its record's number field and kept the
    ''' focus, and an untouched empty text made its record changed. Between a change and its write
    ''' the binding stays OnValidation, else Never. Gives back whether the changes are followed.
    ''' </summary>
    Function Prepare(ByVal b As Binding) As Boolean
        Dim gefolgt As Object = Nothing
        If Vorbereitet.TryGetValue(b, gefolgt) Then Return CBool(gefolgt)
        Formatted(b)
        ' Mono writes an empty choice back as DBNull, which neither an entity reference nor a Nullable field takes (validation fails and the form stays open); .NET writes Nothing there.
        Dim feld As PropertyDescriptor = If(TypeOf b.DataSource Is ITypedList, CType(b.DataSource, ITypedList).GetItemProperties(Nothing).Find(b.BindingMemberInfo.BindingField, True), Nothing)
        If feld IsNot Nothing AndAlso (b.PropertyName = "SelectedItem" OrElse Nullable.GetUnderlyingType(feld.PropertyType) IsNot Nothing) Then b.DataSourceNullValue = Nothing
        ' A pick list has no SelectedItemChanged; its SelectedValueChanged tells of a new item as well.
        Dim geaendert As EventDescriptor = If(b.Control Is Nothing, Nothing, TypeDescriptor.GetEvents(b.Control).Find(If(TypeOf b.Control Is ListControl AndAlso b.PropertyName = "SelectedItem", "SelectedValue", b.PropertyName) & "Changed", False))
        gefolgt = geaendert IsNot Nothing AndAlso b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation
        Vorbereitet.Add(b, gefolgt)
        FollowRecord(b)
        If Not CBool(gefolgt) Then Return False
        If Not (TypeOf b.Control Is ListControl AndAlso CType(b.Control, ListControl).SelectedIndex >= 0 AndAlso IsEmpty(FieldValue(b))) Then b.DataSourceUpdateMode = DataSourceUpdateMode.Never
        ' A pick list showing no item leaves its record's value (a non-nullable reference fails on Nothing).
        Dim aendern As New EventHandler(Sub() b.DataSourceUpdateMode = If(TypeOf b.Control Is ListControl AndAlso CType(b.Control, ListControl).SelectedIndex < 0, DataSourceUpdateMode.Never, DataSourceUpdateMode.OnValidation))
        geaendert.AddEventHandler(b.Control, aendern)
        ' An up-down's typed text changes its value only when read.
        AddHandler b.Control.TextChanged, aendern
        AddHandler b.BindingComplete, Sub(s, e)
                                          If e.BindingCompleteState = BindingCompleteState.Success Then
                                              b.DataSourceUpdateMode = DataSourceUpdateMode.Never
                                              ' Mono's pick list drops its item without an event when its items are reset and keeps the item's text, which a value in no item then left shown (and WriteEdited chose it); .NET shows no item.
                                              If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate AndAlso TypeOf b.Control Is ComboBox AndAlso b.PropertyName <> "Text" AndAlso CType(b.Control, ComboBox).SelectedIndex < 0 Then b.Control.Text = Nothing
                                          ElseIf e.BindingCompleteContext = BindingCompleteContext.ControlUpdate AndAlso TypeOf b.Control Is ListControl AndAlso CType(b.Control, ListControl).SelectedIndex >= 0 Then
                                              ' A pick list cannot show Nothing and stays on its item, which is then written as shown.
                                              b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation
                                          End If
                                      End Sub
        Return True
    End Function

    ''' <summary>
    ''' For Mono, whose CurrencyManager hands a change of its current record on to the bindings only
    ''' while the record is being edited as an IEditableObject (a DataRowView), so a field that the code
    ''' set on a LINQ record, which tells of it by PropertyChanged (the list's ItemChanged), stayed
    ''' unshown (a town found for a postal code left its box empty, which a save refused); .NET's
    ''' shows it at once. The binding of the changed field (of every field when none is named) reads it,
    ''' except while it writes the value itself, as .NET's: a rich text box read anew put its caret at the
    ''' end and gained a paragraph on each write (EndEditFilter writes it on every Return or Ctrl key).
    ''' </summary>
    Private Sub FollowRecord(ByVal b As Binding)
        Dim liste = TryCast(b.DataSource, IBindingList)
        If liste Is Nothing Then Return
        AddHandler b.Parse, Sub() Schreibend.Add(b)
        AddHandler b.BindingComplete, Sub(s, e) If e.BindingCompleteContext = BindingCompleteContext.DataSourceUpdate Then Schreibend.Remove(b)
        AddHandler liste.ListChanged, Sub(s, e) If e.ListChangedType = ListChangedType.ItemChanged AndAlso b.IsBinding AndAlso Not Schreibend.Contains(b) AndAlso e.NewIndex = b.BindingManagerBase.Position AndAlso (e.PropertyDescriptor Is Nothing OrElse e.PropertyDescriptor.Name = b.BindingMemberInfo.BindingField) Then b.ReadValue()
    End Sub

    ''' <summary>The bindings writing their control's value into the record (from Parse to BindingComplete).</summary>
    Private ReadOnly Schreibend As New HashSet(Of Binding)

    ''' <summary>Mono shows a list item whose DisplayMember is empty by its type's name; .NET shows it empty.</summary>
    Private Sub ShowEmptyItemText(ByVal sender As Object, ByVal e As ListControlConvertEventArgs)
        If e.Value Is e.ListItem AndAlso Not String.IsNullOrEmpty(CType(sender, ListControl).DisplayMember) Then e.Value = ""
    End Sub

    ''' <summary>
    ''' .NET hands an exception met while a grid reads a cell's value for display to the grid's
    ''' DataError event and shows the cell empty; Mono lets it out of the message loop, which then
    ''' ends the program. Such an exception is dropped here; any other is shown as .NET shows it.
    ''' </summary>
    Private Sub OnThreadException(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        Dim frames = New Diagnostics.StackTrace(e.Exception).GetFrames()
        If frames IsNot Nothing AndAlso frames.Any(Function(f) f.GetMethod() IsNot Nothing AndAlso f.GetMethod().DeclaringType Is GetType(DataGridViewCell) AndAlso f.GetMethod().Name = "GetValue") Then Exit Sub
        Using dialog As New ThreadExceptionDialog(e.Exception)
            If dialog.ShowDialog() = DialogResult.Abort Then Application.Exit()
        End Using
    End Sub

    Friend Class BooleanToCheckStateConverter
        Inherits BooleanConverter

        Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
            Return destinationType Is GetType(CheckState) OrElse MyBase.CanConvertTo(context, destinationType)
        End Function

        Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
            If destinationType Is GetType(CheckState) Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
            Return MyBase.ConvertTo(context, culture, value, destinationType)
        End Function
    End Class

    Friend Class CheckStateToBooleanConverter
        Inherits EnumConverter

        Public Sub New(ByVal type As Type)
            MyBase.New(type)
        End Sub

        Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
            Return destinationType Is GetType(Boolean) OrElse destinationType Is GetType(Boolean?) OrElse MyBase.CanConvertTo(context, destinationType)
        End Function

        Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
            If destinationType Is GetType(Boolean) OrElse destinationType Is GetType(Boolean?) Then Return CType(value, CheckState) <> CheckState.Unchecked
            Return MyBase.ConvertTo(context, culture, value, destinationType)
        End Function
    End Class

    Friend Class DecimalToNullableConverter
        Inherits DecimalConverter

        Public Overrides Function CanConvertTo(ByVal context As ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
            Return Nullable.GetUnderlyingType(destinationType) IsNot Nothing OrElse MyBase.CanConvertTo(context, destinationType)
        End Function

        Public Overrides Function ConvertTo(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
            Dim zahl As Type = Nullable.GetUnderlyingType(destinationType)
            If zahl IsNot Nothing Then Return Convert.ChangeType(value, zahl)
            Return MyBase.ConvertTo(context, culture, value, destinationType)
        End Function
    End Class

    ''' <summary>
    ''' For a binding that the code adds itself, since Add pushes the value at once.
    ''' </summary>
    Function Formatted(ByVal b As Binding) As Binding
        b.FormattingEnabled = True
        RemoveHandler b.Format, AddressOf FormatNullAsEmpty
        AddHandler b.Format, AddressOf FormatNullAsEmpty
        Return b
    End Function

    ''' <summary>
    ''' With formatting on, .NET's binding shows a null value in a String property as String.Empty;
    ''' Mono hands over Nothing, which a rich text box's rtf setter refuses, so a new record kept
    ''' showing the previous record's text and stored it with its own.
    ''' </summary>
    Private Sub FormatNullAsEmpty(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.Value Is Nothing AndAlso e.DesiredType Is GetType(String) Then e.Value = String.Empty
    End Sub

    ''' <summary>
    ''' For Mono: a control whose bindings or list DataSource the designer set before it had a
    ''' parent does not get the BindingContext when its parents get it later, so it neither shows
    ''' nor writes its field and lists nothing; .NET hands the context on. Handing it over binds it.
    ''' </summary>
    Sub ConnectToContext(ByVal c As Control)
        If c.BindingContext Is Nothing Then Exit Sub
        For Each child As Control In c.Controls
            If child.DataBindings.Count > 0 OrElse (TypeOf child Is ListControl AndAlso CType(child, ListControl).DataSource IsNot Nothing) Then child.BindingContext = c.BindingContext
            ConnectToContext(child)
        Next
    End Sub

    Sub EnableFormatting(ByVal c As Control)
        ' Mono: every grid's text cells, also those in a user control that ConnectLists passes over, see MonoTextBoxCell.
        If TypeOf c Is DataGridView Then MonoTextBoxCell.Attach(CType(c, DataGridView))
        For Each b As Binding In c.DataBindings
            Prepare(b)
        Next
        RemoveHandler c.EnabledChanged, AddressOf FocusOffDisabled
        AddHandler c.EnabledChanged, AddressOf FocusOffDisabled
        If TypeOf c Is TextBox AndAlso CType(c, TextBox).AutoCompleteSource = AutoCompleteSource.CustomSource Then
            RemoveHandler c.KeyPress, AddressOf KeepSuggestionSource
            AddHandler c.KeyPress, AddressOf KeepSuggestionSource
        End If
        If TypeOf c Is ListControl Then
            RemoveHandler CType(c, ListControl).Format, AddressOf ShowEmptyItemText
            AddHandler CType(c, ListControl).Format, AddressOf ShowEmptyItemText
        End If
        For Each child As Control In c.Controls
            EnableFormatting(child)
            ' Mono gives a tab page a binding context without handing it on to the page's controls, whose bindings and lists then stay idle; it is handed on anew.
            If TypeOf child Is TabPage AndAlso c.BindingContext IsNot Nothing Then child.BindingContext = Nothing : child.BindingContext = c.BindingContext
        Next
    End Sub

    ''' <summary>
    ''' For Mono, which leaves the focus on a control that is disabled, so the next click or close
    ''' validated it again (a page's Validated handler without a record threw each time and kept the
    ''' sheet open); .NET's moves the focus on to the next control of its container.
    ''' </summary>
    Private Sub FocusOffDisabled(ByVal sender As Object, ByVal e As EventArgs)
        Dim c = CType(sender, Control), behaelter = TryCast(c.Parent?.GetContainerControl(), ContainerControl)
        ' Mono gives no control the focus back when a message box closes; the container's active control is the one .NET's focus returns to.
        If Not c.Enabled AndAlso behaelter?.ActiveControl IsNot Nothing AndAlso (c Is behaelter.ActiveControl OrElse c.Contains(behaelter.ActiveControl)) Then behaelter.SelectNextControl(c, True, True, True, True)
    End Sub

    ''' <summary>
    ''' For Mono, whose text box, when a handler of a typed key sets its AutoCompleteCustomSource to
    ''' Nothing, then matches the text against the source it no longer has (NullReferenceException in
    ''' ShowAutoCompleteListBox, and the keys typed meanwhile were lost); .NET shows no suggestions then.
    ''' Read after the program's handlers, Mono's property gives a source that is Nothing an empty one.
    ''' </summary>
    Private Sub KeepSuggestionSource(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim quelle = CType(sender, TextBox).AutoCompleteCustomSource
    End Sub

    ''' <summary>
    ''' For Mono, whose EndEdit writes no control's value into the record as .NET's does: an edit
    ''' whose control was not left before saving would be lost.
    ''' </summary>
    Sub WriteValues(ByVal bs As BindingSource)
        For Each b As Binding In bs.CurrencyManager.Bindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>
    ''' For Mono, whose bindings do not reread a record that the code changed (.NET's do, on the
    ''' record's change event): the bound controls show its values again.
    ''' </summary>
    Sub ReadValues(ByVal bs As BindingSource)
        For Each b As Binding In bs.CurrencyManager.Bindings
            b.ReadValue()
        Next
    End Sub

    ''' <summary>
    ''' Mono hands a user control's binding context on to none of its controls: a pick list whose
    ''' DataSource was set before it had one stays without items. This gives each list the context.
    ''' </summary>
    Sub ConnectLists(ByVal parent As Control, ByVal context As BindingContext)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each c As Control In parent.Controls
            If TypeOf c Is ListControl AndAlso CType(c, ListControl).DataSource IsNot Nothing Then
                c.BindingContext = context
                If TypeOf c Is ComboBox Then KeepSelection(CType(c, ComboBox), context)
                ' The record's value is shown again, now that the list has its items.
                For Each b As Binding In c.DataBindings
                    b.ReadValue()
                Next
            End If
            ' Mono: a grid's combo columns get cells that show and take the DisplayMember, see MonoComboBoxCell.
            If TypeOf c Is DataGridView Then MonoComboBoxCell.Attach(CType(c, DataGridView))
            If Not TypeOf c Is UserControl Then ConnectLists(c, context)
        Next
    End Sub

    Private ReadOnly _keepingSelection As New HashSet(Of Tuple(Of ComboBox, BindingContext, Object))

    ''' <summary>
    ''' For Mono, whose pick list loses its selection when its list is reset (a BindingSource's
    ''' ResetBindings or new DataSource) and keeps only the text, so that its SelectedItem binding
    ''' writes Nothing; .NET's selects the list's current position again, as this does.
    ''' </summary>
    Sub KeepSelection(ByVal combo As ComboBox, ByVal context As BindingContext)
        Dim quelle = combo.DataSource
        If Not _keepingSelection.Add(Tuple.Create(combo, context, quelle)) Then Exit Sub
        Dim cm = CType(context(quelle), CurrencyManager)
        AddHandler cm.ListChanged, Sub(s, e)
                                       If e.ListChangedType = ListChangedType.Reset AndAlso combo.BindingContext Is context AndAlso combo.DataSource Is quelle AndAlso cm.Position < combo.Items.Count Then combo.SelectedIndex = cm.Position
                                   End Sub
    End Sub

    ''' <summary>
    ''' For Mono, whose grid removes the selected rows on Delete without raising UserDeletingRow, so
    ''' a handler that asks and queues the record's deletion is passed over. Called from the grid's
    ''' KeyDown, which comes first, this switches the grid's own deleting off, hands each selected
    ''' row to the handler and removes the rows it does not cancel, as .NET's grid does.
    ''' </summary>
    Sub DeleteRows(ByVal grid As DataGridView, ByVal e As KeyEventArgs, ByVal deleting As DataGridViewRowCancelEventHandler)
        If e.KeyCode <> Keys.Delete OrElse Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        grid.AllowUserToDeleteRows = False
        For Each row As DataGridViewRow In grid.SelectedRows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList
            Dim args As New DataGridViewRowCancelEventArgs(row)
            deleting(grid, args)
            If Not args.Cancel Then If grid.DataSource Is Nothing Then grid.Rows.Remove(row) Else CType(grid.BindingContext(grid.DataSource, grid.DataMember), CurrencyManager).List.Remove(row.DataBoundItem)
        Next
    End Sub

    ''' <summary>
    ''' For Mono, whose grid turns its new-row line into blank records as soon as the line becomes
    ''' current (by a click or Tab), which are then stored, and throws out of the message loop when
    ''' a row typed there is ended with Tab (ArgumentOutOfRangeException in OnUserAddedRow). As in
    ''' the list forms, the line is switched off and a Neu button below the grid, which fills its
    ''' box above it, adds a record and puts the grid's cursor on it; the button shows while the grid may be edited.
    ''' </summary>
    Sub AddRowsByButton(ByVal grid As DataGridView)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        grid.AllowUserToAddRows = False
        grid.Dock = DockStyle.Fill
        Dim neu As New Button With {.Text = "Neu", .Dock = DockStyle.Bottom, .Visible = Not grid.ReadOnly}
        AddHandler grid.ReadOnlyChanged, Sub() neu.Visible = Not grid.ReadOnly
        AddHandler neu.Click, Sub()
                                  Dim record As Object = AddRecord(CType(grid.DataSource, BindingSource))
                                  ' The grid's cursor goes to the new record, as into the new-row line; Mono's grid does not follow the list's position.
                                  Dim zeile = grid.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.DataBoundItem Is record)
                                  If zeile IsNot Nothing Then grid.CurrentCell = FirstVisibleCell(zeile)
                              End Sub
        grid.Parent.Controls.Add(neu)
    End Sub

    ''' <summary>
    ''' Adds a record to the list and ends its AddNew: Mono's EndEdit ends none, and only that puts
    ''' the record into its parent's set (the patient's, the case's ...).
    ''' </summary>
    Function AddRecord(ByVal bs As BindingSource) As Object
        Dim neu As Object = bs.AddNew()
        CType(bs.List, ICancelAddNew).EndNew(bs.IndexOf(neu))
        Return neu
    End Function

End Module

''' <summary>
''' For Mono, whose combo box cell formats and parses its value as a plain cell does: it shows the
''' ValueMember (an id) instead of the DisplayMember, and parses a chosen name as the id, which fails.
''' This cell shows the item's DisplayMember and takes the chosen item's ValueMember, as .NET does.
''' </summary>
Public Class MonoComboBoxCell
    Inherits DataGridViewComboBoxCell

    ''' <summary>Gives each combo column of the grid this cell, with the column's list.</summary>
    Shared Sub Attach(ByVal grid As DataGridView)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each col As DataGridViewColumn In grid.Columns
            If Not TypeOf col Is DataGridViewComboBoxColumn OrElse TypeOf col.CellTemplate Is MonoComboBoxCell Then Continue For
            Dim alt = CType(col.CellTemplate, DataGridViewComboBoxCell)
            col.CellTemplate = New MonoComboBoxCell With {.DataSource = alt.DataSource, .DisplayMember = alt.DisplayMember, .ValueMember = alt.ValueMember, .DisplayStyle = alt.DisplayStyle, .FlatStyle = alt.FlatStyle}
            ' The rows made before (a page's grid is filled before the page is shown) get it too; Mono's Cells(i) = ... inserts.
            For Each row As DataGridViewRow In grid.Rows
                row.Cells.RemoveAt(col.Index)
                row.Cells.Insert(col.Index, CType(col.CellTemplate.Clone(), DataGridViewCell))
            Next
        Next
    End Sub

    ''' <summary>The cell template for a combo column that the code makes: this cell under Mono, else .NET's own.</summary>
    Shared Function ForMono() As DataGridViewComboBoxCell
        Return If(Type.GetType("Mono.Runtime") Is Nothing, New DataGridViewComboBoxCell, New MonoComboBoxCell)
    End Function

    ''' <summary>The list item whose member (ValueMember or DisplayMember) equals the value.</summary>
    Private Function FindItem(ByVal member As String, ByVal value As Object) As Object
        If DataSource Is Nothing OrElse String.IsNullOrEmpty(member) OrElse value Is Nothing OrElse IsDBNull(value) Then Return Nothing
        For Each item In CType(ListBindingHelper.GetList(DataSource), IEnumerable)
            Dim feld = TypeDescriptor.GetProperties(item).Find(member, True)
            If feld IsNot Nothing AndAlso Object.Equals(feld.GetValue(item)?.ToString(), value.ToString()) Then Return item
        Next
        Return Nothing
    End Function

    Private Shared Function MemberOf(ByVal item As Object, ByVal member As String) As Object
        Return TypeDescriptor.GetProperties(item).Find(member, True).GetValue(item)
    End Function

    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
        MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
        ' The open list shows the cell's item, not its first one.
        Dim item = FindItem(ValueMember, GetValue(rowIndex))
        If item IsNot Nothing AndAlso TypeOf DataGridView.EditingControl Is ComboBox Then CType(DataGridView.EditingControl, ComboBox).SelectedItem = item
    End Sub

    Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As TypeConverter, ByVal formattedValueTypeConverter As TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
        Dim item = FindItem(ValueMember, value)
        If item IsNot Nothing AndAlso Not String.IsNullOrEmpty(DisplayMember) Then value = MemberOf(item, DisplayMember)
        Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
    End Function

    Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
        ' The item chosen in the open list is taken first, since two items may show the same name.
        Dim liste = If(DataGridView IsNot Nothing AndAlso DataGridView.CurrentCell Is Me, TryCast(DataGridView.EditingControl, ComboBox), Nothing)
        Dim item = If(liste IsNot Nothing AndAlso liste.SelectedItem IsNot Nothing AndAlso liste.Text = CStr(formattedValue), liste.SelectedItem, FindItem(DisplayMember, formattedValue))
        If item IsNot Nothing AndAlso Not String.IsNullOrEmpty(ValueMember) Then Return MemberOf(item, ValueMember)
        Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
    End Function

End Class

''' <summary>
''' For Mono, whose cell lets out an exception thrown by the record's property it shows (a computed
''' column of a new row): met while painting, it replaces the grid with a red cross for good. .NET
''' hands it to the grid's DataError and shows the cell empty; this cell shows it empty.
''' </summary>
Public Class MonoTextBoxCell
    Inherits DataGridViewTextBoxCell

    ''' <summary>Gives each text column of the grid this cell.</summary>
    Shared Sub Attach(ByVal grid As DataGridView)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each col As DataGridViewColumn In grid.Columns
            If TypeOf col Is DataGridViewTextBoxColumn AndAlso Not TypeOf col.CellTemplate Is MonoTextBoxCell Then col.CellTemplate = New MonoTextBoxCell
        Next
    End Sub

    Protected Overrides Function GetValue(ByVal rowIndex As Integer) As Object
        Try
            Return MyBase.GetValue(rowIndex)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

End Class

''' <summary>
''' For Mono, whose form validates on closing every control it holds, also those on pages never
''' shown: their Validated handlers ran (asked, or threw on a page without a record) and a failing
''' Validating kept the form open. .NET's close validates the control being edited and its
''' containers up to the form, a dialog's close none; a form that inherits this closes so.
''' </summary>
Public Class MonoForm
    Inherits Form

    Public Overrides Function ValidateChildren() As Boolean
        If Type.GetType("Mono.Runtime") Is Nothing Then Return MyBase.ValidateChildren()
        If Modal Then Return True
        Dim feld As Control = ActiveControl
        Do While TypeOf feld Is ContainerControl AndAlso CType(feld, ContainerControl).ActiveControl IsNot Nothing
            feld = CType(feld, ContainerControl).ActiveControl
        Loop
        Do While feld IsNot Nothing AndAlso feld IsNot Me
            If feld.CausesValidation Then
                Dim e As New CancelEventArgs
                CType([Delegate].CreateDelegate(GetType(Action(Of CancelEventArgs)), feld, "OnValidating"), Action(Of CancelEventArgs))(e)
                If e.Cancel Then Return False
                CType([Delegate].CreateDelegate(GetType(Action(Of EventArgs)), feld, "OnValidated"), Action(Of EventArgs))(EventArgs.Empty)
            End If
            feld = feld.Parent
        Loop
        Return True
    End Function

End Class

''' <summary>
''' For Mono, whose tool strip text box asks its text box for its width, which is as wide as its
''' text (none: 0 px), so an empty search box is not seen. .NET's keeps the width it was given.
''' </summary>
Public Class MonoToolStripTextBox
    Inherits ToolStripTextBox

    Public Overrides Function GetPreferredSize(ByVal constrainingSize As Drawing.Size) As Drawing.Size
        Return New Drawing.Size(Width, MyBase.GetPreferredSize(constrainingSize).Height)
    End Function

End Class
