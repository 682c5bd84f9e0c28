Option Strict Off
Option Explicit On

Namespace gp
<System.Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("gpDataSet"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class gpDataSet
    Inherits System.Data.DataSet
    
    Private tablebackupdbinfo As backupdbinfoDataTable
    
    Private tableChargesMast As ChargesMastDataTable
    
    Private tableCompMast As CompMastDataTable
    
    Private tableDoctMast As DoctMastDataTable
    
    Private tableDosageMast As DosageMastDataTable
    
    Private tableDrugMast As DrugMastDataTable
    
    Private tableFamilyMast As FamilyMastDataTable
    
    Private tableMedicineMast As MedicineMastDataTable
    
    Private tableMedicineQtyMast As MedicineQtyMastDataTable
    
    Private tablePatientDetails As PatientDetailsDataTable
    
    Private tablePatientMast As PatientMastDataTable
    
    Private tablePrescriptionDetails As PrescriptionDetailsDataTable
    
    Private tablePrescriptionTemplates As PrescriptionTemplatesDataTable
    
    Private tableReceiptDetails As ReceiptDetailsDataTable
    
    Private tableRefMast As RefMastDataTable
    
    Private tableUserMast As UserMastDataTable
    
    Private tableVaccineDetails As VaccineDetailsDataTable
    
    Private tableVaccineMast As VaccineMastDataTable
    
    Private tableVisitDetails As VisitDetailsDataTable
    
    Private tableVisitTemplates As VisitTemplatesDataTable
    
    Private tablecertificate As certificateDataTable
    
    Private tablecustomcerti As customcertiDataTable
    
    Private tableviewpurchasemedicinetotal As viewpurchasemedicinetotalDataTable
    
    Private tablecurrentstock As currentstockDataTable
    
    Private tabledosageremark As dosageremarkDataTable
    
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("backupdbinfo")) Is Nothing) Then
                MyBase.Tables.Add(New backupdbinfoDataTable(ds.Tables("backupdbinfo")))
            End If
            If (Not (ds.Tables("ChargesMast")) Is Nothing) Then
                MyBase.Tables.Add(New ChargesMastDataTable(ds.Tables("ChargesMast")))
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
            If (Not (ds.Tables("DrugMast")) Is Nothing) Then
                MyBase.Tables.Add(New DrugMastDataTable(ds.Tables("DrugMast")))
            End If
            If (Not (ds.Tables("FamilyMast")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyMastDataTable(ds.Tables("FamilyMast")))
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
            If (Not (ds.Tables("certificate")) Is Nothing) Then
                MyBase.Tables.Add(New certificateDataTable(ds.Tables("certificate")))
            End If
            If (Not (ds.Tables("customcerti")) Is Nothing) Then
                MyBase.Tables.Add(New customcertiDataTable(ds.Tables("customcerti")))
            End If
            If (Not (ds.Tables("viewpurchasemedicinetotal")) Is Nothing) Then
                MyBase.Tables.Add(New viewpurchasemedicinetotalDataTable(ds.Tables("viewpurchasemedicinetotal")))
            End If
            If (Not (ds.Tables("currentstock")) Is Nothing) Then
                MyBase.Tables.Add(New currentstockDataTable(ds.Tables("currentstock")))
            End If
            If (Not (ds.Tables("dosageremark")) Is Nothing) Then
                MyBase.Tables.Add(New dosageremarkDataTable(ds.Tables("dosageremark")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property backupdbinfo() As backupdbinfoDataTable
        Get
            Return Me.tablebackupdbinfo
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ChargesMast() As ChargesMastDataTable
        Get
            Return Me.tableChargesMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompMast() As CompMastDataTable
        Get
            Return Me.tableCompMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DoctMast() As DoctMastDataTable
        Get
            Return Me.tableDoctMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DosageMast() As DosageMastDataTable
        Get
            Return Me.tableDosageMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DrugMast() As DrugMastDataTable
        Get
            Return Me.tableDrugMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FamilyMast() As FamilyMastDataTable
        Get
            Return Me.tableFamilyMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedicineMast() As MedicineMastDataTable
        Get
            Return Me.tableMedicineMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MedicineQtyMast() As MedicineQtyMastDataTable
        Get
            Return Me.tableMedicineQtyMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PatientDetails() As PatientDetailsDataTable
        Get
            Return Me.tablePatientDetails
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PatientMast() As PatientMastDataTable
        Get
            Return Me.tablePatientMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrescriptionDetails() As PrescriptionDetailsDataTable
        Get
            Return Me.tablePrescriptionDetails
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrescriptionTemplates() As PrescriptionTemplatesDataTable
        Get
            Return Me.tablePrescriptionTemplates
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReceiptDetails() As ReceiptDetailsDataTable
        Get
            Return Me.tableReceiptDetails
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RefMast() As RefMastDataTable
        Get
            Return Me.tableRefMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserMast() As UserMastDataTable
        Get
            Return Me.tableUserMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VaccineDetails() As VaccineDetailsDataTable
        Get
            Return Me.tableVaccineDetails
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VaccineMast() As VaccineMastDataTable
        Get
            Return Me.tableVaccineMast
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VisitDetails() As VisitDetailsDataTable
        Get
            Return Me.tableVisitDetails
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VisitTemplates() As VisitTemplatesDataTable
        Get
            Return Me.tableVisitTemplates
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property certificate() As certificateDataTable
        Get
            Return Me.tablecertificate
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customcerti() As customcertiDataTable
        Get
            Return Me.tablecustomcerti
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewpurchasemedicinetotal() As viewpurchasemedicinetotalDataTable
        Get
            Return Me.tableviewpurchasemedicinetotal
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property currentstock() As currentstockDataTable
        Get
            Return Me.tablecurrentstock
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dosageremark() As dosageremarkDataTable
        Get
            Return Me.tabledosageremark
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As gpDataSet = CType(MyBase.Clone,gpDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("backupdbinfo")) Is Nothing) Then
                MyBase.Tables.Add(New backupdbinfoDataTable(ds.Tables("backupdbinfo")))
            End If
            If (Not (ds.Tables("ChargesMast")) Is Nothing) Then
                MyBase.Tables.Add(New ChargesMastDataTable(ds.Tables("ChargesMast")))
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
            If (Not (ds.Tables("DrugMast")) Is Nothing) Then
                MyBase.Tables.Add(New DrugMastDataTable(ds.Tables("DrugMast")))
            End If
            If (Not (ds.Tables("FamilyMast")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyMastDataTable(ds.Tables("FamilyMast")))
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
            If (Not (ds.Tables("certificate")) Is Nothing) Then
                MyBase.Tables.Add(New certificateDataTable(ds.Tables("certificate")))
            End If
            If (Not (ds.Tables("customcerti")) Is Nothing) Then
                MyBase.Tables.Add(New customcertiDataTable(ds.Tables("customcerti")))
            End If
            If (Not (ds.Tables("viewpurchasemedicinetotal")) Is Nothing) Then
                MyBase.Tables.Add(New viewpurchasemedicinetotalDataTable(ds.Tables("viewpurchasemedicinetotal")))
            End If
            If (Not (ds.Tables("currentstock")) Is Nothing) Then
                MyBase.Tables.Add(New currentstockDataTable(ds.Tables("currentstock")))
            End If
            If (Not (ds.Tables("dosageremark")) Is Nothing) Then
                MyBase.Tables.Add(New dosageremarkDataTable(ds.Tables("dosageremark")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Private i As Integer
    
End Class

End Namespace
