' Creates a new time-clock row in relojeschecadores or edits an existing one, depending on the id
' set through IdReloj before the form loads. Load either fills the controls from the stored row or
' sets defaults for a new clock. The change handlers then enable or disable the save button. Save
' checks that the description and IP are unique and that the IP is well formed, then updates or
' inserts the row. A new row also triggers sp_AltaReloj with its id, and Guardo plus DialogResult
' tell the caller whether anything was saved.
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports DevExpress.XtraBars

Public Class frmRelojChecador

    ''' <summary>
    ''' Zero means a new clock. After an insert it holds the id returned by Insert_SQL, which
    ''' AltaUsuariosReloj then passes to the stored procedure.
    ''' </summary>
    Private iIdReloj As Integer
    ''' <summary>
    ''' Write-only and read by Load to choose between new and edit mode, so it must be assigned
    ''' before the form is shown.
    ''' </summary>
    Public WriteOnly Property IdReloj As Integer
        Set(ByVal value As Integer)
            iIdReloj = value
        End Set
    End Property

    ''' <summary>
    ''' Stays True while Load assigns control values, so the EditValueChanged and CheckedChanged
    ''' handlers ignore those programmatic changes and don't enable saving.
    ''' </summary>
    Private IsLoading As Boolean = True
    ''' <summary>
    ''' Becomes True only after a completed save. FormClosing relies on it to decide whether to
    ''' replace the result with Cancel.
    ''' </summary>
    Private Guardo As Boolean = False

    ''' <summary>
    ''' The checks run in a fixed order: description, IP format, then IP uniqueness. The first
    ''' failure shows a message and returns before any data is written.
    ''' </summary>
    Private Sub btnGuardar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGuardar.ItemClick

        If iIdReloj > 0 Then
            ' Se va a modificar un reloj ya existente

            Dim existedesc As Integer
            Dim existeip As Integer

            ' A positive id means another clock already uses this description. Excluding iIdReloj
            ' lets the clock being edited keep its own description.
            existedesc = Globales.AdminNET.Select_Int("select idreloj from relojeschecadores where descripcion='" & txtDescripcion.Text.Replace("'", "''") & "' and idreloj<>" & iIdReloj)
            If existedesc > 0 Then
                XtraMessageBox.Show("La descripción indicada, ya se encuentra asignada a otro reloj", "Error", MessageBoxButtons.OK)
                Return
            End If

            'Validacion de direccion IP
            Dim parts As String() = txtIP.Text.Split(New Char() {"."c})
            If parts.Count <> 4 OrElse Not parts.All(Function(p) Byte.TryParse(p, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, Nothing)) Then
                'Si no cumple con el rango de 4 partes
                XtraMessageBox.Show("La dirección IP indicada no tiene el formato correcto", "Error", MessageBoxButtons.OK)
                Return
            End If

            existeip = 0
            ' As with the description, the current clock is excluded, so saving an unchanged IP is
            ' allowed.
            existeip = Globales.AdminNET.Select_Int("select idreloj from relojeschecadores where ip='" & txtIP.Text.Replace("'", "''") & "' and idreloj<>" & iIdReloj)
            If existeip > 0 Then
                'Si la ip ya existe en otro reloj
                XtraMessageBox.Show("La dirección ip indicada, ya se encuentra asignada a otro reloj", "Error", MessageBoxButtons.OK)
                Return
            End If

        Else
            ' Se esta solicitando un nuevo reloj

            Dim Respuesta As DialogResult
            ' The new-clock path asks for confirmation before any validation. Answering No leaves
            ' the form open with nothing written.
            Respuesta = XtraMessageBox.Show("Al registrar un nuevo reloj checador, se procedera a realizar el registro automatico de todos los usuarios existente en la base de datos" & Environment.NewLine & "¿Continuar", "Confirmacion", MessageBoxButtons.YesNo)
            If Respuesta = DialogResult.No Then Return

            Dim existedesc As Integer
            Dim existeip As Integer

            ' No id is excluded here, because the new row does not exist yet.
            existedesc = Globales.AdminNET.Select_Int("select idreloj from relojeschecadores where descripcion='" & txtDescripcion.Text.Replace("'", "''") & "'")
            If existedesc > 0 Then
                XtraMessageBox.Show("La descripción indicada, ya se encuentra asignada a otro reloj", "Error", MessageBoxButtons.OK)
                Return
            End If

            'Validacion de direccion IP
            Dim parts As String() = txtIP.Text.Split(New Char() {"."c})
            If parts.Count <> 4 OrElse Not parts.All(Function(p) Byte.TryParse(p, Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, Nothing)) Then
                'Si no cumple con el rango de 4 partes
                XtraMessageBox.Show("La dirección IP indicada no tiene el formato correcto", "Error", MessageBoxButtons.OK)
                Return
            End If

            existeip = 0
            existeip = Globales.AdminNET.Select_Int("select idreloj from relojeschecadores where ip='" & txtIP.Text.Replace("'", "''") & "'")
            If existeip > 0 Then
                'Si la ip ya existe en otro reloj
                XtraMessageBox.Show("La dirección ip indicada, ya se encuentra asignada a otro reloj", "Error", MessageBoxButtons.OK)
                Return
            End If

        End If


        Dim leerdatos As Integer
        Dim actualizardatos As Integer

        ' The check states are stored as 1 or 0, matching Load, which treats only a stored 1 as
        ' checked.
        leerdatos = IIf(chLeer.Checked, 1, 0)
        actualizardatos = IIf(chActualizar.Checked, 1, 0)

        ' The edit branch writes the IP text into both IP and NombreDominio. The insert branch
        ' does the same and fixes tipoconexion and puertoserial at 1.
        If iIdReloj > 0 Then
            ' Editar reloj existente
            Globales.AdminNET.Execute_SQL("update relojeschecadores set Descripcion='" & txtDescripcion.Text.Replace("'", "''") & "',IP='" & txtIP.Text.Replace("'", "''") & "',Puerto=" & txtPuerto.Value & ",VelocidadTransferencia=" & txtVelocidad.Value & ",NombreDominio='" & txtIP.Text.Replace("'", "''") & "',DifTiempo=" & txtDiferencia.Value & ",LeerDatos=" & leerdatos & ",ActualizarDatos=" & actualizardatos & " where IdReloj=" & iIdReloj)
        Else
            ' Nuevo reloj
            iIdReloj = Globales.AdminNET.Insert_SQL("insert into RelojesChecadores (descripcion,tipoconexion,ip,puertoserial,puerto,velocidadtransferencia,numeromaquina,nombredominio,diftiempo,leerdatos,actualizardatos) values ('" & txtDescripcion.Text.Replace("'", "''") & "',1,'" & txtIP.Text.Replace("'", "''") & "',1," & txtPuerto.Value & "," & txtVelocidad.Value & ",(select max(NumeroMaquina) from RelojesChecadores),'" & txtIP.Text.Replace("'", "''") & "'," & txtDiferencia.Value & "," & leerdatos & "," & actualizardatos & ")")

            ' Despues de crear el reloj, se procede a realizar el registro de usuarios
            AltaUsuariosReloj()
        End If

        ' Guardo is set before Close, so FormClosing keeps the OK result instead of replacing it
        ' with Cancel.
        Guardo = True
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub


    ''' <summary>
    ''' Runs sp_AltaReloj for the clock in iIdReloj on a separate connection. The Using blocks close
    ''' that connection even if the call throws. An exception escapes to the save handler before
    ''' Guardo is set, so the inserted row remains and the form stays open.
    ''' </summary>
    Private Sub AltaUsuariosReloj()

        Using cnn As New SqlConnection(Globales.AdminNET.Conexion)
            cnn.Open()

            Using cmd As SqlCommand = New SqlCommand("sp_AltaReloj", cnn)
                cmd.CommandType = CommandType.StoredProcedure
                ' A timeout of 0 removes the time limit, because the procedure may take a long
                ' time while it registers every user for the new clock.
                cmd.CommandTimeout = 0

                cmd.Parameters.Add("@IdReloj", SqlDbType.Int).Value = iIdReloj
                cmd.ExecuteNonQuery()
            End Using
        End Using

    End Sub



    Private Sub RibbonControl_Click(sender As Object, e As EventArgs) Handles RibbonControl.Click

    End Sub


    ''' <summary>
    ''' Saving stays disabled until one of the change handlers enables it.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Deshabilita el boton guardar
        btnGuardar.Enabled = False

    End Sub

    ''' <summary>
    ''' In new mode both options are forced on and locked, and the port, speed and offset get their
    ''' defaults. In edit mode every control is loaded from the stored row.
    ''' </summary>
    Private Sub frmRelojChecador_Load(sender As Object, e As EventArgs) Handles Me.Load
        If iIdReloj = 0 Then ' NUEVO
            chActualizar.Checked = True
            chLeer.Checked = True

            chActualizar.Enabled = False
            chLeer.Enabled = False

            txtPuerto.Value = 4370
            txtVelocidad.Value = 115200
            txtDiferencia.Value = 0
        Else
            Dim datos As DataRow
            ' The CType conversions below expect non-null numeric values in these columns.
            datos = Globales.AdminNET.Get_Data("select descripcion,ip,puerto,velocidadtransferencia,diftiempo,leerdatos,actualizardatos from relojeschecadores where idreloj=" & iIdReloj)

            chActualizar.Enabled = True
            chLeer.Enabled = True

            txtDescripcion.Text = datos("descripcion").ToString()
            txtIP.Text = datos("ip").ToString()
            txtPuerto.Value = CType(datos("puerto"), Integer)
            txtVelocidad.Value = CType(datos("velocidadtransferencia"), Integer)
            txtDiferencia.Value = CType(datos("diftiempo"), Integer)

            If CType(datos("leerdatos"), Integer) = 1 Then
                chLeer.Checked = True
            Else
                chLeer.Checked = False
            End If

            If CType(datos("actualizardatos"), Integer) = 1 Then
                chActualizar.Checked = True
            Else
                chActualizar.Checked = False
            End If
        End If

        txtDescripcion.Focus()
        ' Cleared only after all assignments, so the handlers triggered by them are skipped.
        IsLoading = False
    End Sub

    ''' <summary>
    ''' Each handler looks only at its own control. Clearing the description disables saving, but a
    ''' later change to the IP enables it again.
    ''' </summary>
    Private Sub txtDescripcion_EditValueChanged(sender As Object, e As EventArgs) Handles txtDescripcion.EditValueChanged
        If IsLoading = True Then Return

        If txtDescripcion.Text.Length = 0 Then
            btnGuardar.Enabled = False
        Else
            btnGuardar.Enabled = True
        End If
    End Sub

    Private Sub txtIP_EditValueChanged(sender As Object, e As EventArgs) Handles txtIP.EditValueChanged
        If IsLoading = True Then Return

        If txtIP.Text.Length = 0 Then
            btnGuardar.Enabled = False
        Else
            btnGuardar.Enabled = True
        End If
    End Sub

    Private Sub txtPuerto_EditValueChanged(sender As Object, e As EventArgs) Handles txtPuerto.EditValueChanged
        If IsLoading = True Then Return

        If txtPuerto.Value = 0 Then
            btnGuardar.Enabled = False
        Else
            btnGuardar.Enabled = True
        End If
    End Sub

    Private Sub txtVelocidad_EditValueChanged(sender As Object, e As EventArgs) Handles txtVelocidad.EditValueChanged
        If IsLoading = True Then Return

        If txtVelocidad.Value = 0 Then
            btnGuardar.Enabled = False
        Else
            btnGuardar.Enabled = True
        End If
    End Sub

    Private Sub txtDiferencia_EditValueChanged(sender As Object, e As EventArgs) Handles txtDiferencia.EditValueChanged
        If IsLoading = True Then Return

        ' A zero offset disables saving, even though 0 is the default that Load sets for a new
        ' clock.
        If txtDiferencia.Value = 0 Then
            btnGuardar.Enabled = False
        Else
            btnGuardar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Any toggle after loading enables saving, whatever the new state is.
    ''' </summary>
    Private Sub chLeer_CheckedChanged(sender As Object, e As EventArgs) Handles chLeer.CheckedChanged
        If IsLoading = True Then Return

        btnGuardar.Enabled = True
    End Sub

    Private Sub chActualizar_CheckedChanged(sender As Object, e As EventArgs) Handles chActualizar.CheckedChanged
        If IsLoading = True Then Return

        btnGuardar.Enabled = True
    End Sub

    ''' <summary>
    ''' Closing without a save, whether through the window or the close box, reports Cancel to the
    ''' caller.
    ''' </summary>
    Private Sub frmRelojChecador_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Guardo = False Then DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
