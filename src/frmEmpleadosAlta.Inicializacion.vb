' Loads an employee into a DevExpress ribbon form for viewing or registering. The constructor
' fills the combo boxes from lookup queries. On load, every editor is disabled and the employee is
' read through clsEmpleados into the controls. Only the fields allowed for that employee's state
' and company are then re-enabled. The record being edited is mintIdEmpleado: zero means a new
' registration, and either BuscaEmpleado overload can set it to an existing row's id. The CURP key
' and button handlers lead into Validar only once the CURP has 18 characters.
Imports System.ComponentModel.DataAnnotations
Partial Public Class frmEmpleadosAlta
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Stays True through the constructor and the Load sequence, and becomes False only after
    ''' InicializaEmpleado has filled the controls.
    ''' </summary>
    Private IsLoading As Boolean = True
    Private CambioImagen As Boolean = False
    ''' <summary>
    ''' Reads and writes mintIdEmpleado directly. Both Load and the lookups go by that value, so
    ''' setting this before the form loads picks which employee is shown.
    ''' </summary>
    Property IdEmpleado As Integer
        Get
            Return mintIdEmpleado
        End Get
        Set(value As Integer)
            mintIdEmpleado = value
        End Set
    End Property

    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        Dim Dtb1, Dtb2, Dtb3, Dtb4, Dtb5, Dtb6, Dtb7, Dtb8, Dtb9, Dtb10, Dtb11, Dtb12, Dtb13, Dtb14, Dtb15, Dtb16, Dtb17 As DataTable
        ' Each query returns a single ValorUsuario column, renamed with an alias where needed,
        ' because AgregaFilas_Lista reads only that column name.
        Dtb1 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='BaseCotizacionIMSS' ", "BaseCotizacionIMSS")
        Dtb2 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='BasePago' ", "BasePago")
        Dtb3 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='EstadoCivil' ", "EstadoCivil")
        Dtb4 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='EstadoEmpleado' ", "EstadoEmpleado")
        Dtb5 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='FormaPago' ", "FormaPago")
        Dtb6 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='Sexo' ", "Sexo")
        Dtb7 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='tipocontrato' ", "tipocontrato")
        Dtb8 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='TipoEmpleado' ", "TipoEmpleado")
        Dtb9 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='ZonaSalario' ", "ZonaSalario")
        Dtb10 = AdminNET.Get_Data("Select Nombretipoperiodo as ValorUsuario from TipoPeriodos where nombretipoperiodo<>'Periodo Extraordinario'", "Periodos")
        Dtb11 = AdminNET.Get_Data("Select descripcion as ValorUsuario from departamentos order by descripcion", "Deptos")
        Dtb12 = AdminNET.Get_Data("Select descripcion as ValorUsuario from puestos order by descripcion", "Puestos")
        Dtb13 = AdminNET.Get_Data("select descripcion as ValorUsuario  from ValoresListas where Listado='Bancos'  order by descripcion", "Bancos")
        Dtb14 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='Estados' order by valorusuario", "Estados")
        Dtb15 = AdminNET.Get_Data("select estado as ValorUsuario from entidadesfederativas order by estado", "Entidades")
        Dtb16 = AdminNET.Get_Data("select ValorUsuario from ValoresListas where Listado='RegimenFiscal'  order by valorusuario ", "Regimen")
        Dtb17 = AdminNET.Get_Data("select descripcion as ValorUsuario from Turnos", "Turnos")


        ' Items are added upper-cased, so InicializaEmpleado upper-cases the stored values before
        ' assigning SelectedItem; otherwise a stored "Soltero" would not match "SOLTERO".
        AgregaFilas_Lista(Dtb1, lstBaseCotizacion)
        AgregaFilas_Lista(Dtb2, lstBasePago)
        AgregaFilas_Lista(Dtb3, lstEstadoCivil)
        AgregaFilas_Lista(Dtb5, lstMetodoPago)
        AgregaFilas_Lista(Dtb7, lstTipoContrato)
        AgregaFilas_Lista(Dtb8, lstTipoEmpleado)
        AgregaFilas_Lista(Dtb9, lstZonaSalario)
        AgregaFilas_Lista(Dtb10, lstPeriodoPago)
        AgregaFilas_Lista(Dtb11, lstDepartamento)
        AgregaFilas_Lista(Dtb12, lstPuesto)
        AgregaFilas_Lista(Dtb13, lstBanco)
        AgregaFilas_Lista(Dtb15, lstEstado)
        AgregaFilas_Lista(Dtb16, lstRegimen)
        AgregaFilas_Lista(Dtb17, lstTurno)

        ' These two companies are fixed items rather than query results. Load and
        ' InicializaEmpleado compare ClaveEmpresa against these exact upper-case strings.
        lstEmpresa.Properties.Items.Add("ELEKTRON")
        lstEmpresa.Properties.Items.Add("ADECCO")
        ' Appended after the database rows, so it appears last in the marital-status list.
        lstEstadoCivil.Properties.Items.Add("NO INDICADO")
        ' Enter triggers validation on each of these editors, not only when focus leaves the
        ' field.
        btnCancelar.Enabled = False


        txtDirección.Properties.ValidateOnEnterKey = True
        lstCiudad.Properties.ValidateOnEnterKey = True
        txtClaveEmpleado.Properties.ValidateOnEnterKey = True
        txtCurp.Properties.ValidateOnEnterKey = True
        txtPostal.Properties.ValidateOnEnterKey = True
        txtColonia.Properties.ValidateOnEnterKey = True
        txtEmail.Properties.ValidateOnEnterKey = True
        lstEstado.Properties.ValidateOnEnterKey = True
        txtHomoclave.Properties.ValidateOnEnterKey = True
        txtInterior.Properties.ValidateOnEnterKey = True
        lstMunicipio.Properties.ValidateOnEnterKey = True
        txtNSS.Properties.ValidateOnEnterKey = True
        txtNumero.Properties.ValidateOnEnterKey = True
        txtRFC.Properties.ValidateOnEnterKey = True
        txtSucursal.Properties.ValidateOnEnterKey = True
        txtTelefono.Properties.ValidateOnEnterKey = True
        txtUMF.Properties.ValidateOnEnterKey = True
        lstBanco.Properties.ValidateOnEnterKey = True
        lstBaseCotizacion.Properties.ValidateOnEnterKey = True
        lstBasePago.Properties.ValidateOnEnterKey = True
        txtClabeBancaria.Properties.ValidateOnEnterKey = True
        txtCuentabancaria.Properties.ValidateOnEnterKey = True
        lstDepartamento.Properties.ValidateOnEnterKey = True
        lstEmpresa.Properties.ValidateOnEnterKey = True
        lstEstadoCivil.Properties.ValidateOnEnterKey = True
        lstMetodoPago.Properties.ValidateOnEnterKey = True
        lstPeriodoPago.Properties.ValidateOnEnterKey = True
        lstPuesto.Properties.ValidateOnEnterKey = True
        lstRegimen.Properties.ValidateOnEnterKey = True
        txtSueldo.Properties.ValidateOnEnterKey = True
        lstTipoContrato.Properties.ValidateOnEnterKey = True
        lstTipoEmpleado.Properties.ValidateOnEnterKey = True
        lstTurno.Properties.ValidateOnEnterKey = True
        lstZonaSalario.Properties.ValidateOnEnterKey = True
        datFechaAlta.Properties.ValidateOnEnterKey = True
    End Sub

    ''' <summary>
    ''' The order matters: InhabilitaControles switches everything off first, then
    ''' InicializaEmpleado re-enables only what this employee may edit. Reversing the two calls
    ''' would leave every field disabled.
    ''' </summary>
    Private Sub frmEmpleadosAlta_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        InhabilitaControles()
        InicializaEmpleado()
        IsLoading = False
        Dim Empresa As String
        ' This queries the stored row again rather than reading the loaded Empleado object. For a
        ' new employee (id 0) no row matches.
        Empresa = AdminNET.Select_Str("select ClaveEmpresa from Empleados where IdEmpleado=" & mintIdEmpleado)

        ' The stored ClaveEmpresa is compared upper-cased, as the company list offers it. Any other
        ' value leaves both the baja and reingreso buttons disabled.
        If UCase(Empresa) = "ADECCO" Then
            Dim Realizado As String
            Realizado = AdminNET.Select_Str("select EstadoEmpleado from Empleados where IdEmpleado=" & mintIdEmpleado)
            ' This checks for an exact "B" status, while InicializaEmpleado checks only the first
            ' character of EstadoEmpleado.
            If Realizado = "B" Then
                btnBaja.Enabled = False
                btnReingresar.Enabled = True
            Else

                btnBaja.Enabled = True
                btnReingresar.Enabled = False
            End If
        Else
            btnBaja.Enabled = False
            btnReingresar.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Clears the Enabled flag on the editable fields. txtCurp, txtNombre and the buttons are not
    ''' touched here.
    ''' </summary>
    Private Sub InhabilitaControles()
        txtDirección.Enabled = False
        lstCiudad.Enabled = False
        txtClaveEmpleado.Enabled = False
        txtPostal.Enabled = False
        txtColonia.Enabled = False
        txtEmail.Enabled = False
        lstEstado.Enabled = False
        txtHomoclave.Enabled = False
        txtInterior.Enabled = False
        lstMunicipio.Enabled = False
        txtNSS.Enabled = False
        txtNumero.Enabled = False
        txtRFC.Enabled = False
        txtSucursal.Enabled = False
        txtTelefono.Enabled = False
        txtUMF.Enabled = False
        lstBanco.Enabled = False
        lstBaseCotizacion.Enabled = False
        lstBasePago.Enabled = False
        txtClabeBancaria.Enabled = False
        txtCuentabancaria.Enabled = False
        lstDepartamento.Enabled = False
        lstEmpresa.Enabled = False
        lstEstadoCivil.Enabled = False
        lstMetodoPago.Enabled = False
        lstPeriodoPago.Enabled = False
        lstPuesto.Enabled = False
        lstRegimen.Enabled = False
        txtSueldo.Enabled = False
        lstTipoContrato.Enabled = False
        lstTipoEmpleado.Enabled = False
        lstTurno.Enabled = False
        lstZonaSalario.Enabled = False
        datFechaAlta.Enabled = False


    End Sub

    ''' <summary>
    ''' Any close other than an explicit OK is reported as Cancel, so the caller sees only OK or
    ''' Cancel. The ExpedienteEmpleado object is released and cleared here as well.
    ''' </summary>
    Private Sub frmEmpleadosAlta_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.DialogResult <> DialogResult.OK Then
            Me.DialogResult = DialogResult.Cancel
        End If

        If Not ExpedienteEmpleado Is Nothing Then
            ExpedienteEmpleado.Dispose()
            ExpedienteEmpleado = Nothing
        End If

    End Sub


    Private Sub txtCurp_EditValueChanged(sender As Object, e As EventArgs) Handles txtCurp.EditValueChanged


    End Sub

    ''' <summary>
    ''' With Enter or Tab and exactly 18 characters, Validar runs. For example, a 17-character CURP
    ''' sends focus back to the field instead.
    ''' </summary>
    Private Sub txtCurp_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCurp.KeyDown
        If (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Tab) Then
            If txtCurp.Text.Length = 18 Then
                Validar()
            Else

                txtCurp.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The editor button follows the same 18-character rule as the key handler.
    ''' </summary>
    Private Sub txtCurp_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtCurp.ButtonClick
        If txtCurp.Text.Length = 18 Then
            Validar()
        Else

            txtCurp.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Adds each row's ValorUsuario upper-cased. It also resets the form title on every call: id 0
    ''' gives the registration caption, and any other id clears the caption and removes the border.
    ''' It runs inside the constructor, so it sees whatever mintIdEmpleado holds at that point.
    ''' </summary>
    Private Sub AgregaFilas_Lista(ByVal Tabla As DataTable, ByVal Lista As DevExpress.XtraEditors.ComboBoxEdit)
        Dim datrows As DataRow
        For Each datrows In Tabla.Rows
            Lista.Properties.Items.Add(UCase(datrows("ValorUsuario").ToString))
        Next

        If mintIdEmpleado = 0 Then
            Me.Text = "Alta de empleado"
        Else
            Me.Text = ""
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If

    End Sub
    ''' <summary>
    ''' A failure jumps straight to ErrorCarga, skipping the remaining assignments and the Timer1
    ''' start.
    ''' </summary>
    Private Sub InicializaEmpleado()
        ' If any statement fails, the error is reported and saving is disabled.
        On Error GoTo ErrorCarga
        ' clsEmpleados is built for the current id, and its Empleado supplies every value copied
        ' below.
        empleado_Funciones = New clsEmpleados(mintIdEmpleado)

        Empleado = empleado_Funciones.Empleado

        ' The display name is paternal surname, maternal surname, then given name, separated by
        ' single spaces.
        txtNombre.Text = Empleado.ApellidoPaterno & " " & Empleado.ApellidoMaterno & " " & Empleado.Nombre
        txtNSS.Text = Empleado.NSS
        txtUMF.Text = Empleado.UMF
        lstEstadoCivil.SelectedItem = UCase(Empleado.EstadoCivil)

        ' Sex, birth date and birthplace are shown only for an existing employee. Otherwise they
        ' are blanked.
        If mintIdEmpleado > 0 Then
            txtSexo.Text = Empleado.Sexo
            datNacimiento.EditValue = Empleado.FechaNacimiento
            txtLugarNacimiento.Text = UCase(Empleado.LugarNacimiento) & ", " & UCase(Empleado.EntidadFederativa)
        Else
            txtSexo.Text = ""
            datNacimiento.EditValue = Nothing
            txtLugarNacimiento.Text = ""
        End If

        ' The stored RFC is split by position. A 13-character value gives 10 characters in txtRFC
        ' and 3 in txtHomoclave. A 10-character value leaves the homoclave empty, because Mid past
        ' the end returns an empty string.
        txtRFC.Text = Mid(Empleado.RFC, 1, 10)
        txtHomoclave.Text = Mid(Empleado.RFC, 11, 3)
        txtCurp.Text = Empleado.CURP

        txtTelefono.Text = Empleado.Telefono
        txtEmail.Text = Empleado.CorreoElectronico
        txtDirección.Text = Empleado.Calle
        txtPostal.Value = Empleado.CodigoPostal
        txtNumero.Text = Empleado.NumeroExt
        txtInterior.Text = Empleado.NumeroInt

        txtColonia.Text = Empleado.Colonia
        lstEstado.Text = UCase(Empleado.Estado)
        lstMunicipio.Text = UCase(Empleado.Poblacion)
        lstCiudad.Text = UCase(Empleado.Ciudad)
        datFechaAlta.EditValue = Empleado.FechaAlta
        txtClaveEmpleado.Text = Empleado.CodigoEmpleado


        lstTipoEmpleado.SelectedItem = UCase(Empleado.TipoEmpleado)
        lstTipoContrato.SelectedItem = UCase(Empleado.TipoContrato)
        lstEmpresa.SelectedItem = UCase(Empleado.ClaveEmpresa)
        lstDepartamento.SelectedItem = UCase(Empleado.Departamento)
        lstPuesto.SelectedItem = UCase(Empleado.Puesto)
        lstTurno.SelectedItem = UCase(Empleado.Turno)
        lstRegimen.SelectedItem = UCase(Empleado.TipoRegimen)
        lstPeriodoPago.SelectedItem = UCase(Empleado.TipoPeriodo)
        txtSueldo.Value = Empleado.Sueldo
        lstBaseCotizacion.SelectedItem = UCase(Empleado.BaseCotizacion)
        lstBasePago.SelectedItem = UCase(Empleado.BasePago)
        lstZonaSalario.SelectedItem = UCase(Empleado.ZonaSalario)

        lstMetodoPago.SelectedItem = UCase(Empleado.FormaPago)
        lstBanco.SelectedItem = UCase(Empleado.BancoPago)
        txtSucursal.Text = Empleado.SucursalPago
        txtCuentabancaria.Text = Empleado.CuentaPago
        txtClabeBancaria.Text = Empleado.ClabeInterbancaria


        ' An existing employee whose status does not start with "B" gets editable fields. A "B"
        ' status keeps everything disabled and btnGuardar untouched.
        If mintIdEmpleado > 0 Then
            If Mid(Empleado.EstadoEmpleado, 1, 1) <> "B" Then
                ' For this company, contract, salary and bank data stay disabled; the other branch
                ' enables them too. CURP is disabled in both branches.
                If UCase(Empleado.ClaveEmpresa) = "ELEKTRON" Then

                    txtUMF.Enabled = True
                    txtPostal.Enabled = True
                    txtDirección.Enabled = True
                    txtNumero.Enabled = True
                    txtInterior.Enabled = True
                    txtColonia.Enabled = True
                    lstCiudad.Enabled = True
                    lstMunicipio.Enabled = True
                    lstEstado.Enabled = True
                    lstDepartamento.Enabled = True
                    lstPuesto.Enabled = True
                    txtCurp.Enabled = False

                    lstEstadoCivil.Enabled = True
                    txtTelefono.Enabled = True
                    txtEmail.Enabled = True
                    lstTurno.Enabled = True

                Else
                    txtUMF.Enabled = True
                    txtPostal.Enabled = True
                    txtDirección.Enabled = True
                    txtNumero.Enabled = True
                    txtInterior.Enabled = True
                    txtColonia.Enabled = True
                    lstCiudad.Enabled = True
                    lstMunicipio.Enabled = True
                    lstEstado.Enabled = True
                    lstDepartamento.Enabled = True
                    lstPuesto.Enabled = True
                    lstEstadoCivil.Enabled = True
                    txtTelefono.Enabled = True
                    txtEmail.Enabled = True
                    lstTurno.Enabled = True

                    lstTipoContrato.Enabled = True
                    txtSueldo.Enabled = True
                    lstBanco.Enabled = True
                    txtCuentabancaria.Enabled = True
                    txtClabeBancaria.Enabled = True
                    txtSucursal.Enabled = True
                    txtCurp.Enabled = False
                End If
                btnGuardar.Enabled = True

            End If
            ' The query returns 1 only when fotografia is non-null and its hexadecimal text is not
            ' empty. Only then is the picture read, so an empty or missing photo never reaches
            ' Image.FromStream.
            Dim Valido As Integer = AdminNET.Select_Int("select case when convert(varchar(256),convert(varbinary(256),fotografia,2),2)='' then 0 else case when fotografia is null then 0 else 1 end end from Empleados where idempleado=" & mintIdEmpleado)
            If Valido = 1 Then
                mFoto.BackgroundImage = Image.FromStream(empleado_Funciones.ObtieneImagen(mintIdEmpleado))
                mFoto.BackgroundImageLayout = ImageLayout.Stretch
            End If

        Else

            ' For a new employee (id zero or below), only the hire date and bank account are
            ' enabled here.
            datFechaAlta.Enabled = True
            txtCuentabancaria.Enabled = True


        End If

        ' Reached only on success, so the timer never starts after a load error.
        Timer1.Enabled = True
        Exit Sub
' Shows the error text and disables saving. The controls filled before the failure keep their
' values.
ErrorCarga:
        MsgBox("No fue posible cargar los datos del empleado: " & Err.Description, MsgBoxStyle.Critical, "Aviso")
        btnGuardar.Enabled = False
    End Sub

    ''' <summary>
    ''' Looks up an employee by the full name. Apostrophes are doubled so the values stay inside the
    ''' SQL string literals. The COLLATE clause follows only the maternal-surname literal, so that
    ''' one comparison ignores case and accents.
    ''' </summary>
    Private Function BuscaEmpleado(ByVal Nombre As String, ByVal Paterno As String, ByVal Materno As String) As Boolean
        Dim Dt As DataTable
        Dim MExiste As Boolean = False
        Dt = AdminNET.Get_Data("select IdEmpleado,EstadoEmpleado from empleados where nombre='" & Replace(Nombre, "'", "''") & "' and apellidopaterno='" & Replace(Paterno, "'", "''") & "' and apellidomaterno='" & Replace(Materno, "'", "''") & "' COLLATE MODERN_SPANISH_CI_AI", "Empleado")
        ' Only the first matching row is used. A former employee with status "B" triggers a
        ' warning but still counts as found, and that row's id becomes the current mintIdEmpleado.
        If Dt.Rows.Count > 0 Then
            Dim DTx As DataRow
            DTx = Dt.Rows(0)
            If DTx("EstadoEmpleado").ToString = "B" Then
                MsgBox("El empleado ya se encuentra registrado con estatus=BAJA. Para reingresarlo debe ejecutar el proceso correspondiente en ContPAQ I Nominas", MsgBoxStyle.Exclamation, "Aviso")
            End If
            mintIdEmpleado = DTx("IdEmpleado")
            MExiste = True
        End If
        Return MExiste
    End Function
    ''' <summary>
    ''' When mintIdEmpleado is already non-zero, this returns True without querying.
    ''' </summary>
    Private Function BuscaEmpleado(ByVal CURP As String) As Boolean
        Dim Dt As DataTable
        Dim MExiste As Boolean = False
        If mintIdEmpleado = 0 Then
            ' An 18-character CURP is matched by position: characters 1–4 against CURPI and
            ' characters 11–18 against CURPF. Characters 5–10 are not compared, so two CURPs that
            ' differ only there count as the same employee.
            Dt = AdminNET.Get_Data("select IdEmpleado,EstadoEmpleado from empleados where CURPI='" & Replace(Mid(CURP, 1, 4), "'", "''") & "' and CURPF='" & Replace(Mid(CURP, 11, 8), "'", "''") & "'", "Empleado")
            If Dt.Rows.Count > 0 Then
                Dim DTx As DataRow
                DTx = Dt.Rows(0)
                If DTx("EstadoEmpleado").ToString = "B" Then
                    MsgBox("El empleado ya se encuentra registrado con estatus=BAJA. Para reingresarlo debe ejecutar el proceso correspondiente en ContPAQ I Nominas", MsgBoxStyle.Exclamation, "Aviso")
                End If
                ' On a match, the found row's id replaces the zero id. Later calls then take the
                ' early True branch above.
                mintIdEmpleado = DTx("IdEmpleado")
                MExiste = True
            End If
        Else
            MExiste = True
        End If
        Return MExiste

    End Function
End Class
