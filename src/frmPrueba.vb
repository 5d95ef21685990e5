''' <summary>
''' Shows a caller-supplied DataTable in a grid, binding it once when the form loads.
''' </summary>
Public Class frmPrueba
    Private mTable As DataTable

    Public WriteOnly Property Table As DataTable
        Set(value As DataTable)
            mTable = value
        End Set
    End Property

    Private Sub frmPrueba_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Table must be set before the form shows; later assignments only change mTable, not the
        ' grid.
        GridControl1.DataSource = mTable
    End Sub
End Class
