' Part of the DevExpress dashboard stand-in: SQL data sources whose named queries run through System.Data.SqlClient.
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient

Namespace DevExpress.DataAccess.Sql

    ''' <summary>A named query of a data source; the name is the data member items ask for.</summary>
    Public MustInherit Class SqlQuery
        Public Property Name As String

        ''' <summary>The T-SQL text sent to the server.</summary>
        Friend MustOverride Function TextoSql() As String
    End Class

    ''' <summary>A query written as plain SQL text.</summary>
    Public Class CustomSqlQuery
        Inherits SqlQuery

        Public Property Sql As String

        Friend Overrides Function TextoSql() As String
            Return Sql
        End Function
    End Class

    ''' <summary>A set of named queries over one connection.</summary>
    Public Class SqlDataSource
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>The name of the connection the data source was designed with; the viewer is handed the connection string itself.</summary>
        Public Property ConnectionName As String
        Public Property Name As String
        Public Property ResultSchemaSerializable As String
        Public ReadOnly Property Queries As New List(Of SqlQuery)

        ''' <summary>Runs the query named <paramref name="consulta"/> (the first one when no name is given) and returns its rows.</summary>
        Friend Function Ejecutar(conexion As String, consulta As String) As DataTable
            Dim query As SqlQuery = Queries.FirstOrDefault(Function(q) String.Equals(q.Name, consulta, StringComparison.OrdinalIgnoreCase))
            If query Is Nothing AndAlso String.IsNullOrEmpty(consulta) Then query = Queries.FirstOrDefault()
            If query Is Nothing Then Throw New InvalidOperationException("El origen de datos '" & Name & "' no tiene la consulta '" & consulta & "'.")

            Dim tabla As New DataTable(query.Name)
            Using cn As New SqlConnection(conexion), da As New SqlDataAdapter(query.TextoSql(), cn)
                da.Fill(tabla)
            End Using
            Return tabla
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
