''' <summary>
''' Eventos compartidos por todas las ventanas y formas de instancia unica de la ventana principal.
''' </summary>
Public Module Main

    ''' <summary>
    ''' Unica instancia de los eventos del sistema: quien avisa y quien escucha usan esta misma.
    ''' </summary>
    Public Eventos As New clsEventos()

    ''' <summary>
    ''' Usuario que inicio sesion, el mismo que Globales.UsuarioActivo.
    ''' </summary>
    Public wuser As String

    ' Formas que frmMain abre una sola vez; cada forma regresa su variable a Nothing al cerrarse.
    Friend fBonos As frmAdministracionBonos
    Friend fBonosRegistro As frmBonosRegistro
    Friend FPeriodos As frmPeriodos
    Friend fHorasExtras As frmTiempoExtra
    Friend FComparativoHE As frmComparativoTiempoExtra
    Friend fDash As frmDashboard

End Module
