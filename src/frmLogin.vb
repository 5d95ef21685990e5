Imports DevExpress.XtraEditors

''' <summary>
''' Login dialog: Aceptar requires a non-blank user and password, checks them with ValidaUsuario and
''' closes with OK only on success, while Cancelar closes with Cancel.
''' </summary>
Public Class frmLogin

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If txtUsuario.Text.Trim() = "" Or txtClave.Text = "" Then
            XtraMessageBox.Show("Debes indicar el usuario y la contraseña", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The user text is trimmed only for the blank check and is passed as typed.
        If Not ValidaUsuario(txtUsuario.Text, txtClave.Text) Then
            XtraMessageBox.Show("Usuario o contraseña incorrectos", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' On failure only the password is cleared, and the dialog stays open for another try.
            txtClave.Text = ""
            txtClave.Focus()
            Exit Sub
        End If
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

End Class
