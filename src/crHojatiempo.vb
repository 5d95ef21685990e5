' Exposes an embedded Crystal Reports layout with two group levels as a typed report object. The
' ReportClass base loads the .rpt resource named by the overridden properties, and nine section
' properties return its sections by position. The positions run as two sections, group header 1,
' group header 2, a middle section, group footer 2, group footer 1, then two closing sections, so
' header 1 and footer 1 enclose header 2 and footer 2.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Public Class crHojatiempo
    Inherits ReportClass

    Public Sub New()
    End Sub


    ''' <summary>
    ''' The setter ignores assignments, which keeps the short name tied to this report's layout.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "crHojatiempo.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always returns True; assigned values are dropped.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Must equal the embedded resource name of the .rpt in the assembly, otherwise the base class
    ''' cannot locate the layout.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "DX_AdminRelojes.crHojatiempo.rpt"
        End Get
        Set(ByVal Value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Indexes are zero-based positions in ReportDefinition.Sections, so Section1 is 0 and Section2
    ''' is 1; editing the section layout of the .rpt changes which section each property returns.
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

    ''' <summary>
    ''' Group headers take indexes 2 and 3, with group 1 opening before group 2.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    ''' <summary>
    ''' The middle section sits at index 4, inside both group headers.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    ''' <summary>
    ''' Footers appear in reverse group order: GroupFooterSection2 at index 5 comes before
    ''' GroupFooterSection1 at 6, so the groups close in the opposite order to how they opened.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    ''' <summary>
    ''' Index 8 is the last section, so the layout must keep at least nine sections or this getter
    ''' fails with an index error.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property


End Class
