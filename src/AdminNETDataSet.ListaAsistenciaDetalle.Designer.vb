Partial Public Class AdminNETDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vListaAsistenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of vListaAsistenciaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vListaAsistenciaRowDeletedEvent) Is Nothing) Then
                RaiseEvent vListaAsistenciaRowDeleted(Me, New vListaAsistenciaRowChangeEvent(CType(e.Row,vListaAsistenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vListaAsistenciaRowDeletingEvent) Is Nothing) Then
                RaiseEvent vListaAsistenciaRowDeleting(Me, New vListaAsistenciaRowChangeEvent(CType(e.Row,vListaAsistenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovevListaAsistenciaRow(ByVal row As vListaAsistenciaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AdminNETDataSet = New AdminNETDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vListaAsistenciaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vListaAsitenciaDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of vListaAsitenciaDetalleRow)
        
        Private columnidempleado As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnHoraInicial_LaboresFija As Global.System.Data.DataColumn
        
        Private columnHoraInicial_ComidaFija As Global.System.Data.DataColumn
        
        Private columnHoraFinal_ComidaFija As Global.System.Data.DataColumn
        
        Private columnHoraFinal_LaboresFija As Global.System.Data.DataColumn
        
        Private columnHoraInicial_LaboresMarcada As Global.System.Data.DataColumn
        
        Private columnHoraInicial_ComidaMarcada As Global.System.Data.DataColumn
        
        Private columnHoraFinal_ComidaMarcada As Global.System.Data.DataColumn
        
        Private columnHoraFinal_LaboresMarcada As Global.System.Data.DataColumn
        
        Private columnMinutosLaboresFijo As Global.System.Data.DataColumn
        
        Private columnMinutosLaboresMarcado As Global.System.Data.DataColumn
        
        Private columnMinutosLaboresDiferencia As Global.System.Data.DataColumn
        
        Private columnHoraInicial_LaboresDiferencia As Global.System.Data.DataColumn
        
        Private columnMinutosRetardo As Global.System.Data.DataColumn
        
        Private columnTiempoExtra As Global.System.Data.DataColumn
        
        Private columnMotivoAusencia As Global.System.Data.DataColumn
        
        Private columnTipoIncidente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vListaAsitenciaDetalle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idempleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidempleado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraInicial_LaboresFijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicial_LaboresFija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraInicial_ComidaFijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicial_ComidaFija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraFinal_ComidaFijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinal_ComidaFija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraFinal_LaboresFijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinal_LaboresFija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraInicial_LaboresMarcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicial_LaboresMarcada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraInicial_ComidaMarcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicial_ComidaMarcada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraFinal_ComidaMarcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinal_ComidaMarcada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraFinal_LaboresMarcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinal_LaboresMarcada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinutosLaboresFijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutosLaboresFijo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinutosLaboresMarcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutosLaboresMarcado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinutosLaboresDiferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutosLaboresDiferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraInicial_LaboresDiferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicial_LaboresDiferencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MinutosRetardoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutosRetardo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TiempoExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempoExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MotivoAusenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivoAusencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoIncidenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoIncidente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vListaAsitenciaDetalleRow
            Get
                Return CType(Me.Rows(index),vListaAsitenciaDetalleRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vListaAsitenciaDetalleRowChanging As vListaAsitenciaDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vListaAsitenciaDetalleRowChanged As vListaAsitenciaDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vListaAsitenciaDetalleRowDeleting As vListaAsitenciaDetalleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event vListaAsitenciaDetalleRowDeleted As vListaAsitenciaDetalleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddvListaAsitenciaDetalleRow(ByVal row As vListaAsitenciaDetalleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddvListaAsitenciaDetalleRow( _
                    ByVal parentvListaAsistenciaRowByvListaAsistencia_vListaAsitenciaDetalle As vListaAsistenciaRow,  _
                    ByVal Fecha As Date,  _
                    ByVal HoraInicial_LaboresFija As String,  _
                    ByVal HoraInicial_ComidaFija As String,  _
                    ByVal HoraFinal_ComidaFija As String,  _
                    ByVal HoraFinal_LaboresFija As String,  _
                    ByVal HoraInicial_LaboresMarcada As String,  _
                    ByVal HoraInicial_ComidaMarcada As String,  _
                    ByVal HoraFinal_ComidaMarcada As String,  _
                    ByVal HoraFinal_LaboresMarcada As String,  _
                    ByVal MinutosLaboresFijo As Integer,  _
                    ByVal MinutosLaboresMarcado As Integer,  _
                    ByVal MinutosLaboresDiferencia As Integer,  _
                    ByVal HoraInicial_LaboresDiferencia As Integer,  _
                    ByVal MinutosRetardo As Integer,  _
                    ByVal TiempoExtra As Integer,  _
                    ByVal MotivoAusencia As String,  _
                    ByVal TipoIncidente As Integer) As vListaAsitenciaDetalleRow
            Dim rowvListaAsitenciaDetalleRow As vListaAsitenciaDetalleRow = CType(Me.NewRow,vListaAsitenciaDetalleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fecha, HoraInicial_LaboresFija, HoraInicial_ComidaFija, HoraFinal_ComidaFija, HoraFinal_LaboresFija, HoraInicial_LaboresMarcada, HoraInicial_ComidaMarcada, HoraFinal_ComidaMarcada, HoraFinal_LaboresMarcada, MinutosLaboresFijo, MinutosLaboresMarcado, MinutosLaboresDiferencia, HoraInicial_LaboresDiferencia, MinutosRetardo, TiempoExtra, MotivoAusencia, TipoIncidente}
            If (Not (parentvListaAsistenciaRowByvListaAsistencia_vListaAsitenciaDetalle) Is Nothing) Then
                columnValuesArray(0) = parentvListaAsistenciaRowByvListaAsistencia_vListaAsitenciaDetalle(0)
            End If
            rowvListaAsitenciaDetalleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvListaAsitenciaDetalleRow)
            Return rowvListaAsitenciaDetalleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vListaAsitenciaDetalleDataTable = CType(MyBase.Clone,vListaAsitenciaDetalleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vListaAsitenciaDetalleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidempleado = MyBase.Columns("idempleado")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnHoraInicial_LaboresFija = MyBase.Columns("HoraInicial_LaboresFija")
            Me.columnHoraInicial_ComidaFija = MyBase.Columns("HoraInicial_ComidaFija")
            Me.columnHoraFinal_ComidaFija = MyBase.Columns("HoraFinal_ComidaFija")
            Me.columnHoraFinal_LaboresFija = MyBase.Columns("HoraFinal_LaboresFija")
            Me.columnHoraInicial_LaboresMarcada = MyBase.Columns("HoraInicial_LaboresMarcada")
            Me.columnHoraInicial_ComidaMarcada = MyBase.Columns("HoraInicial_ComidaMarcada")
            Me.columnHoraFinal_ComidaMarcada = MyBase.Columns("HoraFinal_ComidaMarcada")
            Me.columnHoraFinal_LaboresMarcada = MyBase.Columns("HoraFinal_LaboresMarcada")
            Me.columnMinutosLaboresFijo = MyBase.Columns("MinutosLaboresFijo")
            Me.columnMinutosLaboresMarcado = MyBase.Columns("MinutosLaboresMarcado")
            Me.columnMinutosLaboresDiferencia = MyBase.Columns("MinutosLaboresDiferencia")
            Me.columnHoraInicial_LaboresDiferencia = MyBase.Columns("HoraInicial_LaboresDiferencia")
            Me.columnMinutosRetardo = MyBase.Columns("MinutosRetardo")
            Me.columnTiempoExtra = MyBase.Columns("TiempoExtra")
            Me.columnMotivoAusencia = MyBase.Columns("MotivoAusencia")
            Me.columnTipoIncidente = MyBase.Columns("TipoIncidente")
        End Sub
        
    End Class
    
End Class
