Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablebackupdbinfo = CType(MyBase.Tables("backupdbinfo"),backupdbinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebackupdbinfo) Is Nothing) Then
                Me.tablebackupdbinfo.InitVars
            End If
        End If
        Me.tablecertificate = CType(MyBase.Tables("certificate"),certificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecertificate) Is Nothing) Then
                Me.tablecertificate.InitVars
            End If
        End If
        Me.tableChargesMast = CType(MyBase.Tables("ChargesMast"),ChargesMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChargesMast) Is Nothing) Then
                Me.tableChargesMast.InitVars
            End If
        End If
        Me.tablecomplaints = CType(MyBase.Tables("complaints"),complaintsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecomplaints) Is Nothing) Then
                Me.tablecomplaints.InitVars
            End If
        End If
        Me.tableCompMast = CType(MyBase.Tables("CompMast"),CompMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompMast) Is Nothing) Then
                Me.tableCompMast.InitVars
            End If
        End If
        Me.tableDoctMast = CType(MyBase.Tables("DoctMast"),DoctMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDoctMast) Is Nothing) Then
                Me.tableDoctMast.InitVars
            End If
        End If
        Me.tableDosageMast = CType(MyBase.Tables("DosageMast"),DosageMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDosageMast) Is Nothing) Then
                Me.tableDosageMast.InitVars
            End If
        End If
        Me.tabledosageremark = CType(MyBase.Tables("dosageremark"),dosageremarkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledosageremark) Is Nothing) Then
                Me.tabledosageremark.InitVars
            End If
        End If
        Me.tableDrugMast = CType(MyBase.Tables("DrugMast"),DrugMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDrugMast) Is Nothing) Then
                Me.tableDrugMast.InitVars
            End If
        End If
        Me.tableFamilyMast = CType(MyBase.Tables("FamilyMast"),FamilyMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilyMast) Is Nothing) Then
                Me.tableFamilyMast.InitVars
            End If
        End If
        Me.tablefinaldiagnosis = CType(MyBase.Tables("finaldiagnosis"),finaldiagnosisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefinaldiagnosis) Is Nothing) Then
                Me.tablefinaldiagnosis.InitVars
            End If
        End If
        Me.tablefindings = CType(MyBase.Tables("findings"),findingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefindings) Is Nothing) Then
                Me.tablefindings.InitVars
            End If
        End If
        Me.tablehistory = CType(MyBase.Tables("history"),historyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehistory) Is Nothing) Then
                Me.tablehistory.InitVars
            End If
        End If
        Me.tableinvestigation = CType(MyBase.Tables("investigation"),investigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinvestigation) Is Nothing) Then
                Me.tableinvestigation.InitVars
            End If
        End If
        Me.tableMedicineMast = CType(MyBase.Tables("MedicineMast"),MedicineMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedicineMast) Is Nothing) Then
                Me.tableMedicineMast.InitVars
            End If
        End If
        Me.tableMedicineQtyMast = CType(MyBase.Tables("MedicineQtyMast"),MedicineQtyMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedicineQtyMast) Is Nothing) Then
                Me.tableMedicineQtyMast.InitVars
            End If
        End If
        Me.tablePatientDetails = CType(MyBase.Tables("PatientDetails"),PatientDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePatientDetails) Is Nothing) Then
                Me.tablePatientDetails.InitVars
            End If
        End If
        Me.tablePatientMast = CType(MyBase.Tables("PatientMast"),PatientMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePatientMast) Is Nothing) Then
                Me.tablePatientMast.InitVars
            End If
        End If
        Me.tablePrescriptionDetails = CType(MyBase.Tables("PrescriptionDetails"),PrescriptionDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrescriptionDetails) Is Nothing) Then
                Me.tablePrescriptionDetails.InitVars
            End If
        End If
        Me.tablePrescriptionTemplates = CType(MyBase.Tables("PrescriptionTemplates"),PrescriptionTemplatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrescriptionTemplates) Is Nothing) Then
                Me.tablePrescriptionTemplates.InitVars
            End If
        End If
        Me.tableReceiptDetails = CType(MyBase.Tables("ReceiptDetails"),ReceiptDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReceiptDetails) Is Nothing) Then
                Me.tableReceiptDetails.InitVars
            End If
        End If
        Me.tableRefMast = CType(MyBase.Tables("RefMast"),RefMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRefMast) Is Nothing) Then
                Me.tableRefMast.InitVars
            End If
        End If
        Me.tableremarks = CType(MyBase.Tables("remarks"),remarksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableremarks) Is Nothing) Then
                Me.tableremarks.InitVars
            End If
        End If
        Me.tablesetting = CType(MyBase.Tables("setting"),settingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesetting) Is Nothing) Then
                Me.tablesetting.InitVars
            End If
        End If
        Me.tablespecialnotes = CType(MyBase.Tables("specialnotes"),specialnotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespecialnotes) Is Nothing) Then
                Me.tablespecialnotes.InitVars
            End If
        End If
        Me.tableUserMast = CType(MyBase.Tables("UserMast"),UserMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserMast) Is Nothing) Then
                Me.tableUserMast.InitVars
            End If
        End If
        Me.tableVaccineDetails = CType(MyBase.Tables("VaccineDetails"),VaccineDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaccineDetails) Is Nothing) Then
                Me.tableVaccineDetails.InitVars
            End If
        End If
        Me.tableVaccineMast = CType(MyBase.Tables("VaccineMast"),VaccineMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVaccineMast) Is Nothing) Then
                Me.tableVaccineMast.InitVars
            End If
        End If
        Me.tableVisitDetails = CType(MyBase.Tables("VisitDetails"),VisitDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVisitDetails) Is Nothing) Then
                Me.tableVisitDetails.InitVars
            End If
        End If
        Me.tableVisitTemplates = CType(MyBase.Tables("VisitTemplates"),VisitTemplatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVisitTemplates) Is Nothing) Then
                Me.tableVisitTemplates.InitVars
            End If
        End If
        Me.tablefamily_view = CType(MyBase.Tables("family_view"),family_viewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefamily_view) Is Nothing) Then
                Me.tablefamily_view.InitVars
            End If
        End If
        Me.tablevaccinedetaills_view = CType(MyBase.Tables("vaccinedetaills_view"),vaccinedetaills_viewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevaccinedetaills_view) Is Nothing) Then
                Me.tablevaccinedetaills_view.InitVars
            End If
        End If
        Me.tableView_1 = CType(MyBase.Tables("View_1"),View_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_1) Is Nothing) Then
                Me.tableView_1.InitVars
            End If
        End If
        Me.tableView_Company = CType(MyBase.Tables("View_Company"),View_CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Company) Is Nothing) Then
                Me.tableView_Company.InitVars
            End If
        End If
        Me.tableview_medicine = CType(MyBase.Tables("view_medicine"),view_medicineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_medicine) Is Nothing) Then
                Me.tableview_medicine.InitVars
            End If
        End If
        Me.tableView_SearchPatient = CType(MyBase.Tables("View_SearchPatient"),View_SearchPatientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_SearchPatient) Is Nothing) Then
                Me.tableView_SearchPatient.InitVars
            End If
        End If
        Me.tableview_Searchvisit = CType(MyBase.Tables("view_Searchvisit"),view_SearchvisitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_Searchvisit) Is Nothing) Then
                Me.tableview_Searchvisit.InitVars
            End If
        End If
        Me.tabletempmedication = CType(MyBase.Tables("tempmedication"),tempmedicationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletempmedication) Is Nothing) Then
                Me.tabletempmedication.InitVars
            End If
        End If
        Me.tabletempsp = CType(MyBase.Tables("tempsp"),tempspDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletempsp) Is Nothing) Then
                Me.tabletempsp.InitVars
            End If
        End If
        Me.tablereportheader = CType(MyBase.Tables("reportheader"),reportheaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereportheader) Is Nothing) Then
                Me.tablereportheader.InitVars
            End If
        End If
        Me.tablefamilyreceipt = CType(MyBase.Tables("familyreceipt"),familyreceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefamilyreceipt) Is Nothing) Then
                Me.tablefamilyreceipt.InitVars
            End If
        End If
        Me.tablefamilysummary = CType(MyBase.Tables("familysummary"),familysummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefamilysummary) Is Nothing) Then
                Me.tablefamilysummary.InitVars
            End If
        End If
        Me.tablepatientsummary = CType(MyBase.Tables("patientsummary"),patientsummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepatientsummary) Is Nothing) Then
                Me.tablepatientsummary.InitVars
            End If
        End If
        Me.tabletempdate = CType(MyBase.Tables("tempdate"),tempdateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletempdate) Is Nothing) Then
                Me.tabletempdate.InitVars
            End If
        End If
        Me.tabledaywisereceipt = CType(MyBase.Tables("daywisereceipt"),daywisereceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledaywisereceipt) Is Nothing) Then
                Me.tabledaywisereceipt.InitVars
            End If
        End If
        Me.tablepaidunpaid = CType(MyBase.Tables("paidunpaid"),paidunpaidDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaidunpaid) Is Nothing) Then
                Me.tablepaidunpaid.InitVars
            End If
        End If
        Me.tabletemppaidunpaid = CType(MyBase.Tables("temppaidunpaid"),temppaidunpaidDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletemppaidunpaid) Is Nothing) Then
                Me.tabletemppaidunpaid.InitVars
            End If
        End If
        Me.tablecustomcerti = CType(MyBase.Tables("customcerti"),customcertiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomcerti) Is Nothing) Then
                Me.tablecustomcerti.InitVars
            End If
        End If
        Me.tablefinaldiag = CType(MyBase.Tables("finaldiag"),finaldiagDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefinaldiag) Is Nothing) Then
                Me.tablefinaldiag.InitVars
            End If
        End If
        Me.tableView_SearchPatient1 = CType(MyBase.Tables("View_SearchPatient1"),View_SearchPatient1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_SearchPatient1) Is Nothing) Then
                Me.tableView_SearchPatient1.InitVars
            End If
        End If
        Me.tablePatientReciept = CType(MyBase.Tables("PatientReciept"),PatientRecieptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePatientReciept) Is Nothing) Then
                Me.tablePatientReciept.InitVars
            End If
        End If
        Me.tableView_Threec = CType(MyBase.Tables("View_Threec"),View_ThreecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_Threec) Is Nothing) Then
                Me.tableView_Threec.InitVars
            End If
        End If
        Me.tableMedicineDetail = CType(MyBase.Tables("MedicineDetail"),MedicineDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedicineDetail) Is Nothing) Then
                Me.tableMedicineDetail.InitVars
            End If
        End If
        Me.tableRegisterview = CType(MyBase.Tables("Registerview"),RegisterviewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegisterview) Is Nothing) Then
                Me.tableRegisterview.InitVars
            End If
        End If
        Me.tableView_PaidUnpaid = CType(MyBase.Tables("View_PaidUnpaid"),View_PaidUnpaidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableView_PaidUnpaid) Is Nothing) Then
                Me.tableView_PaidUnpaid.InitVars
            End If
        End If
        Me.tablecurrentstock = CType(MyBase.Tables("currentstock"),currentstockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecurrentstock) Is Nothing) Then
                Me.tablecurrentstock.InitVars
            End If
        End If
        Me.tableviewpurchasemedicinetotal = CType(MyBase.Tables("viewpurchasemedicinetotal"),viewpurchasemedicinetotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewpurchasemedicinetotal) Is Nothing) Then
                Me.tableviewpurchasemedicinetotal.InitVars
            End If
        End If
        Me.tablemedicinepurchasesummary = CType(MyBase.Tables("medicinepurchasesummary"),medicinepurchasesummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemedicinepurchasesummary) Is Nothing) Then
                Me.tablemedicinepurchasesummary.InitVars
            End If
        End If
        Me.tablehabit4_graph = CType(MyBase.Tables("habit4_graph"),habit4_graphDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehabit4_graph) Is Nothing) Then
                Me.tablehabit4_graph.InitVars
            End If
        End If
        Me.tableviewallergy = CType(MyBase.Tables("viewallergy"),viewallergyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewallergy) Is Nothing) Then
                Me.tableviewallergy.InitVars
            End If
        End If
        Me.tableviewallergym = CType(MyBase.Tables("viewallergym"),viewallergymDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewallergym) Is Nothing) Then
                Me.tableviewallergym.InitVars
            End If
        End If
        Me.tablefollowprint = CType(MyBase.Tables("followprint"),followprintDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefollowprint) Is Nothing) Then
                Me.tablefollowprint.InitVars
            End If
        End If
        Me.tableappointmentprint = CType(MyBase.Tables("appointmentprint"),appointmentprintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableappointmentprint) Is Nothing) Then
                Me.tableappointmentprint.InitVars
            End If
        End If
        Me.tableViewtodayreceipt = CType(MyBase.Tables("Viewtodayreceipt"),ViewtodayreceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewtodayreceipt) Is Nothing) Then
                Me.tableViewtodayreceipt.InitVars
            End If
        End If
        Me.tableviewhistorysummary = CType(MyBase.Tables("viewhistorysummary"),viewhistorysummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewhistorysummary) Is Nothing) Then
                Me.tableviewhistorysummary.InitVars
            End If
        End If
        Me.tableviewtotalcollection = CType(MyBase.Tables("viewtotalcollection"),viewtotalcollectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewtotalcollection) Is Nothing) Then
                Me.tableviewtotalcollection.InitVars
            End If
        End If
        Me.tabletempsticker = CType(MyBase.Tables("tempsticker"),tempstickerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletempsticker) Is Nothing) Then
                Me.tabletempsticker.InitVars
            End If
        End If
        Me.tabledeathcertificate = CType(MyBase.Tables("deathcertificate"),deathcertificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledeathcertificate) Is Nothing) Then
                Me.tabledeathcertificate.InitVars
            End If
        End If
        Me.tablecertificate2 = CType(MyBase.Tables("certificate2"),certificate2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablecertificate2) Is Nothing) Then
                Me.tablecertificate2.InitVars
            End If
        End If
        Me.tabletempreceipt = CType(MyBase.Tables("tempreceipt"),tempreceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletempreceipt) Is Nothing) Then
                Me.tabletempreceipt.InitVars
            End If
        End If
        Me.tableinvestigationdata = CType(MyBase.Tables("investigationdata"),investigationdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinvestigationdata) Is Nothing) Then
                Me.tableinvestigationdata.InitVars
            End If
        End If
        Me.tableviewinvest = CType(MyBase.Tables("viewinvest"),viewinvestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewinvest) Is Nothing) Then
                Me.tableviewinvest.InitVars
            End If
        End If
        Me.tableviewvitals = CType(MyBase.Tables("viewvitals"),viewvitalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewvitals) Is Nothing) Then
                Me.tableviewvitals.InitVars
            End If
        End If
        Me.tablemultisticker = CType(MyBase.Tables("multisticker"),multistickerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemultisticker) Is Nothing) Then
                Me.tablemultisticker.InitVars
            End If
        End If
        Me.tableinpatient = CType(MyBase.Tables("inpatient"),inpatientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinpatient) Is Nothing) Then
                Me.tableinpatient.InitVars
            End If
        End If
        Me.tableheaderimg = CType(MyBase.Tables("headerimg"),headerimgDataTable)
        If (initTable = true) Then
            If (Not (Me.tableheaderimg) Is Nothing) Then
                Me.tableheaderimg.InitVars
            End If
        End If
        Me.tablefooter = CType(MyBase.Tables("footer"),footerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefooter) Is Nothing) Then
                Me.tablefooter.InitVars
            End If
        End If
        Me.tabledischargemedication = CType(MyBase.Tables("dischargemedication"),dischargemedicationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledischargemedication) Is Nothing) Then
                Me.tabledischargemedication.InitVars
            End If
        End If
        Me.tableViewReferCertificate = CType(MyBase.Tables("ViewReferCertificate"),ViewReferCertificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewReferCertificate) Is Nothing) Then
                Me.tableViewReferCertificate.InitVars
            End If
        End If
        Me.tablecurrency = CType(MyBase.Tables("currency"),currencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecurrency) Is Nothing) Then
                Me.tablecurrency.InitVars
            End If
        End If
    End Sub
    
End Class
End Namespace
