''' <summary>
''' Fills the BonosCatalogo table when the form loads, and releases the shared CatalogoBonos
''' reference when the form closes.
''' </summary>
Public Class frmBonosCatalogo
    Private Sub frmBonosCatalogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BonosCatalogoTableAdapter.Fill(Me.AdminNETDataSet.BonosCatalogo)

    End Sub

    Private Sub frmBonosCatalogo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The Is check clears CatalogoBonos only if it still points to this instance, not to
        ' another form.
        If CatalogoBonos Is Me Then CatalogoBonos = Nothing
    End Sub
End Class
