' Part of the stand-in for DevExpress WinForms: DevExpress.XtraEditors value editors (each hosts a plain WinForms control).
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum HighlightStyle
        [Default]
        Standard
        Skinned
    End Enum

    Public Enum PopupWidthMode
        [Default]
        ContentWidth
        GrowOnly
        UseEditorWidth
    End Enum

    ''' <summary>A host that a SearchControl filters with the text the user looks for (a grid implements it).</summary>
    Public Interface IClienteBusqueda
        Sub AplicarBusqueda(texto As String)
    End Interface

    ''' <summary>
    ''' Base of the value editors: holds EditValue, shows it in an inner WinForms control and raises
    ''' EditValueChanged whenever the value changes, by the user or by code.
    ''' </summary>
    Public Class BaseEdit
        Inherits Control

        Private ReadOnly _propiedades As RepositoryItem
        Private _editValue As Object
        Private _mostrando As Boolean
        Protected ReadOnly Interno As Control

        Public Event EditValueChanged As EventHandler

        Protected Sub New(propiedades As RepositoryItem, interno As Control)
            _propiedades = propiedades
            _propiedades.OwnerEdit = Me
            Me.Interno = interno
            Size = New Size(100, 20)
            If interno IsNot Nothing Then
                interno.Dock = DockStyle.Fill
                Controls.Add(interno)
                AddHandler interno.KeyDown, Sub(s, e) OnKeyDown(e)
                AddHandler interno.KeyUp, Sub(s, e) OnKeyUp(e)
                AddHandler interno.KeyPress, Sub(s, e) OnKeyPress(e)
                AddHandler interno.Click, Sub(s, e) OnClick(e)
                AddHandler interno.DoubleClick, Sub(s, e) OnDoubleClick(e)
            End If
        End Sub

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _propiedades
            End Get
        End Property

        ''' <summary>
        ''' Both are stored and never read, so a style controller gives the editor no appearance and
        ''' a menu manager gives it no context menu. In DevExpress, both of these act on the editor.
        ''' </summary>
        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String = ""

        ''' <summary>The value being edited.</summary>
        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                value = NormalizarValor(value)
                If MismoValor(_editValue, value) Then Return
                _editValue = value
                MostrarValor()
                AlCambiarValor()
            End Set
        End Property

        ''' <summary>Text shown by the editor; setting it converts the text into EditValue.</summary>
        Public Overrides Property Text As String
            Get
                Return TextoMostrado()
            End Get
            Set(value As String)
                If _propiedades Is Nothing Then
                    MyBase.Text = value
                Else
                    EditValue = ValorDesdeTexto(value)
                End If
            End Set
        End Property

        Public Shadows Function Focus() As Boolean
            If Interno IsNot Nothing AndAlso Interno.CanFocus Then Return Interno.Focus()
            Return MyBase.Focus()
        End Function

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If Interno IsNot Nothing AndAlso Interno.CanFocus Then Interno.Focus()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter Then TomarTexto()
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso _propiedades.ValidateOnEnterKey Then
                Dim c As New CancelEventArgs()
                OnValidating(c)
                If Not c.Cancel Then OnValidated(EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            TomarTexto()
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>Takes what the user typed, for editors that take it when the user presses Enter or leaves them.</summary>
        Protected Overridable Sub TomarTexto()
        End Sub

        Protected Overridable Function NormalizarValor(valor As Object) As Object
            Return valor
        End Function

        Protected Overridable Function ValorDesdeTexto(texto As String) As Object
            Return texto
        End Function

        Protected Overridable Function TextoMostrado() As String
            Return _propiedades.FormatearValor(_editValue)
        End Function

        ''' <summary>Puts EditValue into the inner control.</summary>
        Protected Overridable Sub PonerEnInterno(valor As Object)
        End Sub

        ''' <summary>Shows changed Properties in the inner control.</summary>
        Protected Friend Overridable Sub AplicarPropiedades()
        End Sub

        Protected Sub MostrarValor()
            _mostrando = True
            Try
                PonerEnInterno(_editValue)
            Finally
                _mostrando = False
            End Try
        End Sub

        ''' <summary>Called by the inner control's change events: takes the user's value without re-showing it.</summary>
        Protected Sub ValorDelUsuario(valor As Object)
            If _mostrando Then Return
            valor = NormalizarValor(valor)
            If MismoValor(_editValue, valor) Then Return
            _editValue = valor
            AlCambiarValor()
        End Sub

        Protected Overridable Sub AlCambiarValor()
            OnEditValueChanged(EventArgs.Empty)
            OnTextChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Private Shared Function MismoValor(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            Return a.GetType() Is b.GetType() AndAlso a.Equals(b)
        End Function
    End Class

    Public Class TextEdit
        Inherits BaseEdit

        Public Sub New()
            Me.New(New RepositoryItemTextEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            Me.New(propiedades, New TextBox())
        End Sub
        Protected Sub New(propiedades As RepositoryItem, interno As Control)
            MyBase.New(propiedades, interno)
            Dim caja = TryCast(interno, TextBox)
            If caja IsNot Nothing Then AddHandler caja.TextChanged, Sub() TextoEscrito(caja.Text)
            AplicarPropiedades()
        End Sub

        ''' <summary>Each change of the text box's text: the value follows it as typed.</summary>
        Protected Overridable Sub TextoEscrito(texto As String)
            ValorDelUsuario(texto)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Protected ReadOnly Property Caja As TextBox
            Get
                Return TryCast(Interno, TextBox)
            End Get
        End Property

        Protected Overrides Function TextoMostrado() As String
            If Caja IsNot Nothing Then Return Caja.Text
            Return MyBase.TextoMostrado()
        End Function

        Protected Overrides Sub PonerEnInterno(valor As Object)
            If Caja IsNot Nothing Then Caja.Text = MyBase.Properties.FormatearValor(valor)
        End Sub

        Protected Friend Overrides Sub AplicarPropiedades()
            Dim p = Properties
            If Caja Is Nothing OrElse p Is Nothing Then Return
            Caja.ReadOnly = p.ReadOnly
            Caja.PasswordChar = p.PasswordChar
            ' A MaxLength of 0 caps the box at 32767 characters in this stub, while in DevExpress
            ' a MaxLength of 0 means there is no limit.
            Caja.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            Select Case p.Appearance.TextOptions.HAlignment
                Case HorzAlignment.Center : Caja.TextAlign = HorizontalAlignment.Center
                Case HorzAlignment.Far : Caja.TextAlign = HorizontalAlignment.Right
                Case Else : Caja.TextAlign = HorizontalAlignment.Left
            End Select
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            Me.New(New RepositoryItemMemoEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            MyBase.New(propiedades, New TextBox() With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .AcceptsReturn = True})
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>A text editor with buttons at its right; a click raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly _panelBotones As New FlowLayoutPanel() With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False, .Margin = Padding.Empty, .Padding = Padding.Empty}

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            Me.New(New RepositoryItemButtonEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            Me.New(propiedades, New TextBox())
        End Sub
        Protected Sub New(propiedades As RepositoryItem, interno As Control)
            MyBase.New(propiedades, interno)
            Controls.Add(_panelBotones)
            AplicarPropiedades()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        ''' <summary>Whether Properties.Buttons are drawn as buttons (editors with their own drop-down say no).</summary>
        Protected Overridable ReadOnly Property MuestraBotones As Boolean
            Get
                Return True
            End Get
        End Property

        Public Sub PerformClick(boton As EditorButton)
            OnButtonClick(New ButtonPressedEventArgs(boton))
        End Sub

        Protected Overridable Sub OnButtonClick(e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(Me, e)
            Properties?.OnButtonClick(Me, e)
        End Sub

        Protected Friend Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            Dim p = Properties
            If p Is Nothing OrElse _panelBotones Is Nothing Then Return
            If Caja IsNot Nothing Then
                If p.TextEditStyle = TextEditStyles.DisableTextEditor Then Caja.ReadOnly = True
                Caja.Visible = p.TextEditStyle <> TextEditStyles.HideTextEditor
            End If
            _panelBotones.Controls.Clear()
            If Not MuestraBotones Then Return
            For Each b In p.Buttons
                If Not b.Visible Then Continue For
                Dim boton = b
                Dim control As New Button() With {.Text = b.TextoBoton(), .Width = 22, .Height = 18, .Margin = Padding.Empty, .Enabled = b.Enabled, .TabStop = False, .FlatStyle = FlatStyle.Flat}
                AddHandler control.Click, Sub() OnButtonClick(New ButtonPressedEventArgs(boton))
                _panelBotones.Controls.Add(control)
            Next
        End Sub
    End Class

    ''' <summary>A combo box: EditValue is the chosen item or the typed text.</summary>
    Public Class ComboBoxEdit
        Inherits ButtonEdit

        Private _indiceAnterior As Integer = -1

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemComboBox())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            MyBase.New(propiedades, New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDown, .IntegralHeight = False})
            AddHandler Lista.SelectedIndexChanged, Sub()
                                                        If Lista.SelectedIndex >= 0 Then ValorDelUsuario(Lista.SelectedItem)
                                                    End Sub
            AddHandler Lista.TextChanged, Sub()
                                              If Lista.SelectedIndex < 0 AndAlso Lista.DropDownStyle = ComboBoxStyle.DropDown Then ValorDelUsuario(Lista.Text)
                                          End Sub
            AddHandler Lista.DropDownClosed, Sub() OnClosed(New ClosedEventArgs(PopupCloseMode.Normal))
            AplicarPropiedades()
        End Sub

        Public Event Closed As ClosedEventHandler

        Protected Overridable Sub OnClosed(e As ClosedEventArgs)
            RaiseEvent Closed(Me, e)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return TryCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Protected ReadOnly Property Lista As ComboBox
            Get
                Return TryCast(Interno, ComboBox)
            End Get
        End Property

        Protected Overrides ReadOnly Property MuestraBotones As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>The current value (an item of the list, or the typed text).</summary>
        Public Property SelectedItem As Object
            Get
                Return EditValue
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        ''' <summary>Position of the current value in Properties.Items, -1 when not there.</summary>
        Public Property SelectedIndex As Integer
            Get
                Return IndiceDe(EditValue)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso Properties IsNot Nothing AndAlso value < Properties.Items.Count Then
                    EditValue = Properties.Items(value)
                Else
                    EditValue = Nothing
                End If
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Return If(Lista Is Nothing, "", Lista.SelectedText)
            End Get
            Set(value As String)
                If Lista Is Nothing Then Return
                If Lista.DropDownStyle = ComboBoxStyle.DropDownList Then
                    EditValue = value
                Else
                    Lista.SelectedText = value
                End If
            End Set
        End Property

        Private Function IndiceDe(valor As Object) As Integer
            If valor Is Nothing OrElse Properties Is Nothing Then Return -1
            Dim items = Properties.Items
            For i = 0 To items.Count - 1
                If Object.Equals(items(i), valor) Then Return i
            Next
            Dim texto = Convert.ToString(valor)
            For i = 0 To items.Count - 1
                If Convert.ToString(items(i)) = texto Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Function TextoMostrado() As String
            If Lista IsNot Nothing Then Return Lista.Text
            Return MyBase.TextoMostrado()
        End Function

        Protected Overrides Sub PonerEnInterno(valor As Object)
            If Lista Is Nothing Then Return
            Dim i = IndiceDe(valor)
            If i >= 0 AndAlso i < Lista.Items.Count Then
                Lista.SelectedIndex = i
            Else
                Lista.SelectedIndex = -1
                If Lista.DropDownStyle = ComboBoxStyle.DropDown Then Lista.Text = MyBase.Properties.FormatearValor(valor)
            End If
        End Sub

        Protected Overrides Sub AlCambiarValor()
            MyBase.AlCambiarValor()
            Dim i = SelectedIndex
            If i <> _indiceAnterior Then
                _indiceAnterior = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Friend Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            Dim p = Properties
            If p Is Nothing OrElse Lista Is Nothing Then Return
            ' ReadOnly only turns the box into a drop-down list, so the user can still pick
            ' another item from it. A read-only DevExpress combo box keeps its value instead.
            Lista.DropDownStyle = If(p.TextEditStyle = TextEditStyles.Standard AndAlso Not p.ReadOnly, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            Dim mismos = Lista.Items.Count = p.Items.Count
            If mismos Then
                For i = 0 To p.Items.Count - 1
                    If Not Object.Equals(Lista.Items(i), p.Items(i)) Then mismos = False : Exit For
                Next
            End If
            If Not mismos Then
                Lista.BeginUpdate()
                Lista.Items.Clear()
                For Each o In p.Items
                    Lista.Items.Add(If(o, ""))
                Next
                Lista.EndUpdate()
                MostrarValor()
                _indiceAnterior = SelectedIndex
            End If
        End Sub
    End Class

    ''' <summary>Picks a row of Properties.DataSource; EditValue is the row's ValueMember.</summary>
    Public Class LookUpEdit
        Inherits ButtonEdit

        Public Sub New()
            Me.New(New RepositoryItemLookUpEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            MyBase.New(propiedades, New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList})
            AddHandler Lista.SelectedIndexChanged, Sub()
                                                        If Lista.SelectedIndex >= 0 Then ValorDelUsuario(RepositoryItemLookUpEdit.ValorMiembro(Lista.SelectedItem, Properties.ValueMember))
                                                    End Sub
            AplicarPropiedades()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        Private ReadOnly Property Lista As ComboBox
            Get
                Return TryCast(Interno, ComboBox)
            End Get
        End Property

        Protected Overrides ReadOnly Property MuestraBotones As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Function TextoMostrado() As String
            Return If(Lista Is Nothing, "", Lista.Text)
        End Function

        Protected Overrides Sub PonerEnInterno(valor As Object)
            If Lista Is Nothing OrElse Properties Is Nothing Then Return
            Lista.SelectedItem = Properties.BuscarFila(valor)
        End Sub

        Protected Friend Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            Dim p = Properties
            If p Is Nothing OrElse Lista Is Nothing Then Return
            ' Properties.ReadOnly is never applied here, so the user can still pick another row. A
            ' read-only DevExpress lookup editor keeps its value.
            Lista.Items.Clear()
            Lista.DisplayMember = p.DisplayMember
            For Each fila In p.Filas()
                Lista.Items.Add(fila)
            Next
            MostrarValor()
        End Sub
    End Class


    ''' <summary>
    ''' A date editor: a text box (a typed date is taken on Enter or on leaving it) and a drop-down
    ''' calendar (a click or Enter takes the day). EditValue is a Date (or Nothing when empty). The
    ''' editor keeps MinValue/MaxValue and DisableCalendarDate itself: a date outside is refused and the
    ''' previous value stays. Closed follows each date taken and each closing of the calendar.
    ''' </summary>
    Public Class DateEdit
        Inherits ButtonEdit

        Private _mes As MonthCalendar

        Public Event Closed As ClosedEventHandler
        Public Event DisableCalendarDate As Calendar.DisableCalendarDateEventHandler

        Public Sub New()
            Me.New(New RepositoryItemDateEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            MyBase.New(propiedades)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        ''' <summary>The date edited (Date.MinValue when empty).</summary>
        Public Property DateTime As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Protected Overridable Sub OnClosed(e As ClosedEventArgs)
            RaiseEvent Closed(Me, e)
        End Sub

        ''' <summary>True when a handler of DisableCalendarDate rules the day out.</summary>
        Public Function FechaDeshabilitada(fecha As Date) As Boolean
            Dim e As New Calendar.DisableCalendarDateEventArgs(fecha)
            RaiseEvent DisableCalendarDate(Me, e)
            Return e.IsDisabled
        End Function

        Private Function Permitida(fecha As Date) As Boolean
            Dim p = Properties
            If p.MinValue <> Date.MinValue AndAlso fecha.Date < p.MinValue.Date Then Return False
            If p.MaxValue <> Date.MinValue AndAlso fecha.Date > p.MaxValue.Date Then Return False
            Return Not FechaDeshabilitada(fecha)
        End Function

        ''' <summary>Typing changes nothing until the user is done (TomarTexto).</summary>
        Protected Overrides Sub TextoEscrito(texto As String)
        End Sub

        ''' <summary>Leaving the editor closes its calendar; a typed date is taken when it is one.</summary>
        Protected Overrides Sub TomarTexto()
            If _mes IsNot Nothing Then
                CerrarCalendario(PopupCloseMode.Cancel)
            ElseIf Caja.Text <> TextoMostrado() Then
                Dim fecha = NormalizarValor(Caja.Text)
                If fecha Is Nothing AndAlso Caja.Text.Trim() <> "" Then MostrarValor() Else Tomar(fecha)
            End If
        End Sub

        ''' <summary>The editor keeps the focus while its calendar is open: arrows move the calendar's day, Enter takes it, Escape closes it.</summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If _mes IsNot Nothing Then
                Dim dias = New Dictionary(Of Keys, Integer) From {{Keys.Left, -1}, {Keys.Right, 1}, {Keys.Up, -7}, {Keys.Down, 7}}
                If dias.ContainsKey(e.KeyCode) Then _mes.SetDate(_mes.SelectionStart.AddDays(dias(e.KeyCode)))
                If e.KeyCode = Keys.Enter Then Tomar(_mes.SelectionStart)
                If e.KeyCode = Keys.Escape Then CerrarCalendario(PopupCloseMode.Cancel)
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnButtonClick(e As ButtonPressedEventArgs)
            If e.Button.Kind = ButtonPredefines.Combo Then
                If _mes Is Nothing Then MostrarCalendario() Else CerrarCalendario(PopupCloseMode.Cancel)
            End If
            MyBase.OnButtonClick(e)
        End Sub

        ''' <summary>Opens the calendar under the editor on its date (today when empty).</summary>
        Private Sub MostrarCalendario()
            If Properties.ReadOnly Then Return
            ' Mono's calendar draws a day only where a line of its font fits in Font.Height: a smaller font until it does.
            Dim letra = Font
            While TextRenderer.MeasureText("30", letra).Height > letra.Height AndAlso letra.Size > 6
                letra = New Font(letra.FontFamily, letra.Size - 0.25F)
            End While
            _mes = New MonthCalendar() With {.MaxSelectionCount = 1, .Font = letra}
            If TypeOf EditValue Is Date Then _mes.SetDate(CDate(EditValue))
            Dim ventana As New Form() With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual,
                                            .Location = PointToScreen(New Point(0, Height)), .ClientSize = _mes.Size}
            ventana.Controls.Add(_mes)
            AddHandler _mes.DateSelected, Sub(s, e) Tomar(e.Start)
            ventana.Show(FindForm())
            Caja.Focus()
        End Sub

        ''' <summary>Takes a date picked or typed (Nothing: cleared), closes the calendar and raises Closed; a refused date leaves the previous value and the calendar open.</summary>
        Private Sub Tomar(fecha As Object)
            If fecha IsNot Nothing AndAlso Not Permitida(CDate(fecha)) Then
                MostrarValor()
                Return
            End If
            EditValue = fecha
            MostrarValor()
            CerrarCalendario(PopupCloseMode.Normal)
        End Sub

        Private Sub CerrarCalendario(modo As PopupCloseMode)
            Dim mes = _mes
            _mes = Nothing
            If mes IsNot Nothing Then mes.FindForm().Close()
            ' Closed is raised here even when no calendar was open, for example after a typed date
            ' is taken. In DevExpress, Closed follows only the closing of the popup.
            OnClosed(New ClosedEventArgs(modo))
        End Sub

        Protected Overrides Function NormalizarValor(valor As Object) As Object
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return Nothing
            If TypeOf valor Is Date Then Return valor
            Dim texto = Convert.ToString(valor, CultureInfo.CurrentCulture)
            If String.IsNullOrWhiteSpace(texto) Then Return Nothing
            Dim f As Date
            If Date.TryParse(texto, CultureInfo.CurrentCulture, DateTimeStyles.None, f) Then Return f
            Return Nothing
        End Function

        Protected Overrides Function ValorDesdeTexto(texto As String) As Object
            Return NormalizarValor(texto)
        End Function

        Protected Overrides Function TextoMostrado() As String
            Return MyBase.Properties.FormatearValor(EditValue)
        End Function
    End Class

    ''' <summary>A time editor: EditValue is a Date whose time part is edited.</summary>
    Public Class TimeEdit
        Inherits ButtonEdit

        Public Sub New()
            Me.New(New RepositoryItemTimeEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            MyBase.New(propiedades, New DateTimePicker() With {.Format = DateTimePickerFormat.Time, .ShowUpDown = True})
            AddHandler Selector.ValueChanged, Sub() ValorDelUsuario(Selector.Value)
            ' Mono's picker takes no focus from a click inside a tool strip (a ribbon's edit item): the keys would go elsewhere.
            AddHandler Selector.MouseDown, Sub() Selector.Focus()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        Private ReadOnly Property Selector As DateTimePicker
            Get
                Return TryCast(Interno, DateTimePicker)
            End Get
        End Property

        Protected Overrides ReadOnly Property MuestraBotones As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Times come as Date, TimeSpan (the time of day on 01/01/0001) or text.</summary>
        Protected Overrides Function NormalizarValor(valor As Object) As Object
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return Nothing
            If TypeOf valor Is Date Then Return valor
            If TypeOf valor Is TimeSpan Then Return Date.MinValue.Add(DirectCast(valor, TimeSpan))
            Dim texto = Convert.ToString(valor, CultureInfo.CurrentCulture)
            Dim t As TimeSpan
            If TimeSpan.TryParse(texto, CultureInfo.CurrentCulture, t) Then Return Date.MinValue.Add(t)
            Dim f As Date
            If Date.TryParse(texto, CultureInfo.CurrentCulture, DateTimeStyles.None, f) Then Return f
            Return Nothing
        End Function

        Protected Overrides Function ValorDesdeTexto(texto As String) As Object
            Return NormalizarValor(texto)
        End Function

        Protected Overrides Function TextoMostrado() As String
            Return MyBase.Properties.FormatearValor(EditValue)
        End Function

        ''' <summary>A time of day (before the picker's first date) shows on today; a full date shows as it is.</summary>
        Protected Overrides Sub PonerEnInterno(valor As Object)
            If Selector Is Nothing Then Return
            Dim f = If(TypeOf valor Is Date, CDate(valor), Date.Today)
            Selector.Value = If(f < DateTimePicker.MinimumDateTime, Date.Today.Add(f.TimeOfDay), f)
        End Sub

        ''' <summary>
        ''' A custom date-time DisplayFormat is what the picker shows and takes (a date and a 24-hour time,
        ''' say); the editor is wide enough for that text beside the up-down buttons.
        ''' </summary>
        Protected Friend Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            Dim p = MyBase.Properties
            ' Properties.ReadOnly is not passed to the picker, so the user can still change the
            ' time. A read-only DevExpress time editor keeps its value.
            If p Is Nothing OrElse Selector Is Nothing Then Return
            If p.DisplayFormat.FormatType = FormatType.DateTime AndAlso p.DisplayFormat.FormatString.Length > 1 Then
                Selector.Format = DateTimePickerFormat.Custom
                Selector.CustomFormat = p.DisplayFormat.FormatString
            End If
            Ensanchar()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            Ensanchar()
        End Sub

        Private Sub Ensanchar()
            If Selector Is Nothing Then Return
            Dim formato = If(Selector.Format = DateTimePickerFormat.Custom, Selector.CustomFormat, CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern)
            Dim muestra = New Date(2000, 12, 28, 23, 59, 59).ToString(formato.Replace("\", "'\'"), CultureInfo.CurrentCulture)
            MinimumSize = New Size(TextRenderer.MeasureText(muestra, Font).Width + 28, 0)
        End Sub
    End Class

    ''' <summary>A text editor for TimeSpan values ("hh:mm:ss" or "d.hh:mm:ss").</summary>
    Public Class TimeSpanEdit
        Inherits ButtonEdit
        Public Sub New()
            Me.New(New RepositoryItemTimeSpanEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            MyBase.New(propiedades)
        End Sub
        Protected Overrides ReadOnly Property MuestraBotones As Boolean
            Get
                Return False
            End Get
        End Property
        Protected Overrides Function NormalizarValor(valor As Object) As Object
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return Nothing
            If TypeOf valor Is TimeSpan Then Return valor
            If TypeOf valor Is Date Then Return CDate(valor).TimeOfDay
            Dim t As TimeSpan
            If TimeSpan.TryParse(Convert.ToString(valor, CultureInfo.CurrentCulture), CultureInfo.CurrentCulture, t) Then Return t
            Return Nothing
        End Function
        Protected Overrides Function ValorDesdeTexto(texto As String) As Object
            Return NormalizarValor(texto)
        End Function
        Protected Overrides Function TextoMostrado() As String
            Return MyBase.Properties.FormatearValor(EditValue)
        End Function
    End Class

    ''' <summary>A number editor: Value/EditValue are Decimal.</summary>
    Public Class SpinEdit
        Inherits ButtonEdit

        Public Event ValueChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemSpinEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            MyBase.New(propiedades, New NumericUpDown() With {.Minimum = Decimal.MinValue, .Maximum = Decimal.MaxValue})
            AddHandler Numero.ValueChanged, Sub() ValorDelUsuario(Numero.Value)
            AplicarPropiedades()
            EditValue = 0D
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Private ReadOnly Property Numero As NumericUpDown
            Get
                Return TryCast(Interno, NumericUpDown)
            End Get
        End Property

        Protected Overrides ReadOnly Property MuestraBotones As Boolean
            Get
                Return False
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Return If(EditValue Is Nothing, 0D, CDec(EditValue))
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function NormalizarValor(valor As Object) As Object
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return 0D
            If TypeOf valor Is Decimal Then Return valor
            Dim d As Decimal
            If TypeOf valor Is String Then
                If Decimal.TryParse(CStr(valor), NumberStyles.Number, CultureInfo.CurrentCulture, d) Then Return d
                Return 0D
            End If
            Return Convert.ToDecimal(valor, CultureInfo.CurrentCulture)
        End Function

        Protected Overrides Function ValorDesdeTexto(texto As String) As Object
            Return NormalizarValor(texto)
        End Function

        Protected Overrides Function TextoMostrado() As String
            Return Convert.ToString(Value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Takes the number in the box (Mono's NumericUpDown may not have taken the first key typed as the user's).</summary>
        Protected Overrides Sub TomarTexto()
            Dim d As Decimal
            If Decimal.TryParse(Numero.Text, NumberStyles.Number, CultureInfo.CurrentCulture, d) Then
                Numero.Value = Math.Min(Math.Max(d, Numero.Minimum), Numero.Maximum)
            End If
            ValorDelUsuario(Numero.Value)
        End Sub

        Protected Overrides Sub AlCambiarValor()
            MyBase.AlCambiarValor()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub PonerEnInterno(valor As Object)
            If Numero Is Nothing Then Return
            Dim d = CDec(If(valor, 0D))
            Dim escala = (Decimal.GetBits(d)(3) >> 16) And &HFF
            Numero.DecimalPlaces = Math.Min(Math.Max(escala, Numero.DecimalPlaces), 4)
            Numero.Value = Math.Min(Math.Max(d, Numero.Minimum), Numero.Maximum)
        End Sub

        Protected Friend Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            Dim p = Properties
            If p Is Nothing OrElse Numero Is Nothing Then Return
            ' WinForms' NumericUpDown.ReadOnly only blocks typing, so its up and down buttons
            ' still change the value. A read-only DevExpress SpinEdit keeps its value.
            Numero.ReadOnly = p.ReadOnly
            If p.MinValue = 0D AndAlso p.MaxValue = 0D Then
                Numero.Minimum = Decimal.MinValue
                Numero.Maximum = Decimal.MaxValue
            Else
                Numero.Minimum = p.MinValue
                Numero.Maximum = Math.Max(p.MinValue, p.MaxValue)
            End If
        End Sub
    End Class

    ''' <summary>A check box: EditValue is Properties.ValueChecked / ValueUnchecked.</summary>
    Public Class CheckEdit
        Inherits BaseEdit

        Public Event CheckedChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemCheckEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            MyBase.New(propiedades, New CheckBox())
            AddHandler Casilla.CheckedChanged, Sub() ValorDelUsuario(If(Casilla.Checked, Properties.ValueChecked, Properties.ValueUnchecked))
            EditValue = Properties.ValueUnchecked
            AplicarPropiedades()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Private ReadOnly Property Casilla As CheckBox
            Get
                Return TryCast(Interno, CheckBox)
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return Properties.EsMarcado(EditValue)
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property

        Protected Overrides Function ValorDesdeTexto(texto As String) As Object
            Properties.Caption = texto
            Return EditValue
        End Function

        Protected Overrides Function TextoMostrado() As String
            Return Properties.Caption
        End Function

        Protected Overrides Sub AlCambiarValor()
            OnEditValueChanged(EventArgs.Empty)
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub PonerEnInterno(valor As Object)
            If Casilla IsNot Nothing Then Casilla.Checked = Properties.EsMarcado(valor)
        End Sub

        Protected Friend Overrides Sub AplicarPropiedades()
            Dim p = Properties
            If p Is Nothing OrElse Casilla Is Nothing Then Return
            Casilla.Text = p.Caption
            Casilla.AutoCheck = Not p.ReadOnly
        End Sub
    End Class

    ''' <summary>Shows an image (EditValue: Image or image bytes).</summary>
    Public Class PictureEdit
        Inherits BaseEdit

        Public Sub New()
            Me.New(New RepositoryItemPictureEdit())
        End Sub
        Public Sub New(propiedades As RepositoryItem)
            ' The image is always zoomed, and no size mode is taken from Properties. DevExpress
            ' clips the image by default and follows Properties.SizeMode.
            MyBase.New(propiedades, New PictureBox() With {.BackColor = Color.Transparent, .SizeMode = PictureBoxSizeMode.Zoom})
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return TryCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        Protected Overrides Function TextoMostrado() As String
            Return ""
        End Function

        Protected Overrides Sub PonerEnInterno(valor As Object)
            Dim caja = TryCast(Interno, PictureBox)
            If caja Is Nothing Then Return
            Dim bytes = TryCast(valor, Byte())
            If bytes IsNot Nothing Then
                Try
                    caja.Image = Image.FromStream(New IO.MemoryStream(bytes))
                Catch ex As ArgumentException
                    caja.Image = Nothing
                End Try
            Else
                caja.Image = TryCast(valor, Image)
            End If
        End Sub
    End Class

    ''' <summary>A search box: Enter or its search button asks the Client (IClienteBusqueda) to filter by the text.</summary>
    Public Class SearchControl
        Inherits ButtonEdit

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            MyBase.New(New RepositoryItemSearchControl())
            AddHandler ButtonClick, AddressOf BotonPulsado
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemSearchControl
            Get
                Return TryCast(MyBase.Properties, RepositoryItemSearchControl)
            End Get
        End Property

        Public Property Client As Object
            Get
                Return Properties.Client
            End Get
            Set(value As Object)
                Properties.Client = value
            End Set
        End Property

        ''' <summary>Applies the current text as the client's search.</summary>
        Private Sub Buscar()
            Dim cliente = TryCast(Client, IClienteBusqueda)
            cliente?.AplicarBusqueda(Text)
        End Sub

        Private Sub BotonPulsado(sender As Object, e As ButtonPressedEventArgs)
            If e.Button.Kind = ButtonPredefines.Clear Then EditValue = ""
            Buscar()
        End Sub

        ''' <summary>
        ''' The search runs only on Enter or on a button click. DevExpress's SearchControl also
        ''' starts it by itself after a short pause in typing.
        ''' </summary>
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso Not e.Handled Then Buscar()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Calendar

    Public Class DisableCalendarDateEventArgs
        Inherits EventArgs
        Public Sub New(fecha As Date)
            [Date] = fecha
        End Sub
        Public ReadOnly Property [Date] As Date
        Public Property IsDisabled As Boolean
    End Class

    Public Delegate Sub DisableCalendarDateEventHandler(sender As Object, e As DisableCalendarDateEventArgs)

End Namespace
