' Part of the DevExpress dashboard stand-in: a viewer control that shows a dashboard's tab pages and, on them, each item's data.
Imports System.Data
Imports DevExpress.DashboardCommon
Imports DevExpress.DataAccess.Sql

Namespace DevExpress.DashboardWin

    ''' <summary>
    ''' Shows a Dashboard: one tab per DashboardTabPage of each tab container and, on each page, its
    ''' items. Each data item runs its data source's query (once per data source and query) through
    ''' ConnectionString and shows, in a grid, its measures aggregated per value of its dimensions;
    ''' a list box shows the values of its dimensions, and the values checked in it filter the items of
    ''' its page that read the same query. An item whose query fails shows the error instead.
    ''' </summary>
    Public Class DashboardViewer
        Inherits UserControl

        Private Const Separador As String = " - "

        Private mDashboard As Dashboard
        ' Rows of each data source query read (a DataTable), or the exception the query raised.
        Private ReadOnly mDatos As New Dictionary(Of Tuple(Of IDashboardDataSource, String), Object)
        ' The grid that shows each data item, so that a filter can refill it.
        Private ReadOnly mVistas As New Dictionary(Of DataDashboardItem, DataGridView)
        ' Values checked in each list box.
        Private ReadOnly mFiltros As New Dictionary(Of ListBoxDashboardItem, HashSet(Of String))

        ''' <summary>The SqlClient connection string the data sources' queries run on. Set it before Dashboard.</summary>
        Public Property ConnectionString As String

        ''' <summary>The dashboard shown; setting it builds the view and reads the data.</summary>
        Public Property Dashboard As Dashboard
            Get
                Return mDashboard
            End Get
            Set(value As Dashboard)
                mDashboard = value
                Mostrar()
            End Set
        End Property

        Private Sub Mostrar()
            For Each c As Control In Controls.Cast(Of Control)().ToList()
                c.Dispose()
            Next
            Controls.Clear()
            mVistas.Clear()
            mFiltros.Clear()
            If mDashboard Is Nothing Then Return

            Dim raiz As Control = Acomodar(mDashboard.Items.Where(Function(i) i.ParentContainer Is Nothing AndAlso TypeOf i IsNot DashboardTabPage))
            raiz.Dock = DockStyle.Fill
            Controls.Add(raiz)
            If Not String.IsNullOrEmpty(mDashboard.Title.Text) Then
                Dim titulo As New Label With {.Text = mDashboard.Title.Text, .Dock = DockStyle.Top, .Height = 32,
                    .Font = New Font(Font.FontFamily, 14, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleLeft}
                Controls.Add(titulo)
            End If
        End Sub

        ''' <summary>The items' controls, one beside the other in two columns.</summary>
        Private Function Acomodar(items As IEnumerable(Of DashboardItem)) As Control
            Dim controles As List(Of Control) = items.Select(Function(i) CrearControl(i)).ToList()
            If controles.Count = 1 Then Return controles(0)

            Dim columnas As Integer = Math.Min(2, Math.Max(1, controles.Count))
            Dim filas As Integer = Math.Max(1, (controles.Count + columnas - 1) \ columnas)
            Dim tabla As New TableLayoutPanel With {.ColumnCount = columnas, .RowCount = filas}
            For c As Integer = 1 To columnas
                tabla.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / columnas))
            Next
            For f As Integer = 1 To filas
                tabla.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / filas))
            Next
            For i As Integer = 0 To controles.Count - 1
                controles(i).Dock = DockStyle.Fill
                tabla.Controls.Add(controles(i), i Mod columnas, i \ columnas)
            Next
            Return tabla
        End Function

        Private Function CrearControl(item As DashboardItem) As Control
            Dim contenido As Control
            If TypeOf item Is TabContainerDashboardItem Then
                Dim pestanas As New TabControl
                For Each pagina As DashboardTabPage In DirectCast(item, TabContainerDashboardItem).TabPages
                    Dim pestana As New TabPage(pagina.Name)
                    Dim cuerpo As Control = Acomodar(mDashboard.Items.Where(Function(i) i.ParentContainer Is pagina))
                    cuerpo.Dock = DockStyle.Fill
                    pestana.Controls.Add(cuerpo)
                    pestanas.TabPages.Add(pestana)
                Next
                Return pestanas
            End If

            Try
                If TypeOf item Is ListBoxDashboardItem Then
                    contenido = CrearLista(DirectCast(item, ListBoxDashboardItem))
                ElseIf TypeOf item Is DataDashboardItem Then
                    Dim dataItem As DataDashboardItem = DirectCast(item, DataDashboardItem)
                    Dim rejilla As New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                        .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
                    rejilla.DataSource = Resumir(dataItem, Datos(dataItem))
                    mVistas(dataItem) = rejilla
                    contenido = rejilla
                Else
                    contenido = New Panel
                End If
            Catch ex As Exception
                contenido = New Label With {.Text = ex.Message, .ForeColor = Color.DarkRed}
            End Try

            Dim marco As New Panel
            contenido.Dock = DockStyle.Fill
            marco.Controls.Add(contenido)
            If item.ShowCaption Then
                marco.Controls.Add(New Label With {.Text = item.Name, .Dock = DockStyle.Top, .Height = 20,
                    .Font = New Font(Font, FontStyle.Bold)})
            End If
            Return marco
        End Function

        ''' <summary>The rows of the item's query, read on first use of each data source and query.</summary>
        Private Function Datos(item As DataDashboardItem) As DataTable
            Dim clave = Tuple.Create(item.DataSource, item.DataMember)
            If Not mDatos.ContainsKey(clave) Then
                Try
                    Dim fuente As SqlDataSource = TryCast(item.DataSource, SqlDataSource)
                    If fuente Is Nothing Then Throw New InvalidOperationException("El elemento '" & item.Name & "' no tiene origen de datos.")
                    mDatos(clave) = fuente.Ejecutar(ConnectionString, item.DataMember)
                Catch ex As Exception
                    mDatos(clave) = ex
                End Try
            End If
            If TypeOf mDatos(clave) Is Exception Then Throw DirectCast(mDatos(clave), Exception)
            Return DirectCast(mDatos(clave), DataTable)
        End Function

        Private Shared Function Columna(tabla As DataTable, dataItem As DataItem) As DataColumn
            Dim col As DataColumn = tabla.Columns(dataItem.DataMember)
            If col Is Nothing Then Throw New ArgumentException("La consulta '" & tabla.TableName & "' no tiene la columna '" & dataItem.DataMember & "'.")
            Return col
        End Function

        Private Shared Function Clave(fila As DataRow, columnas As IEnumerable(Of DataColumn)) As String
            Return String.Join(Separador, columnas.Select(Function(c) Convert.ToString(fila(c))))
        End Function

        ''' <summary>The item's measures aggregated per value of its dimensions, over the rows the list boxes of its page let through, sorted by the dimensions.</summary>
        Private Function Resumir(item As DataDashboardItem, tabla As DataTable) As DataTable
            Dim dimensiones As List(Of Dimension) = item.DataItemRepository.Items.OfType(Of Dimension)().ToList()
            Dim medidas As List(Of Measure) = item.DataItemRepository.Items.OfType(Of Measure)().ToList()
            Dim colDim As List(Of DataColumn) = dimensiones.Select(Function(d) Columna(tabla, d)).ToList()
            Dim colMed As List(Of DataColumn) = medidas.Select(Function(m) Columna(tabla, m)).ToList()

            ' Filters: the list boxes of the same page over the same query, unless the item ignores them.
            Dim filtros As New List(Of Tuple(Of List(Of DataColumn), HashSet(Of String)))
            If Not item.InteractivityOptions.IgnoreMasterFilters Then
                For Each par In mFiltros
                    If par.Key IsNot item AndAlso par.Value.Count > 0 AndAlso par.Key.ParentContainer Is item.ParentContainer AndAlso
                       par.Key.DataSource Is item.DataSource AndAlso String.Equals(par.Key.DataMember, item.DataMember, StringComparison.OrdinalIgnoreCase) Then
                        filtros.Add(Tuple.Create(par.Key.FilterDimensions.Select(Function(d) Columna(tabla, d)).ToList(), par.Value))
                    End If
                Next
            End If

            Dim resumen As New DataTable(tabla.TableName)
            For i As Integer = 0 To dimensiones.Count - 1
                resumen.Columns.Add(dimensiones(i).Titulo, colDim(i).DataType)
            Next
            For Each m As Measure In medidas
                resumen.Columns.Add(m.Titulo, If(m.SummaryType = SummaryType.Count, GetType(Integer), GetType(Decimal)))
            Next

            Dim grupos As New Dictionary(Of String, DataRow)
            For Each fila As DataRow In tabla.Rows
                If filtros.Any(Function(f) Not f.Item2.Contains(Clave(fila, f.Item1))) Then Continue For

                Dim k As String = Clave(fila, colDim)
                Dim grupo As DataRow = Nothing
                If Not grupos.TryGetValue(k, grupo) Then
                    grupo = resumen.NewRow()
                    For i As Integer = 0 To colDim.Count - 1
                        grupo(i) = fila(colDim(i))
                    Next
                    For i As Integer = 0 To medidas.Count - 1
                        grupo(colDim.Count + i) = 0
                    Next
                    resumen.Rows.Add(grupo)
                    grupos.Add(k, grupo)
                End If
                For i As Integer = 0 To medidas.Count - 1
                    Dim valor As Object = fila(colMed(i))
                    If valor Is DBNull.Value Then Continue For
                    If medidas(i).SummaryType = SummaryType.Count Then
                        grupo(colDim.Count + i) = CInt(grupo(colDim.Count + i)) + 1
                    Else
                        grupo(colDim.Count + i) = CDec(grupo(colDim.Count + i)) + Convert.ToDecimal(valor)
                    End If
                Next
            Next
            If dimensiones.Count = 0 AndAlso resumen.Rows.Count = 0 AndAlso medidas.Count > 0 Then
                resumen.Rows.Add(medidas.Select(Function(m) CObj(0)).ToArray())
            End If

            resumen.DefaultView.Sort = String.Join(", ", dimensiones.Select(Function(d) "[" & d.Titulo & "] ASC"))
            Return resumen.DefaultView.ToTable()
        End Function

        ''' <summary>A checked list of the values of the list box's dimensions; checking values filters the other items of its page.</summary>
        Private Function CrearLista(item As ListBoxDashboardItem) As Control
            Dim tabla As DataTable = Datos(item)
            Dim columnas As List(Of DataColumn) = item.FilterDimensions.Select(Function(d) Columna(tabla, d)).ToList()
            Dim valores As New SortedSet(Of String)(tabla.Rows.Cast(Of DataRow)().Select(Function(f) Clave(f, columnas)))

            Dim lista As New CheckedListBox With {.CheckOnClick = True}
            lista.Items.AddRange(valores.Cast(Of Object)().ToArray())
            mFiltros(item) = New HashSet(Of String)
            AddHandler lista.ItemCheck,
                Sub(sender As Object, e As ItemCheckEventArgs)
                    Dim valor As String = CStr(lista.Items(e.Index))
                    If e.NewValue = CheckState.Checked Then mFiltros(item).Add(valor) Else mFiltros(item).Remove(valor)
                    For Each vista In mVistas
                        vista.Value.DataSource = Resumir(vista.Key, Datos(vista.Key))
                    Next
                End Sub
            Return lista
        End Function

    End Class

End Namespace
