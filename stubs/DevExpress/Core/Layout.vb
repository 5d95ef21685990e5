' Part of the stand-in for DevExpress WinForms: DevExpress.XtraLayout (a layout control that places its controls and captions where the designer's items say).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils

Namespace DevExpress.XtraLayout.Utils

    ''' <summary>
    ''' Lays out a panel's child controls from layout items. Each item's designer Location and Size
    ''' is offset by its group's computed margins and scaled by the form's cumulative scale factor,
    ''' and that sets the bound control's Bounds during OnLayout. OnPaint then draws captions, group
    ''' borders, labels and separators from the same recorded areas. An item finds its layout
    ''' control through its chain of parent groups up to the root, so changing its text, its
    ''' visibility or a group's item collection asks that control to lay out or repaint again.
    ''' </summary>
    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum

End Namespace

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default]
        SupportHorzAlignment
        Custom
    End Enum

    ''' <summary>An area of the layout, placed by Location/Size inside its group.</summary>
    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Private _text As String = ""
        Private _visibility As LayoutVisibility = LayoutVisibility.Always
        Friend Grupo As LayoutControlGroup

        Public Property Name As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property TextLocation As Locations = Locations.Default
        Public Property AllowHotTrack As Boolean = True
        ''' <summary>
        ''' Kept but never read: painting strips every tag from captions whatever this says, whereas
        ''' DevExpress shows tags as plain text unless this is set and then renders them as
        ''' formatting.
        ''' </summary>
        Public Property AllowHtmlStringInCaption As Boolean
        Public Property StartNewLine As Boolean
        ''' <summary>
        ''' Stored only; placement here uses Location and Size alone, so unlike DevExpress no
        ''' minimum size or size constraint limits an item.
        ''' </summary>
        Public Property MinSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject()
        Public ReadOnly Property Appearance As New AppearanceObject()

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Propietario?.Invalidate()
            End Set
        End Property

        Public Overridable Property Visibility As LayoutVisibility
            Get
                Return _visibility
            End Get
            Set(value As LayoutVisibility)
                _visibility = value
                Propietario?.PerformLayout()
                Propietario?.Invalidate()
            End Set
        End Property

        Public ReadOnly Property Parent As LayoutControlGroup
            Get
                Return Grupo
            End Get
        End Property

        ''' <summary>Shown at run time (Always / OnlyInRuntime).</summary>
        Public ReadOnly Property Visible As Boolean
            Get
                Return _visibility = LayoutVisibility.Always OrElse _visibility = LayoutVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>The layout control this item belongs to.</summary>
        Friend Overridable ReadOnly Property Propietario As LayoutControl
            Get
                Return Grupo?.Propietario
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return _text
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Holds one control, with its caption at the left (or on top).</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
        Public Overrides Property Visibility As LayoutVisibility
            Get
                Return MyBase.Visibility
            End Get
            Set(value As LayoutVisibility)
                If Control IsNot Nothing Then Control.Visible = value = LayoutVisibility.Always OrElse value = LayoutVisibility.OnlyInRuntime
                MyBase.Visibility = value
            End Set
        End Property
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class SimpleSeparator
        Inherits BaseLayoutItem
    End Class

    Public Class SimpleLabelItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutGroupItemCollection
        Inherits Collection(Of BaseLayoutItem)
        Private ReadOnly _grupo As LayoutControlGroup
        Friend Sub New(grupo As LayoutControlGroup)
            _grupo = grupo
        End Sub
        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseLayoutItem)
            MyBase.InsertItem(index, item)
            item.Grupo = _grupo
            _grupo.Propietario?.PerformLayout()
        End Sub
    End Class

    ''' <summary>A group of items, with or without a captioned border.</summary>
    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Friend Control As LayoutControl
        Public Sub New()
            Items = New LayoutGroupItemCollection(Me)
        End Sub
        Public ReadOnly Property Items As LayoutGroupItemCollection
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' No expand button is ever painted or handled in this stub, unlike DevExpress, where this
        ''' shows one in the group caption.
        ''' </summary>
        Public Property ExpandButtonVisible As Boolean
        Public Property ExpandOnDoubleClick As Boolean
        Public Property GroupStyle As GroupStyle
        Public ReadOnly Property AppearanceGroup As New AppearanceObject()

        Friend Overrides ReadOnly Property Propietario As LayoutControl
            Get
                Return If(Control, Grupo?.Propietario)
            End Get
        End Property
    End Class

    Public Class OptionsView
        Public Property AllowGlyphSkinning As Boolean
        Public Property AllowHotTrack As Boolean
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle?
    End Class

    ''' <summary>
    ''' Places each item's control where the designer put the item (Location/Size inside its group,
    ''' scaled with the form) and paints the captions, group borders, labels and separators.
    ''' </summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private _root As LayoutControlGroup
        Private _escala As New SizeF(1.0F, 1.0F)
        Private ReadOnly _areas As New List(Of KeyValuePair(Of BaseLayoutItem, Rectangle))()

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property OptionsView As New OptionsView()
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property Appearance As New AppearanceObject()

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                If value IsNot Nothing Then value.Control = Me
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            _escala = New SizeF(_escala.Width * factor.Width, _escala.Height * factor.Height)
        End Sub

        Private Function Escalar(r As Rectangle) As Rectangle
            Return New Rectangle(CInt(r.X * _escala.Width), CInt(r.Y * _escala.Height), CInt(r.Width * _escala.Width), CInt(r.Height * _escala.Height))
        End Function

        ''' <summary>Where a group's items start: the space between the group's edge and its items.</summary>
        Private Shared Function Margenes(g As LayoutControlGroup) As Padding
            Dim visibles = g.Items.Where(Function(i) i.Size.Width > 0).ToList()
            If visibles.Count = 0 OrElse g.Size.Width = 0 Then Return New Padding(If(g.GroupBordersVisible, 10, 0), If(g.GroupBordersVisible, 30, 0), 0, 0)
            Dim ancho = visibles.Max(Function(i) i.Location.X + i.Size.Width)
            Dim alto = visibles.Max(Function(i) i.Location.Y + i.Size.Height)
            Dim lado = Math.Max(0, (g.Size.Width - ancho) \ 2)
            Dim arriba = Math.Max(0, g.Size.Height - alto - lado)
            Return New Padding(lado, arriba, lado, lado)
        End Function

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            _areas.Clear()
            If _root Is Nothing Then Return
            Colocar(_root, Point.Empty)
            Invalidate()
        End Sub

        ''' <summary>Places a group's items; origen is the group's top-left in layout units.</summary>
        Private Sub Colocar(g As LayoutControlGroup, origen As Point)
            Dim m = Margenes(g)
            Dim base As New Point(origen.X + m.Left, origen.Y + m.Top)
            For Each i In g.Items
                Dim area = New Rectangle(base.X + i.Location.X, base.Y + i.Location.Y, i.Size.Width, i.Size.Height)
                _areas.Add(New KeyValuePair(Of BaseLayoutItem, Rectangle)(i, area))
                Dim sub_ = TryCast(i, LayoutControlGroup)
                If sub_ IsNot Nothing Then
                    If sub_.Visible Then Colocar(sub_, area.Location)
                    Continue For
                End If
                Dim item = TryCast(i, LayoutControlItem)
                If item?.Control Is Nothing OrElse item.Control.Parent IsNot Me Then Continue For
                Dim r = Escalar(AreaControl(item, area))
                r.Offset(AutoScrollPosition)
                item.Control.Bounds = r
            Next
        End Sub

        ''' <summary>The part of an item's area left for its control (after padding and caption).</summary>
        Private Shared Function AreaControl(item As LayoutControlItem, area As Rectangle) As Rectangle
            Dim r = Rectangle.Inflate(area, -4, -4)
            If item.TextVisible AndAlso item.Text <> "" Then
                If item.TextLocation = Locations.Top Then
                    Dim alto = If(item.TextSize.Height > 0, item.TextSize.Height, 16) + 4
                    r = New Rectangle(r.X, r.Y + alto, r.Width, Math.Max(0, r.Height - alto))
                Else
                    Dim ancho = If(item.TextSize.Width > 0, item.TextSize.Width, 80) + 6
                    r = New Rectangle(r.X + ancho, r.Y, Math.Max(0, r.Width - ancho), r.Height)
                End If
            End If
            Return r
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            For Each par In _areas
                Dim item = par.Key
                If Not item.Visible OrElse Not EnGrupoVisible(item) Then Continue For
                Dim r = Escalar(par.Value)
                r.Offset(AutoScrollPosition)
                Dim fuente = If(item.AppearanceItemCaption.Options.UseFont AndAlso item.AppearanceItemCaption.Font IsNot Nothing, item.AppearanceItemCaption.Font, Font)
                Dim color = If(item.AppearanceItemCaption.Options.UseForeColor, item.AppearanceItemCaption.ForeColor, ForeColor)
                If TypeOf item Is LayoutControlGroup Then
                    Dim grupo = DirectCast(item, LayoutControlGroup)
                    If grupo.GroupBordersVisible Then
                        g.DrawRectangle(SystemPens.ControlDark, New Rectangle(r.X + 2, r.Y + 2, r.Width - 5, r.Height - 5))
                        If grupo.TextVisible Then TextRenderer.DrawText(g, grupo.Text, New Font(fuente, FontStyle.Bold), New Point(r.X + 8, r.Y + 8), color)
                    End If
                ElseIf TypeOf item Is SimpleSeparator Then
                    If r.Width >= r.Height Then
                        g.DrawLine(SystemPens.ControlDark, r.Left, r.Top + r.Height \ 2, r.Right, r.Top + r.Height \ 2)
                    Else
                        g.DrawLine(SystemPens.ControlDark, r.Left + r.Width \ 2, r.Top, r.Left + r.Width \ 2, r.Bottom)
                    End If
                ElseIf TypeOf item Is SimpleLabelItem Then
                    TextRenderer.DrawText(g, QuitarMarcas(item.Text), fuente, Rectangle.Inflate(r, -4, -2), color, TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
                ElseIf TypeOf item Is LayoutControlItem AndAlso item.TextVisible AndAlso item.Text <> "" Then
                    Dim ctl = DirectCast(item, LayoutControlItem).Control
                    If ctl IsNot Nothing AndAlso Not ctl.Visible Then Continue For
                    Dim c = Escalar(AreaControl(DirectCast(item, LayoutControlItem), par.Value))
                    c.Offset(AutoScrollPosition)
                    Dim texto As Rectangle
                    If item.TextLocation = Locations.Top Then
                        texto = New Rectangle(r.X + 4, r.Y + 4, r.Width - 8, c.Top - r.Y - 4)
                    Else
                        texto = New Rectangle(r.X + 4, c.Y, c.Left - r.X - 6, Math.Min(c.Height, 26))
                    End If
                    TextRenderer.DrawText(g, QuitarMarcas(item.Text), fuente, texto, color, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End If
            Next
        End Sub

        Private Shared Function EnGrupoVisible(item As BaseLayoutItem) As Boolean
            Dim g = item.Grupo
            While g IsNot Nothing
                If Not g.Visible Then Return False
                g = g.Grupo
            End While
            Return True
        End Function

        Private Shared Function QuitarMarcas(texto As String) As String
            Return Global.System.Text.RegularExpressions.Regex.Replace(If(texto, ""), "<[^>]*>", "")
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout(True)
        End Sub
    End Class

End Namespace
