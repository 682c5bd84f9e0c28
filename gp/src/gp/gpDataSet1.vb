' Loads and describes the XML form of a typed data set that groups many named tables. The read
' path picks one of two routes depending on whether the incoming XML carries its own schema. When
' it does, the data is first read into a plain DataSet, and each known table found there is
' wrapped in its typed table class. The set-level properties and rows are then merged in. The
' schema path writes the set's schema to memory and parses it back, and both read routes end by
' calling InitVars so it runs after the tables exist.
Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Called by the data set's own XML deserialization. The reader must be positioned at the
    ''' serialized data set, because both branches consume it from that point.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode inspects the reader to see whether the schema was
        ' written alongside the data; only that case takes the typed-table rebuild path below.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears existing tables and relations first; without it, adding a table whose
            ' name is already present would raise a duplicate-name error.
            Me.Reset
            ' An untyped scratch set receives the raw XML, so the schema and rows can be read
            ' before being mapped onto the typed classes.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the plain set builds its tables from the embedded schema and loads the
            ' rows, leaving ds as the only source for everything copied below.
            ds.ReadXml(reader)
            ' Each name is looked up independently; a table absent from the XML yields Nothing and
            ' is skipped, so a document holding only a subset of these tables still loads. The
            ' DataTableCollection indexer falls back to a case-insensitive match when no exact
            ' match exists and the name is unique by case.
            If (Not (ds.Tables("backupdbinfo")) Is Nothing) Then
                ' The typed table is built from the scratch table, and tables are added in the
                ' order of these checks, which fixes their order in Tables regardless of their
                ' order in the XML.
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
            ' Names such as family_view and View_1 are handled by exactly the same check-and-add
            ' rule as the other names in the list; nothing here distinguishes them.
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
            ' Each block from here to the end of the list repeats the same rule: a name missing
            ' from the XML leaves no typed table behind.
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
            ' This is the last known name; any table in ds whose name matches none of the checks
            ' above is not added here and is left for the Merge call further down.
            If (Not (ds.Tables("currency")) Is Nothing) Then
                MyBase.Tables.Add(New currencyDataTable(ds.Tables("currency")))
            End If
            ' Set-level settings are copied from the scratch set so the typed set reports the same
            ' name, XML prefix, namespace, culture and case rule as the document it was read from.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            ' CaseSensitive is copied before Merge, so string comparisons made while rows arrive
            ' follow the document's setting rather than the typed set's default.
            Me.CaseSensitive = ds.CaseSensitive
            ' The constraint setting is also taken from the document, so the typed set ends up
            ' enforcing constraints only when the source set did.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge copies the rows into the typed tables with matching names; preserveChanges
            ' False lets incoming values win, and MissingSchemaAction.Add adds any table or column
            ' the typed set lacks. For example, XML holding setting plus an unlisted table named
            ' extra yields a typed settingDataTable filled with rows and a plain DataTable named
            ' extra added after all the typed tables.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars is called only after every table has been added and filled, so it sees the
            ' final contents of Tables.
            Me.InitVars
        Else
            ' Without an embedded schema, the reader is loaded directly into this set, relying on
            ' the tables this set already holds rather than rebuilding them.
            Me.ReadXml(reader)
            ' This branch ends with the same InitVars call, so both routes finish in the same
            ' order: load first, then InitVars.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Supplies the schema object used when this set is serialized; it is produced from the set's
    ''' current tables rather than from a stored schema file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema text is built in memory so it can be parsed straight back without touching
        ' disk.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 without a byte-order
        ' mark.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing; left at its end, the reader below would find
        ' no content and fail to parse a schema.
        stream.Position = 0
        ' XmlSchema.Read parses the rewound bytes into a schema object; the Nothing validation
        ' handler means schema errors surface as exceptions rather than callbacks.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Parameterless form used by both read branches above; it forwards to the overload that takes
    ''' a Boolean, always passing True.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
End Namespace
