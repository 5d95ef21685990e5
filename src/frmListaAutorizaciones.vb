''' <summary>
''' Loads the authorization rows into the grid when the form opens, and records an approve or reject
''' decision when a row's Autorizar or Rechazar column is clicked, writing it to
''' IncidentesAutorizaciones and then removing that row from the grid.
''' </summary>
Public Class frmListaAutorizaciones
    Private Sub frmListaAutorizaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AutorizacionesTableAdapter.Fill(Me.AdminNETDataSet.Autorizaciones)

    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim i As Integer
        i = 0

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        Dim i As Integer
        i = 0
    End Sub

    Private Sub BarButtonItem1_Click(sender As Object, e As EventArgs) Handles BarButtonItem1.ItemClick
        Console.WriteLine("Aceptar todos")
    End Sub

    Private Sub GridView1_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridView1.RowClick

        Dim IdAuth As Integer = 0
        Dim auth As Integer = 0
        Dim obsAlert As String = ""

        ' The focused column decides the status: Autorizar gives 1 and Rechazar gives -1, and a
        ' click in any other column exits without writing.
        If GridView1.FocusedColumn.FieldName = "Autorizar" Then
            IdAuth = GridView1.GetRowCellValue(e.RowHandle, "IdAuth")
            auth = 1
            obsAlert = "Incidencia Autorizada"
        ElseIf GridView1.FocusedColumn.FieldName = "Rechazar" Then
            IdAuth = GridView1.GetRowCellValue(e.RowHandle, "IdAuth")
            auth = -1
            obsAlert = "Incidencia Negada"
        Else
            Exit Sub
        End If

        ' For example, rejecting the row with IdAuth 7 builds "... Estatus=-1 where IdAuth=7".
        Dim query As String = "update IncidentesAutorizaciones set ObsAutoriza= '" & obsAlert & "', FechaAuth=getdate(), Estatus=" & auth & " where IdAuth=" & IdAuth

        Call AdminNET.Execute_SQL(query)

        ' The row leaves the grid only after Execute_SQL returns.
        Me.GridView1.DeleteRow(e.RowHandle)

    End Sub
End Class
