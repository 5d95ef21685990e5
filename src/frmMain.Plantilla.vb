' Manages the employee roster and work schedules from the main ribbon form. Excel sheets named
' Hoja1 are read through OLE DB into a DataTable and passed to import dialogs; after a confirmed
' employee import the Plantilla table is reloaded and GridControl1 redrawn. Edits to the CURP,
' RFC, NSS and e-mail cells of GridView1 are written straight to Empleados by IdEmpleado. CURP and
' RFC are stored as prefix and suffix pieces, and their date part is rebuilt from FechaNacimiento
' when the roster is read. New schedule rows are checked as a group before any insert, and
' clicking a period either sends the user to schedule administration or opens the attendance list.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO

Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.Gallery
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.Data.Helpers
Imports DevExpress.LookAndFeel

Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Doubles each single quote so the text can be placed inside a quoted SQL literal: it's
    ''' becomes it''s. Callers still add the surrounding quotes themselves.
    ''' </summary>
    Private Shared Function TextoSQL(ByVal Valor As String) As String
        Return Replace(Valor, "'", "''")
    End Function

    Private Shared Function SelectIntUsuario(ByVal Query As String) As Integer
        Using cn As New SqlConnection(AdminNET.Conexion)
            Using cmd As New SqlCommand(Query, cn)
                cmd.Parameters.AddWithValue("@Usuario", CStr(UsuarioActivo) & "")
                cn.Open()
                Dim Resultado As Object = cmd.ExecuteScalar()
                ' ExecuteScalar returns Nothing when no row comes back and DBNull when the first
                ' column is NULL; both become 0, so a caller can't tell "no match" from a real
                ' zero count.
                If Resultado Is Nothing OrElse IsDBNull(Resultado) Then Return 0
                Return CInt(Resultado)
            End Using
        End Using
    End Function

    Private Sub ProcesaExcel(ByVal File As String)
        ' Uses the ACE provider. Fill opens and closes the closed connection itself and reads
        ' every row of sheet Hoja1; a workbook without that sheet makes Fill throw before any
        ' dialog appears.
        Dim cnExcel As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Extended Properties = 'Excel 8.0;';Data Source=" & File & ";")

        Dim da As New OleDbDataAdapter("SELECT * FROM [Hoja1$]", cnExcel)
        Dim dt As New DataTable("Data")
        da.Fill(dt)
        ' Closes the ribbon's application-button content before the modal import dialog is shown
        ' over the form.
        Me.RibbonControl.HideApplicationButtonContentControl()
        Dim FrmEmp As New frmImportarEmpleados()
        FrmEmp.Table = dt
        FrmEmp.ShowDialog()
        If FrmEmp.DialogResult = DialogResult.OK Then
            ' Clearing before Fill drops rows the import removed; Fill alone only adds or replaces
            ' rows by key and would keep rows that are no longer in the database.
            Me.AdminNETDataSet.Plantilla.Clear()
            Me.PlantillaTableAdapter1.Fill(Me.AdminNETDataSet.Plantilla)

            Me.GridControl1.RefreshDataSource()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Replaces XtraOpenFileDialog1 with a new dialog, so the InitialDirectory, Title and
    ''' Multiselect set by other handlers don't carry over; the chosen file then goes through
    ''' ProcesaExcel.
    ''' </summary>
    Private Sub RecentPinItem1_ItemClick(sender As Object, e As RecentItemEventArgs)
        XtraOpenFileDialog1 = New XtraOpenFileDialog With {
            .AddExtension = True,
            .AllowDragDrop = True
        }
        If XtraOpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ProcesaExcel(XtraOpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub GridControl4_Click(sender As Object, e As EventArgs) Handles GridControl4.Click

    End Sub

    ''' <summary>
    ''' The period id, status and dates come from the focused row, not from e.RowHandle, and CInt or
    ''' CDate throws if any of those cells is DBNull.
    ''' </summary>
    Private Sub GridView2_RowClick(sender As Object, e As RowClickEventArgs) Handles GridView2.RowClick
        Me.RibbonControl.HideApplicationButtonContentControl()
        Dim IdPeriodo As Integer = CInt(Me.GridView2.GetRowCellValue(Me.GridView2.FocusedRowHandle, "IdPeriodo"))
        Dim Estatus As Integer = CInt(Me.GridView2.GetRowCellValue(Me.GridView2.FocusedRowHandle, "Estatus"))
        Dim dinicial As Date = CDate(Me.GridView2.GetRowCellValue(Me.GridView2.FocusedRowHandle, "FechaInicial"))
        Dim dfina As Date = CDate(Me.GridView2.GetRowCellValue(Me.GridView2.FocusedRowHandle, "FechaFinal"))

        Dim IdEmp As Integer = SelectIntUsuario("SELECT IdEmpleado FROM Usuarios WHERE Usuario = @Usuario")

        ' The LEFT OUTER joins keep every employee row, so the count depends only on the NOT IN
        ' test and the match on the current user's IdEmpleado.
        Dim query As String = "SELECT COUNT(e.idempleado)
                            FROM    Empleados AS e LEFT OUTER JOIN
                         Departamentos AS d ON e.iddepartamento = d.IdDepartamento LEFT OUTER JOIN
                         Puestos AS p ON e.idpuesto = p.idpuesto where e.idempleado not in (select idempleado from HorariosAsignacion) 
                        and e.idempleado = (SELECT IdEmpleado FROM Usuarios WHERE Usuario = @Usuario)"

        Dim cont As Integer = SelectIntUsuario(query)

        ' A positive count means the user's own employee record has no HorariosAsignacion row; the
        ' attendance list is not opened in that case, and the period must be clicked again after
        ' schedules are assigned.
        If cont > 0 Then
            MessageBox.Show("Tiene empleados sin horario asignado, por favor asigne primero sus horarios.")
            Console.WriteLine(UsuarioActivo)

            Dim frmAdm As New frmAdministracionHorarios()
            frmAdm.ShowDialog()

        Else
            Dim frm2 As New frmListaAsistencia
            frm2.IdPeriodo = IdPeriodo
            frm2.FechaFinal = dfina
            frm2.FechaInicial = dinicial
            frm2.Estatus = Estatus
            ' Show, not ShowDialog, so this handler returns at once and several period lists can
            ' be open side by side.
            frm2.Show()
        End If

    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem20.ItemClick

    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As ItemClickEventArgs)

    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem22.ItemClick

    End Sub

    ''' <summary>
    ''' Runs after the grid already holds the new value. Each branch saves to Empleados by
    ''' IdEmpleado, and every early Exit Sub leaves the typed text in the grid without saving it.
    ''' Nothing is ignored, but DBNull passes this test and ToString turns it into an empty string,
    ''' which then fails the length checks.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Value Is Nothing Then
            Exit Sub
        End If
        Dim Valor As String = e.Value.ToString
        ' CInt throws if the row's IdEmpleado is DBNull.
        Dim IdEmpleado As Integer = CInt(Me.GridView1.GetRowCellValue(e.RowHandle, "IdEmpleado"))
        ' The branch is chosen by the changed column's field name (the CURP case also rewrites the RFC cell).
        Select Case e.Column.FieldName
            Case "CURP"
                Dim dCURP As New clsFunciones.CURP_DocumentoProbatorio
                ' Only the length is tested here; whether the content can be decomposed is decided
                ' by CURP_Desarmar below.
                If Len(Valor) <> 18 Then
                    XtraMessageBox.Show("El CURP no cumple con la longitud requerida", "Error", MessageBoxButtons.OK)
                    Exit Sub
                Else
                    ' The CURP is stored split. Characters 1-4 go to curpi and characters
                    ' 11-18 to curpf, and the date part is rebuilt from FechaNacimiento when
                    ' reading. The duplicate check compares only those two pieces, so CURPs
                    ' differing only in the date count as the same. The edited employee's own
                    ' row is left out of the count.
                    Dim Total As Integer = AdminNET.Select_Int("select count(*) from empleados where curpi='" & TextoSQL(Mid(Valor, 1, 4)) & "' and curpf='" & TextoSQL(Mid(Valor, 11, 8)) & "' and idempleado<>" & IdEmpleado)
                    If Total > 0 Then
                        XtraMessageBox.Show("El CURP indicado ya se encuentra registrado", "Error", MessageBoxButtons.OK)
                        Exit Sub
                    End If
                End If


                Dim objFunciones As New clsFunciones
                ' CURP_Desarmar fills dCURP, and its True result is the only path that writes
                ' anything for a CURP edit.
                Dim Resp As Boolean = objFunciones.CURP_Desarmar(Valor, dCURP)
                If Resp = True Then
                    ' Names, sex, state, birthplace and birth date are overwritten with the values
                    ' decoded from the CURP, with names in proper case and sex reduced to its
                    ' first upper-case letter, and the split CURP pieces are stored alongside
                    ' them.
                    AdminNET.Execute_SQL("update empleados set nombre='" & TextoSQL(StrConv(dCURP.Nombre, VbStrConv.ProperCase)) & "',ApellidoPaterno='" & TextoSQL(StrConv(dCURP.Paterno, VbStrConv.ProperCase)) & "',ApellidoMaterno='" & TextoSQL(StrConv(dCURP.Materno, VbStrConv.ProperCase)) & "',Sexo='" & TextoSQL(Mid(UCase(dCURP.Sexo), 1, 1)) & "',EntidadFederativa='" & dCURP.ClaveEstado & "',LugarNacimiento='" & TextoSQL(dCURP.Municipio) & "',FechaNacimiento='" & dCURP.FechaNacimiento.ToString("yyyy-dd-MM HH:mm") & "',curpi='" & TextoSQL(Mid(Valor, 1, 4)) & "',curpf='" & TextoSQL(Mid(Valor, 11, 8)) & "' where idempleado=" & IdEmpleado)
                    Dim RFC As String = Me.GridView1.GetRowCellValue(e.RowHandle, "RFC").ToString
                    ' An RFC of 13 characters carries the same six birth-date digits as the CURP
                    ' at positions 5 to 10. For example, RFC ABCD900101XY1 with a CURP holding
                    ' 850615 there becomes ABCD850615XY1. Setting the cell raises this handler
                    ' again for the RFC column, and that run saves the corrected RFC.
                    If RFC.Length = 13 Then
                        If Mid(RFC, 5, 6) <> Mid(Valor, 5, 6) Then Me.GridView1.SetRowCellValue(e.RowHandle, "RFC", Mid(RFC, 1, 4) & Mid(Valor, 5, 6) & Mid(RFC, 11, 3))
                    End If
                    Me.lblStatus.Caption = "Datos generales actualizados"
                Else
                    XtraMessageBox.Show("El CURP indicado no es válido", "Error", MessageBoxButtons.OK)
                End If

            Case "RFC"
                ' Any length other than 13 is rejected before the database is touched.
                If Len(Valor) <> 13 Then
                    XtraMessageBox.Show("El RFC no cumple con la longitud requerida", "Error", MessageBoxButtons.OK)
                    Exit Sub
                Else
                    ' The RFC column stores only the four-letter prefix, so the duplicate test
                    ' compares prefix and homoclave and ignores the date digits; the edited
                    ' employee is left out of the count.
                    Dim Total As Integer = AdminNET.Select_Int("select count(*) from empleados where RFC='" & TextoSQL(Mid(Valor, 1, 4)) & "' and homoclave='" & TextoSQL(Mid(Valor, 11, 3)) & "' and idempleado<>" & IdEmpleado)
                    If Total > 0 Then
                        XtraMessageBox.Show("El RFC indicado ya se encuentra registrado", "Error", MessageBoxButtons.OK)
                        Exit Sub
                    End If
                End If
                Dim CURP As String = Me.GridView1.GetRowCellValue(e.RowHandle, "CURP").ToString
                ' When the row has an 18-character CURP, its date digits take precedence, and a
                ' mismatch either rewrites the RFC or stops without saving.
                If CURP.Length = 18 Then
                    If Mid(CURP, 5, 6) <> Mid(Valor, 5, 6) Then
                        Dim resp As DialogResult = XtraMessageBox.Show("La fecha del RFC no corresponde a la fecha de nacimiento, ¿Ajustar automáticamente?", "Aviso", MessageBoxButtons.YesNo)
                        If resp = DialogResult.Yes Then
                            ' Setting the cell raises this handler again with the corrected RFC.
                            ' The current run then continues to the update below, which writes the
                            ' same prefix and homoclave, because the correction changes only the
                            ' date digits.
                            Me.GridView1.SetRowCellValue(e.RowHandle, "RFC", Mid(Valor, 1, 4) & Mid(CURP, 5, 6) & Mid(Valor, 11, 3))
                        Else
                            Me.lblStatus.Caption = "Corrija el RFC para que pueda ser actualizado"
                            Exit Sub
                        End If
                    End If
                    ' Only prefix and homoclave are saved; the date digits are not stored, because
                    ' reading rebuilds them from FechaNacimiento.
                    AdminNET.Execute_SQL("update empleados set RFC='" & TextoSQL(Mid(Valor, 1, 4)) & "',Homoclave='" & TextoSQL(Mid(Valor, 11, 3)) & "' where idempleado=" & IdEmpleado)
                    Me.lblStatus.Caption = "RFC actualizado"
                Else
                    ' Without a usable CURP, the RFC date is compared with the stored birth date
                    ' as yyMMdd, so 1985-06-15 gives 850615. CDate throws if fechanacimiento is
                    ' DBNull.
                    Dim fecnac As Date = CDate(Me.GridView1.GetRowCellValue(e.RowHandle, "fechanacimiento"))
                    If fecnac.ToString("yyMMdd") <> Mid(Valor, 5, 6) Then
                        Dim Resp As DialogResult = XtraMessageBox.Show("La fecha de RFC no corresponde a la fecha de nacimiento, por lo cual esta sera actualizada, ¿Continuar?", "Aviso", MessageBoxButtons.YesNo)
                        If Resp = DialogResult.Yes Then
                            ' Yes makes the RFC date the new birth date. ParseExact maps the
                            ' two-digit year through the current culture calendar's two-digit-year
                            ' rule, so 85 becomes 1985, and digits that are not a valid date throw
                            ' FormatException.
                            AdminNET.Execute_SQL("update empleados set FechaNacimiento='" & Date.ParseExact(Mid(Valor, 5, 6), "yyMMdd", Nothing).ToString("yyyy-dd-MM HH:mm") & "',RFC='" & TextoSQL(Mid(Valor, 1, 4)) & "',Homoclave='" & TextoSQL(Mid(Valor, 11, 3)) & "' where idempleado=" & IdEmpleado)
                            Me.lblStatus.Caption = "RFC y fecha de nacimiento actualizados"
                        Else
                            ' No keeps the old birth date and saves the RFC pieces anyway, so the
                            ' typed date digits are lost and reading shows the old date again.
                            AdminNET.Execute_SQL("update empleados set RFC='" & TextoSQL(Mid(Valor, 1, 4)) & "',Homoclave='" & TextoSQL(Mid(Valor, 11, 3)) & "' where idempleado=" & IdEmpleado)
                            Me.lblStatus.Caption = "RFC actualizado"
                        End If
                    Else
                        AdminNET.Execute_SQL("update empleados set RFC='" & TextoSQL(Mid(Valor, 1, 4)) & "',Homoclave='" & TextoSQL(Mid(Valor, 11, 3)) & "' where idempleado=" & IdEmpleado)
                        Me.lblStatus.Caption = "RFC actualizado"
                    End If
                End If
            Case "NSS"
                ' The NSS is saved as typed, with no length or format check.
                AdminNET.Execute_SQL("update empleados set numerosegurosocial='" & TextoSQL(Valor) & "' where idempleado=" & IdEmpleado)
                Me.lblStatus.Caption = "Número de seguridad social actualizado"
            Case "CorreoElectronico"
                ' The only e-mail check is the presence of an @ character.
                If Valor.Contains("@") = False Then
                    XtraMessageBox.Show("El correo electrónico no es válido", "Aviso", MessageBoxButtons.OK)
                    Exit Sub
                Else
                    AdminNET.Execute_SQL("update empleados set correoelectronico='" & TextoSQL(Valor) & "' where idempleado=" & IdEmpleado)
                    Me.lblStatus.Caption = "Correo electrónico actualizado"
                End If

            ' Edits to any other column are left in the grid and not written by this handler.
            Case Else
        End Select
    End Sub

    Private Sub btnEditar_ItemClick(sender As Object, e As ItemClickEventArgs)

    End Sub

    Private Sub RecentPinItem2_ItemClick(sender As Object, e As RecentItemEventArgs)
        ' The timestamp parts are not zero-padded, so a copy made at 9:05:07 ends in _9_5_7. A
        ' second copy within the same second makes CopyFile throw because the destination already
        ' exists.
        Dim Origen As String = Application.StartupPath() & "\Reportes\LayoutEmpleados.xls"
        Dim Destino As String = Application.StartupPath() & "\Descargas\LayoutEmpleados" & Now.Year & "_" & Now.Month & "_" & (Now.Day) & "_" & (Now.Hour) & "_" & (Now.Minute) & "_" & (Now.Second) & ".xls"
        If Directory.Exists(Application.StartupPath() & "\Descargas") = False Then Directory.CreateDirectory(Application.StartupPath() & "\Descargas")
        My.Computer.FileSystem.CopyFile(Origen, Destino)
        ' Opens the Descargas folder in the shell, with the file name and the folder both taken
        ' from the startup path.
        Process.Start(Application.StartupPath() & "\Descargas")

    End Sub

    Private Sub RecentButtonItem2_ItemClick_1(sender As Object, e As RecentItemEventArgs)

    End Sub

    Private Sub RecentPinItem2_ItemClick_1(sender As Object, e As RecentItemEventArgs)

    End Sub

    Private Sub RecentButtonItem3_ItemClick(sender As Object, e As RecentItemEventArgs)

    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Calls clsEmpleados.ObtenerRegistros first, then clears and refills Plantilla so the grid
    ''' shows the table as it stands after that call.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Functions.ShowWaiter()
        Me.RibbonControl.HideApplicationButtonContentControl()
        Dim mEmpleado As New clsEmpleados(0)
        Call mEmpleado.ObtenerRegistros()
        Me.lblStatus.Caption = "Registros obtenidos correctamente"
        Me.AdminNETDataSet.Plantilla.Clear()
        PlantillaTableAdapter1.Fill(Me.AdminNETDataSet.Plantilla)
        Me.GridControl1.RefreshDataSource()
        Functions.CloseWaitrer()
    End Sub

    Private Sub btnDescargaLayoutEmpleados_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDescargaLayoutEmpleados.ItemClick
        Me.RibbonControl.HideApplicationButtonContentControl()
        Dim Origen As String = Application.StartupPath() & "\Reportes\LayoutEmpleados.xls"
        ' Builds the same timestamped name as RecentPinItem2_ItemClick, with the same same-second
        ' collision on CopyFile.
        Dim Destino As String = Application.StartupPath() & "\Descargas\LayoutEmpleados" & Now.Year & "_" & Now.Month & "_" & (Now.Day) & "_" & (Now.Hour) & "_" & (Now.Minute) & "_" & (Now.Second) & ".xls"
        If Directory.Exists(Application.StartupPath() & "\Descargas") = False Then Directory.CreateDirectory(Application.StartupPath() & "\Descargas")
        My.Computer.FileSystem.CopyFile(Origen, Destino)
        Process.Start(Application.StartupPath() & "\Descargas")
    End Sub

    Private Sub btnCargaEmpleados_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCargaEmpleados.ItemClick
        Me.RibbonControl.HideApplicationButtonContentControl()
        ' Configures the existing dialog in place rather than replacing it, starting in Descargas
        ' where the downloaded layouts are placed.
        XtraOpenFileDialog1.AddExtension = True
        XtraOpenFileDialog1.AllowDragDrop = True
        XtraOpenFileDialog1.InitialDirectory = Application.StartupPath & "\Descargas"
        XtraOpenFileDialog1.Multiselect = False
        XtraOpenFileDialog1.Title = "Seleccionar archivo..."
        If XtraOpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ProcesaExcel(XtraOpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub btnCargaHorarios_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCargaHorarios.ItemClick
        Me.RibbonControl.HideApplicationButtonContentControl()
        XtraOpenFileDialog1 = New XtraOpenFileDialog With {
            .AddExtension = True,
            .AllowDragDrop = True,
            .InitialDirectory = Application.StartupPath & "\Descargas",
            .Multiselect = False,
            .Title = "Seleccionar archivo..."
        }

        If XtraOpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Functions.ShowWaiter()

            ' Uses the Jet 4.0 provider, unlike the ACE provider in ProcesaExcel. Jet reads only
            ' the older .xls format and loads only in a 32-bit process.
            Dim cnExcel As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Extended Properties = 'Excel 8.0;';Data Source=" & XtraOpenFileDialog1.FileName & ";")

            Dim da As New OleDbDataAdapter("SELECT * FROM [Hoja1$]", cnExcel)
            Dim dt As New DataTable("Data")
            da.Fill(dt)

            Me.RibbonControl.HideApplicationButtonContentControl()
            Dim FrmHor As New frmImportarHorarios()
            FrmHor.Table = dt
            FrmHor.ShowDialog()
            ' frmImportarHorarios does the actual import; an OK result only updates the status
            ' caption here.
            If FrmHor.DialogResult = System.Windows.Forms.DialogResult.OK Then
                Me.lblStatus.Caption = "Horarios asignados correctamente"
            End If
        End If
    End Sub

    Private Sub BarButtonItem23_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        ' Resets the form-level dHoraFinal and dHoraInicial before the new schedules are saved.
        dHoraFinal = Nothing
        dHoraInicial = Nothing
        Dim Codigo As String
        Dim Descripcion As String
        Dim TipoHorario As Integer
        Dim HoraInicial As Date
        Dim HoraFinal As Date

        ' First pass checks every new row (Editado is NULL) for a schedule code, type,
        ' description and times before any insert. An incomplete grid therefore inserts nothing.
        For i = 0 To Me.viewHorarios.RowCount - 1
            If IsDBNull(Me.viewHorarios.GetRowCellValue(i, "Editado")) Then
                ' Or evaluates all five reads, which gives the same result as OrElse here. Only
                ' DBNull counts as missing, so an empty string passes the check.
                If IsDBNull(Me.viewHorarios.GetRowCellValue(i, "CodigoHorario")) Or IsDBNull(Me.viewHorarios.GetRowCellValue(i, "TipoHorario")) Or IsDBNull(Me.viewHorarios.GetRowCellValue(i, "Descripcion")) Or IsDBNull(Me.viewHorarios.GetRowCellValue(i, "HoraInicial")) Or IsDBNull(Me.viewHorarios.GetRowCellValue(i, "HoraFinal")) Then
                    XtraMessageBox.Show("Debes completar los datos solicitados", "Alto", MessageBoxButtons.OK)
                    Exit Sub
                End If
            End If
        Next

        Codigo = ""
        Descripcion = ""
        TipoHorario = 0
        HoraInicial = Nothing
        HoraFinal = Nothing

        ' Rows whose Editado is not DBNull are treated as already saved and are skipped.
        For i = 0 To Me.viewHorarios.RowCount - 1
            If IsDBNull(Me.viewHorarios.GetRowCellValue(i, "Editado")) Then

                Codigo = CStr(Me.viewHorarios.GetRowCellValue(i, "CodigoHorario"))
                Descripcion = CStr(Me.viewHorarios.GetRowCellValue(i, "Descripcion"))
                ' "Labores" maps to type 1. Any other text maps to 2.
                TipoHorario = IIf(CStr(Me.viewHorarios.GetRowCellValue(i, "TipoHorario")) = "Labores", 1, 2)
                HoraInicial = CDate(Me.viewHorarios.GetRowCellValue(i, "HoraInicial"))
                HoraFinal = CDate(Me.viewHorarios.GetRowCellValue(i, "HoraFinal"))
                ' Times are written as HH:mm text, so the date and the seconds are dropped:
                ' 07:30:45 is stored as 07:30. Code and description go through TextoSQL.
                AdminNET.Insert_SQL("INSERT INTO HorariosListado (CodigoHorario,Descripcion,TipoHorario,HoraInicial,HoraFinal) values ('" & TextoSQL(Codigo) & "','" & TextoSQL(Descripcion) & "'," & TipoHorario & ",'" & HoraInicial.ToString("HH:mm") & "','" & HoraFinal.ToString("HH:mm") & "')")
            End If
            Codigo = CStr(Me.viewHorarios.GetRowCellValue(i, "CodigoHorario"))
            Console.WriteLine("Codigo: " & Codigo)
        Next
        ' After saving, the save and discard buttons are disabled, vListaHorarios is refilled and
        ' the view is redrawn.
        Me.BarButtonItem23.Enabled = False
        Me.btnGuardarHorario.Enabled = False
        Me.btnDescartarHorario.Enabled = False
        Me.VListaHorariosTableAdapter1.Fill(Me.AdminNETDataSet.vListaHorarios)
        Me.viewHorarios.RefreshData()
    End Sub

    Private Sub viewHorarios_CalcRowHeight(sender As Object, e As RowHeightEventArgs) Handles viewHorarios.CalcRowHeight

    End Sub

    Private Sub viewHorarios_ShowingEditor(sender As Object, e As CancelEventArgs) Handles viewHorarios.ShowingEditor
        ' A positive IdHorario marks a stored schedule, so its cells can't be edited; rows with an
        ' id of 0 or below stay editable, and a DBNull id makes CInt throw.
        If CInt(Me.viewHorarios.GetRowCellValue(Me.viewHorarios.FocusedRowHandle, "IdHorario")) > 0 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub btnLayoutHorariosEmpleados_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnLayoutHorariosEmpleados.ItemClick
        Me.RibbonControl.HideApplicationButtonContentControl()
        Dim Origen As String = Application.StartupPath() & "\Reportes\LayoutHorariosEmpleados.xls"
        Dim Destino As String = Application.StartupPath() & "\Descargas\LayoutHorariosEmpleados" & Now.Year & "_" & Now.Month & "_" & (Now.Day) & "_" & (Now.Hour) & "_" & (Now.Minute) & "_" & (Now.Second) & ".xls"
        If Directory.Exists(Application.StartupPath() & "\Descargas") = False Then Directory.CreateDirectory(Application.StartupPath() & "\Descargas")
        My.Computer.FileSystem.CopyFile(Origen, Destino)
        Process.Start(Application.StartupPath() & "\Descargas")
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Functions.ShowWaiter()
        ' Profiles 2 and 4 load a filtered roster through their own query; every other profile
        ' loads the whole table through PlantillaTableAdapter1.
        If IdPerfiles = 2 Or IdPerfiles = 4 Then
            Dim cnAdmin As New SqlConnection(AdminNET.Conexion)

            ' Only employees whose estadoempleado is not 'B' are loaded, from departments whose
            ' employee or zone manager is the current user's employee. CURP and RFC are rebuilt as
            ' prefix, characters 3 to 8 of the style-112 date and suffix: a birth date of
            ' 1985-06-15 gives 19850615, then 850615, so ABCD and HDFRRR09 give
            ' ABCD850615HDFRRR09. Any sex other than M is shown as Femenino.
            Dim da As New SqlDataAdapter("SELECT        0 AS Seleccionado, e.idempleado, d.Descripcion AS Departamento, p.descripcion AS Puesto, e.codigoempleado AS Clave, e.nombre, e.apellidopaterno, e.apellidomaterno, e.fechanacimiento, e.lugarnacimiento, 
            dbo.fn_EdoCivil(e.estadocivil) As EstadoCivil, Case When sexo = 'M' THEN 'Masculino' ELSE 'Femenino' END AS Sexo, e.curpi + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.curpf AS CURP, 
            e.numerosegurosocial AS NSS, e.rfc + SUBSTRING(Convert(varchar, e.fechanacimiento, 112), 3, 6) + e.homoclave As RFC, e.cuentapagoelectronico As CuentaPago, e.estadoempleado, e.fechaalta, e.CorreoElectronico,
            e.ClaveEmpresa, e.sUserID AS ClaveReloj
            From Empleados As e LEFT OUTER Join
            Departamentos As d On e.iddepartamento = d.IdDepartamento LEFT OUTER Join
            Puestos As p On e.idpuesto = p.idpuesto Where estadoempleado <>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u on X.idempleado=u.idempleado where usuario=@Usuario)
                                 Or Departamentos.IdGerenteZona In (Select X.idempleado From Empleados X inner Join usuarios u on X.idempleado=u.idempleado Where usuario =@Usuario))", cnAdmin)
            ' A single parameter supplies both @Usuario occurrences in the query.
            da.SelectCommand.Parameters.AddWithValue("@Usuario", CStr(UsuarioActivo) & "")
            Me.AdminNETDataSet.Plantilla.Clear()
            da.Fill(Me.AdminNETDataSet.Plantilla)
        Else
            Me.PlantillaTableAdapter1.Fill(Me.AdminNETDataSet.Plantilla)
        End If
        ' vHorariosAsignados is reloaded in both branches.
        Me.VHorariosAsignadosTableAdapter1.Fill(Me.AdminNETDataSet.vHorariosAsignados)
        Functions.CloseWaitrer()

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' The export title uses the same unpadded timestamp pattern as the layout copies.
        Dim Titulo As String = "PlantillaActiva" & Now.Year & "_" & Now.Month & "_" & (Now.Day) & "_" & (Now.Hour) & "_" & (Now.Minute) & "_" & (Now.Second)
        Functions.DescargarExcel(GridControl1, "Plantilla", "Plantilla de personal", "Pelletia del Bajío", Titulo)
    End Sub
End Class
