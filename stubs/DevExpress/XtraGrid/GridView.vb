' Part of the stand-in for DevExpress XtraGrid: the grid view, shown and edited through a DataGridView.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>The table of a view; the cell it makes current by itself when shown or re-bound is not taken as the user's focus.</summary>
    Friend Class TablaVista
        Inherits DataGridView
        Friend Vista As GridView
        Friend Creando As Boolean

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            Creando = True
            Try
                MyBase.OnHandleCreated(e)
            Finally
                Creando = False
            End Try
            Vista?.SincronizarFoco()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            Creando = True
            Try
                MyBase.OnBindingContextChanged(e)
            Finally
                Creando = False
            End Try
            ' A closing MDI child is taken out of its MDI area first: its grids keep their current cell.
            Dim forma = FindForm()
            If forma IsNot Nothing AndAlso forma.IsMdiChild AndAlso forma.Parent Is Nothing Then Return
            Vista?.SincronizarFoco()
        End Sub

        ''' <summary>Mono raises CellMouseClick for cells only; a row header's click reaches the view as .NET's (column -1) does.</summary>
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim hit = HitTest(e.X, e.Y)
            If hit.Type = DataGridViewHitTestType.RowHeader Then Vista?.AlClicCelda(New DataGridViewCellMouseEventArgs(-1, hit.RowIndex, e.X, e.Y, e))
        End Sub
    End Class

    ''' <summary>A text cell whose edited text is handed to the view as typed; the view converts it to the field's type.</summary>
    Friend Class CeldaTexto
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Return formattedValue
        End Function
    End Class

    ''' <summary>A cell edited through a drop-down list (combo box and look-up editors).</summary>
    Friend Class CeldaLista
        Inherits CeldaTexto

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(EditorLista)
            End Get
        End Property

        Public Overrides Sub InitializeEditingControl(rowIndex As Integer, initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
            Dim lista = TryCast(DataGridView.EditingControl, EditorLista)
            Dim tabla = TryCast(DataGridView, TablaVista)
            If lista Is Nothing OrElse tabla Is Nothing OrElse tabla.Vista Is Nothing Then Return
            lista.Font = dataGridViewCellStyle.Font
            tabla.Vista.PrepararLista(lista, ColumnIndex, rowIndex)
        End Sub
    End Class

    ''' <summary>The drop-down list shown in a combo box or look-up cell; Valores holds the value of each item.</summary>
    Friend Class EditorLista
        Inherits ComboBox
        Implements IDataGridViewEditingControl

        Friend ReadOnly Valores As New List(Of Object)
        Friend Cargando As Boolean
        Private _cambio As Boolean

        Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex

        Public Property EditingControlFormattedValue As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                Return _cambio
            End Get
            Set(value As Boolean)
                _cambio = value
            End Set
        End Property

        Public ReadOnly Property EditingPanelCursor As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return Cursors.Default
            End Get
        End Property

        Public ReadOnly Property RepositionEditingControlOnValueChange As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        Public Sub ApplyCellStyleToEditingControl(dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Font = dataGridViewCellStyle.Font
        End Sub

        Public Function EditingControlWantsInputKey(keyData As Keys, dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.F4, Keys.Home, Keys.End, Keys.Left, Keys.Right
                    Return True
            End Select
            Return Not dataGridViewWantsInputKey
        End Function

        Public Function GetEditingControlFormattedValue(context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            Return Text
        End Function

        Public Sub PrepareEditingControlForEdit(selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        End Sub

        ''' <summary>The value of the chosen item; typed text when the list allows free text.</summary>
        Friend ReadOnly Property ValorSeleccionado As Object
            Get
                If SelectedIndex >= 0 AndAlso SelectedIndex < Valores.Count Then Return Valores(SelectedIndex)
                Dim i = FindStringExact(Text)
                If i >= 0 AndAlso i < Valores.Count Then Return Valores(i)
                If DropDownStyle = ComboBoxStyle.DropDown Then Return Text
                Return Nothing
            End Get
        End Property

        Private Sub Notificar()
            If Cargando Then Return
            _cambio = True
            Dim tabla As Control = If(EditingControlDataGridView, Parent)
            While tabla IsNot Nothing AndAlso Not TypeOf tabla Is DataGridView
                tabla = tabla.Parent
            End While
            If tabla IsNot Nothing Then DirectCast(tabla, DataGridView).NotifyCurrentCellDirty(True)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Notificar()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Notificar()
        End Sub
    End Class

    ''' <summary>The area where a GridControl shows one view: caption, table and footer.</summary>
    Friend Class PanelVista
        Inherits Panel

        Friend ReadOnly Grid As GridControl
        Friend ReadOnly Tabla As TablaVista
        Friend ReadOnly Titulo As Label
        Friend ReadOnly Pie As Label
        Private _vista As GridView
        Private ReadOnly _aviso As New ToolTip()

        Friend Property Vista As GridView
            Get
                Return _vista
            End Get
            Set(value As GridView)
                _vista = value
                Tabla.Vista = value
            End Set
        End Property

        Friend Sub New(grid As GridControl)
            Me.Grid = grid
            Tabla = New TablaVista With {
                .Dock = DockStyle.Fill, .VirtualMode = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .AllowUserToResizeRows = False, .AutoGenerateColumns = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                .MultiSelect = False, .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2, .BackgroundColor = SystemColors.Window,
                .BorderStyle = BorderStyle.None, .RowHeadersWidth = 24, .StandardTab = True}
            Titulo = New Label With {.Dock = DockStyle.Top, .Visible = False, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(4, 0, 0, 0)}
            Pie = New Label With {.Dock = DockStyle.Bottom, .Visible = False, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(4, 0, 0, 0)}
            Titulo.Font = New Font(Titulo.Font, FontStyle.Bold)
            Controls.Add(Tabla)
            Controls.Add(Titulo)
            Controls.Add(Pie)
            AddHandler Tabla.CellValueNeeded, Sub(s, e) Vista?.AlPedirValor(e)
            AddHandler Tabla.CellValuePushed, Sub(s, e) Vista?.AlEmpujarValor(e)
            AddHandler Tabla.CellFormatting, Sub(s, e) Vista?.AlFormatear(e)
            AddHandler Tabla.CellPainting, Sub(s, e) Vista?.AlPintarCelda(e)
            AddHandler Tabla.RowPostPaint, Sub(s, e) Vista?.AlPintarFila(e)
            AddHandler Tabla.CellBeginEdit, Sub(s, e) Vista?.AlIniciarEdicion(e)
            AddHandler Tabla.EditingControlShowing, Sub(s, e) Vista?.AlMostrarEditor(e)
            AddHandler Tabla.CellValidating, Sub(s, e) Vista?.AlValidar(e)
            AddHandler Tabla.CellEndEdit, Sub(s, e) Vista?.AlTerminarEdicion(e)
            AddHandler Tabla.CurrentCellChanged, Sub(s, e) Vista?.AlCambiarCelda()
            AddHandler Tabla.CurrentCellDirtyStateChanged, Sub(s, e) Vista?.AlEnsuciarCelda()
            AddHandler Tabla.CellMouseClick, Sub(s, e) Vista?.AlClicCelda(e)
            AddHandler Tabla.ColumnWidthChanged, Sub(s, e) Vista?.AlCambiarAncho(e)
            AddHandler Tabla.SelectionChanged, Sub(s, e) Vista?.AlCambiarSeleccion()
            AddHandler Tabla.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Tabla.Click, Sub(s, e)
                                        Vista?.ElevarClick(e)
                                        Me.Grid.ElevarClick(e)
                                    End Sub
            AddHandler Tabla.DoubleClick, Sub(s, e)
                                              Vista?.ElevarDoubleClick(e)
                                              Me.Grid.ElevarDoubleClick(e)
                                          End Sub
            AddHandler Tabla.KeyDown, Sub(s, e)
                                          Vista?.AlPresionarTecla(e)
                                          If Not e.Handled Then Me.Grid.ElevarKeyDown(e)
                                      End Sub
            AddHandler Tabla.KeyUp, Sub(s, e)
                                        Vista?.ElevarKeyUp(e)
                                        Me.Grid.ElevarKeyUp(e)
                                    End Sub
            AddHandler Tabla.KeyPress, Sub(s, e)
                                           Vista?.ElevarKeyPress(e)
                                           If Not e.Handled Then Me.Grid.ElevarKeyPress(e)
                                       End Sub
            AddHandler Tabla.MouseDown, Sub(s, e)
                                            Vista?.ElevarMouseDown(e)
                                            Me.Grid.ElevarMouseDown(e)
                                        End Sub
            AddHandler Tabla.MouseUp, Sub(s, e)
                                          Vista?.ElevarMouseUp(e)
                                          Me.Grid.ElevarMouseUp(e)
                                      End Sub
        End Sub

        ''' <summary>The height that shows the caption, the column headers, every row and the footer.</summary>
        Friend Function AltoContenido() As Integer
            Dim alto = Tabla.Rows.GetRowsHeight(DataGridViewElementStates.Visible) + SystemInformation.HorizontalScrollBarHeight
            If Tabla.ColumnHeadersVisible Then alto += Tabla.ColumnHeadersHeight
            If Titulo.Visible Then alto += Titulo.Height
            If Pie.Visible Then alto += Pie.Height
            Return alto
        End Function

        Friend Sub MostrarError(texto As String)
            If String.IsNullOrEmpty(texto) OrElse Tabla.CurrentCell Is Nothing Then Return
            Dim r = Tabla.GetCellDisplayRectangle(Tabla.CurrentCell.ColumnIndex, Tabla.CurrentCell.RowIndex, False)
            _aviso.Show(texto, Tabla, r.Left, r.Bottom, 3000)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Vista?.RefrescarAhora()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _aviso.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A table view: rows, columns, groups, in-cell editors, conditional formats and summaries.</summary>
    Public Class GridView
        Inherits ColumnView

        Friend _panel As PanelVista
        Private _refrescoPendiente As Boolean
        Private _piePendiente As Boolean
        Private _sincronizando As Boolean
        Private _columnasCambiaron As Boolean = True
        Private _valorEditado As Object
        Private _hayValorEditado As Boolean
        Private _textoOriginal As String
        Private _sinCambio As Boolean
        Private _controlEdicion As Control
        Private ReadOnly _fuentes As New Dictionary(Of String, Font)

        Public Property RowHeight As Integer = -1
        Public Property GroupRowHeight As Integer = -1
        Public Property GroupFormat As String = "{0}: [#image]{1} {2}"
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property AutoFillColumn As GridColumn
        Public Property CustomizationFormBounds As Rectangle
        Public Property ViewCaptionHeight As Integer = -1

        Public Event RowClick As EventHandler(Of RowClickEventArgs)
        Public Event RowCellClick As EventHandler(Of RowCellClickEventArgs)
        Public Event RowCellStyle As EventHandler(Of RowCellStyleEventArgs)
        Public Event CalcRowHeight As EventHandler(Of RowHeightEventArgs)
        ''' <summary>
        ''' This event is never raised, because this stub does not merge cells. XtraGrid raises
        ''' CellMerge when OptionsView.AllowCellMerge is on.
        ''' </summary>
        Public Event CellMerge As EventHandler(Of CellMergeEventArgs)
        ''' <summary>
        ''' SetMasterRowExpanded raises this and MasterRowCollapsed only after the detail has
        ''' already changed, so no handler can cancel it. XtraGrid raises the cancellable
        ''' MasterRowExpanding and MasterRowCollapsing first.
        ''' </summary>
        Public Event MasterRowExpanded As EventHandler(Of CustomMasterRowEventArgs)
        Public Event MasterRowCollapsed As EventHandler(Of CustomMasterRowEventArgs)

        Friend Overrides Function FormatoGrupo() As String
            Return If(String.IsNullOrEmpty(GroupFormat), "{0}: {1} {2}", GroupFormat)
        End Function

        ' ---------------------------------------------------------------- attaching to a table

        Friend Sub Conectar(panel As PanelVista)
            If _panel Is panel Then
                ProgramarRefresco()
                Return
            End If
            If panel.Vista IsNot Nothing AndAlso panel.Vista IsNot Me Then panel.Vista.Desconectar()
            Desconectar()
            _panel = panel
            panel.Vista = Me
            _columnasCambiaron = True
            RefrescarAhora()
        End Sub

        Friend Sub Desconectar()
            If _panel Is Nothing Then Return
            Dim t = _panel.Tabla
            _sincronizando = True
            Try
                If t.IsDisposed Then Exit Try
                If t.IsCurrentCellInEditMode Then t.CancelEdit()
                t.RowCount = 0
                t.Columns.Clear()
            Catch ex As InvalidOperationException
            Finally
                _sincronizando = False
            End Try
            _panel.Vista = Nothing
            _panel = Nothing
        End Sub

        Private ReadOnly Property Tabla As DataGridView
            Get
                Return If(_panel Is Nothing, Nothing, _panel.Tabla)
            End Get
        End Property

        Friend Overrides Sub ProgramarRefresco()
            If _panel Is Nothing OrElse _refrescoPendiente Then Return
            _refrescoPendiente = True
            If _panel.IsHandleCreated Then
                _panel.BeginInvoke(New MethodInvoker(AddressOf RefrescarAhora))
            End If
        End Sub

        Friend Overrides Sub CambioColumnas()
            _columnasCambiaron = True
            ProgramarRefresco()
        End Sub

        Friend Overrides Sub CambioPresentacion()
            CambioColumnas()
        End Sub

        ''' <summary>Brings the table in line with the view: columns, row count, focus, caption and footer.</summary>
        Friend Sub RefrescarAhora()
            If _panel Is Nothing OrElse IsInitializing Then Return
            Dim t = _panel.Tabla
            If t.IsCurrentCellInEditMode Then Return
            _refrescoPendiente = False
            _sincronizando = True
            Try
                If _columnasCambiaron Then ConstruirColumnas()
                Dim n As Integer = RowCount
                If t.RowCount <> n Then
                    If n < t.RowCount Then t.CurrentCell = Nothing
                    t.RowCount = n
                End If
                If CalcRowHeightEvent IsNot Nothing OrElse RowHeight > 0 OrElse GroupRowHeight > 0 Then
                    Dim base As Integer = If(RowHeight > 0, RowHeight, t.RowTemplate.Height)
                    For i As Integer = 0 To n - 1
                        Dim h = GetVisibleRowHandle(i)
                        Dim e As New RowHeightEventArgs(h, If(h < 0 AndAlso GroupRowHeight > 0, GroupRowHeight, base))
                        RaiseEvent CalcRowHeight(Me, e)
                        If e.RowHeight > 2 AndAlso t.Rows(i).Height <> e.RowHeight Then t.Rows(i).Height = e.RowHeight
                    Next
                End If
                _panel.Titulo.Visible = OptionsView.ShowViewCaption
                _panel.Titulo.Text = ViewCaption
                ActualizarPie()
            Catch ex As InvalidOperationException
                ' The table refused the change while it was busy; the next refresh brings it in line.
                _refrescoPendiente = True
            Finally
                _sincronizando = False
            End Try
            SincronizarFoco()
            t.Invalidate()
        End Sub

        Private Sub ConstruirColumnas()
            _columnasCambiaron = False
            Dim t = _panel.Tabla
            t.CurrentCell = Nothing
            t.Columns.Clear()
            Dim bandas As Boolean = MostrarBandas()
            For Each c In ColumnasMostradas()
                Dim dc As DataGridViewColumn = CrearColumnaTabla(c)
                dc.Tag = c
                dc.Name = If(String.IsNullOrEmpty(c.Name), "col" & c.FieldName, c.Name)
                dc.HeaderText = If(c.OptionsColumn.ShowCaption, c.GetCaption(), "")
                dc.SortMode = DataGridViewColumnSortMode.Programmatic
                dc.ReadOnly = Not EsEditable(c)
                dc.MinimumWidth = Math.Max(2, Math.Min(c.MinWidth, c.Width))
                dc.Width = c.Width
                dc.FillWeight = Math.Max(1, Math.Min(c.Width, 60000))
                dc.Resizable = If(c.OptionsColumn.AllowSize, DataGridViewTriState.True, DataGridViewTriState.False)
                If c.OptionsColumn.FixedWidth Then dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                dc.DefaultCellStyle.Alignment = Alineacion(c.AppearanceCell.TextOptions.HAlignment, c.ColumnType)
                dc.HeaderCell.Style.Alignment = Alineacion(c.AppearanceHeader.TextOptions.HAlignment, GetType(String))
                dc.HeaderCell.SortGlyphDirection = If(c.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending, If(c.SortOrder = ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.None))
                t.Columns.Add(dc)
            Next
            t.RowHeadersVisible = OptionsView.ShowIndicator
            t.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
            t.ColumnHeadersHeightSizeMode = If(bandas, DataGridViewColumnHeadersHeightSizeMode.EnableResizing, DataGridViewColumnHeadersHeightSizeMode.AutoSize)
            t.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Multi-selection here is always by whole rows, because PanelVista fixes the table at
            ' FullRowSelect. XtraGrid can also select single cells.
            t.MultiSelect = OptionsSelection.MultiSelect
            ' Banded columns keep their widths; the table scrolls sideways.
            t.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth AndAlso Not bandas, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If RowHeight > 0 Then t.RowTemplate.Height = RowHeight
            Dim horizontales As Boolean = OptionsView.ShowHorizontalLines <> DefaultBoolean.False
            Dim verticales As Boolean = OptionsView.ShowVerticalLines <> DefaultBoolean.False
            t.CellBorderStyle = If(horizontales AndAlso verticales, DataGridViewCellBorderStyle.Single,
                                If(horizontales, DataGridViewCellBorderStyle.SingleHorizontal,
                                If(verticales, DataGridViewCellBorderStyle.SingleVertical, DataGridViewCellBorderStyle.None)))
            Dim encabezado As Font = Fuente(t.Font, Appearance.HeaderPanel)
            If encabezado IsNot Nothing Then t.ColumnHeadersDefaultCellStyle.Font = encabezado
            If bandas Then t.ColumnHeadersHeight = 2 * (If(encabezado, t.Font).Height + 12)
            Dim foco = Appearance.FocusedRow
            If foco.BackColor <> Color.Empty Then t.DefaultCellStyle.SelectionBackColor = foco.BackColor
        End Sub

        Friend Overridable Function MostrarBandas() As Boolean
            Return False
        End Function

        Friend Overridable Function TextoBanda(c As GridColumn) As String
            Return ""
        End Function

        Private Function CrearColumnaTabla(c As GridColumn) As DataGridViewColumn
            Dim editor = c.ColumnEdit
            If TypeOf editor Is RepositoryItemCheckEdit Then
                ' Check columns are always two-state: Marcado shows null or DBNull as unchecked,
                ' and ValueGrayed plays no part. An XtraGrid check editor with AllowGrayed shows
                ' the grayed state for such values.
                Return New DataGridViewCheckBoxColumn() With {.ThreeState = False}
            End If
            If TypeOf editor Is RepositoryItemLookUpEdit OrElse TypeOf editor Is RepositoryItemComboBox Then
                Return New DataGridViewTextBoxColumn() With {.CellTemplate = New CeldaLista(), .ValueType = GetType(String)}
            End If
            Return New DataGridViewTextBoxColumn() With {.CellTemplate = New CeldaTexto(), .ValueType = GetType(String)}
        End Function

        ''' <summary>Fills a cell's drop-down with its editor's items and selects the cell's value.</summary>
        Friend Sub PrepararLista(lista As EditorLista, columna As Integer, fila As Integer)
            Dim c = ColumnaDe(columna)
            Dim h = GetVisibleRowHandle(fila)
            If c Is Nothing Then Return
            Dim actual = GetRowCellValue(h, c.FieldName)
            lista.Cargando = True
            Try
                lista.Items.Clear()
                lista.Valores.Clear()
                Dim busqueda = TryCast(c.ColumnEdit, RepositoryItemLookUpEdit)
                If busqueda IsNot Nothing Then
                    ' A look-up editor becomes a plain single-column list of its display texts,
                    ' with no typing. XtraGrid's LookUpEdit opens a popup laid out by its Columns.
                    lista.DropDownStyle = ComboBoxStyle.DropDownList
                    For Each o In busqueda.Filas()
                        Dim valor = RepositoryItemLookUpEdit.ValorMiembro(o, busqueda.ValueMember)
                        lista.Valores.Add(valor)
                        lista.Items.Add(Convert.ToString(RepositoryItemLookUpEdit.ValorMiembro(o, If(String.IsNullOrEmpty(busqueda.DisplayMember), busqueda.ValueMember, busqueda.DisplayMember))))
                    Next
                Else
                    Dim combo = DirectCast(c.ColumnEdit, RepositoryItemComboBox)
                    lista.DropDownStyle = If(combo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                    For Each o In combo.Items
                        lista.Valores.Add(o)
                        lista.Items.Add(Convert.ToString(o))
                    Next
                End If
                Dim indice As Integer = -1
                For i As Integer = 0 To lista.Valores.Count - 1
                    If CompararValores(lista.Valores(i), actual) = 0 Then
                        indice = i
                        Exit For
                    End If
                Next
                lista.SelectedIndex = indice
                If indice < 0 AndAlso lista.DropDownStyle = ComboBoxStyle.DropDown Then lista.Text = TextoCelda(c, actual)
                lista.EditingControlValueChanged = False
            Finally
                lista.Cargando = False
            End Try
        End Sub

        Private Shared Function Alineacion(h As HorzAlignment, tipo As Type) As DataGridViewContentAlignment
            Select Case h
                Case HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case HorzAlignment.Near : Return DataGridViewContentAlignment.MiddleLeft
            End Select
            Dim t = If(Nullable.GetUnderlyingType(tipo), tipo)
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Decimal, TypeCode.Double, TypeCode.Single, TypeCode.Byte
                    Return DataGridViewContentAlignment.MiddleRight
            End Select
            Return DataGridViewContentAlignment.MiddleLeft
        End Function

        Friend Function EsEditable(c As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly
        End Function

        Private Function ColumnaDe(indice As Integer) As GridColumn
            Dim t = Tabla
            If t Is Nothing OrElse indice < 0 OrElse indice >= t.Columns.Count Then Return Nothing
            Return TryCast(t.Columns(indice).Tag, GridColumn)
        End Function

        Private Function IndiceDe(c As GridColumn) As Integer
            Dim t = Tabla
            If t Is Nothing OrElse c Is Nothing Then Return -1
            For Each dc As DataGridViewColumn In t.Columns
                If dc.Tag Is c Then Return dc.Index
            Next
            Return -1
        End Function

        Private Sub ActualizarPie()
            ' The footer here is one label under the whole table, its text joining every summary
            ' with spaces. XtraGrid draws each summary in a footer cell under its own column.
            _panel.Pie.Visible = OptionsView.ShowFooter
            If OptionsView.ShowFooter Then _panel.Pie.Text = FooterText
        End Sub

        ''' <summary>The footer's text: every column summary, as the footer shows it.</summary>
        Public ReadOnly Property FooterText As String
            Get
                Dim partes As New List(Of String)
                For Each c In ColumnasMostradas()
                    For Each s As GridSummaryItem In c.Summary
                        If s.SummaryType = SummaryItemType.None Then Continue For
                        s.Calcular(ValoresCampo(If(String.IsNullOrEmpty(s.FieldName), c.FieldName, s.FieldName)))
                        partes.Add(s.SummaryText)
                    Next
                Next
                Return String.Join("     ", partes)
            End Get
        End Property

        ' ---------------------------------------------------------------- values shown and pushed

        Private Shared Function Marcado(valor As Object, editor As RepositoryItemCheckEdit) As Boolean
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return False
            If editor IsNot Nothing AndAlso editor.ValueChecked IsNot Nothing AndAlso CompararValores(valor, editor.ValueChecked) = 0 Then Return True
            If editor IsNot Nothing AndAlso editor.ValueUnchecked IsNot Nothing AndAlso CompararValores(valor, editor.ValueUnchecked) = 0 Then Return False
            If TypeOf valor Is Boolean Then Return DirectCast(valor, Boolean)
            Dim d As Decimal
            If Decimal.TryParse(Convert.ToString(valor), d) Then Return d <> 0
            Dim b As Boolean
            Return Boolean.TryParse(Convert.ToString(valor), b) AndAlso b
        End Function

        Private Function ValorDeMarca(c As GridColumn, marcado As Boolean) As Object
            Dim editor = TryCast(c.ColumnEdit, RepositoryItemCheckEdit)
            Dim v As Object = If(marcado, editor?.ValueChecked, editor?.ValueUnchecked)
            Return If(v, CObj(marcado))
        End Function

        Friend Sub AlPedirValor(e As DataGridViewCellValueEventArgs)
            Dim h = GetVisibleRowHandle(e.RowIndex)
            Dim c = ColumnaDe(e.ColumnIndex)
            If c Is Nothing OrElse h = GridControl.InvalidRowHandle Then Return
            If h < 0 Then
                e.Value = Nothing
                Return
            End If
            Dim v = GetRowCellValue(h, c.FieldName)
            If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                e.Value = Marcado(v, DirectCast(c.ColumnEdit, RepositoryItemCheckEdit))
            Else
                e.Value = v
            End If
        End Sub

        Friend Sub AlFormatear(e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim h = GetVisibleRowHandle(e.RowIndex)
            Dim c = ColumnaDe(e.ColumnIndex)
            If c Is Nothing OrElse h < 0 Then Return
            Dim valor = GetRowCellValue(h, c.FieldName)
            If Not TypeOf Tabla.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                e.Value = TextoCelda(c, valor)
                e.FormattingApplied = True
            End If
            Dim base As Font = If(e.CellStyle.Font, Tabla.Font)
            AplicarApariencia(c.AppearanceCell, e.CellStyle, base)
            For Each r As GridFormatRule In FormatRules
                If r Is Nothing OrElse Not r.Enabled OrElse r.Rule Is Nothing Then Continue For
                Dim aplica As Boolean = r.ApplyToRow OrElse r.ColumnApplyTo Is c OrElse (r.ColumnApplyTo Is Nothing AndAlso r.Column Is c)
                If Not aplica Then Continue For
                Dim probado As Object = If(r.Column Is Nothing, valor, GetRowCellValue(h, r.Column.FieldName))
                Dim fila As Integer = h
                If r.Rule.Cumple(probado, Function(campo) GetRowCellValue(fila, campo)) Then AplicarApariencia(r.Rule.Appearance, e.CellStyle, base)
            Next
            If RowCellStyleEvent IsNot Nothing Then
                ' Handlers receive a fresh, empty AppearanceObject, so reading e.Appearance shows
                ' none of the cell's current colours or font. In XtraGrid it holds the appearance
                ' the cell is about to be painted with.
                Dim apariencia As New AppearanceObject()
                RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(h, c, valor, apariencia))
                AplicarApariencia(apariencia, e.CellStyle, base)
            End If
        End Sub

        ''' <summary>A cell's own colours; the focused row keeps the selection's colours over them.</summary>
        Private Sub AplicarApariencia(a As AppearanceObject, estilo As DataGridViewCellStyle, base As Font)
            If a Is Nothing Then Return
            If a.ForeColor <> Color.Empty Then estilo.ForeColor = a.ForeColor
            If a.BackColor <> Color.Empty Then estilo.BackColor = a.BackColor
            Dim f = Fuente(base, a)
            If f IsNot Nothing Then estilo.Font = f
        End Sub

        ''' <summary>The font an appearance asks for (its own font and/or a style added to the base), or Nothing.</summary>
        Private Function Fuente(base As Font, a As AppearanceObject) As Font
            Dim origen As Font = If(a.Options.UseFont AndAlso a.Font IsNot Nothing, a.Font, base)
            Dim estilo As FontStyle = origen.Style Or a.FontStyleDelta
            If origen Is base AndAlso estilo = base.Style Then Return Nothing
            Dim clave = origen.Name & "|" & origen.Size.ToString() & "|" & CInt(estilo).ToString()
            Dim f As Font = Nothing
            If Not _fuentes.TryGetValue(clave, f) Then
                f = New Font(origen, estilo)
                _fuentes(clave) = f
            End If
            Return f
        End Function

        Friend Sub AlPintarCelda(e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex = -1 AndAlso e.ColumnIndex >= 0 AndAlso MostrarBandas() Then PintarBanda(e)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim h = GetVisibleRowHandle(e.RowIndex)
            If h >= 0 OrElse h = GridControl.InvalidRowHandle Then Return
            ' Group rows: a plain band; their text is drawn across the row afterwards.
            Using fondo As New SolidBrush(SystemColors.ControlLight)
                e.Graphics.FillRectangle(fondo, e.CellBounds)
            End Using
            e.Graphics.DrawLine(SystemPens.ControlDark, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right, e.CellBounds.Bottom - 1)
            e.Handled = True
        End Sub

        ''' <summary>A column header under bands: the column's caption below, its band's caption across the top of all the band's columns.</summary>
        Private Sub PintarBanda(e As DataGridViewCellPaintingEventArgs)
            Dim t = Tabla
            Dim texto = TextoBanda(ColumnaDe(e.ColumnIndex))
            Dim izquierda = e.CellBounds.Left, derecha = e.CellBounds.Right, alto = e.CellBounds.Height \ 2
            Dim i = e.ColumnIndex - 1
            While i >= 0 AndAlso TextoBanda(ColumnaDe(i)) = texto
                izquierda -= t.Columns(i).Width
                i -= 1
            End While
            i = e.ColumnIndex + 1
            While i < t.ColumnCount AndAlso TextoBanda(ColumnaDe(i)) = texto
                derecha += t.Columns(i).Width
                i += 1
            End While
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
            Dim posicion = If(e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter, TextFormatFlags.HorizontalCenter, If(e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight, TextFormatFlags.Right, TextFormatFlags.Left))
            TextRenderer.DrawText(e.Graphics, Convert.ToString(e.Value), e.CellStyle.Font, New Rectangle(e.CellBounds.Left + 2, e.CellBounds.Top + alto, e.CellBounds.Width - 4, e.CellBounds.Height - alto),
                                  e.CellStyle.ForeColor, posicion Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            Dim franja As New Rectangle(e.CellBounds.Left, e.CellBounds.Top, e.CellBounds.Width - If(derecha = e.CellBounds.Right, 1, 0), alto - 1)
            Using fondo As New SolidBrush(e.CellStyle.BackColor)
                e.Graphics.FillRectangle(fondo, franja)
            End Using
            e.Graphics.DrawLine(SystemPens.ControlDark, e.CellBounds.Left, e.CellBounds.Top + alto - 1, e.CellBounds.Right, e.CellBounds.Top + alto - 1)
            Dim recorte = e.Graphics.Clip
            e.Graphics.SetClip(franja)
            TextRenderer.DrawText(e.Graphics, texto, If(Fuente(e.CellStyle.Font, Appearance.BandPanel), e.CellStyle.Font), New Rectangle(izquierda, e.CellBounds.Top, derecha - izquierda, alto),
                                  e.CellStyle.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            e.Graphics.Clip = recorte
            e.Handled = True
        End Sub

        Friend Sub AlPintarFila(e As DataGridViewRowPostPaintEventArgs)
            Dim t = Tabla
            Dim h = GetVisibleRowHandle(e.RowIndex)
            Dim izquierda As Integer = e.RowBounds.Left + If(t.RowHeadersVisible, t.RowHeadersWidth, 0)
            If h < 0 AndAlso h <> GridControl.InvalidRowHandle Then
                Dim g = GrupoDe(h)
                If g Is Nothing Then Return
                Dim marca As String = If(g.Expandido, "−  ", "+  ")
                Dim r As New Rectangle(izquierda + 4 + g.Nivel * 16, e.RowBounds.Top, Math.Max(10, e.RowBounds.Right - izquierda), e.RowBounds.Height)
                Dim negrita = If(Fuente(t.Font, New AppearanceObject() With {.FontStyleDelta = FontStyle.Bold}), t.Font)
                TextRenderer.DrawText(e.Graphics, marca & TextoGrupo(g), negrita, r, SystemColors.ControlText, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            ElseIf h >= 0 AndAlso t.RowHeadersVisible AndAlso _grid IsNot Nothing AndAlso _grid.EsMaestro(Me) Then
                Dim marca As String = If(GetMasterRowExpanded(h), "−", "+")
                Dim r As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, t.RowHeadersWidth, e.RowBounds.Height)
                TextRenderer.DrawText(e.Graphics, marca, t.Font, r, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub

        ''' <summary>Turns what the cell editor holds into a value of the field's type.</summary>
        Private Function ValorDelEditor(c As GridColumn, h As Integer, valorTabla As Object) As Object
            Dim t = Tabla
            If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                Dim b As Boolean
                If TypeOf valorTabla Is Boolean Then b = DirectCast(valorTabla, Boolean) Else b = Marcado(valorTabla, Nothing)
                Return ValorDeMarca(c, b)
            End If
            Dim lista = TryCast(t.EditingControl, EditorLista)
            If lista IsNot Nothing Then
                Dim v = lista.ValorSeleccionado
                If TypeOf v Is String Then Return Parsear(c, h, DirectCast(v, String))
                Return If(v, If(TypeOf GetRow(h) Is DataRowView, CObj(DBNull.Value), Nothing))
            End If
            If TypeOf t.EditingControl Is TextBox Then Return Parsear(c, h, t.EditingControl.Text)
            If TypeOf valorTabla Is String Then Return Parsear(c, h, DirectCast(valorTabla, String))
            Return valorTabla
        End Function

        ''' <summary>
        ''' Text is parsed with the current culture from the column's type alone, and the column
        ''' editor's EditFormat and mask play no part, unlike XtraGrid's in-place editors. Text that
        ''' cannot be parsed is passed on unchanged, so EscribirValor gets the string.
        ''' </summary>
        Private Function Parsear(c As GridColumn, h As Integer, texto As String) As Object
            Dim tipo = c.ColumnType
            Dim t = If(Nullable.GetUnderlyingType(tipo), tipo)
            Dim esFilaDatos As Boolean = TypeOf GetRow(h) Is DataRowView
            If String.IsNullOrWhiteSpace(texto) AndAlso t IsNot GetType(String) Then Return If(esFilaDatos, CObj(DBNull.Value), Nothing)
            Dim cultura = Globalization.CultureInfo.CurrentCulture
            If t Is GetType(TimeSpan) OrElse (t Is GetType(Date) AndAlso TypeOf c.ColumnEdit Is RepositoryItemTimeEdit) Then
                Dim ts As TimeSpan
                Dim f As Date
                If Not TimeSpan.TryParse(texto, cultura, ts) Then
                    If Date.TryParse(texto, cultura, Globalization.DateTimeStyles.NoCurrentDateDefault, f) Then ts = f.TimeOfDay Else Return texto
                End If
                If t Is GetType(TimeSpan) Then Return ts
                Dim anterior = GetRowCellValue(h, c.FieldName)
                Dim dia As Date = If(TypeOf anterior Is Date, DirectCast(anterior, Date).Date, Date.MinValue)
                Return dia.Add(ts)
            End If
            If t Is GetType(Date) Then
                Dim f As Date
                Return If(Date.TryParse(texto, cultura, Globalization.DateTimeStyles.None, f), CObj(f), texto)
            End If
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Decimal, TypeCode.Double, TypeCode.Single, TypeCode.Byte
                    Dim d As Decimal
                    If Decimal.TryParse(texto, Globalization.NumberStyles.Any, cultura, d) Then Return ConvertirA(d, t, esFilaDatos)
                    Return texto
                Case TypeCode.Boolean
                    Return ConvertirA(texto, t, esFilaDatos)
            End Select
            Return texto
        End Function

        Friend Sub AlEmpujarValor(e As DataGridViewCellValueEventArgs)
            Dim h = GetVisibleRowHandle(e.RowIndex)
            Dim c = ColumnaDe(e.ColumnIndex)
            If c Is Nothing OrElse h < 0 Then Return
            If _sinCambio Then
                _sinCambio = False
                Return
            End If
            Dim v As Object = If(_hayValorEditado, _valorEditado, ValorDelEditor(c, h, e.Value))
            _hayValorEditado = False
            Try
                EscribirValor(h, c.FieldName, c, v)
                Tabla.Rows(e.RowIndex).ErrorText = ""
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is DataException
                Tabla.Rows(e.RowIndex).ErrorText = ex.Message
                _panel.MostrarError(ex.Message)
            End Try
        End Sub

        ' ---------------------------------------------------------------- editing

        Friend Sub AlIniciarEdicion(e As DataGridViewCellCancelEventArgs)
            If _sincronizando Then
                e.Cancel = True
                Return
            End If
            Dim h = GetVisibleRowHandle(e.RowIndex)
            Dim c = ColumnaDe(e.ColumnIndex)
            If c Is Nothing OrElse h < 0 OrElse Not EsEditable(c) Then
                e.Cancel = True
                Return
            End If
            CambiarFoco(h, False)
            If FocusedColumn IsNot c Then CambiarColumnaFoco(c, False)
            Dim a As New CancelEventArgs()
            OnShowingEditor(a)
            If a.Cancel Then e.Cancel = True
            _hayValorEditado = False
            _sinCambio = False
            _textoOriginal = Convert.ToString(Tabla(e.ColumnIndex, e.RowIndex).FormattedValue)
        End Sub

        Friend Sub AlMostrarEditor(e As DataGridViewEditingControlShowingEventArgs)
            If _controlEdicion IsNot Nothing Then RemoveHandler _controlEdicion.TextChanged, AddressOf AlCambiarTextoEditor
            _controlEdicion = e.Control
            If _controlEdicion IsNot Nothing Then
                _textoOriginal = _controlEdicion.Text
                AddHandler _controlEdicion.TextChanged, AddressOf AlCambiarTextoEditor
            End If
            OnShownEditor()
        End Sub

        Private Sub AlCambiarTextoEditor(sender As Object, e As EventArgs)
            Dim t = Tabla
            If t Is Nothing OrElse Not t.IsCurrentCellInEditMode OrElse sender IsNot t.EditingControl Then Return
            Dim c = ColumnaDe(t.CurrentCell.ColumnIndex)
            Dim h = GetVisibleRowHandle(t.CurrentCell.RowIndex)
            If c Is Nothing OrElse h < 0 Then Return
            Dim lista = TryCast(sender, EditorLista)
            If lista IsNot Nothing AndAlso lista.Cargando Then Return
            Dim valor As Object = If(lista IsNot Nothing, lista.ValorSeleccionado, CObj(DirectCast(sender, Control).Text))
            OnCellValueChanging(New CellValueChangedEventArgs(h, c, valor))
        End Sub

        Friend Sub AlEnsuciarCelda()
            Dim t = Tabla
            If t Is Nothing OrElse t.CurrentCell Is Nothing OrElse Not t.IsCurrentCellDirty Then Return
            If TypeOf t.CurrentCell Is DataGridViewCheckBoxCell Then
                Dim c = ColumnaDe(t.CurrentCell.ColumnIndex)
                Dim h = GetVisibleRowHandle(t.CurrentCell.RowIndex)
                If c IsNot Nothing AndAlso h >= 0 Then OnCellValueChanging(New CellValueChangedEventArgs(h, c, ValorDeMarca(c, CBool(t.CurrentCell.EditedFormattedValue))))
                t.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Friend Sub AlValidar(e As DataGridViewCellValidatingEventArgs)
            Dim t = Tabla
            If _sincronizando OrElse Not t.IsCurrentCellInEditMode Then Return
            Dim h = GetVisibleRowHandle(e.RowIndex)
            Dim c = ColumnaDe(e.ColumnIndex)
            If c Is Nothing OrElse h < 0 Then Return
            ' An editor closed without a change posts nothing.
            Dim textoEditor As String = If(t.EditingControl Is Nothing, Convert.ToString(e.FormattedValue), t.EditingControl.Text)
            _sinCambio = Not t.IsCurrentCellDirty AndAlso String.Equals(textoEditor, _textoOriginal)
            If _sinCambio Then Return
            Dim valor = ValorDelEditor(c, h, e.FormattedValue)
            Dim a As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(valor)
            OnValidatingEditor(a)
            If Not a.Valid Then
                e.Cancel = True
                Dim texto = If(String.IsNullOrEmpty(a.ErrorText), "Valor no válido", a.ErrorText)
                t.Rows(e.RowIndex).ErrorText = texto
                _panel.MostrarError(texto)
                Return
            End If
            t.Rows(e.RowIndex).ErrorText = ""
            _valorEditado = a.Value
            _hayValorEditado = True
        End Sub

        Friend Sub AlTerminarEdicion(e As DataGridViewCellEventArgs)
            _hayValorEditado = False
            _sinCambio = False
            OnHiddenEditor()
            If _refrescoPendiente AndAlso _panel IsNot Nothing AndAlso _panel.IsHandleCreated Then _panel.BeginInvoke(New MethodInvoker(AddressOf RefrescarAhora))
        End Sub

        Public Overrides Function PostEditor() As Boolean
            Dim t = Tabla
            If t Is Nothing OrElse Not t.IsCurrentCellInEditMode Then Return True
            Return t.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Function

        Public Overrides Sub CloseEditor()
            Dim t = Tabla
            If t Is Nothing OrElse Not t.IsCurrentCellInEditMode Then Return
            t.EndEdit()
        End Sub

        Public Overrides Sub HideEditor()
            Dim t = Tabla
            If t IsNot Nothing AndAlso t.IsCurrentCellInEditMode Then t.CancelEdit()
        End Sub

        Public Overrides Sub ShowEditor()
            Dim t = Tabla
            If t Is Nothing Then Return
            SincronizarFoco()
            If t.CurrentCell IsNot Nothing Then t.BeginEdit(True)
        End Sub

        Public ReadOnly Property IsEditing As Boolean
            Get
                Return Tabla IsNot Nothing AndAlso Tabla.IsCurrentCellInEditMode
            End Get
        End Property

        ' ---------------------------------------------------------------- focus, clicks and keys

        Friend Overrides Sub SincronizarFoco()
            Dim t = Tabla
            If t Is Nothing OrElse _refrescoPendiente Then Return
            If _panel.InvokeRequired Then
                If _panel.IsHandleCreated Then _panel.BeginInvoke(New MethodInvoker(AddressOf SincronizarFoco))
                Return
            End If
            If t.ColumnCount = 0 Then Return
            Dim fila = GetVisibleIndex(FocusedRowHandle)
            If fila < 0 OrElse fila >= t.RowCount Then Return
            Dim col = IndiceDe(FocusedColumn)
            If col < 0 Then col = 0
            Dim anterior = _sincronizando
            _sincronizando = True
            Try
                If t.CurrentCell Is Nothing OrElse t.CurrentCell.RowIndex <> fila OrElse t.CurrentCell.ColumnIndex <> col Then t.CurrentCell = t(col, fila)
            Catch ex As InvalidOperationException
            Finally
                _sincronizando = anterior
            End Try
        End Sub

        Friend Sub AlCambiarCelda()
            Dim t = Tabla
            If _sincronizando OrElse t Is Nothing OrElse t.CurrentCell Is Nothing OrElse _panel.Tabla.Creando Then Return
            Dim h = GetVisibleRowHandle(t.CurrentCell.RowIndex)
            Dim c = ColumnaDe(t.CurrentCell.ColumnIndex)
            If c IsNot Nothing AndAlso c IsNot FocusedColumn Then CambiarColumnaFoco(c, False)
            If h <> GridControl.InvalidRowHandle AndAlso h <> FocusedRowHandle Then
                ' Besides moving the focus, a move to another data row while a detail is open
                ' reopens the detail for that row. XtraGrid leaves expansion as it was when focus
                ' changes.
                CambiarFoco(h, False)
                ' An open detail follows the focused master row.
                If _grid IsNot Nothing AndAlso _grid.FilaMaestraExpandida(Me) <> GridControl.InvalidRowHandle AndAlso IsDataRow(h) Then SetMasterRowExpanded(h, True)
            End If
        End Sub

        Friend Sub AlCambiarSeleccion()
            If _sincronizando OrElse Not OptionsSelection.MultiSelect Then Return
            ' Every change is reported as Refresh with the focused row. XtraGrid reports Add or
            ' Remove with the row actually selected or unselected, and Refresh only for bulk
            ' changes.
            OnSelectionChanged(New SelectionChangedEventArgs(CollectionChangeAction.Refresh, FocusedRowHandle))
        End Sub

        Friend Sub AlCambiarAncho(e As DataGridViewColumnEventArgs)
            If _sincronizando Then Return
            Dim c = TryCast(e.Column.Tag, GridColumn)
            If c IsNot Nothing Then c.Width = e.Column.Width
            _columnasCambiaron = False
        End Sub

        Friend Sub AlClicCelda(e As DataGridViewCellMouseEventArgs)
            Dim t = Tabla
            Dim raton As New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, 0)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim r = t.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
                raton = New MouseEventArgs(e.Button, e.Clicks, r.Left + e.X, r.Top + e.Y, 0)
            End If
            If e.RowIndex < 0 Then
                Dim col = ColumnaDe(e.ColumnIndex)
                If col IsNot Nothing AndAlso e.Button = MouseButtons.Left AndAlso OptionsCustomization.AllowSort AndAlso col.OptionsColumn.AllowSort <> DefaultBoolean.False Then
                    ' Header clicks only toggle between ascending and descending, so a sort can
                    ' never be cleared this way. In XtraGrid, Ctrl+click clears a column's sort.
                    Dim nuevo = If(col.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
                    If (Control.ModifierKeys And Keys.Shift) = 0 Then
                        For Each otra As GridColumn In Columns
                            If otra IsNot col AndAlso otra.GroupIndex < 0 Then
                                otra._sortOrder = ColumnSortOrder.None
                                otra.SortIndex = -1
                            End If
                        Next
                    End If
                    col.SortOrder = nuevo
                    CambioColumnas()
                End If
                Return
            End If
            Dim h = GetVisibleRowHandle(e.RowIndex)
            If h = GridControl.InvalidRowHandle Then Return
            If h <> FocusedRowHandle Then CambiarFoco(h, False)
            If h < 0 Then
                SetRowExpanded(h, Not GetRowExpanded(h))
                RaiseEvent RowClick(Me, New RowClickEventArgs(raton, h))
                Return
            End If
            If e.ColumnIndex < 0 Then
                If _grid IsNot Nothing AndAlso _grid.EsMaestro(Me) AndAlso e.Button = MouseButtons.Left Then SetMasterRowExpanded(h, Not GetMasterRowExpanded(h))
                RaiseEvent RowClick(Me, New RowClickEventArgs(raton, h))
                Return
            End If
            Dim c = ColumnaDe(e.ColumnIndex)
            RaiseEvent RowCellClick(Me, New RowCellClickEventArgs(raton, h, c, GetRowCellValue(h, c.FieldName)))
            RaiseEvent RowClick(Me, New RowClickEventArgs(raton, h))
            ' The click reaches the cell's in-place editor when the column lets it open.
            If c.ColumnEdit IsNot Nothing AndAlso OptionsBehavior.Editable AndAlso c.OptionsColumn.AllowEdit Then c.ColumnEdit.OnClick(EventArgs.Empty)
            If e.Button = MouseButtons.Left AndAlso EsEditable(c) AndAlso Not TypeOf c.ColumnEdit Is RepositoryItemCheckEdit AndAlso
               Not t.IsCurrentCellInEditMode AndAlso t.CurrentCell IsNot Nothing AndAlso t.CurrentCell.RowIndex = e.RowIndex AndAlso t.CurrentCell.ColumnIndex = e.ColumnIndex Then
                t.BeginEdit(True)
            End If
        End Sub

        Friend Sub AlPresionarTecla(e As KeyEventArgs)
            ElevarKeyDown(e)
            If e.Handled Then Return
            Dim h = FocusedRowHandle
            If IsGroupRow(h) AndAlso (e.KeyCode = Keys.Add OrElse e.KeyCode = Keys.Subtract OrElse e.KeyCode = Keys.Enter) Then
                SetRowExpanded(h, If(e.KeyCode = Keys.Enter, Not GetRowExpanded(h), e.KeyCode = Keys.Add))
                e.Handled = True
            ElseIf IsDataRow(h) AndAlso _grid IsNot Nothing AndAlso _grid.EsMaestro(Me) AndAlso (e.KeyCode = Keys.Add OrElse e.KeyCode = Keys.Subtract) AndAlso Not IsEditing Then
                SetMasterRowExpanded(h, e.KeyCode = Keys.Add)
                e.Handled = True
            ElseIf e.KeyCode = Keys.Delete AndAlso e.Control AndAlso OptionsBehavior.AllowDeleteRows = DefaultBoolean.True AndAlso OptionsBehavior.Editable AndAlso IsDataRow(h) Then
                DeleteRow(h)
                e.Handled = True
            End If
        End Sub

        ''' <summary>What lies at a point given in the grid control's client coordinates: a data row's handle when the point is on one of its cells.</summary>
        Public Function CalcHitInfo(pt As Point) As ViewInfo.GridHitInfo
            ' Only RowHandle is filled, and only for a data row hit on a cell or the row header;
            ' group rows, headers and empty space all leave InvalidRowHandle. XtraGrid's
            ' GridHitInfo also reports the column and the kind of area hit.
            Dim info As New ViewInfo.GridHitInfo()
            If _panel Is Nothing OrElse _grid Is Nothing Then Return info
            Dim t = _panel.Tabla
            Dim p = t.PointToClient(_grid.PointToScreen(pt))
            Dim hit = t.HitTest(p.X, p.Y)
            Dim h = GetVisibleRowHandle(hit.RowIndex)
            If (hit.Type = DataGridViewHitTestType.Cell OrElse hit.Type = DataGridViewHitTestType.RowHeader) AndAlso IsDataRow(h) Then info.RowHandle = h
            Return info
        End Function

        ' ---------------------------------------------------------------- master-detail

        Public Function GetDetailView(rowHandle As Integer, relationIndex As Integer) As BaseView
            If _grid Is Nothing Then Return Nothing
            Return _grid.VistaDetalle(Me, rowHandle, relationIndex)
        End Function

        Public Function GetMasterRowExpanded(rowHandle As Integer) As Boolean
            Return _grid IsNot Nothing AndAlso _grid.FilaMaestraExpandida(Me) = rowHandle AndAlso rowHandle <> GridControl.InvalidRowHandle
        End Function

        ''' <summary>Opens (or closes) the detail of a master row and raises MasterRowExpanded/Collapsed.</summary>
        Public Sub SetMasterRowExpanded(rowHandle As Integer, expand As Boolean)
            If _grid Is Nothing OrElse Not IsDataRow(rowHandle) Then Return
            Dim abierta = _grid.FilaMaestraExpandida(Me)
            If expand Then
                If abierta = rowHandle Then Return
                If abierta <> GridControl.InvalidRowHandle Then
                    _grid.OcultarDetalle()
                    ' The relation index sent here and at 1900 is always 0, even when
                    ' MostrarDetalle opened a later level. XtraGrid reports the index of the
                    ' relation that was actually expanded.
                    RaiseEvent MasterRowCollapsed(Me, New CustomMasterRowEventArgs(abierta, 0))
                End If
                If _grid.MostrarDetalle(Me, rowHandle) Then RaiseEvent MasterRowExpanded(Me, New CustomMasterRowEventArgs(rowHandle, 0))
            ElseIf abierta = rowHandle Then
                _grid.OcultarDetalle()
                RaiseEvent MasterRowCollapsed(Me, New CustomMasterRowEventArgs(rowHandle, 0))
            End If
            Tabla?.Invalidate()
        End Sub

        ' ---------------------------------------------------------------- selection and layout

        Public Overrides Function GetSelectedRows() As Integer()
            Dim t = Tabla
            If t Is Nothing OrElse Not OptionsSelection.MultiSelect OrElse _refrescoPendiente Then Return MyBase.GetSelectedRows()
            Return t.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) GetVisibleRowHandle(r.Index)).
                Where(Function(h) h <> GridControl.InvalidRowHandle).OrderBy(Function(h) GetVisibleIndex(h)).ToArray()
        End Function

        Public Overrides Sub SelectRow(rowHandle As Integer)
            Dim t = Tabla
            Dim i = GetVisibleIndex(rowHandle)
            If t Is Nothing OrElse Not OptionsSelection.MultiSelect OrElse i < 0 OrElse i >= t.RowCount Then
                MyBase.SelectRow(rowHandle)
                Return
            End If
            t.Rows(i).Selected = True
        End Sub

        Public Overrides Sub UnselectRow(rowHandle As Integer)
            Dim t = Tabla
            Dim i = GetVisibleIndex(rowHandle)
            If t IsNot Nothing AndAlso i >= 0 AndAlso i < t.RowCount Then t.Rows(i).Selected = False
        End Sub

        Public Overrides Sub SelectAll()
            If OptionsSelection.MultiSelect Then Tabla?.SelectAll()
        End Sub

        Public Overrides Sub ClearSelection()
            Tabla?.ClearSelection()
        End Sub

        Friend Overrides Sub AjustarColumna(columna As GridColumn)
            Dim i = IndiceDe(columna)
            If i < 0 Then Return
            Dim ancho = Tabla.Columns(i).GetPreferredWidth(DataGridViewAutoSizeColumnMode.AllCells, True)
            If ancho > 0 Then columna.Width = ancho
        End Sub

        Friend Overrides Sub RefrescarFila(rowHandle As Integer)
            Dim t = Tabla
            If t Is Nothing OrElse Not _panel.IsHandleCreated Then Return
            If _panel.InvokeRequired Then
                _panel.BeginInvoke(New MethodInvoker(Sub() RefrescarFila(rowHandle)))
                Return
            End If
            Dim i = GetVisibleIndex(rowHandle)
            If i >= 0 AndAlso i < t.RowCount Then t.InvalidateRow(i)
            If OptionsView.ShowFooter AndAlso Not _piePendiente AndAlso _panel.IsHandleCreated Then
                _piePendiente = True
                _panel.BeginInvoke(New MethodInvoker(Sub()
                                                         _piePendiente = False
                                                         If _panel IsNot Nothing Then ActualizarPie()
                                                     End Sub))
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                Desconectar()
                For Each f In _fuentes.Values
                    f.Dispose()
                Next
                _fuentes.Clear()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>The result of GridView.CalcHitInfo.</summary>
    Public Class GridHitInfo
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle

        Public ReadOnly Property InDataRow As Boolean
            Get
                Return RowHandle >= 0
            End Get
        End Property
    End Class

End Namespace
