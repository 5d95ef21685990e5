' Lets the user pick an active employee from a grid grouped by department and then choose a
' Saturday rest date for them. The constructor sets the date editor's minimum to today and loads
' upcoming holidays into DisabledDays. The calendar's DisableCalendarDate handler combines those
' holidays with a Saturday-only rule. On load, every employee whose status is not 'B' is bound to
' the grid, grouped by department and collapsed. Double-clicking a data row copies the payroll id
' and name into the text boxes and enables the date editor.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Calendar
Imports DX_AdminRelojes.AdminNETDataSetTableAdapters

Public Class frmSabadosDescanso

    Public Property Departments As List(Of Departamento)
    Public Property Employees As List(Of Empleado)
    ''' <summary>
    ''' Dates the calendar must refuse even when they fall on a Saturday; only CheckHolidays fills
    ''' it.
    ''' </summary>
    Public Property DisabledDays As List(Of Date)


    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Past dates cannot be chosen, which matches CheckHolidays loading only holidays from
        ' today onward.
        datInicial.Properties.MinValue = Date.Today
        ' Created before CheckHolidays runs, because that method adds to it and the calendar
        ' handler iterates it.
        DisabledDays = New List(Of Date)

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        CheckHolidays()

    End Sub

    Private Sub frmSabadosDescanso_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The parameterless overload returns employees from every department; when it returns
        ' none, only the message is shown and the grid stays unbound.
        Employees = GetEmployees()
        If Employees.Count > 0 Then

            grdEmpleados.DataSource = Employees

            ' Columns are addressed by position, so indices 0 to 4 depend on the order of
            ' Empleado's public properties. Columns 3 and 4 are hidden, but doubleClicRow still
            ' reads IdDepartamento and IdEmpleadoNominas by field name.
            bgridEmployees.OptionsBehavior.Editable = False
            bgridEmployees.Columns.Item(0).Caption = "Nombre"
            bgridEmployees.Columns.Item(0).VisibleIndex = 0
            bgridEmployees.Columns.Item(0).Width = 160

            bgridEmployees.Columns.Item(1).Caption = "Puesto"
            bgridEmployees.Columns.Item(1).VisibleIndex = 1
            bgridEmployees.Columns.Item(1).Width = 100

            bgridEmployees.Columns.Item(2).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            bgridEmployees.Columns.Item(2).AppearanceCell.TextOptions.VAlignment = VertAlignment.Center
            bgridEmployees.Columns.Item(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            bgridEmployees.Columns.Item(2).Caption = "Departamento"
            bgridEmployees.Columns.Item(2).VisibleIndex = 2
            bgridEmployees.Columns.Item(2).Width = 100
            bgridEmployees.Columns.Item(3).Visible = False
            bgridEmployees.Columns.Item(4).Visible = False

            ' BeginSort and EndSort batch the regrouping into one refresh. Finally guarantees
            ' EndSort runs even if grouping throws, so the view is not left in a suspended state.
            bgridEmployees.BeginSort()
            Try
                bgridEmployees.ClearGrouping()
                bgridEmployees.Columns.Item(2).GroupIndex = 0
            Catch ex As Exception
                DevExpress.XtraEditors.XtraMessageBox.Show("Error en la agrupación",
                                                           "Sábados de descanso",
                                                            MessageBoxButtons.OK,
                                                            MessageBoxIcon.Error)
            Finally
                bgridEmployees.EndSort()
            End Try

            ' Groups start collapsed, so the user expands a department to reach its employees.
            bgridEmployees.CollapseAllGroups()
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show("No cuenta personal para este departamento",
                                                      "Sábados de descanso",
                                                       MessageBoxButtons.OK,
                                                       MessageBoxIcon.Error)
        End If
    End Sub

    Private Function GetDepartments() As List(Of Departamento)
        Dim _departamentos As New List(Of Departamento)
        ' Each department row triggers its own employee query through the Integer overload, so N
        ' departments cost N+1 queries. Departments without active employees are still added, with
        ' an empty list.
        Dim dtData As DataTable = Globales.AdminNET.Get_Data("SELECT IdDepartamento,LTRIM( Descripcion ) AS 'Departamento' " &
                                                             "FROM Departamentos WITH(NOLOCK) " &
                                                             "ORDER BY Descripcion", "Data")
        If dtData.Rows.Count > 0 Then
            For Each row As DataRow In dtData.Rows
                Dim _depto As New Departamento
                _depto.Departamento = row.Item("Departamento")
                ' The value passed is the department's IdDepartamento.
                _depto.Empleados = GetEmployees(CInt(row.Item("IdDepartamento")))
                _departamentos.Add(_depto)
            Next
        End If
        Return _departamentos
    End Function

    Private Function GetEmployees() As List(Of Empleado)
        Dim _empleados As New List(Of Empleado)
        ' Leaves out employees whose estadoempleado is 'B' and orders rows by trimmed name, then
        ' position. The inner joins also drop employees without a matching position or department.
        Dim dtData As DataTable = Globales.AdminNET.Get_Data("
        SELECT LTrim(E.nombrelargo) As Nombre, LTrim(P.descripcion) As Puesto, D.Descripcion As Departamento, E.idempleadoNominas, E.iddepartamento
              FROM Empleados     AS E 
        INNER JOIN Puestos       AS P On E.idpuesto = P.idpuesto 
        INNER JOIN Departamentos AS D On E.iddepartamento = D.IdDepartamento
        WHERE (E.estadoempleado <> 'B') 
        ORDER BY LTrim(E.nombrelargo), LTrim(P.descripcion)", "Data")
        If dtData.Rows.Count > 0 Then
            For Each row As DataRow In dtData.Rows
                Dim _emp As New Empleado
                _emp.Nombre = row.Item("Nombre")
                _emp.Puesto = row.Item("Puesto")
                _emp.Departamento = row.Item("Departamento")
                _emp.IdDepartamento = CInt((row.Item("iddepartamento")))
                ' CInt throws if either id column is DBNull, which aborts the whole load.
                _emp.IdEmpleadoNominas = CInt((row.Item("idempleadoNominas")))
                _empleados.Add(_emp)
            Next
        End If
        Return _empleados
    End Function

    Private Function GetEmployees(idEmpleado As Integer) As List(Of Empleado)
        Dim _empleados As New List(Of Empleado)
        ' The department filter sits in the join condition. Only Nombre, Puesto and Departamento
        ' are selected, so the id properties of these Empleado objects are never set.
        Dim dtData As DataTable = Globales.AdminNET.Get_Data("
        SELECT LTrim(E.nombrelargo) As Nombre, LTrim(P.descripcion) As Puesto, D.Descripcion As Departamento
              FROM Empleados     AS E 
        INNER JOIN Puestos       AS P On E.idpuesto = P.idpuesto 
        INNER JOIN Departamentos AS D On E.iddepartamento = D.IdDepartamento AND E.iddepartamento = " & idEmpleado & "
        WHERE (E.estadoempleado <> 'B') 
        ORDER BY LTrim(E.nombrelargo), LTrim(P.descripcion)", "Data")
        If dtData.Rows.Count > 0 Then
            For Each row As DataRow In dtData.Rows
                Dim _emp As New Empleado
                _emp.Nombre = row.Item("Nombre")
                _emp.Puesto = row.Item("Puesto")
                _emp.Departamento = row.Item("Departamento")
                _empleados.Add(_emp)
            Next
        End If
        Return _empleados
    End Function

    Private Sub doubleClicRow(sender As Object, e As EventArgs) Handles bgridEmployees.DoubleClick

        Dim vista As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Double-clicks on group rows or headers give a non-data handle and are ignored.
        If Not vista.IsDataRow(vista.FocusedRowHandle) Then Exit Sub
        Dim nombre As String = CStr(vista.GetFocusedRowCellValue("Nombre"))
        Dim idDepartamento As Integer = CInt(vista.GetFocusedRowCellValue("IdDepartamento"))
        Dim idEmpleado As Integer = CInt(vista.GetFocusedRowCellValue("IdEmpleadoNominas"))

        Me.txtNomina.Text = idEmpleado.ToString
        Me.txtNombre.Text = nombre
        ' The date editor stays unusable until an employee has been chosen.
        Me.datInicial.Enabled = True
    End Sub


    Private Sub datInicial_DisableCalendarDate(sender As Object, e As DisableCalendarDateEventArgs) _
                                                                Handles datInicial.DisableCalendarDate
        ' Two independent checks both set IsDisabled. A Friday is disabled by the first check. A
        ' Saturday that equals a holiday in DisabledDays is disabled by the loop. Any other
        ' Saturday stays enabled.
        If e.Date.DayOfWeek <> DayOfWeek.Saturday Then 'Deshabilitamos todos los días excepto sábados
            e.IsDisabled = True
        End If
        If DisabledDays.Count > 0 Then
            For Each Days In DisabledDays
                ' The comparison uses the full Date value, so a holiday only matches when its time
                ' part equals that of e.Date.
                If e.Date = Days Then e.IsDisabled = True
            Next
        End If
    End Sub

    Private Sub CheckHolidays()
        ' The current date is written into the SQL text as a formatted string, so only holidays on
        ' or after today are loaded.
        Dim _sql As String = "Select Fecha FROM  [DiasFeriados]  WITH(NOLOCK) WHERE FECHA >= '" & Date.Now.ToString("yyy-MM-dd") & "' "
        Dim dtData As DataTable = Globales.AdminNET.Get_Data(_sql, "Vacaciones")
        If dtData.Rows.Count > 0 Then
            For Each row As DataRow In dtData.Rows
                ' CDate throws on a null Fecha, and because this runs from the constructor, the
                ' form would fail to open.
                DisabledDays.Add(CDate(row.Item("Fecha")))
            Next
        End If
    End Sub

End Class
