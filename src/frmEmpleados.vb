' Lists employees in a grid and offers export, a template copy, record sync and Excel import.
' CargaDatos refills the shared Plantilla table and is the single reload path. Form load, the
' Refrescar button, the eActualizoCatalogo event, a finished sync and an accepted import all call
' it. Actions other than export and double-click check IdPerfiles first. The catalog-event
' subscription made on load is dropped when the form closes.
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Data.OleDb

Public Class frmEmpleados
    Private Sub frmEmpleados_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CargaDatos()
        ' Subscribed only after the first load. It is paired with the RemoveHandler in FormClosed
        ' so that the event source stops calling into a closed form.
        AddHandler Eventos.eActualizoCatalogo, AddressOf RefrescaDatos
    End Sub
    Private Sub RefrescaDatos()
        CargaDatos()
    End Sub
    Private Sub CargaDatos()
        ' Fill adds rows to the existing table, so clearing first keeps each reload from stacking
        ' duplicate rows.
        AdminNETDataSet.Plantilla.Clear()
        ' When IdPerfiles equals 2, rows come from this inline query. Any other value uses the
        ' designer TableAdapter.
        If IdPerfiles = 2 Then
            Dim Conexion As New SqlConnection(AdminNET.Conexion)
            ' Only employees whose estadoempleado is not 'B' are kept. They must also be in a
            ' department whose idempleado belongs to the employee linked to @usuario. CURP and RFC
            ' take the yymmdd part of the birth date: style 112 gives 19850423, and
            ' SUBSTRING(…,3,6) gives 850423, which sits between the stored prefix and suffix.
            Dim Adaptador As New SqlDataAdapter("SELECT        0 AS Seleccionado, e.idempleado, d.Descripcion AS Departamento, p.descripcion AS Puesto, e.codigoempleado AS Clave, e.nombre, e.apellidopaterno, e.apellidomaterno, e.fechanacimiento, e.lugarnacimiento, 
                         dbo.fn_EdoCivil(e.estadocivil) AS EstadoCivil, CASE WHEN sexo = 'M' THEN 'Masculino' ELSE 'Femenino' END AS Sexo, e.curpi + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.curpf AS CURP, 
                         e.numerosegurosocial AS NSS, e.rfc + SUBSTRING(CONVERT(varchar, e.fechanacimiento, 112), 3, 6) + e.homoclave AS RFC, e.cuentapagoelectronico AS CuentaPago, e.estadoempleado, e.fechaalta, e.CorreoElectronico, 
                         e.ClaveEmpresa, e.sUserID AS ClaveReloj
FROM            Empleados AS e LEFT OUTER JOIN
                         Departamentos AS d ON e.iddepartamento = d.IdDepartamento LEFT OUTER JOIN
                         Puestos AS p ON e.idpuesto = p.idpuesto where estadoempleado<>'B' AND e.iddepartamento in (select iddepartamento from departamentos where departamentos.idempleado in (select X.idempleado from Empleados X inner join usuarios u on X.idempleado=u.idempleado where usuario=@usuario))", Conexion)
            ' The If operator keeps the parameter value from being Nothing when no user is set.
            Adaptador.SelectCommand.Parameters.AddWithValue("@usuario", If(UsuarioActivo, String.Empty))
            ' The adapter opens and closes the connection itself, because it is passed in closed.
            Adaptador.Fill(AdminNETDataSet.Plantilla)
        Else
            PlantillaTableAdapter.Fill(AdminNETDataSet.Plantilla)
        End If

    End Sub

    Private Sub btnRefrescar_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRefrescar.ItemClick
        CargaDatos()
    End Sub

    Private Sub btnDescargar_ItemClick(sender As Object, e As ItemClickEventArgs)

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        ' Takes the idempleado of the focused row, converted implicitly to Int32.
        Dim IdEmpleado As Int32 = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "idempleado")
        Dim Opc As New frmExpediente

        Opc.IdEmpleado = IdEmpleado
        ' Shown non-modally, so each double-click opens another expediente window.
        Opc.Show()
    End Sub

    Private Sub frmEmpleados_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub frmEmpleados_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler Eventos.eActualizoCatalogo, AddressOf RefrescaDatos
        ' Releases and clears the Empleados reference after the handler is removed, so nothing
        ' refers to this closed instance.
        Empleados.Dispose()
        Empleados = Nothing
    End Sub

    Private Sub brnDescargaPlantilla_ItemClick(sender As Object, e As ItemClickEventArgs) Handles brnDescargaPlantilla.ItemClick
        ' Timestamp parts are not zero-padded. Month 3 and day 5 appear as "_3_5_".
        Dim NombreArchivo As String = "PlantillaActiva" & Now.Year & "_" & Now.Month & "_" & Now.Day & "_" & Now.Hour & "_" & Now.Minute & "_" & Now.Second
        Functions.DescargarExcel(GridControl1, "Plantilla", "Plantilla de personal", "Empresa Ejemplo", NombreArchivo)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ' Any IdPerfiles above 1 is refused. Only values of 1 or lower reach the copy.
        If IdPerfiles > 1 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("No " & vbCrLf &
            "permiso para ingresar a esta opcion", "Aviso", MessageBoxButtons.OK)
        Else
            Dim ArchivoOrigen As String = Application.StartupPath & "\Reportes\" & "LayoutEmpleados.xls"
            ' The name is unique only to the second. A second copy within the same second targets
            ' an existing file, which CopyFile without overwrite rejects.
            Dim ArchivoDestino As String = Application.StartupPath & "\Descargas" & "\LayoutEmpleados" & Now.Year & "_" & Now.Month & "_" & Now.Day & "_" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls"
            ' Creates Descargas beforehand so that the copy has a target folder.
            If Not Directory.Exists(Application.StartupPath & "\Descargas") Then
                Directory.CreateDirectory(Application.StartupPath & "\Descargas")
            End If
            My.Computer.FileSystem.CopyFile(ArchivoOrigen, ArchivoDestino)
            ' Opens the Descargas folder in the shell so the user can find the copied template.
            System.Diagnostics.Process.Start(Application.StartupPath & "\Descargas")
        End If
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        If IdPerfiles > 1 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("No tienes permiso para ingresar a esta opcion", "Aviso", MessageBoxButtons.OK)
        Else
            Functions.ShowWaiter()
            ' Sync runs between ShowWaiter and CloseWaitrer. The grid reload comes afterwards so
            ' that it shows the fetched records.
            Dim Sync As New clsEmpleados(0)
            Sync.ObtenerRegistros()
            Functions.CloseWaitrer()
            CargaDatos()
        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        If IdPerfiles > 1 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("No tienes permiso para ingresar a esta opcion", "Aviso", MessageBoxButtons.OK)
        Else
            Me.XtraOpenFileDialog1.AddExtension = True
            Me.XtraOpenFileDialog1.AllowDragDrop = True
            ' Starts in Descargas, where the template copies are written.
            Me.XtraOpenFileDialog1.InitialDirectory = Application.StartupPath & "\Descargas"
            Me.XtraOpenFileDialog1.Multiselect = False
            Me.XtraOpenFileDialog1.Title = "Seleccionar archivo..."
            If Me.XtraOpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ProcesaExcel(Me.XtraOpenFileDialog1.FileName)
            End If
        End If
    End Sub
    Private Sub ProcesaExcel(ByVal File As String)

        ' The Jet provider with Excel 8.0 reads legacy .xls workbooks. By default it takes the
        ' sheet's first row as column names.
        Dim ConnectionString As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Extended Properties = 'Excel 8.0;';Data Source=" & File & ";")
        ' Reads the whole sheet named Hoja1. A workbook without that sheet makes Fill throw.
        Dim dataAdapter As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM [Hoja1$]", ConnectionString)
        Dim ds As DataTable = New DataTable()
        ds.TableName = "Data"
        dataAdapter.Fill(ds)
        ' Closes any open ribbon application-button content before the modal import dialog takes
        ' over.
        Me.RibbonControl.HideApplicationButtonContentControl()
        Dim Opc As New frmImportarEmpleados
        ' The import form receives the raw sheet table. The grid reloads only when that form
        ' returns OK.
        Opc.Table = ds
        Opc.ShowDialog()
        If Opc.DialogResult = DialogResult.OK Then
            CargaDatos()
        End If

    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem7.ItemClick
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        If IdPerfiles > 1 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("No tienes permiso para ingresar a esta opcion", "Aviso", MessageBoxButtons.OK)
        Else
            ' Same template copy as BarButtonItem4, gated by the same IdPerfiles rule.
            Dim ArchivoOrigen As String = Application.StartupPath & "\Reportes\" & "LayoutEmpleados.xls"
            Dim ArchivoDestino As String = Application.StartupPath & "\Descargas" & "\LayoutEmpleados" & Now.Year & "_" & Now.Month & "_" & Now.Day & "_" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls"
            If Not Directory.Exists(Application.StartupPath & "\Descargas") Then
                Directory.CreateDirectory(Application.StartupPath & "\Descargas")
            End If
            My.Computer.FileSystem.CopyFile(ArchivoOrigen, ArchivoDestino)
            System.Diagnostics.Process.Start(Application.StartupPath & "\Descargas")
        End If
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        If IdPerfiles > 1 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("No tienes permiso para ingresar a esta opcion", "Aviso", MessageBoxButtons.OK)
        Else
            ' Same file-pick and import flow as BarButtonItem3.
            Me.XtraOpenFileDialog1.AddExtension = True
            Me.XtraOpenFileDialog1.AllowDragDrop = True
            Me.XtraOpenFileDialog1.InitialDirectory = Application.StartupPath & "\Descargas"
            Me.XtraOpenFileDialog1.Multiselect = False
            Me.XtraOpenFileDialog1.Title = "Seleccionar archivo..."
            If Me.XtraOpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ProcesaExcel(Me.XtraOpenFileDialog1.FileName)
            End If
        End If
    End Sub

    Private Sub RibbonControl_Click(sender As Object, e As EventArgs) Handles RibbonControl.Click

    End Sub
End Class
