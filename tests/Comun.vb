Imports System.Reflection
Imports System.Data.SqlClient
Imports DX_AdminRelojes
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Lo que comparten las pruebas: el inicio de sesión del programa, consultas directas para
''' preparar y comprobar datos, y el ratón, el teclado y la respuesta a los cuadros de diálogo
''' como los usaría el usuario.
''' </summary>
Public Module Comun

    ''' <summary>Cada prueba empieza con su propio acceso a datos y sus eventos, e inicia sesión con la clave sembrada.</summary>
    Public Sub Ingresa(Optional Usuario As String = "ADMINISTRADOR")
        Globales.AdminNET = New DataBase_Functions.AdminNet()
        DX_AdminRelojes.Main.Eventos = New clsEventos()
        Assert.True(ValidaUsuario(Usuario, "1234"), "no se pudo iniciar sesión con " & Usuario)
    End Sub

    ''' <summary>Ejecuta una instrucción con parámetros @p0, @p1... y devuelve el primer valor.</summary>
    Public Function Sql(Texto As String, ParamArray Valores() As Object) As Object
        Using Conexion As New SqlConnection(Globales.AdminNET.Conexion)
            Dim Comando As New SqlCommand(Texto, Conexion)
            For i As Integer = 0 To Valores.Length - 1
                Comando.Parameters.AddWithValue("@p" & i, If(Valores(i), DBNull.Value))
            Next
            Conexion.Open()
            Return Comando.ExecuteScalar()
        End Using
    End Function

    Public Function Tabla(Texto As String, ParamArray Valores() As Object) As DataTable
        Using Conexion As New SqlConnection(Globales.AdminNET.Conexion)
            Dim Comando As New SqlCommand(Texto, Conexion)
            For i As Integer = 0 To Valores.Length - 1
                Comando.Parameters.AddWithValue("@p" & i, If(Valores(i), DBNull.Value))
            Next
            Dim Resultado As New DataTable()
            Using Adaptador As New SqlDataAdapter(Comando)
                Adaptador.Fill(Resultado)
            End Using
            Return Resultado
        End Using
    End Function

    ''' <summary>Procesa mensajes hasta que la condición se cumple o pasa el tiempo.</summary>
    Public Function Espera(Condicion As Func(Of Boolean), Optional Milisegundos As Integer = 15000) As Boolean
        Dim Limite = Date.Now.AddMilliseconds(Milisegundos)
        Do
            Application.DoEvents()
            If Condicion() Then Return True
            Threading.Thread.Sleep(20)
        Loop While Date.Now < Limite
        Return Condicion()
    End Function

    ''' <summary>
    ''' Ejecuta la acción contestando cada ventana modal que se abra durante ella con los botones indicados, en
    ''' orden (por su texto: "Yes", "No", "OK", "Aceptar"...), o con una acción sobre el formulario.
    ''' Devuelve los textos de los mensajes mostrados.
    ''' </summary>
    Public Function ConDialogos(Accion As Action, ParamArray Respuestas() As Object) As List(Of String)
        Dim Mensajes As New List(Of String)
        Dim Atendidos As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim Siguiente As Integer = 0
        Dim Reloj As New Timer With {.Interval = 150}
        AddHandler Reloj.Tick,
            Sub()
                Dim Modal = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not Atendidos.Contains(f))
                If Modal Is Nothing Then Exit Sub
                Atendidos.Add(Modal)
                Mensajes.Add(TextoDe(Modal))
                If Siguiente >= Respuestas.Length Then
                    Modal.Close()
                    Exit Sub
                End If
                Dim Respuesta = Respuestas(Siguiente)
                Siguiente += 1
                If TypeOf Respuesta Is Action(Of Form) Then
                    DirectCast(Respuesta, Action(Of Form))(Modal)
                Else
                    Pulsa(Modal, CStr(Respuesta))
                End If
            End Sub
        Reloj.Start()
        Try
            Accion()
            Espera(Function() False, 300)
        Finally
            Reloj.Stop()
            Reloj.Dispose()
        End Try
        Return Mensajes
    End Function

    ''' <summary>El texto de un mensaje (el del cuadro de mensaje, o el título de otra ventana).</summary>
    Public Function TextoDe(Ventana As Form) As String
        Dim Campo = Ventana.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If Campo IsNot Nothing Then Return CStr(Campo.GetValue(Ventana))
        Return Ventana.Text
    End Function

    ''' <summary>Pulsa el botón de la ventana cuyo texto es el indicado.</summary>
    Public Sub Pulsa(Ventana As Control, Texto As String)
        Dim Boton = Controles(Ventana).Where(Function(b) TypeOf b Is IButtonControl AndAlso b.Text.Replace("&", "").Equals(Texto, StringComparison.OrdinalIgnoreCase)).FirstOrDefault()
        Assert.True(Boton IsNot Nothing, "no hay botón " & Texto & " en " & Ventana.Text)
        DirectCast(Boton, IButtonControl).PerformClick()
    End Sub

    ''' <summary>Abre frmMain con el usuario que inició sesión, sin esperar a que se cierre.</summary>
    Public Function AbrePrincipal() As frmMain
        Dim Principal As New frmMain(UsuarioActivo)
        Principal.Show()
        Application.DoEvents()
        Return Principal
    End Function

    ''' <summary>Un texto numérico que cambia en cada llamada, para nombres de prueba.</summary>
    Public Function Unico() As String
        Return (Date.Now.Ticks \ 10000 Mod 10000000).ToString()
    End Function

    ''' <summary>La celda de la cuadrícula que muestra la vista; la crea si su página aún no se ha mostrado.</summary>
    Public Function CeldaDe(Vista As GridView, Fila As Integer, Campo As String) As DataGridViewCell
        Dim Tabla = Controles(Vista.GridControl).OfType(Of DataGridView)().First()
        If Not Tabla.IsHandleCreated Then
            Dim Creada = Tabla.Handle
            Vista.GridControl.ForceInitialize()
        End If
        Dim Columna = Function() Tabla.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) c.Tag Is Vista.Columns(Campo))
        Espera(Function() Columna() IsNot Nothing AndAlso Tabla.RowCount > Vista.GetVisibleIndex(Fila), 3000)
        Return Tabla(Columna().Index, Vista.GetVisibleIndex(Fila))
    End Function

    ''' <summary>Un clic (o doble clic) del ratón sobre la celda.</summary>
    Public Sub ClicCelda(Vista As GridView, Fila As Integer, Campo As String, Optional Doble As Boolean = False)
        Dim Celda = CeldaDe(Vista, Fila, Campo)
        Dim Tabla = Celda.DataGridView
        Tabla.CurrentCell = Celda
        ' El ratón queda sobre la celda, donde lo tendría el usuario al hacer clic.
        Cursor.Position = Tabla.PointToScreen(Tabla.GetCellDisplayRectangle(Celda.ColumnIndex, Celda.RowIndex, False).Location + New Drawing.Size(2, 2))
        Dim Protegido = Function(Tipo As Type, Nombre As String) Tipo.GetMethod(Nombre, BindingFlags.NonPublic Or BindingFlags.Instance)
        Protegido(GetType(DataGridView), "OnCellMouseClick").Invoke(Tabla, {New DataGridViewCellMouseEventArgs(Celda.ColumnIndex, Celda.RowIndex, 2, 2, New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))})
        Protegido(GetType(Control), If(Doble, "OnDoubleClick", "OnClick")).Invoke(Tabla, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Escribe en la celda como el usuario: abre el editor, teclea y sale. Devuelve si se aceptó; si no, deshace la edición.</summary>
    Public Function EscribeCelda(Vista As GridView, Fila As Integer, Campo As String, Texto As String) As Boolean
        Dim Celda = CeldaDe(Vista, Fila, Campo)
        Dim Tabla = Celda.DataGridView
        Tabla.CurrentCell = Celda
        Assert.True(Tabla.BeginEdit(True), "la celda " & Campo & " no se puede editar")
        Tabla.EditingControl.Text = Texto
        Application.DoEvents()
        Dim Aceptado = Tabla.EndEdit()
        If Not Aceptado Then Tabla.CancelEdit() : Tabla.EndEdit()
        Application.DoEvents()
        Return Aceptado
    End Function

    Public Iterator Function Controles(Padre As Control) As IEnumerable(Of Control)
        For Each Hijo As Control In Padre.Controls
            Yield Hijo
            For Each Nieto In Controles(Hijo)
                Yield Nieto
            Next
        Next
    End Function

End Module
