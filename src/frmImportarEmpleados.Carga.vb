' Turns a supplied table of employee rows into import rows, then checks each row before anything
' can be imported. The constructor loads the lookup tables and Load loads municipalities. Load
' then copies every source row that has an employee code into EmpleadosImportar, replacing nulls
' with defaults. Load ends by starting Timer1. Its first tick runs IniciaValidacion, which calls
' ValidaFila for each grid row and turns on btnImportar only when no row fails. Table must be
' assigned before the form loads, because Load reads its rows directly.
Imports DevExpress.XtraEditors

Partial Public Class frmImportarEmpleados
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim Funciones As New clsFunciones()
    Private mImporto As Boolean = False
    ''' <summary>
    ''' Starts True and is cleared only after the first validation pass in IniciaValidacion has
    ''' finished.
    ''' </summary>
    Private IsLoading As Boolean = True

    ''' <summary>
    ''' Holds the source rows that Load copies. Assign it before the form is shown.
    ''' </summary>
    Public WriteOnly Property Table() As DataTable
        Set(ByVal value As DataTable)
            mTable = value
        End Set
    End Property

    ''' <summary>
    ''' Fills the position, department, state and list-value lookup tables once, before the form is
    ''' displayed.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        lblEmpleadoActual.Caption = ""
        lblStatus.Caption = ""

        Me.PuestosTableAdapter.Fill(Me.AdminNETDataSet.Puestos)
        Me.VDepartamentosTableAdapter.Fill(Me.AdminNETDataSet.vDepartamentos)
        Me.EntidadesFederativasTableAdapter.Fill(Me.AdminNETDataSet.EntidadesFederativas)
        Me.ValoresListasTableAdapter.Fill(Me.AdminNETDataSet.ValoresListas)

    End Sub

    Private Sub frmImportarEmpleados_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Municipalities are filled here at load time, not in the constructor with the other
        ' lookups.
        Me.VMunicipiosTableAdapter.Fill(Me.AdminNETDataSet.vMunicipios)
        Dim mDataTable As New AdminNETDataSet.EmpleadosImportarDataTable()

        ' With zero source rows nothing is added, but the timer still starts. The validation loop
        ' then runs from 0 To -1 and does nothing, so the error count stays 0 and btnImportar is
        ' enabled.
        If mTable.Rows.Count > 0 Then
            For Each mDR As DataRow In mTable.Rows
                ' Source rows with a null CodigoEmpleado are skipped completely and never reach
                ' validation.
                If Not IsDBNull(mDR("CodigoEmpleado")) Then
                    Dim mRow = Me.AdminNETDataSet.EmpleadosImportar.NewEmpleadosImportarRow()
                    ' Each text column follows the same rule: DBNull becomes "", and any other
                    ' value is copied as its string form.
                    mRow.CodigoEmpleado = IIf(IsDBNull(mDR("CodigoEmpleado")), "", mDR("CodigoEmpleado").ToString())
                    mRow.CURP = IIf(IsDBNull(mDR("CURP")), "", mDR("CURP").ToString())
                    mRow.ApellidoMaterno = IIf(IsDBNull(mDR("ApellidoMaterno")), "", mDR("ApellidoMaterno").ToString())
                    mRow.ApellidoPaterno = IIf(IsDBNull(mDR("ApellidoPaterno")), "", mDR("ApellidoPaterno").ToString())
                    mRow.Nombre = IIf(IsDBNull(mDR("Nombre")), "", mDR("Nombre").ToString())
                    mRow.Entidad = IIf(IsDBNull(mDR("Entidad")), "", mDR("Entidad").ToString())
                    ' Missing dates default to 1 Jan 1900. A value CDate cannot convert throws and
                    ' stops the rest of Load.
                    mRow.FechaNacimiento = If(IsDBNull(mDR("FechaNacimiento")), New DateTime(1900, 1, 1), CDate(mDR("FechaNacimiento")))
                    mRow.LugarNacimiento = IIf(IsDBNull(mDR("LugarNacimiento")), "", mDR("LugarNacimiento").ToString())
                    mRow.Sexo = IIf(IsDBNull(mDR("Sexo")), "", mDR("Sexo").ToString())
                    mRow.Puesto = IIf(IsDBNull(mDR("Puesto")), "", mDR("Puesto").ToString())
                    mRow.Departamento = IIf(IsDBNull(mDR("Departamento")), "", mDR("Departamento").ToString())
                    mRow.ClaveEmpresa = IIf(IsDBNull(mDR("ClaveEmpresa")), "", mDR("ClaveEmpresa").ToString())
                    mRow.ClabeInterbancaria = IIf(IsDBNull(mDR("ClabeInterbancaria")), "", mDR("ClabeInterbancaria").ToString())
                    mRow.CorreoElectronico = IIf(IsDBNull(mDR("CorreoElectronico")), "", mDR("CorreoElectronico").ToString())
                    mRow.CuentaPagoElectronico = IIf(IsDBNull(mDR("CuentaPagoElectronico")), "", mDR("CuentaPagoElectronico").ToString())
                    mRow.FechaAlta = If(IsDBNull(mDR("FechaAlta")), New DateTime(1900, 1, 1), CDate(mDR("FechaAlta")))
                    mRow.Homoclave = IIf(IsDBNull(mDR("Homoclave")), "", mDR("Homoclave").ToString())
                    ' A missing daily salary becomes 0. A value CDbl cannot convert throws.
                    mRow.SueldoDiario = If(IsDBNull(mDR("SueldoDiario")), 0, CDbl(mDR("SueldoDiario")))
                    mRow.NombreMadre = IIf(IsDBNull(mDR("NombreMadre")), "", mDR("NombreMadre").ToString())
                    mRow.NombrePadre = IIf(IsDBNull(mDR("NombrePadre")), "", mDR("NombrePadre").ToString())
                    mRow.NumeroAfore = IIf(IsDBNull(mDR("NumeroAfore")), "", mDR("NumeroAfore").ToString())
                    mRow.NumeroFonacot = IIf(IsDBNull(mDR("NumeroFonacot")), "", mDR("NumeroFonacot").ToString())
                    mRow.EstadoCivil = IIf(IsDBNull(mDR("EstadoCivil")), "", mDR("EstadoCivil").ToString())
                    mRow.NumeroSeguroSocial = IIf(IsDBNull(mDR("NumeroSeguroSocial")), "", mDR("NumeroSeguroSocial").ToString())
                    mRow.Ciudad = IIf(IsDBNull(mDR("Ciudad")), "", mDR("Ciudad").ToString())
                    ' CInt makes the postal code numeric, so a source value "06700" is stored as
                    ' 6700.
                    mRow.CodigoPostal = If(IsDBNull(mDR("CodigoPostal")), 0, CInt(mDR("CodigoPostal")))
                    ' ProperCase capitalizes each word, so "AV REFORMA" becomes "Av Reforma".
                    ' Colonia gets the same treatment below.
                    mRow.Calle = StrConv(IIf(IsDBNull(mDR("Calle")), "", mDR("Calle").ToString()), VbStrConv.ProperCase)
                    mRow.Estado = IIf(IsDBNull(mDR("Estado")), "", mDR("Estado").ToString())
                    mRow.Telefono = IIf(IsDBNull(mDR("Telefono")), "", mDR("Telefono").ToString())
                    mRow.BaseCotizacionImss = IIf(IsDBNull(mDR("BaseCotizacionImss")), "", mDR("BaseCotizacionImss").ToString())
                    mRow.BasePago = IIf(IsDBNull(mDR("BasePago")), "", mDR("BasePago").ToString())
                    mRow.FormaPago = IIf(IsDBNull(mDR("FormaPago")), "", mDR("FormaPago").ToString())
                    mRow.Regimen = IIf(IsDBNull(mDR("Regimen")), "", mDR("Regimen").ToString())
                    mRow.TipoContrato = IIf(IsDBNull(mDR("TipoContrato")), "", mDR("TipoContrato").ToString())
                    mRow.TipoEmpleado = IIf(IsDBNull(mDR("TipoEmpleado")), "", mDR("TipoEmpleado").ToString())
                    mRow.ZonaSalario = IIf(IsDBNull(mDR("ZonaSalario")), "", mDR("ZonaSalario").ToString())
                    mRow.BancoPagoElectronico = IIf(IsDBNull(mDR("BancoPagoElectronico")), "", mDR("BancoPagoElectronico").ToString())
                    ' The source column name is spelled with a lowercase p. DataRow lookup by
                    ' column name ignores case, so it still matches.
                    mRow.SucursalPagoElectronico = IIf(IsDBNull(mDR("SucursalpagoElectronico")), "", mDR("SucursalpagoElectronico").ToString())
                    mRow.NumExt = IIf(IsDBNull(mDR("NumExt")), "", mDR("NumExt").ToString())
                    mRow.NumInt = IIf(IsDBNull(mDR("NumInt")), "", mDR("NumInt").ToString())
                    mRow.Colonia = StrConv(IIf(IsDBNull(mDR("Colonia")), "", mDR("Colonia").ToString()), VbStrConv.ProperCase)
                    ' Every row starts unmarked for import and with no observations, before
                    ' validation runs.
                    mRow.Importar = 0
                    mRow.Observaciones = ""
                    Me.AdminNETDataSet.EmpleadosImportar.AddEmpleadosImportarRow(mRow)
                End If
            Next
        End If

        ' Validation is deferred to the timer's first tick, so it runs after Load has returned and
        ' the form has appeared.
        Timer1.Enabled = True
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        IniciaValidacion()
    End Sub

    Private Sub IniciaValidacion()
        ' The timer is switched off first so that validation runs only once.
        Timer1.Enabled = False

        ' The wait indicator stays open for the whole pass and is closed after the loop.
        Functions.ShowWaiter()

        Dim NumErrores As Integer = 0

        ' Row indexes follow the grid view's current order, not the underlying table. Each row
        ' that ValidaFila rejects adds one to the error count.
        For i As Integer = 0 To AdvBandedGridView1.RowCount - 1
            If ValidaFila(i) = False Then
                NumErrores = NumErrores + 1
            End If
        Next

        lblEmpleadoActual.Caption = ""
        IsLoading = False
        Functions.CloseWaitrer()

        ' With any errors, only a warning is shown and the buttons stay unchanged. With none,
        ' importing is enabled and validating is turned off.
        If NumErrores > 0 Then
            XtraMessageBox.Show("Revise los errores encontrados para continuar con la importación", "Aviso", MessageBoxButtons.OK)
        Else
            btnImportar.Enabled = True
            btnValidar.Enabled = False
        End If
    End Sub
End Class
