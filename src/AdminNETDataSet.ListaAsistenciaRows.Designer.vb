Option Strict Off
Option Explicit On

Partial Public Class AdminNETDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vListaAsistenciaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dia6() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsistencia.dia6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dia6' de la tabla 'vListaAsistencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsistencia.dia6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dia7() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsistencia.dia7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dia7' de la tabla 'vListaAsistencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsistencia.dia7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Opciones() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsistencia.OpcionesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Opciones' de la tabla 'vListaAsistencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsistencia.OpcionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscodigoempleadoNull() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.codigoempleadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcodigoempleadoNull()
            Me(Me.tablevListaAsistencia.codigoempleadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnombrelargoNull() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.nombrelargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnombrelargoNull()
            Me(Me.tablevListaAsistencia.nombrelargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdepartamentoNull() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.departamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdepartamentoNull()
            Me(Me.tablevListaAsistencia.departamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspuestoNull() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.puestoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpuestoNull()
            Me(Me.tablevListaAsistencia.puestoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdia1Null() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.dia1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdia1Null()
            Me(Me.tablevListaAsistencia.dia1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdia2Null() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.dia2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdia2Null()
            Me(Me.tablevListaAsistencia.dia2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdia3Null() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.dia3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdia3Null()
            Me(Me.tablevListaAsistencia.dia3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdia4Null() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.dia4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdia4Null()
            Me(Me.tablevListaAsistencia.dia4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdia5Null() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.dia5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdia5Null()
            Me(Me.tablevListaAsistencia.dia5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdia6Null() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.dia6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdia6Null()
            Me(Me.tablevListaAsistencia.dia6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdia7Null() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.dia7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdia7Null()
            Me(Me.tablevListaAsistencia.dia7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOpcionesNull() As Boolean
            Return Me.IsNull(Me.tablevListaAsistencia.OpcionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOpcionesNull()
            Me(Me.tablevListaAsistencia.OpcionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetvListaAsitenciaDetalleRows() As vListaAsitenciaDetalleRow()
            If (Me.Table.ChildRelations("vListaAsistencia_vListaAsitenciaDetalle") Is Nothing) Then
                Return New vListaAsitenciaDetalleRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("vListaAsistencia_vListaAsitenciaDetalle")),vListaAsitenciaDetalleRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vListaAsitenciaDetalleRow
        Inherits Global.System.Data.DataRow
        
        Private tablevListaAsitenciaDetalle As vListaAsitenciaDetalleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevListaAsitenciaDetalle = CType(Me.Table,vListaAsitenciaDetalleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idempleado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.idempleadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idempleado' de la tabla 'vListaAsitenciaDetalle' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.idempleadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' de la tabla 'vListaAsitenciaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraInicial_LaboresFija() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.HoraInicial_LaboresFijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HoraInicial_LaboresFija' de la tabla 'vListaAsitenciaDetal"& _ 
                            "le' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.HoraInicial_LaboresFijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraInicial_ComidaFija() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.HoraInicial_ComidaFijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HoraInicial_ComidaFija' de la tabla 'vListaAsitenciaDetal"& _ 
                            "le' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.HoraInicial_ComidaFijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraFinal_ComidaFija() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.HoraFinal_ComidaFijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HoraFinal_ComidaFija' de la tabla 'vListaAsitenciaDetalle' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.HoraFinal_ComidaFijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraFinal_LaboresFija() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.HoraFinal_LaboresFijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HoraFinal_LaboresFija' de la tabla 'vListaAsitenciaDetalle'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.HoraFinal_LaboresFijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraInicial_LaboresMarcada() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.HoraInicial_LaboresMarcadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HoraInicial_LaboresMarcada' de la tabla 'vListaAsitenciaDe"& _ 
                            "talle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.HoraInicial_LaboresMarcadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraInicial_ComidaMarcada() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.HoraInicial_ComidaMarcadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HoraInicial_ComidaMarcada' de la tabla 'vListaAsitenciaDet"& _ 
                            "alle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.HoraInicial_ComidaMarcadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraFinal_ComidaMarcada() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.HoraFinal_ComidaMarcadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HoraFinal_ComidaMarcada' de la tabla 'vListaAsitenciaDetall"& _ 
                            "e' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.HoraFinal_ComidaMarcadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraFinal_LaboresMarcada() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.HoraFinal_LaboresMarcadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HoraFinal_LaboresMarcada' de la tabla 'vListaAsitenciaDetal"& _ 
                            "le' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.HoraFinal_LaboresMarcadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinutosLaboresFijo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.MinutosLaboresFijoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MinutosLaboresFijo' de la tabla 'vListaAsitenciaDetalle' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.MinutosLaboresFijoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinutosLaboresMarcado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.MinutosLaboresMarcadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MinutosLaboresMarcado' de la tabla 'vListaAsitenciaDetalle"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.MinutosLaboresMarcadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinutosLaboresDiferencia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.MinutosLaboresDiferenciaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MinutosLaboresDiferencia' de la tabla 'vListaAsitenciaDet"& _ 
                            "alle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.MinutosLaboresDiferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraInicial_LaboresDiferencia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.HoraInicial_LaboresDiferenciaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'HoraInicial_LaboresDiferencia' de la tabla 'vListaAsitenc"& _ 
                            "iaDetalle' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.HoraInicial_LaboresDiferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinutosRetardo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.MinutosRetardoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MinutosRetardo' de la tabla 'vListaAsitenciaDetalle' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.MinutosRetardoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TiempoExtra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.TiempoExtraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TiempoExtra' de la tabla 'vListaAsitenciaDetalle' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.TiempoExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MotivoAusencia() As String
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.MotivoAusenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MotivoAusencia' de la tabla 'vListaAsitenciaDetalle' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.MotivoAusenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoIncidente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevListaAsitenciaDetalle.TipoIncidenteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TipoIncidente' de la tabla 'vListaAsitenciaDetalle' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevListaAsitenciaDetalle.TipoIncidenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vListaAsistenciaRow() As vListaAsistenciaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("vListaAsistencia_vListaAsitenciaDetalle")),vListaAsistenciaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("vListaAsistencia_vListaAsitenciaDetalle"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsidempleadoNull() As Boolean
            Return Me.IsNull(Me.tablevListaAsitenciaDetalle.idempleadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetidempleadoNull()
            Me(Me.tablevListaAsitenciaDetalle.idempleadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablevListaAsitenciaDetalle.FechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFechaNull()
            Me(Me.tablevListaAsitenciaDetalle.FechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHoraInicial_LaboresFijaNull() As Boolean
            Return Me.IsNull(Me.tablevListaAsitenciaDetalle.HoraInicial_LaboresFijaColumn)
        End Function
        
    End Class
    
End Class
