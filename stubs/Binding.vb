' Stand-in for the part of .NET Framework's System.Windows.Forms.Binding that Mono's WinForms lacks.
' On .NET, EndCurrentEdit first reads back into the row every bound control whose value changed, so
' a value the code writes into a bound box (a total, the user name, a new code) is saved; Mono reads a
' control only when it loses focus, and then writes it even unchanged, which marks the row Modified.
' Mono also drops the formattingEnabled argument, so an empty box bound to a number or date column
' fails to parse, and its DateTimePicker takes as Text only its own display format, so binding a
' picker's Text throws. This binding writes a control's value to the row as soon as it changes, by
' the code or the user, and again when the control loses focus, but only if it is not what the row
' holds; it reads "" as DBNull and writes and reads a picker's Text in the picker's format. A bound
' combo box left empty by its row selects no item when its list drops down, as on Windows.
' Mono's list box also ignores the table of a DisplayMember "TABLE.COLUMN"; TableListBox binds it.
' Mono's date picker takes as Text only its display format; ParsingDateTimePicker reads any date.
' stubs/Binding.Shadow.vb makes the screens' New System.Windows.Forms.Binding(...), ListBox and
' DateTimePicker build these classes.

Namespace MonoForms

    Public Class PullingBinding
        Inherits System.Windows.Forms.Binding

        ' Bindings now putting a row value into their control: Mono formats the value, sets the control
        ' and then reports BindingComplete. What changes meanwhile, handlers included, is not the code's.
        Private Shared pushing As Integer
        Private hooked As Boolean

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled)
            Me.FormattingEnabled = formattingEnabled
            ' Mono's own read on losing focus would write unchanged values too; Store reads instead.
            Me.DataSourceUpdateMode = Windows.Forms.DataSourceUpdateMode.Never
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formattingEnabled As Boolean, ByVal dataSourceUpdateMode As DataSourceUpdateMode, ByVal nullValue As Object)
            MyBase.New(propertyName, dataSource, dataMember, formattingEnabled, dataSourceUpdateMode, nullValue)
            Me.FormattingEnabled = formattingEnabled
            Me.DataSourceUpdateMode = Windows.Forms.DataSourceUpdateMode.Never
        End Sub

        Protected Overrides Sub OnFormat(ByVal cevent As ConvertEventArgs)
            If FormattingEnabled Then pushing += 1
            If Not hooked Then
                ' The control is known from the first push on. Mono's picker reports a new date only
                ' through ValueChanged, not TextChanged.
                hooked = True
                Dim name = If(TypeOf Control Is DateTimePicker, "Value", PropertyName) & "Changed"
                Dim changed = ComponentModel.TypeDescriptor.GetEvents(Control).Find(name, False)
                If changed IsNot Nothing Then changed.AddEventHandler(Control, New EventHandler(AddressOf ControlChanged))
                AddHandler Control.Validating, AddressOf ControlValidating
                ' Mono's combo box reports no TextChanged for an item picked from its dropped list.
                Dim combo = TryCast(Control, ComboBox)
                If combo IsNot Nothing Then
                    AddHandler combo.SelectedIndexChanged, AddressOf ControlChanged
                    AddHandler combo.DropDown, AddressOf ComboDropDown
                End If
            End If
            MyBase.OnFormat(cevent)
            Dim picker = TryCast(Control, DateTimePicker)
            If picker IsNot Nothing AndAlso cevent.DesiredType Is GetType(String) AndAlso TypeOf cevent.Value Is Date Then
                cevent.Value = CDate(cevent.Value).ToString(PickerFormat(picker))
            End If
        End Sub

        Protected Overrides Sub OnBindingComplete(ByVal e As BindingCompleteEventArgs)
            If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate AndAlso pushing > 0 Then pushing -= 1
            MyBase.OnBindingComplete(e)
        End Sub

        Protected Overrides Sub OnParse(ByVal cevent As ConvertEventArgs)
            MyBase.OnParse(cevent)
            If cevent.DesiredType Is GetType(String) OrElse Not TypeOf cevent.Value Is String Then Return
            Dim picker = TryCast(Control, DateTimePicker)
            If CStr(cevent.Value) = "" Then
                cevent.Value = DBNull.Value
            ElseIf picker IsNot Nothing AndAlso cevent.DesiredType Is GetType(Date) Then
                cevent.Value = Date.ParseExact(CStr(cevent.Value), PickerFormat(picker), Nothing)
            End If
        End Sub

        Private Sub ControlChanged(ByVal sender As Object, ByVal e As EventArgs)
            If pushing = 0 Then Store()
        End Sub

        ''' <summary>
        ''' As Windows does when a list drops down, an empty box selects no item. Mono keeps the item
        ''' selected before a row's empty value was put in the box, and picking that item again then
        ''' changes nothing.
        ''' </summary>
        Private Sub ComboDropDown(ByVal sender As Object, ByVal e As EventArgs)
            Dim combo = CType(sender, ComboBox)
            If combo.Text = "" AndAlso combo.SelectedIndex >= 0 Then combo.SelectedIndex = -1
        End Sub

        Private Sub ControlValidating(ByVal sender As Object, ByVal e As ComponentModel.CancelEventArgs)
            ' As on .NET, a value that can't be stored keeps the focus.
            e.Cancel = Not Store()
        End Sub

        ''' <summary>
        ''' Writes the control's value to the row if, parsed as the write parses it, it is not what the
        ''' row holds. False if it can't be parsed.
        ''' </summary>
        Private Function Store() As Boolean
            Dim manager = BindingManagerBase
            If manager Is Nothing OrElse manager.Position < 0 Then Return True
            Dim item = manager.Current
            Dim field = ComponentModel.TypeDescriptor.GetProperties(item).Find(BindingMemberInfo.BindingField, True)
            If field Is Nothing Then Return True
            Dim value As Object
            Try
                Dim e As New ConvertEventArgs(ComponentModel.TypeDescriptor.GetProperties(Control).Find(PropertyName, True).GetValue(Control), field.PropertyType)
                OnParse(e)
                value = e.Value
                If value IsNot DBNull.Value AndAlso Not field.PropertyType.IsInstanceOfType(value) Then
                    value = ComponentModel.TypeDescriptor.GetConverter(field.PropertyType).ConvertFrom(value)
                End If
            Catch
                Return False
            End Try
            If Not Object.Equals(value, field.GetValue(item)) Then
                ' As on .NET, the row is put in edit first, so CancelCurrentEdit still undoes the change.
                Dim editable = TryCast(item, ComponentModel.IEditableObject)
                If editable IsNot Nothing Then editable.BeginEdit()
                WriteValue()
            End If
            Return True
        End Function

        ''' <summary>
        ''' The pattern the picker shows its date in and reads its Text with.
        ''' </summary>
        Private Shared Function PickerFormat(ByVal picker As DateTimePicker) As String
            Dim dates = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            Select Case picker.Format
                Case DateTimePickerFormat.Custom : Return picker.CustomFormat
                Case DateTimePickerFormat.Short : Return dates.ShortDatePattern
                Case DateTimePickerFormat.Time : Return dates.LongTimePattern
                Case Else : Return dates.LongDatePattern
            End Select
        End Function

    End Class

    ''' <summary>
    ''' A list bound to a data set's table as .NET binds it. Mono's list takes its rows from
    ''' BindingContext(DataSource) and ignores the table of a DisplayMember "TABLE.COLUMN", so it
    ''' shows the data set itself. This list shows the rows of BindingContext(DataSource, "TABLE"),
    ''' the manager the screen's boxes share, selects its current row and makes the row picked current.
    ''' </summary>
    Public Class TableListBox
        Inherits System.Windows.Forms.ListBox

        Private source As Object
        Private member As String = ""
        Private WithEvents rows As BindingManagerBase

        Public Shadows Property DataSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Bind()
            End Set
        End Property

        Public Shadows Property DisplayMember() As String
            Get
                Return member
            End Get
            Set(ByVal value As String)
                member = If(value, "")
                Bind()
            End Set
        End Property

        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            Bind()
            MyBase.OnBindingContextChanged(e)
        End Sub

        ''' <summary>The table's rows go to the list once the form's BindingContext is known.</summary>
        Private Sub Bind()
            Dim dot As Integer = member.LastIndexOf("."c)
            rows = Nothing
            If source Is Nothing OrElse dot < 0 Then
                MyBase.DisplayMember = member
                MyBase.DataSource = source
            ElseIf BindingContext IsNot Nothing Then
                rows = BindingContext(source, member.Substring(0, dot))
                MyBase.DisplayMember = member.Substring(dot + 1)
                MyBase.DataSource = CType(rows, CurrencyManager).List
            End If
        End Sub

        ''' <summary>Selects the current row, now and again once the list has taken in a changed table.</summary>
        Private Sub rows_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rows.CurrentChanged, rows.PositionChanged
            SelectCurrent()
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf SelectCurrent))
        End Sub

        ''' <summary>
        ''' Only a list holding the table's rows selects: before, Mono's manager of the list still
        ''' stands on a row that may be gone (a cancelled new row), and moving it ends that row's edit,
        ''' which throws; the table's view swallows that and the list never hears of the removal.
        ''' </summary>
        Private Sub SelectCurrent()
            If rows IsNot Nothing AndAlso Not IsDisposed AndAlso Items.Count = rows.Count AndAlso SelectedIndex <> rows.Position Then SelectedIndex = rows.Position
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If rows IsNot Nothing AndAlso SelectedIndex >= 0 AndAlso rows.Position <> SelectedIndex Then rows.Position = SelectedIndex
        End Sub

    End Class

    ''' <summary>
    ''' A date picker whose Text takes a date or time as the culture reads it, as .NET's does. Mono's
    ''' takes only the picker's own display format, so a time such as "08:00 AM" set by the code is lost,
    ''' and shows the date an empty Text gives (now) only when next drawn.
    ''' </summary>
    Public Class ParsingDateTimePicker
        Inherits System.Windows.Forms.DateTimePicker

        Public Overrides Property Text() As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                Try
                    MyBase.Text = value
                    Invalidate()
                Catch ex As FormatException
                    Me.Value = Date.Parse(value, Globalization.CultureInfo.CurrentCulture)
                End Try
            End Set
        End Property

    End Class

End Namespace
