'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AdminNETDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AdminNETDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablePlantilla As PlantillaDataTable
    
    Private tablevDepartamentos As vDepartamentosDataTable
    
    Private tablevListaHorarios As vListaHorariosDataTable
    
    Private tablePersonas As PersonasDataTable
    
    Private tableRelojesChecadores As RelojesChecadoresDataTable
    
    Private tableValoresListas As ValoresListasDataTable
    
    Private tablePuestos As PuestosDataTable
    
    Private tableListaAsistenciaPeriodos As ListaAsistenciaPeriodosDataTable
    
    Private tablevListaAsistencia As vListaAsistenciaDataTable
    
    Private tablevListaAsitenciaDetalle As vListaAsitenciaDetalleDataTable
    
    Private tableEntidadesFederativas As EntidadesFederativasDataTable
    
    Private tablevMunicipios As vMunicipiosDataTable
    
    Private tablevHorariosAsignados As vHorariosAsignadosDataTable
    
    Private tableUsuariosPerfiles As UsuariosPerfilesDataTable
    
    Private tableHorariosAsignacion As HorariosAsignacionDataTable
    
    Private tablevDetalleAsignaciones As vDetalleAsignacionesDataTable
    
    Private tableAutorizaciones As AutorizacionesDataTable
    
    Private tableBonosCatalogo As BonosCatalogoDataTable
    
    Private tablevBonosDetalle As vBonosDetalleDataTable
    
    Private tablevTiempoExtra As vTiempoExtraDataTable
    
    Private tablevBonosPeriodos As vBonosPeriodosDataTable
    
    Private tablevIncidentesDia As vIncidentesDiaDataTable
    
    Private tablevEmpleadosSinHuella As vEmpleadosSinHuellaDataTable
    
    Private tablevCumpleanios As vCumpleaniosDataTable
    
    Private tablevVacacionesPendientes As vVacacionesPendientesDataTable
    
    Private tablevVacacionesPorVencer As vVacacionesPorVencerDataTable
    
    Private tablevUsuariosRelojes As vUsuariosRelojesDataTable
    
    Private tablevChecadasDetalle As vChecadasDetalleDataTable
    
    Private tableControlVacaciones As ControlVacacionesDataTable
    
    Private tableControlVacacionesDias As ControlVacacionesDiasDataTable
    
    Private tablevArchivoEmpleados As vArchivoEmpleadosDataTable
    
    Private tablevUsuarios As vUsuariosDataTable
    
    Private tablevUsuariosHuellas As vUsuariosHuellasDataTable
    
    Private tablerptDiasVacaciones As rptDiasVacacionesDataTable
    
    Private tableEmpleadosImportar As EmpleadosImportarDataTable
    
    Private tableEmpleadosHorarios As EmpleadosHorariosDataTable
    
    Private relationvListaAsistencia_vListaAsitenciaDetalle As Global.System.Data.DataRelation
    
    Private relationPlantilla_vHorariosAsignados As Global.System.Data.DataRelation
    
    Private relationControlVacaciones_ControlVacacionesDias As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Plantilla")) Is Nothing) Then
                MyBase.Tables.Add(New PlantillaDataTable(ds.Tables("Plantilla")))
            End If
            If (Not (ds.Tables("vDepartamentos")) Is Nothing) Then
                MyBase.Tables.Add(New vDepartamentosDataTable(ds.Tables("vDepartamentos")))
            End If
            If (Not (ds.Tables("vListaHorarios")) Is Nothing) Then
                MyBase.Tables.Add(New vListaHorariosDataTable(ds.Tables("vListaHorarios")))
            End If
            If (Not (ds.Tables("Personas")) Is Nothing) Then
                MyBase.Tables.Add(New PersonasDataTable(ds.Tables("Personas")))
            End If
            If (Not (ds.Tables("RelojesChecadores")) Is Nothing) Then
                MyBase.Tables.Add(New RelojesChecadoresDataTable(ds.Tables("RelojesChecadores")))
            End If
            If (Not (ds.Tables("ValoresListas")) Is Nothing) Then
                MyBase.Tables.Add(New ValoresListasDataTable(ds.Tables("ValoresListas")))
            End If
            If (Not (ds.Tables("Puestos")) Is Nothing) Then
                MyBase.Tables.Add(New PuestosDataTable(ds.Tables("Puestos")))
            End If
            If (Not (ds.Tables("ListaAsistenciaPeriodos")) Is Nothing) Then
                MyBase.Tables.Add(New ListaAsistenciaPeriodosDataTable(ds.Tables("ListaAsistenciaPeriodos")))
            End If
            If (Not (ds.Tables("vListaAsistencia")) Is Nothing) Then
                MyBase.Tables.Add(New vListaAsistenciaDataTable(ds.Tables("vListaAsistencia")))
            End If
            If (Not (ds.Tables("vListaAsitenciaDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New vListaAsitenciaDetalleDataTable(ds.Tables("vListaAsitenciaDetalle")))
            End If
            If (Not (ds.Tables("EntidadesFederativas")) Is Nothing) Then
                MyBase.Tables.Add(New EntidadesFederativasDataTable(ds.Tables("EntidadesFederativas")))
            End If
            If (Not (ds.Tables("vMunicipios")) Is Nothing) Then
                MyBase.Tables.Add(New vMunicipiosDataTable(ds.Tables("vMunicipios")))
            End If
            If (Not (ds.Tables("vHorariosAsignados")) Is Nothing) Then
                MyBase.Tables.Add(New vHorariosAsignadosDataTable(ds.Tables("vHorariosAsignados")))
            End If
            If (Not (ds.Tables("UsuariosPerfiles")) Is Nothing) Then
                MyBase.Tables.Add(New UsuariosPerfilesDataTable(ds.Tables("UsuariosPerfiles")))
            End If
            If (Not (ds.Tables("HorariosAsignacion")) Is Nothing) Then
                MyBase.Tables.Add(New HorariosAsignacionDataTable(ds.Tables("HorariosAsignacion")))
            End If
            If (Not (ds.Tables("vDetalleAsignaciones")) Is Nothing) Then
                MyBase.Tables.Add(New vDetalleAsignacionesDataTable(ds.Tables("vDetalleAsignaciones")))
            End If
            If (Not (ds.Tables("Autorizaciones")) Is Nothing) Then
                MyBase.Tables.Add(New AutorizacionesDataTable(ds.Tables("Autorizaciones")))
            End If
            If (Not (ds.Tables("BonosCatalogo")) Is Nothing) Then
                MyBase.Tables.Add(New BonosCatalogoDataTable(ds.Tables("BonosCatalogo")))
            End If
            If (Not (ds.Tables("vBonosDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New vBonosDetalleDataTable(ds.Tables("vBonosDetalle")))
            End If
            If (Not (ds.Tables("vTiempoExtra")) Is Nothing) Then
                MyBase.Tables.Add(New vTiempoExtraDataTable(ds.Tables("vTiempoExtra")))
            End If
            If (Not (ds.Tables("vBonosPeriodos")) Is Nothing) Then
                MyBase.Tables.Add(New vBonosPeriodosDataTable(ds.Tables("vBonosPeriodos")))
            End If
            If (Not (ds.Tables("vIncidentesDia")) Is Nothing) Then
                MyBase.Tables.Add(New vIncidentesDiaDataTable(ds.Tables("vIncidentesDia")))
            End If
            If (Not (ds.Tables("vEmpleadosSinHuella")) Is Nothing) Then
                MyBase.Tables.Add(New vEmpleadosSinHuellaDataTable(ds.Tables("vEmpleadosSinHuella")))
            End If
            If (Not (ds.Tables("vCumpleanios")) Is Nothing) Then
                MyBase.Tables.Add(New vCumpleaniosDataTable(ds.Tables("vCumpleanios")))
            End If
            If (Not (ds.Tables("vVacacionesPendientes")) Is Nothing) Then
                MyBase.Tables.Add(New vVacacionesPendientesDataTable(ds.Tables("vVacacionesPendientes")))
            End If
            If (Not (ds.Tables("vVacacionesPorVencer")) Is Nothing) Then
                MyBase.Tables.Add(New vVacacionesPorVencerDataTable(ds.Tables("vVacacionesPorVencer")))
            End If
            If (Not (ds.Tables("vUsuariosRelojes")) Is Nothing) Then
                MyBase.Tables.Add(New vUsuariosRelojesDataTable(ds.Tables("vUsuariosRelojes")))
            End If
            If (Not (ds.Tables("vChecadasDetalle")) Is Nothing) Then
                MyBase.Tables.Add(New vChecadasDetalleDataTable(ds.Tables("vChecadasDetalle")))
            End If
            If (Not (ds.Tables("ControlVacaciones")) Is Nothing) Then
                MyBase.Tables.Add(New ControlVacacionesDataTable(ds.Tables("ControlVacaciones")))
            End If
            If (Not (ds.Tables("ControlVacacionesDias")) Is Nothing) Then
                MyBase.Tables.Add(New ControlVacacionesDiasDataTable(ds.Tables("ControlVacacionesDias")))
            End If
            If (Not (ds.Tables("vArchivoEmpleados")) Is Nothing) Then
                MyBase.Tables.Add(New vArchivoEmpleadosDataTable(ds.Tables("vArchivoEmpleados")))
            End If
            If (Not (ds.Tables("vUsuarios")) Is Nothing) Then
                MyBase.Tables.Add(New vUsuariosDataTable(ds.Tables("vUsuarios")))
            End If
            If (Not (ds.Tables("vUsuariosHuellas")) Is Nothing) Then
                MyBase.Tables.Add(New vUsuariosHuellasDataTable(ds.Tables("vUsuariosHuellas")))
            End If
            If (Not (ds.Tables("rptDiasVacaciones")) Is Nothing) Then
                MyBase.Tables.Add(New rptDiasVacacionesDataTable(ds.Tables("rptDiasVacaciones")))
            End If
            If (Not (ds.Tables("EmpleadosImportar")) Is Nothing) Then
                MyBase.Tables.Add(New EmpleadosImportarDataTable(ds.Tables("EmpleadosImportar")))
            End If
            If (Not (ds.Tables("EmpleadosHorarios")) Is Nothing) Then
                MyBase.Tables.Add(New EmpleadosHorariosDataTable(ds.Tables("EmpleadosHorarios")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Plantilla() As PlantillaDataTable
        Get
            Return Me.tablePlantilla
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vDepartamentos() As vDepartamentosDataTable
        Get
            Return Me.tablevDepartamentos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vListaHorarios() As vListaHorariosDataTable
        Get
            Return Me.tablevListaHorarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Personas() As PersonasDataTable
        Get
            Return Me.tablePersonas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RelojesChecadores() As RelojesChecadoresDataTable
        Get
            Return Me.tableRelojesChecadores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ValoresListas() As ValoresListasDataTable
        Get
            Return Me.tableValoresListas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Puestos() As PuestosDataTable
        Get
            Return Me.tablePuestos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListaAsistenciaPeriodos() As ListaAsistenciaPeriodosDataTable
        Get
            Return Me.tableListaAsistenciaPeriodos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vListaAsistencia() As vListaAsistenciaDataTable
        Get
            Return Me.tablevListaAsistencia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vListaAsitenciaDetalle() As vListaAsitenciaDetalleDataTable
        Get
            Return Me.tablevListaAsitenciaDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EntidadesFederativas() As EntidadesFederativasDataTable
        Get
            Return Me.tableEntidadesFederativas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vMunicipios() As vMunicipiosDataTable
        Get
            Return Me.tablevMunicipios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vHorariosAsignados() As vHorariosAsignadosDataTable
        Get
            Return Me.tablevHorariosAsignados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UsuariosPerfiles() As UsuariosPerfilesDataTable
        Get
            Return Me.tableUsuariosPerfiles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HorariosAsignacion() As HorariosAsignacionDataTable
        Get
            Return Me.tableHorariosAsignacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vDetalleAsignaciones() As vDetalleAsignacionesDataTable
        Get
            Return Me.tablevDetalleAsignaciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Autorizaciones() As AutorizacionesDataTable
        Get
            Return Me.tableAutorizaciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BonosCatalogo() As BonosCatalogoDataTable
        Get
            Return Me.tableBonosCatalogo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vBonosDetalle() As vBonosDetalleDataTable
        Get
            Return Me.tablevBonosDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vTiempoExtra() As vTiempoExtraDataTable
        Get
            Return Me.tablevTiempoExtra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vBonosPeriodos() As vBonosPeriodosDataTable
        Get
            Return Me.tablevBonosPeriodos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vIncidentesDia() As vIncidentesDiaDataTable
        Get
            Return Me.tablevIncidentesDia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vEmpleadosSinHuella() As vEmpleadosSinHuellaDataTable
        Get
            Return Me.tablevEmpleadosSinHuella
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vCumpleanios() As vCumpleaniosDataTable
        Get
            Return Me.tablevCumpleanios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vVacacionesPendientes() As vVacacionesPendientesDataTable
        Get
            Return Me.tablevVacacionesPendientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vVacacionesPorVencer() As vVacacionesPorVencerDataTable
        Get
            Return Me.tablevVacacionesPorVencer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vUsuariosRelojes() As vUsuariosRelojesDataTable
        Get
            Return Me.tablevUsuariosRelojes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vChecadasDetalle() As vChecadasDetalleDataTable
        Get
            Return Me.tablevChecadasDetalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ControlVacaciones() As ControlVacacionesDataTable
        Get
            Return Me.tableControlVacaciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ControlVacacionesDias() As ControlVacacionesDiasDataTable
        Get
            Return Me.tableControlVacacionesDias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vArchivoEmpleados() As vArchivoEmpleadosDataTable
        Get
            Return Me.tablevArchivoEmpleados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vUsuarios() As vUsuariosDataTable
        Get
            Return Me.tablevUsuarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vUsuariosHuellas() As vUsuariosHuellasDataTable
        Get
            Return Me.tablevUsuariosHuellas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rptDiasVacaciones() As rptDiasVacacionesDataTable
        Get
            Return Me.tablerptDiasVacaciones
        End Get
    End Property
    
End Class
