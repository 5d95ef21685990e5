' Part of the stand-in for DevExpress WinForms: DevExpress.XtraBars.Navigation (navigation frame, tab pane, tile bar).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Namespace DevExpress.XtraBars.Navigation

    Public Enum TileBarItemSize
        [Default]
        Medium
        Wide
        Large
    End Enum

    Public Class SelectedPageChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldPage As NavigationPageBase, page As NavigationPageBase)
            Me.OldPage = oldPage
            Me.Page = page
        End Sub
        Public ReadOnly Property OldPage As NavigationPageBase
        Public ReadOnly Property Page As NavigationPageBase
    End Class

    Public Delegate Sub SelectedPageChangingEventHandler(sender As Object, e As SelectedPageChangingEventArgs)

    Public Class SelectedPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(oldPage As NavigationPageBase, page As NavigationPageBase)
            Me.OldPage = oldPage
            Me.Page = page
        End Sub
        Public ReadOnly Property OldPage As NavigationPageBase
        Public ReadOnly Property Page As NavigationPageBase
    End Class

    Public Delegate Sub SelectedPageChangedEventHandler(sender As Object, e As SelectedPageChangedEventArgs)

    Public Class TransitionAnimationProperties
        ''' <summary>
        ''' FrameCount is only stored, and page changes in this stub happen at once with no
        ''' transition, unlike DevExpress, whose NavigationFrame animates the switch between pages.
        ''' </summary>
        Public Property FrameCount As Integer
    End Class

    ''' <summary>A page of a navigation frame or tab pane.</summary>
    Public Class NavigationPageBase
        Inherits Panel
        Private _caption As String = ""
        Friend Marco As MarcoPaginas
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Marco?.ArmarPestanas()
            End Set
        End Property
    End Class

    Public Class NavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class NavigationPageCollection
        Inherits Collection(Of NavigationPageBase)
        Private ReadOnly _marco As MarcoPaginas
        Friend Sub New(marco As MarcoPaginas)
            _marco = marco
        End Sub
        Public Sub AddRange(paginas As NavigationPageBase())
            For Each p In paginas
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As NavigationPageBase)
            MyBase.InsertItem(index, item)
            item.Marco = _marco
            _marco.PaginasCambiaron()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _marco.PaginasCambiaron()
        End Sub
    End Class

    ''' <summary>Shows one page at a time; a change of SelectedPage can be cancelled in SelectedPageChanging.</summary>
    Public MustInherit Class MarcoPaginas
        Inherits Control
        Implements ISupportInitialize

        Private _seleccionada As NavigationPageBase
        Private _inicializando As Integer

        Public Event SelectedPageChanging As SelectedPageChangingEventHandler
        Public Event SelectedPageChanged As SelectedPageChangedEventHandler

        Protected Sub New()
            Pages = New NavigationPageCollection(Me)
        End Sub

        Public ReadOnly Property Pages As NavigationPageCollection

        Public Property SelectedPage As NavigationPageBase
            Get
                Return _seleccionada
            End Get
            Set(value As NavigationPageBase)
                If value Is _seleccionada Then Return
                Dim anterior = _seleccionada
                If _inicializando = 0 AndAlso anterior IsNot Nothing Then
                    Dim e As New SelectedPageChangingEventArgs(anterior, value)
                    RaiseEvent SelectedPageChanging(Me, e)
                    If e.Cancel Then Return
                End If
                _seleccionada = value
                ArmarPestanas()
                PerformLayout()
                If _inicializando = 0 AndAlso anterior IsNot Nothing Then RaiseEvent SelectedPageChanged(Me, New SelectedPageChangedEventArgs(anterior, value))
            End Set
        End Property

        Friend Sub PaginasCambiaron()
            If _seleccionada Is Nothing AndAlso Pages.Count > 0 Then _seleccionada = Pages(0)
            ArmarPestanas()
            PerformLayout()
        End Sub

        ''' <summary>Shows the page headers, where the control has them.</summary>
        Friend Overridable Sub ArmarPestanas()
        End Sub

        ''' <summary>Space left for the page.</summary>
        Protected Overridable Function AreaPagina() As Rectangle
            Return ClientRectangle
        End Function

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            For Each p In Pages
                If p Is _seleccionada Then
                    p.Dock = DockStyle.None
                    p.Bounds = AreaPagina()
                    p.Visible = True
                Else
                    p.Visible = False
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _inicializando += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _inicializando > 0 Then _inicializando -= 1
            ArmarPestanas()
            PerformLayout()
        End Sub
    End Class

    Public Class NavigationFrame
        Inherits MarcoPaginas
        Public ReadOnly Property TransitionAnimationProperties As New TransitionAnimationProperties()
    End Class

    ''' <summary>Pages with a row of tab headers above them.</summary>
    Public Class TabPane
        Inherits MarcoPaginas
        Private ReadOnly _pestanas As New ToolStrip() With {.Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden}
        Public Sub New()
            Controls.Add(_pestanas)
        End Sub
        Public Property RegularSize As Size

        Friend Overrides Sub ArmarPestanas()
            _pestanas.Items.Clear()
            For Each p In Pages
                Dim pagina = p
                Dim b As New ToolStripButton(If(p.Caption = "", p.Name, p.Caption)) With {.Checked = p Is SelectedPage}
                AddHandler b.Click, Sub() SelectedPage = pagina
                _pestanas.Items.Add(b)
            Next
        End Sub

        Protected Overrides Function AreaPagina() As Rectangle
            Dim alto = _pestanas.PreferredSize.Height
            Return New Rectangle(0, alto, ClientSize.Width, Math.Max(0, ClientSize.Height - alto))
        End Function

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            _pestanas.Bounds = New Rectangle(0, 0, ClientSize.Width, _pestanas.PreferredSize.Height)
            MyBase.OnLayout(levent)
        End Sub
    End Class

    Public Class TileBarDropDownOptions
        Public Property BeakColor As Color = Color.Empty
    End Class

    ''' <summary>A tile of a tile bar.</summary>
    Public Class TileBarItem
        Inherits TileItem
        Public Property ItemSize As TileBarItemSize
        Public ReadOnly Property DropDownOptions As New TileBarDropDownOptions()
    End Class

    Public Class TileBarItemCollection
        Inherits Collection(Of TileBarItem)
        Friend Event Cambio As EventHandler
        ''' <summary>
        ''' Only insertion raises Cambio, so removing or clearing tiles leaves their buttons on the
        ''' bar until something else triggers a rebuild; in DevExpress, removing a tile takes it off
        ''' the bar.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As TileBarItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class TileBarGroup
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Items As New TileBarItemCollection()
    End Class

    Public Class TileBarGroupCollection
        Inherits Collection(Of TileBarGroup)
        Friend Event Cambio As EventHandler
        ''' <summary>
        ''' As with tiles, only adding a group triggers a rebuild here; removing a group leaves its
        ''' buttons shown, unlike DevExpress.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As TileBarGroup)
            MyBase.InsertItem(index, item)
            AddHandler item.Items.Cambio, Sub() RaiseEvent Cambio(Me, EventArgs.Empty)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A row of tiles (buttons); a click raises the tile's ItemClick.</summary>
    Public Class TileBar
        Inherits FlowLayoutPanel
        Public Sub New()
            WrapContents = False
            AutoScroll = True
            AddHandler Groups.Cambio, Sub() Armar()
        End Sub
        Public ReadOnly Property Groups As New TileBarGroupCollection()
        Public ReadOnly Property DropDownOptions As New TileBarDropDownOptions()
        Public Property MaxId As Integer
        Public Property ScrollMode As TileControlScrollMode
        Public Property ItemSize As Integer = 80

        Private Sub Armar()
            SuspendLayout()
            Controls.Clear()
            For Each g In Groups
                For Each i In g.Items
                    Dim tile = i
                    Dim b As New Button() With {.Height = ItemSize, .Width = If(i.ItemSize = TileBarItemSize.Wide OrElse i.ItemSize = TileBarItemSize.Large, ItemSize * 3, ItemSize * 3 \ 2), .Name = i.Name, .Text = i.TextoMostrado(), .Visible = i.Visible}
                    AddHandler b.Click, Sub() tile.PerformItemClick()
                    tile.Vista = b
                    Controls.Add(b)
                Next
            Next
            ResumeLayout()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A tile: its elements' texts are shown; a click raises ItemClick.</summary>
    Public Class TileItem
        Inherits ComponentModel.Component
        ''' <summary>The button showing this tile, once a tile bar shows it.</summary>
        Friend Vista As Button
        Public Event ItemClick As TileItemClickEventHandler
        Public Sub New()
            AddHandler Elements.Cambio, Sub()
                                            If Vista IsNot Nothing Then Vista.Text = TextoMostrado()
                                        End Sub
        End Sub
        Public Property Id As Integer
        Public Property Name As String = ""
        ''' <summary>
        ''' Text is copied into the button when the bar is built, and afterwards only an element
        ''' change refreshes it, so setting Text on a shown tile has no visible effect in this stub;
        ''' in DevExpress the tile repaints with the new text.
        ''' </summary>
        Public Property Text As String = ""
        ''' <summary>
        ''' Visible is read only when the bar builds its buttons, so hiding or showing a tile that
        ''' is already on the bar does nothing here, unlike DevExpress, which updates the bar.
        ''' </summary>
        Public Property Visible As Boolean = True
        Public ReadOnly Property Elements As New TileItemElementCollection()
        Public Sub PerformItemClick()
            RaiseEvent ItemClick(Me, New TileItemEventArgs(Me))
        End Sub
        Friend Function TextoMostrado() As String
            Dim textos = Elements.Select(Function(e) e.TextoPlano()).Where(Function(t) t <> "").ToList()
            If textos.Count = 0 Then Return Text
            Return String.Join(Environment.NewLine, textos)
        End Function
    End Class

End Namespace
