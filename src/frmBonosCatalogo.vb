Public Class frmBonosCatalogo
    Private Sub frmBonosCatalogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so this replaces any rows already loaded.
        Me.BonosCatalogoTableAdapter.Fill(Me.AdminNETDataSet.BonosCatalogo)

    End Sub
End Class
