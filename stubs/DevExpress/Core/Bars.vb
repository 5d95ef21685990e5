' Part of the stand-in for DevExpress WinForms: DevExpress.XtraBars (bar items shown as tool-strip items, their links, popup menus).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarCheckStyles
        Standard
        Radio
        CheckBox
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItemImageOptions
        Inherits ImageOptions
    End Class

    ''' <summary>
    ''' A command of a ribbon, status bar or menu. Each link of the item shows as a tool-strip item;
    ''' Caption, Enabled and Visibility changes show on every link, and a click raises ItemClick.
    ''' </summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Friend ReadOnly Enlaces As New List(Of BarItemLink)()

        Public Event ItemClick As ItemClickEventHandler

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip
        Public Property Alignment As BarItemLinkAlignment
        Public Property Manager As Object
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Actualizar()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Actualizar()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                Actualizar()
            End Set
        End Property

        ''' <summary>The item's links (each shows as a tool-strip item: BarItemLink.Elemento).</summary>
        Public ReadOnly Property Links As IList(Of BarItemLink)
            Get
                Return Enlaces.AsReadOnly()
            End Get
        End Property

        Public Sub PerformClick()
            OnItemClick(Nothing)
        End Sub

        Protected Friend Overridable Sub OnItemClick(link As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub

        Friend ReadOnly Property Visible As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>The tool-strip item that shows one link of this item.</summary>
        Protected Friend Overridable Function CrearElemento(link As BarItemLink) As ToolStripItem
            Dim b As New ToolStripButton() With {.DisplayStyle = ToolStripItemDisplayStyle.Text}
            AddHandler b.Click, Sub() OnItemClick(link)
            Return b
        End Function

        ''' <summary>Shows the item's state on one tool-strip item.</summary>
        Protected Friend Overridable Sub MostrarEn(elemento As ToolStripItem)
            elemento.Text = If(String.IsNullOrEmpty(_caption), Name, _caption)
            elemento.Enabled = _enabled
            elemento.Visible = Visible
            elemento.Name = Name
            If SuperTip IsNot Nothing Then elemento.ToolTipText = SuperTip.ToString()
        End Sub

        Protected Sub Actualizar()
            For Each l In Enlaces
                l.Actualizar()
            Next
        End Sub
    End Class

    ''' <summary>One appearance of an item in a group, status bar or menu.</summary>
    Public Class BarItemLink
        Private _elemento As ToolStripItem

        Friend Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean

        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property

        ''' <summary>The tool-strip item showing this link (made on first use).</summary>
        Public ReadOnly Property Elemento As ToolStripItem
            Get
                If _elemento Is Nothing Then
                    _elemento = Item.CrearElemento(Me)
                    Actualizar()
                End If
                Return _elemento
            End Get
        End Property

        Friend Sub Actualizar()
            If _elemento IsNot Nothing Then Item.MostrarEn(_elemento)
        End Sub

        Public Sub Focus()
            Dim e = Elemento
            e.Select()
        End Sub
    End Class

    ''' <summary>Links of a group, status bar or menu; Cambio tells the owner to show them again.</summary>
    Public Class BarItemLinkCollection
        Inherits Collection(Of BarItemLink)
        Public Event Cambio As EventHandler

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l As New BarItemLink(item, beginGroup)
            Add(l)
            Return l
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item)
            item.Item.Enlaces.Add(item)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Item.Enlaces.Remove(Me(index))
            MyBase.RemoveItem(index)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each l In Me
                l.Item.Enlaces.Remove(l)
            Next
            MyBase.ClearItems()
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Fills a tool strip with the links' items, separators where a group begins.</summary>
        Friend Sub LlenarEn(destino As ToolStripItemCollection)
            For Each l In Me
                If l.BeginGroup AndAlso destino.Count > 0 Then destino.Add(New ToolStripSeparator())
                destino.Add(l.Elemento)
            Next
        End Sub
    End Class

    ''' <summary>Items registered with a ribbon.</summary>
    Public Class BarItemCollection
        Inherits Collection(Of BarItem)
        Friend Propietario As Object
        Public Sub AddRange(items As BarItem())
            For Each i In items
                If i IsNot Nothing Then Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            item.Manager = Propietario
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    ''' <summary>A two-state item: a click toggles Checked; every change of Checked raises CheckedChanged.</summary>
    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        Public Event CheckedChanged As ItemClickEventHandler
        Public Property CheckStyle As BarCheckStyles
        ''' <summary>
        ''' GroupIndex is only stored in this stub, so checking one item never unchecks another. In
        ''' DevExpress, check items that share a non-zero GroupIndex act as a radio group.
        ''' </summary>
        Public Property GroupIndex As Integer

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Actualizar()
                ' Values the designer sets while the ribbon is being initialized raise no event.
                Dim ribbon = TryCast(Manager, Ribbon.RibbonControl)
                If ribbon IsNot Nothing AndAlso ribbon.Inicializando Then Return
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        Public Property BindableChecked As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Protected Friend Overrides Sub OnItemClick(link As BarItemLink)
            Checked = Not Checked
            MyBase.OnItemClick(link)
        End Sub

        Protected Friend Overrides Sub MostrarEn(elemento As ToolStripItem)
            MyBase.MostrarEn(elemento)
            Dim b = TryCast(elemento, ToolStripButton)
            If b IsNot Nothing Then b.Checked = _checked
        End Sub
    End Class

    ''' <summary>Text in a status bar or ribbon.</summary>
    Public Class BarStaticItem
        Inherits BarItem
        Protected Friend Overrides Function CrearElemento(link As BarItemLink) As ToolStripItem
            Dim l As New ToolStripLabel()
            AddHandler l.Click, Sub() OnItemClick(link)
            Return l
        End Function

        ''' <summary>A status text with no caption shows nothing.</summary>
        Protected Friend Overrides Sub MostrarEn(elemento As ToolStripItem)
            MyBase.MostrarEn(elemento)
            If String.IsNullOrEmpty(Caption) Then elemento.Text = ""
        End Sub
    End Class

    ''' <summary>An editor in a bar: each link hosts an editor made from Edit; EditValue is shared.</summary>
    Public Class BarEditItem
        Inherits BarItem
        Private _valor As Object
        Private ReadOnly _editores As New List(Of BaseEdit)()

        Public Event EditValueChanged As EventHandler

        Public Property Edit As RepositoryItem
        Public Property EditWidth As Integer = 100

        Public Property EditValue As Object
            Get
                Return _valor
            End Get
            Set(value As Object)
                If Object.Equals(_valor, value) Then Return
                _valor = value
                For Each ed In _editores
                    ed.EditValue = value
                Next
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Friend Overrides Function CrearElemento(link As BarItemLink) As ToolStripItem
            Dim editor = If(Edit IsNot Nothing, Edit.CrearEditor(), New TextEdit())
            editor.EditValue = _valor
            _editores.Add(editor)
            AddHandler editor.EditValueChanged, Sub() EditValue = editor.EditValue
            Dim etiqueta As New Label() With {.AutoSize = True, .Dock = DockStyle.Left, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(0, 4, 2, 0)}
            AddHandler etiqueta.Click, Sub() OnItemClick(link)
            editor.Dock = DockStyle.Left
            editor.Width = EditWidth
            Dim panel As New Panel() With {.Height = 22}
            panel.Controls.Add(editor)
            panel.Controls.Add(etiqueta)
            ' An editor stays on the strip: in the overflow drop-down its keys would move between the items.
            Dim host As New ToolStripControlHost(panel) With {.AutoSize = False, .Height = 24, .Overflow = ToolStripItemOverflow.Never}
            ' The host widens to the caption and the editor beside it (also after the form scales them);
            ' the strip then lays its items out again, once its own pending layout is done.
            AddHandler panel.Layout, Sub()
                                         Dim falta = panel.GetPreferredSize(Size.Empty).Width - panel.Width
                                         If falta = 0 Then Return
                                         host.Width += falta
                                         Dim tira = host.Owner
                                         If tira IsNot Nothing AndAlso tira.IsHandleCreated Then tira.BeginInvoke(New MethodInvoker(AddressOf tira.PerformLayout))
                                     End Sub
            Return host
        End Function

        Protected Friend Overrides Sub MostrarEn(elemento As ToolStripItem)
            elemento.Enabled = Enabled
            elemento.Visible = Visible
            Dim host = TryCast(elemento, ToolStripControlHost)
            If host Is Nothing Then Return
            Dim etiqueta = host.Control.Controls.OfType(Of Label)().FirstOrDefault()
            If etiqueta IsNot Nothing Then etiqueta.Text = Caption
        End Sub
    End Class

    ''' <summary>Skin chooser: a drop-down of skin names; choosing one sets the application's look and feel.</summary>
    Public Class SkinDropDownButtonItem
        Inherits BarButtonItem

        Protected Overridable ReadOnly Property Opciones As IEnumerable(Of String)
            Get
                Return LookAndFeel.UserLookAndFeel.Skins.Keys
            End Get
        End Property

        Protected Overridable Sub Elegir(nombre As String)
            LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(nombre)
        End Sub

        Protected Overridable Function Elegido() As String
            Return LookAndFeel.UserLookAndFeel.Default.SkinName
        End Function

        Protected Friend Overrides Function CrearElemento(link As BarItemLink) As ToolStripItem
            Dim b As New ToolStripDropDownButton() With {.DisplayStyle = ToolStripItemDisplayStyle.Text}
            For Each nombre In Opciones
                Dim n = nombre
                b.DropDownItems.Add(n, Nothing, Sub()
                                                    Elegir(n)
                                                    OnItemClick(link)
                                                End Sub)
            Next
            AddHandler b.DropDownOpening, Sub()
                                              For Each i As ToolStripMenuItem In b.DropDownItems
                                                  i.Checked = i.Text = Elegido()
                                              Next
                                          End Sub
            Return b
        End Function

        ''' <summary>The gallery's own caption (the designer leaves none, or its name).</summary>
        Protected Friend Overrides Sub MostrarEn(elemento As ToolStripItem)
            MyBase.MostrarEn(elemento)
            elemento.Text = If(TypeOf Me Is SkinPaletteDropDownButtonItem, "Paleta", "Estilo")
        End Sub
    End Class

    ''' <summary>Palette chooser: a drop-down of palette names; choosing one keeps the skin and sets its palette.</summary>
    Public Class SkinPaletteDropDownButtonItem
        Inherits SkinDropDownButtonItem

        Protected Overrides ReadOnly Property Opciones As IEnumerable(Of String)
            Get
                Return LookAndFeel.UserLookAndFeel.Paletas.Keys
            End Get
        End Property

        Protected Overrides Sub Elegir(nombre As String)
            LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(LookAndFeel.UserLookAndFeel.Default.SkinName, nombre)
        End Sub

        Protected Overrides Function Elegido() As String
            Return LookAndFeel.UserLookAndFeel.Default.ActiveSvgPaletteName
        End Function
    End Class

    ''' <summary>
    ''' In this stub the gallery is a plain text drop-down of skin names, as inherited from
    ''' SkinDropDownButtonItem. In DevExpress this item shows an in-ribbon gallery of skin previews.
    ''' </summary>
    Public Class SkinRibbonGalleryBarItem
        Inherits SkinDropDownButtonItem
    End Class

    Public Class SkinPaletteRibbonGalleryBarItem
        Inherits SkinPaletteDropDownButtonItem
    End Class

    ''' <summary>A context menu of item links, shown where asked.</summary>
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Private _menu As ContextMenuStrip

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public Property Ribbon As Ribbon.RibbonControl
        Public Property Manager As Object
        Public Property Name As String = ""

        Public ReadOnly Property Visible As Boolean
            Get
                Return _menu IsNot Nothing AndAlso _menu.Visible
            End Get
        End Property

        ''' <summary>Shows the menu at a screen point.</summary>
        Public Sub ShowPopup(punto As Point)
            HidePopup()
            _menu = New ContextMenuStrip()
            ItemLinks.LlenarEn(_menu.Items)
            _menu.Show(punto)
        End Sub

        Public Sub HidePopup()
            If _menu IsNot Nothing Then
                _menu.Close()
                _menu.Items.Clear()
                _menu.Dispose()
                _menu = Nothing
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
