Public Class frmDashboard
    ''' <summary>
    ''' Muestra el tablero Win_Dashboards.frmDash; sus consultas corren sobre la conexion del
    ''' sistema.
    ''' </summary>
    Private Sub frmDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DashboardViewer1.ConnectionString = Globales.AdminNET.Conexion
        DashboardViewer1.Dashboard = New Win_Dashboards.frmDash()
    End Sub

    Private Sub frmDashboard_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' frmMain abre el tablero una sola vez mientras fDash lo guarda.
        fDash = Nothing
    End Sub
End Class
