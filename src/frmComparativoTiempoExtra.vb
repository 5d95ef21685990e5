Imports System.Data.SqlClient

''' <summary>
''' Compara, por empleado y dia del periodo de bonos abierto, las horas extra capturadas con las que
''' calculo la lista de asistencia (vTiempoExtra).
''' </summary>
Public Class frmComparativoTiempoExtra

    Private Sub frmComparativoTiempoExtra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Comparativo As New DataTable("TiempoExtra")
        ' El periodo abierto es el de estatus 0; abarca el mes completo.
        Dim drPeriodo As DataRow = AdminNET.Get_Data("select Mes,Anio from BonosPeriodos where estatus=0")
        If drPeriodo Is Nothing Then
            lblPeriodo.Text = "No hay un periodo abierto"
            GridControl1.DataSource = Comparativo
            Exit Sub
        End If
        Dim FechaInicial As New Date(CInt(drPeriodo("Anio")), CInt(drPeriodo("Mes")), 1)
        Dim FechaFinal As Date = FechaInicial.AddMonths(1).AddDays(-1)

        Using Conexion As New SqlConnection(AdminNET.Conexion)
            Dim Adaptador As New SqlDataAdapter("select CodigoEmpleado,Nombre,Departamento,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,Observaciones from vTiempoExtra where Fecha>=@FechaInicial and Fecha<@FechaSiguiente order by Nombre,Fecha", Conexion)
            Adaptador.SelectCommand.Parameters.AddWithValue("@FechaInicial", FechaInicial)
            Adaptador.SelectCommand.Parameters.AddWithValue("@FechaSiguiente", FechaFinal.AddDays(1))
            Adaptador.Fill(Comparativo)
        End Using
        GridControl1.DataSource = Comparativo
        lblPeriodo.Text = "Periodo activo del " & FechaInicial.ToString("dd/MM/yyyy") & " al " & FechaFinal.ToString("dd/MM/yyyy")
    End Sub

    Private Sub frmComparativoTiempoExtra_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Asi la siguiente vez que se pida se abre una forma nueva.
        If FComparativoHE Is Me Then FComparativoHE = Nothing
        If CompHoraExtra Is Me Then CompHoraExtra = Nothing
    End Sub
End Class
