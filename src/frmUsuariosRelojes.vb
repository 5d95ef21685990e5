''' <summary>
''' Lists users from the vUsuariosHuellas view and lets the operator delete or reset the focused
''' user on every time clock in relojeschecadores. Load and refresh refill the dataset. A grid cell
''' click enables the two action buttons, and each finished action disables them again. Both actions
''' queue one usuariosrelojeliminar row per clock with estatus 0, then delete the user's rows from
''' UsuariosHuellas, controlhuellas and controlrostros. Reset also needs a linked employee and
''' requeues that employee in UsuariosRelojRegistro for every clock.
''' </summary>
Public Class frmUsuariosRelojes 
    Private Sub frmUsuariosRelojes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VUsuariosHuellasTableAdapter.Fill(AdminNETDataSet.vUsuariosHuellas)

        ' Both buttons start disabled because no row has been chosen yet, and both handlers act on
        ' the focused row.
        btnEliminar.Enabled=false
        btnResetear.Enabled=False
    End Sub

    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        ' Clearing first means the table holds only the rows this Fill returns, so users deleted
        ' in the database also leave the grid.
        AdminNETDataSet.vUsuariosHuellas.Clear()
        VUsuariosHuellasTableAdapter.Fill(AdminNETDataSet.vUsuariosHuellas)
    End Sub

    Private Sub btnEliminar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEliminar.ItemClick
        Dim idusuario As Integer
        Dim userid As Integer
        Dim nombre As String
        Dim idempleado As Integer

        Dim resultado As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Se eliminara el usuario seleccionado de todos los relojes checadores " & Environment.NewLine & " ¿Continuar?", "Confirmación", MessageBoxButtons.YesNo)

        ' The dialog offers only Yes and No, so any answer other than No carries on.
        If resultado = DialogResult.No Then
            'Respondio que no continuar'
        Else


            ' These three values come from whichever row has focus when the button is clicked.
            idusuario = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IdUsuario")
            userid = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "UserId")
            nombre = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Nombre")
            ' This links the user to an employee through empleados.suserid, and a value above 0
            ' counts as linked below.
            idempleado = AdminNET.Select_Int("select idempleado from empleados where suserid=" & userid)

            ' The insert-select writes one row per clock, so three rows in relojeschecadores give
            ' three queued rows, all with estatus 0. Single quotes in the name are doubled, so
            ' O'Neil stays a valid SQL literal.
            AdminNET.Execute_SQL("insert into usuariosrelojeliminar (idusuario,userid,nombre,idreloj,estatus) select " & idusuario & " as idusuario," & userid & " as userid,'" & Replace(nombre, "'", "''") & "' as nombre,idreloj,0 as estatus from relojeschecadores")

            AdminNET.Execute_SQL("delete from UsuariosHuellas where idusuario=" & idusuario)

            ' The delete goes ahead even with no linked employee; only the UsuariosRelojRegistro
            ' cleanup is skipped.
            If idempleado > 0 Then
                AdminNET.Execute_SQL("delete from UsuariosRelojRegistro where idempleado=" & idempleado)
            End If

            AdminNET.Execute_SQL("delete from controlhuellas where idusuario=" & idusuario)
            AdminNET.Execute_SQL("delete from controlrostros where idusuario=" & idusuario)

            AdminNETDataSet.vUsuariosHuellas.Clear()
            VUsuariosHuellasTableAdapter.Fill(AdminNETDataSet.vUsuariosHuellas)

            ' After the refill, a new cell click is needed before another action can run.
            btnEliminar.Enabled = False
            btnResetear.Enabled = False

        End If

    End Sub

    Private Sub btnResetear_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnResetear.ItemClick
        Dim idusuario As Integer
        Dim userid As Integer
        Dim nombre As String
        Dim idempleado As Integer

        Dim resultado As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Se eliminara el usuario y se volvera a registrar en todos los relojes. Sera necesario que el empleado vuelva a registrar su huella" & Environment.NewLine & " ¿Continuar?", "Confirmación", MessageBoxButtons.YesNo)

        If resultado = DialogResult.No Then
            'Respondio que no continuar'
        Else


            idusuario = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IdUsuario")
            userid = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "UserId")
            nombre = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Nombre")

            ' When this is 0 nothing is queued or deleted, the grid is not refilled and
            ' both buttons stay enabled.
            idempleado = AdminNET.Select_Int("select idempleado from empleados where suserid=" & userid)
            If idempleado = 0 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("No se pudo realizar el registro del usuario ya que no se encuentra asignado a ningún empleado", "Aviso", MessageBoxButtons.OK)
            Else
                ' This is the same per-clock removal queue the delete button uses.
                AdminNET.Execute_SQL("insert into usuariosrelojeliminar (idusuario,userid,nombre,idreloj,estatus) select " & idusuario & " as idusuario," & userid & " as userid,'" & Replace(nombre, "'", "''") & "' as nombre,idreloj,0 as estatus from relojeschecadores")

                AdminNET.Execute_SQL("delete from UsuariosHuellas where idusuario=" & idusuario)

                AdminNET.Execute_SQL("delete from controlhuellas where idusuario=" & idusuario)
                AdminNET.Execute_SQL("delete from controlrostros where idusuario=" & idusuario)

                ' Deleting before inserting leaves the employee with exactly one estatus 0 row per
                ' clock, not new rows stacked on old ones.
                AdminNET.Execute_SQL("delete from UsuariosRelojRegistro where idempleado=" & idempleado)
                AdminNET.Execute_SQL("insert into UsuariosRelojRegistro (idempleado,idreloj,estatus) select " & idempleado & " as idempleado,idreloj,0 as estatus from relojeschecadores")

                AdminNETDataSet.vUsuariosHuellas.Clear()
                VUsuariosHuellasTableAdapter.Fill(AdminNETDataSet.vUsuariosHuellas)

                btnEliminar.Enabled = False
                btnResetear.Enabled = False
            End If

        End If

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick
        ' Any cell click enables both actions, which then use the focused row.
        btnEliminar.Enabled = True
        btnResetear.Enabled = True
    End Sub
End Class
