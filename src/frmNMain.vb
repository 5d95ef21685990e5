' Main MDI window. On load it fills a grid with the attendance periods whose Estatus is nonzero,
' subscribes to status-bar messages and opens the start dashboard as a child. Each
' application-menu pin item checks IdPerfiles, closes the menu, and then either creates a child
' form or brings forward the one its outer variable already holds, so each screen is opened once
' while that variable is set. One item instead reloads the employee roster behind a wait indicator
' and uses Timer1 to clear the success message afterwards. Clicking a period row passes that row's
' dates and status to the attendance-list form.
Imports DevExpress.XtraEditors

Public Class frmNMain
    Private Sub frmNMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Periods with Estatus 0 are left out. GridControl4_Click reads these column names back by
        ' name, so renaming a column here means renaming it there too.
        Dim dtaListaPeriodos As DataTable = Globales.AdminNET.Get_Data("SELECT IdPeriodo,Estatus,FechaInicial,FechaFinal FROM ListaAsistenciaPeriodos WHERE Estatus <> 0", "ListaAsistenciaPeriodos")


        GridControl4.DataSource = dtaListaPeriodos


        lblStatus.Caption = "Listo"
        ' This subscription is undone in frmNMain_FormClosed, and the two must stay paired.
        ' Otherwise the event source keeps a reference to this form and keeps calling
        ' MuestraStatus after the form closes.
        AddHandler Main.Eventos.eMuestraStatus, AddressOf MuestraStatus


        ' TableroInicial is assigned to a variable declared outside this method, so the dashboard
        ' opened here stays reachable after Load returns.
        TableroInicial = New frmTableroInicial()
        TableroInicial.MdiParent = Me
        TableroInicial.Show()
    End Sub

    ''' <summary>
    ''' Muestra en la barra de estado los avisos que se envian con Main.Eventos.MuestraStatus.
    ''' </summary>
    Private Sub MuestraStatus(ByVal Texto As String)
        lblStatus.Caption = Texto
    End Sub

    Private Sub frmNMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' This uses the same AddressOf target as the Load handler, so the delegates compare equal
        ' and the handler is actually removed.
        RemoveHandler Main.Eventos.eMuestraStatus, AddressOf MuestraStatus
    End Sub

    Private Sub RibbonStatusBar_Merge(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonStatusBarMergeEventArgs) Handles RibbonStatusBar.Merge
        ' When a child MDI form's status bar is merged, its items are folded into this form's
        ' status bar so they appear in the main window.
        Me.StatusBar.MergeStatusBar(e.MergedChild)
    End Sub

    Private Sub RecentPinItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem1.ItemClick
        ' Unlike the other items, this one admits IdPerfiles 1 and 2. Any other value, for example
        ' 3, falls through with no message and nothing opens.
        If IdPerfiles = 1 Or IdPerfiles = 2 Then
            ' A non-Nothing reference means the form already exists, so it is only activated
            ' rather than opened a second time.
            If Empleados Is Nothing Then

                ' The application menu is hidden and DoEvents lets it repaint before the employee
                ' form is built, so the menu is not left drawn over the new window.
                RibbonControl.HideApplicationButtonContentControl()
                Application.DoEvents()
                Empleados = New frmEmpleados()
                Empleados.MdiParent = Me
                Empleados.Show()


            Else
                Empleados.Activate()

            End If
        End If
    End Sub

    Private Sub RecentPinItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem2.ItemClick
        ' Only IdPerfiles of 1 or lower continues: 1 proceeds and 2 gets the message. The menu is
        ' closed on this path as well, because Exit Sub skips the close further down.
        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opcion", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If


        lblStatus.Caption = "Se esta actualizando la plantilla de empleados..."
        RibbonControl.HideApplicationButtonContentControl()

        ' The wait indicator is shown before the Try, so the Finally block always has one to
        ' close.
        ShowWaiter()

        Try
            Dim RecCls As New clsEmpleados(0)
            ' The reload runs on the UI thread. The progress caption and the waiter stay on screen
            ' until it returns or throws.
            RecCls.ObtenerRegistros()
            lblStatus.Caption = "Plantilla actualizada correctamente"
            ' This starts a one-shot reset. The first Timer1 tick puts the caption back to Listo
            ' and disables the timer.
            Timer1.Enabled = True

            ' The event is raised only after a successful reload, so listeners are told about a
            ' refreshed catalog and never about a failed one.
            Eventos.ActualizoCatalogo()
        Catch
            ' On failure the progress text is replaced with the idle caption, and the original
            ' exception is rethrown to whoever raised this click.
            lblStatus.Caption = "Listo"
            Throw
        Finally
            ' The waiter is closed after the catalog update call returns or fails.
            CloseWaitrer()
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each time the timer is enabled it produces a single tick, because this handler turns it
        ' off again.
        lblStatus.Caption = "Listo"
        Timer1.Enabled = False
    End Sub

    Private Sub RecentPinItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem7.ItemClick

        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If


        RibbonControl.HideApplicationButtonContentControl()
        ' The same rule applies here: the outer reference decides between creating the
        ' administration form and activating the existing one.
        If CatalogoRelojes Is Nothing Then
            CatalogoRelojes = New frmRelojesAdministracion()
            CatalogoRelojes.MdiParent = Me
            CatalogoRelojes.Show()

        Else
            CatalogoRelojes.Activate()
        End If
    End Sub

    Private Sub RecentPinItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem6.ItemClick
        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If

        RibbonControl.HideApplicationButtonContentControl()
        ' A bonus catalog already referenced is reused, so repeated clicks never stack copies.
        If CatalogoBonos Is Nothing Then
            CatalogoBonos = New frmBonosCatalogo()
            CatalogoBonos.MdiParent = Me
            CatalogoBonos.Show()

        Else
            CatalogoBonos.Activate()
        End If
    End Sub

    Private Sub RecentPinItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem4.ItemClick
        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If

        RibbonControl.HideApplicationButtonContentControl()
        If CatalogoDeptos Is Nothing Then
            CatalogoDeptos = New frmCatalogoDeptos()
            CatalogoDeptos.Show()

        Else
            CatalogoDeptos.Activate()
        End If
    End Sub

    Private Sub RecentPinItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem5.ItemClick
        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If

        RibbonControl.HideApplicationButtonContentControl()
        ' The schedule form follows the same create-or-activate rule, keyed on CatalogoHorarios.
        If CatalogoHorarios Is Nothing Then
            CatalogoHorarios = New frmAdministracionHorarios()
            CatalogoHorarios.MdiParent = Me
            CatalogoHorarios.Show()

        Else
            CatalogoHorarios.Activate()
        End If
    End Sub

    Private Sub RecentPinItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem10.ItemClick

        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If

        RibbonControl.HideApplicationButtonContentControl()
        If AsignaBonos Is Nothing Then
            AsignaBonos = New frmAdministracionBonos()
            AsignaBonos.MdiParent = Me
            AsignaBonos.Show()

        Else
            AsignaBonos.Activate()
        End If
    End Sub

    Private Sub RecentPinItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem11.ItemClick

        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If

        RibbonControl.HideApplicationButtonContentControl()
        If RegBonos Is Nothing Then
            RegBonos = New frmRegistraBonos()
            RegBonos.MdiParent = Me
            RegBonos.Show()

        Else
            RegBonos.Activate()
        End If
    End Sub

    Private Sub RecentPinItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem12.ItemClick

        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If

        RibbonControl.HideApplicationButtonContentControl()
        If RegHoraExtra Is Nothing Then
            RegHoraExtra = New frmRegistraHorasExtra()
            RegHoraExtra.MdiParent = Me
            RegHoraExtra.Show()

        Else
            RegHoraExtra.Activate()
        End If
    End Sub

    Private Sub RecentPinItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem13.ItemClick

        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If

        RibbonControl.HideApplicationButtonContentControl()

        If CompHoraExtra Is Nothing Then
            CompHoraExtra = New frmComparativoTiempoExtra()
            CompHoraExtra.MdiParent = Me
            CompHoraExtra.Show()

        Else
            CompHoraExtra.Activate()
        End If

    End Sub

    Private Sub RecentPinItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem14.ItemClick
        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If

        RibbonControl.HideApplicationButtonContentControl()
        If Periodos Is Nothing Then
            Periodos = New frmPeriodos()
            Periodos.MdiParent = Me
            Periodos.Show()

        Else
            Periodos.Activate()
        End If

    End Sub

    Private Sub RecentPinItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem8.ItemClick

        ' This only reveals the period grid filled during Load. Nothing re-queries here, so the
        ' grid shows the rows as they were at startup.
        GridControl4.Visible = True

    End Sub

    Private Sub RecentPinItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentPinItem9.ItemClick

    End Sub

    Private Sub RecentItemControl3_SelectedTabChanged(sender As Object, e As DevExpress.XtraBars.Ribbon.RecentItemEventArgs) Handles RecentItemControl3.SelectedTabChanged

    End Sub


    Private Sub GridControl4_Click(sender As Object, e As EventArgs) Handles GridControl4.Click
        RibbonControl.HideApplicationButtonContentControl()

        ' DirectCast needs each cell to hold exactly an Integer (and a Date in the lines below). A
        ' cell holding DBNull or any other boxed type throws InvalidCastException.
        Dim Id As Integer = DirectCast(GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "IdPeriodo"), Integer)
        Dim vstatus As Integer = DirectCast(GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "Estatus"), Integer)

        Dim vFechaInicial As Date = DirectCast(GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "FechaInicial"), Date)
        Dim vFechaFinal As Date = DirectCast(GridView2.GetRowCellValue(GridView2.FocusedRowHandle, "FechaFinal"), Date)

        If IdPerfiles > 1 Then
            XtraMessageBox.Show("No tienes permiso para ingresar a esta opción", "Aviso", MessageBoxButtons.OK)
            RibbonControl.HideApplicationButtonContentControl()
            Exit Sub
        End If

        RibbonControl.HideApplicationButtonContentControl()

        ' Period values are copied in only when the form is first created. If it already exists,
        ' clicking a different row just activates it, and it keeps the period it was opened with.
        If ListaAsistencia Is Nothing Then
            ListaAsistencia = New frmListaAsistencia()
            ListaAsistencia.IdPeriodo = Id
            ListaAsistencia.FechaFinal = vFechaFinal
            ListaAsistencia.FechaInicial = vFechaInicial
            ListaAsistencia.Estatus = vstatus
            ListaAsistencia.Show()

        Else
            ListaAsistencia.Activate()
        End If
    End Sub

End Class
