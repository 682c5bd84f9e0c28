Namespace gp
''' <summary>
''' Typed report bound to the embedded CASEREPORT1.rpt layout: the A4 case paper with the bill.
''' frmprint fills it for "casebill", through SetDataSource.
''' </summary>
Public Class CASEREPORT1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CASEREPORT1.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "gp.CASEREPORT1.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
End Namespace
