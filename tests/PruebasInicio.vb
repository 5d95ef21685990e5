Imports DX_AdminRelojes

''' <summary>El inicio de sesión y la ventana principal.</summary>
Public Class PruebasInicio

    <Fact>
    Public Sub ElAccesoRechazaUnaClaveIncorrectaYAceptaLaDelUsuario()
        Comun.Ingresa()
        Using Acceso As New frmLogin()
            Dim Mensajes = ConDialogos(
                Sub()
                    Acceso.Show()
                    Acceso.txtUsuario.Text = "GERENTE"
                    Acceso.txtClave.Text = "equivocada"
                    Acceso.btnAceptar.PerformClick()
                End Sub, "OK")
            Assert.Contains("Usuario o contraseña incorrectos", Mensajes)
            Assert.NotEqual(DialogResult.OK, Acceso.DialogResult)

            Acceso.txtClave.Text = "1234"
            Acceso.btnAceptar.PerformClick()
            Assert.Equal(DialogResult.OK, Acceso.DialogResult)
        End Using
        Assert.Equal("GERENTE", UsuarioActivo)
        Assert.Equal(2, IdPerfiles)
    End Sub

    <Fact>
    Public Sub ElInicioAbreLaVentanaPrincipalConElPerfilDelUsuario()
        Comun.Ingresa("GERENTE")
        Dim Visible As Boolean = True
        Dim Filas As Integer
        ConDialogos(Sub() IniciaSistema(UsuarioActivo),
                    New Action(Of Form)(Sub(f)
                                            Dim Principal = DirectCast(f, frmMain)
                                            Visible = Principal.BackstageViewTabItem4.Visible
                                            Filas = Principal.GridView1.RowCount
                                            Principal.Close()
                                        End Sub))
        Assert.False(Visible)
        Assert.True(Filas > 0)
        Assert.Equal(1, CInt(Sql("select EstaConectado from Usuarios where Usuario = @p0", "GERENTE")))
    End Sub

End Class
