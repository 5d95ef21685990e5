Imports DX_AdminRelojes

''' <summary>El tablero de indicadores y el estilo visual de frmMain.</summary>
Public Class PruebasTablero

    <Fact>
    Public Sub ElTableroMuestraLaPlantillaActivaPorDepartamento()
        Comun.Ingresa()
        ' The expected counts come straight from the database: employees whose estadoempleado is
        ' not 'B', grouped by department description.
        Dim Esperado = Tabla("select d.Descripcion, count(*) from Empleados e inner join Departamentos d on e.iddepartamento = d.IdDepartamento where e.estadoempleado <> 'B' group by d.Descripcion").
                       Rows.Cast(Of DataRow)().ToDictionary(Function(f) CStr(f(0)), Function(f) CInt(f(1)))
        Dim Principal = AbrePrincipal()
        Try
            Principal.BackstageViewButtonItem1.PerformClick()        ' Tablero de indicadores
            ' fDash is read after the click because the click is what sets it. The last assertion
            ' checks that closing clears it again.
            Dim Tablero = fDash
            Assert.NotNull(Tablero)
            Assert.True(Espera(Function() Tablero.Visible, 3000))

            Dim Pestanas = Controles(Tablero).OfType(Of TabControl)().First()
            Dim Personal = Pestanas.TabPages.Cast(Of TabPage)().First(Function(p) p.Text = "Personal")
            Dim Rejilla = Controles(Personal).OfType(Of DataGridView)().First()
            Dim Filas = DirectCast(Rejilla.DataSource, DataTable).Rows.Cast(Of DataRow)().
                        ToDictionary(Function(f) CStr(f("Departamento")), Function(f) CInt(f("Personas")))

            ' Both sides are sorted by key because dictionary order is not guaranteed. The next
            ' line stops the test from passing on a single group.
            Assert.Equal(Esperado.OrderBy(Function(p) p.Key), Filas.OrderBy(Function(p) p.Key))
            Assert.True(Filas.Count > 1)
            Tablero.Close()
        Finally
            Principal.Close()
        End Try
        ' This runs after the main window has closed, so fDash must be Nothing once both forms are
        ' gone.
        Assert.Null(fDash)
    End Sub

    <Fact>
    Public Sub ElegirUnEstiloCambiaElDeLaAplicacion()
        Comun.Ingresa()
        Dim Principal = AbrePrincipal()
        ' The current skin is saved and restored in Finally, so later tests do not inherit the
        ' skin chosen here.
        Dim Anterior = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName
        Try
            ' The skin menu is used through Links(0).Elemento cast to a drop-down button, and its
            ' items are picked by caption.
            Dim Estilos = DirectCast(Principal.SkinDropDownButtonItem1.Links(0).Elemento, ToolStripDropDownButton)
            Estilos.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Office 2019 Black").PerformClick()
            Assert.Equal("Office 2019 Black", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)

            Dim Paletas = DirectCast(Principal.SkinPaletteRibbonGalleryBarItem1.Links(0).Elemento, ToolStripDropDownButton)
            Paletas.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Fire").PerformClick()
            Assert.Equal("Fire", DevExpress.LookAndFeel.UserLookAndFeel.Default.ActiveSvgPaletteName)
            ' Choosing a palette must leave the skin chosen before it unchanged.
            Assert.Equal("Office 2019 Black", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
        Finally
            ' An empty palette name is passed when restoring the saved skin.
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(Anterior, "")
            Principal.Close()
        End Try
    End Sub

End Class
