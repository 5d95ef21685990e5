' Loads, creates and stores one employee record in SQL Server, and reads or replaces the
' employee's photo. The constructor fills the private mEmpleado structure, either with fixed
' defaults for a new employee (id 0) or from a join over Empleados, Departamentos, Puestos,
' TipoPeriodos and Turnos plus a separate EmpleadosDirecciones row. Coded columns are turned into
' display text through ListaCamposEmpleados by Get_UserValueList. Callers read or replace the
' whole structure through the Empleado property, then call GuardarEmpleado or ImportarEmpleado,
' which pass every field to a stored procedure and copy back the code and id it returns.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data.Sql
Imports DxDAO
Imports Utileria
Imports DataBase_Functions

''' <summary>
''' Each instance holds a single employee in mEmpleado, and every save or load method reads or
''' writes that one structure, so an instance is tied to one record at a time.
''' </summary>
Public Class clsEmpleados

    ''' <summary>
    ''' Flat value type with every employee field in display form: coded columns are already
    ''' translated to their list text, and the address comes from a second table.
    ''' </summary>
    Public Structure EmpleadoDefinicion

        Public IdEmpleado As Integer
        Public Departamento As String
        Public Puesto As String
        Public TipoPeriodo As String
        Public Turno As String
        Public CodigoEmpleado As String
        Public Nombre As String
        Public Fotografia As Byte
        Public ApellidoPaterno As String
        Public ApellidoMaterno As String
        ''' <summary>
        ''' Date.MinValue for a new employee until a caller sets it; it also supplies the yyMMdd
        ''' segment of CURP and RFC.
        ''' </summary>
        Public FechaNacimiento As Date
        Public LugarNacimiento As String
        Public EstadoCivil As String
        Public NSS As String
        Public UMF As Integer
        Public Sexo As String
        ''' <summary>
        ''' Built on load as the stored CURPI prefix, then the birth date as yyMMdd, then the stored
        ''' CURPF suffix.
        ''' </summary>
        Public CURP As String
        ''' <summary>
        ''' Built on load as the stored RFC prefix, then the birth date as yyMMdd, then the stored
        ''' Homoclave.
        ''' </summary>
        Public RFC As String
        Public CuentaPago As String
        Public SucursalPago As String
        Public BancoPago As String
        Public EstadoEmpleado As String
        ''' <summary>
        ''' Loaded from, and saved to, the SueldoDiario column.
        ''' </summary>
        Public Sueldo As Double
        Public FechaAlta As Date
        Public TipoContrato As String
        Public BaseCotizacion As String
        Public TipoEmpleado As String
        Public BasePago As String
        Public FormaPago As String
        Public ZonaSalario As String
        Public Telefono As String
        Public CodigoPostal As Integer
        Public Calle As String
        Public NumeroExt As String
        Public NumeroInt As String
        Public Colonia As String
        Public Ciudad As String
        ''' <summary>
        ''' Filled from the Municipio column of EmpleadosDirecciones.
        ''' </summary>
        Public Poblacion As String
        Public Estado As String
        Public NombrePadre As String
        Public NombreMadre As String
        Public NumeroAfore As String
        Public NumeroFonacot As String
        Public CorreoElectronico As String
        ''' <summary>
        ''' Holds the RegimenFiscal list text after load; a new employee starts with "Sueldos".
        ''' </summary>
        Public TipoRegimen As String
        Public ClabeInterbancaria As String
        ''' <summary>
        ''' Holds the state name from ENTIDADESFEDERATIVAS, not the key stored on the employee row.
        ''' </summary>
        Public EntidadFederativa As String
        ''' <summary>
        ''' "N" for a new employee; a loaded one gets the stored value, or 0 when the column is
        ''' null.
        ''' </summary>
        Public TieneHorario As String
        Public ClaveEmpresa As String
        Public EnviadoNominas As Integer
        Public UserID As Integer
    End Structure

    ''' <summary>
    ''' Selects which list Get_UserValueList searches; each member maps to one listado name used in
    ''' ListaCamposEmpleados.
    ''' </summary>
    Private Enum TipoListado
        BaseCotizacionIMSS = 1
        BasePago = 2
        EstadoCivil = 3
        EstadoEmpleado = 4
        FormaPago = 5
        Sexo = 6
        TipoContrato = 7
        TipoEmpleado = 8
        ZonaSalario = 9
        Estados = 10
        Entidades = 11
        Banco = 12
        RegimenFiscal = 13
    End Enum

    Dim mEmpleado As EmpleadoDefinicion
    ''' <summary>
    ''' Because EmpleadoDefinicion is a structure, the getter hands out a copy: to change one field
    ''' a caller must take the value, edit it and assign the whole structure back before saving.
    ''' </summary>
    Public Property Empleado() As EmpleadoDefinicion
        Get
            Return mEmpleado
        End Get
        Set(ByVal value As EmpleadoDefinicion)
            mEmpleado = value
        End Set
    End Property
    ''' <summary>
    ''' An id of 0 means a new employee with defaults; any other id loads that employee at once, so
    ''' a missing id fails here, in the constructor.
    ''' </summary>
    Public Sub New(ByVal IdEmpleado As Integer)

        ' Resets every field to its type default before the id is set, so nothing carries over
        ' into the structure.
        mEmpleado = Nothing
        mEmpleado.IdEmpleado = IdEmpleado
        If IdEmpleado = 0 Then
            InicializaEmpleado()
            Exit Sub
        End If
        ObtieneDatosEmpleado()
    End Sub
    ''' <summary>
    ''' Fills mEmpleado from the employee row and its address row, translating coded columns into
    ''' list text on the way. Every column not wrapped in ISNULL must hold a value, since assigning
    ''' DBNull to a String, Date or numeric field throws an InvalidCastException.
    ''' </summary>
    Private Sub ObtieneDatosEmpleado()

        ' The inner joins mean an employee with no matching department or position gives no row;
        ' period and shift use left joins with ISNULL, so a missing one becomes an empty string.
        Dim row As DataRow = Globales.AdminNET.Get_Data("SELECT d.descripcion as Departamento,p.descripcion as " & _
                                 "Puesto,ISNULL(t.NOMBRETIPOPERIODO,'') as TipoPeriodo,ISNULL(n.Descripcion,'') as Turno,CodigoEmpleado,Nombre," & _
                                 "Fotografia,Apellidopaterno,Apellidomaterno,Nombrelargo," & _
                                 "FechaNacimiento,LugarNacimiento,EstadoCivil,Sexo," & _
                                 "CURPI,CURPF,NumeroSeguroSocial,UMF,RFC,Homoclave," & _
                                 "CuentaPagoElectronico,SucursalPagoElectronico," & _
                                 "BancoPagoElectronico,EstadoEmpleado,SueldoDiario," & _
                                 "FechaAlta,TipoContrato,BaseCotizacionIMSS,TipoEmpleado," & _
                                 "BasePago,FormaPago,ZonaSalario,Telefono," & _
                                 "CodigoPostal,Direccion,Poblacion,Estado,NombrePadre,NombreMadre," & _
                                 "NumeroAfore,NumeroFonacot,CorreoElectronico," & _
                                 "isnull(TipoRegimen,0) AS TipoRegimen,ClabeInterbancaria," & _
                                 "EntidadFederativa,isnull(TieneHorario,0) as TieneHorario,ClaveEmpresa," & _
                                 "EnviadoNominas,isnull(UserID,0) as UserID," & _
                                 "EstadoEmpleado FROM Empleados e inner join Departamentos d on e.iddepartamento=d.IdDepartamento " & _
                                 "inner join Puestos p on e.idpuesto=p.idpuesto LEFT join TipoPeriodos t on e.idtipoperiodo=t.idtipoperiodo " & _
                                 "LEFT join Turnos n on e.idturno=n.idturno where e.idempleado=" & mEmpleado.IdEmpleado)
        ' Each assignment converts the Object column to the field's type implicitly, so a column
        ' whose type does not fit the field throws here.
        mEmpleado.CodigoEmpleado = row("CodigoEmpleado")
        mEmpleado.Departamento = row("Departamento")
        mEmpleado.TipoPeriodo = row("TipoPeriodo")
        mEmpleado.Puesto = row("Puesto")
        mEmpleado.Turno = row("Turno")
        mEmpleado.UserID = row("UserID")
        mEmpleado.Nombre = row("Nombre")
        mEmpleado.ApellidoMaterno = row("ApellidoMaterno")
        mEmpleado.ApellidoPaterno = row("ApellidoPaterno")
        mEmpleado.FechaNacimiento = row("FechaNacimiento")
        mEmpleado.LugarNacimiento = row("LugarNacimiento")
        ' Each coded column is replaced by the valorusuario text of its list; a code with no list
        ' entry gets whatever Select_Str returns for an empty result.
        mEmpleado.EstadoCivil = Get_UserValueList(TipoListado.EstadoCivil, row("EstadoCivil"))
        mEmpleado.Sexo = Get_UserValueList(TipoListado.Sexo, row("Sexo"))
        ' With CURPI "ABCD", a birth date of 7 March 1985 and CURPF "HDFRRN05", the date gives
        ' "850307" and CURP becomes "ABCD850307HDFRRN05", 18 characters.
        mEmpleado.CURP = CStr(row("CURPI")) & mEmpleado.FechaNacimiento.ToString("yyMMdd") & CStr(row("CURPF"))
        mEmpleado.RFC = CStr(row("RFC")) & mEmpleado.FechaNacimiento.ToString("yyMMdd") & CStr(row("Homoclave"))
        mEmpleado.CuentaPago = row("CuentaPagoElectronico")
        mEmpleado.SucursalPago = row("SucursalPagoElectronico")
        mEmpleado.BancoPago = Get_UserValueList(TipoListado.Banco, row("BancoPagoElectronico"))
        mEmpleado.EstadoEmpleado = Get_UserValueList(TipoListado.EstadoEmpleado, row("EstadoEmpleado"))
        mEmpleado.Sueldo = row("SueldoDiario")
        mEmpleado.FechaAlta = row("FechaAlta")
        mEmpleado.TipoContrato = Get_UserValueList(TipoListado.TipoContrato, row("TipoContrato"))
        mEmpleado.BaseCotizacion = Get_UserValueList(TipoListado.BaseCotizacionIMSS, row("BaseCotizacionIMSS"))
        mEmpleado.TipoEmpleado = Get_UserValueList(TipoListado.TipoEmpleado, row("TipoEmpleado"))
        mEmpleado.BasePago = Get_UserValueList(TipoListado.BasePago, row("BasePago"))
        mEmpleado.FormaPago = Get_UserValueList(TipoListado.FormaPago, row("FormaPago"))
        mEmpleado.ZonaSalario = Get_UserValueList(TipoListado.ZonaSalario, row("ZonaSalario"))
        mEmpleado.Telefono = row("Telefono")
        mEmpleado.CodigoPostal = row("CodigoPostal")
        mEmpleado.UMF = row("UMF")
        mEmpleado.NSS = row("NumeroSeguroSocial")
        mEmpleado.NombrePadre = row("NombrePadre")
        ' The address lives in a separate table; ISNULL turns each null column into an empty
        ' string, or 0 for the postal code.
        Dim RowD As DataRow = Globales.AdminNET.Get_Data("select isnull(calle,'') as calle,isnull(Numero,'') as Numero," & _
                                                         "isnull(Interior,'') as Interior,isnull(Colonia,'') as Colonia," & _
                                                         "isnull(Ciudad,'') as Ciudad,isnull(Municipio,'') as Municipio," & _
                                                         "isnull(Estado,'') as Estado,isnull(CodigoPostal,0) as CodigoPostal from EmpleadosDirecciones where idempleado=" & _
                                                         mEmpleado.IdEmpleado)
        ' With no address row every address field is left blank; CodigoPostal stays as read from
        ' the employee row.
        If RowD Is Nothing Then
            mEmpleado.NumeroExt = ""
            mEmpleado.NumeroInt = ""
            mEmpleado.Colonia = ""
            mEmpleado.Ciudad = ""
            mEmpleado.Poblacion = ""
            mEmpleado.Estado = ""
            mEmpleado.Calle = ""
        Else
            mEmpleado.Calle = RowD("calle")
            mEmpleado.NumeroExt = RowD("Numero")
            mEmpleado.NumeroInt = RowD("Interior")
            mEmpleado.Colonia = RowD("Colonia")
            mEmpleado.Ciudad = RowD("Ciudad")
            mEmpleado.Poblacion = RowD("Municipio")
            mEmpleado.Estado = RowD("Estado")
        End If

        mEmpleado.NombreMadre = row("NombreMadre")
        mEmpleado.NumeroAfore = row("NumeroAfore")
        mEmpleado.NumeroFonacot = row("NumeroFonacot")
        mEmpleado.CorreoElectronico = row("CorreoElectronico")
        ' A null TipoRegimen comes back as 0 from the ISNULL in the query, so it goes through the
        ' list lookup with "0"; only a stored empty string takes this branch, which assigns 0 and
        ' so stores "0".
        If CStr(row("TipoRegimen")) = "" Then
            mEmpleado.TipoRegimen = 0
        Else
            mEmpleado.TipoRegimen = Get_UserValueList(TipoListado.RegimenFiscal, row("TipoRegimen"))
        End If

        mEmpleado.ClabeInterbancaria = row("ClabeInterbancaria")
        ' The employee row keeps a CURP state key; the key is translated into the state name held
        ' in ENTIDADESFEDERATIVAS, with single quotes doubled inside the literal.
        mEmpleado.EntidadFederativa = Globales.AdminNET.Select_Str("SELECT ESTADO FROM ENTIDADESFEDERATIVAS WHERE CLAVEESTADOCURP='" & Replace(CStr(row("EntidadFederativa")), "'", "''") & "'")
        mEmpleado.TieneHorario = row("TieneHorario")
        mEmpleado.ClaveEmpresa = row("ClaveEmpresa")
        mEmpleado.EnviadoNominas = row("EnviadoNominas")


    End Sub
    ''' <summary>
    ''' Defaults for a new employee, already in display form, so they are what the stored procedures
    ''' receive if the caller changes nothing.
    ''' </summary>
    Private Sub InicializaEmpleado()

        mEmpleado.CodigoEmpleado = ""
        mEmpleado.Departamento = "(NINGUNO)"
        mEmpleado.TipoPeriodo = "SEMANAL"
        mEmpleado.Puesto = "(NINGUNO)"
        mEmpleado.Turno = "MIXTO"

        mEmpleado.UserID = 0
        mEmpleado.Nombre = ""

        ' Informacion Personal
        mEmpleado.ApellidoMaterno = ""
        mEmpleado.ApellidoPaterno = ""
        ' Date.MinValue lies outside the range of SQL DateTime, so a birth date must be set before
        ' GuardarEmpleado or ImportarEmpleado, or their execution fails and only a message box
        ' appears.
        mEmpleado.FechaNacimiento = Date.MinValue
        mEmpleado.LugarNacimiento = ""
        mEmpleado.EstadoCivil = "NO INDICADO"
        mEmpleado.NSS = ""
        mEmpleado.UMF = 0
        mEmpleado.Calle = ""
        mEmpleado.NumeroExt = ""
        mEmpleado.NumeroInt = ""
        mEmpleado.Colonia = ""
        mEmpleado.Ciudad = ""
        mEmpleado.Sexo = "NO INDICADO"
        mEmpleado.CURP = ""
        mEmpleado.RFC = ""

        ' Informacion de Pago
        mEmpleado.CuentaPago = ""
        mEmpleado.SucursalPago = ""
        ' A fixed bank name is the starting value; it is sent as text in @bancopagoelectronico.
        mEmpleado.BancoPago = "BANAMEX"

        ' Estado del Empleado
        mEmpleado.EstadoEmpleado = "Activo"

        ' Informacion del Trabajo
        mEmpleado.Sueldo = 0
        ' The hire date starts as the moment the object was built, including the time of day.
        mEmpleado.FechaAlta = Now
        mEmpleado.TipoContrato = "Contrato trabajo tiempo indeterminado"
        mEmpleado.BaseCotizacion = "Fijo"
        mEmpleado.TipoEmpleado = "Confianza"
        mEmpleado.BasePago = "Sueldo"
        mEmpleado.FormaPago = "Transferencia electrónica de fondos"
        mEmpleado.ZonaSalario = "Zona A"

        ' Contactos
        mEmpleado.Telefono = ""
        mEmpleado.CodigoPostal = 0
        mEmpleado.Poblacion = ""
        mEmpleado.Estado = ""
        mEmpleado.NombrePadre = ""
        mEmpleado.NombreMadre = ""
        mEmpleado.NumeroAfore = ""
        mEmpleado.NumeroFonacot = ""

        ' Otros
        mEmpleado.CorreoElectronico = ""
        mEmpleado.TipoRegimen = "Sueldos"
        mEmpleado.ClabeInterbancaria = ""
        mEmpleado.EntidadFederativa = ""
        mEmpleado.TieneHorario = "N"
        ' A fixed company key is the default; it goes to @ClaveEmpresa, which allows 10
        ' characters.
        mEmpleado.ClaveEmpresa = "SOLREVEL"
        mEmpleado.EnviadoNominas = 0

    End Sub
    ''' <summary>
    ''' Reads the stored photo bytes for the given id, ignoring mEmpleado, and wraps them in a
    ''' MemoryStream that the caller must dispose. A null photo or missing row fails before the
    ''' stream is made.
    ''' </summary>
    Public Function ObtieneImagen(ByVal IdEmpleado As Integer) As MemoryStream

        Dim row As DataRow = Globales.AdminNET.Get_Data("select fotografia from empleados where idempleado=" & IdEmpleado)
        ' The cast to Byte() needs a non-null binary value in the column.
        Dim blob As Byte() = row("fotografia")

        Return New MemoryStream(blob)

    End Function
    ''' <summary>
    ''' Replaces the stored photo with the image shown in the PictureBox, re-encoded as JPEG. It
    ''' returns True only when the update runs without an exception; any failure, including an empty
    ''' PictureBox, is logged through RegistraSuceso and gives False.
    ''' </summary>
    Public Function ActualizaImagen(IdEmpleado As Integer, Imagen As PictureBox) As Boolean

        Dim res As Boolean = False

        Try
            Using Conn As New SqlConnection(Globales.AdminNET.Conexion)
                Dim CmdW As New SqlCommand
                CmdW.Connection = Conn
                CmdW.CommandText = "update empleados set fotografia=@fotografia where idempleado=" & IdEmpleado
                ' The bytes go in a parameter typed Image, while the id is joined into the SQL
                ' text as an integer.
                CmdW.Parameters.Add("@fotografia", SqlDbType.Image)

                Dim ms As New MemoryStream
                ' The image is encoded into memory first, so the update sends JPEG bytes whatever
                ' format the picture was loaded from.
                Imagen.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)

                CmdW.Parameters("@fotografia").Value = ms.ToArray()

                Conn.Open()
                CmdW.ExecuteNonQuery()
                Conn.Close()
            End Using

            ' Reached only after ExecuteNonQuery returns; an update that matches no row still
            ' counts as success here.
            res = True
        Catch ex As Exception
            Globales.AdminNET.RegistraSuceso("Almacenando imágen de empleado", ex.Message)
        End Try

        Return res

    End Function
    ''' <summary>
    ''' Maps the list kind to its listado name, then looks up the user text whose valorcampo equals
    ''' FieldValue, doubling single quotes in the value.
    ''' </summary>
    Private Function Get_UserValueList(Listado As TipoListado, FieldValue As String) As String

        Dim Retorno As String = String.Empty
        Select Case Listado
            Case TipoListado.BaseCotizacionIMSS
                Retorno = "BaseCotizacionIMSS"
            Case TipoListado.BasePago
                Retorno = "BasePago"
            Case TipoListado.EstadoCivil
                Retorno = "EstadoCivil"
            Case TipoListado.EstadoEmpleado
                Retorno = "EstadoEmpleado"
            Case TipoListado.FormaPago
                Retorno = "FormaPago"
            Case TipoListado.Sexo
                Retorno = "Sexo"
            Case TipoListado.TipoContrato
                Retorno = "TipoContrato"
            Case TipoListado.TipoEmpleado
                Retorno = "TipoEmpleado"
            Case TipoListado.ZonaSalario
                Retorno = "ZonaSalario"
            Case TipoListado.Estados
                Retorno = "Estados"
            Case TipoListado.Entidades
                Retorno = "Entidades"
            ' The Banco kind uses the plural listado name "Bancos", unlike the other kinds, which
            ' match the enum member name.
            Case TipoListado.Banco
                Retorno = "Bancos"
            Case TipoListado.RegimenFiscal
                Retorno = "RegimenFiscal"
        End Select
        ' A kind missing from the Select Case would leave the listado empty and search for an
        ' empty list name.
        Get_UserValueList = Globales.AdminNET.Select_Str("Select valorusuario from ListaCamposEmpleados where listado='" & Retorno & "' and valorcampo='" & Replace(FieldValue, "'", "''") & "'")

    End Function

    ''' <summary>
    ''' Runs sp_ObtieneEmpleados on a fresh connection that is always closed in Finally.
    ''' </summary>
    Public Sub ObtenerRegistros()
        Dim Conexion As SqlConnection = New SqlConnection(Globales.AdminNET.Conexion)
        ' The connection opens outside the Try, so a failure to connect reaches the caller as an
        ' exception instead of a message box.
        Conexion.Open()

        Dim Comando As SqlCommand = New SqlCommand("sp_ObtieneEmpleados", Conexion)
        Comando.CommandType = CommandType.StoredProcedure
        ' A CommandTimeout of 0 lets the command wait with no time limit.
        Comando.CommandTimeout = 0


        Try
            Dim lectorSqlDataReader As SqlDataReader = Comando.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If Conexion.State = ConnectionState.Open Then Conexion.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Sends every field of mEmpleado to sp_EmpleadosInsertar, which takes department, position,
    ''' shift and period as their description text. When the procedure returns a row, its
    ''' CodigoEmpleado and IdEmpleado are copied into mEmpleado, so later calls act on the stored
    ''' record.
    ''' </summary>
    Public Function GuardarEmpleado() As Integer

        Dim Conexion As SqlConnection = New SqlConnection(Globales.AdminNET.Conexion)
        Conexion.Open()

        Dim Comando As SqlCommand = New SqlCommand("sp_EmpleadosInsertar", Conexion)
        Comando.CommandType = CommandType.StoredProcedure
        Comando.CommandTimeout = 0

        ' Each VarChar size caps what is sent: a longer value is cut to the size, so a
        ' 45-character name reaches the procedure as its first 40 characters.
        Comando.Parameters.Add(New SqlParameter("@nombre", SqlDbType.VarChar, 40))
        Comando.Parameters("@nombre").Value = mEmpleado.Nombre

        Comando.Parameters.Add(New SqlParameter("@apellidopaterno", SqlDbType.VarChar, 40))
        Comando.Parameters("@apellidopaterno").Value = mEmpleado.ApellidoPaterno

        Comando.Parameters.Add(New SqlParameter("@apellidomaterno", SqlDbType.VarChar, 40))
        Comando.Parameters("@apellidomaterno").Value = mEmpleado.ApellidoMaterno

        Comando.Parameters.Add(New SqlParameter("@numerosegurosocial", SqlDbType.VarChar, 15))
        Comando.Parameters("@numerosegurosocial").Value = mEmpleado.NSS

        Comando.Parameters.Add(New SqlParameter("@umf", SqlDbType.Int))
        Comando.Parameters("@umf").Value = mEmpleado.UMF

        Comando.Parameters.Add(New SqlParameter("@estadocivil", SqlDbType.VarChar, 20))
        Comando.Parameters("@estadocivil").Value = mEmpleado.EstadoCivil

        ' A DateTime parameter rejects dates before 1753, which includes the Date.MinValue default
        ' for birth date.
        Comando.Parameters.Add(New SqlParameter("@fechanacimiento", SqlDbType.DateTime))
        Comando.Parameters("@fechanacimiento").Value = mEmpleado.FechaNacimiento

        Comando.Parameters.Add(New SqlParameter("@sexo", SqlDbType.VarChar, 20))
        Comando.Parameters("@sexo").Value = mEmpleado.Sexo

        Comando.Parameters.Add(New SqlParameter("@EntidadFederativa", SqlDbType.VarChar, 50))
        Comando.Parameters("@EntidadFederativa").Value = mEmpleado.EntidadFederativa

        Comando.Parameters.Add(New SqlParameter("@lugarnacimiento", SqlDbType.VarChar, 40))
        Comando.Parameters("@lugarnacimiento").Value = mEmpleado.LugarNacimiento

        Comando.Parameters.Add(New SqlParameter("@rfc", SqlDbType.VarChar, 13))
        Comando.Parameters("@rfc").Value = mEmpleado.RFC

        Comando.Parameters.Add(New SqlParameter("@curp", SqlDbType.VarChar, 18))
        Comando.Parameters("@curp").Value = mEmpleado.CURP

        Comando.Parameters.Add(New SqlParameter("@telefono", SqlDbType.VarChar, 20))
        Comando.Parameters("@telefono").Value = mEmpleado.Telefono

        Comando.Parameters.Add(New SqlParameter("@CorreoElectronico", SqlDbType.VarChar, 60))
        Comando.Parameters("@CorreoElectronico").Value = mEmpleado.CorreoElectronico

        Comando.Parameters.Add(New SqlParameter("@codigopostal", SqlDbType.Int))
        Comando.Parameters("@codigopostal").Value = mEmpleado.CodigoPostal

        Comando.Parameters.Add(New SqlParameter("@Calle", SqlDbType.VarChar, 60))
        Comando.Parameters("@Calle").Value = mEmpleado.Calle

        Comando.Parameters.Add(New SqlParameter("@numero", SqlDbType.VarChar, 10))
        Comando.Parameters("@numero").Value = mEmpleado.NumeroExt

        Comando.Parameters.Add(New SqlParameter("@interior", SqlDbType.VarChar, 10))
        Comando.Parameters("@interior").Value = mEmpleado.NumeroInt

        Comando.Parameters.Add(New SqlParameter("@colonia", SqlDbType.VarChar, 50))
        Comando.Parameters("@colonia").Value = mEmpleado.Colonia

        Comando.Parameters.Add(New SqlParameter("@ciudad", SqlDbType.VarChar, 50))
        Comando.Parameters("@ciudad").Value = mEmpleado.Ciudad

        Comando.Parameters.Add(New SqlParameter("@poblacion", SqlDbType.VarChar, 60))
        Comando.Parameters("@poblacion").Value = mEmpleado.Poblacion

        Comando.Parameters.Add(New SqlParameter("@estado", SqlDbType.VarChar, 50))
        Comando.Parameters("@estado").Value = mEmpleado.Estado

        Comando.Parameters.Add(New SqlParameter("@fechaalta", SqlDbType.DateTime))
        Comando.Parameters("@fechaalta").Value = mEmpleado.FechaAlta

        Comando.Parameters.Add(New SqlParameter("@tipocontrato", SqlDbType.VarChar, 50))
        Comando.Parameters("@tipocontrato").Value = mEmpleado.TipoContrato

        Comando.Parameters.Add(New SqlParameter("@tipoempleado", SqlDbType.VarChar, 20))
        Comando.Parameters("@tipoempleado").Value = mEmpleado.TipoEmpleado

        Comando.Parameters.Add(New SqlParameter("@ClaveEmpresa", SqlDbType.VarChar, 10))
        Comando.Parameters("@ClaveEmpresa").Value = mEmpleado.ClaveEmpresa

        ' Department, position and shift go as description text, the same form in which the load
        ' query reads them.
        Comando.Parameters.Add(New SqlParameter("@departamento", SqlDbType.VarChar, 40))
        Comando.Parameters("@departamento").Value = mEmpleado.Departamento

        Comando.Parameters.Add(New SqlParameter("@puesto", SqlDbType.VarChar, 40))
        Comando.Parameters("@puesto").Value = mEmpleado.Puesto

        Comando.Parameters.Add(New SqlParameter("@turno", SqlDbType.VarChar, 40))
        Comando.Parameters("@turno").Value = mEmpleado.Turno

        Comando.Parameters.Add(New SqlParameter("@TipoRegimen", SqlDbType.VarChar, 50))
        Comando.Parameters("@TipoRegimen").Value = mEmpleado.TipoRegimen

        Comando.Parameters.Add(New SqlParameter("@periodo", SqlDbType.VarChar, 40))
        Comando.Parameters("@periodo").Value = mEmpleado.TipoPeriodo

        Comando.Parameters.Add(New SqlParameter("@sueldodiario", SqlDbType.Float))
        Comando.Parameters("@sueldodiario").Value = mEmpleado.Sueldo

        Comando.Parameters.Add(New SqlParameter("@basecotizacionimss", SqlDbType.VarChar, 20))
        Comando.Parameters("@basecotizacionimss").Value = mEmpleado.BaseCotizacion

        Comando.Parameters.Add(New SqlParameter("@basepago", SqlDbType.VarChar, 50))
        Comando.Parameters("@basepago").Value = mEmpleado.BasePago

        Comando.Parameters.Add(New SqlParameter("@zonasalario", SqlDbType.VarChar, 20))
        Comando.Parameters("@zonasalario").Value = mEmpleado.ZonaSalario

        Comando.Parameters.Add(New SqlParameter("@formapago", SqlDbType.VarChar, 100))
        Comando.Parameters("@formapago").Value = mEmpleado.FormaPago

        Comando.Parameters.Add(New SqlParameter("@bancopagoelectronico", SqlDbType.VarChar, 50))
        Comando.Parameters("@bancopagoelectronico").Value = mEmpleado.BancoPago

        Comando.Parameters.Add(New SqlParameter("@sucursalpagoelectronico", SqlDbType.VarChar, 50))
        Comando.Parameters("@sucursalpagoelectronico").Value = mEmpleado.SucursalPago

        Comando.Parameters.Add(New SqlParameter("@cuentapagoelectronico", SqlDbType.VarChar, 20))
        Comando.Parameters("@cuentapagoelectronico").Value = mEmpleado.CuentaPago

        Comando.Parameters.Add(New SqlParameter("@ClabeInterbancaria", SqlDbType.VarChar, 30))
        Comando.Parameters("@ClabeInterbancaria").Value = mEmpleado.ClabeInterbancaria

        Dim transaccion As Boolean = False
        Try

            ' Only the first row is read; the procedure must return CodigoEmpleado and IdEmpleado
            ' in it, or the id is left unchanged.
            Dim Reader As SqlDataReader = Comando.ExecuteReader
            If Reader.Read() Then
                mEmpleado.CodigoEmpleado = Reader("CodigoEmpleado")
                mEmpleado.IdEmpleado = Reader("IdEmpleado")
                transaccion = True
            End If
        Catch ex As Exception

            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If Conexion.State = ConnectionState.Open Then Conexion.Close()

        End Try

        ' On failure mEmpleado.IdEmpleado keeps its earlier value, so a new employee whose insert
        ' fails returns 0, and an error shows as a message box, not an exception.
        Return mEmpleado.IdEmpleado

    End Function
    ''' <summary>
    ''' Like GuardarEmpleado but calls sp_EmpleadosInsertar_Importacion and sends the caller's
    ''' CodigoEmpleado. It sends no UMF, shift, period or Poblacion; the returned code and id
    ''' overwrite mEmpleado the same way.
    ''' </summary>
    Public Function ImportarEmpleado() As Integer

        Dim Conexion As SqlConnection = New SqlConnection(Globales.AdminNET.Conexion)
        Conexion.Open()

        Dim Comando As SqlCommand = New SqlCommand("sp_EmpleadosInsertar_Importacion", Conexion)
        Comando.CommandType = CommandType.StoredProcedure
        Comando.CommandTimeout = 0

        ' The import passes the employee code in, while GuardarEmpleado leaves it for the
        ' procedure to return.
        Comando.Parameters.Add(New SqlParameter("@codigoempleado", SqlDbType.VarChar, 40))
        Comando.Parameters("@codigoempleado").Value = mEmpleado.CodigoEmpleado

        Comando.Parameters.Add(New SqlParameter("@nombre", SqlDbType.VarChar, 40))
        Comando.Parameters("@nombre").Value = mEmpleado.Nombre

        Comando.Parameters.Add(New SqlParameter("@apellidopaterno", SqlDbType.VarChar, 40))
        Comando.Parameters("@apellidopaterno").Value = mEmpleado.ApellidoPaterno

        Comando.Parameters.Add(New SqlParameter("@apellidomaterno", SqlDbType.VarChar, 40))
        Comando.Parameters("@apellidomaterno").Value = mEmpleado.ApellidoMaterno

        Comando.Parameters.Add(New SqlParameter("@numerosegurosocial", SqlDbType.VarChar, 15))
        Comando.Parameters("@numerosegurosocial").Value = mEmpleado.NSS

        Comando.Parameters.Add(New SqlParameter("@estadocivil", SqlDbType.VarChar, 20))
        Comando.Parameters("@estadocivil").Value = mEmpleado.EstadoCivil

        Comando.Parameters.Add(New SqlParameter("@fechanacimiento", SqlDbType.DateTime))
        Comando.Parameters("@fechanacimiento").Value = mEmpleado.FechaNacimiento

        Comando.Parameters.Add(New SqlParameter("@sexo", SqlDbType.VarChar, 20))
        Comando.Parameters("@sexo").Value = mEmpleado.Sexo

        Comando.Parameters.Add(New SqlParameter("@EntidadFederativa", SqlDbType.VarChar, 50))
        Comando.Parameters("@EntidadFederativa").Value = mEmpleado.EntidadFederativa

        Comando.Parameters.Add(New SqlParameter("@lugarnacimiento", SqlDbType.VarChar, 40))
        Comando.Parameters("@lugarnacimiento").Value = mEmpleado.LugarNacimiento

        Comando.Parameters.Add(New SqlParameter("@rfc", SqlDbType.VarChar, 13))
        Comando.Parameters("@rfc").Value = mEmpleado.RFC

        Comando.Parameters.Add(New SqlParameter("@curp", SqlDbType.VarChar, 18))
        Comando.Parameters("@curp").Value = mEmpleado.CURP

        Comando.Parameters.Add(New SqlParameter("@telefono", SqlDbType.VarChar, 20))
        Comando.Parameters("@telefono").Value = mEmpleado.Telefono

        Comando.Parameters.Add(New SqlParameter("@CorreoElectronico", SqlDbType.VarChar, 60))
        Comando.Parameters("@CorreoElectronico").Value = mEmpleado.CorreoElectronico

        Comando.Parameters.Add(New SqlParameter("@codigopostal", SqlDbType.Int))
        Comando.Parameters("@codigopostal").Value = mEmpleado.CodigoPostal

        Comando.Parameters.Add(New SqlParameter("@Calle", SqlDbType.VarChar, 60))
        Comando.Parameters("@Calle").Value = mEmpleado.Calle

        Comando.Parameters.Add(New SqlParameter("@numero", SqlDbType.VarChar, 10))
        Comando.Parameters("@numero").Value = mEmpleado.NumeroExt

        Comando.Parameters.Add(New SqlParameter("@interior", SqlDbType.VarChar, 10))
        Comando.Parameters("@interior").Value = mEmpleado.NumeroInt

        Comando.Parameters.Add(New SqlParameter("@colonia", SqlDbType.VarChar, 50))
        Comando.Parameters("@colonia").Value = mEmpleado.Colonia

        Comando.Parameters.Add(New SqlParameter("@ciudad", SqlDbType.VarChar, 50))
        Comando.Parameters("@ciudad").Value = mEmpleado.Ciudad

        Comando.Parameters.Add(New SqlParameter("@estado", SqlDbType.VarChar, 50))
        Comando.Parameters("@estado").Value = mEmpleado.Estado

        Comando.Parameters.Add(New SqlParameter("@fechaalta", SqlDbType.DateTime))
        Comando.Parameters("@fechaalta").Value = mEmpleado.FechaAlta

        Comando.Parameters.Add(New SqlParameter("@tipocontrato", SqlDbType.VarChar, 50))
        Comando.Parameters("@tipocontrato").Value = mEmpleado.TipoContrato

        Comando.Parameters.Add(New SqlParameter("@tipoempleado", SqlDbType.VarChar, 20))
        Comando.Parameters("@tipoempleado").Value = mEmpleado.TipoEmpleado

        Comando.Parameters.Add(New SqlParameter("@ClaveEmpresa", SqlDbType.VarChar, 10))
        Comando.Parameters("@ClaveEmpresa").Value = mEmpleado.ClaveEmpresa

        Comando.Parameters.Add(New SqlParameter("@departamento", SqlDbType.VarChar, 40))
        Comando.Parameters("@departamento").Value = mEmpleado.Departamento

        Comando.Parameters.Add(New SqlParameter("@puesto", SqlDbType.VarChar, 40))
        Comando.Parameters("@puesto").Value = mEmpleado.Puesto

        Comando.Parameters.Add(New SqlParameter("@TipoRegimen", SqlDbType.VarChar, 50))
        Comando.Parameters("@TipoRegimen").Value = mEmpleado.TipoRegimen

        Comando.Parameters.Add(New SqlParameter("@sueldodiario", SqlDbType.Float))
        Comando.Parameters("@sueldodiario").Value = mEmpleado.Sueldo

        Comando.Parameters.Add(New SqlParameter("@basecotizacionimss", SqlDbType.VarChar, 20))
        Comando.Parameters("@basecotizacionimss").Value = mEmpleado.BaseCotizacion

        Comando.Parameters.Add(New SqlParameter("@basepago", SqlDbType.VarChar, 50))
        Comando.Parameters("@basepago").Value = mEmpleado.BasePago

        Comando.Parameters.Add(New SqlParameter("@zonasalario", SqlDbType.VarChar, 20))
        Comando.Parameters("@zonasalario").Value = mEmpleado.ZonaSalario

        Comando.Parameters.Add(New SqlParameter("@formapago", SqlDbType.VarChar, 100))
        Comando.Parameters("@formapago").Value = mEmpleado.FormaPago

        Comando.Parameters.Add(New SqlParameter("@bancopagoelectronico", SqlDbType.VarChar, 50))
        Comando.Parameters("@bancopagoelectronico").Value = mEmpleado.BancoPago

        Comando.Parameters.Add(New SqlParameter("@sucursalpagoelectronico", SqlDbType.VarChar, 50))
        Comando.Parameters("@sucursalpagoelectronico").Value = mEmpleado.SucursalPago

        Comando.Parameters.Add(New SqlParameter("@cuentapagoelectronico", SqlDbType.VarChar, 20))
        Comando.Parameters("@cuentapagoelectronico").Value = mEmpleado.CuentaPago

        Comando.Parameters.Add(New SqlParameter("@ClabeInterbancaria", SqlDbType.VarChar, 30))
        Comando.Parameters("@ClabeInterbancaria").Value = mEmpleado.ClabeInterbancaria

        Dim transaccion As Boolean = False
        Try

            ' Only the first returned row is read, as in GuardarEmpleado; a failure shows a
            ' message box and leaves the id unchanged.
            Dim Reader As SqlDataReader = Comando.ExecuteReader
            If Reader.Read() Then
                mEmpleado.CodigoEmpleado = Reader("CodigoEmpleado")
                mEmpleado.IdEmpleado = Reader("IdEmpleado")
                transaccion = True
            End If
        Catch ex As Exception

            MsgBox(ex.Message, vbExclamation, "Ocurrio un error")
        Finally
            If Conexion.State = ConnectionState.Open Then Conexion.Close()

        End Try

        ' Returns 0 for a new employee whose import failed, otherwise the id the procedure
        ' returned.
        Return mEmpleado.IdEmpleado

    End Function
End Class
