Partial Public Class AdminNETDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class EmpleadosImportarDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmpleadosImportarRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ZonaSalarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZonaSalario
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CodigoPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPostal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CiudadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCiudad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property NombrePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombrePadre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property NombreMadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreMadre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property NumeroAforeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroAfore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property NumeroFonacotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroFonacot
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CorreoElectronicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorreoElectronico
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ClabeInterbancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClabeInterbancaria
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RegimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ImportarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property LugarNacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugarNacimiento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property EntidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSexo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property FechaNacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaNacimiento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property NumExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumExt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property NumIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumInt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ColoniaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColonia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property BancoPagoElectronicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoPagoElectronico
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SucursalPagoElectronicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSucursalPagoElectronico
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmpleadosImportarRow
            Get
                Return CType(Me.Rows(index), EmpleadosImportarRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event EmpleadosImportarRowChanging As EmpleadosImportarRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event EmpleadosImportarRowChanged As EmpleadosImportarRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event EmpleadosImportarRowDeleting As EmpleadosImportarRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event EmpleadosImportarRowDeleted As EmpleadosImportarRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddEmpleadosImportarRow(ByVal row As EmpleadosImportarRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddEmpleadosImportarRow(ByVal CodigoEmpleado As String, ByVal Nombre As String, ByVal ApellidoPaterno As String, ByVal ApellidoMaterno As String, ByVal ClaveEmpresa As String, ByVal Departamento As String, ByVal Puesto As String, ByVal CURP As String, ByVal EstadoCivil As String, ByVal NumeroSeguroSocial As String, ByVal Homoclave As String, ByVal CuentaPagoElectronico As String, ByVal SueldoDiario As Double, ByVal FechaAlta As Date, ByVal TipoContrato As String, ByVal BaseCotizacionImss As String, ByVal TipoEmpleado As String, ByVal BasePago As String, ByVal FormaPago As String, ByVal ZonaSalario As String, ByVal Telefono As String, ByVal CodigoPostal As Integer, ByVal Calle As String, ByVal Ciudad As String, ByVal Estado As String, ByVal NombrePadre As String, ByVal NombreMadre As String, ByVal NumeroAfore As String, ByVal NumeroFonacot As String, ByVal CorreoElectronico As String, ByVal ClabeInterbancaria As String, ByVal Regimen As String, ByVal Importar As Integer, ByVal Observaciones As String, ByVal LugarNacimiento As String, ByVal Entidad As String, ByVal Sexo As String, ByVal FechaNacimiento As Date, ByVal NumExt As String, ByVal NumInt As String, ByVal Colonia As String, ByVal BancoPagoElectronico As String, ByVal SucursalPagoElectronico As String) As EmpleadosImportarRow
            Dim rowEmpleadosImportarRow As EmpleadosImportarRow = CType(Me.NewRow, EmpleadosImportarRow)
            Dim columnValuesArray() As Object = New Object() {CodigoEmpleado, Nombre, ApellidoPaterno, ApellidoMaterno, ClaveEmpresa, Departamento, Puesto, CURP, EstadoCivil, NumeroSeguroSocial, Homoclave, CuentaPagoElectronico, SueldoDiario, FechaAlta, TipoContrato, BaseCotizacionImss, TipoEmpleado, BasePago, FormaPago, ZonaSalario, Telefono, CodigoPostal, Calle, Ciudad, Estado, NombrePadre, NombreMadre, NumeroAfore, NumeroFonacot, CorreoElectronico, ClabeInterbancaria, Regimen, Importar, Observaciones, LugarNacimiento, Entidad, Sexo, FechaNacimiento, NumExt, NumInt, Colonia, BancoPagoElectronico, SucursalPagoElectronico}
            rowEmpleadosImportarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmpleadosImportarRow)
            Return rowEmpleadosImportarRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmpleadosImportarDataTable = CType(MyBase.Clone, EmpleadosImportarDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmpleadosImportarDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnCodigoEmpleado = MyBase.Columns("CodigoEmpleado")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnApellidoPaterno = MyBase.Columns("ApellidoPaterno")
            Me.columnApellidoMaterno = MyBase.Columns("ApellidoMaterno")
            Me.columnClaveEmpresa = MyBase.Columns("ClaveEmpresa")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnPuesto = MyBase.Columns("Puesto")
            Me.columnCURP = MyBase.Columns("CURP")
            Me.columnEstadoCivil = MyBase.Columns("EstadoCivil")
            Me.columnNumeroSeguroSocial = MyBase.Columns("NumeroSeguroSocial")
            Me.columnHomoclave = MyBase.Columns("Homoclave")
            Me.columnCuentaPagoElectronico = MyBase.Columns("CuentaPagoElectronico")
            Me.columnSueldoDiario = MyBase.Columns("SueldoDiario")
            Me.columnFechaAlta = MyBase.Columns("FechaAlta")
            Me.columnTipoContrato = MyBase.Columns("TipoContrato")
            Me.columnBaseCotizacionImss = MyBase.Columns("BaseCotizacionImss")
            Me.columnTipoEmpleado = MyBase.Columns("TipoEmpleado")
            Me.columnBasePago = MyBase.Columns("BasePago")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnZonaSalario = MyBase.Columns("ZonaSalario")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnCodigoPostal = MyBase.Columns("CodigoPostal")
            Me.columnCalle = MyBase.Columns("Calle")
            Me.columnCiudad = MyBase.Columns("Ciudad")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnNombrePadre = MyBase.Columns("NombrePadre")
            Me.columnNombreMadre = MyBase.Columns("NombreMadre")
            Me.columnNumeroAfore = MyBase.Columns("NumeroAfore")
            Me.columnNumeroFonacot = MyBase.Columns("NumeroFonacot")
            Me.columnCorreoElectronico = MyBase.Columns("CorreoElectronico")
            Me.columnClabeInterbancaria = MyBase.Columns("ClabeInterbancaria")
            Me.columnRegimen = MyBase.Columns("Regimen")
            Me.columnImportar = MyBase.Columns("Importar")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnLugarNacimiento = MyBase.Columns("LugarNacimiento")
            Me.columnEntidad = MyBase.Columns("Entidad")
            Me.columnSexo = MyBase.Columns("Sexo")
            Me.columnFechaNacimiento = MyBase.Columns("FechaNacimiento")
            Me.columnNumExt = MyBase.Columns("NumExt")
            Me.columnNumInt = MyBase.Columns("NumInt")
            Me.columnColonia = MyBase.Columns("Colonia")
            Me.columnBancoPagoElectronico = MyBase.Columns("BancoPagoElectronico")
            Me.columnSucursalPagoElectronico = MyBase.Columns("SucursalPagoElectronico")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnCodigoEmpleado = New Global.System.Data.DataColumn("CodigoEmpleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoEmpleado)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnApellidoPaterno = New Global.System.Data.DataColumn("ApellidoPaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoPaterno)
            Me.columnApellidoMaterno = New Global.System.Data.DataColumn("ApellidoMaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoMaterno)
            Me.columnClaveEmpresa = New Global.System.Data.DataColumn("ClaveEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveEmpresa)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnPuesto = New Global.System.Data.DataColumn("Puesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuesto)
            Me.columnCURP = New Global.System.Data.DataColumn("CURP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURP)
            Me.columnEstadoCivil = New Global.System.Data.DataColumn("EstadoCivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoCivil)
            Me.columnNumeroSeguroSocial = New Global.System.Data.DataColumn("NumeroSeguroSocial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroSeguroSocial)
            Me.columnHomoclave = New Global.System.Data.DataColumn("Homoclave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomoclave)
            Me.columnCuentaPagoElectronico = New Global.System.Data.DataColumn("CuentaPagoElectronico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaPagoElectronico)
            Me.columnSueldoDiario = New Global.System.Data.DataColumn("SueldoDiario", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSueldoDiario)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
            Me.columnTipoContrato = New Global.System.Data.DataColumn("TipoContrato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoContrato)
            Me.columnBaseCotizacionImss = New Global.System.Data.DataColumn("BaseCotizacionImss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCotizacionImss)
            Me.columnTipoEmpleado = New Global.System.Data.DataColumn("TipoEmpleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEmpleado)
            Me.columnBasePago = New Global.System.Data.DataColumn("BasePago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasePago)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnZonaSalario = New Global.System.Data.DataColumn("ZonaSalario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZonaSalario)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnCodigoPostal = New Global.System.Data.DataColumn("CodigoPostal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostal)
            Me.columnCalle = New Global.System.Data.DataColumn("Calle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalle)
            Me.columnCiudad = New Global.System.Data.DataColumn("Ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiudad)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnNombrePadre = New Global.System.Data.DataColumn("NombrePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombrePadre)
            Me.columnNombreMadre = New Global.System.Data.DataColumn("NombreMadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreMadre)
            Me.columnNumeroAfore = New Global.System.Data.DataColumn("NumeroAfore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroAfore)
            Me.columnNumeroFonacot = New Global.System.Data.DataColumn("NumeroFonacot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFonacot)
            Me.columnCorreoElectronico = New Global.System.Data.DataColumn("CorreoElectronico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorreoElectronico)
            Me.columnClabeInterbancaria = New Global.System.Data.DataColumn("ClabeInterbancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabeInterbancaria)
            Me.columnRegimen = New Global.System.Data.DataColumn("Regimen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimen)
            Me.columnImportar = New Global.System.Data.DataColumn("Importar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportar)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnLugarNacimiento = New Global.System.Data.DataColumn("LugarNacimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugarNacimiento)
            Me.columnEntidad = New Global.System.Data.DataColumn("Entidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntidad)
            Me.columnSexo = New Global.System.Data.DataColumn("Sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSexo)
            Me.columnFechaNacimiento = New Global.System.Data.DataColumn("FechaNacimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaNacimiento)
            Me.columnNumExt = New Global.System.Data.DataColumn("NumExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumExt)
            Me.columnNumInt = New Global.System.Data.DataColumn("NumInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumInt)
            Me.columnColonia = New Global.System.Data.DataColumn("Colonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColonia)
            Me.columnBancoPagoElectronico = New Global.System.Data.DataColumn("BancoPagoElectronico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoPagoElectronico)
            Me.columnSucursalPagoElectronico = New Global.System.Data.DataColumn("SucursalPagoElectronico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSucursalPagoElectronico)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewEmpleadosImportarRow() As EmpleadosImportarRow
            Return CType(Me.NewRow, EmpleadosImportarRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmpleadosImportarRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmpleadosImportarRow)
        End Function

    End Class

End Class
