Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub finaldiagRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.finaldiagRowChangeEvent)
    
    Public Delegate Sub finaldiagnosisRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.finaldiagnosisRowChangeEvent)
    
    Public Delegate Sub findingsRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.findingsRowChangeEvent)
    
    Public Delegate Sub followprintRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.followprintRowChangeEvent)
    
    Public Delegate Sub footerRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.footerRowChangeEvent)
    
    Public Delegate Sub habit4_graphRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.habit4_graphRowChangeEvent)
    
    Public Delegate Sub headerimgRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.headerimgRowChangeEvent)
    
    Public Delegate Sub historyRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.historyRowChangeEvent)
    
    Public Delegate Sub inpatientRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.inpatientRowChangeEvent)
    
    Public Delegate Sub investigationRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.investigationRowChangeEvent)
    
    Public Delegate Sub investigationdataRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.investigationdataRowChangeEvent)
    
    Public Delegate Sub medicinepurchasesummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.medicinepurchasesummaryRowChangeEvent)
    
    Public Delegate Sub multistickerRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.multistickerRowChangeEvent)
    
    Public Delegate Sub paidunpaidRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.paidunpaidRowChangeEvent)
    
    Public Delegate Sub patientsummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.patientsummaryRowChangeEvent)
    
    Public Delegate Sub remarksRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.remarksRowChangeEvent)
    
    Public Delegate Sub reportheaderRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.reportheaderRowChangeEvent)
    
    Public Delegate Sub settingRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.settingRowChangeEvent)
    
    Public Delegate Sub specialnotesRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.specialnotesRowChangeEvent)
    
    Public Delegate Sub tempdateRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.tempdateRowChangeEvent)
    
    Public Delegate Sub tempmedicationRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.tempmedicationRowChangeEvent)
    
    Public Delegate Sub temppaidunpaidRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.temppaidunpaidRowChangeEvent)
    
    Public Delegate Sub tempreceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.tempreceiptRowChangeEvent)
    
    Public Delegate Sub tempspRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.tempspRowChangeEvent)
    
    Public Delegate Sub tempstickerRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.tempstickerRowChangeEvent)
    
    Public Delegate Sub vaccinedetaills_viewRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.vaccinedetaills_viewRowChangeEvent)
    
    Public Delegate Sub view_SearchvisitRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.view_SearchvisitRowChangeEvent)
    
    Public Delegate Sub view_medicineRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.view_medicineRowChangeEvent)
    
    Public Delegate Sub viewallergyRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.viewallergyRowChangeEvent)
    
    Public Delegate Sub viewallergymRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.viewallergymRowChangeEvent)
    
    Public Delegate Sub viewhistorysummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.viewhistorysummaryRowChangeEvent)
    
    Public Delegate Sub viewinvestRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.viewinvestRowChangeEvent)
    
    Public Delegate Sub viewpurchasemedicinetotalRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.viewpurchasemedicinetotalRowChangeEvent)
    
    Public Delegate Sub viewtotalcollectionRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.viewtotalcollectionRowChangeEvent)
    
    Public Delegate Sub viewvitalsRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.viewvitalsRowChangeEvent)
    
End Class
End Namespace
