Namespace gp
''' <summary>
''' Typed report bound to the embedded prescribereportathermalsimple.rpt layout: the plain thermal-
''' printer prescription. frmprint fills it for "presthermalsimple", through SetDataSource.
''' </summary>
Public Class prescribereportathermalsimple
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "prescribereportathermalsimple.rpt"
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
            Return "gp.prescribereportathermalsimple.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
End Namespace
