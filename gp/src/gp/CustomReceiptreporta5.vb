' Gives a typed Crystal Reports class for one embedded report layout: the three overridden
' properties fix the resource that the base ReportClass loads. The section properties then reach
' that layout's sections by position. Constructing the object is all that is needed before the
' sections can be read.
Option Strict On
Option Explicit On


Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


Namespace gp
Public Class CustomReceiptreporta5
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The getter always gives the same file name, and the setter discards any value it is given,
    ''' so no caller can point this class at a different layout.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CustomReceiptreporta5.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' NewGenerator is fixed to True, and its setter ignores assignments in the same way as the
    ''' resource name properties.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' This is the namespace-qualified form of ResourceName, with the namespace prepended; if the
    ''' two names drift apart, they no longer name the same report.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "gp.CustomReceiptreporta5.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region "Report Class"

    ''' <summary>
    ''' Each section property is hidden from the property grid and from designer serialization, and
    ''' returns a section by its zero-based index in ReportDefinition.Sections. The names do not
    ''' follow that order: ReportHeaderSection2 is index 4, after ReportHeaderSection3 to 5 at
    ''' indexes 1 to 3. Adding, removing or reordering sections in the layout shifts what each
    ''' property returns.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 10 means the layout must have at least eleven sections; if it has fewer,
            ' reading this property fails.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property

#End Region

End Class
End Namespace
