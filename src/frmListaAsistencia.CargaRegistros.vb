Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.DataRow

Partial Public Class frmListaAsistencia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Sets up the loading state with no period id. ObtieneCierrePeriodo only acts on a closure
    ''' event whose id matches mIdPeriodo, and that id starts at 0.
    ''' </summary>
    Public Sub New()
        IsLoading = True
        mIdPeriodo = 0
        blnAbierto = False
        InitializeComponent()
        ' These fills run after InitializeComponent, which creates the table adapters and
        ' AdminNETDataSet they use.
        PuestosTableAdapter.Fill(AdminNETDataSet.Puestos)
        VDepartamentosTableAdapter.Fill(AdminNETDataSet.vDepartamentos)
        ' Only profile 1 sees the overtime button. Every other profile has it hidden.
        If IdPerfiles = 1 Then
            btnTExtra.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            btnTExtra.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. The period is padded to a full seven-day span before CargaRegistros runs
    ''' and before the seven day captions are set, and IsLoading is cleared only after the grid is
    ''' filled.
    ''' </summary>
    Private Sub frmListaAsistencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call ShowWaiter()
        ' The handlers are attached on each load. A schedule change refreshes just that employee's
        ' row through ActualizaFila, and a period closure can disable calculation and closing
        ' through ObtieneCierrePeriodo.
        AddHandler Eventos.eCambioHorario, AddressOf ActualizaFila
        AddHandler Eventos.eCierraPeriodo, AddressOf ObtieneCierrePeriodo
        MuestraFecha()
        ' The report output folder comes from the user's UsuariosConfiguracion row. Quotes in the
        ' user name are doubled so it stays one SQL string literal. DescargaReportes reads the
        ' same column again instead of using this text box.
        txtSalidaReportes.EditValue = AdminNET.Select_Str("SELECT SalidaReportes from UsuariosConfiguracion C inner join Usuarios U ON C.IdUsuario=U.IdUsuario WHERE U.Usuario='" & Replace(UsuarioActivo, "'", "''") & "'")
        Lista = New clsListaAsistencia
        ' Unchecking fires each filter's CheckedChanged, but those handlers act only on checking,
        ' so these resets cause no reloads. chCastigo, chNoIncidentes and chMostrarTodo are not
        ' reset here.
        chDescansos.Checked = False
        chRetardos.Checked = False
        chRetAcum.Checked = False
        chFaltas.Checked = False
        chIncapacidades.Checked = False
        chVacaciones.Checked = False
        chOtros.Checked = False
        chPermisos.Checked = False
        chSinIncidentes.Checked = False
        chSinRegistro.Checked = False
        chTiempo.Checked = False
        Dim idempleado As Integer = AdminNET.Select_Int("select idempleado from usuarios where usuario='" & Replace(UsuarioActivo, "'", "''") & "'")
        ' Counts the departments whose IdGerenteZona is the current user's employee. Any nonzero
        ' count treats the user as a zone manager.
        Dim IsGerente As Integer = AdminNET.Select_Int("Select count(*) from Departamentos where IdGerenteZona In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")
        Dim Departamento As Integer
        ' For a zone manager the department is matched on IdGerenteZona or idempleado. For anyone
        ' else it is matched on idempleado only.
        If IsGerente <> 0 Then
            Departamento = AdminNET.Select_Int("select iddepartamento from departamentos where IdGerenteZona=" & idempleado & "OR idempleado=" & idempleado)
        Else
            Departamento = AdminNET.Select_Int("select iddepartamento from departamentos where idempleado=" & idempleado)
        End If

        Dim Suma As Integer
        Dim dia As Integer
        Dim dnInicial As DateTime
        Dim nDia As Integer
        Dim col As New DataGridViewTextBoxColumn
        'Valida el dia de la fecha Inicial
        dnInicial = mdatFechaInicial
        ' Counts the days from mdatFechaInicial to mdatFechaFinal one step at a time, so Suma ends
        ' as the span length minus one. The loop ends only on an exact match, so the final date
        ' must not precede the initial one and both must differ by whole days.
        While dnInicial <> mdatFechaFinal
            dnInicial = DateAdd(DateInterval.Day, 1, dnInicial)
            Suma = Suma + 1
        End While
        ' A span other than seven days is padded until seven days are covered. If the final date
        ' is the 31st the end moves forward, otherwise the start moves back. Example: the 27th to
        ' the 31st gives Suma 4 and dia 5, so two days are added after the 31st. The 1st to the
        ' 3rd gives dia 3, so the start moves back four days.
        If (Suma + 1) <> 7 Then
            dia = Suma + 1
            nDia = mdatFechaFinal.Day
            If nDia = 31 Then
                While dia <> 7
                    mdatFechaFinal = mdatFechaFinal.Date.AddDays(1)
                    dia = dia + 1
                End While
            Else
                While dia <> 7
                    mdatFechaInicial = mdatFechaInicial.Date.AddDays(-1)
                    dia = dia + 1
                End While
            End If
        End If

        ' The grid is loaded with no filter clause, using the padded dates.
        CargaRegistros(mdatFechaInicial, mdatFechaFinal)
        ' Each caption is the day of month of one day in the span, counting from the padded
        ' initial date. Crossing a month end restarts at 1, for example 30, 31, 1, 2.
        coldia1.Caption = mdatFechaInicial.Day.ToString
        coldia2.Caption = mdatFechaInicial.AddDays(1).Day.ToString
        coldia3.Caption = mdatFechaInicial.AddDays(2).Day.ToString
        coldia4.Caption = mdatFechaInicial.AddDays(3).Day.ToString
        coldia5.Caption = mdatFechaInicial.AddDays(4).Day.ToString
        coldia6.Caption = mdatFechaInicial.AddDays(5).Day.ToString
        coldia7.Caption = mdatFechaInicial.AddDays(6).Day.ToString
        IsLoading = False
        Call CloseWaitrer()
        ' Only the ADMINISTRADOR user runs BuscaActualizar at load. That method re-enables Timer1
        ' on an open period, so for other users polling depends on Timer1 being enabled elsewhere.
        If UsuarioActivo = "ADMINISTRADOR" Then
            BuscaActualizar()
        End If

    End Sub


    ''' <summary>
    ''' Acts only when the closed period's id equals mIdPeriodo. It disables calculation and
    ''' closing, shows a closed-period status, and never re-enables them.
    ''' </summary>
    Private Sub ObtieneCierrePeriodo(ByVal IdPeriodo As Integer)
        If mIdPeriodo = IdPeriodo Then
            btnCalcular.Enabled = False
            btnCerrar.Enabled = False
            lblStatus.Caption = "El periodo ha sido cerrado"
        End If
    End Sub
    ''' <summary>
    ''' Builds the view caption from the day of mdatFechaInicial and the day, month name and year of
    ''' mdatFechaFinal. For example, days 25 and 31 of month 3 give "Semana del 25 al 31 de Marzo
    ''' de" followed by the year. Load calls this before the dates are padded, so the caption shows
    ''' the dates as they stood then.
    ''' </summary>
    Private Sub MuestraFecha()

        AdvBandedGridView1.ViewCaption = "Semana del " & mdatFechaInicial.Day & " al " & mdatFechaFinal.Day & " de " & NombreMes(mdatFechaFinal.Month) & " de " & mdatFechaFinal.Year

    End Sub

    ''' <summary>
    ''' Finds the employee's grid row by scanning the loaded rows, then reloads only its seven day
    ''' columns from fn_ObtieneTablaAsistenciaEmpleado for the current period. If the employee is
    ''' not loaded, for example because the current filter excluded them, nothing is queried.
    ''' </summary>
    Private Sub ActualizaFila(ByVal IdEmpleado As Integer)
        Dim encontrado As Boolean = False
        For i = 0 To AdvBandedGridView1.RowCount - 1
            If DirectCast(AdvBandedGridView1.GetRowCellValue(i, "idempleado"), Integer) = IdEmpleado Then
                ' mIndex is the same field RowCellClick sets, so after a refresh it points at this
                ' row rather than the last clicked one.
                mIndex = i
                encontrado = True
                Exit For
            End If
        Next
        If Not encontrado Then Exit Sub

        ' Dates are sent as yyyyMMdd literals, which SQL Server reads the same way under any
        ' language setting.
        Dim row As DataRow = AdminNET.Get_Data("Select dia1,dia2,dia3,dia4,dia5,dia6,dia7 from dbo.fn_ObtieneTablaAsistenciaEmpleado(" & IdEmpleado & _
                                        ",'" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "'," & _
                                        "'" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "')")


        ' Writing through the view updates the bound row, and RowCellStyle colours the new texts.
        AdvBandedGridView1.SetRowCellValue(mIndex, "dia1", row.Item("dia1"))
        AdvBandedGridView1.SetRowCellValue(mIndex, "dia2", row.Item("dia2"))
        AdvBandedGridView1.SetRowCellValue(mIndex, "dia3", row.Item("dia3"))
        AdvBandedGridView1.SetRowCellValue(mIndex, "dia4", row.Item("dia4"))
        AdvBandedGridView1.SetRowCellValue(mIndex, "dia5", row.Item("dia5"))
        AdvBandedGridView1.SetRowCellValue(mIndex, "dia6", row.Item("dia6"))
        AdvBandedGridView1.SetRowCellValue(mIndex, "dia7", row.Item("dia7"))

    End Sub

    ''' <summary>
    ''' Returns the estatus of the listaasistenciaperiodos row whose start and end dates, with times
    ''' dropped, equal the form's period bounds.
    ''' </summary>
    Private Function EstatusPeriodo() As Integer
        Dim Respuesta As Integer
        Respuesta = AdminNET.Select_Int("select estatus from listaasistenciaperiodos where convert(date,fechainicial)='" & mdatFechaInicial.ToString("yyyyMMdd") & "' and convert(date,fechafinal)='" & mdatFechaFinal.ToString("yyyyMMdd") & "'")
        Return Respuesta
    End Function
    ''' <summary>
    ''' Maps 1 to 12 to Spanish month names, and any other value to an empty string. The grid
    ''' caption and the report folder name both use it.
    ''' </summary>
    Private Function NombreMes(Mes As Integer) As String
        Dim Nombre As String = ""
        Select Case Mes
            Case 1
                Nombre = "Enero"
            Case 2
                Nombre = "Febrero"
            Case 3
                Nombre = "Marzo"
            Case 4
                Nombre = "Abril"
            Case 5
                Nombre = "Mayo"
            Case 6
                Nombre = "Junio"
            Case 7
                Nombre = "Julio"
            Case 8
                Nombre = "Agosto"
            Case 9
                Nombre = "Septiembre"
            Case 10
                Nombre = "Octubre"
            Case 11
                Nombre = "Noviembre"
            Case 12
                Nombre = "Diciembre"
        End Select
        Return Nombre
    End Function
    ''' <summary>
    ''' Maps 1 to 6 to Monday through Saturday in Spanish. Every other value, including 0 and 7,
    ''' returns Sunday's name.
    ''' </summary>
    Private Function NombreDia(Dia As Integer) As String
        Select Case Dia
            Case 1
                Return "Lunes"

            Case 2
                Return "Martes"
            Case 3
                Return "Miércoles"
            Case 4
                Return "Jueves"
            Case 5
                Return "Viernes"
            Case 6
                Return "Sábado"
            Case Else
                Return "Domingo"
        End Select
    End Function
    ''' <summary>
    ''' Rebuilds both grid tables for the period. The grid is unbound while the tables are cleared,
    ''' then rebound to the same binding source before filling. Which employees load depends on
    ''' IdPerfiles, the user name and Condicion. Every query builds its dates from mdatFechaInicial
    ''' and mdatFechaFinal, and the callers shown pass those same fields.
    ''' </summary>
    Private Sub CargaRegistros(ByVal FechaInicial As Date, ByVal FechaFinal As Date, Optional Condicion As String = Nothing)

        GridControl1.DataSource = Nothing
        AdminNETDataSet.vListaAsistencia.Clear()
        AdminNETDataSet.vListaAsitenciaDetalle.Clear()
        GridControl1.DataSource = VListaAsistenciaBindingSource
        ' Each SqlDataAdapter.Fill opens this connection if it is closed and closes it again
        ' afterwards.
        Dim cn As New SqlConnection(AdminNET.Conexion)
        If IdPerfiles = 2 Then
            ' In VB, comparing a String to Nothing with = is also True for an empty string. So the
            ' empty clause Filtra builds when no filter is checked takes this unfiltered path.
            If Condicion = Nothing Then
                ' Recursos Humanos, generales, subdirectores , Gerente de zona 
                Dim IsGerente As Integer = AdminNET.Select_Int("Select count(*) from Departamentos where IdGerenteZona In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")
                ' Loads employees whose estadoempleado is not 'B' from departments where the
                ' user's employee is IdGerenteZona or idempleado.
                If IsGerente <> 0 Then
                    'Es gerente de zona
                    Dim ds As New SqlDataAdapter("Select e.idempleado,codigoempleado,nombrelargo,d.Descripcion As departamento,p.descripcion As puesto, dia1,dia2,dia3,dia4,dia5,dia6,dia7,null as Opciones " &
                                            "from dbo.fn_ObtieneTablaAsistencia('" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "'," &
                                        "'" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "') l inner Join empleados e " &
                                        "on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento inner Join puestos p " &
                                        "on e.idpuesto=p.idpuesto where e.estadoempleado <> 'B' " &
                                        "And d.iddepartamento in (select iddepartamento from departamentos where departamentos.IdGerenteZona in " &
                                        "(select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "') " &
                                        "OR departamentos.idempleado in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "') )", cn)
                    ds.Fill(AdminNETDataSet.vListaAsistencia)
                Else
                    'No puedo acceder a la lista de asistencia a verificar
                    If UsuarioActivo = "USRESPECIAL" Then
                        ' Loads employees whose estadoempleado is not 'B' from departments whose
                        ' idempleado is the user's employee, leaving out puesto 27.
                        Dim ds As New SqlDataAdapter("Select e.idempleado,codigoempleado,nombrelargo,d.Descripcion As departamento,p.descripcion As puesto, dia1,dia2,dia3,dia4,dia5,dia6,dia7,null as Opciones " &
                                            "from dbo.fn_ObtieneTablaAsistencia('" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "'," &
                                        "'" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "') l inner Join empleados e " &
                                        "on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento inner Join puestos p " &
                                        "on e.idpuesto=p.idpuesto where e.estadoempleado <> 'B' " &
                                        "And d.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in " &
                                        "(select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')) And p.idpuesto <> 27", cn)
                        ds.Fill(AdminNETDataSet.vListaAsistencia)
                    Else
                        ' Other profile-2 users get employees whose estadoempleado is not 'B' from
                        ' departments whose idempleado is their own employee.
                        Dim ds As New SqlDataAdapter("Select e.idempleado,codigoempleado,nombrelargo,d.Descripcion As departamento,p.descripcion As puesto, dia1,dia2,dia3,dia4,dia5,dia6,dia7,null as Opciones " &
                                            "from dbo.fn_ObtieneTablaAsistencia('" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "'," &
                                        "'" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "') l inner Join empleados e " &
                                        "on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento inner Join puestos p " &
                                        "on e.idpuesto=p.idpuesto where e.estadoempleado <> 'B' " &
                                        "And d.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in " &
                                        "(select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "'))", cn)
                        ds.Fill(AdminNETDataSet.vListaAsistencia)
                    End If
                End If
            Else
                ' Condicion sits right after the joins and further conditions follow with "and",
                ' so it must begin with WHERE, as Filtra's clauses do. The department restriction
                ' still applies, so a filter only narrows this user's own set.
                Dim ds As New SqlDataAdapter("Select e.idempleado,codigoempleado,nombrelargo,d.Descripcion As departamento,p.descripcion As puesto, dia1,dia2,dia3,dia4,dia5,dia6,dia7,null as Opciones " &
                                        "from dbo.fn_ObtieneTablaAsistencia('" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "'," &
                                    "'" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "') l inner Join empleados e " &
                                    "on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento inner Join puestos p " &
                                    "on e.idpuesto=p.idpuesto " & Condicion &
                                    " and e.estadoempleado <> 'B' And d.iddepartamento " & _
                                    "in (select iddepartamento from departamentos where departamentos.idempleado in " & _
                                    "(select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "'))", cn)
                ds.Fill(AdminNETDataSet.vListaAsistencia)
            End If

        Else
            If Condicion = Nothing Then
                ' Profile 4 gets employees of department 5 whose estadoempleado is not 'B' and who
                ' hold the same puesto as the user.
                If IdPerfiles = 4 Then
                    Dim ds As New SqlDataAdapter("Select e.idempleado,codigoempleado,nombrelargo,d.Descripcion As departamento,p.descripcion As puesto, dia1,dia2,dia3,dia4,dia5,dia6,dia7,null as Opciones " &
                    "from dbo.fn_ObtieneTablaAsistencia('" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "'," &
                    "'" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "') l inner Join empleados e " &
                    "on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento inner Join puestos p " &
                    "on e.idpuesto=p.idpuesto where e.estadoempleado <> 'B' " &
                    "And d.iddepartamento = 5 And e.idpuesto = (select X.idpuesto from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "') ", cn)

                    ds.Fill(AdminNETDataSet.vListaAsistencia)
                Else
                    ' Any other profile with no filter gets every employee whose estadoempleado is
                    ' not 'B'.
                    Dim ds As New SqlDataAdapter("Select e.idempleado,codigoempleado,nombrelargo,d.Descripcion As departamento,p.descripcion As puesto, dia1,dia2,dia3,dia4,dia5,dia6,dia7,null as Opciones " & _
                                            "from dbo.fn_ObtieneTablaAsistencia('" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "'," & _
                                        "'" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "') l inner Join empleados e " & _
                                        "on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento inner Join puestos p " & _
                                        "on e.idpuesto=p.idpuesto Where e.estadoempleado <> 'B'", cn)
                    ds.Fill(AdminNETDataSet.vListaAsistencia)
                End If

            Else
                ' Here Condicion alone limits the rows. Filtra's clauses already exclude
                ' estadoempleado 'B'.
                Dim ds As New SqlDataAdapter("Select e.idempleado,codigoempleado,nombrelargo,d.Descripcion As departamento,p.descripcion As puesto, dia1,dia2,dia3,dia4,dia5,dia6,dia7,null as Opciones " & _
                                        "from dbo.fn_ObtieneTablaAsistencia('" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "'," & _
                                    "'" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "') l inner Join empleados e " & _
                                    "on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento inner Join puestos p " & _
                                    "on e.idpuesto=p.idpuesto " & Condicion, cn)
                ds.Fill(AdminNETDataSet.vListaAsistencia)
            End If
        End If
        ' Loads every ListaAsistencia row in the period for all employees, whatever the profile
        ' branch above, ordered by date. Times are cast to varchar(8) text, and a null
        ' MotivoAusencia becomes 'N'.
        Dim db As New SqlDataAdapter("select idempleado,Fecha,cast(HoraInicial_LaboresFija as varchar(8)) as HoraInicial_LaboresFija,cast(HoraInicial_ComidaFija as varchar(8)) as HoraInicial_ComidaFija,cast(HoraFinal_ComidaFija as varchar(8)) as HoraFinal_ComidaFija,cast(HoraFinal_LaboresFija as varchar(8)) as HoraFinal_LaboresFija," &
               "cast(HoraInicial_LaboresMarcada as varchar(8)) as HoraInicial_LaboresMarcada,cast(HoraInicial_ComidaMarcada as varchar(8)) as HoraInicial_ComidaMarcada,cast(HoraFinal_ComidaMarcada as varchar(8)) as HoraFinal_ComidaMarcada,cast(HoraFinal_LaboresMarcada as varchar(8)) as HoraFinal_LaboresMarcada," & vbCrLf &
               "        MinutosLaboresFijo,MinutosLaboresMarcado,MinutosLaboresDiferencia,HoraInicial_LaboresDiferencia,MinutosRetardo,TiempoExtra,isnull(MotivoAusencia,'N') AS MotivoAusencia,TipoIncidente from ListaAsistencia where convert(date,fecha) between '" & mdatFechaInicial.ToString("yyyyMMdd") & "' and '" & mdatFechaFinal.ToString("yyyyMMdd") & "' order by fecha", cn)
        db.Fill(AdminNETDataSet.vListaAsitenciaDetalle)
        ' Replaces each one-letter absence code with its Spanish description in place. 'N' and any
        ' code not listed keep their letter.
        For Each row As AdminNETDataSet.vListaAsitenciaDetalleRow In AdminNETDataSet.vListaAsitenciaDetalle.Rows
            ' The isnull in the query already keeps DBNull out of this column.
            If IsDBNull(row("MotivoAusencia")) = False Then
                Select Case row("MotivoAusencia").ToString
                    Case Is = "X"
                        row("MotivoAusencia") = "No se encuentra registrado el usuario en los relojes checadores"
                    Case Is = "D"
                        row("MotivoAusencia") = "Día de descanso"
                    Case Is = "F"
                        row("MotivoAusencia") = "No se presento a laborar"
                    Case Is = "P"
                        row("MotivoAusencia") = "Permiso de ausencia"
                    Case Is = "Z"
                        row("MotivoAusencia") = "No tiene horario definido"
                    Case Is = "C"
                        row("MotivoAusencia") = "Laboró, pero se genera inasistencia por castigo"
                    Case Is = "I"
                        row("MotivoAusencia") = "En incapacidad"
                    Case Is = "V"
                        row("MotivoAusencia") = "En periodo vacacional"
                End Select
            End If

        Next
        ' Lets pending window messages, such as the grid repaint, run before returning.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Decides whether the cell's popup opens and which of its buttons are enabled. ColumnIndex is
    ''' the absolute column index, and its date is mdatFechaInicial plus ColumnIndex minus 5: index
    ''' 5 is the initial date and index 11 is six days later. Index 6 always returns False without
    ''' querying.
    ''' </summary>
    Private Function MuestraOcultaBotones(ByVal IdEmpleado As Integer, ByVal Valor As String, ByVal ColumnIndex As Integer) As Boolean
        Dim CumpleCondiciones As Boolean = False

        If ColumnIndex = 6 Then
            CumpleCondiciones = False
        Else
            Dim FechaMarcada As DateTime = mdatFechaInicial.AddDays(ColumnIndex - 5)
            ' Sums permission rows and absence rows for that employee on that date, so either kind
            ' gives a nonzero total.
            Dim TienePermiso As Integer = AdminNET.Select_Int("select count(*) from horariospermisos where idempleado=" & IdEmpleado & " and convert(date,fecha)='" & FechaMarcada.ToString("yyyyMMdd") & "'") +
                AdminNET.Select_Int("select count(*) from horariosausencias where idempleado=" & IdEmpleado & " and convert(date,fecha)='" & FechaMarcada.ToString("yyyyMMdd") & "'")
            ' The comparisons are exact and case-sensitive. "Falta" allows rest day and
            ' permission. Text starting with "Retardo" or "3er" allows permission only. Any other
            ' text opens the popup with only revert enabled when a permission or absence exists,
            ' and otherwise returns False.
            If Valor = "Falta" Then
                CumpleCondiciones = True
                btnMarcaDescanso.Enabled = True
                btnMarcaPermiso.Enabled = True
                btnRevierte.Enabled = False
            Else
                ' Mid on a shorter string returns only what is there, so short texts simply fail
                ' the comparison.
                If Mid(Valor, 1, 7) = "Retardo" Or Mid(Valor, 1, 3) = "3er" Then
                    CumpleCondiciones = True
                    btnMarcaDescanso.Enabled = False
                    btnMarcaPermiso.Enabled = True
                    btnRevierte.Enabled = False
                Else
                    If TienePermiso = 0 Then
                        btnRevierte.Enabled = False
                    Else
                        CumpleCondiciones = True
                        btnMarcaDescanso.Enabled = False
                        btnMarcaPermiso.Enabled = False
                        btnRevierte.Enabled = True
                    End If
                End If
            End If
        End If
        Return CumpleCondiciones
    End Function

    ''' <summary>
    ''' Exports one PDF per employee who has any ListaAsistencia row in the period with
    ''' TipoIncidente above 1, grouped by employee, name and department. ADMINISTRADOR covers all
    ''' departments. Other users cover only the department of their own employee record, and
    ''' USRESPECIAL also leaves out puesto 27.
    ''' </summary>
    Private Sub DescargaReportes()
        Dim depto As DataTable
        If UsuarioActivo = "ADMINISTRADOR" Then
            depto = AdminNET.Get_Data("select l.IdEmpleado,nombrelargo,d.Descripcion from ListaAsistencia l inner join Empleados e on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento where convert(date,fecha) between '" & mdatFechaInicial.ToString("yyyyMMdd") & "' and '" & mdatFechaFinal.ToString("yyyyMMdd") & "' and TipoIncidente>1 group by  l.IdEmpleado,nombrelargo,d.Descripcion", "deptos")
        Else
            If UsuarioActivo = "USRESPECIAL" Then
                depto = AdminNET.Get_Data("select l.IdEmpleado,nombrelargo,d.Descripcion from ListaAsistencia l inner join Empleados e on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento where convert(date,fecha) between '" & mdatFechaInicial.ToString("yyyyMMdd") & "' and '" & mdatFechaFinal.ToString("yyyyMMdd") & "' and TipoIncidente>1 " & _
                                            " And d.IdDepartamento = (Select iddepartamento From Empleados Where idempleado = (Select idempleado From Usuarios Where Usuario = '" & Replace(UsuarioActivo, "'", "''") & "')) And e.idpuesto <> 27 " & _
                                            " group by  l.IdEmpleado,nombrelargo,d.Descripcion", "deptos")
            Else
                depto = AdminNET.Get_Data("select l.IdEmpleado,nombrelargo,d.Descripcion from ListaAsistencia l inner join Empleados e on l.IdEmpleado=e.idempleado inner join Departamentos d on e.iddepartamento=d.IdDepartamento where convert(date,fecha) between '" & mdatFechaInicial.ToString("yyyyMMdd") & "' and '" & mdatFechaFinal.ToString("yyyyMMdd") & "' and TipoIncidente>1 " & _
                                            " And d.IdDepartamento = (Select iddepartamento From Empleados Where idempleado = (Select idempleado From Usuarios Where Usuario = '" & Replace(UsuarioActivo, "'", "''") & "')) " & _
                                            " group by  l.IdEmpleado,nombrelargo,d.Descripcion", "deptos")
            End If

        End If
        ' i counts processed rows for the progress percentage.
        Dim i As Integer = 0
        ' ReportProgress throws unless WorkerReportsProgress is True, so this is set before the
        ' loop.
        BackgroundWorker2.WorkerReportsProgress = True
        Dim Total As Integer = depto.Rows.Count
        ' Files go under the configured folder, in a subfolder named for the period. For example,
        ' days 25 to 31 of month 3 give "ReportesIncidencias_25_31_Marzo_" followed by the year.
        Dim path As String = AdminNET.Select_Str("select salidareportes from usuariosconfiguracion c inner join usuarios u on c.idusuario=u.idusuario where usuario='" & Replace(UsuarioActivo, "'", "''") & "'")
        Dim Carpeta As String = "ReportesIncidencias_" & mdatFechaInicial.Day & "_" & mdatFechaFinal.Day & "_" & NombreMes(mdatFechaFinal.Month) & "_" & mdatFechaFinal.Year
        path = path & "\" & Carpeta
        For Each row As DataRow In depto.Rows
            i = i + 1


            ' Spaces in department names become underscores. CreateDirectory also creates the
            ' period folder if it is missing.
            If Not Directory.Exists(path & "\" & Replace(row("Descripcion").ToString, " ", "_")) Then
                Directory.CreateDirectory(path & "\" & Replace(row("Descripcion").ToString, " ", "_"))
            End If

            ' Actualizar receives the employee id, a PDF path named after the employee, and the
            ' PDF export format. A failure for one employee shows that employee's name and
            ' department, and the loop continues with the next.
            Try
                Actualizar(row("IdEmpleado"), path & "\" & Replace(row("Descripcion").ToString, " ", "_") & "\" & row("nombrelargo").ToString & ".pdf", CrystalDecisions.Shared.ExportFormatType.PortableDocFormat)
            Catch ex As Exception
                MsgBox(row("nombrelargo") & "-" & row("Descripcion"))
            End Try

            ' The Double from / is converted to Integer with rounding: 1 of 3 gives 33 and 2 of 3
            ' gives 67. An empty list skips the loop, so no division by a zero Total happens.
            BackgroundWorker2.ReportProgress((i / Total) * 100)

        Next
        ' The completion notice appears even when some exports failed.
        XtraMessageBox.Show("Reporte Terminado", "Aviso", MessageBoxButtons.OK)
    End Sub
End Class
