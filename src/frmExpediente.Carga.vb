' Loads one employee's record into the form: the constructor hides ribbon pages and loads
' catalogs, and the Load handler fills schedule, bonuses, vacations, overtime, files and incidents
' for the employee set through IdEmpleado. Every query filters on iIdEmpleado, so that value must
' be set before the form loads. bIdLoading is True from construction until the end of Load, and
' CargaVacaciones uses it to generate vacation periods only during that first pass. Bonuses move
' between an assigned and an available list, ValidaBotones sets the move buttons from the list
' counts, and GuardaAsignacionBonos rewrites the stored relation from the assigned list.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraDataProcessing.InternalOptions
Imports DevExpress.DashboardCommon.Native
Imports DevExpress.Data

Partial Public Class frmExpediente
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Write-only; the form never reads it back except through iIdEmpleado, which every loader
    ''' below concatenates into its query.
    ''' </summary>
    Public WriteOnly Property IdEmpleado As Integer
        Set(value As Integer)
            iIdEmpleado = value
        End Set
    End Property

    Public Sub New()
        ' Set before InitializeComponent so that anything running during setup and the Load
        ' sequence can tell the form is still loading; Load clears it as its last step.
        bIdLoading = True
        InitializeComponent()
        RibbonPage2.Visible = False
        RibbonPage3.Visible = False
        RibbonPage4.Visible = False
        RibbonPage5.Visible = False
        RibbonPage6.Visible = False
        CargaCatalogos()
    End Sub

    Private Sub frmExpediente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
        ' The schedule assignment id is looked up by employee and passed with the employee id to
        ' CargaHorario.
        iIdHorarioAsignacion = Globales.AdminNET.Select_Int("select IdHorarioAsignacion from HorariosAsignacion where idempleado=" & iIdEmpleado)
        CargaHorario(iIdEmpleado, iIdHorarioAsignacion)
        TabPane1.SelectedPage = TabNavigationPage1

        btnGuardarExpediente.Enabled = False
        btnClaveReloj.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor

        ' Profiles numbered above 1 get the clock-key and reentry buttons disabled; only the
        ' remaining profiles go through ValidaUsuario.
        If Globales.IdPerfiles > 1 Then
            btnTeclear.Enabled = False
            btnReingresaUsuarioNoHuellas.Enabled = False
            btnReingresaUsuarioSiHuellas.Enabled = False
            btnReingresa2.Enabled = False
            btnClaveReloj.Enabled = False
        Else
            ValidaUsuario()
        End If

        ' These loaders run while bIdLoading is still True, which is what lets CargaVacaciones run
        ' its stored procedure on this pass.
        CargaBonosListados()
        CargaVacaciones()
        CargaTiempoExtra()
        CargaArchivos()
        CargaDetalleIncidentes()
        bIdLoading = False
    End Sub

    Private Sub CargaArchivos()
        ' The table is cleared first so a repeated call replaces rather than appends rows; Fill
        ' opens and closes the connection itself when it starts closed.
        AdminNETDataSet1.vArchivoEmpleados.Clear()

        Dim myConn = New SqlConnection(Globales.AdminNET.Conexion)
        Dim sql = "select IdEmpleado,Extension,Descripcion from vArchivoEmpleados where IdEmpleado=" & iIdEmpleado
        Dim dat As SqlDataAdapter = New SqlDataAdapter(sql, myConn)
        dat.Fill(AdminNETDataSet1.vArchivoEmpleados)
        If myConn.State = ConnectionState.Open Then myConn.Close()

        ' Open and delete are disabled on every reload, while download is enabled only when at
        ' least one file row was returned.
        btnArchivoAbrir.Enabled = False
        btnArchivoEliminar.Enabled = False
        If AdminNETDataSet1.vArchivoEmpleados.Rows.Count > 0 Then
            btnArchivoDescarga.Enabled = True
        Else
            btnArchivoDescarga.Enabled = False
        End If
    End Sub
    Private Sub CargaTiempoExtra()
        Me.AdminNETDataSet.vTiempoExtra.Clear()
        Dim myConn = New SqlConnection(Globales.AdminNET.Conexion)
        ' Joins the overtime rows to employee, post and department so each row carries the
        ' department and post descriptions for display.
        Dim sql = "select t.IdHoraExtra, d.IdDepartamento, d.Descripcion as Departamento,p.descripcion as Puesto,codigoempleado,nombrelargo as Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,t.Estatus from TiempoExtra t inner join Empleados e on t.idempleado=e.idempleado inner join Puestos p on e.idpuesto=p.idpuesto inner join Departamentos d on e.iddepartamento=d.IdDepartamento where e.idempleado=" & iIdEmpleado
        Dim dat As SqlDataAdapter = New SqlDataAdapter(sql, myConn)
        dat.Fill(Me.AdminNETDataSet.vTiempoExtra)
        If myConn.State = ConnectionState.Open Then myConn.Close()
    End Sub
    Private Sub CargaVacaciones()
        Using cnxVacaciones = New SqlConnection(Globales.AdminNET.Conexion)
            cnxVacaciones.Open()

            ' Period generation runs only during the initial load; later calls just refresh both
            ' vacation tables.
            If bIdLoading Then
                Dim cmdSP = New SqlCommand("sp_GeneraPeriodosVacacionales", cnxVacaciones)
                cmdSP.CommandType = CommandType.StoredProcedure
                Dim Parameter_mIdEmpleado As SqlParameter = cmdSP.Parameters.Add("@mIdEmpleado", SqlDbType.Int)
                Parameter_mIdEmpleado.Value = iIdEmpleado
                cmdSP.ExecuteNonQuery()
            End If

            AdminNETDataSet1.ControlVacacionesDias.Clear()
            AdminNETDataSet1.ControlVacaciones.Clear()
            Dim svel As String = "select IdPeriodo,IdEmpleado,NoAnio,FechaInicial,FechaFinal,FechaVence,DiasVacaciones,DiasAnteriores,DiasTotales,DiasDisfrutados,SaldoDias,Estatus from ControlVacaciones where IdEmpleado=" & iIdEmpleado
            Dim dataAdapter = New SqlDataAdapter(svel, cnxVacaciones)
            dataAdapter.Fill(AdminNETDataSet1.ControlVacaciones)

            ' The day rows have no employee filter of their own, so they are selected through
            ' their period's IdEmpleado via the join.
            svel = "select IdControlDia,d.IdPeriodo,IdTControlVacaciones,d.FechaInicial,d.FechaFinal,d.DiasVacaciones,DiasDescanso from ControlVacacionesDias d inner join ControlVacaciones v on d.IdPeriodo=v.IdPeriodo where IdEmpleado=" & iIdEmpleado
            dataAdapter = New SqlDataAdapter(svel, cnxVacaciones)
            dataAdapter.Fill(AdminNETDataSet1.ControlVacacionesDias)

            Dim iPeriodos As Integer
            ' Registration is enabled only when this returns a nonzero period id, meaning a period
            ' with estatus 1 and a positive balance; a result of 0 disables it.
            iPeriodos = Globales.AdminNET.Select_Int("select IdPeriodo from ControlVacaciones where idempleado=" & iIdEmpleado & " and estatus=1 and saldodias>0")
            If iPeriodos = 0 Then
                btnRegistraVacaciones.Enabled = False
            Else
                btnRegistraVacaciones.Enabled = True
            End If

            If cnxVacaciones.State = ConnectionState.Open Then cnxVacaciones.Close()
        End Using
    End Sub
    Private Sub CargaBonosListados()
        Dim dtbDatosDisponibles As DataTable
        dtbDatosDisponibles = Globales.AdminNET.Get_Data("select Descripcion from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono where IdEmpleado=" & iIdEmpleado, "Bonos")
        For Each dtrDatos As DataRow In dtbDatosDisponibles.Rows
            lstAsignados.Items.Add(dtrDatos.Item("Descripcion").ToString)
        Next
        ' The available list is the catalog minus the bonuses this employee already has, so
        ' together the two lists cover the catalog once.
        dtbDatosDisponibles = Globales.AdminNET.Get_Data("select Descripcion from bonoscatalogo where idbono not in (select idbono from BonosRelacion where IdEmpleado=" & iIdEmpleado & ")", "Bonos")
        For Each dtrDatos As DataRow In dtbDatosDisponibles.Rows
            lstDisponibles.Items.Add(dtrDatos.Item("Descripcion").ToString)
        Next
        ValidaBotones()

        ' Creating a new bonus entry requires at least one assigned bonus.
        If lstAsignados.Items.Count > 0 Then
            btnNuevoBon.Enabled = True
        Else
            btnNuevoBon.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The assigned count is examined only when more than one bonus is available. For example, 3
    ''' available and 1 assigned enables Asignar, AsignarTodos and Desasignar but not
    ''' DesasignarTodos; with 0 or 1 available, both Desasignar buttons are enabled even if nothing
    ''' is assigned.
    ''' </summary>
    Private Sub ValidaBotones()
        If lstDisponibles.Items.Count = 0 Then
            btnAsignar.Enabled = False
            btnAsignarTodos.Enabled = False
            btnDesasignar.Enabled = True
            btnDesasignarTodos.Enabled = True
        ElseIf lstDisponibles.Items.Count = 1 Then
            btnAsignar.Enabled = True
            btnAsignarTodos.Enabled = False
            btnDesasignar.Enabled = True
            btnDesasignarTodos.Enabled = True
        ElseIf lstDisponibles.Items.Count > 1 Then
            btnAsignar.Enabled = True
            btnAsignarTodos.Enabled = True
            If lstAsignados.Items.Count = 0 Then
                btnDesasignar.Enabled = False
                btnDesasignarTodos.Enabled = False
            ElseIf lstAsignados.Items.Count = 1 Then
                btnDesasignar.Enabled = True
                btnDesasignarTodos.Enabled = False
            Else
                btnDesasignar.Enabled = True
                btnDesasignarTodos.Enabled = True
            End If
        End If
    End Sub
    Private Sub GuardaAsignacionBonos()
        ' The relation is replaced wholesale: every row for the employee is deleted, then one row
        ' is inserted per list item.
        Globales.AdminNET.Execute_SQL("Delete from BonosRelacion where IdEmpleado=" & iIdEmpleado)
        For i = 0 To lstAsignados.Items.Count - 1
            ' The bonus id is found by matching the description text, with single quotes doubled
            ' for the SQL literal, so each description needs exactly one BonosCatalogo row for the
            ' subquery to yield a single id.
            Globales.AdminNET.Execute_SQL("insert into BonosRelacion (IdBono,IdEmpleado) values ((select IdBono from BonosCatalogo where Descripcion='" & lstAsignados.Items(i).ToString.Replace("'", "''") & "')," & iIdEmpleado & ")")
        Next i
        btnGuardaBonos.Enabled = False
    End Sub

End Class
