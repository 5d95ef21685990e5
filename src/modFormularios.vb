''' <summary>
''' Holds module-wide references to the application's forms and the startup routine that marks the
''' current user as connected, then builds the main window as an MDI container and runs the message
''' loop on it. The employee record form is kept as a single shared instance owned by that main
''' window.
''' </summary>
Module modFormularios

    '------------------------------------------------- 
    'Los formularios que el usuario pueda tener abiertos
    'simultaneamente deberan ser declorados como publicos
    '-------------------------------------------------
    Friend MainMenu As frmMain
    Friend Empleados As frmEmpleados
    Friend ListaAsistencia As frmListaAsistencia
    Friend CatalogoRelojes As frmRelojesAdministracion
    Friend CatalogoDeptos As frmCatalogoDeptos
    Friend CatalogoHorarios As frmAdministracionHorarios
    Friend CatalogoBonos As frmBonosCatalogo
    Friend AsignaBonos As frmAdministracionBonos
    Friend RegBonos As frmRegistraBonos
    Friend RegHoraExtra As frmRegistraHorasExtra
    Friend CompHoraExtra As frmComparativoTiempoExtra
    Friend Periodos As frmPeriodos
    Friend ExpedienteEmpleado As frmEmpleadosAlta
    Friend TableroInicial As frmTableroInicial

    Sub Abre_Organigrama()


    End Sub

    Sub IniciaSistema(Usuario As Object)
        ' Single quotes in UsuarioActivo are doubled so the name stays inside the SQL string
        ' literal; the row is chosen by UsuarioActivo, while the Usuario argument only goes to
        ' frmMain.
        AdminNET.Execute_SQL("Update Usuarios set EstaConectado=1 where usuario='" & Replace(UsuarioActivo, "'", "''") & "'")

        MainMenu = New frmMain(Usuario)
        ' Set before the window is shown so it can host MDI child forms.
        MainMenu.IsMdiContainer = True
        ' Application.Run blocks until the main window closes, so IniciaSistema returns only then.
        Application.Run(MainMenu)

    End Sub

    Sub Abre_ReporteHojaTiempo()

    End Sub

    Sub Abre_EmpleadoInformacion(IdEmpleado As Integer)

    End Sub

    Sub Abre_ExpedienteEmpleado(IdEmpleado As Integer)
        ' When the record form already exists it is only brought to the front, so an IdEmpleado
        ' passed on a later call does not reach it.
        If ExpedienteEmpleado Is Nothing Then
            ExpedienteEmpleado = New frmEmpleadosAlta()
            ExpedienteEmpleado.Owner = MainMenu
            ExpedienteEmpleado.IdEmpleado = IdEmpleado
            ExpedienteEmpleado.Show()
        Else
            ExpedienteEmpleado.Activate()
        End If
    End Sub

    Sub Abre_ListaAsistencia()

    End Sub

    Sub Abre_Relojes()

    End Sub

    Sub Abre_AsignacionHorarios(Empleado As String)

    End Sub

End Module
