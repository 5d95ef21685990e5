' Loads the rows of the vListaHorarios view into the typed vListaHorarios table of
' AdminNETDataSet. The SqlDataAdapter, the SqlConnection and the one select command are each
' created on first use by the Adapter, Connection and CommandCollection getters. Assigning
' Connection or Transaction copies that value onto the existing commands. Fill and GetData both
' set command 0 as the adapter's select command before filling. No insert, update or delete
' command is set up, so changes in the table are not written back by this class.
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
    Partial Public Class vListaHorariosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' InitAdapter creates it on the first Adapter read. WithEvents lets this class attach
        ''' handlers to its events with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Shared by the query command. It is created from settings on the first Connection read
        ''' unless the setter supplies one.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Passed through to the commands only; committing or rolling back is left to whoever owns
        ''' the transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Slot 0 holds the view query and is the only entry.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' True makes Fill clear the table before loading; set to True in New.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Repeated Fill calls therefore refresh the list instead of growing it.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Built once; every later read returns the same adapter and its mapping.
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
                ' Defaults to a new, unopened connection using AdminNETConnectionString. Fill
                ' opens and closes it around the query.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Storing the field before touching CommandCollection means a command built during
                ' the loop already gets this connection.
                Me._connection = value
                ' InitAdapter never sets these commands, so these assignments only happen once a
                ' command has been attached to the adapter. Reading Adapter also builds it if it
                ' is still Nothing.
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
                ' Moves each existing query onto the new connection, skipping any empty slot.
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
                ' Assigning Nothing removes the commands from the transaction. The loop's read of
                ' CommandCollection builds the view query first if needed, so it is never left
                ' out.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter's getter creates the adapter on demand, so the outcome of each branch
                ' depends on the command alone.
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
                ' Building it reads Connection, which creates the default connection if none was
                ' assigned.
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
            ' "Table" names the first result set, so that result set fills the vListaHorarios
            ' table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "vListaHorarios"
            ' Nine mappings, one for each column in the select list, each to the same name; keep
            ' them in step with the query.
            tableMapping.ColumnMappings.Add("IdHorario", "IdHorario")
            tableMapping.ColumnMappings.Add("Editado", "Editado")
            tableMapping.ColumnMappings.Add("CodigoHorario", "CodigoHorario")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("TipoHorario", "TipoHorario")
            tableMapping.ColumnMappings.Add("Tiempo", "Tiempo")
            tableMapping.ColumnMappings.Add("Asignaciones", "Asignaciones")
            tableMapping.ColumnMappings.Add("HoraInicial", "HoraInicial")
            tableMapping.ColumnMappings.Add("HoraFinal", "HoraFinal")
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
            ' An upper bound of 0 yields one slot, index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The extra spaces and the ChrW(13) & ChrW(10) line break are only layout in the SQL
            ' text. With no WHERE clause every row of the view is returned, and with no ORDER BY
            ' the row order is whatever the server yields.
            Me._commandCollection(0).CommandText = "SELECT        IdHorario, Editado, CodigoHorario, Descripcion, TipoHorario, "& _ 
                "Tiempo, Asignaciones, HoraInicial, HoraFinal"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            vListaHorarios"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AdminNETDataSet.vListaHorariosDataTable) As Integer
            ' Reinstalled on each call, so Fill always runs the view query regardless of the
            ' adapter's earlier select command.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Example: the table holds 4 schedules and the view returns 6. With the flag True the
            ' table ends with 6 rows. With it False, matching primary keys are refreshed and other
            ' rows are added, giving 10 rows when no key is defined.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The return value counts rows added or refreshed, so it is 0 when the view is empty.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AdminNETDataSet.vListaHorariosDataTable
            ' A fresh table has nothing to clear, so ClearBeforeFill is ignored here and the row
            ' count from Fill is not kept.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AdminNETDataSet.vListaHorariosDataTable = New AdminNETDataSet.vListaHorariosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
