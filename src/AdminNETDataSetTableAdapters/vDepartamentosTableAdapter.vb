' Reads one row per department from the vDepartamentos view into the typed vDepartamentos table of
' AdminNETDataSet. The query adds CCostos and idGerenteZona from the Departamentos table and the
' name of the employee that idGerenteZona points to. The adapter, the connection and the single
' query command are each built on first access. Connection and Transaction assignments are copied
' onto the commands. Fill and GetData both install command 0 as the select command and let the
' adapter run it. No insert, update or delete command is configured, so the class only loads data.
Namespace AdminNETDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class vDepartamentosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built by InitAdapter the first time Adapter is read. Being WithEvents, its events can be
        ''' handled through Handles clauses in this class.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Nothing until first use. InitConnection creates it from the application setting, or the
        ''' Connection setter replaces it.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Kept only so that it can be copied onto commands; the class never starts or ends a
        ''' transaction itself.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Query commands by index. Only slot 0 exists, and it holds the department query.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Controls whether Fill clears the target table first; the constructor sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The default makes repeated Fill calls replace the department rows rather than
            ' accumulate them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy creation: later calls reuse the adapter together with the mapping built
                ' here.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Creates a closed connection from AdminNETConnectionString when none was
                ' assigned. SqlDataAdapter.Fill opens it for the query and closes it afterwards.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored first, so that if the loop below causes InitCommandCollection to run, the
                ' command reads this new connection through the getter.
                Me._connection = value
                ' None of these commands is set by InitAdapter, so each branch applies only after
                ' a command has been attached to the adapter. Reading Adapter creates the adapter
                ' if it is missing.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Rebinds every non-empty query slot, so later Fill and GetData calls run on the
                ' new connection.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Nothing clears the transaction from the commands. Reading CommandCollection in
                ' the loop builds the query command first if needed, so it is never skipped.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter is never Nothing after its getter runs, so whether a command is present
                ' is what decides each branch.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Building the command also reads Connection, which creates the default connection
                ' when none has been set.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            ' Rows of the first result set, which the adapter names "Table", land in the
            ' vDepartamentos table.
            tableMapping.DataSetTable = "vDepartamentos"
            ' There are nineteen mappings, one per selected column: sixteen from the view, two
            ' from Departamentos and the GerenteZona alias, each mapped to the same name. A column
            ' added to or renamed in the query needs a matching entry here.
            tableMapping.ColumnMappings.Add("iddepartamento", "iddepartamento")
            tableMapping.ColumnMappings.Add("numerodepartamento", "numerodepartamento")
            tableMapping.ColumnMappings.Add("Departamento", "Departamento")
            tableMapping.ColumnMappings.Add("Gerente", "Gerente")
            tableMapping.ColumnMappings.Add("Reloj", "Reloj")
            tableMapping.ColumnMappings.Add("Personal", "Personal")
            tableMapping.ColumnMappings.Add("TotalSueldoDiario", "TotalSueldoDiario")
            tableMapping.ColumnMappings.Add("TotalSueldoVariable", "TotalSueldoVariable")
            tableMapping.ColumnMappings.Add("TotalSueldo", "TotalSueldo")
            tableMapping.ColumnMappings.Add("SueldoPromDiario", "SueldoPromDiario")
            tableMapping.ColumnMappings.Add("SueldoPromVariable", "SueldoPromVariable")
            tableMapping.ColumnMappings.Add("SueldoProm", "SueldoProm")
            tableMapping.ColumnMappings.Add("SueldoMax", "SueldoMax")
            tableMapping.ColumnMappings.Add("SueldoMin", "SueldoMin")
            tableMapping.ColumnMappings.Add("PromNoMax", "PromNoMax")
            tableMapping.ColumnMappings.Add("Opciones", "Opciones")
            tableMapping.ColumnMappings.Add("CCostos", "CCostos")
            tableMapping.ColumnMappings.Add("idGerenteZona", "idGerenteZona")
            tableMapping.ColumnMappings.Add("GerenteZona", "GerenteZona")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.AdminNETConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' The (0) gives an upper bound of 0, so the array has a single slot.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Each ChrW(13) & ChrW(10) pair only puts a line break into the SQL text. The inner
            ' join keeps only view rows whose IdDepartamento also exists in Departamentos. The
            ' left join keeps departments that have no zone manager. Example: idGerenteZona is
            ' NULL or matches no idempleado, so c.nombrelargo is NULL and ISNULL yields 'No
            ' indicado'. A found name has its leading spaces trimmed.
            Me._commandCollection(0).CommandText = "SELECT a.iddepartamento, a.numerodepartamento, a.Departamento, a.Gerente, a.Reloj"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"a.Personal, a.TotalSueldoDiario, a.TotalSueldoVariable, a.TotalSueldo, a.Suel"& _ 
                "doPromDiario, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"a.SueldoPromVariable, a.SueldoProm, a.SueldoMax, a.SueldoMin, a.PromNoMax,"& _ 
                " a.Opciones, b.CCostos, b.idGerenteZona,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&" ISNULL(LTRIM(c.nombre"& _ 
                "largo), 'No indicado') as GerenteZona"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM dbo.vDepartamentos a"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JO"& _ 
                "IN dbo.Departamentos b ON a.IdDepartamento = b.IdDepartamento "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"left JOIN dbo.Empleados c ON b.idGeren"& _ 
                "teZona = c.idempleado"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AdminNETDataSet.vDepartamentosDataTable) As Integer
            ' Reassigned on each call so that Fill always runs the department query, whatever
            ' select command the adapter held.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With the flag False, the fetched rows are merged into what the table already holds.
            ' Rows whose primary key matches are refreshed; with no key, every fetched row is
            ' added again.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns how many rows the adapter added or refreshed. Example: 12 departments pass
            ' the joins, giving 12, and a fresh fetch of an empty result gives 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AdminNETDataSet.vDepartamentosDataTable
            ' Filling a newly made table needs no clearing, so ClearBeforeFill does not matter
            ' here and Fill's row count is dropped.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AdminNETDataSet.vDepartamentosDataTable = New AdminNETDataSet.vDepartamentosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
