' Exposes an embedded Crystal Reports layout as a typed report object. The ReportClass base loads
' the .rpt resource named by the overridden properties, and the section properties return that
' layout's sections by position.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Public Class crBonosDetalle
    Inherits ReportClass

    Public Sub New()
    End Sub


    ''' <summary>
    ''' The setter discards its value, so the short resource name stays fixed whatever callers
    ''' assign.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "crBonosDetalle.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' This prefixed path must equal the name under which the .rpt is embedded in the assembly, or
    ''' the base class cannot find the layout.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "DX_AdminRelojes.crBonosDetalle.rpt"
        End Get
        Set(ByVal Value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Section1 through Section5 read zero-based indexes 0 to 4 of the report definition, so adding
    ''' or reordering sections in the .rpt shifts what each one returns; the attributes keep these
    ''' out of the property grid and designer serialization.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property


End Class
