Imports System.Data.SqlClient

''' <summary>
''' Incidencias (retardos, faltas, permisos, descansos, vacaciones, incapacidades...) del periodo
''' que quien la abre deja en ReporteSeleccion.
''' </summary>
Public Class frmReporteInci

    Private Sub frmReporteInci_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Incidencias As New DataTable("Incidencias")
        ' With no selected period, the empty table is bound and nothing is queried.
        Dim Seleccion As DataRow = AdminNET.Get_Data("select IdPeriodo,FechaInicial,FechaFinal from ReporteSeleccion")
        If Seleccion Is Nothing Then
            lblPeriodo.Text = "No hay un periodo seleccionado"
            GridControl1.DataSource = Incidencias
            Exit Sub
        End If
        ' .Date removes the time part so both the range and the label work on whole days.
        Dim FechaInicial As Date = CDate(Seleccion("FechaInicial")).Date
        Dim FechaFinal As Date = CDate(Seleccion("FechaFinal")).Date
        lblPeriodo.Text = "Periodo No. " & Seleccion("IdPeriodo").ToString & " del " & FechaInicial.ToString("dd/MM/yyyy") & " al " & FechaFinal.ToString("dd/MM/yyyy")

        ' Un dia es incidencia si tiene motivo de ausencia (nulo es normal) o si es retardo o falta.
        Using Conexion As New SqlConnection(AdminNET.Conexion)
            ' A non-null MotivoAusencia decides the label even when TipoIncidente is set, so 'V'
            ' with TipoIncidente 1 shows Vacaciones. Null, 'N' or an unlisted code such as 'Q'
            ' falls through to TipoIncidente, where 1 gives Retardo, 2 Falta and anything else
            ' Otro; since the where clause drops 'N' days without TipoIncidente 1 or 2, Otro
            ' appears only for unlisted codes.
            Dim Adaptador As New SqlDataAdapter("select e.codigoempleado as CodigoEmpleado, e.nombrelargo as Nombre, d.Descripcion as Departamento, l.Fecha, " &
                "case coalesce(l.MotivoAusencia,'N') when 'F' then 'Falta' when 'P' then 'Permiso' when 'D' then 'Descanso' when 'V' then 'Vacaciones' " &
                "when 'I' then 'Incapacidad' when 'C' then 'Sanción' when 'X' then 'Sin usuario' when 'Z' then 'Sin horario' " &
                "else case l.TipoIncidente when 1 then 'Retardo' when 2 then 'Falta' else 'Otro' end end as Incidencia, " &
                "l.MinutosRetardo, l.Observaciones " &
                "from ListaAsistencia l inner join Empleados e on l.IdEmpleado=e.idempleado left outer join Departamentos d on e.iddepartamento=d.IdDepartamento " &
                "where l.Fecha>=@FechaInicial and l.Fecha<@FechaSiguiente and (l.TipoIncidente in (1,2) or coalesce(l.MotivoAusencia,'N')<>'N') " &
                "order by d.Descripcion, e.nombrelargo, l.Fecha", Conexion)
            Adaptador.SelectCommand.Parameters.AddWithValue("@FechaInicial", FechaInicial)
            ' As in the overtime report, FechaFinal plus one day with a strict < includes every
            ' hour of the period's last day.
            Adaptador.SelectCommand.Parameters.AddWithValue("@FechaSiguiente", FechaFinal.AddDays(1))
            Adaptador.Fill(Incidencias)
        End Using
        GridControl1.DataSource = Incidencias
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
