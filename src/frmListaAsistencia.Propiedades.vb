' Write-only properties pass a period id, a start date, an end date and a status into the form,
' and each setter only copies its value into a private field.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmListaAsistencia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Propiedades"

#Region "Parametros"

    ''' <summary>
    ''' With no getter, these values cannot be read back through the properties.
    ''' </summary>
    Public WriteOnly Property IdPeriodo() As Integer
        Set(ByVal value As Integer)
            Me.mIdPeriodo = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; nothing here compares it with FechaFinal.
    ''' </summary>
    Public WriteOnly Property FechaInicial() As DateTime
        Set(ByVal value As DateTime)
            Me.mdatFechaInicial = value
        End Set
    End Property

    Public WriteOnly Property FechaFinal() As DateTime
        Set(ByVal value As DateTime)
            Me.mdatFechaFinal = value
        End Set
    End Property

    Public WriteOnly Property Estatus() As Integer
        Set(ByVal value As Integer)
            Me.mEstatus = value
        End Set
    End Property

#End Region

#End Region

End Class
