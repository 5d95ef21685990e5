''' <summary>
''' Pide las observaciones de un movimiento. Quien la abre asigna Titulo y, si regresa OK, lee
''' Observaciones.
''' </summary>
Public Class frmObservaciones

    Public Property Titulo As String

    ''' <summary>
    ''' Texto capturado, sin espacios al inicio ni al final.
    ''' </summary>
    Public ReadOnly Property Observaciones As String
        Get
            Return Trim(txtObservaciones.Text)
        End Get
    End Property

    Private Sub frmObservaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Titulo
        lblTitulo.Text = Titulo
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
