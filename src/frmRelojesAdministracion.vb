' Administers time clocks and their user records through toolbar buttons, each running one
' independent operation against the database. On load, the clock list is read into the
' RelojesChecadores table of AdminNETDataSet. It is read again after the frmRelojChecador editor
' closes with OK, whether that editor was opened for a new clock or by double-clicking a row. The
' cleanup and deletion buttons first count rows with AdminNET.Select_Int to decide whether to go
' on and what to ask, then call a stored procedure over a new connection from AdminNET.Conexion
' and report the outcome. The registration button calls its procedure directly.
Imports DevExpress.XtraEditors

Public Class frmRelojesAdministracion
    Private Sub frmRelojesAdministracion_Closed(sender As Object, e As EventArgs) Handles Me.Closed

    End Sub

    Private Sub frmRelojesAdministracion_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub frmRelojesAdministracion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.RelojesChecadoresTableAdapter.Fill(Me.AdminNETDataSet.RelojesChecadores)

    End Sub

    ''' <summary>
    ''' Opens the clock editor with IdReloj 0 for a new clock; only an OK result triggers a reload,
    ''' so cancelling leaves the list as it was.
    ''' </summary>
    Private Sub btnNuevoReloj_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNuevoReloj.ItemClick
        Dim reloj As New frmRelojChecador
        reloj.IdReloj = 0
        If reloj.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Clearing before Fill makes the table mirror the database, since Fill only adds or
            ' updates rows by key and would otherwise keep rows that no longer exist.
            AdminNETDataSet.RelojesChecadores.Clear()
            Me.RelojesChecadoresTableAdapter.Fill(Me.AdminNETDataSet.RelojesChecadores)
        End If
    End Sub

    ''' <summary>
    ''' The counts only feed the confirmation text; sp_PreparaDepuracion takes no parameters, so it
    ''' selects its own rows on the server.
    ''' </summary>
    Private Sub btnDepurar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDepurar.ItemClick


        ' Counts employees with status 'B' whose suserid is null or positive.
        Dim usuarios As Integer = AdminNET.Select_Int("select count(*) from empleados where estadoempleado='B' and (suserid is null or suserid>0)")
        ' Counts fingerprint user ids below 99999 that match no employee's positive sUserId.
        Dim huellaNoRelacionada = AdminNET.Select_Int("select count(*) from UsuariosHuellas where userid not in (select sUserId FROM Empleados WHERE sUserID is not null and sUserID>0) AND USERID<99999")
        Dim total As Integer = huellaNoRelacionada + usuarios
        ' Example: 3 employees and 2 unmatched ids give a total of 5, so the prompt lists both
        ' numbers. With 0 and 0 the user is told there is nothing to clean and no procedure runs.
        If total > 0 Then
            Dim resp As Windows.Forms.DialogResult = XtraMessageBox.Show("Se eliminaran de los relojes:" & System.Environment.NewLine & System.Environment.NewLine & usuarios & " usuarios de empleados con baja" & System.Environment.NewLine & huellaNoRelacionada & " usuarios no relacionados a ningún empleado" & System.Environment.NewLine & "¿Continuar", "Confirmacion", MessageBoxButtons.YesNo)
            If resp = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        Else
            XtraMessageBox.Show("No se encontraron registros para realizar la depuración", "Aviso", MessageBoxButtons.OK)
            Exit Sub
        End If

        Using cnx As New SqlClient.SqlConnection(AdminNET.Conexion)
            cnx.Open()
            Using cmd As New SqlClient.SqlCommand("sp_PreparaDepuracion", cnx)
                cmd.CommandType = CommandType.StoredProcedure
                ' A timeout of 0 lets the procedure run without a time limit, as with every
                ' procedure call in this form.
                cmd.CommandTimeout = 0
                cmd.ExecuteNonQuery()
            End Using
        End Using
        XtraMessageBox.Show("Los registros de usuarios han sido depurados correctamente", "Aviso", MessageBoxButtons.OK)

    End Sub

    Private Sub btnPruebaConexion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub btnReiniciar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub btnUsuarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUsuarios.ItemClick
        Dim usu As New frmUsuariosRelojes
        usu.ShowDialog()
    End Sub

    ''' <summary>
    ''' Removes users from the clocks while telling the procedure to keep stored fingerprints; it
    ''' matches the total deletion except for the flag value and the messages.
    ''' </summary>
    Private Sub btnBorrarUsuarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBorrarUsuarios.ItemClick
        ' An empty UsuariosRelojRegistro table stops the operation before any confirmation is
        ' asked.
        Dim usuarios As Integer = AdminNET.Select_Int("select count(*) from UsuariosRelojRegistro")
        If usuarios = 0 Then
            XtraMessageBox.Show("No existen usuarios para borrar en los relojes", "Aviso", MessageBoxButtons.OK)
            Exit Sub
        End If
        Dim resp As Windows.Forms.DialogResult = XtraMessageBox.Show("Se borraran todos los usuarios de los relojes checadores. Se conservaran las huellas de los usuarios en la base de datos, y el usuario administrador", "¿Continuar?", MessageBoxButtons.YesNo)
        If resp = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Using cnx As New SqlClient.SqlConnection(AdminNET.Conexion)
            cnx.Open()
            Using cmd As New SqlClient.SqlCommand("sp_BorrarUsuariosRelojes", cnx)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                ' 1 keeps fingerprints; btnBorradoTotal passes 0 to the same procedure.
                cmd.Parameters.Add("@ConservarHuellas", SqlDbType.Int).Value = 1
                cmd.ExecuteNonQuery()
            End Using
        End Using
        XtraMessageBox.Show("Los usuarios fueron borrados correctamente", "Aviso", MessageBoxButtons.OK)

    End Sub

    Private Sub btnBorradoTotal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBorradoTotal.ItemClick
        Dim usuarios As Integer = AdminNET.Select_Int("select count(*) from UsuariosRelojRegistro")
        If usuarios = 0 Then
            XtraMessageBox.Show("No existen usuarios para borrar en los relojes", "Aviso", MessageBoxButtons.OK)
            Exit Sub
        End If
        Dim resp As Windows.Forms.DialogResult = XtraMessageBox.Show("Se realizara un borrado total de los usuarios en los relojes checadores asi como la información de usuarios en la base de datos", "¿Continuar?", MessageBoxButtons.YesNo)
        If resp = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Using cnx As New SqlClient.SqlConnection(AdminNET.Conexion)
            cnx.Open()
            Using cmd As New SqlClient.SqlCommand("sp_BorrarUsuariosRelojes", cnx)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0

                cmd.Parameters.Add("@ConservarHuellas", SqlDbType.Int).Value = 0
                cmd.ExecuteNonQuery()
            End Using
        End Using
        XtraMessageBox.Show("El borrado total fue relizado correctamente", "Aviso", MessageBoxButtons.OK)
    End Sub

    ''' <summary>
    ''' Registers users with no prior count or confirmation; the procedure's scalar result, the
    ''' first column of its first row, is shown as the number of registrations.
    ''' </summary>
    Private Sub btnRegistrarUsuarios_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRegistrarUsuarios.ItemClick
        Using cnx As New SqlClient.SqlConnection(AdminNET.Conexion)
            cnx.Open()
            Using cmd As New SqlClient.SqlCommand("sp_RegistraUsuarios", cnx)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandTimeout = 0
                Dim registros As Integer = 0

                registros = cmd.ExecuteScalar()
                XtraMessageBox.Show("Se realizaron " & registros & " registros", "Aviso", MessageBoxButtons.OK)
            End Using
        End Using

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick

    End Sub

    ''' <summary>
    ''' Opens the editor for the focused row's clock, identified by its IdReloj column, and reloads
    ''' the list only when the editor returns OK.
    ''' </summary>
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Dim IdReloj As Integer
        IdReloj = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IdReloj")


        Dim reloj As New frmRelojChecador
        reloj.IdReloj = IdReloj

        reloj.ShowDialog()
        If reloj.DialogResult = Windows.Forms.DialogResult.OK Then
            AdminNETDataSet.RelojesChecadores.Clear()
            Me.RelojesChecadoresTableAdapter.Fill(Me.AdminNETDataSet.RelojesChecadores)
        End If
    End Sub

    ''' <summary>
    ''' Disposes the object held in CatalogoRelojes and sets the variable to Nothing when this form
    ''' closes, so later code testing that variable finds it empty.
    ''' </summary>
    Private Sub frmRelojesAdministracion_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        CatalogoRelojes.Dispose()
        CatalogoRelojes = Nothing
    End Sub
End Class
