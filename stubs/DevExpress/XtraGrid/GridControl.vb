' Part of the stand-in for DevExpress XtraGrid: the grid control, its level tree and view collections.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Class GridLevelNode
        Public Sub New()
            Nodes = New GridLevelNodeCollection(Me)
        End Sub
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public Property Parent As GridLevelNode
        Public ReadOnly Property Nodes As GridLevelNodeCollection
    End Class

    Public Class GridLevelTree
        Inherits GridLevelNode
    End Class

    Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)
        Private ReadOnly _padre As GridLevelNode
        Friend Sub New(padre As GridLevelNode)
            _padre = padre
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridLevelNode)
            item.Parent = _padre
            MyBase.InsertItem(index, item)
        End Sub
        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
        Public Overloads Function Add(relationName As String, template As BaseView) As GridLevelNode
            Dim n As New GridLevelNode With {.RelationName = relationName, .LevelTemplate = template}
            Add(n)
            Return n
        End Function
    End Class

    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)
        Private ReadOnly _grid As GridControl
        Friend Sub New(grid As GridControl)
            _grid = grid
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseView)
            If item IsNot Nothing Then item._grid = _grid
            MyBase.InsertItem(index, item)
        End Sub
        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    Public Class GridEmbeddedNavigator
        Public Property Margin As Padding
        Public Property Visible As Boolean
    End Class

    ''' <summary>
    ''' The grid: shows its MainView over DataSource/DataMember in a table, and the detail level of an
    ''' expanded master row (LevelTree) in a second table below it.
    ''' </summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize, DevExpress.XtraEditors.IClienteBusqueda

        Public Const InvalidRowHandle As Integer = Integer.MinValue

        ''' <summary>
        ''' The main view and the open detail view each get their own PanelVista table, with the
        ''' detail docked below a splitter. XtraGrid instead draws a detail view inline, under its
        ''' expanded master row.
        ''' </summary>
        Friend ReadOnly _principal As PanelVista
        Friend ReadOnly _detalle As PanelVista
        Private ReadOnly _divisor As Splitter
        Private _iniciando As Integer
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private ReadOnly _plantillas As New Dictionary(Of String, GridView)
        ''' <summary>
        ''' In this stub only one master row can be open at a time, and only a row of the main view
        ''' (EsMaestro requires it), so detail views never have details of their own. XtraGrid can
        ''' keep several master rows expanded, unless OptionsDetail.AllowOnlyOneMasterRowExpanded is
        ''' set, and it can nest levels.
        ''' </summary>
        Private _maestro As GridView
        Private _filaMaestra As Integer = InvalidRowHandle
        Private _relacionMaestra As Integer = -1
        Private _vistaDetalle As GridView

        Public Sub New()
            ViewCollection = New ViewRepositoryCollection(Me)
            _principal = New PanelVista(Me) With {.Dock = DockStyle.Fill}
            _divisor = New Splitter With {.Dock = DockStyle.Bottom, .Visible = False, .Height = 4}
            _detalle = New PanelVista(Me) With {.Dock = DockStyle.Bottom, .Visible = False, .Height = 180}
            Controls.Add(_principal)
            Controls.Add(_divisor)
            Controls.Add(_detalle)
            Size = New Size(400, 200)
        End Sub

        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
        Public ReadOnly Property LevelTree As New GridLevelTree()
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property EmbeddedNavigator As New GridEmbeddedNavigator()
        Public Property MenuManager As Object
        Public Property ShowOnlyPredefinedDetails As Boolean

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Enlazar()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Enlazar()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If value Is _mainView Then Return
                _mainView = value
                If value IsNot Nothing Then
                    value._grid = Me
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                End If
                Enlazar()
            End Set
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return _mainView
            End Get
        End Property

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
            If _iniciando = 0 Then Enlazar()
        End Sub

        ''' <summary>Binds the main view to the data source and shows it.</summary>
        Private Sub Enlazar()
            If _iniciando > 0 Then Return
            OcultarDetalle()
            Dim vista = TryCast(_mainView, ColumnView)
            If vista Is Nothing Then Return
            vista.ParentView = Nothing
            vista.Enlazar(_dataSource, _dataMember)
            Dim gv = TryCast(vista, GridView)
            If gv IsNot Nothing Then gv.Conectar(_principal)
        End Sub

        ''' <summary>Reads the data source again and shows its current rows.</summary>
        Public Sub RefreshDataSource()
            Dim vista = TryCast(_mainView, ColumnView)
            If vista Is Nothing Then Return
            If vista.DataSource Is Nothing AndAlso _dataSource IsNot Nothing Then
                Enlazar()
            Else
                vista.ReleerOrigen()
            End If
            If _vistaDetalle IsNot Nothing Then _vistaDetalle.ReleerOrigen()
        End Sub

        Public Sub ForceInitialize()
            If _iniciando > 0 Then
                _iniciando = 0
                Enlazar()
            End If
            Dim gv = TryCast(_mainView, GridView)
            If gv IsNot Nothing Then gv.RefrescarAhora()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _iniciando = 0 AndAlso TypeOf _mainView Is ColumnView AndAlso DirectCast(_mainView, ColumnView).DataSource Is Nothing AndAlso _dataSource IsNot Nothing Then Enlazar()
        End Sub

        ''' <summary>Shows in the main view only the rows where some visible column contains the text (a search box's client).</summary>
        Public Sub ApplyFindFilter(text As String) Implements DevExpress.XtraEditors.IClienteBusqueda.AplicarBusqueda
            Dim vista = TryCast(_mainView, ColumnView)
            If vista IsNot Nothing Then vista.ApplyFindFilter(text)
        End Sub

        ' ------------------------------------------------------------ master-detail

        ''' <summary>The detail levels: the level nodes; without any (and not ShowOnlyPredefinedDetails), one per list field of the main view's rows.</summary>
        Private Function Niveles() As IList(Of GridLevelNode)
            Dim vista = TryCast(_mainView, ColumnView)
            If LevelTree.Nodes.Count > 0 OrElse ShowOnlyPredefinedDetails OrElse vista Is Nothing Then Return LevelTree.Nodes
            Return vista.CamposLista().Select(Function(campo) New GridLevelNode With {.RelationName = campo}).ToList()
        End Function

        Friend Function EsMaestro(vista As GridView) As Boolean
            Return vista Is _mainView AndAlso Niveles().Count > 0
        End Function

        ''' <summary>Shows the first detail level that the master row has, under the main table.</summary>
        Friend Function MostrarDetalle(maestro As GridView, rowHandle As Integer) As Boolean
            If Not EsMaestro(maestro) Then Return False
            Dim niveles = Me.Niveles()
            For i As Integer = 0 To niveles.Count - 1
                Dim nodo = niveles(i)
                Dim lista = maestro.ListaHija(rowHandle, nodo.RelationName)
                If lista Is Nothing Then Continue For
                If lista.Count = 0 AndAlso Not maestro.OptionsDetail.AllowExpandEmptyDetails Then Return False
                Dim plantilla = TryCast(nodo.LevelTemplate, GridView)
                If plantilla Is Nothing AndAlso Not _plantillas.TryGetValue(nodo.RelationName, plantilla) Then
                    plantilla = New GridView()
                    _plantillas(nodo.RelationName) = plantilla
                End If
                plantilla._grid = Me
                plantilla.ParentView = maestro
                plantilla.EnlazarLista(lista, Nothing, Nothing)
                _maestro = maestro
                _filaMaestra = rowHandle
                _relacionMaestra = i
                _vistaDetalle = plantilla
                ' Right under the master rows when they leave room, else in the lower part.
                _detalle.Height = Math.Max(Height - _principal.AltoContenido() - _divisor.Height, Math.Max(80, Math.Min(If(maestro.DetailHeight > 0, maestro.DetailHeight, 180), Height \ 2)))
                _detalle.Visible = True
                _divisor.Visible = True
                plantilla.Conectar(_detalle)
                Return True
            Next
            Return False
        End Function

        Friend Sub OcultarDetalle()
            If _vistaDetalle IsNot Nothing Then _vistaDetalle.Desconectar()
            _vistaDetalle = Nothing
            _maestro = Nothing
            _filaMaestra = InvalidRowHandle
            _relacionMaestra = -1
            _detalle.Visible = False
            _divisor.Visible = False
        End Sub

        Friend Function FilaMaestraExpandida(maestro As GridView) As Integer
            Return If(maestro Is _maestro, _filaMaestra, InvalidRowHandle)
        End Function

        Friend Function VistaDetalle(maestro As GridView, rowHandle As Integer, relationIndex As Integer) As BaseView
            If maestro Is _maestro AndAlso rowHandle = _filaMaestra AndAlso relationIndex = _relacionMaestra Then Return _vistaDetalle
            Return Nothing
        End Function

        ' ------------------------------------------------------------ events of the inner tables

        Friend Sub ElevarClick(e As EventArgs)
            OnClick(e)
        End Sub
        Friend Sub ElevarDoubleClick(e As EventArgs)
            OnDoubleClick(e)
        End Sub
        Friend Sub ElevarKeyDown(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub
        Friend Sub ElevarKeyUp(e As KeyEventArgs)
            OnKeyUp(e)
        End Sub
        Friend Sub ElevarKeyPress(e As KeyPressEventArgs)
            OnKeyPress(e)
        End Sub
        Friend Sub ElevarMouseDown(e As MouseEventArgs)
            OnMouseDown(e)
        End Sub
        Friend Sub ElevarMouseUp(e As MouseEventArgs)
            OnMouseUp(e)
        End Sub

        ' ------------------------------------------------------------ printing

        Public Sub ShowRibbonPrintPreview()
            ShowPrintPreview()
        End Sub

        ''' <summary>Previews a plain print of the main view: the shown columns and rows.</summary>
        Public Sub ShowPrintPreview()
            Using doc = CrearDocumento(), dlg As New PrintPreviewDialog()
                dlg.Document = doc
                dlg.ShowDialog(FindForm())
            End Using
        End Sub

        Public Sub Print()
            Using doc = CrearDocumento()
                doc.Print()
            End Using
        End Sub

        ''' <summary>
        ''' The document prints only column captions, display texts and group texts, in Arial 8,
        ''' with widths scaled to the margins. It has no footer summaries, cell appearances or
        ''' detail views, unlike the XtraGrid printout.
        ''' </summary>
        Private Function CrearDocumento() As PrintDocument
            Dim doc As New PrintDocument()
            Dim vista = TryCast(_mainView, GridView)
            Dim fila As Integer = 0
            AddHandler doc.BeginPrint, Sub() fila = 0
            AddHandler doc.PrintPage,
                Sub(s, e)
                    If vista Is Nothing Then Return
                    Dim columnas = vista.ColumnasMostradas()
                    Dim total As Integer = Math.Max(1, columnas.Sum(Function(c) c.Width))
                    Dim area = e.MarginBounds
                    Dim y As Single = area.Top
                    Using fuente As New Font("Arial", 8), negrita As New Font("Arial", 8, FontStyle.Bold)
                        Dim alto As Single = fuente.GetHeight(e.Graphics) + 4
                        If fila = 0 AndAlso vista.ViewCaption <> "" Then
                            e.Graphics.DrawString(vista.ViewCaption, negrita, Brushes.Black, area.Left, y)
                            y += alto
                        End If
                        Dim x As Single = area.Left
                        For Each c In columnas
                            Dim ancho As Single = CSng(area.Width * c.Width / total)
                            e.Graphics.DrawString(c.GetCaption(), negrita, Brushes.Black, New RectangleF(x, y, ancho, alto))
                            x += ancho
                        Next
                        y += alto
                        While fila < vista.RowCount AndAlso y + alto <= area.Bottom
                            Dim h = vista.GetVisibleRowHandle(fila)
                            x = area.Left
                            If h < 0 Then
                                e.Graphics.DrawString(vista.TextoGrupo(vista.GrupoDe(h)), negrita, Brushes.Black, x, y)
                            Else
                                For Each c In columnas
                                    Dim ancho As Single = CSng(area.Width * c.Width / total)
                                    e.Graphics.DrawString(vista.GetRowCellDisplayText(h, c), fuente, Brushes.Black, New RectangleF(x, y, ancho, alto))
                                    x += ancho
                                Next
                            End If
                            y += alto
                            fila += 1
                        End While
                    End Using
                    e.HasMorePages = fila < vista.RowCount
                End Sub
            Return doc
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each p In _plantillas.Values
                    p.Dispose()
                Next
                _plantillas.Clear()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
