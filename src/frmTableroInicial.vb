' Builds a dashboard of staff counts, the current attendance period and five lists (daily
' incidents, employees without fingerprint, birthdays, pending vacations and vacations about to
' expire), all loaded into the shared dataset that the grids show. CargaDatos does all the
' loading: it runs on form load and again from each of three toolbar buttons. When the global
' profile id is 2, every query is limited to the departments whose IdEmpleado is the employee
' linked to the logged-in user in Usuarios; any other profile gets unfiltered data. After either
' branch, each grid is hidden when its table is empty. Clicking the headcount tile opens or
' focuses a single shared employees window for profiles 1 and 2.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmTableroInicial
    Private Sub frmTableroInicial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargaDatos()
    End Sub

    ''' <summary>
    ''' Refreshes every tile and table from the database, so it can be called again at any time to
    ''' redraw the dashboard.
    ''' </summary>
    Private Sub CargaDatos()
        If Globales.IdPerfiles = 2 Then
            ' Concatenating with an empty string turns a Nothing user name into "", so the Replace
            ' below and the parameter values always get a string.
            Dim usuario As String = Globales.UsuarioActivo & ""
            ' Doubles each single quote so the name can be placed inside the quoted literals of
            ' the count queries, which take no parameters.
            Dim usuarioSql As String = usuario.Replace("'", "''")
            ' The adapters open and close this connection themselves on each Fill, so it is never
            ' opened here.
            Dim sqlCon As New SqlClient.SqlConnection(Globales.AdminNET.Conexion)
            ' The tables are cleared first so a refresh shows only the current user's rows instead
            ' of adding them to rows from a previous load.
            Me.AdminNETDataSet.vIncidentesDia.Clear()
            Me.AdminNETDataSet.vEmpleadosSinHuella.Clear()
            Me.AdminNETDataSet.vCumpleanios.Clear()
            Me.AdminNETDataSet.vVacacionesPendientes.Clear()
            Me.AdminNETDataSet.vVacacionesPorVencer.Clear()
            Dim dataAdapter As SqlDataAdapter
            ' Each of the five adapters uses the same department subquery, bound to the @usuario
            ' parameter, to keep only the user's departments.
            dataAdapter = New SqlDataAdapter("select iddepartamento,nombrelargo,Tipo,Acciones from vIncidentesDia where iddepartamento in (select IdDepartamento from Departamentos where idempleado in (select IdEmpleado from Usuarios where usuario=@usuario))", sqlCon)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@usuario", usuario)
            dataAdapter.Fill(Me.AdminNETDataSet.vIncidentesDia)
            dataAdapter = New SqlDataAdapter("select iddepartamento,nombrelargo from vEmpleadosSinHuella where iddepartamento in (select IdDepartamento from Departamentos where idempleado in (select IdEmpleado from Usuarios where usuario=@usuario))", sqlCon)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@usuario", usuario)
            dataAdapter.Fill(Me.AdminNETDataSet.vEmpleadosSinHuella)
            dataAdapter = New SqlDataAdapter("select iddepartamento,nombrelargo,Cumpleanios from vCumpleanios where iddepartamento in (select IdDepartamento from Departamentos where idempleado in (select IdEmpleado from Usuarios where usuario=@usuario))", sqlCon)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@usuario", usuario)
            dataAdapter.Fill(Me.AdminNETDataSet.vCumpleanios)
            dataAdapter = New SqlDataAdapter("select iddepartamento,idempleado,nombrelargo,saldodias from vVacacionesPendientes where iddepartamento in (select IdDepartamento from Departamentos where idempleado in (select IdEmpleado from Usuarios where usuario=@usuario))", sqlCon)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@usuario", usuario)
            dataAdapter.Fill(Me.AdminNETDataSet.vVacacionesPendientes)
            dataAdapter = New SqlDataAdapter("select iddepartamento,idempleado,nombrelargo,fechavence,saldodias from vVacacionesPorVencer where iddepartamento in (select IdDepartamento from Departamentos where idempleado in (select IdEmpleado from Usuarios where usuario=@usuario))", sqlCon)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@usuario", usuario)
            dataAdapter.Fill(Me.AdminNETDataSet.vVacacionesPorVencer)
            ' Counts employees whose estadoempleado is not 'B' in the user's departments.
            Dim noempleados As Integer = Globales.AdminNET.Select_Int("Select count(*) from Empleados where estadoempleado<>'B' and IdDepartamento in (select IdDepartamento from Departamentos where idempleado in (select IdEmpleado from Usuarios where usuario='" + usuarioSql + "'))")
            ' Counts today's attendance records with TipoIncidente 1 or 2, joining Empleados to
            ' apply the department filter. Comparing date-only values ignores the time of day.
            Dim noincidentes As Integer = Globales.AdminNET.Select_Int("select count(*) from ListaAsistencia l inner join Empleados e on l.IdEmpleado=e.idempleado where convert(date,Fecha)=convert(date,getdate()) and TipoIncidente in (1,2) and iddepartamento  in (select IdDepartamento from Departamentos where idempleado in (select IdEmpleado from Usuarios where usuario='" + usuarioSql + "'))")
            Dim dr As DataRow
            ' Reads the attendance period whose Estatus is 0. CDate below expects both columns to
            ' hold a date.
            dr = Globales.AdminNET.Get_Data("select FechaInicial,FechaFinal from ListaAsistenciaPeriodos where Estatus=0")
            Dim fechainicial As Date = CDate(dr("FechaInicial"))
            Dim fechafinal As Date = CDate(dr("FechaFinal"))
            Dim noempleadossinhorario As Integer = Globales.AdminNET.Select_Int("Select count(*) from Empleados where estadoempleado<>'B' and TieneHorario=0 and IdDepartamento in (select IdDepartamento from Departamentos where idempleado in (select IdEmpleado from Usuarios where usuario='" + usuarioSql + "'))")
            ' The tile text uses DevExpress markup: with 12 employees it reads
            ' "<size=18>12<br><size=9> Personas a cargo", a large number above a small caption.
            tileNoEmpleados.Elements(0).Text = "<size=18>" & noempleados & "<br><size=9> Personas a cargo"
            tileIncidentesDia.Elements(0).Text = "<size=18>" & noincidentes & "<br><size=9>  Incidentes de hoy"
            ' Dates use the day/month/year format with two-digit day and month, so day 5 of month
            ' 3 starts "05/03/".
            tileListaAsistencia.Elements(0).Text = "Lista de asistencia " + fechainicial.ToString("dd/MM/yyyy") + " al " + fechafinal.ToString("dd/MM/yyyy")
            tilesNoHorarios.Elements(0).Text = "<size=18>" & noempleadossinhorario & "<br><size=9>  Empleados sin horario"
        Else
            ' Any profile other than 2 fills the tables through the designer table adapters, with
            ' no department filter.
            VVacacionesPorVencerTableAdapter.Fill(Me.AdminNETDataSet.vVacacionesPorVencer)
            VVacacionesPendientesTableAdapter.Fill(Me.AdminNETDataSet.vVacacionesPendientes)
            VCumpleaniosTableAdapter.Fill(Me.AdminNETDataSet.vCumpleanios)
            VEmpleadosSinHuellaTableAdapter.Fill(Me.AdminNETDataSet.vEmpleadosSinHuella)
            VIncidentesDiaTableAdapter.Fill(Me.AdminNETDataSet.vIncidentesDia)
            ' These counts cover the whole company, so the caption reads as total staff instead of
            ' people in charge.
            Dim noempleados As Integer = Globales.AdminNET.Select_Int("Select count(*) from Empleados where estadoempleado<>'B'")
            Dim noincidentes As Integer = Globales.AdminNET.Select_Int("select count(*) from ListaAsistencia where convert(date,Fecha)=convert(date,getdate()) and TipoIncidente in (1,2)")
            Dim dr As DataRow
            dr = Globales.AdminNET.Get_Data("select FechaInicial,FechaFinal from ListaAsistenciaPeriodos where Estatus=0")
            Dim fechainicial As Date = CDate(dr("FechaInicial"))
            Dim fechafinal As Date = CDate(dr("FechaFinal"))
            Dim noempleadossinhorario As Integer = Globales.AdminNET.Select_Int("Select count(*) from Empleados where estadoempleado<>'B' and TieneHorario=0")
            tileNoEmpleados.Elements(0).Text = "<size=18>" & noempleados & "<br><size=9> Personal en plantilla"
            tileIncidentesDia.Elements(0).Text = "<size=18>" & noincidentes & "<br><size=9>  Incidentes de hoy"
            tileListaAsistencia.Elements(0).Text = "Lista de asistencia " + fechainicial.ToString("dd/MM/yyyy") + " al " + fechafinal.ToString("dd/MM/yyyy")
            tilesNoHorarios.Elements(0).Text = "<size=18>" & noempleadossinhorario & "<br><size=9>  Empleados sin horario"
        End If
        ' Visibility is checked after both branches. A grid with no rows is hidden rather than
        ' shown empty, and it appears again once a refresh returns data.
        If Me.AdminNETDataSet.vIncidentesDia.Rows.Count = 0 Then
            GridControl2.Visible = False
        Else
            GridControl2.Visible = True
        End If
        If Me.AdminNETDataSet.vEmpleadosSinHuella.Rows.Count = 0 Then
            GridControl3.Visible = False
        Else
            GridControl3.Visible = True
        End If
        If Me.AdminNETDataSet.vCumpleanios.Rows.Count = 0 Then
            GridControl4.Visible = False
        Else
            GridControl4.Visible = True
        End If
        If Me.AdminNETDataSet.vVacacionesPendientes.Rows.Count = 0 Then
            GridControl5.Visible = False
        Else
            GridControl5.Visible = True
        End If
        If Me.AdminNETDataSet.vVacacionesPorVencer.Rows.Count = 0 Then
            GridControl6.Visible = False
        Else
            GridControl6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' All three toolbar buttons perform the same full reload.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        CargaDatos()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        CargaDatos()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        CargaDatos()
    End Sub

    Private Sub tileNoEmpleados_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tileNoEmpleados.ItemClick
        ' Only profiles 1 and 2 react to the tile. For other profiles the click does nothing.
        If Globales.IdPerfiles = 1 Or Globales.IdPerfiles = 2 Then
            ' Empleados is a shared reference, so a window that already exists is brought to the
            ' front instead of being opened a second time.
            If Empleados Is Nothing Then
                Empleados = New frmEmpleados
                ' The new window opens as an MDI child of MainMenu, so it appears inside the main
                ' window.
                Empleados.MdiParent = MainMenu
                Empleados.Show()
            Else
                Empleados.Activate()
            End If
        End If
    End Sub
End Class
