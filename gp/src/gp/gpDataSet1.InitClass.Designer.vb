Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "gpDataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/gpDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablebackupdbinfo = New backupdbinfoDataTable()
        MyBase.Tables.Add(Me.tablebackupdbinfo)
        Me.tablecertificate = New certificateDataTable()
        MyBase.Tables.Add(Me.tablecertificate)
        Me.tableChargesMast = New ChargesMastDataTable()
        MyBase.Tables.Add(Me.tableChargesMast)
        Me.tablecomplaints = New complaintsDataTable()
        MyBase.Tables.Add(Me.tablecomplaints)
        Me.tableCompMast = New CompMastDataTable()
        MyBase.Tables.Add(Me.tableCompMast)
        Me.tableDoctMast = New DoctMastDataTable()
        MyBase.Tables.Add(Me.tableDoctMast)
        Me.tableDosageMast = New DosageMastDataTable()
        MyBase.Tables.Add(Me.tableDosageMast)
        Me.tabledosageremark = New dosageremarkDataTable()
        MyBase.Tables.Add(Me.tabledosageremark)
        Me.tableDrugMast = New DrugMastDataTable()
        MyBase.Tables.Add(Me.tableDrugMast)
        Me.tableFamilyMast = New FamilyMastDataTable()
        MyBase.Tables.Add(Me.tableFamilyMast)
        Me.tablefinaldiagnosis = New finaldiagnosisDataTable()
        MyBase.Tables.Add(Me.tablefinaldiagnosis)
        Me.tablefindings = New findingsDataTable()
        MyBase.Tables.Add(Me.tablefindings)
        Me.tablehistory = New historyDataTable()
        MyBase.Tables.Add(Me.tablehistory)
        Me.tableinvestigation = New investigationDataTable()
        MyBase.Tables.Add(Me.tableinvestigation)
        Me.tableMedicineMast = New MedicineMastDataTable()
        MyBase.Tables.Add(Me.tableMedicineMast)
        Me.tableMedicineQtyMast = New MedicineQtyMastDataTable()
        MyBase.Tables.Add(Me.tableMedicineQtyMast)
        Me.tablePatientDetails = New PatientDetailsDataTable()
        MyBase.Tables.Add(Me.tablePatientDetails)
        Me.tablePatientMast = New PatientMastDataTable()
        MyBase.Tables.Add(Me.tablePatientMast)
        Me.tablePrescriptionDetails = New PrescriptionDetailsDataTable()
        MyBase.Tables.Add(Me.tablePrescriptionDetails)
        Me.tablePrescriptionTemplates = New PrescriptionTemplatesDataTable()
        MyBase.Tables.Add(Me.tablePrescriptionTemplates)
        Me.tableReceiptDetails = New ReceiptDetailsDataTable()
        MyBase.Tables.Add(Me.tableReceiptDetails)
        Me.tableRefMast = New RefMastDataTable()
        MyBase.Tables.Add(Me.tableRefMast)
        Me.tableremarks = New remarksDataTable()
        MyBase.Tables.Add(Me.tableremarks)
        Me.tablesetting = New settingDataTable()
        MyBase.Tables.Add(Me.tablesetting)
        Me.tablespecialnotes = New specialnotesDataTable()
        MyBase.Tables.Add(Me.tablespecialnotes)
        Me.tableUserMast = New UserMastDataTable()
        MyBase.Tables.Add(Me.tableUserMast)
        Me.tableVaccineDetails = New VaccineDetailsDataTable()
        MyBase.Tables.Add(Me.tableVaccineDetails)
        Me.tableVaccineMast = New VaccineMastDataTable()
        MyBase.Tables.Add(Me.tableVaccineMast)
        Me.tableVisitDetails = New VisitDetailsDataTable()
        MyBase.Tables.Add(Me.tableVisitDetails)
        Me.tableVisitTemplates = New VisitTemplatesDataTable()
        MyBase.Tables.Add(Me.tableVisitTemplates)
        Me.tablefamily_view = New family_viewDataTable()
        MyBase.Tables.Add(Me.tablefamily_view)
        Me.tablevaccinedetaills_view = New vaccinedetaills_viewDataTable()
        MyBase.Tables.Add(Me.tablevaccinedetaills_view)
        Me.tableView_1 = New View_1DataTable()
        MyBase.Tables.Add(Me.tableView_1)
        Me.tableView_Company = New View_CompanyDataTable()
        MyBase.Tables.Add(Me.tableView_Company)
        Me.tableview_medicine = New view_medicineDataTable()
        MyBase.Tables.Add(Me.tableview_medicine)
        Me.tableView_SearchPatient = New View_SearchPatientDataTable()
        MyBase.Tables.Add(Me.tableView_SearchPatient)
        Me.tableview_Searchvisit = New view_SearchvisitDataTable()
        MyBase.Tables.Add(Me.tableview_Searchvisit)
        Me.tabletempmedication = New tempmedicationDataTable()
        MyBase.Tables.Add(Me.tabletempmedication)
        Me.tabletempsp = New tempspDataTable()
        MyBase.Tables.Add(Me.tabletempsp)
        Me.tablereportheader = New reportheaderDataTable()
        MyBase.Tables.Add(Me.tablereportheader)
        Me.tablefamilyreceipt = New familyreceiptDataTable()
        MyBase.Tables.Add(Me.tablefamilyreceipt)
        Me.tablefamilysummary = New familysummaryDataTable()
        MyBase.Tables.Add(Me.tablefamilysummary)
        Me.tablepatientsummary = New patientsummaryDataTable()
        MyBase.Tables.Add(Me.tablepatientsummary)
        Me.tabletempdate = New tempdateDataTable()
        MyBase.Tables.Add(Me.tabletempdate)
        Me.tabledaywisereceipt = New daywisereceiptDataTable()
        MyBase.Tables.Add(Me.tabledaywisereceipt)
        Me.tablepaidunpaid = New paidunpaidDataTable()
        MyBase.Tables.Add(Me.tablepaidunpaid)
        Me.tabletemppaidunpaid = New temppaidunpaidDataTable()
        MyBase.Tables.Add(Me.tabletemppaidunpaid)
        Me.tablecustomcerti = New customcertiDataTable()
        MyBase.Tables.Add(Me.tablecustomcerti)
        Me.tablefinaldiag = New finaldiagDataTable()
        MyBase.Tables.Add(Me.tablefinaldiag)
        Me.tableView_SearchPatient1 = New View_SearchPatient1DataTable()
        MyBase.Tables.Add(Me.tableView_SearchPatient1)
        Me.tablePatientReciept = New PatientRecieptDataTable()
        MyBase.Tables.Add(Me.tablePatientReciept)
        Me.tableView_Threec = New View_ThreecDataTable()
        MyBase.Tables.Add(Me.tableView_Threec)
        Me.tableMedicineDetail = New MedicineDetailDataTable()
        MyBase.Tables.Add(Me.tableMedicineDetail)
        Me.tableRegisterview = New RegisterviewDataTable()
        MyBase.Tables.Add(Me.tableRegisterview)
        Me.tableView_PaidUnpaid = New View_PaidUnpaidDataTable()
        MyBase.Tables.Add(Me.tableView_PaidUnpaid)
        Me.tablecurrentstock = New currentstockDataTable()
        MyBase.Tables.Add(Me.tablecurrentstock)
        Me.tableviewpurchasemedicinetotal = New viewpurchasemedicinetotalDataTable()
        MyBase.Tables.Add(Me.tableviewpurchasemedicinetotal)
        Me.tablemedicinepurchasesummary = New medicinepurchasesummaryDataTable()
        MyBase.Tables.Add(Me.tablemedicinepurchasesummary)
        Me.tablehabit4_graph = New habit4_graphDataTable()
        MyBase.Tables.Add(Me.tablehabit4_graph)
        Me.tableviewallergy = New viewallergyDataTable()
        MyBase.Tables.Add(Me.tableviewallergy)
        Me.tableviewallergym = New viewallergymDataTable()
        MyBase.Tables.Add(Me.tableviewallergym)
        Me.tablefollowprint = New followprintDataTable()
        MyBase.Tables.Add(Me.tablefollowprint)
        Me.tableappointmentprint = New appointmentprintDataTable()
        MyBase.Tables.Add(Me.tableappointmentprint)
        Me.tableViewtodayreceipt = New ViewtodayreceiptDataTable()
        MyBase.Tables.Add(Me.tableViewtodayreceipt)
        Me.tableviewhistorysummary = New viewhistorysummaryDataTable()
        MyBase.Tables.Add(Me.tableviewhistorysummary)
        Me.tableviewtotalcollection = New viewtotalcollectionDataTable()
        MyBase.Tables.Add(Me.tableviewtotalcollection)
        Me.tabletempsticker = New tempstickerDataTable()
        MyBase.Tables.Add(Me.tabletempsticker)
        Me.tabledeathcertificate = New deathcertificateDataTable()
        MyBase.Tables.Add(Me.tabledeathcertificate)
        Me.tablecertificate2 = New certificate2DataTable()
        MyBase.Tables.Add(Me.tablecertificate2)
        Me.tabletempreceipt = New tempreceiptDataTable()
        MyBase.Tables.Add(Me.tabletempreceipt)
        Me.tableinvestigationdata = New investigationdataDataTable()
        MyBase.Tables.Add(Me.tableinvestigationdata)
        Me.tableviewinvest = New viewinvestDataTable()
        MyBase.Tables.Add(Me.tableviewinvest)
        Me.tableviewvitals = New viewvitalsDataTable()
        MyBase.Tables.Add(Me.tableviewvitals)
        Me.tablemultisticker = New multistickerDataTable()
        MyBase.Tables.Add(Me.tablemultisticker)
        Me.tableinpatient = New inpatientDataTable()
        MyBase.Tables.Add(Me.tableinpatient)
        Me.tableheaderimg = New headerimgDataTable()
        MyBase.Tables.Add(Me.tableheaderimg)
        Me.tablefooter = New footerDataTable()
        MyBase.Tables.Add(Me.tablefooter)
        Me.tabledischargemedication = New dischargemedicationDataTable()
        MyBase.Tables.Add(Me.tabledischargemedication)
        Me.tableViewReferCertificate = New ViewReferCertificateDataTable()
        MyBase.Tables.Add(Me.tableViewReferCertificate)
        Me.tablecurrency = New currencyDataTable()
        MyBase.Tables.Add(Me.tablecurrency)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializebackupdbinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecertificate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeChargesMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecomplaints() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDoctMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDosageMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedosageremark() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDrugMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFamilyMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefinaldiagnosis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefindings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializehistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinvestigation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMedicineMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMedicineQtyMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePatientDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePatientMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrescriptionDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrescriptionTemplates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeReceiptDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRefMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeremarks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesetting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespecialnotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVaccineDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVaccineMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVisitDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVisitTemplates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefamily_view() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevaccinedetaills_view() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_Company() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_medicine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_SearchPatient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_Searchvisit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetempmedication() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetempsp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializereportheader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefamilyreceipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefamilysummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepatientsummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetempdate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedaywisereceipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepaidunpaid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetemppaidunpaid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecustomcerti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefinaldiag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_SearchPatient1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePatientReciept() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_Threec() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMedicineDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRegisterview() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeView_PaidUnpaid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecurrentstock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewpurchasemedicinetotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemedicinepurchasesummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializehabit4_graph() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewallergy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewallergym() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefollowprint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeappointmentprint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeViewtodayreceipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewhistorysummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewtotalcollection() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetempsticker() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedeathcertificate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecertificate2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetempreceipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinvestigationdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewinvest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewvitals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemultisticker() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinpatient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeheaderimg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefooter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedischargemedication() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeViewReferCertificate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecurrency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As gpDataSet1 = New gpDataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class backupdbinfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnservername As Global.System.Data.DataColumn
        
        Private columnusername As Global.System.Data.DataColumn
        
        Private columnpassword As Global.System.Data.DataColumn
        
        Private columndbname As Global.System.Data.DataColumn
        
        Private columndbbackuppath As Global.System.Data.DataColumn
        
        Private columnactiontime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "backupdbinfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property servernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property usernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property passwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dbbackuppathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndbbackuppath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property actiontimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnactiontime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As backupdbinfoRow
            Get
                Return CType(Me.Rows(index),backupdbinfoRow)
            End Get
        End Property
        
        Public Event backupdbinfoRowChanging As backupdbinfoRowChangeEventHandler
        
        Public Event backupdbinfoRowChanged As backupdbinfoRowChangeEventHandler
        
        Public Event backupdbinfoRowDeleting As backupdbinfoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
