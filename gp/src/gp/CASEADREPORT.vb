Namespace gp
''' <summary>
''' Typed report bound to the embedded CASEADREPORT.rpt layout: the A4 in-patient case paper.
''' frmprint fills it for "ipcasea4", through SetDataSource.
''' </summary>
Public Class CASEADREPORT
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CASEADREPORT.rpt"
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
            Return "gp.CASEADREPORT.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
End Namespace
