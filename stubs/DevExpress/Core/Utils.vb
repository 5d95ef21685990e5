' Part of the stand-in for DevExpress WinForms: DevExpress.Utils (enumerations, appearance and option holders, tooltips, SVG images, behaviours).
Imports System.ComponentModel
Imports System.Globalization

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum GroupStyle
        [Default]
        Title
        Card
        Inherited
        Light
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    ''' <summary>Which parts of an appearance are used (design-only flags).</summary>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default
        Public Property VAlignment As VertAlignment = VertAlignment.Default
    End Class

    ''' <summary>Colours, font and alignment of a painted element; kept as given.</summary>
    Public Class AppearanceObject
        Public Property Font As Font
        ''' <summary>
        ''' Setting a colour, font or alignment here leaves the matching Options flag unchanged in
        ''' this stub, unlike DevExpress, where assigning such a value turns the matching Use flag
        ''' on.
        ''' </summary>
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property FontStyleDelta As FontStyle = FontStyle.Regular
        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As New TextOptions()
    End Class

    ''' <summary>How a value is turned into text: a format string applied as String.Format would.</summary>
    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType = FormatType.None

        ''' <summary>Text of a value under this format ("{0:...}" composite strings or plain format strings).</summary>
        Public Function GetDisplayText(valor As Object) As String
            If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return ""
            If String.IsNullOrEmpty(FormatString) OrElse FormatType = FormatType.None Then Return Convert.ToString(valor, CultureInfo.CurrentCulture)
            Try
                If FormatString.Contains("{0") Then Return String.Format(CultureInfo.CurrentCulture, FormatString, valor)
                Dim f = TryCast(valor, IFormattable)
                If f IsNot Nothing Then Return f.ToString(FormatString, CultureInfo.CurrentCulture)
            Catch ex As FormatException
            End Try
            Return Convert.ToString(valor, CultureInfo.CurrentCulture)
        End Function
    End Class

    Public Class ImageUri
        Public Property Uri As String = ""
    End Class

    ''' <summary>Images of an item or button (design-only).</summary>
    Public Class ImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property SvgImage As Svg.SvgImage
        Public ReadOnly Property ImageUri As New ImageUri()
        Public Property Location As XtraEditors.ImageLocation
        Public Property ImageToTextAlignment As XtraEditors.ImageAlignToText
    End Class

    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property LeftIndent As Integer
        Public ReadOnly Property ImageOptions As New ImageOptions()
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of BaseToolTipItem)()
        ''' <summary>Plain text of all the items, one per line.</summary>
        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(i) i.Text).Where(Function(t) Not String.IsNullOrEmpty(t)))
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ''' <summary>An SVG picture kept as its XML text (not rendered).</summary>
    <TypeConverter(GetType(SvgImageConverter))>
    <Serializable>
    Public Class SvgImage
        Public Sub New()
            Me.New("")
        End Sub
        Public Sub New(xml As String)
            Me.Xml = If(xml, "")
        End Sub
        Public ReadOnly Property Xml As String
        Public Shared Function FromStream(flujo As IO.Stream) As SvgImage
            Using lector As New IO.StreamReader(flujo)
                Return New SvgImage(lector.ReadToEnd())
            End Using
        End Function
    End Class

    ''' <summary>Builds an SvgImage from the bytes or text that form resources store.</summary>
    Public Class SvgImageConverter
        Inherits TypeConverter
        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(Byte()) OrElse sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function
        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
            Dim bytes = TryCast(value, Byte())
            If bytes IsNot Nothing Then Return New SvgImage(Text.Encoding.UTF8.GetString(bytes))
            Dim s = TryCast(value, String)
            If s IsNot Nothing Then Return New SvgImage(s)
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
        Public Overrides Function CanConvertTo(context As ITypeDescriptorContext, destinationType As Type) As Boolean
            Return destinationType Is GetType(Byte()) OrElse destinationType Is GetType(String) OrElse MyBase.CanConvertTo(context, destinationType)
        End Function
        Public Overrides Function ConvertTo(context As ITypeDescriptorContext, culture As CultureInfo, value As Object, destinationType As Type) As Object
            Dim img = TryCast(value, SvgImage)
            If img IsNot Nothing AndAlso destinationType Is GetType(Byte()) Then Return Text.Encoding.UTF8.GetBytes(img.Xml)
            If img IsNot Nothing AndAlso destinationType Is GetType(String) Then Return img.Xml
            Return MyBase.ConvertTo(context, culture, value, destinationType)
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils.Behaviors

    ''' <summary>Holder of attached behaviours; plain component.</summary>
    Public Class BehaviorManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

End Namespace
