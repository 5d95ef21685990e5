' A modal picker that loads the schedules of one type from the vListaHorarios view, shows them in
' a grid and returns the chosen row's start and end times. The caller sets Tipo before the form
' loads, then reads FechaInicial and FechaFinal only when DialogResult is OK. Escape in the form,
' grid or search box cancels instead.
Imports System.Data.SqlClient
Imports DX_AdminRelojes.Globales

Public Class frmHorariosBusqueda

    Private sTipo As String
    Private dFechaInicial As DateTime
    Private dFechaFinal As DateTime
    ReadOnly Property FechaInicial As DateTime
        Get
            Return dFechaInicial
        End Get
    End Property
    ReadOnly Property FechaFinal As DateTime
        Get
            Return dFechaFinal
        End Get
    End Property
    ''' <summary>
    ''' Must be set before Load runs, since the query's filter is built there.
    ''' </summary>
    WriteOnly Property Tipo As String
        Set(value As String)
            sTipo = value
        End Set
    End Property

    Private Sub frmHorariosBusqueda_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim cnConnection As New SqlConnection(AdminNET.Conexion)
        Dim daDataAdapter As New SqlDataAdapter("select IdHorario,Editado,CodigoHorario,Descripcion,TipoHorario,HoraInicial,HoraFinal,Tiempo,Asignaciones from vListaHorarios where TipoHorario=@TipoHorario", cnConnection)
        ' If() turns an unset Tipo into an empty string, so the query gets a non-null value.
        daDataAdapter.SelectCommand.Parameters.AddWithValue("@TipoHorario", If(sTipo, ""))

        ' Fill opens and closes the connection itself.
        daDataAdapter.Fill(AdminNETDataSet.vListaHorarios)
    End Sub

    Private Sub frmHorariosBusqueda_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub GridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles GridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub SearchControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SearchControl1.SelectedIndexChanged

    End Sub

    Private Sub SearchControl1_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        ' The focused row must be a data row, not a group or filter row.
        If Not GridView1.IsDataRow(GridView1.FocusedRowHandle) Then Exit Sub
        Dim hitInfo = GridView1.CalcHitInfo(GridView1.GridControl.PointToClient(Control.MousePosition))
        ' Double-clicks on headers or empty space are ignored, so the last focused row is not
        ' picked by accident.
        If Not hitInfo.InDataRow Then Exit Sub
        ' DirectCast throws InvalidCastException if the cell holds DBNull.
        dFechaInicial = DirectCast(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "HoraInicial"), DateTime)
        dFechaFinal = DirectCast(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "HoraFinal"), DateTime)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
