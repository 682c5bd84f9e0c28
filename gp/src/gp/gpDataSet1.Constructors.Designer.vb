Namespace gp
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("gpDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tablebackupdbinfo As backupdbinfoDataTable
    
    Private tablecertificate As certificateDataTable
    
    Private tableChargesMast As ChargesMastDataTable
    
    Private tablecomplaints As complaintsDataTable
    
    Private tableCompMast As CompMastDataTable
    
    Private tableDoctMast As DoctMastDataTable
    
    Private tableDosageMast As DosageMastDataTable
    
    Private tabledosageremark As dosageremarkDataTable
    
    Private tableDrugMast As DrugMastDataTable
    
    Private tableFamilyMast As FamilyMastDataTable
    
    Private tablefinaldiagnosis As finaldiagnosisDataTable
    
    Private tablefindings As findingsDataTable
    
    Private tablehistory As historyDataTable
    
    Private tableinvestigation As investigationDataTable
    
    Private tableMedicineMast As MedicineMastDataTable
    
    Private tableMedicineQtyMast As MedicineQtyMastDataTable
    
    Private tablePatientDetails As PatientDetailsDataTable
    
    Private tablePatientMast As PatientMastDataTable
    
    Private tablePrescriptionDetails As PrescriptionDetailsDataTable
    
    Private tablePrescriptionTemplates As PrescriptionTemplatesDataTable
    
    Private tableReceiptDetails As ReceiptDetailsDataTable
    
    Private tableRefMast As RefMastDataTable
    
    Private tableremarks As remarksDataTable
    
    Private tablesetting As settingDataTable
    
    Private tablespecialnotes As specialnotesDataTable
    
    Private tableUserMast As UserMastDataTable
    
    Private tableVaccineDetails As VaccineDetailsDataTable
    
    Private tableVaccineMast As VaccineMastDataTable
    
    Private tableVisitDetails As VisitDetailsDataTable
    
    Private tableVisitTemplates As VisitTemplatesDataTable
    
    Private tablefamily_view As family_viewDataTable
    
    Private tablevaccinedetaills_view As vaccinedetaills_viewDataTable
    
    Private tableView_1 As View_1DataTable
    
    Private tableView_Company As View_CompanyDataTable
    
    Private tableview_medicine As view_medicineDataTable
    
    Private tableView_SearchPatient As View_SearchPatientDataTable
    
    Private tableview_Searchvisit As view_SearchvisitDataTable
    
    Private tabletempmedication As tempmedicationDataTable
    
    Private tabletempsp As tempspDataTable
    
    Private tablereportheader As reportheaderDataTable
    
    Private tablefamilyreceipt As familyreceiptDataTable
    
    Private tablefamilysummary As familysummaryDataTable
    
    Private tablepatientsummary As patientsummaryDataTable
    
    Private tabletempdate As tempdateDataTable
    
    Private tabledaywisereceipt As daywisereceiptDataTable
    
    Private tablepaidunpaid As paidunpaidDataTable
    
    Private tabletemppaidunpaid As temppaidunpaidDataTable
    
    Private tablecustomcerti As customcertiDataTable
    
    Private tablefinaldiag As finaldiagDataTable
    
    Private tableView_SearchPatient1 As View_SearchPatient1DataTable
    
    Private tablePatientReciept As PatientRecieptDataTable
    
    Private tableView_Threec As View_ThreecDataTable
    
    Private tableMedicineDetail As MedicineDetailDataTable
    
    Private tableRegisterview As RegisterviewDataTable
    
    Private tableView_PaidUnpaid As View_PaidUnpaidDataTable
    
    Private tablecurrentstock As currentstockDataTable
    
    Private tableviewpurchasemedicinetotal As viewpurchasemedicinetotalDataTable
    
    Private tablemedicinepurchasesummary As medicinepurchasesummaryDataTable
    
    Private tablehabit4_graph As habit4_graphDataTable
    
    Private tableviewallergy As viewallergyDataTable
    
    Private tableviewallergym As viewallergymDataTable
    
    Private tablefollowprint As followprintDataTable
    
    Private tableappointmentprint As appointmentprintDataTable
    
    Private tableViewtodayreceipt As ViewtodayreceiptDataTable
    
    Private tableviewhistorysummary As viewhistorysummaryDataTable
    
    Private tableviewtotalcollection As viewtotalcollectionDataTable
    
    Private tabletempsticker As tempstickerDataTable
    
    Private tabledeathcertificate As deathcertificateDataTable
    
    Private tablecertificate2 As certificate2DataTable
    
    Private tabletempreceipt As tempreceiptDataTable
    
    Private tableinvestigationdata As investigationdataDataTable
    
    Private tableviewinvest As viewinvestDataTable
    
    Private tableviewvitals As viewvitalsDataTable
    
    Private tablemultisticker As multistickerDataTable
    
    Private tableinpatient As inpatientDataTable
    
    Private tableheaderimg As headerimgDataTable
    
    Private tablefooter As footerDataTable
    
    Private tabledischargemedication As dischargemedicationDataTable
    
    Private tableViewReferCertificate As ViewReferCertificateDataTable
    
    Private tablecurrency As currencyDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("backupdbinfo")) Is Nothing) Then
                MyBase.Tables.Add(New backupdbinfoDataTable(ds.Tables("backupdbinfo")))
            End If
            If (Not (ds.Tables("certificate")) Is Nothing) Then
                MyBase.Tables.Add(New certificateDataTable(ds.Tables("certificate")))
            End If
            If (Not (ds.Tables("ChargesMast")) Is Nothing) Then
                MyBase.Tables.Add(New ChargesMastDataTable(ds.Tables("ChargesMast")))
            End If
            If (Not (ds.Tables("complaints")) Is Nothing) Then
                MyBase.Tables.Add(New complaintsDataTable(ds.Tables("complaints")))
            End If
            If (Not (ds.Tables("CompMast")) Is Nothing) Then
                MyBase.Tables.Add(New CompMastDataTable(ds.Tables("CompMast")))
            End If
            If (Not (ds.Tables("DoctMast")) Is Nothing) Then
                MyBase.Tables.Add(New DoctMastDataTable(ds.Tables("DoctMast")))
            End If
            If (Not (ds.Tables("DosageMast")) Is Nothing) Then
                MyBase.Tables.Add(New DosageMastDataTable(ds.Tables("DosageMast")))
            End If
            If (Not (ds.Tables("dosageremark")) Is Nothing) Then
                MyBase.Tables.Add(New dosageremarkDataTable(ds.Tables("dosageremark")))
            End If
            If (Not (ds.Tables("DrugMast")) Is Nothing) Then
                MyBase.Tables.Add(New DrugMastDataTable(ds.Tables("DrugMast")))
            End If
            If (Not (ds.Tables("FamilyMast")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyMastDataTable(ds.Tables("FamilyMast")))
            End If
            If (Not (ds.Tables("finaldiagnosis")) Is Nothing) Then
                MyBase.Tables.Add(New finaldiagnosisDataTable(ds.Tables("finaldiagnosis")))
            End If
            If (Not (ds.Tables("findings")) Is Nothing) Then
                MyBase.Tables.Add(New findingsDataTable(ds.Tables("findings")))
            End If
            If (Not (ds.Tables("history")) Is Nothing) Then
                MyBase.Tables.Add(New historyDataTable(ds.Tables("history")))
            End If
            If (Not (ds.Tables("investigation")) Is Nothing) Then
                MyBase.Tables.Add(New investigationDataTable(ds.Tables("investigation")))
            End If
            If (Not (ds.Tables("MedicineMast")) Is Nothing) Then
                MyBase.Tables.Add(New MedicineMastDataTable(ds.Tables("MedicineMast")))
            End If
            If (Not (ds.Tables("MedicineQtyMast")) Is Nothing) Then
                MyBase.Tables.Add(New MedicineQtyMastDataTable(ds.Tables("MedicineQtyMast")))
            End If
            If (Not (ds.Tables("PatientDetails")) Is Nothing) Then
                MyBase.Tables.Add(New PatientDetailsDataTable(ds.Tables("PatientDetails")))
            End If
            If (Not (ds.Tables("PatientMast")) Is Nothing) Then
                MyBase.Tables.Add(New PatientMastDataTable(ds.Tables("PatientMast")))
            End If
            If (Not (ds.Tables("PrescriptionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New PrescriptionDetailsDataTable(ds.Tables("PrescriptionDetails")))
            End If
            If (Not (ds.Tables("PrescriptionTemplates")) Is Nothing) Then
                MyBase.Tables.Add(New PrescriptionTemplatesDataTable(ds.Tables("PrescriptionTemplates")))
            End If
            If (Not (ds.Tables("ReceiptDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ReceiptDetailsDataTable(ds.Tables("ReceiptDetails")))
            End If
            If (Not (ds.Tables("RefMast")) Is Nothing) Then
                MyBase.Tables.Add(New RefMastDataTable(ds.Tables("RefMast")))
            End If
            If (Not (ds.Tables("remarks")) Is Nothing) Then
                MyBase.Tables.Add(New remarksDataTable(ds.Tables("remarks")))
            End If
            If (Not (ds.Tables("setting")) Is Nothing) Then
                MyBase.Tables.Add(New settingDataTable(ds.Tables("setting")))
            End If
            If (Not (ds.Tables("specialnotes")) Is Nothing) Then
                MyBase.Tables.Add(New specialnotesDataTable(ds.Tables("specialnotes")))
            End If
            If (Not (ds.Tables("UserMast")) Is Nothing) Then
                MyBase.Tables.Add(New UserMastDataTable(ds.Tables("UserMast")))
            End If
            If (Not (ds.Tables("VaccineDetails")) Is Nothing) Then
                MyBase.Tables.Add(New VaccineDetailsDataTable(ds.Tables("VaccineDetails")))
            End If
            If (Not (ds.Tables("VaccineMast")) Is Nothing) Then
                MyBase.Tables.Add(New VaccineMastDataTable(ds.Tables("VaccineMast")))
            End If
            If (Not (ds.Tables("VisitDetails")) Is Nothing) Then
                MyBase.Tables.Add(New VisitDetailsDataTable(ds.Tables("VisitDetails")))
            End If
            If (Not (ds.Tables("VisitTemplates")) Is Nothing) Then
                MyBase.Tables.Add(New VisitTemplatesDataTable(ds.Tables("VisitTemplates")))
            End If
            If (Not (ds.Tables("family_view")) Is Nothing) Then
                MyBase.Tables.Add(New family_viewDataTable(ds.Tables("family_view")))
            End If
            If (Not (ds.Tables("vaccinedetaills_view")) Is Nothing) Then
                MyBase.Tables.Add(New vaccinedetaills_viewDataTable(ds.Tables("vaccinedetaills_view")))
            End If
            If (Not (ds.Tables("View_1")) Is Nothing) Then
                MyBase.Tables.Add(New View_1DataTable(ds.Tables("View_1")))
            End If
            If (Not (ds.Tables("View_Company")) Is Nothing) Then
                MyBase.Tables.Add(New View_CompanyDataTable(ds.Tables("View_Company")))
            End If
            If (Not (ds.Tables("view_medicine")) Is Nothing) Then
                MyBase.Tables.Add(New view_medicineDataTable(ds.Tables("view_medicine")))
            End If
            If (Not (ds.Tables("View_SearchPatient")) Is Nothing) Then
                MyBase.Tables.Add(New View_SearchPatientDataTable(ds.Tables("View_SearchPatient")))
            End If
            If (Not (ds.Tables("view_Searchvisit")) Is Nothing) Then
                MyBase.Tables.Add(New view_SearchvisitDataTable(ds.Tables("view_Searchvisit")))
            End If
            If (Not (ds.Tables("tempmedication")) Is Nothing) Then
                MyBase.Tables.Add(New tempmedicationDataTable(ds.Tables("tempmedication")))
            End If
            If (Not (ds.Tables("tempsp")) Is Nothing) Then
                MyBase.Tables.Add(New tempspDataTable(ds.Tables("tempsp")))
            End If
            If (Not (ds.Tables("reportheader")) Is Nothing) Then
                MyBase.Tables.Add(New reportheaderDataTable(ds.Tables("reportheader")))
            End If
            If (Not (ds.Tables("familyreceipt")) Is Nothing) Then
                MyBase.Tables.Add(New familyreceiptDataTable(ds.Tables("familyreceipt")))
            End If
            If (Not (ds.Tables("familysummary")) Is Nothing) Then
                MyBase.Tables.Add(New familysummaryDataTable(ds.Tables("familysummary")))
            End If
            If (Not (ds.Tables("patientsummary")) Is Nothing) Then
                MyBase.Tables.Add(New patientsummaryDataTable(ds.Tables("patientsummary")))
            End If
            If (Not (ds.Tables("tempdate")) Is Nothing) Then
                MyBase.Tables.Add(New tempdateDataTable(ds.Tables("tempdate")))
            End If
            If (Not (ds.Tables("daywisereceipt")) Is Nothing) Then
                MyBase.Tables.Add(New daywisereceiptDataTable(ds.Tables("daywisereceipt")))
            End If
            If (Not (ds.Tables("paidunpaid")) Is Nothing) Then
                MyBase.Tables.Add(New paidunpaidDataTable(ds.Tables("paidunpaid")))
            End If
            If (Not (ds.Tables("temppaidunpaid")) Is Nothing) Then
                MyBase.Tables.Add(New temppaidunpaidDataTable(ds.Tables("temppaidunpaid")))
            End If
            If (Not (ds.Tables("customcerti")) Is Nothing) Then
                MyBase.Tables.Add(New customcertiDataTable(ds.Tables("customcerti")))
            End If
            If (Not (ds.Tables("finaldiag")) Is Nothing) Then
                MyBase.Tables.Add(New finaldiagDataTable(ds.Tables("finaldiag")))
            End If
            If (Not (ds.Tables("View_SearchPatient1")) Is Nothing) Then
                MyBase.Tables.Add(New View_SearchPatient1DataTable(ds.Tables("View_SearchPatient1")))
            End If
            If (Not (ds.Tables("PatientReciept")) Is Nothing) Then
                MyBase.Tables.Add(New PatientRecieptDataTable(ds.Tables("PatientReciept")))
            End If
            If (Not (ds.Tables("View_Threec")) Is Nothing) Then
                MyBase.Tables.Add(New View_ThreecDataTable(ds.Tables("View_Threec")))
            End If
            If (Not (ds.Tables("MedicineDetail")) Is Nothing) Then
                MyBase.Tables.Add(New MedicineDetailDataTable(ds.Tables("MedicineDetail")))
            End If
            If (Not (ds.Tables("Registerview")) Is Nothing) Then
                MyBase.Tables.Add(New RegisterviewDataTable(ds.Tables("Registerview")))
            End If
            If (Not (ds.Tables("View_PaidUnpaid")) Is Nothing) Then
                MyBase.Tables.Add(New View_PaidUnpaidDataTable(ds.Tables("View_PaidUnpaid")))
            End If
            If (Not (ds.Tables("currentstock")) Is Nothing) Then
                MyBase.Tables.Add(New currentstockDataTable(ds.Tables("currentstock")))
            End If
            If (Not (ds.Tables("viewpurchasemedicinetotal")) Is Nothing) Then
                MyBase.Tables.Add(New viewpurchasemedicinetotalDataTable(ds.Tables("viewpurchasemedicinetotal")))
            End If
            If (Not (ds.Tables("medicinepurchasesummary")) Is Nothing) Then
                MyBase.Tables.Add(New medicinepurchasesummaryDataTable(ds.Tables("medicinepurchasesummary")))
            End If
            If (Not (ds.Tables("habit4_graph")) Is Nothing) Then
                MyBase.Tables.Add(New habit4_graphDataTable(ds.Tables("habit4_graph")))
            End If
            If (Not (ds.Tables("viewallergy")) Is Nothing) Then
                MyBase.Tables.Add(New viewallergyDataTable(ds.Tables("viewallergy")))
            End If
            If (Not (ds.Tables("viewallergym")) Is Nothing) Then
                MyBase.Tables.Add(New viewallergymDataTable(ds.Tables("viewallergym")))
            End If
            If (Not (ds.Tables("followprint")) Is Nothing) Then
                MyBase.Tables.Add(New followprintDataTable(ds.Tables("followprint")))
            End If
            If (Not (ds.Tables("appointmentprint")) Is Nothing) Then
                MyBase.Tables.Add(New appointmentprintDataTable(ds.Tables("appointmentprint")))
            End If
            If (Not (ds.Tables("Viewtodayreceipt")) Is Nothing) Then
                MyBase.Tables.Add(New ViewtodayreceiptDataTable(ds.Tables("Viewtodayreceipt")))
            End If
            If (Not (ds.Tables("viewhistorysummary")) Is Nothing) Then
                MyBase.Tables.Add(New viewhistorysummaryDataTable(ds.Tables("viewhistorysummary")))
            End If
            If (Not (ds.Tables("viewtotalcollection")) Is Nothing) Then
                MyBase.Tables.Add(New viewtotalcollectionDataTable(ds.Tables("viewtotalcollection")))
            End If
            If (Not (ds.Tables("tempsticker")) Is Nothing) Then
                MyBase.Tables.Add(New tempstickerDataTable(ds.Tables("tempsticker")))
            End If
            If (Not (ds.Tables("deathcertificate")) Is Nothing) Then
                MyBase.Tables.Add(New deathcertificateDataTable(ds.Tables("deathcertificate")))
            End If
            If (Not (ds.Tables("certificate2")) Is Nothing) Then
                MyBase.Tables.Add(New certificate2DataTable(ds.Tables("certificate2")))
            End If
            If (Not (ds.Tables("tempreceipt")) Is Nothing) Then
                MyBase.Tables.Add(New tempreceiptDataTable(ds.Tables("tempreceipt")))
            End If
            If (Not (ds.Tables("investigationdata")) Is Nothing) Then
                MyBase.Tables.Add(New investigationdataDataTable(ds.Tables("investigationdata")))
            End If
            If (Not (ds.Tables("viewinvest")) Is Nothing) Then
                MyBase.Tables.Add(New viewinvestDataTable(ds.Tables("viewinvest")))
            End If
            If (Not (ds.Tables("viewvitals")) Is Nothing) Then
                MyBase.Tables.Add(New viewvitalsDataTable(ds.Tables("viewvitals")))
            End If
            If (Not (ds.Tables("multisticker")) Is Nothing) Then
                MyBase.Tables.Add(New multistickerDataTable(ds.Tables("multisticker")))
            End If
            If (Not (ds.Tables("inpatient")) Is Nothing) Then
                MyBase.Tables.Add(New inpatientDataTable(ds.Tables("inpatient")))
            End If
            If (Not (ds.Tables("headerimg")) Is Nothing) Then
                MyBase.Tables.Add(New headerimgDataTable(ds.Tables("headerimg")))
            End If
            If (Not (ds.Tables("footer")) Is Nothing) Then
                MyBase.Tables.Add(New footerDataTable(ds.Tables("footer")))
            End If
            If (Not (ds.Tables("dischargemedication")) Is Nothing) Then
                MyBase.Tables.Add(New dischargemedicationDataTable(ds.Tables("dischargemedication")))
            End If
            If (Not (ds.Tables("ViewReferCertificate")) Is Nothing) Then
                MyBase.Tables.Add(New ViewReferCertificateDataTable(ds.Tables("ViewReferCertificate")))
            End If
            If (Not (ds.Tables("currency")) Is Nothing) Then
                MyBase.Tables.Add(New currencyDataTable(ds.Tables("currency")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property backupdbinfo() As backupdbinfoDataTable
        Get
            Return Me.tablebackupdbinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property certificate() As certificateDataTable
        Get
            Return Me.tablecertificate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChargesMast() As ChargesMastDataTable
        Get
            Return Me.tableChargesMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property complaints() As complaintsDataTable
        Get
            Return Me.tablecomplaints
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompMast() As CompMastDataTable
        Get
            Return Me.tableCompMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DoctMast() As DoctMastDataTable
        Get
            Return Me.tableDoctMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DosageMast() As DosageMastDataTable
        Get
            Return Me.tableDosageMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dosageremark() As dosageremarkDataTable
        Get
            Return Me.tabledosageremark
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DrugMast() As DrugMastDataTable
        Get
            Return Me.tableDrugMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FamilyMast() As FamilyMastDataTable
        Get
            Return Me.tableFamilyMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property finaldiagnosis() As finaldiagnosisDataTable
        Get
            Return Me.tablefinaldiagnosis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property findings() As findingsDataTable
        Get
            Return Me.tablefindings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property history() As historyDataTable
        Get
            Return Me.tablehistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property investigation() As investigationDataTable
        Get
            Return Me.tableinvestigation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedicineMast() As MedicineMastDataTable
        Get
            Return Me.tableMedicineMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedicineQtyMast() As MedicineQtyMastDataTable
        Get
            Return Me.tableMedicineQtyMast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PatientDetails() As PatientDetailsDataTable
        Get
            Return Me.tablePatientDetails
        End Get
    End Property
    
End Class
End Namespace
