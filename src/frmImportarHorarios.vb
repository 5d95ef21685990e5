' Builds a preview of imported employee schedule assignments and then writes that preview into the
' schedule tables. The caller supplies the source rows through Table before the form loads. Load
' reads each row's employee code, schedule code and comma-separated day codes, looks up the
' schedule, and adds one EmpleadosHorarios row per day. When the schedule code is unknown it adds
' a single flagged row instead. The update button then walks the grid and either replaces each
' employee's whole assignment or merges it day by day, depending on chBorrar. ObtieneDia produces
' the day names that GetDay later turns back into numbers.
Imports System.Linq
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Public Class frmImportarHorarios

    ''' <summary>
    ''' Must be set before the form is shown, because Load iterates dTable.Rows without a null
    ''' check.
    ''' </summary>
    Public WriteOnly Property Table As DataTable
        Set(ByVal value As DataTable)
            dTable = value
        End Set
    End Property


    Private dTable As DataTable
    Private IsLoading As Boolean = True

    Private Sub frmImportarHorarios_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.PlantillaTableAdapter.Fill(Me.AdminNETDataSet.Plantilla)
        Me.VListaHorariosTableAdapter.Fill(Me.AdminNETDataSet.vListaHorarios)
        lblStatus.Caption = ""
        Dim tbEmpleadosHorarios As New AdminNETDataSet.EmpleadosHorariosDataTable

        Dim Clave As String = ""
        Dim Nombre As String = ""
        Dim Horario As String = ""
        Dim Observaciones As String = ""
        Dim Inicia As DateTime
        Dim Termina As DateTime
        Dim Tiempo As DateTime
        Dim Tipo As String
        Dim Dia As String

        ' Each source row is expected to carry CodigoEmpleado, CodigoHorario and Dia columns.
        For Each Fila As DataRow In dTable.Rows
            ' A null employee code aborts the whole import by showing the message, closing the
            ' form and leaving the loop. Rows already added to the dataset stay there.
            If IsDBNull(Fila("CodigoEmpleado")) Then
                XtraMessageBox.Show("No se indicaron todas las claves de empleado", "Error", MessageBoxButtons.OK)
                Me.Close()
                Exit For
            Else
                Clave = DirectCast(Fila("CodigoEmpleado"), String)
                ' Single quotes are doubled so a code containing an apostrophe stays inside the
                ' SQL string literal.
                Nombre = Globales.AdminNET.Select_Str("select nombrelargo from empleados where codigoempleado='" & Replace(Clave, "'", "''") & "'")
                Horario = Fila("CodigoHorario").ToString
                Dim IdHorario As Integer = Globales.AdminNET.Select_Int("select IdHorario from HorariosListado where codigohorario='" & Replace(Horario, "'", "''") & "'")
                ' An IdHorario of 0 is treated as "schedule not found".
                If IdHorario = 0 Then 'Revisamos si el horario existe
                    Dim Registro As AdminNETDataSet.EmpleadosHorariosRow
                    Registro = AdminNETDataSet.EmpleadosHorarios.NewEmpleadosHorariosRow
                    ' A placeholder time of midnight on 1900-01-01 fills the DateTime columns of
                    ' the error row, and Observaciones carries the reason.
                    Dim Fecha As DateTime = New DateTime(1900, 1, 1, 0, 0, 0)
                    Registro.Clave = Clave
                    Registro.Nombre = Nombre
                    Registro.Codigohorario = Horario
                    Registro.Inicia = Fecha
                    Registro.Termina = Fecha
                    Registro.Tiempo = Fecha
                    Registro.Tipo = ""
                    Registro.Dia = ""
                    Registro.Observaciones = "El horario indicado no existe"
                    AdminNETDataSet.EmpleadosHorarios.AddEmpleadosHorariosRow(Registro)
                    ' One unknown schedule leaves the update button disabled for the whole
                    ' preview, and no code in this form enables it again.
                    btnActualizar.Enabled = False
                Else 'Si el horario existe
                    ' The times are cast to datetime in SQL so the DirectCast calls below succeed.
                    ' The total minutes become a time of day by adding them to midnight, so 90
                    ' minutes reads as 01:30.
                    Dim Temp As DataRow = Globales.AdminNET.Get_Data("Select TipoHorario,cast(HoraInicial as datetime) as HoraInicial,cast(HoraFinal as datetime) as HoraFinal,cast(dateadd(minute,tiempototal,'00:00:00') as datetime) as TiempoTotal,TipoHorario from HorariosListado where idhorario=" & IdHorario)
                    Inicia = DirectCast(Temp("HoraInicial"), DateTime)
                    Termina = DirectCast(Temp("HoraFinal"), DateTime)
                    Tiempo = DirectCast(Temp("TiempoTotal"), DateTime)
                    ' TipoHorario 1 is shown as Labores and any other value as Alimentos. The
                    ' update step treats 2 as the meal type.
                    Tipo = DirectCast(IIf(DirectCast(Temp("TipoHorario"), Integer) = 1, "Labores", "Alimentos"), String)
                    ' A Dia of "LU,MI,VI" yields three rows: Lunes, Miercoles and Viernes. Codes
                    ' are matched exactly, so with "LU, MI" the second piece is " MI", which maps
                    ' to an empty day.
                    Dim ListaDias As String() = Fila("Dia").ToString.Split(","c)
                    For Ciclos As Integer = 0 To ListaDias.Count - 1
                        Dim Registro As AdminNETDataSet.EmpleadosHorariosRow
                        Registro = AdminNETDataSet.EmpleadosHorarios.NewEmpleadosHorariosRow
                        Dia = ObtieneDia(ListaDias(Ciclos).ToString)
                        Registro.Clave = Clave
                        Registro.Nombre = Nombre
                        Registro.Codigohorario = Horario
                        Registro.Inicia = Inicia
                        Registro.Termina = Termina
                        Registro.Tiempo = Tiempo
                        Registro.Tipo = Tipo
                        Registro.Dia = Dia
                        Registro.Observaciones = ""
                        AdminNETDataSet.EmpleadosHorarios.AddEmpleadosHorariosRow(Registro)
                    Next
                End If
            End If
            ' The working values are cleared at the end of each source row so none carry over to
            ' the next employee.
            Clave = ""
            Nombre = ""
            Horario = ""
            Inicia = Nothing
            Termina = Nothing
            Tiempo = Nothing
            Tipo = ""
            Dia = ""
        Next
        Functions.CloseWaitrer()

    End Sub

    ''' <summary>
    ''' Maps the two-letter codes LU through SA to day names, and any other code to an empty string.
    ''' The names must match GetDay's cases exactly or the day number becomes 0.
    ''' </summary>
    Private Function ObtieneDia(Dia As String) As String
        Dim Result As String = ""
        Select Case Dia
            Case "LU"
                Result = "Lunes"
            Case "MA"
                Result = "Martes"
            Case "MI"
                Result = "Miercoles"
            Case "JU"
                Result = "Jueves"
            Case "VI"
                Result = "Viernes"
            Case "SA"
                Result = "Sabado"
        End Select
        Return Result
    End Function

    Private Sub GridControl1_Click(sender As System.Object, e As System.EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_CellValueChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

    End Sub

    ''' <summary>
    ''' Writes every data row of the grid to the database. With chBorrar checked, each employee's
    ''' existing assignment is replaced. Otherwise each schedule is merged into the current
    ''' assignment per day and schedule type.
    ''' </summary>
    Private Sub btnActualizar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnActualizar.ItemClick
        Dim Fecha1 As DateTime
        Dim Fecha2 As DateTime
        Dim Fecha3 As DateTime
        Dim Tipo As String
        Dim Dia As String
        Dim Clave As String = ""
        Dim Nombre As String = ""
        Dim ClaveHorario As String = ""
        ' The "?" start value makes the first grid row count as a new employee.
        Dim ClaveVieja As String = "?"
        Dim EstadoBorrar As Boolean = True
        Dim IdEmpleado As Integer = 0
        Dim IdHorario As Integer = 0
        Dim IdHorarioAsignacion As Integer = 0
        Dim TipoHorario As Integer = 0

        ' Disabled first because DoEvents inside the loop would otherwise let a second click start
        ' another pass.
        btnActualizar.Enabled = False
        ' Rows are taken in view order; IsDataRow skips group rows, which have no cell values.
        For I As Integer = 0 To GridView1.RowCount - 1
            If GridView1.IsDataRow(I) = True Then
                lblStatus.Caption = "Asignando horarios a " & GridView1.GetRowCellValue(I, "Nombre").ToString
                ' Lets the status label repaint while the loop is still running.
                Application.DoEvents()
                IdHorario = Globales.AdminNET.Select_Int("select idhorario from HorariosListado where codigoHorario='" & Replace(GridView1.GetRowCellValue(I, "Codigohorario").ToString, "'", "''") & "'")
                TipoHorario = Globales.AdminNET.Select_Int("Select TipoHorario from HorariosListado where IdHorario=" & IdHorario)
                ' Employee changes are detected by comparing Clave with the previous row, so each
                ' employee's rows must be contiguous. The view's ascending sort on Nombre provides
                ' that.
                If chBorrar.Checked = True Then
                    'Borramos el horario existente
                    If ClaveVieja <> GridView1.GetRowCellValue(I, "Clave").ToString Then
                        ' On the first row of each employee, the definitions are deleted before
                        ' the assignments. Their subquery finds assignment ids through
                        ' HorariosAsignacion, so the reverse order would match nothing. A fresh
                        ' assignment is then inserted, and SCOPE_IDENTITY returns its id for the
                        ' following rows.
                        IdEmpleado = Globales.AdminNET.Select_Int("Select IdEmpleado from empleados where codigoempleado='" & Replace(GridView1.GetRowCellValue(I, "Clave").ToString, "'", "''") & "'")
                        Globales.AdminNET.Execute_SQL("Delete from HorariosDefinicion where idhorarioasignacion in (select idhorarioasignacion from horariosasignacion where idempleado=" & IdEmpleado & ")")
                        Globales.AdminNET.Execute_SQL("Delete from HorariosAsignacion where idempleado=" & IdEmpleado)
                        IdHorarioAsignacion = Globales.AdminNET.Insert_SQL("Insert into HorariosAsignacion (idEmpleado,FechaInicio,Estatus,FrecuenciaRotacion,OrdenAplicacion) values (" & IdEmpleado & ",getdate(),1,'S',1) SELECT SCOPE_IDENTITY()")
                        Globales.AdminNET.Execute_SQL("Update Empleados set TieneHorario=1 where IdEmpleado=" & IdEmpleado)
                    End If
                    ClaveVieja = GridView1.GetRowCellValue(I, "Clave").ToString
                    ' Each grid row adds one definition. GetDay gives 0 for a day name it does not
                    ' recognise.
                    Globales.AdminNET.Execute_SQL("Insert into HorariosDefinicion (IdHorarioAsignacion,IdHorario,DiaSemana) values (" & IdHorarioAsignacion & "," & IdHorario & "," & GetDay(GridView1.GetRowCellValue(I, "Dia").ToString) & ")")
                    ' Any meal-type row marks the assignment with HorarioAlimentos=1. This code
                    ' never sets it back to 0.
                    If TipoHorario = 2 Then Globales.AdminNET.Execute_SQL("Update HorariosAsignacion set HorarioAlimentos=1 where IdHorarioAsignacion=" & IdHorarioAsignacion)
                Else
                    If ClaveVieja <> GridView1.GetRowCellValue(I, "Clave").ToString Then
                        IdEmpleado = Globales.AdminNET.Select_Int("Select IdEmpleado from empleados where codigoempleado='" & Replace(GridView1.GetRowCellValue(I, "Clave").ToString, "'", "''") & "'")
                        ' Merge mode reuses the employee's existing assignment and creates one
                        ' only when the lookup returns 0.
                        IdHorarioAsignacion = Globales.AdminNET.Select_Int("select IdHorarioAsignacion from HorariosAsignacion where idempleado=" & IdEmpleado)
                        If IdHorarioAsignacion = 0 Then
                            IdHorarioAsignacion = Globales.AdminNET.Insert_SQL("Insert into HorariosAsignacion (idEmpleado,FechaInicio,Estatus,FrecuenciaRotacion,OrdenAplicacion) values (" & IdEmpleado & ",getdate(),1,'S',1) SELECT SCOPE_IDENTITY()")
                        End If
                        Globales.AdminNET.Execute_SQL("Update Empleados set TieneHorario=1 where IdEmpleado=" & IdEmpleado)
                    End If
                    ClaveVieja = GridView1.GetRowCellValue(I, "Clave").ToString
                    ' Looks for a definition with the same assignment, schedule type and weekday.
                    ' For example, a Labores row for Martes replaces the Labores schedule on day 2
                    ' but leaves a meal schedule on day 2 untouched. When nothing matches, a new
                    ' definition is inserted.
                    Dim IdHorarioDefinicion As Integer = Globales.AdminNET.Select_Int("select IdHorarioDefinicion from HorariosDefinicion d inner join HorariosListado l on d.IdHorario=l.IdHorario where IdHorarioAsignacion=" & IdHorarioAsignacion & " AND L.TipoHorario=" & TipoHorario & " and diasemana=" & GetDay(GridView1.GetRowCellValue(I, "Dia").ToString))
                    If IdHorarioDefinicion > 0 Then
                        Globales.AdminNET.Execute_SQL("update HorariosDefinicion set IdHorario=" & IdHorario & " where idhorariodefinicion=" & IdHorarioDefinicion)
                    Else
                        Globales.AdminNET.Execute_SQL("Insert into HorariosDefinicion (IdHorarioAsignacion,IdHorario,DiaSemana) values (" & IdHorarioAsignacion & "," & IdHorario & "," & GetDay(GridView1.GetRowCellValue(I, "Dia").ToString) & ")")
                    End If
                    If TipoHorario = 2 Then Globales.AdminNET.Execute_SQL("Update HorariosAsignacion set HorarioAlimentos=1 where IdHorarioAsignacion=" & IdHorarioAsignacion)
                End If
            End If
        Next
        ' OK tells the caller the update pass finished.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' The inverse of ObtieneDia: Lunes is 1 through Sabado 6, and any other text gives 0, which is
    ''' then stored as DiaSemana.
    ''' </summary>
    Private Function GetDay(Dia As String) As Integer
        Dim Result As Integer = 0
        Select Case Dia
            Case "Lunes"
                Result = 1
            Case "Martes"
                Result = 2
            Case "Miercoles"
                Result = 3
            Case "Jueves"
                Result = 4
            Case "Viernes"
                Result = 5
            Case "Sabado"
                Result = 6
        End Select
        Return Result
    End Function
End Class
