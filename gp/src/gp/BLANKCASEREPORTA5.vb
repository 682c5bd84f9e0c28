Namespace gp
''' <summary>
''' Typed report bound to the embedded BLANKCASEREPORTA5.rpt layout: the blank A5 case paper.
''' frmprint fills it for "blankcasea5", through SetDataSource.
''' </summary>
Public Class BLANKCASEREPORTA5
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "BLANKCASEREPORTA5.rpt"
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
            Return "gp.BLANKCASEREPORTA5.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
End Namespace
