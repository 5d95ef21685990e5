Public Class frmMensaje
    Public xMensaje As String
    Public xDonde As String
    ''' <summary>
    ''' Callers must set xMensaje and xDonde before the form loads, because Load copies them only
    ''' once.
    ''' </summary>
    Private Sub frmMensaje_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblMensaje.Text = xMensaje
        Me.Text = xDonde
    End Sub

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        ' Close termina el ShowDialog; desechar la ventana modal en Mono deja deshabilitada la que la abrió.
        Me.Close()
    End Sub
End Class
