Namespace gp
''' <summary>
''' Typed report bound to the embedded CUSTOMCASEREPORT3A5.rpt layout: the customized A5 case paper.
''' frmprint fills it for "customcasenewA5", through SetDataSource.
''' </summary>
Public Class CUSTOMCASEREPORT3A5
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CUSTOMCASEREPORT3A5.rpt"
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
            Return "gp.CUSTOMCASEREPORT3A5.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
End Namespace
