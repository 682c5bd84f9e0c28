Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub ChargesMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.ChargesMastRowChangeEvent)
    
    Public Delegate Sub CompMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.CompMastRowChangeEvent)
    
    Public Delegate Sub DoctMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.DoctMastRowChangeEvent)
    
    Public Delegate Sub DosageMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.DosageMastRowChangeEvent)
    
    Public Delegate Sub DrugMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.DrugMastRowChangeEvent)
    
    Public Delegate Sub FamilyMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.FamilyMastRowChangeEvent)
    
    Public Delegate Sub MedicineDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.MedicineDetailRowChangeEvent)
    
    Public Delegate Sub MedicineMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.MedicineMastRowChangeEvent)
    
    Public Delegate Sub MedicineQtyMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.MedicineQtyMastRowChangeEvent)
    
    Public Delegate Sub PatientDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.PatientDetailsRowChangeEvent)
    
    Public Delegate Sub PatientMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.PatientMastRowChangeEvent)
    
    Public Delegate Sub PatientRecieptRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.PatientRecieptRowChangeEvent)
    
    Public Delegate Sub PrescriptionDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.PrescriptionDetailsRowChangeEvent)
    
    Public Delegate Sub PrescriptionTemplatesRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.PrescriptionTemplatesRowChangeEvent)
    
    Public Delegate Sub ReceiptDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.ReceiptDetailsRowChangeEvent)
    
    Public Delegate Sub RefMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.RefMastRowChangeEvent)
    
    Public Delegate Sub RegisterviewRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.RegisterviewRowChangeEvent)
    
    Public Delegate Sub UserMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.UserMastRowChangeEvent)
    
    Public Delegate Sub VaccineDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.VaccineDetailsRowChangeEvent)
    
    Public Delegate Sub VaccineMastRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.VaccineMastRowChangeEvent)
    
    Public Delegate Sub ViewReferCertificateRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.ViewReferCertificateRowChangeEvent)
    
    Public Delegate Sub View_1RowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.View_1RowChangeEvent)
    
    Public Delegate Sub View_CompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.View_CompanyRowChangeEvent)
    
    Public Delegate Sub View_PaidUnpaidRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.View_PaidUnpaidRowChangeEvent)
    
    Public Delegate Sub View_SearchPatientRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.View_SearchPatientRowChangeEvent)
    
    Public Delegate Sub View_SearchPatient1RowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.View_SearchPatient1RowChangeEvent)
    
    Public Delegate Sub View_ThreecRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.View_ThreecRowChangeEvent)
    
    Public Delegate Sub ViewtodayreceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.ViewtodayreceiptRowChangeEvent)
    
    Public Delegate Sub VisitDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.VisitDetailsRowChangeEvent)
    
    Public Delegate Sub VisitTemplatesRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.VisitTemplatesRowChangeEvent)
    
    Public Delegate Sub appointmentprintRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.appointmentprintRowChangeEvent)
    
    Public Delegate Sub backupdbinfoRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.backupdbinfoRowChangeEvent)
    
    Public Delegate Sub certificateRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.certificateRowChangeEvent)
    
    Public Delegate Sub certificate2RowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.certificate2RowChangeEvent)
    
    Public Delegate Sub complaintsRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.complaintsRowChangeEvent)
    
    Public Delegate Sub currencyRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.currencyRowChangeEvent)
    
    Public Delegate Sub currentstockRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.currentstockRowChangeEvent)
    
    Public Delegate Sub customcertiRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.customcertiRowChangeEvent)
    
    Public Delegate Sub daywisereceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.daywisereceiptRowChangeEvent)
    
    Public Delegate Sub deathcertificateRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.deathcertificateRowChangeEvent)
    
    Public Delegate Sub dischargemedicationRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.dischargemedicationRowChangeEvent)
    
    Public Delegate Sub dosageremarkRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.dosageremarkRowChangeEvent)
    
    Public Delegate Sub family_viewRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.family_viewRowChangeEvent)
    
    Public Delegate Sub familyreceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.familyreceiptRowChangeEvent)
    
    Public Delegate Sub familysummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As gpDataSet1.familysummaryRowChangeEvent)
    
End Class
End Namespace
