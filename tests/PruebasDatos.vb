Imports System.Data.SqlClient
Imports DX_AdminRelojes
Imports DX_AdminRelojes.AdminNETDataSetTableAdapters

''' <summary>
''' El acceso a datos del programa (AdminNET y los TableAdapters) sobre la base AdminNET a través del
''' sustituto de SQL Server.
''' </summary>
Public Class PruebasDatos

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test in the class.
    ''' </summary>
    Public Sub New()
        Comun.Ingresa()
    End Sub

    <Fact>
    Public Sub AdminNetRespondeVacioNuloYErroresComoEsperanLosLlamadores()
        ' IdEmpleado -1 matches no row.
        Dim Nadie = "select IdEmpleado, nombre from Empleados where IdEmpleado = -1"
        ' With no rows, Get_Data returns Nothing when called without a table name and an empty
        ' table when given one.
        Assert.Null(AdminNET.Get_Data(Nadie))
        Assert.Equal(0, AdminNET.Get_Data(Nadie, "Vacia").Rows.Count)
        Assert.Equal(0, AdminNET.Select_Int(Nadie))
        ' A null scalar comes back from Select_Str as an empty string, not Nothing.
        Assert.Equal("", AdminNET.Select_Str("select null"))
        ' Failed statements return False or 0 instead of throwing, and each is logged in
        ' BitacoraSucesos. That gives at least two matching rows, and earlier runs may add more.
        Assert.False(AdminNET.Execute_SQL("update TablaQueNoExiste set x = 1"))
        Assert.Equal(0, AdminNET.Insert_SQL("insert into TablaQueNoExiste (x) values (1)"))
        Dim Suceso = Tabla("select Contexto from BitacoraSucesos where Detalle like @p0", "%TablaQueNoExiste%")
        Assert.True(Suceso.Rows.Count >= 2)
        ' The same kind of failure through Get_Data with a table name propagates as a
        ' SqlException.
        Assert.Throws(Of SqlException)(Function() AdminNET.Get_Data("select x from TablaQueNoExiste", "Error"))
    End Sub

    <Fact>
    Public Sub InsertSqlDevuelveLaIdentidadConYSinScopeIdentity()
        ' Deleting first lets the test rerun without reusing dates from an earlier run.
        Sql("delete from DiasFeriados where Fecha in ('20310105', '20310106')")
        Dim Uno = AdminNET.Insert_SQL("insert into DiasFeriados (Fecha, Descripcion) values ('20310105', 'Prueba uno')")
        Dim Dos = AdminNET.Insert_SQL("insert into DiasFeriados (Fecha, Descripcion) values ('20310106', 'Prueba dos'); SELECT SCOPE_IDENTITY()")
        Assert.True(Uno > 0)
        ' Both forms return the new identity. Uno + 1 holds only if the identity steps by one and
        ' nothing else inserts between the two calls.
        Assert.Equal(Uno + 1, Dos)
        Assert.Equal("Prueba dos", AdminNET.Select_Str("select Descripcion from DiasFeriados where IdDia = " & Dos))
    End Sub

    <Fact>
    Public Sub ElSustitutoLeeFechasEspanolasConcatenaYActualizaConAlias()
        ' 'yyyy-dd-MM' con hora: el orden dmy de la sesión en español.
        Sql("delete from DiasFeriados where Fecha = '20320205'")
        ' Under dmy, '2032-05-02' reads as year 2032, day 05, month 02, which is 5 February 2032,
        ' the same date the cleanup targets as '20320205'.
        Dim Id = AdminNET.Insert_SQL("insert into DiasFeriados (Fecha, Descripcion) values ('2032-05-02 00:00:00', 'Dia ' + 'compuesto')")
        Assert.Equal(New Date(2032, 2, 5), AdminNET.Select_Date("select Fecha from DiasFeriados where IdDia = " & Id))
        Assert.Equal("Dia compuesto", AdminNET.Select_Str("select Descripcion from DiasFeriados where IdDia = " & Id))
        ' The update names the table through the alias D in its FROM clause.
        Assert.True(AdminNET.Execute_SQL("update D set Descripcion = D.Descripcion + ' editado' from DiasFeriados D where D.IdDia = " & Id))
        Assert.Equal("Dia compuesto editado", CStr(Sql("select Descripcion from DiasFeriados where IdDia = @p0", Id)))
    End Sub

    <Fact>
    Public Sub LosTableAdaptersLlenanSusTablasSinViolarRestricciones()
        Dim Datos As New AdminNETDataSet()
        Dim Llenados As Integer = 0
        ' Every TableAdapter type in the generated namespace is tried. Types without a
        ' one-parameter Fill are skipped and not counted.
        For Each Tipo In GetType(PlantillaTableAdapter).Assembly.GetTypes().Where(Function(t) t.Name.EndsWith("TableAdapter") AndAlso t.Namespace.EndsWith("AdminNETDataSetTableAdapters"))
            Dim Llenar = Tipo.GetMethods().FirstOrDefault(Function(m) m.Name.StartsWith("Fill") AndAlso m.GetParameters().Length = 1)
            If Llenar Is Nothing Then Continue For
            ' The table to fill is created from the type of Fill's only parameter.
            Dim Tabla = DirectCast(Activator.CreateInstance(Llenar.GetParameters()(0).ParameterType), DataTable)
            Try
                Llenar.Invoke(Activator.CreateInstance(Tipo), {Tabla})
            Catch ex As Reflection.TargetInvocationException
                ' Reflection wraps the real error, so it is rethrown with the adapter's name to
                ' show which adapter failed.
                Throw New Exception(Tipo.Name & ": " & ex.InnerException.Message, ex.InnerException)
            End Try
            Llenados += 1
        Next
        Assert.True(Llenados >= 34, "solo se llenaron " & Llenados)
        Dim Plantilla As New AdminNETDataSet.PlantillaDataTable()
        ' The plantilla adapter is checked separately because it must return rows, not just fill
        ' without errors.
        Call New PlantillaTableAdapter().Fill(Plantilla)
        Assert.True(Plantilla.Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub LaPlantillaMuestraElEstadoCivilDeUnaLetra()
        Dim Datos As New AdminNETDataSet()
        Call New PlantillaTableAdapter().Fill(Datos.Plantilla)
        Dim Renglon = Datos.Plantilla.First()
        ' The expected value comes from fn_EdoCivil on the same employee. First() throws if the
        ' plantilla is empty.
        Dim Esperado = CStr(Sql("select dbo.fn_EdoCivil(estadocivil) from Empleados where IdEmpleado = @p0", Renglon("IdEmpleado")))
        Assert.Equal(1, Esperado.Length)
        Assert.Equal(Esperado, CStr(Renglon("EstadoCivil")))
    End Sub

    <Fact>
    Public Sub TienePermisoSigueLosPermisosSembrados()
        ' These cases fix the seeded permissions: GERENTE may add to RH_LISTA_ASISTE but not
        ' execute there or modify RH_EMPLEADOS.
        Assert.True(AdminNET.TienePermiso("ADMINISTRADOR", "RH_LISTA_ASISTE", DataBase_Functions.AdminNet.PermisosSistema.Administrar))
        Assert.True(AdminNET.TienePermiso("GERENTE", "RH_LISTA_ASISTE", DataBase_Functions.AdminNet.PermisosSistema.Agregar))
        Assert.False(AdminNET.TienePermiso("GERENTE", "RH_LISTA_ASISTE", DataBase_Functions.AdminNet.PermisosSistema.Ejecucion))
        Assert.False(AdminNET.TienePermiso("GERENTE", "RH_EMPLEADOS", DataBase_Functions.AdminNet.PermisosSistema.ModificarInfo))
    End Sub

    <Fact>
    Public Sub LaClaveCifradaSeRecuperaYLaLetraDeColumnaPasaDeZ()
        Dim Guardada = CStr(Sql("select ClaveAcceso from Usuarios where Usuario = @p0", "SUPERVISOR"))
        ' The seeded key for SUPERVISOR decrypts to 1234. The round trip below covers ñ, an
        ' accented vowel and a space.
        Assert.Equal("1234", AdminNET.Desencriptar(Guardada))
        Assert.Equal("ñandú 9", AdminNET.Desencriptar(AdminNET.Encriptar("ñandú 9")))
        ' Letra counts from 1 in bijective base 26: 26 gives Z, 27 rolls over to AA, and 52 gives
        ' AZ.
        Assert.Equal("Z", Letra(26))
        Assert.Equal("AA", Letra(27))
        Assert.Equal("AZ", Letra(52))
    End Sub

End Class
