' Validates one employee-import grid row at a time. It reads each column, checks it against the
' database, fills in defaults, then writes back an outcome that either marks the row for import or
' explains why not. ValidaFila runs its checks in a fixed order, stops at the first failure and
' jumps to a shared exit that clears the progress label and resets IsLoading. Valida records the
' outcome in the row's Observaciones and Importar columns. When chComprobar is checked, a
' well-formed CURP is decoded into the form-level Documento field, and its data replaces the name,
' birth, sex and homoclave columns. Lookups against Empleados, departamentos, Puestos,
' ValoresListas and codigospostales are built as SQL text with single quotes doubled.
Partial Public Class frmImportarEmpleados
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Returns True only when every check passes. The first failing check writes its message
    ''' through Valida and jumps to Salir, so a row shows one problem at a time, in the order the
    ''' checks appear below. Along the way several columns are rewritten in the grid: defaults for
    ''' empty fields, decoded CURP data, and a derived postal code, city or state.
    ''' </summary>
    Private Function ValidaFila(ByVal RowHandle As Integer) As Boolean
        Dim resultado As Boolean = True
        ' IsLoading stays True from here until Salir resets it, and every exit of this method,
        ' successful or not, passes through Salir.
        IsLoading = True
        lblEmpleadoActual.Caption = "Validando registro de " & _
            CStr(AdvBandedGridView1.GetRowCellValue(RowHandle, "Nombre")) & " " & _
            CStr(AdvBandedGridView1.GetRowCellValue(RowHandle, "ApellidoPaterno")) & "..."
        ' DoEvents lets the label repaint before the database lookups below, which keep the UI
        ' thread busy.
        Application.DoEvents()
        ' Each cell is read once into a local. Later steps may replace a local and write the new
        ' value back to the same grid column.
        Dim ApellidoMaterno As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "ApellidoMaterno")
        Dim ApellidoPaterno As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "ApellidoPaterno")
        Dim CodigoPostal As Integer = 0
        Dim Nombre As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Nombre")
        Dim Entidad As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Entidad")
        Dim FechaNacimiento As DateTime = AdvBandedGridView1.GetRowCellValue(RowHandle, "FechaNacimiento")
        Dim LugarNacimiento As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "LugarNacimiento")
        Dim Sexo As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Sexo")
        Dim BaseCotizacionImss As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "BaseCotizacionImss")
        Dim BasePago As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "BasePago")
        Dim Ciudad As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Ciudad")
        Dim ClabeInterbancaria As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "ClabeInterbancaria")
        Dim ClaveEmpresa As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "ClaveEmpresa")
        Dim CodigoEmpleado As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "CodigoEmpleado")
        Dim CodigoPostal0 As Integer = AdvBandedGridView1.GetRowCellValue(RowHandle, "CodigoPostal")
        Dim CorreoElectronico As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "CorreoElectronico")
        Dim CuentaPagoElectronico As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "CuentaPagoElectronico")
        Dim CURP As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "CURP")
        Dim Departamento As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Departamento")
        Dim Domicilio As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Calle")
        Dim NumExt As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "NumExt")
        Dim NumInt As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "NumInt")
        Dim Colonia As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Colonia")
        Dim Estado As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Estado")
        Dim EstadoCivil As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "EstadoCivil")
        Dim FechaAlta As Date = AdvBandedGridView1.GetRowCellValue(RowHandle, "FechaAlta")
        Dim FormaPago As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "FormaPago")
        Dim Homoclave As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Homoclave")
        Dim NombreMadre As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "NombreMadre")
        Dim NombrePadre As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "NombrePadre")
        Dim NumeroAfore As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "NumeroAfore")
        Dim NumeroFonacot As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "NumeroFonacot")
        Dim NumeroSeguroSocial As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "NumeroSeguroSocial")
        Dim Puesto As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Puesto")
        Dim Regimen As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Regimen")
        Dim SueldoDiario As Double = AdvBandedGridView1.GetRowCellValue(RowHandle, "SueldoDiario")
        Dim Telefono As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "Telefono")
        Dim TipoContrato As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "TipoContrato")
        Dim TipoEmpleado As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "TipoEmpleado")
        Dim ZonaSalario As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "ZonaSalario")
        Dim BancoPagoElectronico As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "BancoPagoElectronico")
        Dim SucursalPagoElectronico As String = AdvBandedGridView1.GetRowCellValue(RowHandle, "SucursalPagoElectronico")
        ' Prueba only receives the converted code; the conversion itself is the test.
        Dim Prueba As Integer
        Try
            ' CInt throws on a code that is not numeric, such as "A12", so the row is rejected
            ' before any query uses the code.
            Prueba = CInt(CodigoEmpleado)
        Catch ex As Exception
            resultado = False
            Valida(RowHandle, "La clave del empleado es incorrecta", False)
            GoTo Salir
        End Try
        ' The code is compared as an integer, so "007" and "7" are the same employee. The row
        ' counts as new only when no employee already has that number. The result picks which
        ' duplicate-CURP message is shown, and an existing employee's own record is not counted.
        Dim IdEmpleadoExistente As Integer = AdminNET.Select_Int("select IdEmpleado from Empleados where cast(CodigoEmpleado as int)=" &
                                                                    CInt(CodigoEmpleado))
        ' A matching employee makes the row an update of that employee; a result of zero, meaning
        ' no match, makes it a new employee.
        Dim NuevoEmpleado As Boolean = IIf(IdEmpleadoExistente > 0, False, True)
        ' An empty CURP is rejected before the length check so that it gets its own message.
        If CURP = "" Then
            resultado = False
            Valida(RowHandle, "No se especifico el CURP", False)
            GoTo Salir
        End If
        Dim CURPCorrecto As Boolean
        Dim FechaAltaPredeterminada As Date
        ' Only an 18-character CURP goes on. Duplicates are found by the first
        ' four characters (curpi) plus the last eight (curpf), as the CURP is stored.
        If CURP.Length = 18 Then
            Dim Contador As Integer = 0
            If NuevoEmpleado Then
                ' Characters 1 to 4 are compared with curpi and characters 11 to 18 with curpf, so
                ' characters 5 to 10 take no part in the match, and two CURPs differing only there
                ' count as the same. For a new employee any match rejects the row.
                Contador = AdminNET.Select_Int("select count(*) from empleados where curpi='" & Replace(Mid(CURP, 1, 4), "'", "''") & "' and curpf='" & Replace(Mid(CURP, 11, 8), "'", "''") & "'")
                If Contador > 0 Then
                    resultado = False
                    Valida(RowHandle, "El CURP ya se encuentra registrado", False)
                    GoTo Salir
                End If
            Else
                ' This query is the one for a new employee, leaving out the employee's own record.
                Contador = AdminNET.Select_Int("select count(*) from empleados where curpi='" & Replace(Mid(CURP, 1, 4), "'", "''") & "' and curpf='" & Replace(Mid(CURP, 11, 8), "'", "''") & "' and IdEmpleado<>" & IdEmpleadoExistente)
                ' A match on any other employee blocks the update, while the employee's own stored
                ' CURP does not.
                If Contador > 0 Then
                    resultado = False
                    Valida(RowHandle, "El CURP ya se encuentra registrado en otro empleado", False)
                    GoTo Salir
                End If
            End If
        Else
            resultado = False
            Valida(RowHandle, "El CURP no cumple con la estructura requerida", False)
            GoTo Salir
        End If
        ' Documento is a form-level field, replaced for every row so that no decoded data from an
        ' earlier row carries over. CURP_Desarmar fills it, and its result picks the branch below.
        ' With chComprobar unchecked, the CURP is never decoded and the manual presence checks
        ' apply instead.
        Documento = New clsFunciones.CURP_DocumentoProbatorio
        If chComprobar.Checked Then
            CURPCorrecto = Funciones.CURP_Desarmar(CURP, Documento)
        Else
            CURPCorrecto = False
        End If
        ' 1900-01-01 stands for "no hire date entered"; only that exact date counts as missing.
        FechaAltaPredeterminada = New DateTime(1900, 1, 1)
        ' With a decoded CURP, the grid's names, birth date, birthplace, entity, sex and homoclave
        ' are replaced by Documento's values in proper case, and the manual presence checks in the
        ' other branch are skipped.
        If CURPCorrecto Then
            ApellidoMaterno = Documento.Materno
            ApellidoPaterno = Documento.Paterno
            Nombre = Documento.Nombre
            FechaNacimiento = Documento.FechaNacimiento
            ' Any sex value starting with "M", in either case, becomes MASCULINO and anything else
            ' FEMENINO. The proper-case conversion then writes them to the grid as "Masculino" or
            ' "Femenino".
            If Mid(UCase(Documento.Sexo), 1, 1) = "M" Then Sexo = "MASCULINO" Else Sexo = "FEMENINO"
            LugarNacimiento = Documento.Municipio
            Entidad = Documento.Estado
            Homoclave = Documento.RFC
            ' A social security number given in the file is kept; only an empty one is taken from
            ' the decoded document.
            If NumeroSeguroSocial = "" Then
                NumeroSeguroSocial = Documento.NSS
                AdvBandedGridView1.SetRowCellValue(RowHandle, "NumeroSeguroSocial", NumeroSeguroSocial)
            End If
            AdvBandedGridView1.SetRowCellValue(RowHandle, "Homoclave", Homoclave)
            AdvBandedGridView1.SetRowCellValue(RowHandle, "ApellidoMaterno", StrConv(ApellidoMaterno, VbStrConv.ProperCase))
            AdvBandedGridView1.SetRowCellValue(RowHandle, "ApellidoPaterno", StrConv(ApellidoPaterno, VbStrConv.ProperCase))
            AdvBandedGridView1.SetRowCellValue(RowHandle, "Nombre", StrConv(Nombre, VbStrConv.ProperCase))
            AdvBandedGridView1.SetRowCellValue(RowHandle, "FechaNacimiento", FechaNacimiento)
            AdvBandedGridView1.SetRowCellValue(RowHandle, "Sexo", StrConv(Sexo, VbStrConv.ProperCase))
            AdvBandedGridView1.SetRowCellValue(RowHandle, "LugarNacimiento", StrConv(LugarNacimiento, VbStrConv.ProperCase))
            AdvBandedGridView1.SetRowCellValue(RowHandle, "Entidad", StrConv(Entidad, VbStrConv.ProperCase))
        Else
            ' Without decoding, each required field must already be present, checked one at a time
            ' in this order.
            If Nombre = "" Then
                resultado = False
                Valida(RowHandle, "No se indico el nombre", False)
                GoTo Salir
            End If
            If ApellidoPaterno = "" Then
                resultado = False
                Valida(RowHandle, "No se indico el apellido paterno", False)
                GoTo Salir
            End If
            If LugarNacimiento = "" Then
                resultado = False
                Valida(RowHandle, "No se indico el lugar de nacimiento", False)
                GoTo Salir
            End If
            If Entidad = "" Then
                resultado = False
                Valida(RowHandle, "No se indico la entidad de nacimiento", False)
                GoTo Salir
            End If
            If Sexo = "" Then
                resultado = False
                Valida(RowHandle, "No se indico el sexo", False)
                GoTo Salir
            End If
            If FechaAlta = FechaAltaPredeterminada Then
                resultado = False
                Valida(RowHandle, "No se indico la fecha de alta", False)
                GoTo Salir
            End If
            ' A three-character homoclave is completed with the first ten CURP characters and
            ' written back, so "XY1" becomes those ten characters plus "XY1", thirteen in all.
            ' Lengths 1 to 2 and 4 to 12 are rejected, an empty value has its own message, and 13
            ' or more is kept as given.
            If Homoclave.Length = 3 Then
                Homoclave = Mid(CURP, 1, 10) & Homoclave
                AdvBandedGridView1.SetRowCellValue(RowHandle, "Homoclave", Homoclave)
            ElseIf Homoclave.Length > 3 And Homoclave.Length < 13 Then
                resultado = False
                Valida(RowHandle, "La homoclave es incorrecta", False)
                GoTo Salir
            ElseIf Homoclave.Length < 3 And Homoclave.Length > 0 Then
                resultado = False
                Valida(RowHandle, "La homoclave es incorrecta", False)
                GoTo Salir
            ElseIf Homoclave.Length = 0 Then
                resultado = False
                Valida(RowHandle, "No se indico la homoclave", False)
                GoTo Salir
            End If
        End If
        ' Catalog pattern: the value is valid when ValoresListas has a row for this list whose
        ' user value matches exactly. An empty or missing result has a Len of 0 and rejects the
        ' row.
        If EstadoCivil = "" Then
            resultado = False
            Valida(RowHandle, "No se especifico el estado civil", False)
            GoTo Salir
        Else
            Dim ValorEstadoCivil As String = AdminNET.Select_Str("select Listado from ValoresListas where listado='EstadoCivil' and valorusuario='" & Replace(EstadoCivil, "'", "''") & "'")
            If Len(ValorEstadoCivil) = 0 Then
                resultado = False
                Valida(RowHandle, "El estado civil indicado no es válido", False)
                GoTo Salir
            End If
        End If
        ' This hire-date check also covers rows whose CURP was decoded, since that branch skipped
        ' the earlier one.
        If FechaAlta = FechaAltaPredeterminada Then
            resultado = False
            Valida(RowHandle, "No se indico la fecha de alta", False)
            GoTo Salir
        End If
        ' An empty company key gets a fixed default written to the grid, and a supplied one is
        ' accepted without any lookup.
        If ClaveEmpresa = "" Then
            ClaveEmpresa = "Solrevel"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "ClaveEmpresa", ClaveEmpresa)
        End If
        If Departamento <> "" Then
            ' The department must match a stored description exactly, and an id of 0 is taken as
            ' not found.
            Dim IdDepartamento As Integer = AdminNET.Select_Int("Select IdDepartamento from departamentos where descripcion='" & Replace(Departamento, "'", "''") & "'")
            If IdDepartamento = 0 Then
                resultado = False
                Valida(RowHandle, "El departamento no existe", False)
                GoTo Salir
            End If
        Else
            resultado = False
            Valida(RowHandle, "No se indico el departamento", False)
            GoTo Salir
        End If
        If Puesto <> "" Then
            ' The job title follows the same exact-description rule as the department.
            Dim IdPuesto As Integer = AdminNET.Select_Int("Select IdPuesto from Puestos where descripcion='" & Replace(Puesto, "'", "''") & "'")
            If IdPuesto = 0 Then
                resultado = False
                Valida(RowHandle, "El puesto no existe", False)
                GoTo Salir
            End If
        Else
            resultado = False
            Valida(RowHandle, "No se indico el puesto", False)
            GoTo Salir
        End If
        ' The remaining catalog fields share one pattern: an empty value gets a fixed default that
        ' is written to the grid and not itself looked up, while a supplied value must be found in
        ' ValoresListas under the list name in its query.
        If Regimen = "" Then
            Regimen = "Sueldos"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "Regimen", Regimen)
        Else
            Dim ValorRegimen As String = AdminNET.Select_Str("select Listado from ValoresListas where listado='RegimenFiscal' and valorusuario='" & Replace(Regimen, "'", "''") & "'")
            If Len(ValorRegimen) = 0 Then
                resultado = False
                Valida(RowHandle, "El régimen indicado no es válido", False)
                GoTo Salir
            End If
        End If
        If TipoContrato = "" Then
            TipoContrato = "Contrato trabajo tiempo indeterminado"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "TipoContrato", TipoContrato)
        Else
            Dim ValorTipoContrato As String = AdminNET.Select_Str("select Listado from ValoresListas where listado='TipoContrato' and valorusuario='" & Replace(TipoContrato, "'", "''") & "'")
            If Len(ValorTipoContrato) = 0 Then
                resultado = False
                Valida(RowHandle, "El tipo de contrato indicado no es válido", False)
                GoTo Salir
            End If
        End If
        If TipoEmpleado = "" Then
            TipoEmpleado = "Confianza"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "TipoEmpleado", TipoEmpleado)
        Else
            Dim ValorTipoEmpleado As String = AdminNET.Select_Str("select Listado from ValoresListas where listado='TipoEmpleado' and valorusuario='" & Replace(TipoEmpleado, "'", "''") & "'")
            If Len(ValorTipoEmpleado) = 0 Then
                resultado = False
                Valida(RowHandle, "El tipo de empleado indicado no es válido", False)
                GoTo Salir
            End If
        End If
        If BaseCotizacionImss = "" Then
            BaseCotizacionImss = "Mixto"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "BaseCotizacionImss", BaseCotizacionImss)
        Else
            Dim ValorBaseCotizacionIMSS As String = AdminNET.Select_Str("select Listado from ValoresListas where listado='BaseCotizacionIMSS' and valorusuario='" & Replace(BaseCotizacionImss, "'", "''") & "'")
            If Len(ValorBaseCotizacionIMSS) = 0 Then
                resultado = False
                Valida(RowHandle, "La base cotización Imss indicada no es válida", False)
                GoTo Salir
            End If
        End If
        If BasePago = "" Then
            BasePago = "Sueldo"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "BasePago", BasePago)
        Else
            Dim ValorBasePago As String = AdminNET.Select_Str("select Listado from ValoresListas where listado='BasePago' and valorusuario='" & Replace(BasePago, "'", "''") & "'")
            If Len(ValorBasePago) = 0 Then
                resultado = False
                Valida(RowHandle, "La base de cotización no es válida", False)
                GoTo Salir
            End If
        End If
        If FormaPago = "" Then
            FormaPago = "Transferencia electrónica de fondos"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "FormaPago", FormaPago)
        Else
            Dim ValorFormaPago As String = AdminNET.Select_Str("select Listado from ValoresListas where listado='FormaPago' and valorusuario='" & Replace(FormaPago, "'", "''") & "'")
            If Len(ValorFormaPago) = 0 Then
                resultado = False
                Valida(RowHandle, "La forma de pago indicada no es válida", False)
                GoTo Salir
            End If
        End If
        If ZonaSalario = "" Then
            ZonaSalario = "Zona A"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "ZonaSalario", ZonaSalario)
        Else
            Dim ValorZonaSalario As String = AdminNET.Select_Str("select Listado from ValoresListas where listado='ZonaSalario' and valorusuario='" & Replace(ZonaSalario, "'", "''") & "'")
            If Len(ValorZonaSalario) = 0 Then
                resultado = False
                Valida(RowHandle, "La zona del salario indicada no es válida", False)
                GoTo Salir
            End If
        End If
        ' The bank account, daily salary and email have no default and must be present.
        If CuentaPagoElectronico = "" Then
            resultado = False
            Valida(RowHandle, "No se especifico la cuenta bancária", False)
            GoTo Salir
        End If
        ' A salary of exactly 0 is rejected.
        If SueldoDiario = 0 Then
            resultado = False
            Valida(RowHandle, "No se indico el sueldo diario", False)
            GoTo Salir
        End If
        ' As with the other defaults, an empty bank gets a fixed name written to the grid without
        ' a lookup, and a supplied bank must appear in the Bancos list.
        If BancoPagoElectronico = "" Then
            BancoPagoElectronico = "BANAMEX"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "BancoPagoElectronico", BancoPagoElectronico)
        Else
            Dim ValorBancoPago As String = AdminNET.Select_Str("select Listado from ValoresListas where listado='Bancos' and valorusuario='" & Replace(BancoPagoElectronico, "'", "''") & "'")
            If Len(ValorBancoPago) = 0 Then
                resultado = False
                Valida(RowHandle, "El banco para pago electónico no es válido", False)
                GoTo Salir
            End If
        End If
        ' An empty branch gets a fixed value, and a supplied one is accepted without a lookup.
        If SucursalPagoElectronico = "" Then
            SucursalPagoElectronico = "4871"
            AdvBandedGridView1.SetRowCellValue(RowHandle, "SucursalPagoElectronico", SucursalPagoElectronico)
        End If
        ' The email is only checked for presence; its format is not examined.
        If CorreoElectronico = "" Then
            resultado = False
            Valida(RowHandle, "No se especifico la cuenta de correo electrónico", False)
            GoTo Salir
        End If
        ' A postal code of 0 is looked up from the address. With colony, state and city, the first
        ' code in that municipality and state whose settlement name contains the colony text is
        ' used. With only state and city, the first code for that municipality is used. Otherwise
        ' the code stays 0 and the row can still pass.
        If CodigoPostal0 = 0 Then
            If Not Colonia = "" And Not Estado = "" And Not Ciudad = "" Then
                CodigoPostal0 = AdminNET.Select_Int("select top 1 codigopostal from codigospostales where municipio='" & Replace(Ciudad, "'", "''") & "' and estado='" & Replace(Estado, "'", "''") & "' and asentacmiento like '%" & Replace(Colonia, "'", "''") & "%'")
                AdvBandedGridView1.SetRowCellValue(RowHandle, "CodigoPostal", CodigoPostal0)
            ElseIf Not Estado = "" And Not Ciudad = "" Then
                CodigoPostal0 = AdminNET.Select_Int("select top 1 codigopostal from codigospostales where municipio='" & Replace(Ciudad, "'", "''") & "' and estado='" & Replace(Estado, "'", "''") & "'")
                AdvBandedGridView1.SetRowCellValue(RowHandle, "CodigoPostal", CodigoPostal0)
            End If
        Else
            ' A given postal code instead overwrites the city and state columns with the values
            ' recorded for it, each read by its own top 1 query.
            Ciudad = AdminNET.Select_Str("select top 1 municipio from codigospostales where codigopostal=" & CodigoPostal0)
            AdvBandedGridView1.SetRowCellValue(RowHandle, "Ciudad", Ciudad)
            Estado = AdminNET.Select_Str("select top 1 estado from codigospostales where codigopostal=" & CodigoPostal0)
            AdvBandedGridView1.SetRowCellValue(RowHandle, "estado", Estado)
        End If
        ' Reaching here means every check passed, so Valida clears the observation and flags the
        ' row for import.
        resultado = True
        Valida(RowHandle, "", True)
Salir:
        ' The label is cleared on every exit, whether the row passed or failed.
        lblEmpleadoActual.Caption = ""
        Application.DoEvents()
        IsLoading = False
        Return resultado
    End Function
    ''' <summary>
    ''' Writes a row's outcome. Success empties Observaciones and sets Importar to 1. A failure only
    ''' writes the message and leaves Importar as it was.
    ''' </summary>
    Private Sub Valida(ByVal RowHandle As Integer, ByVal Observacion As String, ByVal Correcto As Boolean)
        If Correcto Then
            AdvBandedGridView1.SetRowCellValue(RowHandle, "Observaciones", "")
            AdvBandedGridView1.SetRowCellValue(RowHandle, "Importar", 1)
        Else
            AdvBandedGridView1.SetRowCellValue(RowHandle, "Observaciones", Observacion)
        End If
    End Sub

End Class
