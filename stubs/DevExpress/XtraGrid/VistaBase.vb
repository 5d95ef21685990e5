' Part of the stand-in for DevExpress XtraGrid: the base views and the row model (row handles, sorting, grouping, cell values).
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.Base

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedColumn As GridColumn, focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub
        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
    End Class

    ''' <summary>A view: a component that shows the data of a GridControl.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Friend _grid As GridControl
        Private _iniciando As Integer
        Private _viewCaption As String = ""

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property DetailHeight As Integer = 350

        Public Property ViewCaption As String
            Get
                Return _viewCaption
            End Get
            Set(value As String)
                _viewCaption = If(value, "")
                CambioPresentacion()
            End Set
        End Property

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
            End Set
        End Property

        ''' <summary>The master view when this view shows a detail level, else Nothing.</summary>
        Public Property ParentView As BaseView

        Public ReadOnly Property IsInitializing As Boolean
            Get
                Return _iniciando > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _iniciando += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _iniciando > 0 Then _iniciando -= 1
            If _iniciando = 0 Then CambioPresentacion()
        End Sub

        Public Overridable Sub RefreshData()
        End Sub

        Friend Overridable Sub CambioPresentacion()
        End Sub

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler

        Friend Sub ElevarClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Friend Sub ElevarDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Friend Sub ElevarKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Friend Sub ElevarKeyUp(e As KeyEventArgs)
            RaiseEvent KeyUp(Me, e)
        End Sub
        Friend Sub ElevarKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub
        Friend Sub ElevarMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub
        Friend Sub ElevarMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' A view with columns over a list. Row handles follow the grid's meaning: data rows are numbered
    ''' 0..DataRowCount-1 in the view's current (sorted, grouped) order, group rows are -1, -2, ... and
    ''' GridControl.InvalidRowHandle marks no row. RowCount is the number of rows shown (group rows and
    ''' the data rows of expanded groups).
    ''' </summary>
    Public Class ColumnView
        Inherits BaseView

        ''' <summary>A group row: the data rows Inicio..Fin (handles) share the value of Columna.</summary>
        Friend Class Grupo
            Public Handle As Integer
            Public Nivel As Integer
            Public Columna As GridColumn
            Public Valor As Object
            Public Padre As Grupo
            Public Hijos As New List(Of Grupo)
            Public Inicio As Integer
            Public Fin As Integer
            Public Expandido As Boolean
            Public Clave As String
            Public Texto As String
        End Class

        Private _groupCount As Integer

        ' The bound list and its fields.
        Private _origen As Object
        Private _lista As IList
        Private _enumerable As IEnumerable
        Private _tipoElemento As Type
        Private _enlazada As IBindingList
        Private ReadOnly _props As New Dictionary(Of String, PropertyDescriptor)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _propsOrden As New List(Of PropertyDescriptor)
        Private ReadOnly _noLigados As New Dictionary(Of Object, Dictionary(Of String, Object))
        Private _columnasAuto As Boolean

        ' The rows in view order.
        Private _orden As New List(Of Integer)
        Private ReadOnly _grupos As New List(Of Grupo)
        Private ReadOnly _raices As New List(Of Grupo)
        Private ReadOnly _visibles As New List(Of Integer)
        Private ReadOnly _expandidos As New HashSet(Of String)
        Private _sucio As Boolean = True
        Private _construyendo As Boolean
        Private _ordenSuspendido As Integer
        Private _foco As Integer = GridControl.InvalidRowHandle
        Private _focoIdentidad As Object
        Private _columnaFoco As GridColumn
        Private _nuevo As Object
        Private _filtroBusqueda As String = ""

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public ReadOnly Property FormatRules As New GridFormatRuleCollection()
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection()
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail()
        Public ReadOnly Property OptionsHint As New GridOptionsHint()
        Public ReadOnly Property OptionsEditForm As New GridOptionsEditForm()
        Public ReadOnly Property Appearance As New GridViewAppearances()

        Public Event CellValueChanged As EventHandler(Of CellValueChangedEventArgs)
        Public Event CellValueChanging As EventHandler(Of CellValueChangedEventArgs)
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ValidatingEditor As EventHandler(Of DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Public Event InitNewRow As EventHandler(Of InitNewRowEventArgs)
        Public Event FocusedRowChanged As EventHandler(Of FocusedRowChangedEventArgs)
        Public Event FocusedColumnChanged As EventHandler(Of FocusedColumnChangedEventArgs)
        Public Event SelectionChanged As EventHandler(Of SelectionChangedEventArgs)

        Protected Friend Overridable Sub OnCellValueChanged(e As CellValueChangedEventArgs)
            RaiseEvent CellValueChanged(Me, e)
        End Sub
        Protected Friend Overridable Sub OnCellValueChanging(e As CellValueChangedEventArgs)
            RaiseEvent CellValueChanging(Me, e)
        End Sub
        Protected Friend Overridable Sub OnShowingEditor(e As CancelEventArgs)
            RaiseEvent ShowingEditor(Me, e)
        End Sub
        Protected Friend Overridable Sub OnShownEditor()
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub
        Protected Friend Overridable Sub OnHiddenEditor()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub
        Protected Friend Overridable Sub OnValidatingEditor(e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
            RaiseEvent ValidatingEditor(Me, e)
        End Sub
        Protected Friend Overridable Sub OnSelectionChanged(e As SelectionChangedEventArgs)
            RaiseEvent SelectionChanged(Me, e)
        End Sub

        Public Property GroupCount As Integer
            Get
                Return _groupCount
            End Get
            Set(value As Integer)
                _groupCount = Math.Max(0, value)
                AplicarSortInfo()
            End Set
        End Property

        ''' <summary>The list the view shows.</summary>
        Public ReadOnly Property DataSource As Object
            Get
                Return If(_enumerable, CObj(_lista))
            End Get
        End Property

        ' ---------------------------------------------------------------- binding

        ''' <summary>Turns the grid's DataSource/DataMember into the list of rows the view reads.</summary>
        Friend Shared Function ResolverLista(origen As Object, miembro As String, ByRef enumerable As IEnumerable, ByRef tipoElemento As Type) As IList
            enumerable = Nothing
            tipoElemento = Nothing
            If origen Is Nothing Then Return Nothing
            ' A BindingSource over the whole DataSet with a table as the grid's DataMember: the table.
            Dim fuente = TryCast(origen, BindingSource)
            If fuente IsNot Nothing AndAlso TypeOf fuente.DataSource Is DataSet AndAlso String.IsNullOrEmpty(fuente.DataMember) AndAlso Not String.IsNullOrEmpty(miembro) Then origen = fuente.DataSource
            If TypeOf origen Is DataSet Then
                Dim ds = DirectCast(origen, DataSet)
                If String.IsNullOrEmpty(miembro) Then Return If(ds.Tables.Count = 0, Nothing, ds.Tables(0).DefaultView)
                Dim tabla As String = miembro.Split("."c)(0)
                If miembro.Contains(".") Then Return TryCast(ListBindingHelper.GetList(origen, miembro), IList)
                Return If(ds.Tables.Contains(tabla), ds.Tables(tabla).DefaultView, Nothing)
            End If
            If TypeOf origen Is DataTable Then Return DirectCast(origen, DataTable).DefaultView
            If Not String.IsNullOrEmpty(miembro) Then
                ' A DataMember the source does not have shows no rows.
                If ListBindingHelper.GetListItemProperties(origen).Find(miembro.Split("."c)(0), True) Is Nothing Then Return Nothing
                Dim l = ListBindingHelper.GetList(origen, miembro)
                If TypeOf l Is IList Then Return DirectCast(l, IList)
                origen = l
            End If
            If TypeOf origen Is IList Then
                Dim tipo = TipoElementoDe(origen.GetType())
                If tipo IsNot Nothing Then tipoElemento = tipo
                Return DirectCast(origen, IList)
            End If
            If TypeOf origen Is IListSource Then Return DirectCast(origen, IListSource).GetList()
            If TypeOf origen Is IEnumerable AndAlso Not TypeOf origen Is String Then
                enumerable = DirectCast(origen, IEnumerable)
                tipoElemento = TipoElementoDe(origen.GetType())
                Dim lista As New ArrayList()
                For Each o In enumerable
                    lista.Add(o)
                Next
                Return lista
            End If
            Return New ArrayList() From {origen}
        End Function

        Private Shared Function TipoElementoDe(tipo As Type) As Type
            If tipo.IsArray Then Return tipo.GetElementType()
            For Each i In tipo.GetInterfaces().Concat({tipo})
                If i.IsGenericType AndAlso i.GetGenericTypeDefinition() Is GetType(IEnumerable(Of )) Then Return i.GetGenericArguments()(0)
            Next
            Return Nothing
        End Function

        Friend Sub Enlazar(origen As Object, miembro As String)
            Dim enumerable As IEnumerable = Nothing
            Dim tipo As Type = Nothing
            Dim lista = ResolverLista(origen, miembro, enumerable, tipo)
            Dim mismoOrigen As Boolean = origen IsNot Nothing AndAlso origen Is _origen
            _origen = origen
            EnlazarLista(lista, enumerable, tipo, mismoOrigen)
        End Sub

        Friend Sub EnlazarLista(lista As IList, enumerable As IEnumerable, tipo As Type, Optional mismoOrigen As Boolean = False)
            If _enlazada IsNot Nothing Then RemoveHandler _enlazada.ListChanged, AddressOf ListaCambio
            If _nuevo IsNot Nothing AndAlso lista IsNot _lista Then _nuevo = Nothing
            _lista = lista
            _enumerable = enumerable
            _tipoElemento = tipo
            _enlazada = TryCast(lista, IBindingList)
            If _enlazada IsNot Nothing Then AddHandler _enlazada.ListChanged, AddressOf ListaCambio
            CargarPropiedades()
            If lista IsNot Nothing AndAlso (Columns.Count = 0 OrElse (_columnasAuto AndAlso Not mismoOrigen)) Then PopulateColumns()
            _sucio = True
            If Not mismoOrigen Then
                _focoIdentidad = Nothing
                _foco = GridControl.InvalidRowHandle
            End If
            CambioColumnas()
            ProgramarRefresco()
        End Sub

        ''' <summary>Reads the list again (an IEnumerable source is enumerated anew).</summary>
        Friend Sub ReleerOrigen()
            If _enumerable IsNot Nothing Then
                Dim lista As New ArrayList()
                For Each o In _enumerable
                    lista.Add(o)
                Next
                _lista = lista
            End If
            If _props.Count = 0 Then CargarPropiedades()
            _sucio = True
            ProgramarRefresco()
        End Sub

        Private Sub CargarPropiedades()
            _props.Clear()
            _propsOrden.Clear()
            If _lista Is Nothing Then Return
            Dim pds As PropertyDescriptorCollection
            If _tipoElemento IsNot Nothing AndAlso Not TypeOf _lista Is ITypedList Then
                pds = TypeDescriptor.GetProperties(_tipoElemento)
            Else
                pds = ListBindingHelper.GetListItemProperties(_lista)
                If (pds Is Nothing OrElse pds.Count = 0) AndAlso _lista.Count > 0 AndAlso _lista(0) IsNot Nothing Then pds = TypeDescriptor.GetProperties(_lista(0))
            End If
            If pds Is Nothing Then Return
            For Each pd As PropertyDescriptor In pds
                If Not _props.ContainsKey(pd.Name) Then
                    _props(pd.Name) = pd
                    _propsOrden.Add(pd)
                End If
            Next
        End Sub

        Private Shared Function EsCampoLista(pd As PropertyDescriptor) As Boolean
            Return GetType(IEnumerable).IsAssignableFrom(pd.PropertyType) AndAlso pd.PropertyType IsNot GetType(String) AndAlso pd.PropertyType IsNot GetType(Byte())
        End Function

        ''' <summary>The list-typed fields of the bound rows.</summary>
        Friend Function CamposLista() As IEnumerable(Of String)
            Return _propsOrden.Where(AddressOf EsCampoLista).Select(Function(pd) pd.Name)
        End Function

        ''' <summary>Creates one visible column per field of the bound list.</summary>
        Public Sub PopulateColumns()
            Columns.Clear()
            Dim i As Integer = 0
            For Each pd In _propsOrden
                If EsCampoLista(pd) Then Continue For
                Dim c As GridColumn = CrearColumna()
                c.FieldName = pd.Name
                c.Name = "col" & pd.Name
                c.VisibleIndex = i
                i += 1
                Columns.Add(c)
            Next
            _columnasAuto = True
        End Sub

        Friend Overridable Function CrearColumna() As GridColumn
            Return New GridColumn()
        End Function

        Private Sub ListaCambio(sender As Object, e As ListChangedEventArgs)
            Select Case e.ListChangedType
                Case ListChangedType.ItemChanged
                    If e.NewIndex >= 0 AndAlso Not _sucio Then
                        LimpiarTextosGrupo()
                        Dim h As Integer = _orden.IndexOf(e.NewIndex)
                        If h >= 0 Then RefrescarFila(h)
                    End If
                Case ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted
                    CargarPropiedades()
                    If _columnasAuto Then PopulateColumns()
                    _sucio = True
                    ProgramarRefresco()
                Case Else
                    _sucio = True
                    ProgramarRefresco()
            End Select
        End Sub

        ''' <summary>Type of a field of the list (the unbound type for an unbound column).</summary>
        Friend Function TipoCampo(campo As String, columna As GridColumn) As Type
            Dim pd As PropertyDescriptor = Nothing
            If campo IsNot Nothing AndAlso _props.TryGetValue(campo, pd) Then Return pd.PropertyType
            If columna IsNot Nothing Then
                Select Case columna.UnboundType
                    Case UnboundColumnType.Integer : Return GetType(Integer)
                    Case UnboundColumnType.Decimal : Return GetType(Decimal)
                    Case UnboundColumnType.DateTime : Return GetType(Date)
                    Case UnboundColumnType.String : Return GetType(String)
                    Case UnboundColumnType.Boolean : Return GetType(Boolean)
                End Select
            End If
            Return GetType(Object)
        End Function

        ' ---------------------------------------------------------------- row model

        Private Sub Asegurar()
            If _sucio AndAlso Not _construyendo AndAlso _ordenSuspendido = 0 Then Reconstruir()
        End Sub

        Private Shared Function Identidad(item As Object) As Object
            If TypeOf item Is DataRowView Then Return DirectCast(item, DataRowView).Row
            Return item
        End Function

        Private Function ColumnasGrupo() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).ToList()
        End Function

        Private Sub Reconstruir()
            _construyendo = True
            Try
                _sucio = False
                _grupos.Clear()
                _raices.Clear()
                Dim n As Integer = If(_lista Is Nothing, 0, _lista.Count)
                If _props.Count = 0 AndAlso n > 0 Then CargarPropiedades()
                Dim indices As New List(Of Integer)(n)
                For i As Integer = 0 To n - 1
                    If PasaFiltro(_lista(i)) Then indices.Add(i)
                Next
                Dim grupo = ColumnasGrupo()
                Dim claves As New List(Of GridColumn)(grupo)
                claves.AddRange(Columns.Where(Function(c) c.GroupIndex < 0 AndAlso c.SortOrder <> ColumnSortOrder.None).OrderBy(Function(c) c.SortIndex))
                Dim valores(claves.Count - 1)() As Object
                For k As Integer = 0 To claves.Count - 1
                    Dim arreglo(n - 1) As Object
                    For Each i In indices
                        arreglo(i) = ValorDe(_lista(i), claves(k).FieldName)
                    Next
                    valores(k) = arreglo
                Next
                If claves.Count > 0 Then
                    Dim desc = claves.Select(Function(c) c.SortOrder = ColumnSortOrder.Descending).ToArray()
                    indices.Sort(Function(a, b)
                                     For k As Integer = 0 To claves.Count - 1
                                         Dim c As Integer = CompararValores(valores(k)(a), valores(k)(b))
                                         If c <> 0 Then Return If(desc(k), -c, c)
                                     Next
                                     Return a.CompareTo(b)
                                 End Function)
                End If
                _orden = indices
                If grupo.Count > 0 AndAlso _orden.Count > 0 Then
                    ConstruirGrupos(Nothing, 0, 0, _orden.Count - 1, grupo, valores)
                End If
                RecalcularVisibles()
                RestaurarFoco()
            Finally
                _construyendo = False
            End Try
        End Sub

        Private Sub ConstruirGrupos(padre As Grupo, nivel As Integer, ini As Integer, fin As Integer, columnas As List(Of GridColumn), valores As Object()())
            Dim h As Integer = ini
            While h <= fin
                Dim v As Object = valores(nivel)(_orden(h))
                Dim f As Integer = h
                While f + 1 <= fin AndAlso CompararValores(valores(nivel)(_orden(f + 1)), v) = 0
                    f += 1
                End While
                Dim g As New Grupo With {.Handle = -(_grupos.Count + 1), .Nivel = nivel, .Columna = columnas(nivel), .Valor = v,
                    .Padre = padre, .Inicio = h, .Fin = f,
                    .Clave = If(padre Is Nothing, "", padre.Clave) & "|" & columnas(nivel).FieldName & "=" & Convert.ToString(v)}
                g.Expandido = OptionsBehavior.AutoExpandAllGroups OrElse _expandidos.Contains(g.Clave)
                _grupos.Add(g)
                If padre Is Nothing Then _raices.Add(g) Else padre.Hijos.Add(g)
                If nivel + 1 < columnas.Count Then ConstruirGrupos(g, nivel + 1, h, f, columnas, valores)
                h = f + 1
            End While
        End Sub

        Private Sub RecalcularVisibles()
            _visibles.Clear()
            If _raices.Count = 0 Then
                For h As Integer = 0 To _orden.Count - 1
                    _visibles.Add(h)
                Next
            Else
                For Each g In _raices
                    AgregarVisibles(g)
                Next
            End If
        End Sub

        Private Sub AgregarVisibles(g As Grupo)
            _visibles.Add(g.Handle)
            If Not g.Expandido Then Return
            If g.Hijos.Count > 0 Then
                For Each hijo In g.Hijos
                    AgregarVisibles(hijo)
                Next
            Else
                For h As Integer = g.Inicio To g.Fin
                    _visibles.Add(h)
                Next
            End If
        End Sub

        Private Sub RestaurarFoco()
            Dim nuevo As Integer = HandleDe(_focoIdentidad)
            If nuevo = GridControl.InvalidRowHandle AndAlso _visibles.Count > 0 Then
                nuevo = If(_foco >= 0 AndAlso _foco < _orden.Count AndAlso _visibles.Contains(_foco), _foco, _visibles(0))
            End If
            _foco = nuevo
            _focoIdentidad = IdentidadFila(nuevo)
        End Sub

        Private Function HandleDe(identidadBuscada As Object) As Integer
            If identidadBuscada Is Nothing Then Return GridControl.InvalidRowHandle
            If TypeOf identidadBuscada Is String Then
                Dim g = _grupos.FirstOrDefault(Function(x) x.Clave = DirectCast(identidadBuscada, String))
                Return If(g Is Nothing, GridControl.InvalidRowHandle, g.Handle)
            End If
            For h As Integer = 0 To _orden.Count - 1
                If Identidad(_lista(_orden(h))) Is identidadBuscada Then Return h
            Next
            Return GridControl.InvalidRowHandle
        End Function

        Private Function IdentidadFila(h As Integer) As Object
            If h >= 0 AndAlso h < _orden.Count Then Return Identidad(_lista(_orden(h)))
            Dim g = GrupoDe(h)
            Return If(g Is Nothing, Nothing, g.Clave)
        End Function

        Friend Function GrupoDe(h As Integer) As Grupo
            If h < 0 AndAlso h >= -_grupos.Count Then Return _grupos(-h - 1)
            Return Nothing
        End Function

        ''' <summary>Compares two cell values for sorting: nulls first, then by value, else as text.</summary>
        Public Shared Function CompararValores(a As Object, b As Object) As Integer
            Dim na As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
            Dim nb As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If na OrElse nb Then Return If(na, If(nb, 0, -1), 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return DirectCast(a, IComparable).CompareTo(b)
            If TypeOf a Is IConvertible AndAlso TypeOf b Is IConvertible AndAlso Not TypeOf a Is String AndAlso Not TypeOf b Is String Then
                Try
                    Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
                Catch ex As Exception
                End Try
            End If
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture)
        End Function

        Private Function PasaFiltro(item As Object) As Boolean
            If String.IsNullOrEmpty(_filtroBusqueda) Then Return True
            For Each c As GridColumn In Columns
                If Not c.Visible Then Continue For
                If TextoCelda(c, ValorDe(item, c.FieldName)).IndexOf(_filtroBusqueda, StringComparison.CurrentCultureIgnoreCase) >= 0 Then Return True
            Next
            Return False
        End Function

        ''' <summary>Shows only the rows where some visible column's text contains the given text ("" shows all).</summary>
        Public Sub ApplyFindFilter(text As String)
            _filtroBusqueda = If(text, "").Trim()
            _sucio = True
            ProgramarRefresco()
        End Sub

        ' ---------------------------------------------------------------- values

        Friend Function ValorDe(item As Object, campo As String) As Object
            If item Is Nothing OrElse campo Is Nothing Then Return Nothing
            Dim pd As PropertyDescriptor = Nothing
            If _props.TryGetValue(campo, pd) Then
                Try
                    Return pd.GetValue(item)
                Catch ex As Exception When TypeOf ex Is DeletedRowInaccessibleException OrElse TypeOf ex Is RowNotInTableException OrElse TypeOf ex Is IndexOutOfRangeException
                    Return Nothing
                End Try
            End If
            Dim d As Dictionary(Of String, Object) = Nothing
            Dim v As Object = Nothing
            If _noLigados.TryGetValue(Identidad(item), d) AndAlso d.TryGetValue(campo, v) Then Return v
            Return Nothing
        End Function

        Private Function Item(rowHandle As Integer) As Object
            If _lista Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= _orden.Count Then Return Nothing
            Dim i As Integer = _orden(rowHandle)
            If i >= _lista.Count Then Return Nothing
            Return _lista(i)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Asegurar()
            If rowHandle < 0 Then
                Dim g = GrupoDe(rowHandle)
                If g IsNot Nothing AndAlso String.Equals(g.Columna.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return g.Valor
                Return Nothing
            End If
            Return ValorDe(Item(rowHandle), fieldName)
        End Function

        ''' <summary>The DataRow shown at a row handle, or Nothing when the row is not a DataRowView.</summary>
        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Asegurar()
            Return TryCast(Identidad(Item(rowHandle)), DataRow)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Return GetRowCellDisplayText(rowHandle, Columns(fieldName))
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return TextoCelda(column, GetRowCellValue(rowHandle, column.FieldName))
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        ''' <summary>Writes the value into the bound row and raises CellValueChanged for the column.</summary>
        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            EscribirValor(rowHandle, fieldName, Columns(fieldName), value)
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            If column Is Nothing Then Return
            EscribirValor(rowHandle, column.FieldName, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Friend Sub EscribirValor(rowHandle As Integer, campo As String, columna As GridColumn, valor As Object)
            Asegurar()
            Dim fila As Object = Item(rowHandle)
            If fila Is Nothing OrElse String.IsNullOrEmpty(campo) Then Return
            Dim pd As PropertyDescriptor = Nothing
            If _props.TryGetValue(campo, pd) Then
                pd.SetValue(fila, ConvertirA(valor, pd.PropertyType, TypeOf fila Is DataRowView))
            Else
                Dim d As Dictionary(Of String, Object) = Nothing
                If Not _noLigados.TryGetValue(Identidad(fila), d) Then
                    d = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    _noLigados(Identidad(fila)) = d
                End If
                d(campo) = ConvertirA(valor, TipoCampo(campo, columna), False)
            End If
            LimpiarTextosGrupo()
            RefrescarFila(rowHandle)
            If columna IsNot Nothing Then OnCellValueChanged(New CellValueChangedEventArgs(rowHandle, columna, valor))
        End Sub

        ''' <summary>Converts a value to a field's type (DBNull for an empty value of a DataRow field).</summary>
        Friend Shared Function ConvertirA(valor As Object, tipo As Type, nuloDB As Boolean) As Object
            Dim t As Type = If(Nullable.GetUnderlyingType(tipo), tipo)
            If valor Is Nothing OrElse TypeOf valor Is DBNull OrElse (TypeOf valor Is String AndAlso DirectCast(valor, String).Length = 0 AndAlso t IsNot GetType(String) AndAlso t IsNot GetType(Object)) Then
                If nuloDB Then Return DBNull.Value
                If t IsNot tipo OrElse Not tipo.IsValueType Then Return Nothing
                Return Activator.CreateInstance(tipo)
            End If
            If t Is GetType(Object) OrElse t.IsInstanceOfType(valor) Then Return valor
            If t Is GetType(TimeSpan) Then
                If TypeOf valor Is Date Then Return DirectCast(valor, Date).TimeOfDay
                Dim ts As TimeSpan
                If TimeSpan.TryParse(Convert.ToString(valor), ts) Then Return ts
                Dim f As Date
                If Date.TryParse(Convert.ToString(valor), f) Then Return f.TimeOfDay
            ElseIf t Is GetType(Date) Then
                If TypeOf valor Is TimeSpan Then Return Date.MinValue.Add(DirectCast(valor, TimeSpan))
            ElseIf t Is GetType(String) Then
                Return Convert.ToString(valor)
            ElseIf t Is GetType(Boolean) AndAlso TypeOf valor Is String Then
                Dim b As Boolean
                If Boolean.TryParse(DirectCast(valor, String), b) Then Return b
                Dim n As Decimal
                If Decimal.TryParse(DirectCast(valor, String), n) Then Return n <> 0
            End If
            If TypeOf valor Is IConvertible AndAlso GetType(IConvertible).IsAssignableFrom(t) Then
                Try
                    Return Convert.ChangeType(valor, t, Globalization.CultureInfo.CurrentCulture)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                End Try
            End If
            Return valor
        End Function

        ''' <summary>The text a cell shows for a value: the column's DisplayFormat, else its editor's format.</summary>
        Friend Function TextoCelda(columna As GridColumn, valor As Object) As String
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return ""
            Dim editor = If(columna Is Nothing, Nothing, columna.ColumnEdit)
            If columna IsNot Nothing AndAlso columna.DisplayFormat.FormatType <> DevExpress.Utils.FormatType.None AndAlso Not String.IsNullOrEmpty(columna.DisplayFormat.FormatString) Then
                If TypeOf valor Is TimeSpan Then valor = Date.MinValue.Add(DirectCast(valor, TimeSpan))
                Return columna.DisplayFormat.GetDisplayText(valor)
            End If
            If editor IsNot Nothing AndAlso Not TypeOf editor Is DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit AndAlso
               (editor.DisplayFormat.FormatType <> DevExpress.Utils.FormatType.None OrElse TypeOf editor Is DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit OrElse
                TypeOf editor Is DevExpress.XtraEditors.Repository.RepositoryItemTimeSpanEdit) Then
                Return editor.FormatearValor(valor)
            End If
            If TypeOf valor Is TimeSpan Then
                Dim ts = DirectCast(valor, TimeSpan)
                Return If(ts.Days <> 0, ts.ToString("d\.hh\:mm"), ts.ToString("hh\:mm"))
            End If
            If TypeOf valor Is Date Then
                Dim f = DirectCast(valor, Date)
                Return If(f.TimeOfDay = TimeSpan.Zero, f.ToShortDateString(), f.ToString("g"))
            End If
            If TypeOf valor Is Boolean Then Return If(DirectCast(valor, Boolean), "Sí", "No")
            Return Convert.ToString(valor)
        End Function

        ' ---------------------------------------------------------------- rows

        Public ReadOnly Property RowCount As Integer
            Get
                Asegurar()
                Return _visibles.Count
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Asegurar()
                Return _orden.Count
            End Get
        End Property

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Asegurar()
            Return rowHandle >= 0 AndAlso rowHandle < _orden.Count
        End Function

        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Asegurar()
            Return GrupoDe(rowHandle) IsNot Nothing
        End Function

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return IsDataRow(rowHandle) OrElse IsGroupRow(rowHandle)
        End Function

        ''' <summary>The row shown at a position (0..RowCount-1).</summary>
        Public Function GetVisibleRowHandle(visibleIndex As Integer) As Integer
            Asegurar()
            If visibleIndex < 0 OrElse visibleIndex >= _visibles.Count Then Return GridControl.InvalidRowHandle
            Return _visibles(visibleIndex)
        End Function

        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            Asegurar()
            Return _visibles.IndexOf(rowHandle)
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            Asegurar()
            Return Item(rowHandle)
        End Function

        Public Function GetParentRowHandle(rowHandle As Integer) As Integer
            Asegurar()
            Dim g = GrupoDe(rowHandle)
            If g IsNot Nothing Then Return If(g.Padre Is Nothing, GridControl.InvalidRowHandle, g.Padre.Handle)
            Dim hoja = _grupos.LastOrDefault(Function(x) x.Hijos.Count = 0 AndAlso rowHandle >= x.Inicio AndAlso rowHandle <= x.Fin)
            Return If(hoja Is Nothing, GridControl.InvalidRowHandle, hoja.Handle)
        End Function

        Public Function GetRowExpanded(rowHandle As Integer) As Boolean
            Asegurar()
            Dim g = GrupoDe(rowHandle)
            Return g IsNot Nothing AndAlso g.Expandido
        End Function

        Public Sub SetRowExpanded(rowHandle As Integer, expanded As Boolean, Optional recursive As Boolean = False)
            Asegurar()
            Dim g = GrupoDe(rowHandle)
            If g Is Nothing Then Return
            Expandir(g, expanded, recursive)
            RecalcularVisibles()
            ProgramarRefresco()
        End Sub

        Private Sub Expandir(g As Grupo, expandido As Boolean, recursivo As Boolean)
            g.Expandido = expandido
            If expandido Then _expandidos.Add(g.Clave) Else _expandidos.Remove(g.Clave)
            If recursivo Then
                For Each h In g.Hijos
                    Expandir(h, expandido, True)
                Next
            End If
        End Sub

        Public Sub CollapseAllGroups()
            Asegurar()
            For Each g In _grupos
                Expandir(g, False, False)
            Next
            RecalcularVisibles()
            If IsDataRow(_foco) Then
                Dim raiz = GrupoDe(GetParentRowHandle(_foco))
                While raiz IsNot Nothing AndAlso raiz.Padre IsNot Nothing
                    raiz = raiz.Padre
                End While
                If raiz IsNot Nothing Then
                    _foco = raiz.Handle
                    _focoIdentidad = raiz.Clave
                End If
            End If
            ProgramarRefresco()
        End Sub

        ' ---------------------------------------------------------------- focus

        Public Property FocusedRowHandle As Integer
            Get
                Asegurar()
                Return _foco
            End Get
            Set(value As Integer)
                Asegurar()
                If Not IsValidRowHandle(value) Then Return
                CambiarFoco(value, True)
            End Set
        End Property

        Friend Sub CambiarFoco(h As Integer, moverVista As Boolean)
            If h = _foco Then Return
            Dim anterior As Integer = _foco
            If _nuevo IsNot Nothing AndAlso Item(h) IsNot _nuevo Then
                ' Ending the new row may re-sort the list; the target row is found again by identity.
                Dim destino = IdentidadFila(h)
                ConfirmarNuevo()
                Asegurar()
                Dim nuevoHandle = HandleDe(destino)
                If nuevoHandle <> GridControl.InvalidRowHandle Then h = nuevoHandle
                If h = _foco Then Return
            End If
            If IsDataRow(h) Then
                ' A row inside collapsed groups is shown by expanding them.
                Dim g = GrupoDe(GetParentRowHandle(h))
                Dim cambio As Boolean = False
                While g IsNot Nothing
                    If Not g.Expandido Then
                        Expandir(g, True, False)
                        cambio = True
                    End If
                    g = g.Padre
                End While
                If cambio Then
                    RecalcularVisibles()
                    ProgramarRefresco()
                End If
            End If
            _foco = h
            _focoIdentidad = IdentidadFila(h)
            If moverVista Then SincronizarFoco()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(anterior, h))
            OnSelectionChanged(New SelectionChangedEventArgs(CollectionChangeAction.Refresh, h))
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                If _columnaFoco IsNot Nothing AndAlso _columnaFoco.View Is Me Then Return _columnaFoco
                Return ColumnasMostradas().FirstOrDefault()
            End Get
            Set(value As GridColumn)
                If value Is Nothing OrElse value.View IsNot Me Then Return
                CambiarColumnaFoco(value, True)
            End Set
        End Property

        Friend Sub CambiarColumnaFoco(c As GridColumn, moverVista As Boolean)
            Dim anterior = FocusedColumn
            _columnaFoco = c
            If moverVista Then SincronizarFoco()
            If anterior IsNot c Then RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(anterior, c))
        End Sub

        Public Sub MoveNext()
            Dim i = GetVisibleIndex(FocusedRowHandle)
            If i >= 0 AndAlso i + 1 < _visibles.Count Then FocusedRowHandle = _visibles(i + 1)
        End Sub

        ''' <summary>The columns shown, in display order (grouped columns are left out).</summary>
        Friend Overridable Function ColumnasMostradas() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible AndAlso c.GroupIndex < 0).
                OrderBy(Function(c) c.VisibleIndex).ThenBy(Function(c) Columns.IndexOf(c)).ToList()
        End Function

        ' ---------------------------------------------------------------- editing rows

        ''' <summary>Adds a row to the bound list, focuses it and raises InitNewRow.</summary>
        Public Sub AddNewRow()
            Asegurar()
            If _lista Is Nothing Then Return
            If _nuevo IsNot Nothing Then ConfirmarNuevo()
            Dim nuevo As Object = Nothing
            Dim enlazada = TryCast(_lista, IBindingList)
            If enlazada IsNot Nothing AndAlso enlazada.AllowNew Then
                nuevo = enlazada.AddNew()
            ElseIf Not _lista.IsFixedSize AndAlso Not _lista.IsReadOnly AndAlso _tipoElemento IsNot Nothing Then
                nuevo = Activator.CreateInstance(_tipoElemento)
                _lista.Add(nuevo)
            End If
            If nuevo Is Nothing Then Return
            _nuevo = nuevo
            _sucio = True
            Asegurar()
            Dim h As Integer = HandleDe(Identidad(nuevo))
            If h = GridControl.InvalidRowHandle Then Return
            CambiarFoco(h, False)
            ProgramarRefresco()
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(h))
        End Sub

        ''' <summary>Ends the edit of a row added with AddNewRow, so it enters its table.</summary>
        Friend Sub ConfirmarNuevo()
            Dim nuevo = _nuevo
            _nuevo = Nothing
            If nuevo Is Nothing Then Return
            Try
                Dim editable = TryCast(nuevo, IEditableObject)
                If editable IsNot Nothing Then editable.EndEdit()
            Catch ex As Exception When TypeOf ex Is DataException OrElse TypeOf ex Is ArgumentException
                ' The row stays pending in its view, as an unfinished new row does in the grid.
                _nuevo = nuevo
            End Try
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            Asegurar()
            Dim fila = Item(rowHandle)
            If fila Is Nothing Then Return
            If fila Is _nuevo Then _nuevo = Nothing
            If TypeOf fila Is DataRowView Then
                DirectCast(fila, DataRowView).Delete()
            ElseIf Not _lista.IsFixedSize AndAlso Not _lista.IsReadOnly Then
                _lista.Remove(fila)
            End If
            _sucio = True
            ProgramarRefresco()
        End Sub

        ''' <summary>
        ''' This always returns True and posts nothing, because this view has no in-place editor.
        ''' DevExpress posts the active editor's value to the data source and returns False when the
        ''' value fails validation.
        ''' </summary>
        Public Overridable Function PostEditor() As Boolean
            Return True
        End Function

        ''' <summary>
        ''' Only PostEditor runs here, and it does nothing. DevExpress also closes the active editor
        ''' after posting its value.
        ''' </summary>
        Public Overridable Sub CloseEditor()
            PostEditor()
        End Sub

        ''' <summary>
        ''' The body is empty, so no editor closes and HiddenEditor is not raised. In DevExpress,
        ''' this call closes the active editor and discards its changes.
        ''' </summary>
        Public Overridable Sub HideEditor()
        End Sub

        ''' <summary>
        ''' The body is empty, so no cell editor opens, and ShowingEditor and ShownEditor are not
        ''' raised by this call. In DevExpress, this call opens the focused cell's editor.
        ''' </summary>
        Public Overridable Sub ShowEditor()
        End Sub

        ' ---------------------------------------------------------------- selection

        Public Overridable Function GetSelectedRows() As Integer()
            ' At most the focused row is returned, even when OptionsSelection enables multiple
            ' selection. DevExpress returns every selected row in that mode.
            Return If(IsValidRowHandle(FocusedRowHandle), {FocusedRowHandle}, New Integer() {})
        End Function

        Public Overridable Sub SelectRow(rowHandle As Integer)
            ' Selecting a row here moves the focus to it, so it replaces the previous selection.
            ' DevExpress's SelectRow adds the row to the selection and leaves the focus where it
            ' was.
            FocusedRowHandle = rowHandle
        End Sub

        ''' <summary>
        ''' The body is empty, so the focused row stays selected. DevExpress removes the row from
        ''' the selection in multi-select mode.
        ''' </summary>
        Public Overridable Sub UnselectRow(rowHandle As Integer)
        End Sub

        ''' <summary>
        ''' The body is empty, so the selection is unchanged. DevExpress selects every row when
        ''' multiple selection is enabled.
        ''' </summary>
        Public Overridable Sub SelectAll()
        End Sub

        ''' <summary>
        ''' The body is empty, so GetSelectedRows still returns the focused row. DevExpress
        ''' deselects every row.
        ''' </summary>
        Public Overridable Sub ClearSelection()
        End Sub

        ' ---------------------------------------------------------------- sorting and grouping

        ''' <summary>Copies the designer's sort list to the columns; its first GroupCount entries group.</summary>
        Friend Sub AplicarSortInfo()
            For i As Integer = 0 To SortInfo.Count - 1
                Dim s = SortInfo(i)
                If s.Column Is Nothing Then Continue For
                s.Column._sortOrder = s.SortOrder
                s.Column.SortIndex = i
                s.Column._groupIndex = If(i < _groupCount, i, s.Column._groupIndex)
            Next
            CambioOrden()
            CambioColumnas()
        End Sub

        Public Sub ClearGrouping()
            For Each c As GridColumn In Columns
                c._groupIndex = -1
            Next
            _groupCount = 0
            CambioOrden()
            CambioColumnas()
        End Sub

        Public Sub BeginSort()
            _ordenSuspendido += 1
        End Sub

        Public Sub EndSort()
            If _ordenSuspendido > 0 Then _ordenSuspendido -= 1
            If _ordenSuspendido = 0 Then
                CambioOrden()
                CambioColumnas()
            End If
        End Sub

        Public Sub BeginUpdate()
            BeginSort()
        End Sub

        Public Sub EndUpdate()
            EndSort()
        End Sub

        Friend Sub CambioOrden()
            _sucio = True
            ProgramarRefresco()
        End Sub

        ''' <summary>Sorts, groups and shows the bound list again.</summary>
        Public Overrides Sub RefreshData()
            _sucio = True
            ProgramarRefresco()
        End Sub

        Friend Sub LimpiarTextosGrupo()
            For Each g In _grupos
                g.Texto = Nothing
            Next
        End Sub

        ''' <summary>The values of a field over the data rows Inicio..Fin (all rows by default).</summary>
        Friend Function ValoresCampo(campo As String, Optional inicio As Integer = 0, Optional fin As Integer = -1) As IEnumerable(Of Object)
            Asegurar()
            If fin < 0 Then fin = _orden.Count - 1
            Dim r As New List(Of Object)
            For h As Integer = inicio To fin
                r.Add(ValorDe(Item(h), campo))
            Next
            Return r
        End Function

        ''' <summary>The text of a group row: caption, value and the group summaries.</summary>
        Friend Function TextoGrupo(g As Grupo) As String
            If g.Texto IsNot Nothing Then Return g.Texto
            Dim resumen As New List(Of String)
            For Each s As GridSummaryItem In GroupSummary
                If s.SummaryType = SummaryItemType.None Then Continue For
                s.Calcular(ValoresCampo(s.FieldName, g.Inicio, g.Fin))
                resumen.Add(s.SummaryText)
            Next
            If resumen.Count = 0 Then resumen.Add("Cuenta: " & (g.Fin - g.Inicio + 1).ToString())
            Dim formato As String = FormatoGrupo()
            Dim textoResumen As String = "(" & String.Join(", ", resumen) & ")"
            Try
                g.Texto = String.Format(formato.Replace("[#image]", ""), g.Columna.GetCaption(), TextoCelda(g.Columna, g.Valor), textoResumen).Trim()
            Catch ex As FormatException
                g.Texto = g.Columna.GetCaption() & ": " & TextoCelda(g.Columna, g.Valor) & " " & textoResumen
            End Try
            Return g.Texto
        End Function

        Friend Overridable Function FormatoGrupo() As String
            Return "{0}: {1} {2}"
        End Function

        Friend Function ListaHija(rowHandle As Integer, relacion As String) As IList
            Dim fila = GetRow(rowHandle)
            If fila Is Nothing OrElse String.IsNullOrEmpty(relacion) Then Return Nothing
            If TypeOf fila Is DataRowView Then
                Dim drv = DirectCast(fila, DataRowView)
                If drv.DataView.Table.ChildRelations.Contains(relacion) Then Return drv.CreateChildView(relacion)
                Return Nothing
            End If
            Dim pd = TypeDescriptor.GetProperties(fila).Find(relacion, True)
            If pd Is Nothing Then Return Nothing
            Dim v = pd.GetValue(fila)
            If TypeOf v Is IList Then Return DirectCast(v, IList)
            If TypeOf v Is IEnumerable Then Return New ArrayList(DirectCast(v, IEnumerable).Cast(Of Object)().ToList())
            Return Nothing
        End Function

        ' ---------------------------------------------------------------- presentation hooks

        Friend Overridable Sub RefrescarFila(rowHandle As Integer)
        End Sub

        Friend Overridable Sub CambioColumnas()
        End Sub

        Friend Overridable Sub ProgramarRefresco()
        End Sub

        Friend Overridable Sub SincronizarFoco()
        End Sub

        Friend Overridable Sub AjustarColumna(columna As GridColumn)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _enlazada IsNot Nothing Then
                RemoveHandler _enlazada.ListChanged, AddressOf ListaCambio
                _enlazada = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
