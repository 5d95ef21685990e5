' Part of the DevExpress dashboard stand-in: the dashboard definition (items, data items, data sources, layout) a DashboardViewer shows.
Imports System.ComponentModel

Namespace DevExpress.DashboardCommon

    Public Enum SummaryType
        Sum
        Count
    End Enum

    Public Enum ColoringMode
        None
        Hue
    End Enum

    Public Enum DashboardLayoutGroupOrientation
        Vertical
        Horizontal
    End Enum

    Public Enum ChartLegendOutsidePosition
        [Default]
    End Enum

    Public Enum PieValueType
        [Default]
    End Enum

    Public Enum TreemapValueType
        [Default]
    End Enum

    ''' <summary>A dashboard: its items, the data sources they read and their layout.</summary>
    Public Class Dashboard
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Items As New List(Of DashboardItem)
        Public ReadOnly Property DataSources As New List(Of IDashboardDataSource)
        Public ReadOnly Property Title As New DashboardTitle
        Public Property LayoutRoot As DashboardLayoutGroup

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DashboardTitle
        Public Property Text As String
    End Class

    Public Interface IDashboardDataSource
    End Interface

    ''' <summary>A SQL data source a dashboard's items read; each item names one of its queries as its data member.</summary>
    Public Class DashboardSqlDataSource
        Inherits DevExpress.DataAccess.Sql.SqlDataSource
        Implements IDashboardDataSource

        Public Property ComponentName As String
    End Class

    ' ---- Data items ----

    ''' <summary>A column of the data source an item shows: DataMember is the column, Name its caption.</summary>
    Public MustInherit Class DataItem
        Implements ISupportInitialize

        Public Property DataMember As String
        Public Property Name As String

        ''' <summary>The caption shown for the data item.</summary>
        Friend ReadOnly Property Titulo As String
            Get
                Return If(String.IsNullOrEmpty(Name), DataMember, Name)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A column whose values group the rows.</summary>
    Public Class Dimension
        Inherits DataItem
    End Class

    ''' <summary>A column aggregated per group of rows (Sum unless told).</summary>
    Public Class Measure
        Inherits DataItem

        Public Property SummaryType As SummaryType = SummaryType.Sum
    End Class

    ''' <summary>The data items an item uses, each under an id.</summary>
    Public Class DataItemRepository
        Private ReadOnly mItems As New List(Of KeyValuePair(Of String, DataItem))

        Public Sub Add(item As DataItem, id As String)
            mItems.Add(New KeyValuePair(Of String, DataItem)(id, item))
        End Sub

        Public Sub Clear()
            mItems.Clear()
        End Sub

        Friend ReadOnly Property Items As IEnumerable(Of DataItem)
            Get
                Return mItems.Select(Function(p) p.Value)
            End Get
        End Property
    End Class

    ' ---- Items ----

    Public Class FilterableDashboardItemInteractivityOptions
        Public Property IgnoreMasterFilters As Boolean
        Public Property IsMasterFilter As Boolean
    End Class

    Public MustInherit Class DashboardItem
        Implements ISupportInitialize

        Public Property ComponentName As String
        Public Property Name As String
        Public Property ShowCaption As Boolean = True
        ''' <summary>The tab page that holds the item; Nothing for an item on the dashboard itself.</summary>
        Public Property ParentContainer As DashboardTabPage
        Public ReadOnly Property InteractivityOptions As New FilterableDashboardItemInteractivityOptions

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A page of a tab container; items name it as their ParentContainer.</summary>
    Public Class DashboardTabPage
        Inherits DashboardItem
    End Class

    Public Class TabContainerDashboardItem
        Inherits DashboardItem

        Public ReadOnly Property TabPages As New List(Of DashboardTabPage)
    End Class

    ''' <summary>An item that shows the rows of one query (DataMember) of a data source.</summary>
    Public MustInherit Class DataDashboardItem
        Inherits DashboardItem

        Public Property DataSource As IDashboardDataSource
        Public Property DataMember As String
        Public ReadOnly Property DataItemRepository As New DataItemRepository
    End Class

    ''' <summary>A list of the distinct values of its dimensions; the values checked filter the other items of its page.</summary>
    Public Class ListBoxDashboardItem
        Inherits DataDashboardItem

        Public ReadOnly Property FilterDimensions As New List(Of Dimension)
    End Class

    Public Class TreemapDashboardItem
        Inherits DataDashboardItem

        Public ReadOnly Property Arguments As New List(Of Dimension)
        Public ReadOnly Property Values As New List(Of Measure)
        Public Property TilesLabelContentType As TreemapValueType
    End Class

    Public MustInherit Class SeriesDashboardItem
        Inherits DataDashboardItem

        Public ReadOnly Property SeriesDimensions As New List(Of Dimension)
    End Class

    Public Class ChartColoringOptions
        Public Property MeasuresColoringMode As ColoringMode
    End Class

    Public MustInherit Class ChartDashboardItemBase
        Inherits SeriesDashboardItem

        Public ReadOnly Property Arguments As New List(Of Dimension)
        Public ReadOnly Property ColoringOptions As New ChartColoringOptions
    End Class

    Public Class PieDashboardItem
        Inherits ChartDashboardItemBase

        Public ReadOnly Property Values As New List(Of Measure)
        Public Property LabelContentType As PieValueType
    End Class

    Public Class ChartAxis
        Public Property TitleVisible As Boolean = True
        Public Property AlwaysShowZeroLevel As Boolean
        Public Property ShowGridLines As Boolean
    End Class

    Public Class ChartLegend
        Public Property OutsidePosition As ChartLegendOutsidePosition
    End Class

    Public MustInherit Class ChartSeries
    End Class

    ''' <summary>A series of a chart pane; the viewer takes an item's measures from its DataItemRepository.</summary>
    Public Class SimpleSeries
        Inherits ChartSeries

        Public Sub AddDataItem(nombre As String, medida As Measure)
        End Sub
    End Class

    Public Class ChartPane
        Public Property Name As String
        Public ReadOnly Property PrimaryAxisY As New ChartAxis
        Public ReadOnly Property SecondaryAxisY As New ChartAxis
        Public ReadOnly Property Series As New List(Of ChartSeries)
    End Class

    Public Class ChartDashboardItem
        Inherits ChartDashboardItemBase

        Public ReadOnly Property AxisX As New ChartAxis
        Public ReadOnly Property Legend As New ChartLegend
        Public ReadOnly Property Panes As New List(Of ChartPane)
    End Class

    ' ---- Layout (kept as designed; the viewer lays items out per tab page) ----

    Public MustInherit Class DashboardLayoutNode
        Public Property DashboardItem As DashboardItem
        Public Property Weight As Double
    End Class

    Public Class DashboardLayoutItem
        Inherits DashboardLayoutNode
    End Class

    Public Class DashboardLayoutGroup
        Inherits DashboardLayoutNode

        Public ReadOnly Property ChildNodes As New List(Of DashboardLayoutNode)
        Public Property Orientation As DashboardLayoutGroupOrientation
    End Class

    Public Class DashboardLayoutTabContainer
        Inherits DashboardLayoutGroup
    End Class

    Public Class DashboardLayoutTabPage
        Inherits DashboardLayoutGroup
    End Class

End Namespace
