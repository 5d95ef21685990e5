Option Strict Off
Option Explicit On

Partial Public Class AdminNETDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmpleadosImportar() As EmpleadosImportarDataTable
        Get
            Return Me.tableEmpleadosImportar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmpleadosHorarios() As EmpleadosHorariosDataTable
        Get
            Return Me.tableEmpleadosHorarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AdminNETDataSet = CType(MyBase.Clone,AdminNETDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePlantilla = CType(MyBase.Tables("Plantilla"),PlantillaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantilla) Is Nothing) Then
                Me.tablePlantilla.InitVars
            End If
        End If
        Me.tablevDepartamentos = CType(MyBase.Tables("vDepartamentos"),vDepartamentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevDepartamentos) Is Nothing) Then
                Me.tablevDepartamentos.InitVars
            End If
        End If
        Me.tablevListaHorarios = CType(MyBase.Tables("vListaHorarios"),vListaHorariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevListaHorarios) Is Nothing) Then
                Me.tablevListaHorarios.InitVars
            End If
        End If
        Me.tablePersonas = CType(MyBase.Tables("Personas"),PersonasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonas) Is Nothing) Then
                Me.tablePersonas.InitVars
            End If
        End If
        Me.tableRelojesChecadores = CType(MyBase.Tables("RelojesChecadores"),RelojesChecadoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelojesChecadores) Is Nothing) Then
                Me.tableRelojesChecadores.InitVars
            End If
        End If
        Me.tableValoresListas = CType(MyBase.Tables("ValoresListas"),ValoresListasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableValoresListas) Is Nothing) Then
                Me.tableValoresListas.InitVars
            End If
        End If
        Me.tablePuestos = CType(MyBase.Tables("Puestos"),PuestosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuestos) Is Nothing) Then
                Me.tablePuestos.InitVars
            End If
        End If
        Me.tableListaAsistenciaPeriodos = CType(MyBase.Tables("ListaAsistenciaPeriodos"),ListaAsistenciaPeriodosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListaAsistenciaPeriodos) Is Nothing) Then
                Me.tableListaAsistenciaPeriodos.InitVars
            End If
        End If
        Me.tablevListaAsistencia = CType(MyBase.Tables("vListaAsistencia"),vListaAsistenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevListaAsistencia) Is Nothing) Then
                Me.tablevListaAsistencia.InitVars
            End If
        End If
        Me.tablevListaAsitenciaDetalle = CType(MyBase.Tables("vListaAsitenciaDetalle"),vListaAsitenciaDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevListaAsitenciaDetalle) Is Nothing) Then
                Me.tablevListaAsitenciaDetalle.InitVars
            End If
        End If
        Me.tableEntidadesFederativas = CType(MyBase.Tables("EntidadesFederativas"),EntidadesFederativasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEntidadesFederativas) Is Nothing) Then
                Me.tableEntidadesFederativas.InitVars
            End If
        End If
        Me.tablevMunicipios = CType(MyBase.Tables("vMunicipios"),vMunicipiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevMunicipios) Is Nothing) Then
                Me.tablevMunicipios.InitVars
            End If
        End If
        Me.tablevHorariosAsignados = CType(MyBase.Tables("vHorariosAsignados"),vHorariosAsignadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevHorariosAsignados) Is Nothing) Then
                Me.tablevHorariosAsignados.InitVars
            End If
        End If
        Me.tableUsuariosPerfiles = CType(MyBase.Tables("UsuariosPerfiles"),UsuariosPerfilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsuariosPerfiles) Is Nothing) Then
                Me.tableUsuariosPerfiles.InitVars
            End If
        End If
        Me.tableHorariosAsignacion = CType(MyBase.Tables("HorariosAsignacion"),HorariosAsignacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHorariosAsignacion) Is Nothing) Then
                Me.tableHorariosAsignacion.InitVars
            End If
        End If
        Me.tablevDetalleAsignaciones = CType(MyBase.Tables("vDetalleAsignaciones"),vDetalleAsignacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevDetalleAsignaciones) Is Nothing) Then
                Me.tablevDetalleAsignaciones.InitVars
            End If
        End If
        Me.tableAutorizaciones = CType(MyBase.Tables("Autorizaciones"),AutorizacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAutorizaciones) Is Nothing) Then
                Me.tableAutorizaciones.InitVars
            End If
        End If
        Me.tableBonosCatalogo = CType(MyBase.Tables("BonosCatalogo"),BonosCatalogoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBonosCatalogo) Is Nothing) Then
                Me.tableBonosCatalogo.InitVars
            End If
        End If
        Me.tablevBonosDetalle = CType(MyBase.Tables("vBonosDetalle"),vBonosDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevBonosDetalle) Is Nothing) Then
                Me.tablevBonosDetalle.InitVars
            End If
        End If
        Me.tablevTiempoExtra = CType(MyBase.Tables("vTiempoExtra"),vTiempoExtraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevTiempoExtra) Is Nothing) Then
                Me.tablevTiempoExtra.InitVars
            End If
        End If
        Me.tablevBonosPeriodos = CType(MyBase.Tables("vBonosPeriodos"),vBonosPeriodosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevBonosPeriodos) Is Nothing) Then
                Me.tablevBonosPeriodos.InitVars
            End If
        End If
        Me.tablevIncidentesDia = CType(MyBase.Tables("vIncidentesDia"),vIncidentesDiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevIncidentesDia) Is Nothing) Then
                Me.tablevIncidentesDia.InitVars
            End If
        End If
        Me.tablevEmpleadosSinHuella = CType(MyBase.Tables("vEmpleadosSinHuella"),vEmpleadosSinHuellaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevEmpleadosSinHuella) Is Nothing) Then
                Me.tablevEmpleadosSinHuella.InitVars
            End If
        End If
        Me.tablevCumpleanios = CType(MyBase.Tables("vCumpleanios"),vCumpleaniosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevCumpleanios) Is Nothing) Then
                Me.tablevCumpleanios.InitVars
            End If
        End If
        Me.tablevVacacionesPendientes = CType(MyBase.Tables("vVacacionesPendientes"),vVacacionesPendientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevVacacionesPendientes) Is Nothing) Then
                Me.tablevVacacionesPendientes.InitVars
            End If
        End If
        Me.tablevVacacionesPorVencer = CType(MyBase.Tables("vVacacionesPorVencer"),vVacacionesPorVencerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevVacacionesPorVencer) Is Nothing) Then
                Me.tablevVacacionesPorVencer.InitVars
            End If
        End If
        Me.tablevUsuariosRelojes = CType(MyBase.Tables("vUsuariosRelojes"),vUsuariosRelojesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevUsuariosRelojes) Is Nothing) Then
                Me.tablevUsuariosRelojes.InitVars
            End If
        End If
        Me.tablevChecadasDetalle = CType(MyBase.Tables("vChecadasDetalle"),vChecadasDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevChecadasDetalle) Is Nothing) Then
                Me.tablevChecadasDetalle.InitVars
            End If
        End If
        Me.tableControlVacaciones = CType(MyBase.Tables("ControlVacaciones"),ControlVacacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableControlVacaciones) Is Nothing) Then
                Me.tableControlVacaciones.InitVars
            End If
        End If
        Me.tableControlVacacionesDias = CType(MyBase.Tables("ControlVacacionesDias"),ControlVacacionesDiasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableControlVacacionesDias) Is Nothing) Then
                Me.tableControlVacacionesDias.InitVars
            End If
        End If
        Me.tablevArchivoEmpleados = CType(MyBase.Tables("vArchivoEmpleados"),vArchivoEmpleadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevArchivoEmpleados) Is Nothing) Then
                Me.tablevArchivoEmpleados.InitVars
            End If
        End If
        Me.tablevUsuarios = CType(MyBase.Tables("vUsuarios"),vUsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevUsuarios) Is Nothing) Then
                Me.tablevUsuarios.InitVars
            End If
        End If
        Me.tablevUsuariosHuellas = CType(MyBase.Tables("vUsuariosHuellas"),vUsuariosHuellasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevUsuariosHuellas) Is Nothing) Then
                Me.tablevUsuariosHuellas.InitVars
            End If
        End If
        Me.tablerptDiasVacaciones = CType(MyBase.Tables("rptDiasVacaciones"),rptDiasVacacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerptDiasVacaciones) Is Nothing) Then
                Me.tablerptDiasVacaciones.InitVars
            End If
        End If
        Me.tableEmpleadosImportar = CType(MyBase.Tables("EmpleadosImportar"),EmpleadosImportarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpleadosImportar) Is Nothing) Then
                Me.tableEmpleadosImportar.InitVars
            End If
        End If
        Me.tableEmpleadosHorarios = CType(MyBase.Tables("EmpleadosHorarios"),EmpleadosHorariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpleadosHorarios) Is Nothing) Then
                Me.tableEmpleadosHorarios.InitVars
            End If
        End If
        Me.relationvListaAsistencia_vListaAsitenciaDetalle = Me.Relations("vListaAsistencia_vListaAsitenciaDetalle")
        Me.relationPlantilla_vHorariosAsignados = Me.Relations("Plantilla_vHorariosAsignados")
        Me.relationControlVacaciones_ControlVacacionesDias = Me.Relations("ControlVacaciones_ControlVacacionesDias")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AdminNETDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AdminNETDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePlantilla = New PlantillaDataTable()
        MyBase.Tables.Add(Me.tablePlantilla)
        Me.tablevDepartamentos = New vDepartamentosDataTable()
        MyBase.Tables.Add(Me.tablevDepartamentos)
        Me.tablevListaHorarios = New vListaHorariosDataTable()
        MyBase.Tables.Add(Me.tablevListaHorarios)
        Me.tablePersonas = New PersonasDataTable()
        MyBase.Tables.Add(Me.tablePersonas)
        Me.tableRelojesChecadores = New RelojesChecadoresDataTable()
        MyBase.Tables.Add(Me.tableRelojesChecadores)
        Me.tableValoresListas = New ValoresListasDataTable()
        MyBase.Tables.Add(Me.tableValoresListas)
        Me.tablePuestos = New PuestosDataTable()
        MyBase.Tables.Add(Me.tablePuestos)
        Me.tableListaAsistenciaPeriodos = New ListaAsistenciaPeriodosDataTable()
        MyBase.Tables.Add(Me.tableListaAsistenciaPeriodos)
        Me.tablevListaAsistencia = New vListaAsistenciaDataTable()
        MyBase.Tables.Add(Me.tablevListaAsistencia)
        Me.tablevListaAsitenciaDetalle = New vListaAsitenciaDetalleDataTable()
        MyBase.Tables.Add(Me.tablevListaAsitenciaDetalle)
        Me.tableEntidadesFederativas = New EntidadesFederativasDataTable()
        MyBase.Tables.Add(Me.tableEntidadesFederativas)
        Me.tablevMunicipios = New vMunicipiosDataTable()
        MyBase.Tables.Add(Me.tablevMunicipios)
        Me.tablevHorariosAsignados = New vHorariosAsignadosDataTable()
        MyBase.Tables.Add(Me.tablevHorariosAsignados)
        Me.tableUsuariosPerfiles = New UsuariosPerfilesDataTable()
        MyBase.Tables.Add(Me.tableUsuariosPerfiles)
        Me.tableHorariosAsignacion = New HorariosAsignacionDataTable()
        MyBase.Tables.Add(Me.tableHorariosAsignacion)
        Me.tablevDetalleAsignaciones = New vDetalleAsignacionesDataTable()
        MyBase.Tables.Add(Me.tablevDetalleAsignaciones)
        Me.tableAutorizaciones = New AutorizacionesDataTable()
        MyBase.Tables.Add(Me.tableAutorizaciones)
        Me.tableBonosCatalogo = New BonosCatalogoDataTable()
        MyBase.Tables.Add(Me.tableBonosCatalogo)
        Me.tablevBonosDetalle = New vBonosDetalleDataTable()
        MyBase.Tables.Add(Me.tablevBonosDetalle)
        Me.tablevTiempoExtra = New vTiempoExtraDataTable()
        MyBase.Tables.Add(Me.tablevTiempoExtra)
        Me.tablevBonosPeriodos = New vBonosPeriodosDataTable()
        MyBase.Tables.Add(Me.tablevBonosPeriodos)
        Me.tablevIncidentesDia = New vIncidentesDiaDataTable()
        MyBase.Tables.Add(Me.tablevIncidentesDia)
        Me.tablevEmpleadosSinHuella = New vEmpleadosSinHuellaDataTable()
        MyBase.Tables.Add(Me.tablevEmpleadosSinHuella)
        Me.tablevCumpleanios = New vCumpleaniosDataTable()
        MyBase.Tables.Add(Me.tablevCumpleanios)
        Me.tablevVacacionesPendientes = New vVacacionesPendientesDataTable()
        MyBase.Tables.Add(Me.tablevVacacionesPendientes)
        Me.tablevVacacionesPorVencer = New vVacacionesPorVencerDataTable()
        MyBase.Tables.Add(Me.tablevVacacionesPorVencer)
        Me.tablevUsuariosRelojes = New vUsuariosRelojesDataTable()
        MyBase.Tables.Add(Me.tablevUsuariosRelojes)
        Me.tablevChecadasDetalle = New vChecadasDetalleDataTable()
        MyBase.Tables.Add(Me.tablevChecadasDetalle)
        Me.tableControlVacaciones = New ControlVacacionesDataTable()
        MyBase.Tables.Add(Me.tableControlVacaciones)
        Me.tableControlVacacionesDias = New ControlVacacionesDiasDataTable()
        MyBase.Tables.Add(Me.tableControlVacacionesDias)
        Me.tablevArchivoEmpleados = New vArchivoEmpleadosDataTable()
        MyBase.Tables.Add(Me.tablevArchivoEmpleados)
        Me.tablevUsuarios = New vUsuariosDataTable()
        MyBase.Tables.Add(Me.tablevUsuarios)
        Me.tablevUsuariosHuellas = New vUsuariosHuellasDataTable()
        MyBase.Tables.Add(Me.tablevUsuariosHuellas)
        Me.tablerptDiasVacaciones = New rptDiasVacacionesDataTable()
        MyBase.Tables.Add(Me.tablerptDiasVacaciones)
        Me.tableEmpleadosImportar = New EmpleadosImportarDataTable()
        MyBase.Tables.Add(Me.tableEmpleadosImportar)
        Me.tableEmpleadosHorarios = New EmpleadosHorariosDataTable()
        MyBase.Tables.Add(Me.tableEmpleadosHorarios)
        Me.relationvListaAsistencia_vListaAsitenciaDetalle = New Global.System.Data.DataRelation("vListaAsistencia_vListaAsitenciaDetalle", New Global.System.Data.DataColumn() {Me.tablevListaAsistencia.idempleadoColumn}, New Global.System.Data.DataColumn() {Me.tablevListaAsitenciaDetalle.idempleadoColumn}, false)
        Me.Relations.Add(Me.relationvListaAsistencia_vListaAsitenciaDetalle)
        Me.relationPlantilla_vHorariosAsignados = New Global.System.Data.DataRelation("Plantilla_vHorariosAsignados", New Global.System.Data.DataColumn() {Me.tablePlantilla.idempleadoColumn}, New Global.System.Data.DataColumn() {Me.tablevHorariosAsignados.IdEmpleadoColumn}, false)
        Me.Relations.Add(Me.relationPlantilla_vHorariosAsignados)
        Me.relationControlVacaciones_ControlVacacionesDias = New Global.System.Data.DataRelation("ControlVacaciones_ControlVacacionesDias", New Global.System.Data.DataColumn() {Me.tableControlVacaciones.IdPeriodoColumn}, New Global.System.Data.DataColumn() {Me.tableControlVacacionesDias.IdPeriodoColumn}, false)
        Me.Relations.Add(Me.relationControlVacaciones_ControlVacacionesDias)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePlantilla() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevDepartamentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevListaHorarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePersonas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRelojesChecadores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeValoresListas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePuestos() As Boolean
        Return false
    End Function
    
End Class
