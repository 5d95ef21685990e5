Imports DevExpress.XtraEditors
''' <summary>
''' A dialog form that creates a user for an employee who does not have one yet, or edits,
''' re-passwords or deletes an existing user. The caller picks the mode by setting NombreUsuario
''' before the form loads: left unset or empty, the form is in create mode; given a name, Load fills
''' the controls from that user's row and locks the identity fields. Guardar validates the input and
''' then either inserts a new row or updates the profile, status and optionally the password. It
''' closes with DialogResult OK on a save or delete, and with Cancel otherwise.
''' </summary>
Public Class frmUsuarios

    Dim mNombreUsuario As String
    ''' <summary>
    ''' Holds employee ids in the same order as the names added to lstEmpleados, so a combo index
    ''' maps straight to an id.
    ''' </summary>
    Dim mIdsEmpleados As New List(Of Integer)





    Sub New()
        InitializeComponent()
        'lena el combo de empleados que aun no se dan de alta en la lista de usuarios
        Dim dt = AdminNET.Get_Data("select IdEmpleado,NombreLargo from Empleados where estadoempleado<>'B' and idempleado not in (select idempleado from usuarios) ORDER BY NombreLargo", "Data")
        ' The names and ids are appended together so that item i of the combo and mIdsEmpleados(i)
        ' always describe the same employee.
        For Each dr As DataRow In dt.Rows
            lstEmpleados.Properties.Items.Add(dr("NombreLargo").ToString)
            mIdsEmpleados.Add(CInt(dr("IdEmpleado")))
        Next
        lstPerfil.Properties.Items.Add("Administrador")
        lstPerfil.Properties.Items.Add("Gerente")
        lstPerfil.Properties.Items.Add("Nóminas")
        lstPerfil.Properties.Items.Add("Supervisor")
        txtPass.Properties.PasswordChar = "*"
        txtConfirmPass.Properties.PasswordChar = "*"


    End Sub
    Public WriteOnly Property NombreUsuario As String
        Set(value As String)
            mNombreUsuario = value
        End Set
    End Property


    Private Sub frmUsuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' VB treats a Nothing string as equal to "", so an unset property also selects create
        ' mode.
        If mNombreUsuario <> "" Then
            ' The nested CASE turns the stored profile number back into the combo text: 1
            ' Administrador, 2 Gerente, 3 Nóminas, and any other value Supervisor. This is the
            ' reverse of the Select Case in Guardar.
            Dim dr = AdminNET.Get_Data("select NombreLargo,Usuario,ClaveAcceso,Case when Perfil=1 then 'Administrador' else case when perfil=2 then 'Gerente' else case when perfil=3 then 'Nóminas' else 'Supervisor' end end end as Perfil,Estatus from Usuarios U Inner join Empleados E on E.IdEmpleado=U.IdEmpleado where Usuario='" & Replace(mNombreUsuario, "'", "''") & "'")
            lstEmpleados.Text = dr("NombreLargo").ToString
            txtUsuario.Text = dr("Usuario").ToString
            lstPerfil.Text = dr("Perfil").ToString
            txtPass.Text = String.Empty
            txtConfirmPass.Text = String.Empty
            ' A stored Estatus of 1 checks the box, and any other value clears it.
            chActivo.Checked = CBool(IIf(CInt(dr("Estatus")) = 1, True, False))

            lstEmpleados.Enabled = False
            txtUsuario.Enabled = False
            ' The password boxes start disabled in edit mode, and btnCambiarPass is the only thing
            ' that enables them. Guardar checks that enabled state to decide whether to rewrite
            ' the password.
            txtPass.Enabled = False
            txtConfirmPass.Enabled = False

        Else
            ' A new user cannot yet have a password changed or a row deleted. Active is forced on
            ' to match the estatus of 1 that the insert writes.
            btnCambiarPass.Enabled = False
            btnEliminar.Enabled = False
            chActivo.Checked = True
            chActivo.Enabled = False

        End If
    End Sub
    Private Sub Guardar()

        If mNombreUsuario = "" Then

            'validar que se seleccione un colaborador
            If lstEmpleados.SelectedItem Is Nothing Then
                XtraMessageBox.Show("Debes seleccionar un colaborador", "Alto", MessageBoxButtons.OK)
                lstEmpleados.Focus()
                Exit Sub

            End If
            'validar que se indique un nombre de usuario y que no exista
            If txtUsuario.Text.Length = 0 Then
                XtraMessageBox.Show("Debes indicar un nombre de usuario", "Alto", MessageBoxButtons.OK)
                txtUsuario.Focus()
                Exit Sub
            End If
            ' Any id above zero is treated as the user name already being taken.
            Dim idUsuario = AdminNET.Select_Int("select idusuario from usuarios where usuario='" & Replace(txtUsuario.Text, "'", "''") & "'")

            If idUsuario > 0 Then
                XtraMessageBox.Show("El nombre de usuario seleccionado ya esta en uso", "Alto", MessageBoxButtons.OK)
                txtUsuario.Focus()
                Exit Sub
            End If
            If lstPerfil.SelectedItem Is Nothing Then
                XtraMessageBox.Show("Debes seleccionar un perfil", "Alto", MessageBoxButtons.OK)
                lstPerfil.Focus()
                Exit Sub
            End If

            ' Only equality is compared, so two matching values pass this check whatever their
            ' length.
            If txtPass.Text <> txtConfirmPass.Text Then
                XtraMessageBox.Show("Las contraseñas no coinciden", "Alto", MessageBoxButtons.OK)
                txtPass.Focus()
                Exit Sub
            End If
            'convierte el perfil seleccionado a valor numerico
            Dim perf = lstPerfil.SelectedItem.ToString
            Dim perfilUsuario As Integer = 0
            Select Case perf
                ' For example, "Nóminas" maps to 3, and Load later shows 3 as "Nóminas". Text that
                ' matches no case leaves the value at 0.
                Case "Administrador" : perfilUsuario = 1
                Case "Gerente" : perfilUsuario = 2
                Case "Nóminas" : perfilUsuario = 3
                Case "Supervisor" : perfilUsuario = 4
            End Select

            ' The id normally comes from the parallel list by the selected index. If that index
            ' falls outside the list, the employee is looked up by full name among employees whose
            ' estadoempleado is not 'B'.
            Dim idEmpleado = If(lstEmpleados.SelectedIndex >= 0 AndAlso lstEmpleados.SelectedIndex < mIdsEmpleados.Count, mIdsEmpleados(lstEmpleados.SelectedIndex), AdminNET.Select_Int("select IdEmpleado from empleados where nombrelargo='" & Replace(lstEmpleados.SelectedItem.ToString, "'", "''") & "' and estadoempleado<>'B'"))

            ' A new user is stored as active (1) and not connected (0), with the password passed
            ' through AdminNET.Encriptar before it is written.
            AdminNET.Execute_SQL("insert into usuarios (idempleado,usuario,claveacceso,estatus,estaconectado,perfil) values (" & idEmpleado & ",'" & Replace(txtUsuario.Text, "'", "''") & "','" & Replace(AdminNET.Encriptar(txtPass.Text), "'", "''") & "',1,0," & perfilUsuario & ")")
        Else
            Dim perf = lstPerfil.SelectedItem.ToString
            Dim perfilUsuario As Integer = 0
            Select Case perf
                Case "Administrador" : perfilUsuario = 1
                Case "Gerente" : perfilUsuario = 2
                Case "Nóminas" : perfilUsuario = 3
                Case "Supervisor" : perfilUsuario = 4
            End Select
            ' The check box becomes 1 for active and 0 for inactive in the estatus column.
            Dim activo As Integer = CInt(IIf(chActivo.Checked, 1, 0))
            ' Con "Cambiar contraseña" habilitado, la nueva contraseña se guarda cifrada.
            If txtPass.Enabled Then
                If txtPass.Text <> txtConfirmPass.Text Then
                    XtraMessageBox.Show("Las contraseñas no coinciden", "Alto", MessageBoxButtons.OK)
                    txtPass.Focus()
                    Exit Sub
                End If
                ' The password update runs on its own connection with parameters, apart from the
                ' profile and status update below.
                Using Conexion As New SqlClient.SqlConnection(AdminNET.Conexion)
                    Dim Comando As New SqlClient.SqlCommand("update usuarios set claveacceso=@ClaveAcceso where usuario=@Usuario", Conexion)
                    Comando.Parameters.AddWithValue("@ClaveAcceso", AdminNET.Encriptar(txtPass.Text))
                    Comando.Parameters.AddWithValue("@Usuario", mNombreUsuario)
                    Conexion.Open()
                    Comando.ExecuteNonQuery()
                End Using
            End If
            ' The profile and status are rewritten on every edit save, whether or not the password
            ' changed.
            AdminNET.Execute_SQL("update usuarios set Perfil=" & perfilUsuario & ",estatus=" & activo & " where usuario='" & Replace(mNombreUsuario, "'", "''") & "'")


        End If
        ' This line is reached only when no validation step has exited early, so a rejected input
        ' leaves the dialog open for correction.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        Guardar()


    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick

        ' Answering No still closes the dialog, with Cancel, instead of returning to the form.
        Dim result = XtraMessageBox.Show("El usuario sera eliminado de la base de datos ,¿Continuar?", "Confirmación", MessageBoxButtons.YesNo)
        If result = DialogResult.Yes Then
            AdminNET.Execute_SQL("delete from usuarios where usuario='" & Replace(mNombreUsuario, "'", "''") & "'")
            Me.DialogResult = DialogResult.OK
            Me.Close()

        Else
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Habilita la contraseña y su confirmacion; Guardar la actualiza.
    ''' </summary>
    Private Sub btnCambiarPass_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCambiarPass.ItemClick
        txtPass.Enabled = True
        txtConfirmPass.Enabled = True
        txtPass.Focus()
    End Sub

    Private Sub txtPass_EditValueChanged(sender As Object, e As EventArgs) Handles txtPass.EditValueChanged


    End Sub

    ''' <summary>
    ''' Only txtPass is unmasked; txtConfirmPass keeps its asterisks.
    ''' </summary>
    Private Sub mostrarPass_CheckedChanged(sender As Object, e As EventArgs) Handles mostrarPass.CheckedChanged
        If mostrarPass.Checked Then
            txtPass.Properties.PasswordChar = ""
        Else
            txtPass.Properties.PasswordChar = "*"
        End If
    End Sub

    ''' <summary>
    ''' This button does the same as BarButtonItem2: it closes the form as Cancel without saving.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub
End Class
