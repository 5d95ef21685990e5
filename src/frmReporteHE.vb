Imports System.Data.SqlClient

''' <summary>
''' Horas extra del periodo que quien la abre deja en ReporteSeleccion: los minutos que calculo la
''' lista de asistencia junto con las horas capturadas ese dia.
''' </summary>
Public Class frmReporteHE

    Private Sub frmReporteHE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim HorasExtra As New DataTable("HorasExtra")
        ' When Get_Data gives Nothing, the grid is bound to the empty table and no query runs.
        Dim Seleccion As DataRow = AdminNET.Get_Data("select IdPeriodo,FechaInicial,FechaFinal from ReporteSeleccion")
        If Seleccion Is Nothing Then
            lblPeriodo.Text = "No hay un periodo seleccionado"
            GridControl1.DataSource = HorasExtra
            Exit Sub
        End If
        ' .Date drops any time part, so the range starts at midnight and the label shows only
        ' days.
        Dim FechaInicial As Date = CDate(Seleccion("FechaInicial")).Date
        Dim FechaFinal As Date = CDate(Seleccion("FechaFinal")).Date
        lblPeriodo.Text = "Periodo No. " & Seleccion("IdPeriodo").ToString & " del " & FechaInicial.ToString("dd/MM/yyyy") & " al " & FechaFinal.ToString("dd/MM/yyyy")

        Using Conexion As New SqlConnection(AdminNET.Conexion)
            ' HorasCapturadas sums HorasExtraCap for the same employee and calendar day, and is
            ' null when there is none; a day is listed if the attendance minutes or some captured
            ' amount is above zero. Employees without a department still appear, with a null
            ' Departamento that SQL Server sorts first.
            Dim Adaptador As New SqlDataAdapter("select e.codigoempleado as CodigoEmpleado, e.nombrelargo as Nombre, d.Descripcion as Departamento, l.Fecha, " &
                "l.HoraFinal_LaboresFija as SalidaHorario, l.HoraFinal_LaboresMarcada as SalidaMarcada, l.TiempoExtra as MinutosExtra, " &
                "(select sum(t.HorasExtraCap) from TiempoExtra t where t.IdEmpleado=l.IdEmpleado and cast(t.Fecha as date)=cast(l.Fecha as date)) as HorasCapturadas " &
                "from ListaAsistencia l inner join Empleados e on l.IdEmpleado=e.idempleado left outer join Departamentos d on e.iddepartamento=d.IdDepartamento " &
                "where l.Fecha>=@FechaInicial and l.Fecha<@FechaSiguiente and (l.TiempoExtra>0 or exists (select 1 from TiempoExtra t where t.IdEmpleado=l.IdEmpleado and cast(t.Fecha as date)=cast(l.Fecha as date) and t.HorasExtraCap>0)) " &
                "order by d.Descripcion, e.nombrelargo, l.Fecha", Conexion)
            Adaptador.SelectCommand.Parameters.AddWithValue("@FechaInicial", FechaInicial)
            ' The day after FechaFinal with a strict < keeps the last day whole: with FechaFinal
            ' 15/03, a row at 15/03 18:30 is included but one at 16/03 00:00 is not.
            Adaptador.SelectCommand.Parameters.AddWithValue("@FechaSiguiente", FechaFinal.AddDays(1))
            Adaptador.Fill(HorasExtra)
        End Using
        GridControl1.DataSource = HorasExtra
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
