Namespace gp
''' <summary>
''' Typed report bound to the embedded CASEREPORT3.rpt layout: the new-style A4 case paper. frmprint
''' fills it for "casenew", through SetDataSource.
''' </summary>
Public Class CASEREPORT3
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CASEREPORT3.rpt"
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
            Return "gp.CASEREPORT3.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
End Namespace
