' Part of the stand-in for DevExpress XtraGrid: banded views, whose columns sit under band headers.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn
        Friend _banda As GridBand
        ''' <summary>
        ''' OwnerBand is read-only in this stub, unlike DevExpress, where it can be set. A column
        ''' changes band only by being added to another band's Columns, whose InsertItem first
        ''' removes it from the old band.
        ''' </summary>
        Public ReadOnly Property OwnerBand As GridBand
            Get
                Return _banda
            End Get
        End Property
    End Class

    Public Class GridBandColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of BandedGridColumn)
        Private ReadOnly _banda As GridBand
        Friend Sub New(banda As GridBand)
            _banda = banda
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BandedGridColumn)
            If item._banda IsNot Nothing AndAlso item._banda IsNot _banda Then item._banda.Columns.Remove(item)
            item._banda = _banda
            MyBase.InsertItem(index, item)
            item.Cambio()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index)._banda = Nothing
            MyBase.RemoveItem(index)
        End Sub
        Public Sub AddRange(columns As BandedGridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
    End Class

    Public Class GridBand
        Private _caption As String = ""
        Private _visible As Boolean = True
        Public Sub New()
            Columns = New GridBandColumnCollection(Me)
            Children = New GridBandCollection(Nothing, Me)
        End Sub
        Friend _vista As BandedGridView
        Public Property Name As String = ""
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer = 20
        Public Property VisibleIndex As Integer = -1
        Public Property Fixed As Integer
        Public Property Tag As Object
        Public Property ParentBand As GridBand
        Public ReadOnly Property Columns As GridBandColumnCollection
        Public ReadOnly Property Children As GridBandCollection
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public ReadOnly Property OptionsBand As New OptionsBand()
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                _vista?.CambioColumnas()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                _vista?.CambioColumnas()
            End Set
        End Property
        Public ReadOnly Property View As BandedGridView
            Get
                Return _vista
            End Get
        End Property
    End Class

    Public Class OptionsBand
        Public Property AllowSize As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property ShowCaption As Boolean = True
        Public Property FixedWidth As Boolean
    End Class

    Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)
        Private ReadOnly _vista As BandedGridView
        Private ReadOnly _padre As GridBand
        Friend Sub New(vista As BandedGridView, padre As GridBand)
            _vista = vista
            _padre = padre
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridBand)
            item.ParentBand = _padre
            MyBase.InsertItem(index, item)
            Dim v = If(_vista, _padre?._vista)
            If v IsNot Nothing Then v.AsignarVista(item)
        End Sub
        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
        Public Overloads Function Add(caption As String) As GridBand
            Dim b As New GridBand With {.Caption = caption}
            Add(b)
            Return b
        End Function
    End Class

    ''' <summary>A grid view whose columns are shown band by band, the band caption over each column header.</summary>
    Public Class BandedGridView
        Inherits GridView

        Public Sub New()
            Bands = New GridBandCollection(Me, Nothing)
        End Sub

        Public ReadOnly Property Bands As GridBandCollection
        Public Property BandPanelRowHeight As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property FixedLineWidth As Integer = 2

        Friend Sub AsignarVista(b As GridBand)
            b._vista = Me
            For Each hija In b.Children
                AsignarVista(hija)
            Next
            CambioColumnas()
        End Sub

        Friend Overrides Function CrearColumna() As GridColumn
            Return New BandedGridColumn()
        End Function

        Private Sub AgregarBandas(lista As IEnumerable(Of GridBand), salida As List(Of GridColumn))
            Dim orden = lista.Where(Function(b) b.Visible).Select(Function(b, i) New With {.Banda = b, .Pos = i}).
                OrderBy(Function(x) If(x.Banda.VisibleIndex < 0, Integer.MaxValue, x.Banda.VisibleIndex)).ThenBy(Function(x) x.Pos)
            For Each x In orden
                For Each c In x.Banda.Columns
                    If c.View Is Me AndAlso c.Visible AndAlso c.GroupIndex < 0 Then salida.Add(c)
                Next
                AgregarBandas(x.Banda.Children, salida)
            Next
        End Sub

        ''' <summary>Columns in band order; with no bands, the plain grid order.</summary>
        Friend Overrides Function ColumnasMostradas() As List(Of GridColumn)
            If Bands.Count = 0 Then Return MyBase.ColumnasMostradas()
            Dim salida As New List(Of GridColumn)
            AgregarBandas(Bands, salida)
            Return salida
        End Function

        Friend Overrides Function MostrarBandas() As Boolean
            Return OptionsView.ShowBands AndAlso Bands.Count > 0
        End Function

        ''' <summary>The caption of the column's band, after its parent bands' ("" for none).</summary>
        Friend Overrides Function TextoBanda(c As GridColumn) As String
            Dim ruta As New List(Of String)
            Dim b = TryCast(c, BandedGridColumn)?.OwnerBand
            While b IsNot Nothing
                If b.Caption <> "" Then ruta.Insert(0, b.Caption)
                b = b.ParentBand
            End While
            Return String.Join(" / ", ruta)
        End Function
    End Class

    ''' <summary>
    ''' This class adds nothing to BandedGridView, so columns are laid out band by band in a single
    ''' header row. DevExpress's advanced banded view can also place columns on several rows within
    ''' a band.
    ''' </summary>
    Public Class AdvBandedGridView
        Inherits BandedGridView
    End Class

End Namespace
