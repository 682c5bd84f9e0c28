Namespace gp
''' <summary>
''' Typed report bound to the embedded DISCHARGESUMMARYREPORT.rpt layout: the in-patient discharge
''' summary. frmprint fills it for "inpatient", FormINPatientHistory for a stay, through
''' SetDataSource.
''' </summary>
Public Class DISCHARGESUMMARYREPORT
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "DISCHARGESUMMARYREPORT.rpt"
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
            Return "gp.DISCHARGESUMMARYREPORT.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
End Namespace
