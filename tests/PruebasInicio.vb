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

    ''' <summary>Abre frmMain como el inicio y devuelve si muestra la pestaña de importación y los renglones de la plantilla.</summary>
    Private Function AbrePrincipal(Usuario As String) As Tuple(Of Boolean, Integer)
        Comun.Ingresa(Usuario)
        Dim Visible As Boolean, Filas As Integer, Modal As Boolean = True
        ' IniciaSistema vuelve cuando se cierra la ventana principal, que no es modal: un reloj la lee y la cierra.
        Dim Reloj As New Timer With {.Interval = 150}
        AddHandler Reloj.Tick,
            Sub()
                Dim Principal = Application.OpenForms.OfType(Of frmMain)().FirstOrDefault(Function(f) f.Visible)
                If Principal Is Nothing Then Exit Sub
                Reloj.Stop()
                Modal = Principal.Modal
                Visible = Principal.BackstageViewTabItem4.Visible
                Filas = Principal.GridView1.RowCount
                Principal.Close()
            End Sub
        Reloj.Start()
        IniciaSistema(UsuarioActivo)
        Reloj.Dispose()
        ' Una ventana modal le quitaria la activacion a las demas ventanas del programa.
        Assert.False(Modal)
        Return Tuple.Create(Visible, Filas)
    End Function

    <Fact>
    Public Sub ElInicioAbreLaVentanaPrincipalConElPerfilDelUsuario()
        Dim Gerente = AbrePrincipal("GERENTE")
        Assert.False(Gerente.Item1)
        Assert.True(Gerente.Item2 > 0)
        Assert.Equal(1, CInt(Sql("select EstaConectado from Usuarios where Usuario = @p0", "GERENTE")))
        Dim Administrador = AbrePrincipal("ADMINISTRADOR")
        Assert.True(Administrador.Item1)
        Assert.True(Administrador.Item2 >= Gerente.Item2)
    End Sub

End Class
