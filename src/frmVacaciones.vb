' Lists the employees the current user may see and manages each one's vacation periods. Load fills
' the people grid, with the rows limited by the user's role. Clicking a person looks the employee
' up, fills the read-only detail fields, works out whole years of seniority and binds a
' master-detail grid: periods with their vacation date ranges nested under them. The employee key
' is kept in idEmpleadoNomina, and the period and antiquity handlers read it, so a person must be
' clicked before those actions work. The toolbar exports vacation ranges that overlap a chosen
' date window to Excel.
Imports System.Data.SqlClient
Imports System.IO
Imports DX_AdminRelojes.Entidades

Public Class frmVacaciones
#Region "Declaracion y carga de la pantalla"
    ''' <summary>
    ''' Period id that CargarGrid places in its ControlVacacionesDias filter.
    ''' </summary>
    Private Periodo As Integer
    Private Sub frmVacaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the report table once at load; both export handlers clear it and refill it with
        ' their own date window.
        Me.RptDiasVacacionesTableAdapter.FillRptVac(Me.AdminNETDataSet.rptDiasVacaciones)
        ' The connection is left closed here; SqlDataAdapter.Fill opens it for the query and
        ' closes it again.
        Dim cnxControl As New SqlConnection(Globales.AdminNET.Conexion)
        Console.WriteLine("Entra")
        ' Default start of the export window: today as year/month/day text without zero padding,
        ' followed by the time text 1:0:0:0. The export handlers later read only the first 10
        ' characters of the EditValue text.
        Me.BarEditItem3.EditValue = Date.Today.Year & "/" & Date.Today.Month & "/" & Date.Today.Day & " " & 1 & ":" & 0 & ":" & 0 & ":" & 0
        ' Default end of the window: seven days after today, with time text 23:59:59:0.
        Me.BarEditItem4.EditValue = Date.Today.AddDays(7).Year & "/" & Date.Today.AddDays(7).Month & "/" & Date.Today.AddDays(7).Day & " " & 23 & ":" & 59 & ":" & 59 & ":" & 0

        ' The string comparison is case-sensitive, so "usrvacaciones" is listed in both cases,
        ' while ADMINISTRADOR and DEVELOPER match only in upper case. These users see the
        ' antiquity controls and every row of Personas.
        If Globales.UsuarioActivo = "ADMINISTRADOR" Or Globales.UsuarioActivo = "DEVELOPER" Or Globales.UsuarioActivo = "usrvacaciones" Or Globales.UsuarioActivo = "USRVACACIONES" Then
            Me.LabelControl1.Visible = True
            Me.CheckAmp.Visible = True
            Me.FechAntig.Visible = True
            Me.btnAgregar.Visible = True
            Me.PersonasTableAdapter.Fill(Me.AdminNETDataSet.Personas)
        Else
            ' Other users see only employees not marked 'B' whose department has the user's own
            ' employee as idempleado or IdGerenteZona. Only the Nombre and Puesto columns are filled.
            Dim sqlAdapter As New SqlClient.SqlDataAdapter("  Select e.nombrelargo As Nombre, p.descripcion As Puesto from empleados e
	                  inner join Departamentos d on e.iddepartamento=d.IdDepartamento 
                      inner Join puestos p on e.idpuesto=p.idpuesto 
                            where e.estadoempleado <> 'B' 
                            And d.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in 
		                         (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario = @usuario) 
								 OR departamentos.IdGerenteZona in 
		                         (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario = @usuario)
								 )", cnxControl)
            ' A Nothing user name would leave the parameter without a value, so it is replaced by
            ' an empty string before the query is bound.
            sqlAdapter.SelectCommand.Parameters.AddWithValue("@usuario", If(Globales.UsuarioActivo, String.Empty))
            ' Only the Nombre and Puesto columns reach the Personas table here. The click handler
            ' needs exactly these two columns to find the employee again.
            sqlAdapter.Fill(Me.AdminNETDataSet.Personas)
        End If
        ' Starts with the detail fields locked and the period grid hidden. The click handler shows
        ' the grid again once a person has periods.
        Deshablitar()
    End Sub
    ''' <summary>
    ''' Puts the detail area in its empty state. The text boxes stay disabled after a person is
    ''' loaded too, because the click handlers only write to them.
    ''' </summary>
    Private Sub Deshablitar()
        Me.txtNomina.Enabled = False
        Me.txtFIngreso.Enabled = False
        Me.txtNombre.Enabled = False
        Me.txtAntiguedad.Enabled = False
        Me.txtPuesto.Enabled = False
        Me.txtDepto.Enabled = False

        Me.lblDiasF.Visible = False
        Me.grdPeriodos.Visible = False
    End Sub
#End Region
#Region "Carga de información del grid de personas"
    ''' <summary>
    ''' Fills the detail area from the clicked row. It finds the employee again by name and
    ''' position, fills the text boxes, computes seniority, then loads every vacation period of the
    ''' employee, newest IdPeriodo first. Each period carries its ControlVacacionesDias ranges, and
    ''' the list is bound to grdPeriodos. If the employee has no periods, the grid is hidden and a
    ''' message is shown.
    ''' </summary>
    Private Sub AdvBandedGridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles AdvBandedGridView1.RowCellClick

        Dim Nombre As String
        ' GetRowCellValue returns an Object, so a click on a row without a Nombre value makes
        ' ToString fail.
        Nombre = AdvBandedGridView1.GetRowCellValue(e.RowHandle, "Nombre").ToString
        Dim Puesto As String
        Puesto = AdvBandedGridView1.GetRowCellValue(e.RowHandle, "Puesto").ToString
        Dim rowPersona As DataRow
        Dim Foto As String
        Dim tablaFotos As New DataTable
        Dim rowFotos As DataRow
        Dim tabFotos As DataTable
        Dim frm As New frmMensaje
        Console.WriteLine(AdvBandedGridView1.GetRowCellValue(e.RowHandle, "Nombre").ToString)
        ' Matches active employees whose long name contains the clicked name and whose position
        ' text equals the clicked Puesto. Single quotes are doubled so that they stay inside the
        ' SQL literals. When several employees match, only the first row returned is used.
        tabFotos = Globales.AdminNET.Get_Data("SELECT E.idempleado,E.nombrelargo,E.fechaalta,(D.Descripcion) as Departamento,(P.descripcion) as Puesto,FechaAntigua, E.idEmpleadoNominas  FROM Empleados E inner join Departamentos D on D.IdDepartamento = E.iddepartamento inner join Puestos P On P.idpuesto = E.idpuesto WHERE E.nombrelargo LIKE '%" & Nombre.Replace("'", "''") & "%' And E.estadoempleado = 'A' And P.descripcion = '" & Puesto.Replace("'", "''") & "'", "Data")
        If tabFotos.Rows.Count > 0 Then
            rowPersona = tabFotos.Rows(0)
            txtNomina.Text = rowPersona("idEmpleadoNominas").ToString
            ' idEmpleadoNomina receives the internal idempleado, while txtNomina shows the payroll
            ' number. Every later handler reads idEmpleadoNomina as the employee key.
            idEmpleadoNomina.Text = rowPersona("idempleado").ToString
            Dim CodigoE As Integer = Globales.AdminNET.Select_Int("Select codigoempleado FROM Empleados WHere idempleado = " & Convert.ToInt32(Me.idEmpleadoNomina.Text))
            If tablaFotos.Rows.Count > 0 Then
                rowFotos = tablaFotos.Rows(0)
                Dim pixeles As Char = ","
                Foto = rowFotos("Foto").ToString
                Dim iFoto = rowFotos("Foto").ToString
                Dim arrLength As Integer = 0
                Dim lenght As Integer = 0
                Dim newArrayData() As Byte
                Dim data As Integer
                For Each literal As Char In Foto
                    If Len(Foto) = 0 Or lenght < 0 Then Exit For
                    lenght = Foto.IndexOf(",", 0, Len(Foto))
                    Foto = Foto.Remove(0, lenght + 1)
                    arrLength += 1
                Next
                lenght = 0
                ReDim newArrayData(arrLength)
                Dim cont As Integer = 0
                For Each literal As Char In iFoto
                    If Len(iFoto) = 0 Or lenght < 0 Then Exit For
                    lenght = iFoto.IndexOf(",", 0, Len(iFoto))
                    If lenght < 0 Then
                        data = Convert.ToInt32(iFoto.Substring(0, Len(iFoto)))
                        newArrayData(cont) = Convert.ToByte(data)
                        Exit For
                    Else
                        data = Convert.ToInt32(iFoto.Substring(0, lenght))
                        newArrayData(cont) = Convert.ToByte(data)
                        iFoto = iFoto.Remove(0, lenght + 1)
                        cont += 1
                    End If
                Next
                Dim xMemoryStream As New MemoryStream()
                xMemoryStream.Write(newArrayData.ToArray(), 0, newArrayData.GetUpperBound(0) + 1)
                Dim xImage As Image = Image.FromStream(xMemoryStream)
            End If
            ' Shows the first 10 characters of the hire date's text form. Text shorter than 10
            ' characters would make Substring throw.
            Me.txtFIngreso.Text = rowPersona("fechaalta").ToString.Substring(0, 10)
            Me.txtNombre.Text = rowPersona("nombrelargo").ToString()
            Me.txtDepto.Text = rowPersona("Departamento").ToString()
            Me.txtPuesto.Text = rowPersona("Puesto").ToString()
            If rowPersona("FechaAntigua") IsNot Nothing Then
                Me.FechAntig.Text = rowPersona("FechaAntigua").ToString()
            End If
            ' Whole years of seniority: the difference in years, minus one if this year's
            ' anniversary has not come yet. Example: hired in month 8, day 20, with the years 9
            ' apart. If today is month 8, day 10, the months are equal and 10 < 20, so the result
            ' is 8. If today is month 5, then 5 < 8, so the result is also 8.
            Dim Antiguedad As Integer = Year(Date.Now) - Year(Convert.ToDateTime(rowPersona("fechaalta")))
            Dim anio_f As Integer = Month(Convert.ToDateTime(rowPersona("fechaalta")))
            Dim anio_hoy As Integer = Month(Date.Now)
            Dim dia_f As Integer
            Dim dia_hoy As Integer
            If anio_f = anio_hoy Then
                dia_f = DateAndTime.Day(Convert.ToDateTime(rowPersona("fechaalta")))
                dia_hoy = DateAndTime.Day(Date.Now)
                If dia_hoy < dia_f Then
                    Antiguedad = Antiguedad - 1
                End If
            Else
                If anio_hoy < anio_f Then
                    Antiguedad = Antiguedad - 1
                End If
            End If
            Me.txtAntiguedad.Text = Antiguedad.ToString & " " & "Años"
            'Obtenemos los periodos de vacaciones del empleado para calcular su abundancia y generar el formulario
            Dim tablaPeriodos As DataTable = Globales.AdminNET.Get_Data("SELECT CONVERT(VARCHAR(4), DATEPART(year, CV.FechaInicial)) +' - '+ CONVERT(VARCHAR(4), DATEPART(year, CV.FechaFinal)) AS Periodo, 
			                                                IdPeriodo,
			                                                IdEmpleado,
			                                                NoAnio,
			                                                FechaInicial,
			                                                FechaFinal,
			                                                FechaVence,
			                                                DiasVacaciones,
			                                                DiasAnteriores,
			                                                DiasTotales,
			                                                DiasDisfrutados,
			                                                SaldoDias,
			                                                Estatus
	                                                FROM ControlVacaciones CV WITH(NOLOCK) WHERE IdEmpleado = " & Convert.ToInt32(Me.idEmpleadoNomina.Text) & "
                                                    ORDER BY IdPeriodo DESC", "Data")
            Dim periodos As New List(Of Entidades.Periodo)
            If tablaPeriodos.Rows.Count > 0 Then
                For Each row As DataRow In tablaPeriodos.Rows
                    Dim nuevoPeriodo As New Entidades.Periodo
                    ' These assignments rely on implicit conversion from the row's Object values.
                    ' A DBNull in a column bound to a value-type property would make the
                    ' conversion throw.
                    nuevoPeriodo.Periodo = row("Periodo")
                    nuevoPeriodo.IdPeriodo = row("IdPeriodo")
                    nuevoPeriodo.IdEmpleado = row("IdEmpleado")
                    nuevoPeriodo.NoAños = row("NoAnio")
                    nuevoPeriodo.FechaInicial = row("FechaInicial")
                    nuevoPeriodo.FechaFinal = row("FechaFinal")
                    nuevoPeriodo.FechaVence = row("FechaVence")
                    nuevoPeriodo.DiasVacaciones = row("DiasVacaciones")
                    nuevoPeriodo.DiasAnteriores = row("DiasAnteriores")
                    nuevoPeriodo.DiasTotales = row("DiasTotales")
                    nuevoPeriodo.DiasDisfrutados = row("DiasDisfrutados")
                    nuevoPeriodo.SaldoDias = row("SaldoDias")
                    nuevoPeriodo.Estatus = row("Estatus")
                    'Obtnemos las vacaciones asociadoso al empleado
                    Dim tablaVacaciones As DataTable = Globales.AdminNET.Get_Data("SELECT IdControlDia,
		                                                               IdPeriodo,
		                                                               IdTControlVacaciones,
		                                                               FechaInicial,
		                                                               FechaFinal,
		                                                               DiasVacaciones,
		                                                               DiasDescanso
	                                                            FROM ControlVacacionesDias WHERE IdPeriodo = " & row("IdPeriodo") & " 
                                                            ", "Data")
                    ' When a period has no booked ranges, this code leaves its Vacaciones list
                    ' unset.
                    If tablaVacaciones.Rows.Count > 0 Then
                        nuevoPeriodo.Vacaciones = New List(Of ControlVacacionesDias)
                        For Each rowVacaciones As DataRow In tablaVacaciones.Rows
                            Dim ControlVacacion As New Entidades.ControlVacacionesDias
                            ControlVacacion.IdControlDia = rowVacaciones("IdControlDia")
                            ControlVacacion.FechaInicial = rowVacaciones("FechaInicial")
                            ControlVacacion.FechaFinal = rowVacaciones("FechaFinal")
                            ControlVacacion.DiasVacaciones = rowVacaciones("DiasVacaciones")
                            nuevoPeriodo.Vacaciones.Add(ControlVacacion)
                        Next
                    End If
                    periodos.Add(nuevoPeriodo)
                Next
                ' Binding the list of periods lets the grid show each period's Vacaciones list as
                ' detail rows.
                Me.grdPeriodos.DataSource = periodos
                Me.grdPeriodosVacaciones.OptionsBehavior.Editable = False
                ' The columns are hidden by position. These positions follow the order of the
                ' columns generated from Entidades.Periodo, so adding or reordering its properties
                ' changes which columns are hidden.
                Me.grdPeriodosVacaciones.Columns(1).Visible = False
                Me.grdPeriodosVacaciones.Columns(2).Visible = False
                Me.grdPeriodosVacaciones.Columns(3).Visible = False
                Me.grdPeriodosVacaciones.Columns(4).Visible = False
                Me.grdPeriodosVacaciones.Columns(8).Visible = False
                Me.grdPeriodosVacaciones.Columns(12).Visible = False
                Me.lblDiasF.Visible = True
                Me.grdPeriodos.Visible = True
                Me.grdPeriodos.RefreshDataSource()
            Else
                ' Clears the binding so that the previous person's periods do not stay visible.
                Me.grdPeriodos.DataSource = Nothing
                Me.lblDiasF.Visible = False
                Me.grdPeriodos.Visible = False
                frm.xMensaje = "No tiene un periodo vacacional activo"
                frm.xDonde = "Vacaciones"
                frm.ShowDialog()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Repeats the click lookup for the employee whose id is in idEmpleadoNomina, without the
    ''' Puesto filter. It reloads that employee while still active.
    ''' </summary>
    Public Sub RecargarGridVacaciones()
        Dim Nombre As String = txtNombre.Text
        Dim rowPersona As DataRow
        Dim Foto As String
        Dim tablaFotos As New DataTable
        Dim rowFotos As DataRow
        Dim tabFotos As DataTable
        Dim frm As New frmMensaje
        ' Looks the employee up by key and only while still active ('A'). If the employee is no
        ' longer active, nothing on the form changes and the previous data stays visible.
        tabFotos = Globales.AdminNET.Get_Data("SELECT E.idempleado,E.nombrelargo,E.fechaalta,(D.Descripcion) as Departamento,(P.descripcion) as Puesto,FechaAntigua, E.idEmpleadoNominas  FROM Empleados E inner join Departamentos D on D.IdDepartamento = E.iddepartamento inner join Puestos P On P.idpuesto = E.idpuesto WHERE E.idempleado = " & Convert.ToInt32(idEmpleadoNomina.Text) & " AND E.estadoEmpleado = 'A'", "Data")
        If tabFotos.Rows.Count > 0 Then
            rowPersona = tabFotos.Rows(0)
            Me.txtNomina.Text = rowPersona("idEmpleadoNominas").ToString
            ' Writes back the same key that was just used in the lookup, so the later handlers
            ' keep working.
            idEmpleadoNomina.Text = rowPersona("idEmpleado").ToString
            Dim CodigoE As Integer = Globales.AdminNET.Select_Int("Select codigoempleado FROM Empleados WHere idempleado = " & Convert.ToInt32(idEmpleadoNomina.Text))
            If tablaFotos.Rows.Count > 0 Then
                rowFotos = tablaFotos.Rows(0)
                Dim pixeles As Char = ","
                Foto = rowFotos("Foto").ToString
                Dim iFoto = rowFotos("Foto").ToString
                Dim arrLength As Integer = 0
                Dim lenght As Integer = 0
                Dim newArrayData() As Byte
                Dim data As Integer
                For Each literal As Char In Foto
                    If Len(Foto) = 0 Or lenght < 0 Then Exit For
                    lenght = Foto.IndexOf(",", 0, Len(Foto))
                    Foto = Foto.Remove(0, lenght + 1)
                    arrLength += 1
                Next
                lenght = 0
                ReDim newArrayData(arrLength)
                Dim cont As Integer = 0
                For Each literal As Char In iFoto
                    If Len(iFoto) = 0 Or lenght < 0 Then Exit For
                    lenght = iFoto.IndexOf(",", 0, Len(iFoto))
                    If lenght < 0 Then
                        data = Convert.ToInt32(iFoto.Substring(0, Len(iFoto)))
                        newArrayData(cont) = Convert.ToByte(data)
                        Exit For
                    Else
                        data = Convert.ToInt32(iFoto.Substring(0, lenght))
                        newArrayData(cont) = Convert.ToByte(data)
                        iFoto = iFoto.Remove(0, lenght + 1)
                        cont += 1
                    End If
                Next
                Dim xMemoryStream As New MemoryStream()
                xMemoryStream.Write(newArrayData.ToArray(), 0, newArrayData.GetUpperBound(0) + 1)
                Dim xImage As Image = Image.FromStream(xMemoryStream)
            End If
            Me.txtFIngreso.Text = rowPersona("fechaalta").ToString.Substring(0, 10)
            Me.txtNombre.Text = rowPersona("nombrelargo").ToString()
            Me.txtDepto.Text = rowPersona("Departamento").ToString()
            Me.txtPuesto.Text = rowPersona("Puesto").ToString()
            If rowPersona("FechaAntigua") IsNot Nothing Then
                Me.FechAntig.Text = rowPersona("FechaAntigua").ToString()
            End If
            ' Same seniority rule as the click handler: the year difference, lowered by one before
            ' this year's anniversary.
            Dim Antiguedad As Integer = Year(Date.Now) - Year(Convert.ToDateTime(rowPersona("fechaalta")))
            Dim anio_f As Integer = Month(Convert.ToDateTime(rowPersona("fechaalta")))
            Dim anio_hoy As Integer = Month(Date.Now)
            Dim dia_f As Integer
            Dim dia_hoy As Integer
            If anio_f = anio_hoy Then
                dia_f = DateAndTime.Day(Convert.ToDateTime(rowPersona("fechaalta")))
                dia_hoy = DateAndTime.Day(Date.Now)
                If dia_hoy < dia_f Then
                    Antiguedad = Antiguedad - 1
                End If
            Else
                If anio_hoy < anio_f Then
                    Antiguedad = Antiguedad - 1
                End If
            End If
            Me.txtAntiguedad.Text = Antiguedad.ToString & " " & "Años"
            'Obtenemos los periodos de vacaciones del empleado para calcular su abundancia y generar el formulario
            Dim tablaPeriodos As DataTable = Globales.AdminNET.Get_Data("SELECT CONVERT(VARCHAR(4), DATEPART(year, CV.FechaInicial)) +' - '+ CONVERT(VARCHAR(4), DATEPART(year, CV.FechaFinal)) AS Periodo, 
			                                                IdPeriodo,
			                                                IdEmpleado,
			                                                NoAnio,
			                                                FechaInicial,
			                                                FechaFinal,
			                                                FechaVence,
			                                                DiasVacaciones,
			                                                DiasAnteriores,
			                                                DiasTotales,
			                                                DiasDisfrutados,
			                                                SaldoDias,
			                                                Estatus
	                                                FROM ControlVacaciones CV WITH(NOLOCK) WHERE IdEmpleado = " & Convert.ToInt32(idEmpleadoNomina.Text) & "
                                                    ORDER BY IdPeriodo DESC", "Data")
            Dim periodos As New List(Of Entidades.Periodo)
            ' From here on the mapping, binding and column hiding repeat the click handler. Any
            ' change to one copy needs the same change in the other.
            If tablaPeriodos.Rows.Count > 0 Then
                For Each row As DataRow In tablaPeriodos.Rows
                    Dim nuevoPeriodo As New Entidades.Periodo
                    nuevoPeriodo.Periodo = row("Periodo")
                    nuevoPeriodo.IdPeriodo = row("IdPeriodo")
                    nuevoPeriodo.IdEmpleado = row("IdEmpleado")
                    nuevoPeriodo.NoAños = row("NoAnio")
                    nuevoPeriodo.FechaInicial = row("FechaInicial")
                    nuevoPeriodo.FechaFinal = row("FechaFinal")
                    nuevoPeriodo.FechaVence = row("FechaVence")
                    nuevoPeriodo.DiasVacaciones = row("DiasVacaciones")
                    nuevoPeriodo.DiasAnteriores = row("DiasAnteriores")
                    nuevoPeriodo.DiasTotales = row("DiasTotales")
                    nuevoPeriodo.DiasDisfrutados = row("DiasDisfrutados")
                    nuevoPeriodo.SaldoDias = row("SaldoDias")
                    nuevoPeriodo.Estatus = row("Estatus")
                    'Obtnemos las vacaciones asociadoso al empleado
                    Dim tablaVacaciones As DataTable = Globales.AdminNET.Get_Data("SELECT IdControlDia,
		                                                               IdPeriodo,
		                                                               IdTControlVacaciones,
		                                                               FechaInicial,
		                                                               FechaFinal,
		                                                               DiasVacaciones,
		                                                               DiasDescanso
	                                                            FROM ControlVacacionesDias WHERE IdPeriodo = " & row("IdPeriodo") & " 
                                                            ", "Data")
                    If tablaVacaciones.Rows.Count > 0 Then
                        nuevoPeriodo.Vacaciones = New List(Of Entidades.ControlVacacionesDias)
                        For Each rowVacaciones As DataRow In tablaVacaciones.Rows
                            Dim ControlVacacion As New Entidades.ControlVacacionesDias
                            ControlVacacion.IdControlDia = rowVacaciones("IdControlDia")
                            ControlVacacion.FechaInicial = rowVacaciones("FechaInicial")
                            ControlVacacion.FechaFinal = rowVacaciones("FechaFinal")
                            ControlVacacion.DiasVacaciones = rowVacaciones("DiasVacaciones")
                            nuevoPeriodo.Vacaciones.Add(ControlVacacion)
                        Next
                    End If
                    periodos.Add(nuevoPeriodo)
                Next
                Me.grdPeriodos.DataSource = periodos
                Me.grdPeriodosVacaciones.OptionsBehavior.Editable = False
                Me.grdPeriodosVacaciones.Columns(1).Visible = False
                Me.grdPeriodosVacaciones.Columns(2).Visible = False
                Me.grdPeriodosVacaciones.Columns(3).Visible = False
                Me.grdPeriodosVacaciones.Columns(4).Visible = False
                Me.grdPeriodosVacaciones.Columns(8).Visible = False
                Me.grdPeriodosVacaciones.Columns(12).Visible = False
                Me.lblDiasF.Visible = True
                Me.grdPeriodos.Visible = True
                Me.grdPeriodos.RefreshDataSource()
            Else
                Me.grdPeriodos.DataSource = Nothing
                Me.lblDiasF.Visible = False
                Me.grdPeriodos.Visible = False
                frm.xMensaje = "No tiene un periodo vacacional activo"
                frm.xDonde = "Vacaciones"
                frm.ShowDialog()
            End If
        End If
    End Sub
#End Region
#Region "Inserciones en la nueva tabla"
    ''' <summary>
    ''' Reads the ranges of period Periodo and sorts them into two local tables. Ranges of one day
    ''' go to newDiasVacaciones. Longer ranges that start after now go whole to newDiasSeparados.
    ''' Longer ranges that began earlier are split at the first day after now.
    ''' </summary>
    Private Sub CargarGrid()
        Dim Vacaciones As New DataTable
        Dim StartDate As DateTime
        Dim EndDate As DateTime
        Dim newDiasVacaciones As DataTable = New DataTable
        Dim newDiasSeparados As DataTable = New DataTable
        ' Periodo is put into the SQL text directly, as an integer.
        Vacaciones = Globales.AdminNET.Get_Data("SELECT FechaInicial,FechaFinal,DiasVacaciones FROM ControlVacacionesDias WHERE IdPeriodo = " & Periodo, "Vacaciones")
        ' validReverse counts the rows still to process, while ib walks the rows forward from 0.
        ' Every branch lowers one and raises the other, so each row is visited once and in order.
        Dim validReverse As Integer = (Vacaciones.Rows.Count - 1)
        Dim ib As Integer = 0
        If Vacaciones.Rows.Count > 0 Then
            newDiasVacaciones.Columns.Add("FechaInicial")
            newDiasVacaciones.Columns.Add("FechaFinal")
            newDiasVacaciones.Columns.Add("DiasVacaciones")
            newDiasSeparados.Columns.Add("FechaInicial")
            newDiasSeparados.Columns.Add("FechaFinal")
            newDiasSeparados.Columns.Add("DiasVacaciones")
            While validReverse >= 0
                Dim Array As DataRow = Vacaciones.Rows(ib)
                Dim DiasDesglosados As DataRow
                Dim cantidadDias As Integer
                cantidadDias = Convert.ToInt32(Array("DiasVacaciones"))
                'Si los dias son mas de uno, buscamos si hay alguno que trasciende a futuro
                If cantidadDias > 1 Then
                    Dim FechasValido As Boolean = True
                    StartDate = Convert.ToDateTime(Array("FechaInicial"))
                    EndDate = Convert.ToDateTime(Array("FechaFinal"))
                    ' A range that starts after the current moment is copied into newDiasSeparados
                    ' unchanged.
                    If StartDate > Date.Now = True Then
                        DiasDesglosados = newDiasSeparados.NewRow()
                        DiasDesglosados("FechaInicial") = StartDate
                        DiasDesglosados("FechaFinal") = EndDate
                        DiasDesglosados("DiasVacaciones") = Array("DiasVacaciones")
                        newDiasSeparados.Rows.Add(DiasDesglosados)
                        validReverse -= 1
                        ib = ib + 1
                    Else
                        ' The day-by-day walk begins the day after the start. It stops at the
                        ' first day later than now, or when it passes EndDate, in which case
                        ' nothing is written for the range.
                        StartDate = DateAdd(DateInterval.Day, 1, StartDate)
                        While FechasValido = True
                            If StartDate <= EndDate Then
                                If (StartDate > Date.Now) Then
                                    Dim Row1 As DataRow
                                    Row1 = newDiasVacaciones.NewRow()
                                    DiasDesglosados = newDiasSeparados.NewRow()
                                    Row1("FechaInicial") = DateAdd(DateInterval.Day, -1, StartDate)
                                    Row1("FechaFinal") = StartDate
                                    Row1("DiasVacaciones") = DateDiff(DateInterval.Day, StartDate, Convert.ToDateTime(Array("FechaInicial")))
                                    newDiasVacaciones.Rows.Add(Row1)
                                    DiasDesglosados("FechaInicial") = DateAdd(DateInterval.Day, +1, StartDate)
                                    DiasDesglosados("FechaFinal") = EndDate
                                    DiasDesglosados("DiasVacaciones") = DateDiff(DateInterval.Day, StartDate, EndDate)
                                    newDiasSeparados.Rows.Add(DiasDesglosados)
                                    FechasValido = False
                                Else
                                    StartDate = DateAdd(DateInterval.Day, +1, StartDate)
                                End If

                            Else
                                FechasValido = False
                            End If
                        End While
                        validReverse -= 1
                        ib = ib + 1
                    End If
                Else
                    Dim rowInsert As DataRow
                    rowInsert = newDiasVacaciones.NewRow()
                    ' Single-day ranges keep only the first 10 characters of each date's text.
                    rowInsert("FechaInicial") = Array("FechaInicial").ToString.Substring(0, 10)
                    rowInsert("FechaFinal") = Array("FechaFinal").ToString.Substring(0, 10)
                    rowInsert("DiasVacaciones") = Array("DiasVacaciones").ToString
                    newDiasVacaciones.Rows.Add(rowInsert)
                    ib = ib + 1
                    validReverse -= 1
                End If
            End While
        End If

    End Sub

#End Region
#Region "Disminucion y calculo de dias"
    ''' <summary>
    ''' Counts the days from FromDate up to but not including ToDate in AllDaysCount, and the
    ''' Sundays among them in RelevantDayCount. The body runs before the test, so a FromDate at or
    ''' after ToDate still gives AllDaysCount 1. Example: from a Monday to the next Monday gives 7
    ''' days and 1 Sunday.
    ''' </summary>
    Private Sub CheckDates(ByVal FromDate As DateTime, ByVal ToDate As DateTime, ByRef AllDaysCount As Integer, ByRef RelevantDayCount As Integer)
        RelevantDayCount = 0
        AllDaysCount = 0

        Dim tmpDt As DateTime = FromDate
        Dim timeSpan1Day As TimeSpan = TimeSpan.FromDays(1)
        Do
            ''Here you can check for your conditions
            If tmpDt.DayOfWeek = DayOfWeek.Sunday Then
                RelevantDayCount += 1
            End If
            ''Count all days of the timespan
            AllDaysCount += 1

            tmpDt += timeSpan1Day
        Loop Until tmpDt >= ToDate
    End Sub
    ''' <summary>
    ''' Counts the DiasFeriados rows whose FECHA falls within FromDate to ToDate, both ends included
    ''' because of BETWEEN. The "yyy" year format prints four-digit years in full.
    ''' </summary>
    Private Sub CheckHolidays(ByVal FromDate As DateTime, ByVal ToDate As DateTime, ByRef holiday As Integer)
        Dim Vacaciones As New DataTable
        Dim ConsultaSql As String = "SELECT COUNT(*) AS 'DIAS' FROM  [DiasFeriados]  WITH(NOLOCK) WHERE FECHA BETWEEN '" & FromDate.ToString("yyy-MM-dd") & "' AND '" & ToDate.ToString("yyy-MM-dd") & "'"
        Vacaciones = Globales.AdminNET.Get_Data(ConsultaSql, "Vacaciones")
        ' COUNT(*) always returns one row, so holiday is set whenever the query succeeds. It can
        ' be 0.
        If Vacaciones.Rows.Count > 0 Then
            Dim row As DataRow
            row = Vacaciones.Rows(0)
            holiday = Convert.ToInt32(row("DIAS"))
        End If
    End Sub

#End Region
#Region "Eventos de Componentes"
    ''' <summary>
    ''' Double-clicking a period whose Estatus is 0 or 1 opens the administration dialog for that
    ''' period. The period id and the employee's detail fields are passed in, and GetData runs
    ''' before the dialog is shown. The grid is then reloaded so that balances changed in the dialog
    ''' appear. Other statuses only show a message.
    ''' </summary>
    Private Sub AddVacations_Click(sender As Object, e As EventArgs) Handles grdPeriodosVacaciones.DoubleClick
        Dim frm As New frmMensaje
        ' Estatus arrives as an Object and is converted to Integer implicitly, so a focused row
        ' without an Estatus value would fail here.
        Dim validEstatus As Integer = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Estatus")
        If validEstatus = 1 Or validEstatus = 0 Then
            Dim FrmVac As New frmAdministracionVacaciones
            FrmVac.IdPeriodo = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("IdPeriodo")
            ' idEmpleadoNomina and txtNomina must hold numbers, which they do only after a person
            ' has been clicked. Empty text makes Convert.ToInt32 throw.
            FrmVac.IdEmpleado = Convert.ToInt32(idEmpleadoNomina.Text)
            FrmVac.NombreLargo = Me.txtNombre.Text
            FrmVac.Nomina = Convert.ToInt32(Me.txtNomina.Text)
            FrmVac.Puestoe = Me.txtPuesto.Text
            FrmVac.Antiguedad = Me.txtAntiguedad.Text
            FrmVac.Fingreso = Me.txtFIngreso.Text
            FrmVac.GetData()
            Dim Alert As New frmAdministracionVacaciones
            FrmVac.ShowDialog()
            RecargarGridVacaciones()
        Else
            frm.xMensaje = "Este periodo está inactivo o no tiene días desponibles"
            frm.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' On every expansion, hides the first column of the detail view for level 0 of the expanded
    ''' period row.
    ''' </summary>
    Private Sub grdPeriodosVacaciones_MasterRowExpanded(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomMasterRowEventArgs) Handles grdPeriodosVacaciones.MasterRowExpanded
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView
        view = CType(Me.grdPeriodosVacaciones.GetDetailView(e.RowHandle, 0), DevExpress.XtraGrid.Views.Grid.GridView)
        view.Columns(0).Visible = False
    End Sub
    ''' <summary>
    ''' Entry of the antiquity date and the save button are enabled only while the box is checked.
    ''' Load makes these controls visible only to the privileged users.
    ''' </summary>
    Private Sub CheckAmp_CheckedChanged(sender As Object, e As EventArgs) Handles CheckAmp.CheckedChanged
        If CheckAmp.Checked = True Then
            Me.FechAntig.Enabled = True
            Me.btnAgregar.Enabled = True
        Else
            Me.FechAntig.Enabled = False
            Me.btnAgregar.Enabled = False
        End If
    End Sub
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Dim frm As New frmMensaje
        Dim Actualizado As Boolean = False
        ' Stores the FechAntig text as FechaAntigua for the loaded employee, with quotes doubled.
        ' Execute_SQL's Boolean result chooses between the success message and the error message.
        Actualizado = Globales.AdminNET.Execute_SQL("	UPDATE Empleados SET FechaAntigua = '" & Me.FechAntig.Text.ToString.Replace("'", "''") & "' where idempleado = " & CInt(Me.idEmpleadoNomina.Text))
        If Actualizado = True Then
            frm.xMensaje = "Se agregó la antigüedad al empleado."
            frm.ShowDialog()
        Else
            frm.xMensaje = "Se generó un error al actualizar el registro, por favor contacte al Departamento de TI"
            frm.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the administration dialog for the loaded employee without setting IdPeriodo. The
    ''' period grid is not reloaded after it closes.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim frm As New frmAdministracionVacaciones
        frm.IdEmpleado = Convert.ToInt32(Me.idEmpleadoNomina.Text)
        frm.NombreLargo = Me.txtNombre.Text
        frm.Nomina = Convert.ToInt32(Me.txtNomina.Text)
        frm.Puestoe = Me.txtPuesto.Text
        frm.Antiguedad = Me.txtAntiguedad.Text
        frm.Fingreso = Me.txtFIngreso.Text
        frm.GetData()
        frm.ShowDialog()
    End Sub
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Exports the vacation ranges whose start or end falls within the toolbar window, taken from
    ''' the first 10 characters of each editor's text. A range that starts before the window and
    ''' ends after it matches neither test and is left out: for a window from day 10 to day 20, a
    ''' range from day 5 to day 25 is not listed.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Me.AdminNETDataSet.rptDiasVacaciones.Clear()

        Dim FechaInicio As String
        Dim FechaFin As String
        FechaInicio = Me.BarEditItem3.EditValue.ToString.Substring(0, 10)
        FechaFin = Me.BarEditItem4.EditValue.ToString.Substring(0, 10)
        Dim cnxControl As New SqlConnection(Globales.AdminNET.Conexion)
        Dim sqlAdapter As New SqlClient.SqlDataAdapter("Select a.FechaInicial, a.FechaFinal, c.codigoEmpleado, c. nombrelargo AS NombreColaborador from ControlVacacionesDias a 
            Inner Join ControlVacaciones b On a.idPeriodo = b.IdPeriodo
            Left Join Empleados c On b.IdEmpleado = c.idempleado where a.FechaInicial between @inicio And @fin Or  a.FechaFinal between @inicio And @fin ORDER BY a.FechaInicial ASC", cnxControl)
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@inicio", FechaInicio)
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@fin", FechaFin)
        sqlAdapter.Fill(Me.AdminNETDataSet.rptDiasVacaciones)
        ' The file name is built from the current date and time parts joined by underscores, with
        ' no zero padding.
        Dim NombreArchivo As String = "ReporteVacaciones" & Now.Year & "_" & Now.Month & "_" & Now.Day & "_" & Now.Hour & "_" & Now.Minute & "_" & Now.Second
        Functions.DescargarExcel(Me.GridControl2, "Vacaciones", "Reporte Días Tomados", "Pelletia del Bajío", NombreArchivo)
    End Sub
    Private Sub BarEditItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEditItem3.ItemClick
    End Sub
    Private Sub BarEditItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEditItem4.ItemClick
    End Sub
    Private Sub FechAntig_EditValueChanged(sender As Object, e As EventArgs) Handles FechAntig.EditValueChanged

    End Sub
    Private Sub GridControl2_Click(sender As Object, e As EventArgs) Handles GridControl2.Click

    End Sub
    Private Sub GridControl1_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub GridControl1_Click_1(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
    ''' <summary>
    ''' Same export as BarButtonItem4, but the window comes from BarEditItem5 and BarEditItem6.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Me.AdminNETDataSet.rptDiasVacaciones.Clear()

        Dim FechaInicio As String
        Dim FechaFin As String
        FechaInicio = Me.BarEditItem5.EditValue.ToString.Substring(0, 10)
        FechaFin = Me.BarEditItem6.EditValue.ToString.Substring(0, 10)
        Dim cnxControl As New SqlConnection(Globales.AdminNET.Conexion)
        Dim sqlAdapter As New SqlClient.SqlDataAdapter("Select a.FechaInicial, a.FechaFinal, c.codigoEmpleado, c. nombrelargo AS NombreColaborador from ControlVacacionesDias a 
            Inner Join ControlVacaciones b On a.idPeriodo = b.IdPeriodo
            Left Join Empleados c On b.IdEmpleado = c.idempleado where a.FechaInicial between @inicio And @fin Or  a.FechaFinal between @inicio And @fin ORDER BY a.FechaInicial ASC", cnxControl)
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@inicio", FechaInicio)
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@fin", FechaFin)
        sqlAdapter.Fill(Me.AdminNETDataSet.rptDiasVacaciones)
        Dim NombreArchivo As String = "ReporteVacaciones" & Now.Year & "_" & Now.Month & "_" & Now.Day & "_" & Now.Hour & "_" & Now.Minute & "_" & Now.Second
        Functions.DescargarExcel(Me.GridControl2, "Vacaciones", "Reporte Días Tomados", "Pelletia del Bajío", NombreArchivo)
    End Sub

    Private Sub BarEditItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarEditItem6.ItemClick

    End Sub
#End Region
End Class
