' Part of the stand-in for DevExpress WinForms: DevExpress.XtraBars.Ribbon (ribbon form, ribbon with pages/groups shown as tool strips, status bar).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
        Office2019
        TabletOffice
        OfficeUniversal
        MacOffice
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Above
        Below
        Hidden
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
        Hide
        ShowOnMultiplePages
    End Enum

    Public Class RibbonPageChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(page As RibbonPage)
            Me.Page = page
        End Sub
        Public ReadOnly Property Page As RibbonPage
    End Class

    Public Delegate Sub RibbonPageChangingEventHandler(sender As Object, e As RibbonPageChangingEventArgs)

    Public Class RibbonStatusBarMergeEventArgs
        Inherits EventArgs
        Public Sub New(mergedChild As RibbonStatusBar)
            Me.MergedChild = mergedChild
        End Sub
        Public ReadOnly Property MergedChild As RibbonStatusBar
    End Class

    Public Delegate Sub RibbonStatusBarMergeEventHandler(sender As Object, e As RibbonStatusBarMergeEventArgs)

    Public Class RibbonOptionsTouch
        Public Property TouchUI As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class RibbonEmptyAreaImageOptions
        Public Property ImagePadding As Padding
        Public Property Image As Image
    End Class

    ''' <summary>A group of links on a page.</summary>
    Public Class RibbonPageGroup
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Friend Pagina As RibbonPage
        Public Sub New()
            AddHandler ItemLinks.Cambio, Sub() Pagina?.Cambio()
        End Sub
        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub
        Public Property Name As String = ""
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Pagina?.Cambio()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Pagina?.Cambio()
            End Set
        End Property
    End Class

    Public Class RibbonPageGroupCollection
        Inherits Collection(Of RibbonPageGroup)
        Private ReadOnly _pagina As RibbonPage
        Friend Sub New(pagina As RibbonPage)
            _pagina = pagina
        End Sub
        Public Sub AddRange(grupos As RibbonPageGroup())
            For Each g In grupos
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            MyBase.InsertItem(index, item)
            item.Pagina = _pagina
            _pagina.Cambio()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _pagina.Cambio()
        End Sub
    End Class

    ''' <summary>A page (tab) of the ribbon.</summary>
    Public Class RibbonPage
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Friend Ribbon As RibbonControl
        Friend Categoria As RibbonPageCategory

        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub
        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub

        Public Property Name As String = ""
        Public ReadOnly Property Groups As RibbonPageGroupCollection

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Cambio()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Cambio()
            End Set
        End Property

        ''' <summary>Whether the page's tab is shown (its own and its category's visibility).</summary>
        Friend ReadOnly Property Mostrada As Boolean
            Get
                Return _visible AndAlso (Categoria Is Nothing OrElse Categoria.Visible)
            End Get
        End Property

        Friend Sub Cambio()
            Dim r = If(Ribbon, Categoria?.Ribbon)
            r?.Reconstruir()
        End Sub
    End Class

    Public Class RibbonPageCollection
        Inherits Collection(Of RibbonPage)
        Private ReadOnly _ribbon As RibbonControl
        Private ReadOnly _categoria As RibbonPageCategory
        Friend Sub New(ribbon As RibbonControl, categoria As RibbonPageCategory)
            _ribbon = ribbon
            _categoria = categoria
        End Sub
        Public Sub AddRange(paginas As RibbonPage())
            For Each p In paginas
                Add(p)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(nombre As String) As RibbonPage
            Get
                Return Me.FirstOrDefault(Function(p) p.Name = nombre OrElse p.Text = nombre)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            MyBase.InsertItem(index, item)
            If _ribbon IsNot Nothing Then item.Ribbon = _ribbon
            If _categoria IsNot Nothing Then item.Categoria = _categoria
            item.Cambio()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index)
            p.Cambio()
        End Sub
    End Class

    ''' <summary>A set of pages shown or hidden together.</summary>
    Public Class RibbonPageCategory
        Inherits Component
        Private _visible As Boolean = True
        Private _text As String = ""
        Friend Ribbon As RibbonControl
        Public Sub New()
            Pages = New RibbonPageCollection(Nothing, Me)
        End Sub
        Public Property Name As String = ""
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Ribbon?.Reconstruir()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Ribbon?.Reconstruir()
            End Set
        End Property
    End Class

    Public Class RibbonPageCategoryCollection
        Inherits Collection(Of RibbonPageCategory)
        Private ReadOnly _ribbon As RibbonControl
        Friend Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub
        Public Sub AddRange(categorias As RibbonPageCategory())
            For Each c In categorias
                Add(c)
            Next
        End Sub
        ''' <summary>
        ''' Unlike DevExpress, only adding a category refreshes the tabs here. Removing one does not
        ''' rebuild the ribbon until some other change does.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageCategory)
            MyBase.InsertItem(index, item)
            item.Ribbon = _ribbon
            _ribbon.Reconstruir()
        End Sub
    End Class

    ''' <summary>The ribbon's own expand/collapse and search items: registered, never shown.</summary>
    Public Class RibbonExpandCollapseItem
        Inherits BarButtonItem
        Public Sub New()
            Visibility = BarItemVisibility.Never
        End Sub
    End Class

    Public Class RibbonSearchEditItem
        Inherits BarButtonItem
        Public Sub New()
            Visibility = BarItemVisibility.Never
        End Sub
    End Class

    ''' <summary>
    ''' The ribbon: a strip of page tabs (and the application button that opens the backstage view)
    ''' over a strip with the selected page's items, group after group.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize, LookAndFeel.IConEnfasis

        ''' <summary>
        ''' Page tabs and the selected page's items are plain WinForms tool strips in this stub, not
        ''' the drawn ribbon of DevExpress. So all visible groups of a page lie in one row, split by
        ''' separators, and no group caption is shown.
        ''' </summary>
        Private ReadOnly _pestanas As New ToolStrip() With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .AutoSize = False}
        Private ReadOnly _cuerpo As New ToolStrip() With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .AutoSize = False}
        Private _seleccionada As RibbonPage
        Private _inicializando As Integer
        Private _reconstruyendo As Boolean
        Private _reemplazando As Boolean

        Public Event SelectedPageChanging As RibbonPageChangingEventHandler
        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            Pages = New RibbonPageCollection(Me, Nothing)
            PageCategories = New RibbonPageCategoryCollection(Me)
            Items.Propietario = Me
            Dock = DockStyle.Top
            Controls.Add(_cuerpo)
            Controls.Add(_pestanas)
            AddHandler CaptionBarItemLinks.Cambio, Sub() Reconstruir()
            Height = 80
        End Sub

        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property PageCategories As RibbonPageCategoryCollection
        Public ReadOnly Property Items As New BarItemCollection()
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection()
        Public ReadOnly Property CaptionBarItemLinks As New BarItemLinkCollection()
        Public ReadOnly Property ExpandCollapseItem As New RibbonExpandCollapseItem()
        Public ReadOnly Property SearchEditItem As New RibbonSearchEditItem()
        Public ReadOnly Property OptionsTouch As New RibbonOptionsTouch()
        Public ReadOnly Property EmptyAreaImageOptions As New RibbonEmptyAreaImageOptions()
        Public Property StatusBar As RibbonStatusBar
        Public Property ApplicationButtonDropDownControl As Object
        Public Property MaxItemId As Integer
        Public Property OptionsMenuMinWidth As Integer
        ''' <summary>
        ''' RibbonStyle, ToolbarLocation, ShowPageHeadersMode and ShowPageHeadersInFormCaption are
        ''' only stored in this stub, and nothing here reads them. In DevExpress they change how the
        ''' ribbon and its page headers are drawn.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowApplicationButton As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowPageHeadersInFormCaption As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation

        ''' <summary>The page whose items are shown; a change can be cancelled in SelectedPageChanging.</summary>
        Public Property SelectedPage As RibbonPage
            Get
                Return _seleccionada
            End Get
            Set(value As RibbonPage)
                If value Is _seleccionada Then Return
                If _inicializando > 0 Then
                    ' Set by the designer: no change events yet.
                    _seleccionada = value
                    Return
                End If
                Dim e As New RibbonPageChangingEventArgs(value)
                RaiseEvent SelectedPageChanging(Me, e)
                If e.Cancel Then
                    Reconstruir()
                    Return
                End If
                _seleccionada = value
                OcultarBackstage()
                Reconstruir()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>All pages in tab order: the ribbon's own, then those of each category.</summary>
        Private Function TodasLasPaginas() As List(Of RibbonPage)
            Return Pages.Concat(PageCategories.SelectMany(Function(c) c.Pages)).ToList()
        End Function

        Public Sub HideApplicationButtonContentControl()
            OcultarBackstage()
        End Sub

        Public Sub ShowApplicationButtonContentControl()
            Dim b = TryCast(ApplicationButtonDropDownControl, BackstageViewControl)
            b?.Mostrar()
        End Sub

        Private Sub OcultarBackstage()
            Dim b = TryCast(ApplicationButtonDropDownControl, BackstageViewControl)
            b?.Ocultar()
        End Sub

        ''' <summary>Shows the tabs and the selected page again.</summary>
        Friend Sub Reconstruir()
            If _inicializando > 0 OrElse _reconstruyendo Then Return
            Dim paginas = TodasLasPaginas()
            If _seleccionada Is Nothing Then _seleccionada = paginas.FirstOrDefault(Function(p) p.Mostrada)
            If _seleccionada IsNot Nothing AndAlso Not (paginas.Contains(_seleccionada) AndAlso _seleccionada.Mostrada) Then
                ' The selected page was hidden or removed: the first page still shown takes its place.
                Dim otra = paginas.FirstOrDefault(Function(p) p.Mostrada)
                If otra IsNot Nothing AndAlso Not _reemplazando Then
                    _reemplazando = True
                    Try
                        SelectedPage = otra
                    Finally
                        _reemplazando = False
                    End Try
                    If _seleccionada Is otra Then Return
                End If
            End If
            _reconstruyendo = True
            Try
                _pestanas.SuspendLayout()
                _pestanas.Items.Clear()
                If ApplicationButtonDropDownControl IsNot Nothing AndAlso ShowApplicationButton <> DefaultBoolean.False Then
                    ' The application button's caption is fixed in this stub, whereas DevExpress
                    ' takes it from the ribbon's ApplicationButtonText property, which this stub
                    ' does not have.
                    Dim app As New ToolStripButton("Archivo") With {.Font = New Font(_pestanas.Font, FontStyle.Bold)}
                    AddHandler app.Click, Sub() ShowApplicationButtonContentControl()
                    _pestanas.Items.Add(app)
                End If
                For Each p In paginas
                    If Not p.Mostrada Then Continue For
                    Dim pagina = p
                    Dim titulo = If(p.Categoria IsNot Nothing AndAlso p.Categoria.Text <> "", p.Categoria.Text & ": ", "") & p.Text
                    Dim tab As New ToolStripButton(titulo) With {.Checked = p Is _seleccionada, .Name = p.Name}
                    AddHandler tab.Click, Sub() SelectedPage = pagina
                    _pestanas.Items.Add(tab)
                Next
                CaptionBarItemLinks.LlenarEn(_pestanas.Items)
                _pestanas.ResumeLayout()
                _cuerpo.SuspendLayout()
                _cuerpo.Items.Clear()
                If _seleccionada IsNot Nothing Then
                    For Each g In _seleccionada.Groups
                        If Not g.Visible Then Continue For
                        If _cuerpo.Items.Count > 0 Then _cuerpo.Items.Add(New ToolStripSeparator())
                        g.ItemLinks.LlenarEn(_cuerpo.Items)
                    Next
                End If
                _cuerpo.ResumeLayout()
                AjustarAlto()
            Finally
                _reconstruyendo = False
            End Try
        End Sub

        ''' <summary>As tall as its two strips (also after the form scales it).</summary>
        Private Sub AjustarAlto()
            Dim fila = TextRenderer.MeasureText("Ag", _cuerpo.Font).Height + 10
            If _pestanas.Height <> fila Then _pestanas.Height = fila
            If _cuerpo.Height <> fila Then _cuerpo.Height = fila
            If Height <> 2 * fila Then Height = 2 * fila
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            AjustarAlto()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Reconstruir()
        End Sub

        ''' <summary>The page tabs take the skin's accent.</summary>
        Private Sub PintarEnfasis(enfasis As Color, texto As Color) Implements LookAndFeel.IConEnfasis.PintarEnfasis
            _pestanas.BackColor = enfasis
            _pestanas.ForeColor = texto
        End Sub

        ''' <summary>True between the designer's BeginInit and EndInit.</summary>
        Friend ReadOnly Property Inicializando As Boolean
            Get
                Return _inicializando > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _inicializando += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _inicializando > 0 Then _inicializando -= 1
            Reconstruir()
        End Sub
    End Class

    ''' <summary>The status bar at the bottom of a ribbon form.</summary>
    Public Class RibbonStatusBar
        Inherits Control

        Private ReadOnly _tira As New StatusStrip() With {.Dock = DockStyle.Fill, .SizingGrip = False}
        Private _fusionada As RibbonStatusBar

        Public Event Merge As RibbonStatusBarMergeEventHandler

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 26
            Controls.Add(_tira)
            AddHandler ItemLinks.Cambio, Sub() Reconstruir()
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public Property Ribbon As RibbonControl

        ''' <summary>Shows a child form's status items after this bar's own.</summary>
        Public Sub MergeStatusBar(hijo As RibbonStatusBar)
            _fusionada = hijo
            Reconstruir()
        End Sub

        Friend Sub UnMergeStatusBar()
            Dim hijo = _fusionada
            _fusionada = Nothing
            Reconstruir()
            hijo?.Reconstruir()
        End Sub

        Friend ReadOnly Property MergedStatusBar As RibbonStatusBar
            Get
                Return _fusionada
            End Get
        End Property

        Friend Sub OnMerge(e As RibbonStatusBarMergeEventArgs)
            RaiseEvent Merge(Me, e)
        End Sub

        Friend Sub Reconstruir()
            _tira.Items.Clear()
            ItemLinks.LlenarEn(_tira.Items)
            If _fusionada IsNot Nothing Then
                _tira.Items.Add(New ToolStripSeparator())
                _fusionada.ItemLinks.LlenarEn(_tira.Items)
            End If
        End Sub
    End Class

    ''' <summary>An XtraForm with a ribbon on top and a status bar at the bottom; merges an active MDI child's status bar.</summary>
    Public Class RibbonForm
        Inherits XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar

        Protected Overrides Sub OnMdiChildActivate(e As EventArgs)
            MyBase.OnMdiChildActivate(e)
            If StatusBar Is Nothing Then Return
            If StatusBar.MergedStatusBar IsNot Nothing Then StatusBar.UnMergeStatusBar()
            Dim hijo = TryCast(ActiveMdiChild, RibbonForm)
            ' This stub only raises Merge. The child's status items appear only once a handler
            ' calls MergeStatusBar, and the child's ribbon is never merged. DevExpress merges both
            ' the MDI child's ribbon and its status bar into the parent form by itself.
            If hijo IsNot Nothing AndAlso hijo.StatusBar IsNot Nothing Then StatusBar.OnMerge(New RibbonStatusBarMergeEventArgs(hijo.StatusBar))
        End Sub
    End Class

End Namespace
