' Partial form code that drives the ribbon actions for an attendance list covering the range
' mdatFechaInicial to mdatFechaFinal: it recalculates, reloads and closes that period, downloads
' reports, exports the grid into a copy of an Excel template, and records permits, rest days or
' reversals for the focused employee on the day picked by mCol. Long-running work goes through
' BackgroundWorkers, and each worker's completion handler calls CloseWaitrer to close the waiter
' that ShowWaiter opened before the worker was started. The Excel export is split across three
' handlers that share strHoja, appXL, wbXl and shXL. The click handler sets the file path, DoWork
' fills the sheet, and RunWorkerCompleted saves the workbook and quits Excel. Most actions first
' check AdminNET.TienePermiso on "RH_LISTA_ASISTE" and stop with a status message when the check
' fails.
Partial Public Class frmListaAsistencia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Builds one employee's time sheet for the current date range and exports it through
    ''' crHojatiempo to the file dPath in the given format. The method returns nothing, and any
    ''' export exception propagates to the caller after the report is disposed.
    ''' </summary>
    Private Sub Actualizar(ByVal idempleado As Integer, ByVal dPath As String, ByVal format As CrystalDecisions.[Shared].ExportFormatType)
        'Prepara variables para grabar el reporte
        Dim objReporte As New crHojatiempo 'Objeto del reporte de Crystal que se Utilizará
        ' The query returns one row per attendance day. Times are cut to "HH:MM" by casting to
        ' varchar(5), and missing marks become "No marcada". HorasTrabajadas is
        ' (MinutosLaboresMarcado - MinutosComidaMarcado) / 60, so 540 and 60 give 8.0.
        ' TipoIncidente codes 0 to 3 map to text, and any other code reads as
        ' "Aviso/Observaciones". The range is inclusive and passed as yyyyMMdd literals.
        Dim odtInfoReporte As DataTable = Globales.AdminNET.Get_Data("Select claveempresa, d.descripcion As Departamento, p.descripcion As Puesto, codigoempleado, nombrelargo, Fecha," & vbCrLf &
"cast(Convert(varchar, fecha, 103) As varchar(10)) +' '+dbo.fn_getdayname(datepart(dw,Fecha)) as Dia," & vbCrLf &
"case when HoraInicial_LaboresFija Is Not null then cast(horainicial_laboresfija as varchar(5))+' - '+cast" &
"(HoraFinal_LaboresFija as varchar(5)) else 'Sin horario' end as Horario," &
"case when HoraInicial_LaboresMarcada is not null then cast(HoraInicial_LaboresMarcada as varchar(5)) else" &
" 'No marcada' end as Entrada,case when HoraFinal_LaboresMarcada is not null then" &
" cast(HoraFinal_LaboresMarcada as varchar(5)) else 'No marcada' end as Salida,case when HoraInicial_Comida" &
"Marcada is not null then cast(HoraInicial_ComidaMarcada as varchar(5))+' / '+   case when HoraFinal_Comi" &
"daMarcada is not null then cast(HoraFinal_ComidaMarcada as varchar(5)) else 'No marcada' end else " &
" 'No marcada / ' + case when HoraFinal_ComidaMarcada is not null then cast(HoraFinal_ComidaMarcada as varc" &
"har(5)) else 'No marcada' end end as Comida," & vbCrLf &
"HorasAsignadas,CAST((cast((MinutosLaboresMarcado-MinutosComidaMarcado) as float)/60) AS FLOAT) as HorasT" &
"rabajadas,MinutosRetardo,TiempoExtra,TiempoExtraHorarioFijo,TiempoExtraSugerido,Observaciones,Case when T" &
"ipoincidente=0 then 'Sin incidentes' else case when tipoincidente=1 then 'Retardo' else case when tipoinci" &
"dente=2 then 'Falta' else case when tipoincidente=3 then 'Tiempo extra' else 'Aviso/Observaciones' end end" &
" end end as TipoIncidente" & vbCrLf &
" from ListaAsistencia l inner join empleados e on l.idempleado=e.idempleado inner join Departamentos d on" &
" e.iddepartamento=d.IdDepartamento inner join Puestos p on e.idpuesto=p.idpuesto " & vbCrLf &
"where l.IdEmpleado =" & idempleado & " and convert(date,fecha) between '" & Me.mdatFechaInicial.ToString("yyyyMMdd") & "' and '" & Me.mdatFechaFinal.ToString("yyyyMMdd") &
"'  " & vbCrLf &
" ORDER BY Departamento,nombrelargo,FECHA", "Lista")

        ' The DataTable is bound to the report before the export options are set, so Export reads
        ' this data.
        objReporte.SetDataSource(odtInfoReporte)  'Manda los datos al reporte que se ha creado, no puede ser directamente el DataSet
        Dim opt As CrystalDecisions.[Shared].ExportOptions

        ' DiskFileDestinationOptions carries the target path. PdfRtfWordFormatOptions is attached
        ' whatever the value of format.
        Dim dopt As New CrystalDecisions.[Shared].DiskFileDestinationOptions()
        Dim pdfopt As New CrystalDecisions.[Shared].PdfRtfWordFormatOptions()

        dopt.DiskFileName = dPath
        opt = objReporte.ExportOptions
        With opt
            .ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
            .ExportFormatType = format
            .DestinationOptions = dopt
            .FormatOptions = pdfopt
        End With

        ' Try/Finally disposes the report engine whether Export succeeds or throws.
        Try
            objReporte.Export()  'Exporta el reporte
        Finally
            ' Disposing releases the report engine resources once the export ends.
            objReporte.Dispose()
        End Try
        objReporte = Nothing
    End Sub

    ''' <summary>
    ''' Disposing here tears down the form and its components as soon as it starts closing.
    ''' </summary>
    Private Sub frmListaAsistencia_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    'Cerrar el periodo
    Private Sub btnCerrar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCerrar.ItemClick
        ' Closing a period requires the Administrar level, which is stricter than the Agregar
        ' level that the other actions check.
        If Not AdminNET.TienePermiso(Globales.UsuarioActivo, "RH_LISTA_ASISTE", DataBase_Functions.AdminNet.PermisosSistema.Administrar) Then
            Main.Eventos.MuestraStatus("No tiene privilegios para ejecutar esta opción")
            Exit Sub
        End If
        ' Counts authorizations in the range that still have no FechaAuth. Even one of them blocks
        ' the close and shows a message.
        Dim n As Integer = AdminNET.Select_Int("select count(*) from IncidentesAutorizaciones WHERE FechaAuth is null and convert(date,fecha) between '" & Me.mdatFechaInicial.ToString("yyyyMMdd") & "' and '" & Me.mdatFechaFinal.ToString("yyyyMMdd") & "'")
        If n > 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Existen autorizaciones pendientes de aplicar. No se puede cerrar el periodo", _
                                                       "Aviso", _
                                                       MessageBoxButtons.OK)
            Exit Sub
        End If
        ' The button is disabled first so the close cannot be triggered twice. mEstatus is set to
        ' 1 before CierraPeriodo runs, and Calcular is disabled afterwards so a closed period is
        ' not recalculated.
        btnCerrar.Enabled = False
        ShowWaiter()
        mEstatus = 1
        Lista.CierraPeriodo(Me.mdatFechaInicial, Me.mdatFechaFinal)
        btnCalcular.Enabled = False
        CloseWaitrer()
    End Sub

    ''' <summary>
    ''' The recalculation runs synchronously on the UI thread, and the grid is reloaded only after
    ''' CalcularPeriodo returns. The status message appears once the waiter is closed.
    ''' </summary>
    Private Sub btnCalcular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCalcular.ItemClick
        btnCalcular.Enabled = False
        ShowWaiter()
        Lista.CalcularPeriodo(Me.mdatFechaInicial, Me.mdatFechaFinal)
        CargaRegistros(mdatFechaInicial, mdatFechaFinal, Nothing)
        CloseWaitrer()
        Main.Eventos.MuestraStatus("Lista de asistencia calculada correctamente")
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which disposes the form.
    ''' </summary>
    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads the grid for the current range without recalculating it.
    ''' </summary>
    Private Sub btnActualizar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        ShowWaiter()
        CargaRegistros(Me.mdatFechaInicial, Me.mdatFechaFinal, Nothing)
        CloseWaitrer()
    End Sub

    'funciona para descargar las checadas
    Private Sub btnDescarga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDescarga.ItemClick
        ' Downloading needs the Agregar permission. The user must also confirm, because the
        ' process can take minutes.
        If Not AdminNET.TienePermiso(Globales.UsuarioActivo, "RH_LISTA_ASISTE", DataBase_Functions.AdminNet.PermisosSistema.Agregar) Then
            Main.Eventos.MuestraStatus("No tiene privilegios para descargar registros")
            Exit Sub
        End If
        Dim op As Integer
        op = MsgBox("El proceso de descarga puede durar varios minutos, ¿Continuar?", MsgBoxStyle.YesNo, "Aviso")
        If op = vbYes Then
            ShowWaiter()
            ' DescargaReportes runs on the worker thread. The waiter stays open until
            ' RunWorkerCompleted closes it.
            BackgroundWorker2.RunWorkerAsync()
        End If
    End Sub

    Private Sub btnConfigurar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        DescargaReportes()
    End Sub

    ''' <summary>
    ''' ProgressChanged runs on the UI thread, so the label can be updated here with the percentage
    ''' reported by the worker.
    ''' </summary>
    Private Sub BackgroundWorker2_ProgressChanged(sender As System.Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker2.ProgressChanged
        lblStatus.Caption = e.ProgressPercentage & "%"
    End Sub

    ''' <summary>
    ''' Both outcomes set a status caption and close the waiter, so the waiter never stays open
    ''' after the worker ends.
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            lblStatus.Caption = "Error al descargar los reportes: " & e.Error.Message
        Else
            lblStatus.Caption = "Se descargaron los reportes"
        End If
        CloseWaitrer()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As System.Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
    End Sub

    Private Sub backRefrescar_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles backRefrescar.DoWork

    End Sub

    Private Sub backRefrescar_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles backRefrescar.RunWorkerCompleted

    End Sub

    Private Sub btnHoja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHoja.ItemClick
        If Not AdminNET.TienePermiso(Globales.UsuarioActivo, "RH_LISTA_ASISTE", DataBase_Functions.AdminNet.PermisosSistema.Agregar) Then
            Main.Eventos.MuestraStatus("No tiene privilegios para ejecutar esta opción")
            Exit Sub
        End If

    End Sub

    Private Sub btnMostrar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    'Envia a la carpeta destino la lista de asistencia en Excel
    Private Sub BtnExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportar.ItemClick
        ' The export writes into the user's configured output folder and therefore needs the
        ' Agregar permission.
        If Not AdminNET.TienePermiso(Globales.UsuarioActivo, "RH_LISTA_ASISTE", DataBase_Functions.AdminNet.PermisosSistema.Agregar) Then
            Main.Eventos.MuestraStatus("No tiene privilegios para descargar registros")
            Exit Sub
        End If
        Dim path As String

        ' The active user's name has its quotes doubled before it is put into the literal. The
        ' result is the folder stored through the folder button's handler.
        path = AdminNET.Select_Str("select salidareportes from usuariosconfiguracion c inner join usuarios u on c.idusuario=u.idusuario where usuario='" & Replace(UsuarioActivo, "'", "''") & "'")
        Dim name As String = "Reportes Incidencias PELLETIA"
        ' A fixed subfolder is appended to that path and created when it is missing.
        ' CreateDirectory also creates any missing parent folders.
        path = path + "\" + name
        If Not System.IO.Directory.Exists(path) Then
            System.IO.Directory.CreateDirectory(path)
        End If
        ' The name takes its first number from the start date's day, and its month and year from
        ' the end date. A range running from day 3 to day 9 gives "ListaAsistencia_3_a_9_"
        ' followed by the end month's name, the end year and ".xlsx". The variable strHoja is
        ' shared with backExcel_DoWork and backExcel_RunWorkerCompleted.
        strHoja = path & "\ListaAsistencia_" & mdatFechaInicial.Day & "_a_" & mdatFechaFinal.Day & "_" & NombreMes(mdatFechaFinal.Month) & "_" & mdatFechaFinal.Year & ".xlsx"
        ' When the file already exists, only a Yes answer overwrites it with a fresh copy of the
        ' template. A No answer ends the handler without touching the file.
        If My.Computer.FileSystem.FileExists(strHoja) Then
            Dim result As DialogResult = MessageBox.Show("El archivo ya existe deseas reemplazarlo",
                                                         "Reemplazar",
                                                         MessageBoxButtons.YesNo,
                                                         MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.Yes Then
                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\Reportes\PlantillaListaAsistencia.xlsx", strHoja, True)
                ShowWaiter()
                backExcel.RunWorkerAsync()
            Else
                Exit Sub
            End If
        Else
            ' With no existing file, the plain copy creates the target from the template. The
            ' worker then fills that copy.
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\Reportes\PlantillaListaAsistencia.xlsx", strHoja)
            ShowWaiter()
            backExcel.RunWorkerAsync()
        End If
    End Sub


    ''' <summary>
    ''' Opens the copied template in a hidden Excel instance and writes the grid into sheet "Hoja1".
    ''' Output starts at row 7, column 2, with one sheet row per grid data row. Each visible column
    ''' takes the next sheet column, in the order of the Columns collection.
    ''' </summary>
    Private Sub backExcel_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles backExcel.DoWork
        appXL = New Microsoft.Office.Interop.Excel.Application()
        wbXl = appXL.Workbooks.Open(strHoja)
        shXL = appXL.Worksheets("Hoja1")
        appXL.Visible = False
        Dim fila As Integer = 7
        Dim columna As Integer = 2
        backExcel.WorkerReportsProgress = True
        Dim cantidadRegistros As Integer = AdvBandedGridView1.RowCount
        For index As Integer = 0 To AdvBandedGridView1.RowCount - 1
            ' Non-data rows, such as group rows, are skipped and do not advance the sheet row. The
            ' progress report still counts them.
            If (AdvBandedGridView1.IsDataRow(index)) Then
                columna = 2
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In AdvBandedGridView1.Columns
                    If (col.Visible) Then
                        ' Every value is written as text through ToString.
                        shXL.Cells(fila, columna).Value = AdvBandedGridView1.GetRowCellValue(index, col.FieldName).ToString()
                        columna = columna + 1
                    End If
                Next
                fila = fila + 1
            End If
            ' Progress is index / count * 100, rounded by CInt. Index 49 of 200 rows gives 24.5,
            ' and banker's rounding turns that into 24.
            backExcel.ReportProgress(CInt(index / cantidadRegistros * 100))
        Next
        ' Row 6, columns 6 to 12, receives the day-of-month numbers of the seven days starting at
        ' mdatFechaInicial. AddDays crosses month ends, so a start on day 29 of a 30-day month
        ' writes 29, 30, 1, 2, 3, 4 and 5.
        shXL.Cells(6, 6).Value = mdatFechaInicial.Day
        shXL.Cells(6, 7).Value = mdatFechaInicial.AddDays(1).Day
        shXL.Cells(6, 8).Value = mdatFechaInicial.AddDays(2).Day
        shXL.Cells(6, 9).Value = mdatFechaInicial.AddDays(3).Day
        shXL.Cells(6, 10).Value = mdatFechaInicial.AddDays(4).Day
        shXL.Cells(6, 11).Value = mdatFechaInicial.AddDays(5).Day
        shXL.Cells(6, 12).Value = mdatFechaInicial.AddDays(6).Day
        ' Cell F4 receives the period title, built like the file name: the start day, then the end
        ' day, month and year.
        shXL.Cells(4, 6).Value = mdatFechaInicial.Day.ToString() + " al " + mdatFechaFinal.Day.ToString() + " de " + NombreMes(mdatFechaFinal.Month) + " de " + mdatFechaFinal.Year.ToString
    End Sub

    ''' <summary>
    ''' Releases a COM reference with Marshal.ReleaseComObject and swallows any exception that call
    ''' throws. GC.Collect runs in every case.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. It closes the waiter, saves the workbook to strHoja,
    ''' drops the shared Excel references and quits Excel. Only then does it check e.Error to choose
    ''' the status text.
    ''' </summary>
    Private Sub backExcel_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles backExcel.RunWorkerCompleted
        CloseWaitrer()
        appXL.Visible = True
        appXL.UserControl = True
        wbXl.Save()
        shXL = Nothing
        wbXl = Nothing
        appXL.Quit()
        appXL = Nothing
        If e.Error IsNot Nothing Then
            lblStatus.Caption = "Error al descargar a excel: " & e.Error.Message
        Else
            lblStatus.Caption = "Se descargo a excel"
        End If
    End Sub

    ''' <summary>
    ''' Records a permit for the focused employee on the day selected by mCol. idusuario is the
    ''' IdEmpleado linked to the active user and is passed on as the authorizing user.
    ''' </summary>
    Private Sub btnMarcaPermiso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcaPermiso.ItemClick
        Dim idempleado As Integer = AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado")
        Dim idusuario As Integer = AdminNET.Select_Int("Select IdEmpleado from Usuarios where Usuario='" & Replace(Globales.UsuarioActivo, "'", "''") & "'")
        Dim EmpleadoNombre As String = AdminNET.Select_Str("SELECT NombreLargo from empleados where IdEmpleado=" & idempleado)
        Dim Observaciones As New frmObservaciones
        Observaciones.Titulo = "Permiso de " & EmpleadoNombre
        Observaciones.ShowDialog()
        Dim ObsTexto As String = "Ninguna"
        ' Nothing is applied unless the observations dialog returns OK.
        If Observaciones.DialogResult = DialogResult.OK Then
            ObsTexto = Observaciones.Observaciones
            Dim columna As DevExpress.XtraGrid.Columns.GridColumn = AdvBandedGridView1.Columns(mCol)
            ' Day columns start at index 5, so the date is the start date plus (mCol - 5) days.
            ' For example, mCol 7 selects the third day of the range.
            Dim fechaSeleccionada As Date = mdatFechaInicial.AddDays(mCol - 5)
            Dim IDIncidenteAut As Integer = 0
            Dim IDIncidente As Integer = 0
            ' A cell that reads "Falta" becomes an absence permit, with code "P" and type 1. Any
            ' other cell becomes a schedule permit of type 3. In both cases the authorization id
            ' is passed to AplicarPErmTransaccional.
            If AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, columna).ToString = "Falta" Then
                IDIncidenteAut = Lista.AplicaPermisoAusencia(fechaSeleccionada, "P", AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado"))
                IDIncidente = Lista.AplicarPErmTransaccional(fechaSeleccionada, AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado"), idusuario, ObsTexto, 1, IDIncidenteAut)
            Else
                IDIncidenteAut = Lista.AplicaPermisoHorarios(fechaSeleccionada, AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado"))
                IDIncidente = Lista.AplicarPErmTransaccional(fechaSeleccionada, AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado"), idusuario, ObsTexto, 3, IDIncidenteAut)
            End If
            ' The seven day values are read again only for this employee and written into the
            ' focused row. This refreshes the grid without a full reload.
            Dim row As DataRow = AdminNET.Get_Data("Select dia1,dia2,dia3,dia4,dia5,dia6,dia7 from dbo.fn_ObtieneTablaAsistenciaEmpleado(" & CInt(AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado")) & ",'" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "','" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "')")
            AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia1", row("dia1"))
            AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia2", row("dia2"))
            AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia3", row("dia3"))
            AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia4", row("dia4"))
            AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia5", row("dia5"))
            AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia6", row("dia6"))
            AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia7", row("dia7"))
        End If
    End Sub

    ''' <summary>
    ''' Marks the selected day as a rest day with code "D" and type 2. Unlike the permit action, it
    ''' applies even when the dialog is cancelled, and then keeps the default observation text.
    ''' </summary>
    Private Sub btnMarcaDescanso_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMarcaDescanso.ItemClick
        Dim idempleado As Integer = AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado")
        Dim idusuario As Integer = AdminNET.Select_Int("Select IdEmpleado from Usuarios where Usuario='" & Replace(Globales.UsuarioActivo, "'", "''") & "'")
        Dim EmpleadoNombre As String = AdminNET.Select_Str("SELECT NombreLargo from empleados where IdEmpleado=" & idempleado)
        Dim Observaciones As New frmObservaciones
        Observaciones.Titulo = "Descanso de " & EmpleadoNombre
        Observaciones.ShowDialog()
        Dim ObsTexto As String = "Ningúna"
        If Observaciones.DialogResult = DialogResult.OK Then
            ObsTexto = Observaciones.Observaciones
        End If
        Dim fechaSeleccionada As Date = mdatFechaInicial.AddDays(mCol - 5)
        Dim IDIncidenteAut As Integer = 0
        Dim IDIncidente As Integer = 0
        IDIncidenteAut = Lista.AplicaPermisoAusencia(fechaSeleccionada, "D", AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado"))
        IDIncidente = Lista.AplicarPErmTransaccional(fechaSeleccionada, AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado"), idusuario, ObsTexto, 2, IDIncidenteAut)

        ' As in the permit action, only the focused row's seven day columns are refreshed from
        ' fn_ObtieneTablaAsistenciaEmpleado.
        Dim row As DataRow = AdminNET.Get_Data("Select dia1,dia2,dia3,dia4,dia5,dia6,dia7 from dbo.fn_ObtieneTablaAsistenciaEmpleado(" & CInt(AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado")) & ",'" & mdatFechaInicial.Date.ToString("yyyyMMdd") & "','" & mdatFechaFinal.Date.ToString("yyyyMMdd") & "')")
        AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia1", row("dia1"))
        AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia2", row("dia2"))
        AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia3", row("dia3"))
        AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia4", row("dia4"))
        AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia5", row("dia5"))
        AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia6", row("dia6"))
        AdvBandedGridView1.SetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "dia7", row("dia7"))
    End Sub

    ''' <summary>
    ''' Reverts the permit on the day selected by mCol, using the same mCol - 5 offset, and then
    ''' reloads the whole grid.
    ''' </summary>
    Private Sub btnRevierte_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRevierte.ItemClick
        Dim fechaSeleccionada As Date = mdatFechaInicial.AddDays(mCol - 5)
        Lista.ReviertePermiso(fechaSeleccionada, AdvBandedGridView1.GetRowCellValue(AdvBandedGridView1.FocusedRowHandle, "idempleado"))
        CargaRegistros(mdatFechaInicial, mdatFechaFinal, Nothing)
    End Sub

    ''' <summary>
    ''' Lets the user pick the report output folder and shows it in txtSalidaReportes. It also
    ''' stores the folder in UsuariosConfiguracion, where BtnExportar_ItemClick reads it, with
    ''' quotes doubled in the literals. A cancelled dialog changes nothing.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        XtraFolderBrowserDialog1 = New DevExpress.XtraEditors.XtraFolderBrowserDialog()
        If (XtraFolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            txtSalidaReportes.EditValue = XtraFolderBrowserDialog1.SelectedPath
            AdminNET.Execute_SQL("update C set SalidaReportes='" & Replace(XtraFolderBrowserDialog1.SelectedPath, "'", "''") & "' from UsuariosConfiguracion C inner join Usuarios U ON C.IdUsuario=U.IdUsuario WHERE U.Usuario='" & Replace(Globales.UsuarioActivo, "'", "''") & "'")
            lblStatus.Caption = "La ruta de salida de reportes se actualizó"
        End If
    End Sub

End Class
