' Part of the stand-in for DevExpress WinForms: DevExpress.XtraEditors.Repository (editor settings shared by standalone editors, grid columns and bar items).
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' Settings of one kind of editor. A standalone editor owns one (its Properties); a grid column or a
    ''' bar item points at one (ColumnEdit, Edit).
    ''' Hooks for a host that edits values in place (a grid cell):
    '''   FormatearValor(valor) -> the text to show for a value (DisplayFormat, look-up display member, ...);
    '''   CrearEditor()         -> a new editor control (TextEdit, ComboBoxEdit, DateEdit, SpinEdit, CheckEdit, ...)
    '''                            sharing these settings; put the cell value in its EditValue, show it over the
    '''                            cell, and read EditValue back when editing ends.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _readOnly As Boolean
        Private _inicializando As Integer

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property NullText As String = ""
        Public Property ValidateOnEnterKey As Boolean
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property EditFormat As New FormatInfo()

        ''' <summary>The standalone editor these settings belong to (Nothing for grid/bar repository items).</summary>
        Public Property OwnerEdit As BaseEdit

        Public Event Click As EventHandler

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                Cambio()
            End Set
        End Property

        ''' <summary>Tells the owning editor to show changed settings.</summary>
        Protected Sub Cambio()
            If _inicializando = 0 Then OwnerEdit?.AplicarPropiedades()
        End Sub

        ''' <summary>Raised by the grid when its in-place editor is clicked.</summary>
        Public Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _inicializando += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _inicializando > 0 Then _inicializando -= 1
            Cambio()
        End Sub

        ''' <summary>Text shown for a value: DisplayFormat when it has a format, else the value as text ("" / NullText for nulls).</summary>
        Public Overridable Function FormatearValor(valor As Object) As String
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return NullText
            Return DisplayFormat.GetDisplayText(valor)
        End Function

        ''' <summary>A new editor control for this kind of value, using these settings.</summary>
        Public Overridable Function CrearEditor() As BaseEdit
            Return New TextEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _passwordChar As Char
        Private _maxLength As Integer
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                Cambio()
            End Set
        End Property
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                Cambio()
            End Set
        End Property
        Public Property NullValuePrompt As String = ""
        Public ReadOnly Property Mask As New Mask.MaskProperties()
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Overrides Function CrearEditor() As BaseEdit
            Return New MemoEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _estilo As TextEditStyles
        Public Sub New()
            AddHandler Buttons.CollectionChanged, Sub() Cambio()
        End Sub
        Public ReadOnly Property Buttons As New BotonesEditor()
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _estilo
            End Get
            Set(value As TextEditStyles)
                _estilo = value
                Cambio()
            End Set
        End Property
        Public Event ButtonClick As ButtonPressedEventHandler
        Friend Sub OnButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
        Public Overrides Function CrearEditor() As BaseEdit
            Return New ButtonEdit(Me)
        End Function
    End Class

    ''' <summary>Editor buttons that tell their owner when the set changes.</summary>
    Public Class BotonesEditor
        Inherits EditorButtonCollection
        Public Event CollectionChanged As EventHandler
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ClearButton
        Inherits EditorButton
        Public Sub New()
            MyBase.New(ButtonPredefines.Clear)
        End Sub
    End Class

    Public Class SearchButton
        Inherits EditorButton
        Public Sub New()
            MyBase.New(ButtonPredefines.Search)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            AddHandler Items.Cambio, Sub() Cambio()
        End Sub
        Public ReadOnly Property Items As New ComboBoxItemCollection()
        Public Property ImmediatePopup As Boolean
        Public Overrides Function CrearEditor() As BaseEdit
            Return New ComboBoxEdit(Me)
        End Function
    End Class

    ''' <summary>
    ''' The empty body makes this a plain single-choice combo box in this stub, since CrearEditor is
    ''' inherited and gives a ComboBoxEdit; the DevExpress editor shows a check box for each item
    ''' and lets several be chosen.
    ''' </summary>
    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemComboBox
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime
            DisplayFormat.FormatString = "t"
        End Sub
        Public Overrides Function FormatearValor(valor As Object) As String
            If TypeOf valor Is TimeSpan Then valor = Date.MinValue.Add(DirectCast(valor, TimeSpan))
            Return MyBase.FormatearValor(valor)
        End Function
        Public Overrides Function CrearEditor() As BaseEdit
            Return New TimeEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Private _min As Date = Date.MinValue
        Private _max As Date = Date.MinValue
        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime
            DisplayFormat.FormatString = "d"
        End Sub
        ''' <summary>Settings of the time part of the calendar (design only).</summary>
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit()
        ''' <summary>Earliest date accepted (Date.MinValue = no limit).</summary>
        Public Property MinValue As Date
            Get
                Return _min
            End Get
            Set(value As Date)
                _min = value
                Cambio()
            End Set
        End Property
        ''' <summary>Latest date accepted (Date.MinValue = no limit).</summary>
        Public Property MaxValue As Date
            Get
                Return _max
            End Get
            Set(value As Date)
                _max = value
                Cambio()
            End Set
        End Property
        Public Overrides Function CrearEditor() As BaseEdit
            Return New DateEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit
        Private _dataSource As Object
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection()
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
        Public Property ImmediatePopup As Boolean
        Public Property HighlightedItemStyle As HighlightStyle
        Public Property PopupFormMinSize As Size
        Public Property PopupWidthMode As PopupWidthMode
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Cambio()
            End Set
        End Property

        ''' <summary>The rows of DataSource (DataTable, DataView, BindingSource or list).</summary>
        Public Function Filas() As IList
            Dim fuente = TryCast(_dataSource, IListSource)
            If fuente IsNot Nothing Then Return fuente.GetList()
            Dim lista = TryCast(_dataSource, IList)
            If lista IsNot Nothing Then Return lista
            Dim enumerable = TryCast(_dataSource, IEnumerable)
            Return If(enumerable Is Nothing, New ArrayList(), New ArrayList(enumerable.Cast(Of Object)().ToList()))
        End Function

        ''' <summary>Value of a member (column or property) of one row.</summary>
        Public Shared Function ValorMiembro(fila As Object, miembro As String) As Object
            If fila Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(miembro) Then Return fila
            Dim p = TypeDescriptor.GetProperties(fila).Find(miembro, True)
            Return If(p Is Nothing, Nothing, p.GetValue(fila))
        End Function

        ''' <summary>The row whose ValueMember equals valor (Nothing when none).</summary>
        Public Function BuscarFila(valor As Object) As Object
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return Nothing
            For Each fila In Filas()
                Dim v = ValorMiembro(fila, ValueMember)
                If v IsNot Nothing AndAlso Object.Equals(Convert.ToString(v), Convert.ToString(valor)) Then Return fila
            Next
            Return Nothing
        End Function

        Public Overrides Function FormatearValor(valor As Object) As String
            Dim fila = BuscarFila(valor)
            If fila Is Nothing Then Return MyBase.FormatearValor(valor)
            Return Convert.ToString(ValorMiembro(fila, DisplayMember))
        End Function

        Public Overrides Function CrearEditor() As BaseEdit
            Return New LookUpEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Overrides Function CrearEditor() As BaseEdit
            Return New SpinEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemTimeSpanEdit
        Inherits RepositoryItemButtonEdit
        Public Property AllowEditDays As Boolean = True
        Public Overrides Function FormatearValor(valor As Object) As String
            If TypeOf valor Is TimeSpan Then
                Dim t = DirectCast(valor, TimeSpan)
                Return If(AllowEditDays AndAlso t.Days <> 0, t.ToString("d\.hh\:mm\:ss"), t.ToString("hh\:mm\:ss"))
            End If
            Return MyBase.FormatearValor(valor)
        End Function
        Public Overrides Function CrearEditor() As BaseEdit
            Return New TimeSpanEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Cambio()
            End Set
        End Property
        ''' <summary>True when valor means "checked" (equal to ValueChecked, or a true Boolean).</summary>
        Public Function EsMarcado(valor As Object) As Boolean
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return False
            If TypeOf valor Is Boolean AndAlso TypeOf ValueChecked Is Boolean Then Return CBool(valor) = CBool(ValueChecked)
            Return Object.Equals(valor, ValueChecked) OrElse Convert.ToString(valor) = Convert.ToString(ValueChecked)
        End Function
        Public Overrides Function FormatearValor(valor As Object) As String
            Return If(EsMarcado(valor), "☑", "☐")
        End Function
        Public Overrides Function CrearEditor() As BaseEdit
            Return New CheckEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
    End Class

    Public Class RepositoryItemSearchControl
        Inherits RepositoryItemButtonEdit
        Public Property Client As Object
    End Class

    ''' <summary>Repository items of a grid or ribbon.</summary>
    Public Class RepositoryItemCollection
        Inherits ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

End Namespace
