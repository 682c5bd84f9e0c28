Namespace gp
''' <summary>
''' Typed report bound to the embedded Cashreceipt.rpt layout: the paid/unpaid cash receipt.
''' Cash_Print, familyaccount and FormUnpaidGrid fill it, through SetDataSource.
''' </summary>
Public Class Cashreceipt
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "Cashreceipt.rpt"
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
            Return "gp.Cashreceipt.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
End Namespace
