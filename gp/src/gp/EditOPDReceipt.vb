Namespace gp
''' <summary>
''' The receipt edit list that opdreceipt opens when receipts are made after the visit (setting 6
''' AFTER). It is the same list as FormEditReceipt, which the BEFORE setting opens.
''' </summary>
Public Class EditOPDReceipt
    Inherits FormEditReceipt
End Class
End Namespace
