' Holds the employee and vacation-period values for the vacation administration form as plain
' backing-field properties, plus its control setup at construction. Both constructors follow the
' same sequence: InitializeComponent creates the controls, Deshablitar disables or hides them,
' GetData runs, and both date pickers are limited to today onward. The two-argument constructor
' assigns IdEmpleado and NombreLargo before any of those steps, so the values are already in place
' when GetData runs.
Imports DX_AdminRelojes.Entidades
Partial Public Class frmAdministracionVacaciones
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents txtNombre As DevExpress.XtraEditors.TextEdit

    Private _IdEmpleado As Integer
    Property IdEmpleado() As Integer
        Get
            Return _IdEmpleado
        End Get
        Set(ByVal value As Integer)
            _IdEmpleado = value
        End Set
    End Property

    Private _IdEmpleadoNomina As Integer
    Property IdEmpleadoNomina() As Integer
        Get
            Return _IdEmpleadoNomina
        End Get
        Set(ByVal value As Integer)
            _IdEmpleadoNomina = value
        End Set
    End Property

    Private _NombreLargo As String
    Property NombreLargo() As String
        Get
            Return _NombreLargo
        End Get
        Set(ByVal value As String)
            _NombreLargo = value
        End Set
    End Property

    Private _IdPeriodo As Integer
    Property IdPeriodo() As Integer
        Get
            Return _IdPeriodo
        End Get
        Set(ByVal value As Integer)
            _IdPeriodo = value
        End Set
    End Property

    ''' <summary>
    ''' The list starts as Nothing and nothing in this part creates one, so a caller must assign it
    ''' before it is read.
    ''' </summary>
    Private _Vacaciones As List(Of ControlVacacionesDias)
    Property Vacaciones() As List(Of ControlVacacionesDias)
        Get
            Return _Vacaciones
        End Get
        Set(ByVal value As List(Of ControlVacacionesDias))
            _Vacaciones = value
        End Set
    End Property

    Private _Nomina As Integer
    Property Nomina() As Integer
        Get
            Return _Nomina
        End Get
        Set(ByVal value As Integer)
            _Nomina = value
        End Set
    End Property

    Private _Puestoe As String
    Property Puestoe() As String
        Get
            Return _Puestoe
        End Get
        Set(ByVal value As String)
            _Puestoe = value
        End Set
    End Property

    Private _Antiguedad As String
    Property Antiguedad() As String
        Get
            Return _Antiguedad
        End Get
        Set(ByVal value As String)
            _Antiguedad = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as text like Antiguedad, so no date parsing or validation happens here.
    ''' </summary>
    Private _Fingreso As String
    Property Fingreso() As String
        Get
            Return _Fingreso
        End Get
        Set(ByVal value As String)
            _Fingreso = value
        End Set
    End Property


    ''' <summary>
    ''' This overload stores the id and name, then creates the controls and loads the data like the
    ''' parameterless constructor.
    ''' </summary>
    Sub New(ByVal idEmpleado As Integer, ByVal nombreLargo As String)

        ' These assignments come before InitializeComponent and GetData on purpose, so that
        ' everything called afterwards sees this employee.
        Me.IdEmpleado = idEmpleado
        Me.NombreLargo = nombreLargo
        Me.IdEmpleadoNomina = IdEmpleadoNomina

        daysRest = 0 ' Este hace falta? si lo pongo se resetea.

        InitializeComponent()
        Deshablitar()
        GetData()
        ' Setting MinValue to Date.Today on both pickers means no past start or end date can be
        ' chosen.
        datInicial.Properties.MinValue = Date.Today
        datFinal.Properties.MinValue = Date.Today
    End Sub


    ''' <summary>
    ''' Here IdEmpleado stays 0 and NombreLargo stays Nothing when GetData runs.
    ''' </summary>
    Sub New()

        InitializeComponent()
        Deshablitar()
        GetData()
        datInicial.Properties.MinValue = Date.Today
        datFinal.Properties.MinValue = Date.Today


    End Sub

    ''' <summary>
    ''' This runs after InitializeComponent, since all of these controls must exist first. It leaves
    ''' the date pickers disabled and the grid and its two labels hidden.
    ''' </summary>
    Private Sub Deshablitar()
        txtNombre.Enabled = False
        txtFIPeriodo.Enabled = False
        txtFTPeriodo.Enabled = False
        txtFPVence.Enabled = False
        txtDiasVacaciones.Enabled = False
        txtDiasDisfrutados.Enabled = False
        txtDiasSaldo.Enabled = False
        datInicial.Enabled = False
        datFinal.Enabled = False
        txtTotalRequerido.Enabled = False
        txtDomingos.Enabled = False
        TextSabDesc.Enabled = False
        txtDiasFestivos.Enabled = False
        txtTotalRequerido.Enabled = False
        grdVacationDays.Visible = False
        grdVacationDays.Visible = False
        lblDaysApart.Visible = False
        lblTakenDays.Visible = False
    End Sub

    ''' <summary>
    ''' These counters start at zero before each constructor body runs.
    ''' </summary>
    Dim sabadosSeleccionados As Integer = 0
    Dim idControlDia As Integer = 0
    Dim saturdayValid As Integer = 0
End Class
