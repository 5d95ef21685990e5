' Shows the vDepartamentos view from AdminNETDataSet, loading its rows when the form opens and
' disposing and clearing the CatalogoDeptos variable when it closes.
Imports DevExpress.XtraBars
Public Class frmCatalogoDeptos

    Private Sub frmCatalogoDeptos_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Dispose must run while the variable still points at the object; clearing it first would
        ' leave nothing to dispose.
        CatalogoDeptos.Dispose()
        CatalogoDeptos = Nothing

    End Sub

    Private Sub frmCatalogoDeptos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load fires before the form is first shown, so the typed table already holds the view's
        ' rows when it appears.
        Me.VDepartamentosTableAdapter.Fill(Me.AdminNETDataSet.vDepartamentos)
    End Sub

    Private Sub btnActuializar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnActuializar.ItemClick

    End Sub

    Private Sub btnGuardar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGuardar.ItemClick

    End Sub

    Private Sub btnDescargar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDescargar.ItemClick

    End Sub

    Private Sub frmCatalogoDeptos_Closed(sender As Object, e As EventArgs) Handles Me.Closed

    End Sub
End Class
