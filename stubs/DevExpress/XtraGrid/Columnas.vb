' Part of the stand-in for DevExpress XtraGrid: grid columns, their options and sort descriptions.
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Friend _columna As GridColumn
        Private _allowEdit As Boolean = True
        Private _readOnly As Boolean
        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value
                _columna?.Cambio()
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                _columna?.Cambio()
            End Set
        End Property
        Public Property AllowSize As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowFilterModeChanging As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridColumn

        Friend _vista As ColumnView
        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Friend _groupIndex As Integer = -1
        Friend _sortOrder As ColumnSortOrder = ColumnSortOrder.None
        Private _columnEdit As DevExpress.XtraEditors.Repository.RepositoryItem

        Public Sub New()
            OptionsColumn = New OptionsColumn() With {._columna = Me}
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property MinWidth As Integer = 20
        Public Property RowIndex As Integer
        Public Property AutoFillDown As Boolean
        ''' <summary>
        ''' This is a plain value here: setting it neither sorts nor unsorts the column and does not
        ''' notify the view. Only the SortOrder setter keeps it in step, whereas in XtraGrid setting
        ''' SortIndex to -1 clears the column's sort.
        ''' </summary>
        Public Property SortIndex As Integer = -1
        Public Property SortMode As ColumnSortMode = ColumnSortMode.Default
        Public Property ShowButtonMode As ShowButtonModeEnum = ShowButtonModeEnum.Default
        Public Property UnboundType As UnboundColumnType = UnboundColumnType.Bound
        Public ReadOnly Property OptionsColumn As OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public ReadOnly Property Summary As New GridSummaryItemCollection()

        Public ReadOnly Property View As ColumnView
            Get
                Return _vista
            End Get
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Cambio()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Cambio()
            End Set
        End Property

        ''' <summary>The header text: the caption, or the field name when no caption was given.</summary>
        Public Function GetCaption() As String
            Return If(String.IsNullOrEmpty(_caption), _fieldName, _caption)
        End Function

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If value Then
                    Dim maximo As Integer = -1
                    If _vista IsNot Nothing Then
                        For Each c As GridColumn In _vista.Columns
                            If c IsNot Me Then maximo = Math.Max(maximo, c._visibleIndex)
                        Next
                    End If
                    _visibleIndex = maximo + 1
                Else
                    _visibleIndex = -1
                End If
                Cambio()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = Math.Max(-1, value)
                Cambio()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = Math.Max(1, value)
                Cambio()
            End Set
        End Property

        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = Math.Max(-1, value)
                _vista?.CambioOrden()
                Cambio()
            End Set
        End Property

        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                _sortOrder = value
                If value <> ColumnSortOrder.None AndAlso SortIndex < 0 AndAlso _vista IsNot Nothing Then
                    Dim maximo As Integer = -1
                    For Each c As GridColumn In _vista.Columns
                        maximo = Math.Max(maximo, c.SortIndex)
                    Next
                    SortIndex = maximo + 1
                ElseIf value = ColumnSortOrder.None Then
                    SortIndex = -1
                End If
                _vista?.CambioOrden()
                Cambio()
            End Set
        End Property

        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _columnEdit = value
                Cambio()
            End Set
        End Property

        ''' <summary>Position of the column in the view's Columns collection.</summary>
        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(_vista Is Nothing, -1, _vista.Columns.IndexOf(Me))
            End Get
        End Property

        Public ReadOnly Property ColumnType As Type
            Get
                Return If(_vista Is Nothing, GetType(Object), _vista.TipoCampo(_fieldName, Me))
            End Get
        End Property

        Friend Sub Cambio()
            _vista?.CambioColumnas()
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    Public Class GridColumnCollection
        Implements IEnumerable(Of GridColumn), IEnumerable

        Private ReadOnly _lista As New List(Of GridColumn)
        Private ReadOnly _vista As ColumnView

        Friend Sub New(vista As ColumnView)
            _vista = vista
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _lista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridColumn
            Get
                If index < 0 OrElse index >= _lista.Count Then Return Nothing
                Return _lista(index)
            End Get
        End Property

        ''' <summary>The column bound to fieldName (compared without regard to case), or Nothing.</summary>
        Default Public ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            If fieldName Is Nothing Then Return Nothing
            For Each c In _lista
                If String.Equals(c.FieldName, fieldName, StringComparison.Ordinal) Then Return c
            Next
            For Each c In _lista
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function Add() As GridColumn
            Dim c As GridColumn = _vista.CrearColumna()
            Add(c)
            Return c
        End Function

        Public Sub Add(column As GridColumn)
            If column Is Nothing OrElse _lista.Contains(column) Then Return
            column._vista = _vista
            _lista.Add(column)
            If column.SortOrder <> ColumnSortOrder.None OrElse column.GroupIndex >= 0 Then _vista.CambioOrden()
            _vista.CambioColumnas()
        End Sub

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Public Sub Remove(column As GridColumn)
            If _lista.Remove(column) Then
                column._vista = Nothing
                _vista.CambioOrden()
                _vista.CambioColumnas()
            End If
        End Sub

        Public Sub Clear()
            For Each c In _lista
                c._vista = Nothing
            Next
            _lista.Clear()
            _vista.CambioOrden()
            _vista.CambioColumnas()
        End Sub

        Public Function IndexOf(column As GridColumn) As Integer
            Return _lista.IndexOf(column)
        End Function

        Public Function Contains(column As GridColumn) As Boolean
            Return _lista.Contains(column)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of GridColumn) Implements IEnumerable(Of GridColumn).GetEnumerator
            Return _lista.ToList().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class GridColumnSortInfo
        Public Sub New()
        End Sub
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder = ColumnSortOrder.Ascending
    End Class

    ''' <summary>The view's sort list; the first GroupCount entries are its grouping columns.</summary>
    Public Class GridColumnSortInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSortInfo)
        ''' <summary>
        ''' Only AddRange and Add(column, sortOrder) reapply the sort. Add(item), Insert, Remove and
        ''' Clear, inherited from Collection, change the list without telling the view, whereas in
        ''' XtraGrid any change to SortInfo re-sorts the view.
        ''' </summary>
        Private ReadOnly _vista As ColumnView

        Friend Sub New(vista As ColumnView)
            _vista = vista
        End Sub

        Public Sub AddRange(items As GridColumnSortInfo())
            For Each i In items
                MyBase.Add(i)
            Next
            _vista.AplicarSortInfo()
        End Sub

        Public Overloads Function Add(column As GridColumn, sortOrder As ColumnSortOrder) As GridColumnSortInfo
            Dim i As New GridColumnSortInfo(column, sortOrder)
            MyBase.Add(i)
            _vista.AplicarSortInfo()
            Return i
        End Function

    End Class

End Namespace
