' Part of the stand-in for DevExpress WinForms: DevExpress.XtraBars.Ribbon backstage view and "recent items" control.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraBars.Ribbon

    Public Enum BackstageViewPaintStyle
        [Default]
        Flat
        Skin
    End Enum

    Public Enum BackstageViewStyle
        [Default]
        Office2010
        Office2013
    End Enum

    ''' <summary>Images of a backstage or recent item in its states (design only).</summary>
    Public Class ImagenesPorEstado
        Public ReadOnly Property ItemNormal As New ImageOptions()
    End Class

    Public Class AparienciasPorEstado
        Public ReadOnly Property ItemNormal As New AppearanceObject()
    End Class

    Public Class BackstageViewItemEventArgs
        Inherits EventArgs
        Public Sub New(item As BackstageViewItemBase)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BackstageViewItemBase
    End Class

    Public Delegate Sub BackstageViewItemEventHandler(sender As Object, e As BackstageViewItemEventArgs)

    ''' <summary>An entry of the backstage view's menu.</summary>
    Public MustInherit Class BackstageViewItemBase
        Inherits Component
        Private _caption As String = ""
        Private _visible As Boolean = True
        Friend Vista As BackstageViewControl
        Public Property Name As String = ""
        Public Property Tag As Object
        ''' <summary>
        ''' SuperTip is only stored: nothing in this stub shows it, unlike DevExpress, which shows
        ''' the super tooltip when the item is hovered.
        ''' </summary>
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property ImageOptions As New ImagenesPorEstado()
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Vista?.ArmarMenu()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Vista?.ArmarMenu()
            End Set
        End Property
        ''' <summary>
        ''' Enabled is read only when the menu is rebuilt, and setting it does not rebuild the menu,
        ''' so an existing button keeps its old state until a caption, visibility, item or selection
        ''' change rebuilds it. In DevExpress the item follows Enabled at once.
        ''' </summary>
        Public Property Enabled As Boolean = True
    End Class

    Public Class BackstageViewButtonItem
        Inherits BackstageViewItemBase
        Public Event ItemClick As BackstageViewItemEventHandler
        Public Sub PerformClick()
            RaiseEvent ItemClick(Vista, New BackstageViewItemEventArgs(Me))
        End Sub
    End Class

    Public Class BackstageViewItemSeparator
        Inherits BackstageViewItemBase
    End Class

    ''' <summary>A menu entry that shows its ContentControl when selected.</summary>
    Public Class BackstageViewTabItem
        Inherits BackstageViewItemBase
        Public Event SelectedChanged As BackstageViewItemEventHandler
        Public Property ContentControl As BackstageViewClientControl
        Public Property Selected As Boolean
            Get
                Return Vista IsNot Nothing AndAlso Vista.SelectedTab Is Me
            End Get
            Set(value As Boolean)
                If Vista Is Nothing Then Return
                If value Then
                    Vista.SelectedTab = Me
                ElseIf Vista.SelectedTab Is Me Then
                    Vista.SelectedTab = Nothing
                End If
            End Set
        End Property
        Friend Sub OnSelectedChanged()
            RaiseEvent SelectedChanged(Vista, New BackstageViewItemEventArgs(Me))
        End Sub
    End Class

    Public Class BackstageViewItemCollection
        Inherits Collection(Of BackstageViewItemBase)
        Private ReadOnly _vista As BackstageViewControl
        Friend Sub New(vista As BackstageViewControl)
            _vista = vista
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BackstageViewItemBase)
            MyBase.InsertItem(index, item)
            item.Vista = _vista
            _vista.ArmarMenu()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _vista.ArmarMenu()
        End Sub
    End Class

    ''' <summary>The content shown for a backstage tab.</summary>
    Public Class BackstageViewClientControl
        Inherits Panel
    End Class

    ''' <summary>
    ''' The backstage view: hidden until the ribbon's application button opens it; then it covers the
    ''' form below the ribbon with a menu at the left (a back button, tabs, buttons) and the selected
    ''' tab's content at the right.
    ''' </summary>
    Public Class BackstageViewControl
        Inherits Control
        Implements ISupportInitialize, LookAndFeel.IConEnfasis

        Private ReadOnly _menu As New FlowLayoutPanel() With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True, .BackColor = SystemColors.ControlDark}
        Private _seleccionada As BackstageViewTabItem
        Private _inicializando As Integer

        Public Sub New()
            Items = New BackstageViewItemCollection(Me)
            Controls.Add(_menu)
            MyBase.Visible = False
        End Sub

        Public ReadOnly Property Items As BackstageViewItemCollection
        Public Property OwnerControl As RibbonControl
        ''' <summary>
        ''' PaintStyle, Style and VisibleInDesignTime are only stored. This stub builds the same
        ''' flat button menu whatever their values, unlike DevExpress, where PaintStyle and Style
        ''' choose how the backstage view is drawn.
        ''' </summary>
        Public Property PaintStyle As BackstageViewPaintStyle
        Public Property Style As BackstageViewStyle
        Public Property VisibleInDesignTime As Boolean

        Public Event SelectedTabChanged As BackstageViewItemEventHandler

        Public Property SelectedTab As BackstageViewTabItem
            Get
                Return _seleccionada
            End Get
            Set(value As BackstageViewTabItem)
                If value Is _seleccionada Then Return
                Dim anterior = _seleccionada
                _seleccionada = value
                ArmarMenu()
                PerformLayout()
                anterior?.OnSelectedChanged()
                value?.OnSelectedChanged()
                RaiseEvent SelectedTabChanged(Me, New BackstageViewItemEventArgs(value))
            End Set
        End Property

        ''' <summary>Index in Items of the selected tab.</summary>
        Public Property SelectedTabIndex As Integer
            Get
                Return If(_seleccionada Is Nothing, -1, Items.IndexOf(_seleccionada))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Items.Count AndAlso TypeOf Items(value) Is BackstageViewTabItem Then SelectedTab = DirectCast(Items(value), BackstageViewTabItem)
            End Set
        End Property

        ''' <summary>Covers the form under the ribbon.</summary>
        Public Sub Mostrar()
            Dock = DockStyle.Fill
            MyBase.Visible = True
            BringToFront()
            PerformLayout()
        End Sub

        Public Sub Ocultar()
            MyBase.Visible = False
        End Sub

        Friend Sub ArmarMenu()
            If _inicializando > 0 Then Return
            ' A hidden tab shows nothing: the first visible tab is the selected one.
            Dim primera = Items.OfType(Of BackstageViewTabItem)().FirstOrDefault(Function(t) t.Visible)
            If (_seleccionada Is Nothing OrElse Not _seleccionada.Visible) AndAlso primera IsNot _seleccionada Then
                SelectedTab = primera
                Return
            End If
            _menu.SuspendLayout()
            _menu.Controls.Clear()
            Dim volver As New Button() With {.Text = "←", .Width = 200, .Height = 30, .FlatStyle = FlatStyle.Flat}
            AddHandler volver.Click, Sub() Ocultar()
            _menu.Controls.Add(volver)
            For Each i In Items
                If Not i.Visible Then Continue For
                If TypeOf i Is BackstageViewItemSeparator Then
                    _menu.Controls.Add(New Label() With {.Height = 2, .Width = 200, .BorderStyle = BorderStyle.Fixed3D})
                    Continue For
                End If
                Dim item = i
                Dim b As New Button() With {.Text = i.Caption, .Width = 200, .Height = 32, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .Enabled = i.Enabled, .Name = i.Name}
                If i Is _seleccionada Then b.BackColor = SystemColors.Highlight : b.ForeColor = SystemColors.HighlightText
                AddHandler b.Click, Sub() Pulsar(item)
                _menu.Controls.Add(b)
            Next
            _menu.ResumeLayout()
        End Sub

        ''' <summary>The menu takes the skin's accent.</summary>
        Private Sub PintarEnfasis(enfasis As Color, texto As Color) Implements LookAndFeel.IConEnfasis.PintarEnfasis
            _menu.BackColor = enfasis
            _menu.ForeColor = texto
        End Sub

        Private Sub Pulsar(item As BackstageViewItemBase)
            Dim tab = TryCast(item, BackstageViewTabItem)
            If tab IsNot Nothing Then
                SelectedTab = tab
            Else
                TryCast(item, BackstageViewButtonItem)?.PerformClick()
            End If
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim ancho = 210
            _menu.Bounds = New Rectangle(0, 0, ancho, ClientSize.Height)
            Dim contenido = If(_seleccionada IsNot Nothing, _seleccionada.ContentControl, Nothing)
            For Each c As Control In Controls
                If c Is _menu Then Continue For
                If c Is contenido Then
                    c.Dock = DockStyle.None
                    c.Bounds = New Rectangle(ancho, 0, Math.Max(0, ClientSize.Width - ancho), ClientSize.Height)
                    c.Visible = True
                Else
                    c.Visible = False
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _inicializando += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _inicializando > 0 Then _inicializando -= 1
            ArmarMenu()
            PerformLayout()
        End Sub
    End Class

    ' ---- Recent items control -------------------------------------------------------------

    Public Class RecentItemEventArgs
        Inherits EventArgs
        Public Sub New(item As RecentItemBase)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As RecentItemBase
    End Class

    Public Delegate Sub RecentItemEventHandler(sender As Object, e As RecentItemEventArgs)

    ''' <summary>An entry of a recent-items panel.</summary>
    Public MustInherit Class RecentItemBase
        Inherits Component
        Private _caption As String = ""
        Private _visible As Boolean = True
        Friend Panel As RecentStackPanel
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Description As String
        Public ReadOnly Property ImageOptions As New ImagenesPorEstado()
        Public ReadOnly Property Appearances As New AparienciasPorEstado()
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Panel?.Cambio()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Panel?.Cambio()
            End Set
        End Property

        ''' <summary>The control showing this entry, and its height (0 = fill the rest).</summary>
        Friend MustOverride Function CrearVista(control As RecentItemControl, ByRef alto As Integer) As Control
    End Class

    ''' <summary>A clickable entry (caption and description).</summary>
    Public Class RecentPinItem
        Inherits RecentItemBase
        Public Event ItemClick As RecentItemEventHandler
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New RecentItemEventArgs(Me))
        End Sub
        ''' <summary>
        ''' The caption and description share one flat button, and no pin glyph is shown. DevExpress
        ''' pin items have a pin button that toggles their pinned state.
        ''' </summary>
        Friend Overrides Function CrearVista(control As RecentItemControl, ByRef alto As Integer) As Control
            Dim texto = Caption & If(String.IsNullOrEmpty(Description), "", Environment.NewLine & Description)
            alto = If(String.IsNullOrEmpty(Description), 32, 48)
            Dim b As New Button() With {.Text = texto, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .Name = Name}
            AddHandler b.Click, Sub() PerformClick()
            Return b
        End Function
    End Class

    Public Class RecentLabelItem
        Inherits RecentItemBase
        Friend Overrides Function CrearVista(control As RecentItemControl, ByRef alto As Integer) As Control
            alto = 28
            Dim l As New Label() With {.Text = Caption, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font(Windows.Forms.Control.DefaultFont, FontStyle.Bold)}
            If Appearances.ItemNormal.Options.UseForeColor Then l.ForeColor = Appearances.ItemNormal.ForeColor
            Return l
        End Function
    End Class

    Public Class RecentSeparatorItem
        Inherits RecentItemBase
        Friend Overrides Function CrearVista(control As RecentItemControl, ByRef alto As Integer) As Control
            alto = 8
            Return New Label() With {.BorderStyle = BorderStyle.Fixed3D, .AutoSize = False, .Height = 2}
        End Function
    End Class

    ''' <summary>A tab entry: selecting it shows its TabPanel in the content area.</summary>
    Public Class RecentTabItem
        Inherits RecentItemBase
        Public Property TabPanel As RecentStackPanel
        Friend Overrides Function CrearVista(control As RecentItemControl, ByRef alto As Integer) As Control
            alto = 32
            Dim b As New Button() With {.Text = Caption, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .Name = Name}
            If control.SelectedTab Is Me Then b.BackColor = SystemColors.Highlight : b.ForeColor = SystemColors.HighlightText
            AddHandler b.Click, Sub() control.SelectedTab = Me
            Return b
        End Function
    End Class

    ''' <summary>Shows a RecentControlItemControlContainer (with its controls) among the entries.</summary>
    Public Class RecentControlContainerItem
        Inherits RecentItemBase
        Public Property ControlContainer As RecentControlItemControlContainer
        Public Property ClientHeight As Integer = 100
        Public Property FillSpace As Boolean
        Friend Overrides Function CrearVista(control As RecentItemControl, ByRef alto As Integer) As Control
            alto = If(FillSpace, 0, ClientHeight)
            Return ControlContainer
        End Function
    End Class

    Public Class RecentControlItemControlContainer
        Inherits Panel
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class RecentItemCollection
        Inherits Collection(Of RecentItemBase)
        Private ReadOnly _panel As RecentStackPanel
        Friend Sub New(panel As RecentStackPanel)
            _panel = panel
        End Sub
        Public Sub AddRange(items As RecentItemBase())
            For Each i In items
                Add(i)
            Next
        End Sub
        ''' <summary>
        ''' Only insertion rebuilds the control in this stub. RemoveItem and SetItem are not
        ''' overridden, so removing or replacing an entry leaves the shown entries as they were
        ''' until another change rebuilds them, and a replacing item's Panel is not set. DevExpress
        ''' updates the control on every change of the collection.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As RecentItemBase)
            MyBase.InsertItem(index, item)
            item.Panel = _panel
            _panel.Cambio()
        End Sub
    End Class

    ''' <summary>A column of entries.</summary>
    Public Class RecentStackPanel
        Inherits Component
        Friend Control As RecentItemControl
        Public Sub New()
            Items = New RecentItemCollection(Me)
        End Sub
        Public ReadOnly Property Items As RecentItemCollection
        Public Property Name As String = ""
        Public Property Caption As String = ""
        ''' <summary>
        ''' PanelPadding and Appearance are only stored. PanelApilado always uses a fixed 4-pixel
        ''' margin and gap, and the panel's appearance is never applied, unlike DevExpress, where
        ''' both shape how the panel is drawn.
        ''' </summary>
        Public Property PanelPadding As Padding
        Public Property ShowCaption As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject()
        ''' <summary>
        ''' Setting SelectedItem does not call Cambio, so nothing is redrawn and no entry is
        ''' highlighted. It is read only by PanelContenido, and only when no tab is selected through
        ''' SelectedTab. In DevExpress the selected item is shown as selected.
        ''' </summary>
        Public Property SelectedItem As RecentItemBase
        Friend Sub Cambio()
            Control?.Reconstruir()
        End Sub
    End Class

    ''' <summary>Lays out entries top-down at full width; one entry of height 0 takes the space left.</summary>
    Friend Class PanelApilado
        Inherits Panel
        Private ReadOnly _altos As New Dictionary(Of Control, Integer)()
        Public Sub New()
            AutoScroll = True
        End Sub
        Public Sub Agregar(c As Control, alto As Integer)
            _altos(c) = alto
            Controls.Add(c)
            c.Visible = True
        End Sub
        Public Sub Vaciar()
            For Each c In Controls.Cast(Of Control)().ToList()
                Controls.Remove(c)
            Next
            _altos.Clear()
        End Sub
        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim fijos = _altos.Values.Where(Function(a) a > 0).Sum() + 4 * _altos.Count
            Dim resto = Math.Max(120, ClientSize.Height - fijos)
            Dim y = 4
            For Each c As Control In Controls
                Dim alto As Integer
                If Not _altos.TryGetValue(c, alto) Then Continue For
                If alto <= 0 Then alto = resto
                c.Dock = DockStyle.None
                c.Bounds = New Rectangle(4, y + AutoScrollPosition.Y, Math.Max(0, ClientSize.Width - 8), alto)
                y += alto + 4
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Entries of MainPanel at the left; at the right the selected tab's panel (or DefaultContentPanel).
    ''' </summary>
    Public Class RecentItemControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _titulo As New Label() With {.Dock = DockStyle.Top, .Height = 36, .Font = New Font(Control.DefaultFont.FontFamily, 14), .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly _izquierda As New PanelApilado()
        Private ReadOnly _derecha As New PanelApilado()
        Private _main As RecentStackPanel
        Private _default As RecentStackPanel
        Private _tab As RecentTabItem
        Private _inicializando As Integer

        Public Event SelectedTabChanged As RecentItemEventHandler

        Public Sub New()
            Controls.Add(_izquierda)
            Controls.Add(_derecha)
            Controls.Add(_titulo)
        End Sub

        ''' <summary>
        ''' BorderStyle and ShowSplitter are only stored: this stub draws no border and has no
        ''' draggable splitter, unlike DevExpress. SplitterPosition only sets the left column's
        ''' width, and only while the right panel has entries. It is kept at least 100 and leaves at
        ''' least 100 for the right side. For example, with a width of 500 and a position of 300 the
        ''' left column is 300 wide, but with a width of 350 it is min(300, 250) = 250.
        ''' </summary>
        Public Property BorderStyle As BorderStyles
        Public Property ShowSplitter As Boolean = True
        Public Property SplitterPosition As Integer = 300

        Public Property Title As String
            Get
                Return _titulo.Text
            End Get
            Set(value As String)
                _titulo.Text = value
            End Set
        End Property

        Public Property MainPanel As RecentStackPanel
            Get
                Return _main
            End Get
            Set(value As RecentStackPanel)
                _main = value
                If value IsNot Nothing Then value.Control = Me
                Reconstruir()
            End Set
        End Property

        Public Property DefaultContentPanel As RecentStackPanel
            Get
                Return _default
            End Get
            Set(value As RecentStackPanel)
                _default = value
                If value IsNot Nothing Then value.Control = Me
                Reconstruir()
            End Set
        End Property

        Public Property SelectedTab As RecentTabItem
            Get
                Return _tab
            End Get
            Set(value As RecentTabItem)
                If value Is _tab Then Return
                _tab = value
                If value?.TabPanel IsNot Nothing Then value.TabPanel.Control = Me
                Reconstruir()
                RaiseEvent SelectedTabChanged(Me, New RecentItemEventArgs(value))
            End Set
        End Property

        ''' <summary>The panel shown at the right.</summary>
        Private Function PanelContenido() As RecentStackPanel
            Dim tab = If(_tab, TryCast(_main?.SelectedItem, RecentTabItem))
            If tab?.TabPanel IsNot Nothing Then Return tab.TabPanel
            Return _default
        End Function

        Friend Sub Reconstruir()
            If _inicializando > 0 Then Return
            SuspendLayout()
            Llenar(_izquierda, _main)
            Dim contenido = PanelContenido()
            If contenido IsNot Nothing Then contenido.Control = Me
            Llenar(_derecha, If(contenido Is _main, Nothing, contenido))
            ResumeLayout()
            PerformLayout()
        End Sub

        Private Sub Llenar(destino As PanelApilado, panel As RecentStackPanel)
            destino.Vaciar()
            If panel Is Nothing Then Return
            If panel.ShowCaption AndAlso Not String.IsNullOrEmpty(panel.Caption) Then
                destino.Agregar(New Label() With {.Text = panel.Caption, .Font = New Font(Control.DefaultFont, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleLeft}, 28)
            End If
            For Each i In panel.Items
                If Not i.Visible Then Continue For
                Dim alto As Integer
                Dim c = i.CrearVista(Me, alto)
                If c IsNot Nothing Then destino.Agregar(c, alto)
            Next
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim arriba = If(String.IsNullOrEmpty(_titulo.Text), 0, _titulo.Height)
            _titulo.Visible = arriba > 0
            Dim alto = Math.Max(0, ClientSize.Height - arriba)
            Dim conDerecha = _derecha.Controls.Count > 0
            Dim ancho = If(conDerecha, Math.Min(Math.Max(SplitterPosition, 100), Math.Max(100, ClientSize.Width - 100)), ClientSize.Width)
            _izquierda.Bounds = New Rectangle(0, arriba, ancho, alto)
            _derecha.Bounds = New Rectangle(ancho, arriba, Math.Max(0, ClientSize.Width - ancho), alto)
            _derecha.Visible = conDerecha
            ' Controls the designer put here directly are shown only through an entry.
            For Each c As Control In Controls
                If c IsNot _titulo AndAlso c IsNot _izquierda AndAlso c IsNot _derecha Then c.Visible = False
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _inicializando += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _inicializando > 0 Then _inicializando -= 1
            Reconstruir()
        End Sub
    End Class

End Namespace
