' Part of the stand-in for DevExpress WinForms: DevExpress.XtraEditors buttons, labels, list box, group and panel containers, tile elements.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        TopCenter
        TopLeft
        TopRight
        MiddleCenter
        MiddleLeft
        MiddleRight
        BottomCenter
        BottomLeft
        BottomRight
    End Enum

    Public Enum ImageAlignToText
        None
        LeftTop
        LeftCenter
        LeftBottom
        RightTop
        RightCenter
        RightBottom
        TopLeft
        TopCenter
        TopRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum TileControlScrollMode
        [Default]
        None
        ScrollBar
        ScrollButtons
    End Enum

    ''' <summary>Images of a button.</summary>
    Public Class SimpleButtonImageOptions
        Inherits ImageOptions
    End Class

    ''' <summary>A push button.</summary>
    Public Class SimpleButton
        Inherits Button
        Private ReadOnly _imagenes As New SimpleButtonImageOptions()
        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property ImageOptions As SimpleButtonImageOptions
            Get
                Return _imagenes
            End Get
        End Property
        Public Property ButtonStyle As BorderStyles
        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String = ""
        Public Property AllowHtmlDraw As DefaultBoolean = DefaultBoolean.Default

        Private _pintando As Boolean

        ''' <summary>While the Windows button paints, it sees no text: the text is drawn afterwards, see OnPaint.</summary>
        Public Overrides Property Text As String
            Get
                Return If(_pintando, "", MyBase.Text)
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>The text, centred on the whole button, shows at any size the form gives it.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            _pintando = True
            Try
                MyBase.OnPaint(e)
            Finally
                _pintando = False
            End Try
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.NoPadding)
        End Sub
    End Class

    ''' <summary>A button that stays pressed: each click toggles Checked.</summary>
    Public Class CheckButton
        Inherits SimpleButton
        Private _checked As Boolean
        Public Event CheckedChanged As EventHandler
        ''' <summary>
        ''' GroupIndex is only stored in this stub, so a click never unchecks another button. In
        ''' DevExpress, check buttons that share a GroupIndex other than -1 are mutually exclusive.
        ''' </summary>
        Public Property GroupIndex As Integer = -1
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>A button that opens its DropDownControl (a PopupMenu) under itself.</summary>
    Public Class DropDownButton
        Inherits SimpleButton
        Public Property DropDownControl As Object
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim menu = TryCast(DropDownControl, XtraBars.PopupMenu)
            menu?.ShowPopup(PointToScreen(New Point(0, Height)))
        End Sub
    End Class

    ''' <summary>A text label; auto-sizes unless AutoSizeMode is None.</summary>
    Public Class LabelControl
        Inherits Label
        Private _modo As LabelAutoSizeMode
        Public Sub New()
            AutoSize = True
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _modo
            End Get
            Set(value As LabelAutoSizeMode)
                _modo = value
                ' Vertical turns AutoSize off in this stub, so the label keeps the size it was
                ' given. In DevExpress, Vertical keeps the width and grows the height to fit the
                ' wrapped text.
                AutoSize = value <> LabelAutoSizeMode.None AndAlso value <> LabelAutoSizeMode.Vertical
            End Set
        End Property
    End Class

    ''' <summary>A list of items (Items, SelectedItem, SelectedIndexChanged come from ListBox).</summary>
    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public Sub New()
            IntegralHeight = False
        End Sub
        Public Property StyleController As Object
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A captioned container.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A plain container with an optional border.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private _borde As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borde
            End Get
            Set(value As BorderStyles)
                _borde = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>One text element of a tile; a change updates the tile that holds it.</summary>
    Public Class TileItemElement
        Private _texto As String = ""
        Friend Event Cambio As EventHandler
        Public Property Text As String
            Get
                Return _texto
            End Get
            Set(value As String)
                _texto = If(value, "")
                RaiseEvent Cambio(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>The text without the &lt;size=..&gt;/&lt;br&gt; markup, as shown.</summary>
        Public Function TextoPlano() As String
            Dim t = Text.Replace("<br>", Environment.NewLine)
            Return Global.System.Text.RegularExpressions.Regex.Replace(t, "<[^>]*>", "")
        End Function
    End Class

    Public Class TileItemElementCollection
        Inherits ObjectModel.Collection(Of TileItemElement)
        Friend Event Cambio As EventHandler
        Protected Overrides Sub InsertItem(index As Integer, item As TileItemElement)
            MyBase.InsertItem(index, item)
            AddHandler item.Cambio, Sub() RaiseEvent Cambio(Me, EventArgs.Empty)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class TileItemEventArgs
        Inherits EventArgs
        Public Sub New(item As TileItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As TileItem
    End Class

    Public Delegate Sub TileItemClickEventHandler(sender As Object, e As TileItemEventArgs)

End Namespace
