' Imports the employees listed in a banded grid one row at a time, and turns the import button on
' or off based on per-row validation. Editing a cell runs ValidaFila on the focused row and then
' counts the rows whose Importar cell is still 0. Only when that count is zero is Importar enabled
' and Validar disabled. Importing copies each row into an EmpleadoDefinicion, passes it through
' the shared Empleados object, sets mImporto and closes the form. The closing handler turns
' mImporto into the dialog result. IsLoading suppresses the grid handlers.
Partial Public Class frmImportarEmpleados
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Walks row handles 0 to RowCount - 1 and imports each row in turn, with the wait indicator
    ''' shown before the loop and closed after it.
    ''' </summary>
    Private Sub btnImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportar.ItemClick
        ShowWaiter()
        ' A new instance is created for each run, and that one object is reused for every row,
        ' with its Empleado replaced before each ImportarEmpleado call.
        Empleados = New clsEmpleados(0)

        For i As Integer = 0 To AdvBandedGridView1.RowCount - 1
            Dim Empleado As New clsEmpleados.EmpleadoDefinicion

            Empleado.ApellidoMaterno = AdvBandedGridView1.GetRowCellValue(i, "ApellidoMaterno")
            Empleado.ApellidoPaterno = AdvBandedGridView1.GetRowCellValue(i, "ApellidoPaterno")
            Empleado.Nombre = AdvBandedGridView1.GetRowCellValue(i, "Nombre")
            Empleado.EntidadFederativa = AdvBandedGridView1.GetRowCellValue(i, "Entidad")
            Empleado.FechaNacimiento = AdvBandedGridView1.GetRowCellValue(i, "FechaNacimiento")
            Empleado.LugarNacimiento = AdvBandedGridView1.GetRowCellValue(i, "LugarNacimiento")
            Empleado.Sexo = AdvBandedGridView1.GetRowCellValue(i, "Sexo")

            ' Cell values are assigned straight from the grid, and some column names differ from
            ' property names, such as BaseCotizacionImss to BaseCotizacion and NumExt to
            ' NumeroExt.
            Empleado.BaseCotizacion = AdvBandedGridView1.GetRowCellValue(i, "BaseCotizacionImss")
            Empleado.BasePago = AdvBandedGridView1.GetRowCellValue(i, "BasePago")
            Empleado.Ciudad = AdvBandedGridView1.GetRowCellValue(i, "Ciudad")
            Empleado.ClabeInterbancaria = AdvBandedGridView1.GetRowCellValue(i, "ClabeInterbancaria")
            Empleado.ClaveEmpresa = AdvBandedGridView1.GetRowCellValue(i, "ClaveEmpresa")
            Empleado.CodigoEmpleado = AdvBandedGridView1.GetRowCellValue(i, "CodigoEmpleado")
            Empleado.CodigoPostal = AdvBandedGridView1.GetRowCellValue(i, "CodigoPostal")
            Empleado.CorreoElectronico = AdvBandedGridView1.GetRowCellValue(i, "CorreoElectronico")
            Empleado.CuentaPago = AdvBandedGridView1.GetRowCellValue(i, "CuentaPagoElectronico")
            Empleado.CURP = AdvBandedGridView1.GetRowCellValue(i, "CURP")
            Empleado.Departamento = AdvBandedGridView1.GetRowCellValue(i, "Departamento")
            Empleado.Calle = AdvBandedGridView1.GetRowCellValue(i, "Calle")
            Empleado.NumeroExt = AdvBandedGridView1.GetRowCellValue(i, "NumExt")
            Empleado.NumeroInt = AdvBandedGridView1.GetRowCellValue(i, "NumInt")
            Empleado.Colonia = AdvBandedGridView1.GetRowCellValue(i, "Colonia")
            Empleado.Estado = AdvBandedGridView1.GetRowCellValue(i, "Estado")
            Empleado.EstadoCivil = AdvBandedGridView1.GetRowCellValue(i, "EstadoCivil")
            Empleado.FechaAlta = AdvBandedGridView1.GetRowCellValue(i, "FechaAlta")
            Empleado.FormaPago = AdvBandedGridView1.GetRowCellValue(i, "FormaPago")
            ' RFC is filled from the column named Homoclave.
            Empleado.RFC = AdvBandedGridView1.GetRowCellValue(i, "Homoclave")
            Empleado.NombreMadre = AdvBandedGridView1.GetRowCellValue(i, "NombreMadre")
            Empleado.NombrePadre = AdvBandedGridView1.GetRowCellValue(i, "NombrePadre")
            Empleado.NumeroAfore = AdvBandedGridView1.GetRowCellValue(i, "NumeroAfore")
            Empleado.NumeroFonacot = AdvBandedGridView1.GetRowCellValue(i, "NumeroFonacot")
            Empleado.NSS = AdvBandedGridView1.GetRowCellValue(i, "NumeroSeguroSocial")
            Empleado.Puesto = AdvBandedGridView1.GetRowCellValue(i, "Puesto")
            Empleado.TipoRegimen = AdvBandedGridView1.GetRowCellValue(i, "Regimen")
            Empleado.Sueldo = AdvBandedGridView1.GetRowCellValue(i, "SueldoDiario")
            Empleado.Telefono = AdvBandedGridView1.GetRowCellValue(i, "Telefono")
            Empleado.TipoContrato = AdvBandedGridView1.GetRowCellValue(i, "TipoContrato")
            Empleado.TipoEmpleado = AdvBandedGridView1.GetRowCellValue(i, "TipoEmpleado")
            Empleado.ZonaSalario = AdvBandedGridView1.GetRowCellValue(i, "ZonaSalario")
            Empleado.BancoPago = AdvBandedGridView1.GetRowCellValue(i, "BancoPagoElectronico")
            Empleado.SucursalPago = AdvBandedGridView1.GetRowCellValue(i, "SucursalPagoElectronico")

            ' The record is set on the shared object before ImportarEmpleado is called, so that
            ' call and this assignment must stay in this order.
            Empleados.Empleado = Empleado

            Empleados.ImportarEmpleado()
            lblEmpleadoActual.Caption = "Importando registro de " & Empleado.Nombre & " " & Empleado.ApellidoPaterno
            ' Lets the label repaint and the form handle messages during the loop, so with 3 rows
            ' the caption changes three times.
            Application.DoEvents()
        Next
        CloseWaitrer()

        ' Read by the FormClosing handler to choose the dialog result.
        mImporto = True

        Me.Close()
    End Sub

    ''' <summary>
    ''' Any way of closing the form, including the window's close box, ends as Cancel unless the
    ''' import loop finished first.
    ''' </summary>
    Private Sub frmImportarEmpleados_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If mImporto Then
            Me.DialogResult = DialogResult.OK
        Else
            Me.DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Sub AdvBandedGridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles AdvBandedGridView1.CellValueChanged
        ' Skips validation while the grid is being filled.
        If IsLoading Then Exit Sub

        ' Only the focused row is revalidated, and the full rescan below runs only when ValidaFila
        ' returns True.
        If ValidaFila(AdvBandedGridView1.FocusedRowHandle) Then
            Dim Errores As Integer = 0

            For i As Integer = 0 To AdvBandedGridView1.RowCount - 1
                ' A row counts as pending when its Importar cell is 0. For example, with 5 rows
                ' and two at 0, Errores is 2, so Importar stays disabled and Validar stays
                ' enabled.
                If CInt(AdvBandedGridView1.GetRowCellValue(i, "Importar")) = 0 Then Errores += 1
            Next

            If Errores = 0 Then
                btnImportar.Enabled = True
                btnValidar.Enabled = False
            Else
                btnImportar.Enabled = False
                btnValidar.Enabled = True
            End If
        End If

    End Sub


    Private Sub AdvBandedGridView1_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AdvBandedGridView1.ShowingEditor
        If IsLoading Then Exit Sub

        ' Blocks editing on rows already marked Importar = 1, so only rows still at 0 can be
        ' corrected.
        If CInt(AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "Importar")) = 1 Then
            e.Cancel = True

        End If
    End Sub

    Private Sub btnValidar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnValidar.ItemClick
        ' Starts validation through IniciaValidacion.
        IniciaValidacion()
    End Sub

End Class
