Namespace Win_Dashboards
''' <summary>
''' Dashboard built entirely in InitializeComponent: seven SQL sources on one connection name feed
''' three tabs. The "Personal" tab's custom queries count only employees whose estadoempleado is not
''' 'B'.
''' </summary>
Public Class frmDash
    Inherits DevExpress.DashboardCommon.Dashboard

    ''' <summary>
    ''' InitializeComponent must run here, or the dashboard has no items, data sources or layout.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar invalidaciones de formulario generadas por el Diseñador de Windows Forms
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing unless the designer adds container components, so it is checked
        ' first. It is only released on an explicit Dispose call, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            ' Nothing in InitializeComponent adds the dashboard items or data sources to this
            ' container, so this call does not reach them.
            components.Dispose()
        End If
        ' Runs on every path, including when disposing is False, so the base Dashboard still gets
        ' its own Dispose call after the container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer = Nothing

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Dimension3 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure3 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim ChartPane4 As DevExpress.DashboardCommon.ChartPane = New DevExpress.DashboardCommon.ChartPane()
        Dim SimpleSeries4 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDash))
        Dim CustomSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim Dimension1 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure1 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim CustomSqlQuery3 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim Dimension2 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure2 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim CustomSqlQuery4 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim Dimension4 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure4 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim CustomSqlQuery5 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery6 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim Dimension6 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure6 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim Dimension7 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure7 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim Dimension8 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure8 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim CustomSqlQuery7 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim Dimension11 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure9 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim ChartPane3 As DevExpress.DashboardCommon.ChartPane = New DevExpress.DashboardCommon.ChartPane()
        Dim SimpleSeries3 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim Dimension10 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Dimension12 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure10 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim ChartPane5 As DevExpress.DashboardCommon.ChartPane = New DevExpress.DashboardCommon.ChartPane()
        Dim SimpleSeries5 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim Dimension5 As DevExpress.DashboardCommon.Dimension = New DevExpress.DashboardCommon.Dimension()
        Dim Measure5 As DevExpress.DashboardCommon.Measure = New DevExpress.DashboardCommon.Measure()
        Dim ChartPane6 As DevExpress.DashboardCommon.ChartPane = New DevExpress.DashboardCommon.ChartPane()
        Dim SimpleSeries6 As DevExpress.DashboardCommon.SimpleSeries = New DevExpress.DashboardCommon.SimpleSeries()
        Dim DashboardLayoutGroup1 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim DashboardLayoutTabContainer1 As DevExpress.DashboardCommon.DashboardLayoutTabContainer = New DevExpress.DashboardCommon.DashboardLayoutTabContainer()
        Dim DashboardLayoutTabPage1 As DevExpress.DashboardCommon.DashboardLayoutTabPage = New DevExpress.DashboardCommon.DashboardLayoutTabPage()
        Dim DashboardLayoutGroup2 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim DashboardLayoutItem4 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutGroup5 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim DashboardLayoutItem1 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutItem5 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutGroup4 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim DashboardLayoutItem6 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutItem7 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutTabPage3 As DevExpress.DashboardCommon.DashboardLayoutTabPage = New DevExpress.DashboardCommon.DashboardLayoutTabPage()
        Dim DashboardLayoutItem2 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutItem3 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutTabPage4 As DevExpress.DashboardCommon.DashboardLayoutTabPage = New DevExpress.DashboardCommon.DashboardLayoutTabPage()
        Dim DashboardLayoutGroup3 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim DashboardLayoutItem8 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutItem9 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutGroup6 As DevExpress.DashboardCommon.DashboardLayoutGroup = New DevExpress.DashboardCommon.DashboardLayoutGroup()
        Dim DashboardLayoutItem10 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Dim DashboardLayoutItem11 As DevExpress.DashboardCommon.DashboardLayoutItem = New DevExpress.DashboardCommon.DashboardLayoutItem()
        Me.ChartDashboardItem1 = New DevExpress.DashboardCommon.ChartDashboardItem()
        Me.DashboardSqlDataSource1 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
        Me.dashboardTabPage1 = New DevExpress.DashboardCommon.DashboardTabPage()
        Me.DashboardSqlDataSource4 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
        Me.PieDashboardItem1 = New DevExpress.DashboardCommon.PieDashboardItem()
        Me.DashboardSqlDataSource2 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
        Me.DashboardTabPage2 = New DevExpress.DashboardCommon.DashboardTabPage()
        Me.PieDashboardItem2 = New DevExpress.DashboardCommon.PieDashboardItem()
        Me.DashboardSqlDataSource3 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
        Me.DashboardTabPage3 = New DevExpress.DashboardCommon.DashboardTabPage()
        Me.TabContainerDashboardItem1 = New DevExpress.DashboardCommon.TabContainerDashboardItem()
        Me.PieDashboardItem5 = New DevExpress.DashboardCommon.PieDashboardItem()
        Me.DashboardSqlDataSource5 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
        Me.DashboardSqlDataSource6 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
        Me.PieDashboardItem6 = New DevExpress.DashboardCommon.PieDashboardItem()
        Me.TreemapDashboardItem1 = New DevExpress.DashboardCommon.TreemapDashboardItem()
        Me.TreemapDashboardItem2 = New DevExpress.DashboardCommon.TreemapDashboardItem()
        Me.DashboardSqlDataSource7 = New DevExpress.DashboardCommon.DashboardSqlDataSource()
        Me.ChartDashboardItem2 = New DevExpress.DashboardCommon.ChartDashboardItem()
        Me.ListBoxDashboardItem1 = New DevExpress.DashboardCommon.ListBoxDashboardItem()
        Me.ChartDashboardItem3 = New DevExpress.DashboardCommon.ChartDashboardItem()
        Me.ChartDashboardItem4 = New DevExpress.DashboardCommon.ChartDashboardItem()
        CType(Me.ChartDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardSqlDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dashboardTabPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardSqlDataSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PieDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardSqlDataSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardTabPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PieDashboardItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardSqlDataSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardTabPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabContainerDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PieDashboardItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardSqlDataSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardSqlDataSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PieDashboardItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreemapDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreemapDashboardItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DashboardSqlDataSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartDashboardItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBoxDashboardItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartDashboardItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartDashboardItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Dimension5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Measure5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'ChartDashboardItem1
        '
        CType(Me.ChartDashboardItem1.AxisX, DevExpress.DashboardCommon.ChartAxis).TitleVisible = False
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.ChartDashboardItemBase).ColoringOptions.MeasuresColoringMode = DevExpress.DashboardCommon.ColoringMode.None
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ComponentName = "ChartDashboardItem1"
        CType(Dimension3, DevExpress.DashboardCommon.DataItem).DataMember = "Departamento"
        CType(Measure3, DevExpress.DashboardCommon.DataItem).DataMember = "Column1"
        CType(Measure3, DevExpress.DashboardCommon.DataItem).Name = "Personas"
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension3, "DataItem1")
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure3, "DataItem0")
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource1
        CType(Me.ChartDashboardItem1.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        Me.ChartDashboardItem1.Legend.OutsidePosition = CType(7, DevExpress.DashboardCommon.ChartLegendOutsidePosition)
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.DashboardItem).Name = "Empleados por sucursal"
        ChartPane4.Name = "Panel 1"
        ChartPane4.PrimaryAxisY.AlwaysShowZeroLevel = True
        ChartPane4.PrimaryAxisY.ShowGridLines = True
        ChartPane4.PrimaryAxisY.TitleVisible = True
        ChartPane4.SecondaryAxisY.AlwaysShowZeroLevel = True
        ChartPane4.SecondaryAxisY.ShowGridLines = False
        ChartPane4.SecondaryAxisY.TitleVisible = True
        SimpleSeries4.AddDataItem("Value", Measure3)
        ChartPane4.Series.AddRange(New DevExpress.DashboardCommon.ChartSeries() {SimpleSeries4})
        Me.ChartDashboardItem1.Panes.AddRange(New DevExpress.DashboardCommon.ChartPane() {ChartPane4})
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.dashboardTabPage1
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.SeriesDashboardItem).SeriesDimensions.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension3})
        CType(Me.ChartDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        '
        'DashboardSqlDataSource1
        '
        Me.DashboardSqlDataSource1.ComponentName = "DashboardSqlDataSource1"
        CType(Me.DashboardSqlDataSource1, DevExpress.DataAccess.Sql.SqlDataSource).ConnectionName = "DX_AdminRelojes.Settings.AdminNETConnectionString"
        Me.DashboardSqlDataSource1.Name = "Origen de datos SQL 1"
        CustomSqlQuery1.Name = "Query"
        CustomSqlQuery1.Sql = "select Descripcion AS Departamento,count(*) from Empleados e inner join Departamen" & _
    "tos d on e.iddepartamento=d.IdDepartamento where estadoempleado<>'B' group by De" & _
    "scripcion"
        CType(Me.DashboardSqlDataSource1, DevExpress.DataAccess.Sql.SqlDataSource).Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        CType(Me.DashboardSqlDataSource1, DevExpress.DataAccess.Sql.SqlDataSource).ResultSchemaSerializable = resources.GetString("DashboardSqlDataSource1.ResultSchemaSerializable")
        '
        'dashboardTabPage1
        '
        CType(Me.dashboardTabPage1, DevExpress.DashboardCommon.DashboardItem).ComponentName = "dashboardTabPage1"
        CType(Me.dashboardTabPage1.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        Me.dashboardTabPage1.InteractivityOptions.IsMasterFilter = True
        CType(Me.dashboardTabPage1, DevExpress.DashboardCommon.DashboardItem).Name = "Personal"
        CType(Me.dashboardTabPage1, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        '
        'DashboardSqlDataSource4
        '
        Me.DashboardSqlDataSource4.ComponentName = "DashboardSqlDataSource4"
        CType(Me.DashboardSqlDataSource4, DevExpress.DataAccess.Sql.SqlDataSource).ConnectionName = "DX_AdminRelojes.Settings.AdminNETConnectionString"
        Me.DashboardSqlDataSource4.Name = "Origen de datos SQL 4"
        CustomSqlQuery2.Name = "Query"
        CustomSqlQuery2.Sql = "select * from empleados where estadoempleado<>'B'"
        CType(Me.DashboardSqlDataSource4, DevExpress.DataAccess.Sql.SqlDataSource).Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery2})
        CType(Me.DashboardSqlDataSource4, DevExpress.DataAccess.Sql.SqlDataSource).ResultSchemaSerializable = resources.GetString("DashboardSqlDataSource4.ResultSchemaSerializable")
        '
        'PieDashboardItem1
        '
        CType(Dimension1, DevExpress.DashboardCommon.DataItem).DataMember = "Rango"
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.ChartDashboardItemBase).Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension1})
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ComponentName = "PieDashboardItem1"
        CType(Measure1, DevExpress.DashboardCommon.DataItem).DataMember = "Empleados"
        CType(Measure1, DevExpress.DashboardCommon.DataItem).Name = "Empleados por rango de sueldo"
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension1, "DataItem0")
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure1, "DataItem1")
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource2
        CType(Me.PieDashboardItem1.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.DashboardItem).Name = "Tartas 1"
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.DashboardTabPage2
        CType(Me.PieDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ShowCaption = False
        Me.PieDashboardItem1.Values.AddRange(New DevExpress.DashboardCommon.Measure() {Measure1})
        '
        'DashboardSqlDataSource2
        '
        Me.DashboardSqlDataSource2.ComponentName = "DashboardSqlDataSource2"
        CType(Me.DashboardSqlDataSource2, DevExpress.DataAccess.Sql.SqlDataSource).ConnectionName = "DX_AdminRelojes.Settings.AdminNETConnectionString"
        Me.DashboardSqlDataSource2.Name = "Origen de datos SQL 2"
        CustomSqlQuery3.Name = "Query"
        CustomSqlQuery3.Sql = "select * from vRangosSueldos"
        CType(Me.DashboardSqlDataSource2, DevExpress.DataAccess.Sql.SqlDataSource).Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery3})
        CType(Me.DashboardSqlDataSource2, DevExpress.DataAccess.Sql.SqlDataSource).ResultSchemaSerializable = "PERhdGFTZXQgTmFtZT0iT3JpZ2VuIGRlIGRhdG9zIFNRTCAyIj48VmlldyBOYW1lPSJRdWVyeSI+PEZpZWxkIE" & _
    "5hbWU9IlJhbmdvIiBUeXBlPSJTdHJpbmciIC8+PEZpZWxkIE5hbWU9IkVtcGxlYWRvcyIgVHlwZT0i" & _
    "SW50MzIiIC8+PC9WaWV3PjwvRGF0YVNldD4="
        '
        'DashboardTabPage2
        '
        CType(Me.DashboardTabPage2, DevExpress.DashboardCommon.DashboardItem).ComponentName = "DashboardTabPage2"
        CType(Me.DashboardTabPage2.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        Me.DashboardTabPage2.InteractivityOptions.IsMasterFilter = True
        CType(Me.DashboardTabPage2, DevExpress.DashboardCommon.DashboardItem).Name = "Sueldos"
        CType(Me.DashboardTabPage2, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        '
        'PieDashboardItem2
        '
        CType(Dimension2, DevExpress.DashboardCommon.DataItem).DataMember = "Tipo"
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.ChartDashboardItemBase).Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension2})
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.ChartDashboardItemBase).ColoringOptions.MeasuresColoringMode = DevExpress.DashboardCommon.ColoringMode.Hue
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.DashboardItem).ComponentName = "PieDashboardItem2"
        CType(Measure2, DevExpress.DashboardCommon.DataItem).DataMember = "Sueldo"
        CType(Measure2, DevExpress.DashboardCommon.DataItem).Name = "Distribución de sueldos"
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure2, "DataItem1")
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension2, "DataItem0")
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource3
        CType(Me.PieDashboardItem2.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        Me.PieDashboardItem2.LabelContentType = CType(1, DevExpress.DashboardCommon.PieValueType)
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.DashboardItem).Name = "Tartas 2"
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.DashboardTabPage2
        CType(Me.PieDashboardItem2, DevExpress.DashboardCommon.DashboardItem).ShowCaption = False
        Me.PieDashboardItem2.Values.AddRange(New DevExpress.DashboardCommon.Measure() {Measure2})
        '
        'DashboardSqlDataSource3
        '
        Me.DashboardSqlDataSource3.ComponentName = "DashboardSqlDataSource3"
        CType(Me.DashboardSqlDataSource3, DevExpress.DataAccess.Sql.SqlDataSource).ConnectionName = "DX_AdminRelojes.Settings.AdminNETConnectionString"
        Me.DashboardSqlDataSource3.Name = "Origen de datos SQL 3"
        CustomSqlQuery4.Name = "Query"
        CustomSqlQuery4.Sql = "select * from vSueldoTipo"
        CType(Me.DashboardSqlDataSource3, DevExpress.DataAccess.Sql.SqlDataSource).Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery4})
        CType(Me.DashboardSqlDataSource3, DevExpress.DataAccess.Sql.SqlDataSource).ResultSchemaSerializable = "PERhdGFTZXQgTmFtZT0iT3JpZ2VuIGRlIGRhdG9zIFNRTCAzIj48VmlldyBOYW1lPSJRdWVyeSI+PEZpZWxkIE" & _
    "5hbWU9IlRpcG8iIFR5cGU9IlN0cmluZyIgLz48RmllbGQgTmFtZT0iU3VlbGRvIiBUeXBlPSJEb3Vi" & _
    "bGUiIC8+PC9WaWV3PjwvRGF0YVNldD4="
        '
        'DashboardTabPage3
        '
        CType(Me.DashboardTabPage3, DevExpress.DashboardCommon.DashboardItem).ComponentName = "DashboardTabPage3"
        CType(Me.DashboardTabPage3.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        Me.DashboardTabPage3.InteractivityOptions.IsMasterFilter = True
        CType(Me.DashboardTabPage3, DevExpress.DashboardCommon.DashboardItem).Name = "Bajas"
        CType(Me.DashboardTabPage3, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        '
        'TabContainerDashboardItem1
        '
        CType(Me.TabContainerDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ComponentName = "TabContainerDashboardItem1"
        CType(Me.TabContainerDashboardItem1, DevExpress.DashboardCommon.DashboardItem).Name = "Tab Container 1"
        CType(Me.TabContainerDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        Me.TabContainerDashboardItem1.TabPages.AddRange(New DevExpress.DashboardCommon.DashboardTabPage() {Me.dashboardTabPage1, Me.DashboardTabPage2, Me.DashboardTabPage3})
        '
        'PieDashboardItem5
        '
        CType(Dimension4, DevExpress.DashboardCommon.DataItem).DataMember = "Rango"
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.ChartDashboardItemBase).Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension4})
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.DashboardItem).ComponentName = "PieDashboardItem5"
        CType(Measure4, DevExpress.DashboardCommon.DataItem).DataMember = "Empleados"
        CType(Measure4, DevExpress.DashboardCommon.DataItem).Name = "Empleados por  antigüedad"
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension4, "DataItem0")
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure4, "DataItem1")
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource5
        CType(Me.PieDashboardItem5.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.DashboardItem).Name = "Tartas 5"
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.dashboardTabPage1
        CType(Me.PieDashboardItem5, DevExpress.DashboardCommon.DashboardItem).ShowCaption = False
        Me.PieDashboardItem5.Values.AddRange(New DevExpress.DashboardCommon.Measure() {Measure4})
        '
        'DashboardSqlDataSource5
        '
        Me.DashboardSqlDataSource5.ComponentName = "DashboardSqlDataSource5"
        CType(Me.DashboardSqlDataSource5, DevExpress.DataAccess.Sql.SqlDataSource).ConnectionName = "DX_AdminRelojes.Settings.AdminNETConnectionString"
        Me.DashboardSqlDataSource5.Name = "Origen de datos SQL 5"
        CustomSqlQuery5.Name = "Query"
        CustomSqlQuery5.Sql = "select * from vEmpleadosAntiguedad"
        CType(Me.DashboardSqlDataSource5, DevExpress.DataAccess.Sql.SqlDataSource).Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery5})
        CType(Me.DashboardSqlDataSource5, DevExpress.DataAccess.Sql.SqlDataSource).ResultSchemaSerializable = "PERhdGFTZXQgTmFtZT0iT3JpZ2VuIGRlIGRhdG9zIFNRTCA1Ij48VmlldyBOYW1lPSJRdWVyeSI+PEZpZWxkIE" & _
    "5hbWU9IlJhbmdvIiBUeXBlPSJTdHJpbmciIC8+PEZpZWxkIE5hbWU9IkVtcGxlYWRvcyIgVHlwZT0i" & _
    "SW50MzIiIC8+PC9WaWV3PjwvRGF0YVNldD4="
        '
        'DashboardSqlDataSource6
        '
        Me.DashboardSqlDataSource6.ComponentName = "DashboardSqlDataSource6"
        CType(Me.DashboardSqlDataSource6, DevExpress.DataAccess.Sql.SqlDataSource).ConnectionName = "DX_AdminRelojes.Settings.AdminNETConnectionString"
        Me.DashboardSqlDataSource6.Name = "Origen de datos SQL 6"
        CustomSqlQuery6.Name = "Query"
        CustomSqlQuery6.Sql = "select * from vEmpleadosEdad"
        CType(Me.DashboardSqlDataSource6, DevExpress.DataAccess.Sql.SqlDataSource).Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery6})
        CType(Me.DashboardSqlDataSource6, DevExpress.DataAccess.Sql.SqlDataSource).ResultSchemaSerializable = "PERhdGFTZXQgTmFtZT0iT3JpZ2VuIGRlIGRhdG9zIFNRTCA2Ij48VmlldyBOYW1lPSJRdWVyeSI+PEZpZWxkIE" & _
    "5hbWU9IlJhbmdvIiBUeXBlPSJTdHJpbmciIC8+PEZpZWxkIE5hbWU9IkVtcGxlYWRvcyIgVHlwZT0i" & _
    "SW50MzIiIC8+PC9WaWV3PjwvRGF0YVNldD4="
        '
        'PieDashboardItem6
        '
        CType(Dimension6, DevExpress.DashboardCommon.DataItem).DataMember = "Rango"
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.ChartDashboardItemBase).Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension6})
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.DashboardItem).ComponentName = "PieDashboardItem6"
        CType(Measure6, DevExpress.DashboardCommon.DataItem).DataMember = "Empleados"
        CType(Measure6, DevExpress.DashboardCommon.DataItem).Name = "Empleados por edad"
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension6, "DataItem0")
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure6, "DataItem1")
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource6
        CType(Me.PieDashboardItem6.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.DashboardItem).Name = "Tartas 6"
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.dashboardTabPage1
        CType(Me.PieDashboardItem6, DevExpress.DashboardCommon.DashboardItem).ShowCaption = False
        Me.PieDashboardItem6.Values.AddRange(New DevExpress.DashboardCommon.Measure() {Measure6})
        '
        'TreemapDashboardItem1
        '
        CType(Dimension7, DevExpress.DashboardCommon.DataItem).DataMember = "sexo"
        Me.TreemapDashboardItem1.Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension7})
        CType(Me.TreemapDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ComponentName = "TreemapDashboardItem1"
        CType(Measure7, DevExpress.DashboardCommon.DataItem).DataMember = "nombre"
        Measure7.SummaryType = DevExpress.DashboardCommon.SummaryType.Count
        CType(Me.TreemapDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.TreemapDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension7, "DataItem0")
        CType(Me.TreemapDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure7, "DataItem1")
        CType(Me.TreemapDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.TreemapDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource4
        CType(Me.TreemapDashboardItem1.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        CType(Me.TreemapDashboardItem1, DevExpress.DashboardCommon.DashboardItem).Name = "Empleados por genero"
        CType(Me.TreemapDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.dashboardTabPage1
        CType(Me.TreemapDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        Me.TreemapDashboardItem1.TilesLabelContentType = CType(3, DevExpress.DashboardCommon.TreemapValueType)
        Me.TreemapDashboardItem1.Values.AddRange(New DevExpress.DashboardCommon.Measure() {Measure7})
        '
        'TreemapDashboardItem2
        '
        CType(Dimension8, DevExpress.DashboardCommon.DataItem).DataMember = "estadocivil"
        Me.TreemapDashboardItem2.Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension8})
        CType(Me.TreemapDashboardItem2, DevExpress.DashboardCommon.DashboardItem).ComponentName = "TreemapDashboardItem2"
        CType(Measure8, DevExpress.DashboardCommon.DataItem).DataMember = "nombre"
        Measure8.SummaryType = DevExpress.DashboardCommon.SummaryType.Count
        CType(Me.TreemapDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.TreemapDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension8, "DataItem0")
        CType(Me.TreemapDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure8, "DataItem1")
        CType(Me.TreemapDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.TreemapDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource4
        CType(Me.TreemapDashboardItem2.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        CType(Me.TreemapDashboardItem2, DevExpress.DashboardCommon.DashboardItem).Name = "Empleados por estado civil"
        CType(Me.TreemapDashboardItem2, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.dashboardTabPage1
        CType(Me.TreemapDashboardItem2, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        Me.TreemapDashboardItem2.TilesLabelContentType = CType(3, DevExpress.DashboardCommon.TreemapValueType)
        Me.TreemapDashboardItem2.Values.AddRange(New DevExpress.DashboardCommon.Measure() {Measure8})
        '
        'DashboardSqlDataSource7
        '
        Me.DashboardSqlDataSource7.ComponentName = "DashboardSqlDataSource7"
        CType(Me.DashboardSqlDataSource7, DevExpress.DataAccess.Sql.SqlDataSource).ConnectionName = "DX_AdminRelojes.Settings.AdminNETConnectionString"
        Me.DashboardSqlDataSource7.Name = "Origen de datos SQL 7"
        CustomSqlQuery7.Name = "Query"
        CustomSqlQuery7.Sql = "select * from vBajas"
        CType(Me.DashboardSqlDataSource7, DevExpress.DataAccess.Sql.SqlDataSource).Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery7})
        CType(Me.DashboardSqlDataSource7, DevExpress.DataAccess.Sql.SqlDataSource).ResultSchemaSerializable = resources.GetString("DashboardSqlDataSource7.ResultSchemaSerializable")
        '
        'ChartDashboardItem2
        '
        CType(Dimension11, DevExpress.DashboardCommon.DataItem).DataMember = "periodo"
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.ChartDashboardItemBase).Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension11})
        CType(Me.ChartDashboardItem2.AxisX, DevExpress.DashboardCommon.ChartAxis).TitleVisible = False
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.DashboardItem).ComponentName = "ChartDashboardItem2"
        CType(Measure9, DevExpress.DashboardCommon.DataItem).DataMember = "nombrelargo"
        CType(Measure9, DevExpress.DashboardCommon.DataItem).Name = "Bajas"
        Measure9.SummaryType = DevExpress.DashboardCommon.SummaryType.Count
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure9, "DataItem1")
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension11, "DataItem0")
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource7
        CType(Me.ChartDashboardItem2.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.DashboardItem).Name = "Bajas por periodo"
        ChartPane3.Name = "Panel 1"
        ChartPane3.PrimaryAxisY.AlwaysShowZeroLevel = True
        ChartPane3.PrimaryAxisY.ShowGridLines = True
        ChartPane3.PrimaryAxisY.TitleVisible = True
        ChartPane3.SecondaryAxisY.AlwaysShowZeroLevel = True
        ChartPane3.SecondaryAxisY.ShowGridLines = False
        ChartPane3.SecondaryAxisY.TitleVisible = True
        SimpleSeries3.AddDataItem("Value", Measure9)
        ChartPane3.Series.AddRange(New DevExpress.DashboardCommon.ChartSeries() {SimpleSeries3})
        Me.ChartDashboardItem2.Panes.AddRange(New DevExpress.DashboardCommon.ChartPane() {ChartPane3})
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.DashboardTabPage3
        CType(Me.ChartDashboardItem2, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        '
        'ListBoxDashboardItem1
        '
        CType(Me.ListBoxDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ComponentName = "ListBoxDashboardItem1"
        CType(Dimension10, DevExpress.DashboardCommon.DataItem).DataMember = "periodo"
        CType(Me.ListBoxDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.ListBoxDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension10, "DataItem0")
        CType(Me.ListBoxDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.ListBoxDashboardItem1, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource7
        Me.ListBoxDashboardItem1.FilterDimensions.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension10})
        Me.ListBoxDashboardItem1.InteractivityOptions.IgnoreMasterFilters = True
        CType(Me.ListBoxDashboardItem1, DevExpress.DashboardCommon.DashboardItem).Name = "List Box 1"
        CType(Me.ListBoxDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.DashboardTabPage3
        CType(Me.ListBoxDashboardItem1, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        '
        'ChartDashboardItem3
        '
        CType(Dimension12, DevExpress.DashboardCommon.DataItem).DataMember = "Departamento"
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.ChartDashboardItemBase).Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension12})
        CType(Me.ChartDashboardItem3.AxisX, DevExpress.DashboardCommon.ChartAxis).TitleVisible = False
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.DashboardItem).ComponentName = "ChartDashboardItem3"
        CType(Measure10, DevExpress.DashboardCommon.DataItem).DataMember = "nombrelargo"
        CType(Measure10, DevExpress.DashboardCommon.DataItem).Name = "Bajas"
        Measure10.SummaryType = DevExpress.DashboardCommon.SummaryType.Count
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension12, "DataItem0")
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure10, "DataItem1")
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource7
        CType(Me.ChartDashboardItem3.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.DashboardItem).Name = "Bajas por sucursal"
        ChartPane5.Name = "Panel 1"
        ChartPane5.PrimaryAxisY.AlwaysShowZeroLevel = True
        ChartPane5.PrimaryAxisY.ShowGridLines = True
        ChartPane5.PrimaryAxisY.TitleVisible = True
        ChartPane5.SecondaryAxisY.AlwaysShowZeroLevel = True
        ChartPane5.SecondaryAxisY.ShowGridLines = False
        ChartPane5.SecondaryAxisY.TitleVisible = True
        SimpleSeries5.AddDataItem("Value", Measure10)
        ChartPane5.Series.AddRange(New DevExpress.DashboardCommon.ChartSeries() {SimpleSeries5})
        Me.ChartDashboardItem3.Panes.AddRange(New DevExpress.DashboardCommon.ChartPane() {ChartPane5})
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.DashboardTabPage3
        CType(Me.ChartDashboardItem3, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        '
        'ChartDashboardItem4
        '
        CType(Dimension5, DevExpress.DashboardCommon.DataItem).DataMember = "Puesto"
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.ChartDashboardItemBase).Arguments.AddRange(New DevExpress.DashboardCommon.Dimension() {Dimension5})
        CType(Me.ChartDashboardItem4.AxisX, DevExpress.DashboardCommon.ChartAxis).TitleVisible = False
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.DashboardItem).ComponentName = "ChartDashboardItem4"
        CType(Measure5, DevExpress.DashboardCommon.DataItem).DataMember = "nombrelargo"
        CType(Measure5, DevExpress.DashboardCommon.DataItem).Name = "Bajas"
        Measure5.SummaryType = DevExpress.DashboardCommon.SummaryType.Count
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Clear()
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Measure5, "DataItem0")
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.DataDashboardItem).DataItemRepository.Add(Dimension5, "DataItem1")
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.DataDashboardItem).DataMember = "Query"
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.DataDashboardItem).DataSource = Me.DashboardSqlDataSource7
        CType(Me.ChartDashboardItem4.InteractivityOptions, DevExpress.DashboardCommon.FilterableDashboardItemInteractivityOptions).IgnoreMasterFilters = False
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.DashboardItem).Name = "Bajas por puesto"
        ChartPane6.Name = "Panel 1"
        ChartPane6.PrimaryAxisY.AlwaysShowZeroLevel = True
        ChartPane6.PrimaryAxisY.ShowGridLines = True
        ChartPane6.PrimaryAxisY.TitleVisible = True
        ChartPane6.SecondaryAxisY.AlwaysShowZeroLevel = True
        ChartPane6.SecondaryAxisY.ShowGridLines = False
        ChartPane6.SecondaryAxisY.TitleVisible = True
        SimpleSeries6.AddDataItem("Value", Measure5)
        ChartPane6.Series.AddRange(New DevExpress.DashboardCommon.ChartSeries() {SimpleSeries6})
        Me.ChartDashboardItem4.Panes.AddRange(New DevExpress.DashboardCommon.ChartPane() {ChartPane6})
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.DashboardItem).ParentContainer = Me.DashboardTabPage3
        CType(Me.ChartDashboardItem4, DevExpress.DashboardCommon.DashboardItem).ShowCaption = True
        '
        'frmDash
        '
        Me.DataSources.AddRange(New DevExpress.DashboardCommon.IDashboardDataSource() {Me.DashboardSqlDataSource1, Me.DashboardSqlDataSource2, Me.DashboardSqlDataSource3, Me.DashboardSqlDataSource4, Me.DashboardSqlDataSource5, Me.DashboardSqlDataSource6, Me.DashboardSqlDataSource7})
        Me.Items.AddRange(New DevExpress.DashboardCommon.DashboardItem() {Me.ChartDashboardItem1, Me.PieDashboardItem2, Me.TabContainerDashboardItem1, Me.PieDashboardItem1, Me.PieDashboardItem5, Me.PieDashboardItem6, Me.TreemapDashboardItem1, Me.TreemapDashboardItem2, Me.ChartDashboardItem2, Me.ListBoxDashboardItem1, Me.ChartDashboardItem3, Me.ChartDashboardItem4})
        DashboardLayoutItem4.DashboardItem = Me.ChartDashboardItem1
        DashboardLayoutItem4.Weight = 70.76023391812865R
        DashboardLayoutItem1.DashboardItem = Me.TreemapDashboardItem1
        DashboardLayoutItem1.Weight = 60.52060737527115R
        DashboardLayoutItem5.DashboardItem = Me.TreemapDashboardItem2
        DashboardLayoutItem5.Weight = 39.47939262472885R
        DashboardLayoutGroup5.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutItem1, DashboardLayoutItem5})
        DashboardLayoutGroup5.DashboardItem = Nothing
        DashboardLayoutGroup5.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Horizontal
        DashboardLayoutGroup5.Weight = 29.239766081871345R
        DashboardLayoutGroup2.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutItem4, DashboardLayoutGroup5})
        DashboardLayoutGroup2.DashboardItem = Nothing
        DashboardLayoutGroup2.Weight = 67.99410029498524R
        DashboardLayoutItem6.DashboardItem = Me.PieDashboardItem5
        DashboardLayoutItem6.Weight = 50.058479532163744R
        DashboardLayoutItem7.DashboardItem = Me.PieDashboardItem6
        DashboardLayoutItem7.Weight = 49.941520467836256R
        DashboardLayoutGroup4.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutItem6, DashboardLayoutItem7})
        DashboardLayoutGroup4.DashboardItem = Nothing
        DashboardLayoutGroup4.Weight = 32.00589970501475R
        DashboardLayoutTabPage1.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutGroup2, DashboardLayoutGroup4})
        DashboardLayoutTabPage1.DashboardItem = Me.dashboardTabPage1
        DashboardLayoutTabPage1.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Horizontal
        DashboardLayoutTabPage1.Weight = 100.0R
        DashboardLayoutItem2.DashboardItem = Me.PieDashboardItem1
        DashboardLayoutItem2.Weight = 55.1622418879056R
        DashboardLayoutItem3.DashboardItem = Me.PieDashboardItem2
        DashboardLayoutItem3.Weight = 44.8377581120944R
        DashboardLayoutTabPage3.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutItem2, DashboardLayoutItem3})
        DashboardLayoutTabPage3.DashboardItem = Me.DashboardTabPage2
        DashboardLayoutTabPage3.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Horizontal
        DashboardLayoutTabPage3.Weight = 100.0R
        DashboardLayoutItem8.DashboardItem = Me.ListBoxDashboardItem1
        DashboardLayoutItem8.Weight = 49.941520467836256R
        DashboardLayoutItem9.DashboardItem = Me.ChartDashboardItem2
        DashboardLayoutItem9.Weight = 50.058479532163744R
        DashboardLayoutGroup3.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutItem8, DashboardLayoutItem9})
        DashboardLayoutGroup3.DashboardItem = Nothing
        DashboardLayoutGroup3.Weight = 35.54572271386431R
        DashboardLayoutItem10.DashboardItem = Me.ChartDashboardItem3
        DashboardLayoutItem10.Weight = 50.34324942791762R
        DashboardLayoutItem11.DashboardItem = Me.ChartDashboardItem4
        DashboardLayoutItem11.Weight = 49.65675057208238R
        DashboardLayoutGroup6.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutItem10, DashboardLayoutItem11})
        DashboardLayoutGroup6.DashboardItem = Nothing
        DashboardLayoutGroup6.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Horizontal
        DashboardLayoutGroup6.Weight = 64.45427728613569R
        DashboardLayoutTabPage4.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutGroup3, DashboardLayoutGroup6})
        DashboardLayoutTabPage4.DashboardItem = Me.DashboardTabPage3
        DashboardLayoutTabPage4.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Horizontal
        DashboardLayoutTabPage4.Weight = 100.0R
        DashboardLayoutTabContainer1.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutTabPage1, DashboardLayoutTabPage3, DashboardLayoutTabPage4})
        DashboardLayoutTabContainer1.DashboardItem = Me.TabContainerDashboardItem1
        DashboardLayoutTabContainer1.Weight = 100.0R
        DashboardLayoutGroup1.ChildNodes.AddRange(New DevExpress.DashboardCommon.DashboardLayoutNode() {DashboardLayoutTabContainer1})
        DashboardLayoutGroup1.DashboardItem = Nothing
        DashboardLayoutGroup1.Orientation = DevExpress.DashboardCommon.DashboardLayoutGroupOrientation.Horizontal
        DashboardLayoutGroup1.Weight = 100.0R
        Me.LayoutRoot = DashboardLayoutGroup1
        Me.Title.Text = "Tablero de control"
        CType(Dimension3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DashboardSqlDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dashboardTabPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DashboardSqlDataSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PieDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DashboardSqlDataSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DashboardTabPage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PieDashboardItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DashboardSqlDataSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DashboardTabPage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabContainerDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PieDashboardItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DashboardSqlDataSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DashboardSqlDataSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PieDashboardItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreemapDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreemapDashboardItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DashboardSqlDataSource7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartDashboardItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBoxDashboardItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartDashboardItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Dimension5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Measure5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartDashboardItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' These fields are Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents DashboardSqlDataSource1 As DevExpress.DashboardCommon.DashboardSqlDataSource
    ''' <summary>
    ''' Counts employees per Departamento from DashboardSqlDataSource1; Departamento is a series
    ''' dimension here, not an argument as in the other charts.
    ''' </summary>
    Friend WithEvents ChartDashboardItem1 As DevExpress.DashboardCommon.ChartDashboardItem
    ''' <summary>
    ''' Tab "Personal", which hosts the chart, both treemaps and PieDashboardItem5 and 6.
    ''' </summary>
    Friend WithEvents dashboardTabPage1 As DevExpress.DashboardCommon.DashboardTabPage
    Friend WithEvents DashboardSqlDataSource2 As DevExpress.DashboardCommon.DashboardSqlDataSource
    Friend WithEvents DashboardSqlDataSource3 As DevExpress.DashboardCommon.DashboardSqlDataSource
    Friend WithEvents PieDashboardItem2 As DevExpress.DashboardCommon.PieDashboardItem
    Friend WithEvents DashboardTabPage2 As DevExpress.DashboardCommon.DashboardTabPage
    ''' <summary>
    ''' The page order here (Personal, Sueldos, Bajas) matches the order of
    ''' DashboardLayoutTabContainer1's child nodes.
    ''' </summary>
    Friend WithEvents TabContainerDashboardItem1 As DevExpress.DashboardCommon.TabContainerDashboardItem
    Friend WithEvents DashboardTabPage3 As DevExpress.DashboardCommon.DashboardTabPage
    Friend WithEvents PieDashboardItem1 As DevExpress.DashboardCommon.PieDashboardItem
    ''' <summary>
    ''' Feeds both treemaps, which count nombre per sexo and per estadocivil.
    ''' </summary>
    Friend WithEvents DashboardSqlDataSource4 As DevExpress.DashboardCommon.DashboardSqlDataSource
    Friend WithEvents PieDashboardItem5 As DevExpress.DashboardCommon.PieDashboardItem
    Friend WithEvents DashboardSqlDataSource5 As DevExpress.DashboardCommon.DashboardSqlDataSource
    Friend WithEvents DashboardSqlDataSource6 As DevExpress.DashboardCommon.DashboardSqlDataSource
    Friend WithEvents PieDashboardItem6 As DevExpress.DashboardCommon.PieDashboardItem
    Friend WithEvents TreemapDashboardItem1 As DevExpress.DashboardCommon.TreemapDashboardItem
    Friend WithEvents TreemapDashboardItem2 As DevExpress.DashboardCommon.TreemapDashboardItem
    ''' <summary>
    ''' Feeds the list box and three charts on the Bajas tab, each counting nombrelargo per periodo,
    ''' Departamento or Puesto.
    ''' </summary>
    Friend WithEvents DashboardSqlDataSource7 As DevExpress.DashboardCommon.DashboardSqlDataSource
    Friend WithEvents ChartDashboardItem2 As DevExpress.DashboardCommon.ChartDashboardItem
    ''' <summary>
    ''' The only item set to ignore master filters; it filters by periodo.
    ''' </summary>
    Friend WithEvents ListBoxDashboardItem1 As DevExpress.DashboardCommon.ListBoxDashboardItem
    Friend WithEvents ChartDashboardItem3 As DevExpress.DashboardCommon.ChartDashboardItem
    Friend WithEvents ChartDashboardItem4 As DevExpress.DashboardCommon.ChartDashboardItem
End Class
End Namespace
