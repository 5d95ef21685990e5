Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Funciones de uso general: aviso de espera, descarga de vistas a Excel y nombres de meses, dias
''' y columnas.
''' </summary>
Public Module Functions

    ''' <summary>
    ''' Ventana "Procesando" que se muestra sin quitar el foco a la forma activa, para que los
    ''' mensajes que se abran mientras tanto queden encima.
    ''' </summary>
    Private Class frmEspera
        Inherits Form

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedSingle
            ControlBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
            Text = "AdminNET"
            ClientSize = New Size(280, 60)
            Dim Mensaje As New Label()
            Mensaje.Text = "Procesando, espere un momento..."
            Mensaje.TextAlign = ContentAlignment.MiddleCenter
            Mensaje.Dock = DockStyle.Fill
            Controls.Add(Mensaje)
        End Sub

        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    Private Espera As frmEspera

    ''' <summary>
    ''' Muestra el aviso de espera. Si ya esta abierto no abre otro.
    ''' </summary>
    Public Sub ShowWaiter()
        If Espera IsNot Nothing AndAlso Not Espera.IsDisposed Then Exit Sub
        Espera = New frmEspera()
        Espera.Show()
        Espera.Refresh()
    End Sub

    ''' <summary>
    ''' Cierra el aviso de espera; sin aviso abierto no hace nada.
    ''' </summary>
    Public Sub CloseWaitrer()
        If Espera Is Nothing Then Exit Sub
        If Not Espera.IsDisposed Then
            Espera.Close()
            Espera.Dispose()
        End If
        Espera = Nothing
    End Sub

    ''' <summary>
    ''' Descarga a Excel las columnas y renglones visibles de la vista principal de la rejilla, con
    ''' el titulo y la empresa arriba, en Descargas\archivo.xlsx junto al programa, y abre el libro.
    ''' </summary>
    Public Sub DescargarExcel(ByVal Rejilla As DevExpress.XtraGrid.GridControl, ByVal NombreHoja As String, ByVal Titulo As String, ByVal Empresa As String, ByVal Archivo As String)
        Dim Vista As GridView = CType(Rejilla.MainView, GridView)
        Dim Columnas As New List(Of GridColumn)
        For Each Columna As GridColumn In Vista.Columns
            If Columna.Visible Then Columnas.Add(Columna)
        Next
        Columnas.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))

        Dim Carpeta As String = Path.Combine(Application.StartupPath, "Descargas")
        If Not Directory.Exists(Carpeta) Then Directory.CreateDirectory(Carpeta)
        If Not Archivo.EndsWith(".xlsx", StringComparison.OrdinalIgnoreCase) Then Archivo = Archivo & ".xlsx"
        Dim Ruta As String = Path.Combine(Carpeta, Archivo)

        Dim Aplicacion As New Microsoft.Office.Interop.Excel.Application
        Dim Libro As Microsoft.Office.Interop.Excel.Workbook = Aplicacion.Workbooks.Add
        Dim Hoja As Microsoft.Office.Interop.Excel.Worksheet = Libro.ActiveSheet
        Hoja.Name = NombreHoja

        ' Renglon 1 el titulo, 2 la empresa, 4 los encabezados y desde el 5 los datos.
        Hoja.Cells(1, 1) = Titulo
        If Not String.IsNullOrEmpty(Empresa) Then Hoja.Cells(2, 1) = Empresa
        Dim Renglon As Integer = 4
        For i As Integer = 0 To Columnas.Count - 1
            Hoja.Cells(Renglon, i + 1) = If(String.IsNullOrEmpty(Columnas(i).Caption), Columnas(i).FieldName, Columnas(i).Caption)
        Next
        If Columnas.Count > 0 Then
            With Hoja.Range("A4", Letra(Columnas.Count) & "4")
                .Font.Bold = True
            End With
        End If
        For Fila As Integer = 0 To Vista.RowCount - 1
            If Not Vista.IsDataRow(Fila) Then Continue For
            Renglon = Renglon + 1
            For i As Integer = 0 To Columnas.Count - 1
                Dim Valor As Object = Vista.GetRowCellValue(Fila, Columnas(i).FieldName)
                If Valor IsNot Nothing AndAlso Not IsDBNull(Valor) Then Hoja.Cells(Renglon, i + 1) = Valor
            Next
        Next

        If File.Exists(Ruta) Then File.Delete(Ruta)
        Libro.SaveAs(Ruta)
        Aplicacion.Visible = True
    End Sub

    ''' <summary>
    ''' Letras de la columna de Excel: 1 es A, 26 es Z, 27 es AA.
    ''' </summary>
    Public Function Letra(ByVal Columna As Integer) As String
        Dim Resultado As String = ""
        Do While Columna > 0
            Dim Resto As Integer = (Columna - 1) Mod 26
            Resultado = Chr(Asc("A") + Resto) & Resultado
            Columna = (Columna - 1) \ 26
        Loop
        Return Resultado
    End Function

    ''' <summary>
    ''' Nombre del mes: 1 Enero ... 12 Diciembre; "" para otro numero.
    ''' </summary>
    Public Function Mes(ByVal NumeroMes As Integer) As String
        Select Case NumeroMes
            Case 1 : Return "Enero"
            Case 2 : Return "Febrero"
            Case 3 : Return "Marzo"
            Case 4 : Return "Abril"
            Case 5 : Return "Mayo"
            Case 6 : Return "Junio"
            Case 7 : Return "Julio"
            Case 8 : Return "Agosto"
            Case 9 : Return "Septiembre"
            Case 10 : Return "Octubre"
            Case 11 : Return "Noviembre"
            Case 12 : Return "Diciembre"
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' Nombre del mes, igual al que regresa dbo.fn_NombreMes.
    ''' </summary>
    Public Function NombreMes(ByVal NumMes As Integer) As String
        Return Mes(NumMes)
    End Function

    ''' <summary>
    ''' Numero del mes a partir de su nombre (sin importar mayusculas); 0 si no es un mes.
    ''' </summary>
    Public Function NumeroMes(ByVal Nombre As String) As Integer
        For i As Integer = 1 To 12
            If String.Equals(Mes(i), Trim(Nombre), StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Nombre del dia: 1 Lunes ... 6 Sábado; cualquier otro numero es Domingo.
    ''' </summary>
    Public Function NombreDia(ByVal Dia As Integer) As String
        Select Case Dia
            Case 1 : Return "Lunes"
            Case 2 : Return "Martes"
            Case 3 : Return "Miércoles"
            Case 4 : Return "Jueves"
            Case 5 : Return "Viernes"
            Case 6 : Return "Sábado"
            Case Else : Return "Domingo"
        End Select
    End Function

End Module
