' Lists bonus periods from vBonosPeriodos in a grid, closes the open period and opens the next
' month, and exports either bonuses or overtime for the focused period to a new visible Excel
' workbook. The export buttons start disabled and are enabled by a cell click, so GridView1's
' focused row is the period both exports read. Each export writes headers in row 5 and then one
' row per employee. A new employee row starts whenever the name differs from the previous record,
' so the SQL ordering must keep each employee's records together. Closing the form disposes
' whichever of FPeriodos or Periodos is set.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Office.Interop
Public Class frmPeriodos
    Private Sub frmPeriodos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.VBonosPeriodosTableAdapter.Fill(Me.AdminNETDataSet.vBonosPeriodos)
        btnDescargaBonos.Enabled = False
        btnDescargaHoras.Enabled = False
    End Sub

    Private Sub btnCerrar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCerrar.ItemClick
        Dim R As DataRow
        Dim Mensaje As String
        Dim Resp As DialogResult
        ' The single-argument Get_Data is used here as one row, so this relies on there being an
        ' open period with estatus 0.
        R = AdminNET.Get_Data("select Mes,Anio from BonosPeriodos where estatus=0")
        Dim FecIni As Date = New Date(R.Item("Anio"), R.Item("Mes"), 1)
        ' Last day of the month is the first of the next month minus one day; for month 2 of a
        ' leap year this gives day 29.
        Dim FecFin As Date = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, FecIni))
        Mensaje = "Ya no podran registrarse movimientos de bonos y horas extra en el periodo de " + Mes(FecIni.Month) + " de " + FecIni.Year.ToString + ". ¿" +
                "Deseas continuar?"

        Resp = XtraMessageBox.Show(Mensaje, "Confirmación", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Resp = DialogResult.No Then
            Exit Sub
        End If

        ' Every open row is closed before the insert, so after both statements the new row is the
        ' only one with Estatus 0.
        AdminNET.Execute_SQL("update BonosPeriodos set Estatus=1 where estatus=0")
        ' The day after month end is the first of the next month, which also rolls December into
        ' January of the next year. Periodo is stored as year*100+month, for example 12 of year Y
        ' followed by 1 of Y+1 gives Y*100+12 then (Y+1)*100+1. The bonus export later splits this
        ' number back with Mid.
        Dim FecFinNew As Date = FecFin.AddDays(1)
        AdminNET.Execute_SQL("insert into BonosPeriodos (Periodo,Mes,Anio,Estatus) values (" + ((FecFinNew.Year * 100) + FecFinNew.Month).ToString + "," + FecFinNew.Month.ToString + "," + FecFinNew.Year.ToString + ",0)")
        ' The table is cleared before the refill so the grid shows the closed period and the newly
        ' inserted one without duplicated rows.
        AdminNETDataSet.vBonosPeriodos.Clear()
        Me.VBonosPeriodosTableAdapter.Fill(Me.AdminNETDataSet.vBonosPeriodos)
    End Sub

    Private Sub btnDescargaBonos_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDescargaBonos.ItemClick
        Dim Aplicacion As New Excel.Application
        Dim Libro As Excel.Workbook
        Dim Hoja As Excel.Worksheet
        Dim t As DataTable

        Aplicacion.Visible = True
        Libro = Aplicacion.Workbooks.Add
        Hoja = Libro.ActiveSheet

        ' Catalog descriptions become the bonus columns in alphabetical order. Amounts are placed
        ' later by matching these header texts against each record's bono description.
        t = AdminNET.Get_Data("select descripcion from BonosCatalogo order by Descripcion", "CatBonos")

        ' The placeholder in A1 stays visible while the sheet fills and is overwritten once all
        ' rows are written.
        Hoja.Cells(1, 1) = "Imprimiendo..."
        Hoja.Cells(2, 1) = "Bonos Operativos"
        Hoja.Cells(5, 1) = "# Nómina"
        Hoja.Cells(5, 2) = "No."
        Hoja.Cells(5, 3) = "Empresa"
        Hoja.Cells(5, 4) = "Nombre"
        Hoja.Cells(5, 5) = "Sucursal"
        Hoja.Cells(5, 6) = "Puesto"
        Hoja.Cells(5, 7) = "C.C."

        ' Columns 1 to 7 are fixed employee data, so bonus columns begin at 8.
        Dim i As Integer = 8
        For Each R As DataRow In t.Rows
            Hoja.Cells(5, i) = R.Item("descripcion").ToString
            i = i + 1
        Next

        ' After the loop i is one past the last bonus column. With three catalog entries the
        ' bonuses use columns 8 to 10, the total goes in 11, and Comentarios in 12, leaving i at
        ' 12.
        Hoja.Cells(5, i) = "Bono a entregar"
        i = i + 1
        Hoja.Cells(5, i) = "Comentarios"

        With Hoja.Range("A5", Letra(i) + "5")
            .Font.Bold = True
            .VerticalAlignment = Excel.XlVAlign.xlVAlignCenter
            .HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
            .Font.Color = Color.AliceBlue
            .Interior.Color = Color.DodgerBlue
            .WrapText = True
            .Font.Size = 9
        End With

        With Hoja.Range("A:A")
            .ColumnWidth = 8
        End With

        With Hoja.Range("B:B")
            .ColumnWidth = 4
        End With

        With Hoja.Range("C:C")
            .ColumnWidth = 10
        End With

        With Hoja.Range("D:D")
            .ColumnWidth = 35
        End With

        With Hoja.Range("E:E")
            .ColumnWidth = 20
        End With

        With Hoja.Range("F:F")
            .ColumnWidth = 25
        End With

        With Hoja.Range("G:G")
            .ColumnWidth = 5
        End With

        ' i now points at the Comentarios column, which gets the wide width.
        With Hoja.Range(Letra(i) + ":" + Letra(i))
            .ColumnWidth = 50
        End With

        ' Reads the period of the focused grid row; the buttons are only enabled after a cell
        ' click, so a row is focused.
        Dim Periodo As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Periodo")

        ' Ordered by department and then name, so each employee's bonuses arrive consecutively.
        Dim DTBonos As DataTable = AdminNET.Get_Data("select d.Descripcion as Departamento,p.descripcion as Puesto,e.codigoempleado,e.ClaveEmpresa, e.nombrelargo,c.Descripcion as Bono,b.Monto,b.observaciones," +
            "c.Monto as MontoBase,b.PorcBono,b.Periodo" +
            " from bonosdetalle b inner join BonosCatalogo c on b.IdBono=c.IdBono" +
            " inner join Empleados e on b.IdEmpleado=e.idempleado" +
            " inner join Departamentos d on e.iddepartamento=d.IdDepartamento" +
            " inner join puestos p on e.idpuesto=p.idpuesto" +
            " where b.Periodo=" + Periodo.ToString +
            " order by d.Descripcion,nombrelargo,c.Descripcion", "Bonos")

        ' The "?" start value differs from the real names here, so the first record always opens a
        ' new sheet row.
        Dim ComparaNombre As String = "?"
        Dim Renglon As Integer = 5
        ' With the example above, UltimaCol is 12 - 2 = 10. UltimaCol+1 is the total column and
        ' UltimaCol+2 is the comments column.
        Dim UltimaCol As Integer = i - 2 'Ultima columna de bonos
        Dim NuevoOpe As Boolean = True
        Dim Comentarios As String = ""
        Dim SumaRenglon As Double = 0.0
        Dim Str As String = ""
        ' Starts as the selected period and is overwritten by each record's Periodo; it feeds the
        ' heading in row 3.
        Dim PeriodoNuevo As String = Periodo.ToString

        For Each R As DataRow In DTBonos.Rows
            PeriodoNuevo = R.Item("Periodo").ToString
            If ComparaNombre <> R.Item("nombrelargo").ToString Then 'Datos del operador
                ' On a name change, the previous employee's total and comments are flushed first;
                ' NuevoOpe skips this for the very first employee.
                If Not NuevoOpe Then
                    Hoja.Cells(Renglon, UltimaCol + 1) = SumaRenglon
                    Hoja.Cells(Renglon, UltimaCol + 2) = Comentarios
                    Comentarios = ""
                End If
                SumaRenglon = 0.0
                Renglon = Renglon + 1
                Hoja.Cells(Renglon, 1) = R.Item("codigoempleado").ToString
                ' Running number: sheet row 6 gets 1, row 7 gets 2, and so on.
                Hoja.Cells(Renglon, 2) = Renglon - 5
                Hoja.Cells(Renglon, 3) = R.Item("ClaveEmpresa").ToString
                Hoja.Cells(Renglon, 4) = R.Item("nombrelargo").ToString
                Hoja.Cells(Renglon, 5) = R.Item("Departamento").ToString
                Hoja.Cells(Renglon, 6) = R.Item("Puesto").ToString
                ' Cost center is looked up per employee by department description, with single
                ' quotes doubled so the text stays a valid SQL literal.
                Hoja.Cells(Renglon, 7) = AdminNET.Select_Int("select CCostos from Departamentos where descripcion='" + R.Item("Departamento").ToString.Replace("'", "''") + "'")

                With Hoja.Range("A" + Renglon.ToString, Letra(i) + Renglon.ToString)
                    .Font.Size = 9
                End With

                ' Money format spans column 8 through i-1, which covers the bonus columns and the
                ' total column.
                With Hoja.Range(Letra(8) + Renglon.ToString, Letra(i - 1) + Renglon.ToString)
                    .NumberFormat = "$0.00"
                End With

                ' Zero-fills every bonus column so bonuses the employee did not receive show 0
                ' instead of blank.
                For j = 8 To UltimaCol
                    Hoja.Cells(Renglon, j) = 0
                Next
            End If
            NuevoOpe = False
            ComparaNombre = R.Item("nombrelargo").ToString

            ' Linear scan of the header row; the first matching column gets the amount plus a cell
            ' note with base amount and percentage. A bono whose text matches no header is still
            ' added to the row total below.
            For j = 8 To UltimaCol
                Str = Hoja.Cells(5, j).VALUE
                If Str = R.Item("Bono").ToString Then
                    Hoja.Cells(Renglon, j) = R.Item("Monto")
                    With Hoja.Range(Letra(j) + Renglon.ToString)
                        .AddComment("Tabulador: " + R.Item("MontoBase").ToString + Chr(13) + Chr(10) +
                                    "Porc: " + R.Item("PorcBono").ToString + "%")
                    End With

                    Exit For
                End If
            Next

            SumaRenglon = SumaRenglon + R.Item("Monto")

            ' Only records with observations contribute. A CRLF is placed between entries after
            ' the first, giving one "Bono: text" line per observation.
            Comentarios = Comentarios + (IIf(Comentarios <> "" And R.Item("Observaciones").ToString <> "",
                      Chr(13) + Chr(10) + R.Item("Bono").ToString + ": " + R.Item("Observaciones").ToString,
                      IIf(R.Item("Observaciones").ToString = "",
                         "", R.Item("Bono").ToString + ": " + R.Item("Observaciones").ToString)))

        Next

        ' The last employee is never flushed inside the loop, because flushing happens only on a
        ' name change, so it is written here.
        Hoja.Cells(Renglon, UltimaCol + 1) = SumaRenglon
        Hoja.Cells(Renglon, UltimaCol + 2) = Comentarios

        Hoja.Cells(1, 1) = "Pelletia"
        ' Periodo is year*100+month, so characters 5 and 6 give the month passed to Mes and
        ' characters 1 to 4 give the year.
        Hoja.Cells(3, 1) = "Periodo: " + Mes(CInt(Mid(PeriodoNuevo, 5, 2))) + " de " + Mid(PeriodoNuevo, 1, 4)

    End Sub

    Private Sub btnDescargaHoras_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDescargaHoras.ItemClick
        ReporteExcel()
    End Sub

    ''' <summary>
    ''' Builds the overtime sheet: one column per day of the period's month, one row per employee,
    ''' and a total column after the days.
    ''' </summary>
    Private Sub ReporteExcel()
        Dim Aplicacion As New Excel.Application
        Dim Libro As Excel.Workbook
        Dim Hoja As Excel.Worksheet
        Aplicacion.Visible = True
        Libro = Aplicacion.Workbooks.Add
        Hoja = Libro.ActiveSheet

        Hoja.Cells(1, 1) = "Imprimiendo..."
        Hoja.Cells(2, 1) = "Detalle de horas extra"

        Hoja.Cells(5, 1) = "# Nómina"
        Hoja.Cells(5, 2) = "No."
        Hoja.Cells(5, 3) = "Empresa"
        Hoja.Cells(5, 4) = "Nombre"
        Hoja.Cells(5, 5) = "Sucursal"
        Hoja.Cells(5, 6) = "Puesto"

        Dim Periodo As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Periodo")
        ' Month and year come from the focused period row, and FecIni and FecFin bound that month.
        Dim R As DataRow = AdminNET.Get_Data("select Mes,Anio from BonosPeriodos where Periodo=" + Periodo.ToString)

        Dim FecIni As Date = New Date(R.Item("Anio"), R.Item("Mes"), 1)
        Dim FecFin As Date = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, FecIni))
        Dim i As Integer = 7
        Dim FecRen As Date = FecIni

        ' Loops from day 1 to the month's last day, one column each from 7. A 30-day month uses
        ' columns 7 to 36 and leaves i at 37 for "Total horas".
        For Dia As Integer = FecRen.Day To FecFin.Day
            ' Row 4 holds the real date, rotated vertically. The row 5 formula refers one row up
            ' in the same column (R[-1]C) to show the weekday name.
            Hoja.Cells(4, i) = FecRen
            With Hoja.Range(Letra(i) + "4", Letra(i) + "4")
                .Orientation = 90
                .Font.Size = 9
            End With

            With Hoja.Range(Letra(i) + "5", Letra(i) + "5")
                .Select()
                .FormulaR1C1 = "=TEXT(R[-1]C,""DDD"")"
                .Font.Size = 9
            End With

            With Hoja.Range(Letra(i) + ":" + Letra(i))
                .ColumnWidth = 4
            End With
            i = i + 1
            FecRen = DateAdd(DateInterval.Day, 1, FecRen)
        Next

        Hoja.Cells(5, i) = "Total horas"
        With Hoja.Range("A5", Letra(i) + "5")
            .Font.Bold = True
            .VerticalAlignment = Excel.XlVAlign.xlVAlignCenter
            .HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
            .Font.Color = Color.AliceBlue
            .Interior.Color = Color.DodgerBlue
            .WrapText = True
            .Font.Size = 9
        End With

        With Hoja.Range("A:A")
            .ColumnWidth = 8
        End With

        With Hoja.Range("B:B")
            .ColumnWidth = 4
        End With

        With Hoja.Range("C:C")
            .ColumnWidth = 10
        End With

        With Hoja.Range("D:D")
            .ColumnWidth = 35
        End With

        With Hoja.Range("E:E")
            .ColumnWidth = 20
        End With

        With Hoja.Range("F:F")
            .ColumnWidth = 25
        End With

        With Hoja.Range(Letra(i) + ":" + Letra(i))
            .ColumnWidth = 6
        End With

        ' Records are selected by Fecha within the month, using yyyyMMdd strings, not by the
        ' Periodo column.
        Dim t As DataTable = AdminNET.Get_Data("select IdHoraExtra,IdDepartamento,Departamento,Puesto,CodigoEmpleado,Nombre,Periodo,Fecha,HorasExtraCap,HorasExtraAuto,DiferenciaHoras,MinutosExcluidos,Observaciones,Estatus from vTiempoExtra" +
                                               " where fecha between '" + FecIni.ToString("yyyyMMdd") + "' and '" + FecFin.ToString("yyyyMMdd") + "'" +
                                               " order by Departamento,Nombre", "Horas")
        Dim Nombre As String = "?"
        Dim Renglon As Integer = 5
        Dim NuevoOpe As Boolean = True
        Dim SumaRenglon As Double = 0.0
        Dim FNuevaHora As Date
        Dim PeriodoNuevo As String
        For Each Fila As DataRow In t.Rows

            PeriodoNuevo = Fila.Item("Periodo").ToString
            If Nombre <> Fila.Item("Nombre").ToString Then 'Datos del operador
                ' On a name change, the previous employee's hour total goes into the total column
                ' at i.
                If Not NuevoOpe Then
                    Hoja.Cells(Renglon, i) = SumaRenglon
                End If

                SumaRenglon = 0.0
                Renglon = Renglon + 1
                Hoja.Cells(Renglon, 1) = Fila.Item("CodigoEmpleado").ToString
                Hoja.Cells(Renglon, 2) = Renglon - 5
                ' Every employee row gets the same fixed company text instead of a value from the
                ' query.
                Hoja.Cells(Renglon, 3) = "Pelletia"
                Hoja.Cells(Renglon, 4) = Fila.Item("Nombre").ToString
                Hoja.Cells(Renglon, 5) = Fila.Item("Departamento").ToString
                Hoja.Cells(Renglon, 6) = Fila.Item("Puesto").ToString
                Hoja.Cells(Renglon, 7) = 0

                With Hoja.Range("A" + Renglon.ToString, Letra(i) + Renglon.ToString)
                    .Font.Size = 9
                End With

                ' Zero-fills each day column so days without overtime show 0.
                For j = 7 To i - 1
                    Hoja.Cells(Renglon, j) = 0
                Next
            End If
            NuevoOpe = False
            Nombre = Fila.Item("Nombre").ToString

            ' The day column is found by comparing only the day of month of the date in row 4 with
            ' the record's Fecha.
            For j = 7 To i - 1
                FNuevaHora = Hoja.Cells(4, j).VALUE
                If FNuevaHora.Day = CDate(Fila.Item("Fecha")).Day Then
                    ' CInt rounds the captured hours half to even, so 1.5 becomes 2 and 2.5
                    ' becomes 2. The total below adds the same rounded values.
                    Hoja.Cells(Renglon, j) = CInt(Fila.Item("HorasExtraCap"))
                    With Hoja.Range(Letra(j) + Renglon.ToString)
                        .AddComment("Hrs. Automáticas: " + Fila.Item("HorasExtraAuto").ToString + Chr(13) + Chr(10) +
                                    "Min. Excluidos: " + Fila.Item("MinutosExcluidos").ToString)
                    End With
                    Exit For
                End If
            Next

            SumaRenglon = SumaRenglon + CInt(Fila.Item("HorasExtraCap"))

        Next

        ' Writes the total for the last employee, which the loop never flushes.
        Hoja.Cells(Renglon, i) = SumaRenglon
        Hoja.Cells(1, 1) = "Pelletia"
        Hoja.Cells(3, 1) = "Horas extra del " + FecIni.ToString("dd/MM/yyyy") + " al " + FecFin.ToString("dd/MM/yyyy")

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
    End Sub

    ''' <summary>
    ''' Enabling the exports only after a cell click ensures FocusedRowHandle points to a real
    ''' period row.
    ''' </summary>
    Private Sub GridView1_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles GridView1.RowCellClick
        btnDescargaBonos.Enabled = True
        btnDescargaHoras.Enabled = True
    End Sub

    Private Sub frmPeriodos_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When FPeriodos is Nothing, Periodos is disposed and cleared instead.
        If FPeriodos IsNot Nothing Then
            FPeriodos.Dispose()
            FPeriodos = Nothing
        Else
            Periodos.Dispose()
            Periodos = Nothing
        End If
    End Sub
End Class
