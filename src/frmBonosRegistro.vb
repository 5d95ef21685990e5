Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid


Public Class frmBonosRegistro
    Public Fperiodo As New frmEligePeriodo
    Private Periodo, PeriodoA As Integer
    Private FechaIn, FechaFn As String
    Private IdGerente As Integer
    Private IdDepartamento As Integer
    Private Entrar As String

    Public PPEriodo As Integer


    Private Sub frmBonosRegistro_Load(sender As Object, e As EventArgs) Handles Me.Load


        Periodo = AdminNET.Select_Int("select periodo from BonosPeriodos where estatus=0")
        FechaIn = AdminNET.Select_Str("select SUBSTRING(CONVERT(VARCHAR,FORMAT(FechaInicial,N'O')),1,7) AS FechaI from ListaAsistenciaPeriodos where estatus=0")
        FechaFn = AdminNET.Select_Str(" select SUBSTRING(CONVERT(VARCHAR,FORMAT(FechaFinal,N'O')),1,7) AS FechaF from ListaAsistenciaPeriodos where estatus=0")

        If Convert.ToInt32(Mid(FechaIn, 6, 2)) < Convert.ToInt32(Mid(FechaFn, 6, 2)) Then
            PeriodoA = Convert.ToInt32(Mid(FechaIn, 1, 4)) * 100 + Convert.ToInt32(Mid(FechaFn, 6, 2))
        Else
            PeriodoA = Convert.ToInt32(Mid(FechaIn, 1, 4)) * 100 + Convert.ToInt32(Mid(FechaIn, 6, 2))
        End If

        If Periodo <> PeriodoA Then
            Periodo = PeriodoA

            AdminNET.Execute_SQL("UPDATE BonosPeriodos SET Estatus = 1")
            AdminNET.Execute_SQL("insert into BonosPeriodos (periodo,mes,anio,estatus) values (" & Periodo & "," & Mid(Convert.ToString(Periodo), 5, 2) & "," & Mid(Convert.ToString(Periodo), 1, 4) & ",0)")

        End If

        IdGerente = AdminNET.Select_Int("select IdEmpleado from Usuarios where usuario='" & Replace(UsuarioActivo, "'", "''") & "'")
        IdDepartamento = AdminNET.Select_Int("select IdDepartamento from Departamentos where IdEmpleado=" & IdGerente)

        Dim Perfil As Integer = AdminNET.Select_Int("select Perfil from Usuarios where IdEmpleado=" & IdGerente)
        Dim Conexion As New SqlConnection(AdminNET.Conexion)
        Dim Adaptador As New SqlDataAdapter
        Dim Supervisor As Integer = AdminNET.Select_Int("Select COUNT(IdDepartamento) from Departamentos where IdBonos In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")

        If Supervisor <> 0 Or UsuarioActivo = "USRALMACEN" Or UsuarioActivo = "USRCOBRANZA" Then
            If UsuarioActivo = "USRCOBRANZA" Then
                Adaptador = New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & Periodo & " And e.idempleado IN (select idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Coordinadora de cobranza','Cobrador','Cajera')))", Conexion)
                Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
            End If
            If UsuarioActivo <> "USRALMACEN" And UsuarioActivo <> "USRCOBRANZA" Then
                Adaptador = New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & Periodo & " And e.idempleado IN (
                                                        select idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdBonos in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')))", Conexion)
                Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
            End If
            If UsuarioActivo = "USRALMACEN" Then
                Adaptador = New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & Periodo & " And e.idempleado In(SELECT idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Jefe De Almacen','Almacenista','Chofer')))", Conexion)
                Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
            End If
        Else
            If Perfil = 1 Then
                Adaptador = New SqlDataAdapter("SELECT E.nombrelargo,
			                                                   C.Descripcion,
			                                                   ISNULL(NULLIF( D.PorcBono, 0), 0) AS PorcBono,
			                                                   C.Monto AS MontoBase,
			                                                   ISNULL(NULLIF( D.Monto, 0), 0) AS Monto,  
			                                                   EsFijo, 
			                                                   ISNULL(NULLIF( D.Observaciones, ''), '') AS Observaciones,  
			                                                   0 AS iddepartamento
		                                                FROM  BonosDetalle D WITH(NOLOCK)
                                                   RIGHT JOIN BonosRelacion R WITH(NOLOCK) ON D.IdBono = R.IdBono AND D.IdEmpleado = R.IdEmpleado AND D.Periodo = " & Periodo & " 
                                                   LEFT JOIN BonosCatalogo  C ON R.IdBono     = C.IdBono 
                                                   LEFT JOIN Empleados      E ON R.IdEmpleado = E.idempleado
		                                                ORDER BY E.nombrelargo", Conexion)
                Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
            Else
                Adaptador = New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & Periodo & " And IdGerente =" & IdGerente, Conexion)
                Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
            End If
        End If
        lblStatus.Caption = "Guardado"
        If AdminNETDataSet.vBonosDetalle.Rows.Count = 0 Then
            If Perfil = 1 Then
                Adaptador = New SqlDataAdapter("select nombrelargo, Descripcion,case when c.EsFijo=1 then 100 else 0 end as PorcBono, c.Monto as MontoBase, case when c.EsFijo=1 then c.Monto else 0 end as Monto,c.EsFijo,'' as Observaciones,iddepartamento from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono inner join Empleados e on r.IdEmpleado=e.idempleado", Conexion)
                Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
            Else
                If Supervisor <> 0 Or UsuarioActivo = "USRALMACEN" Or UsuarioActivo = "USRCOBRANZA" Then
                    If UsuarioActivo = "USRCOBRANZA" Then
                        Adaptador = New SqlDataAdapter("select nombrelargo, Descripcion,case when c.EsFijo=1 then 100 else 0 end as PorcBono, c.Monto as MontoBase, case when c.EsFijo=1 then c.Monto else 0 end as Monto,c.EsFijo,'' as Observaciones,iddepartamento from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono inner join Empleados e on r.IdEmpleado=e.idempleado where e.idempleado IN (select idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Coordinadora de cobranza','Cobrador','Cajera')))", Conexion)
                        Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
                    End If
                    If UsuarioActivo <> "USRALMACEN" And UsuarioActivo <> "USRCOBRANZA" Then
                        Adaptador = New SqlDataAdapter("select nombrelargo, Descripcion,case when c.EsFijo=1 then 100 else 0 end as PorcBono, c.Monto as MontoBase, case when c.EsFijo=1 then c.Monto else 0 end as Monto,c.EsFijo,'' as Observaciones,iddepartamento from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono inner join Empleados e on r.IdEmpleado=e.idempleado where e.idempleado IN (select idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdBonos in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')))", Conexion)
                        Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
                    End If
                    If UsuarioActivo = "USRALMACEN" Then
                        Adaptador = New SqlDataAdapter("select nombrelargo, Descripcion,case when c.EsFijo=1 then 100 else 0 end as PorcBono, c.Monto as MontoBase, case when c.EsFijo=1 then c.Monto else 0 end as Monto,c.EsFijo,'' as Observaciones,iddepartamento from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono inner join Empleados e on r.IdEmpleado=e.idempleado where e.idempleado In(SELECT idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Jefe De Almacen','Almacenista','Chofer')))", Conexion)
                        Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
                    End If
                Else
                    Adaptador = New SqlDataAdapter("select nombrelargo, Descripcion,case when c.EsFijo=1 then 100 else 0 end as PorcBono, c.Monto as MontoBase, case when c.EsFijo=1 then c.Monto else 0 end as Monto,c.EsFijo,'' as Observaciones,iddepartamento from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono inner join Empleados e on r.IdEmpleado=e.idempleado where iddepartamento=" & IdDepartamento, Conexion)
                    Adaptador.Fill(AdminNETDataSet.vBonosDetalle)
                End If
            End If
            btnBorrar.Enabled = False
            lblStatus.Caption = "No se ha guardado"
        End If

        If UsuarioActivo = "USRNOMINA1" Or UsuarioActivo = "USRNOMINA2" Then
            colMonto.OptionsColumn.ReadOnly = False
            colMonto.OptionsColumn.AllowEdit = True
        End If

    End Sub

    Private Sub GridView1_ShowingEditor(sender As Object, e As CancelEventArgs) Handles GridView1.ShowingEditor
        If GridView1.FocusedColumn.FieldName = "PorcBono" Then
            Dim Fijo As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "EsFijo")
            If Fijo = 1 Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub GridView1_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If GridView1.FocusedColumn.FieldName = "PorcBono" Then
            If String.IsNullOrEmpty(Convert.ToString(e.Value)) = False Then
                Dim PorcSet As Double = e.Value
                If PorcSet < 0 Then
                    e.ErrorText = "No puedes establecer un porcentaje en negativo"
                    e.Valid = False
                ElseIf PorcSet > 100 Then
                    e.ErrorText = "No puedes establecer un porcentaje mayor a cien"
                    e.Valid = False
                Else
                    e.ErrorText = ""
                    e.Valid = True
                End If
            End If
        End If
    End Sub

    Private Sub btnGuarda_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGuarda.ItemClick
        RibbonPageGroup1.ItemLinks(0).Focus()
        AdminNET.Execute_SQL("delete from BonosDetalle where Periodo=" & Periodo & "")

        For i = 0 To GridView1.RowCount - 1
            Try
                If GridView1.IsGroupRow(i) = False Then
                    AdminNET.Execute_SQL("insert into BonosDetalle (IdBono,IdEmpleado,Periodo,PorcBono,Monto,FechaRegistro,IdGerente,Estatus,Observaciones) values ((select idbono from bonoscatalogo where descripcion='" & Replace(GridView1.GetRowCellValue(i, "Descripcion").ToString, "'", "''") & "'),(select idempleado from empleados where estadoempleado<>'B' AND nombrelargo='" & Replace(GridView1.GetRowCellValue(i, "nombrelargo").ToString, "'", "''") & "')," & Periodo & "," & CDbl(GridView1.GetRowCellValue(i, "PorcBono")) & "," & CDbl(GridView1.GetRowCellValue(i, "Monto")) & ",Getdate()," & IdGerente & ",0,'" & Replace(GridView1.GetRowCellValue(i, "Observaciones").ToString, "'", "''") & "')")
                    Application.DoEvents()
                End If
            Catch ex As Exception

            End Try
        Next

        XtraMessageBox.Show("Se guardaron todos los registros correctamente", "Asignación de Bonos", MessageBoxButtons.OK, MessageBoxIcon.Information)
        lblStatus.Caption = "Guardado"
    End Sub

    Private Sub btnBorrar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnBorrar.ItemClick
        AdminNET.Execute_SQL("delete from BonosDetalle where Periodo=" & Periodo)
        Me.Close()
    End Sub

    Private Sub btnReestablecerr_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnReestablecerr.ItemClick

        AdminNETDataSet.vBonosDetalle.Clear()
        If IdPerfiles = 1 Then
            AdminNET.Execute_SQL("delete from BonosDetalle where Periodo=" & Periodo & " and IdEmpleado in (select idempleado from empleados where estadoempleado<>'B')")
            Dim Conexion1 As New SqlConnection(AdminNET.Conexion)
            Dim Adaptador1 As New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & Periodo, Conexion1)
            Adaptador1 = New SqlDataAdapter("select nombrelargo, Descripcion,case when c.EsFijo=1 then 100 else 0 end as PorcBono, c.Monto as MontoBase, case when c.EsFijo=1 then c.Monto else 0 end as Monto,c.EsFijo,'' as Observaciones,iddepartamento from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono inner join Empleados e on r.IdEmpleado=e.idempleado", Conexion1)
            Adaptador1.Fill(AdminNETDataSet.vBonosDetalle)
        Else
            AdminNET.Execute_SQL("delete from BonosDetalle where Periodo=" & Periodo & " and IdEmpleado in (select idempleado from empleados where estadoempleado<>'B' and iddepartamento=" & IdDepartamento & ")")
            Dim Conexion1 As New SqlConnection(AdminNET.Conexion)
            Dim Adaptador1 As New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & Periodo, Conexion1)
            Adaptador1 = New SqlDataAdapter("select nombrelargo, Descripcion,case when c.EsFijo=1 then 100 else 0 end as PorcBono, c.Monto as MontoBase, case when c.EsFijo=1 then c.Monto else 0 end as Monto,c.EsFijo,'' as Observaciones,iddepartamento from BonosRelacion r inner join BonosCatalogo c on r.IdBono=c.IdBono inner join Empleados e on r.IdEmpleado=e.idempleado where iddepartamento=" & IdDepartamento, Conexion1)
            Adaptador1.Fill(AdminNETDataSet.vBonosDetalle)
        End If
        btnBorrar.Enabled = False
        lblStatus.Caption = "No se ha guardado"
    End Sub

    Private Sub frmBonosRegistro_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        If fBonosRegistro IsNot Nothing Then
            fBonosRegistro.Dispose()
            fBonosRegistro = Nothing
        End If

    End Sub

    Private Sub GridView1_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles GridView1.CellValueChanging
        If e.Column.FieldName = "PorcBono" Then
            If String.IsNullOrEmpty(Convert.ToString(e.Value)) = False And IsNumeric(e.Value) Then
                Dim Porcentaje As Double = e.Value
                Dim PorcCalculado As Double = 0
                Dim MontoBase As Double = GridView1.GetRowCellValue(e.RowHandle, "MontoBase")
                PorcCalculado = (Porcentaje / 100) * MontoBase
                GridView1.SetRowCellValue(e.RowHandle, "Monto", PorcCalculado)
            Else
                GridView1.SetRowCellValue(e.RowHandle, "PorcBono", Math.Round(0))
                GridView1.SetRowCellValue(e.RowHandle, "Monto", 0)
            End If
        End If
        If e.Column.FieldName = "Monto" Then
            If String.IsNullOrEmpty(Convert.ToString(e.Value)) = False And IsNumeric(e.Value) Then
                If CDbl(e.Value) <> 0 Then
                    If CDbl(e.Value) <= CDbl(GridView1.GetRowCellValue(e.RowHandle, "MontoBase")) Then
                        Dim MontoBono As Double = e.Value
                        Dim PorcCalculado As Double = 0
                        Dim MontoBase As Double = GridView1.GetRowCellValue(e.RowHandle, "MontoBase")
                        PorcCalculado = MontoBono * 100 / MontoBase
                        GridView1.SetRowCellValue(e.RowHandle, "PorcBono", Math.Round(PorcCalculado))
                    Else
                        GridView1.SetRowCellValue(e.RowHandle, "PorcBono", Math.Round(0))
                        GridView1.SetRowCellValue(e.RowHandle, "Monto", 0)
                    End If
                End If
            Else
                GridView1.SetRowCellValue(e.RowHandle, "PorcBono", Math.Round(0))
                GridView1.SetRowCellValue(e.RowHandle, "Monto", 0)
            End If
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Dim Conexion1 As New SqlConnection(AdminNET.Conexion)
        Dim Adaptador1 As New SqlDataAdapter
        Fperiodo.ShowDialog()
        If Fperiodo.FechaI <> "" Then
            AdminNETDataSet.vBonosDetalle.Clear()
            FechaIn = Fperiodo.FechaI
            FechaFn = Fperiodo.FechaF

            If Convert.ToInt32(Mid(FechaIn, 4, 2)) < Convert.ToInt32(Mid(FechaFn, 4, 2)) Then
                PeriodoA = Convert.ToInt32(Mid(FechaIn, 7, 4)) * 100 + Convert.ToInt32(Mid(FechaFn, 4, 2))
            Else
                PeriodoA = Convert.ToInt32(Mid(FechaIn, 7, 4)) * 100 + Convert.ToInt32(Mid(FechaIn, 4, 2))
            End If
            Dim Perfil As Integer = AdminNET.Select_Int("select Perfil from Usuarios where IdEmpleado=" & IdGerente)
            Dim Supervisor As Integer = AdminNET.Select_Int("Select COUNT(IdDepartamento) from Departamentos where IdBonos In (Select X.idempleado from Empleados X inner join usuarios u On X.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')")

            If Supervisor <> 0 Or UsuarioActivo = "USRALMACEN" Or UsuarioActivo = "USRCOBRANZA" Then
                If UsuarioActivo = "USRCOBRANZA" Then
                    Adaptador1 = New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & PeriodoA & " And e.idempleado IN (select idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Coordinadora de cobranza','Cobrador','Cajera')))", Conexion1)
                    Adaptador1.Fill(AdminNETDataSet.vBonosDetalle)
                End If
                If UsuarioActivo <> "USRALMACEN" And UsuarioActivo <> "USRCOBRANZA" Then
                    Adaptador1 = New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & PeriodoA & " And e.idempleado IN (
                                                        select idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.IdBonos in (select X.idempleado from empleados x inner join usuarios u on x.idempleado=u.idempleado where usuario='" & Replace(UsuarioActivo, "'", "''") & "')))", Conexion1)
                    Adaptador1.Fill(AdminNETDataSet.vBonosDetalle)
                End If
                If UsuarioActivo = "USRALMACEN" Then
                    Adaptador1 = New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & PeriodoA & " And e.idempleado In(SELECT idempleado from Empleados e inner join Puestos p on e.idpuesto = p.idpuesto where estadoempleado<>'B' AND  p.idpuesto IN (SELECT idpuesto FROM Puestos WHERE descripcion IN ('Jefe De Almacen','Almacenista','Chofer')))", Conexion1)
                    Adaptador1.Fill(AdminNETDataSet.vBonosDetalle)
                End If
            Else
                If Perfil = 1 Then
                    Adaptador1 = New SqlDataAdapter("SELECT E.nombrelargo,
			                                                   C.Descripcion,
			                                                   ISNULL(NULLIF( D.PorcBono, 0), 0) AS PorcBono,
			                                                   C.Monto AS MontoBase,
			                                                   ISNULL(NULLIF( D.Monto, 0), 0) AS Monto,  
			                                                   EsFijo, 
			                                                   ISNULL(NULLIF( D.Observaciones, ''), '') AS Observaciones,  
			                                                   0 AS iddepartamento
		                                                FROM  BonosDetalle D WITH(NOLOCK)
                                                   RIGHT JOIN BonosRelacion R WITH(NOLOCK) ON D.IdBono = R.IdBono AND D.IdEmpleado = R.IdEmpleado AND D.Periodo = " & PeriodoA & " 
                                                   LEFT JOIN BonosCatalogo  C ON R.IdBono     = C.IdBono 
                                                   LEFT JOIN Empleados      E ON R.IdEmpleado = E.idempleado
		                                                ORDER BY E.nombrelargo", Conexion1)
                    Adaptador1.Fill(AdminNETDataSet.vBonosDetalle)
                Else
                    Adaptador1 = New SqlDataAdapter("select nombrelargo,Descripcion,PorcBono,c.Monto as MontoBase,d.Monto,EsFijo, Observaciones, 0 as iddepartamento from BonosDetalle d inner join BonosCatalogo c on d.IdBono=c.IdBono inner join Empleados e on d.IdEmpleado=e.idempleado where Periodo=" & PeriodoA & " And IdGerente =" & IdGerente, Conexion1)
                    Adaptador1.Fill(AdminNETDataSet.vBonosDetalle)
                End If
            End If
        End If
    End Sub
End Class
