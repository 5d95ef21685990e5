''' <summary>
''' Valores globales de la sesion: el acceso a la base de datos y el usuario que inicio sesion.
''' El inicio del programa asigna UsuarioActivo e IdPerfiles despues de validar al usuario.
''' </summary>
Public Module Globales

    ''' <summary>
    ''' Unico acceso a la base de datos AdminNET que usan todas las formas.
    ''' </summary>
    Public AdminNET As New DataBase_Functions.AdminNet()

    ''' <summary>
    ''' Usuarios.Usuario del usuario que inicio sesion.
    ''' </summary>
    Public UsuarioActivo As String

    ''' <summary>
    ''' Usuarios.Perfil del usuario activo: 1 Administrador, 2 Gerente, 3 Nominas, 4 Supervisor.
    ''' </summary>
    Public IdPerfiles As Integer

End Module
