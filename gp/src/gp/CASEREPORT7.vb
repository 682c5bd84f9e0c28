Namespace gp
''' <summary>
''' Typed report bound to the embedded CASEREPORT7.rpt layout: the seventh case paper layout.
''' frmprint fills it for "casenew7", through SetDataSource.
''' </summary>
Public Class CASEREPORT7
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CASEREPORT7.rpt"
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
            Return "gp.CASEREPORT7.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
End Namespace
