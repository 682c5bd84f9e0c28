Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablebackupdbinfo = CType(MyBase.Tables("backupdbinfo"),backupdbinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebackupdbinfo) Is Nothing) Then
                Me.tablebackupdbinfo.InitVars
            End If
        End If
        Me.tableChargesMast = CType(MyBase.Tables("ChargesMast"),ChargesMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChargesMast) Is Nothing) Then
                Me.tableChargesMast.InitVars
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
        Me.tablecertificate = CType(MyBase.Tables("certificate"),certificateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecertificate) Is Nothing) Then
                Me.tablecertificate.InitVars
            End If
        End If
        Me.tablecustomcerti = CType(MyBase.Tables("customcerti"),customcertiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomcerti) Is Nothing) Then
                Me.tablecustomcerti.InitVars
            End If
        End If
        Me.tableviewpurchasemedicinetotal = CType(MyBase.Tables("viewpurchasemedicinetotal"),viewpurchasemedicinetotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewpurchasemedicinetotal) Is Nothing) Then
                Me.tableviewpurchasemedicinetotal.InitVars
            End If
        End If
        Me.tablecurrentstock = CType(MyBase.Tables("currentstock"),currentstockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecurrentstock) Is Nothing) Then
                Me.tablecurrentstock.InitVars
            End If
        End If
        Me.tabledosageremark = CType(MyBase.Tables("dosageremark"),dosageremarkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledosageremark) Is Nothing) Then
                Me.tabledosageremark.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "gpDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/gpDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablebackupdbinfo = New backupdbinfoDataTable()
        MyBase.Tables.Add(Me.tablebackupdbinfo)
        Me.tableChargesMast = New ChargesMastDataTable()
        MyBase.Tables.Add(Me.tableChargesMast)
        Me.tableCompMast = New CompMastDataTable()
        MyBase.Tables.Add(Me.tableCompMast)
        Me.tableDoctMast = New DoctMastDataTable()
        MyBase.Tables.Add(Me.tableDoctMast)
        Me.tableDosageMast = New DosageMastDataTable()
        MyBase.Tables.Add(Me.tableDosageMast)
        Me.tableDrugMast = New DrugMastDataTable()
        MyBase.Tables.Add(Me.tableDrugMast)
        Me.tableFamilyMast = New FamilyMastDataTable()
        MyBase.Tables.Add(Me.tableFamilyMast)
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
        Me.tablecertificate = New certificateDataTable()
        MyBase.Tables.Add(Me.tablecertificate)
        Me.tablecustomcerti = New customcertiDataTable()
        MyBase.Tables.Add(Me.tablecustomcerti)
        Me.tableviewpurchasemedicinetotal = New viewpurchasemedicinetotalDataTable()
        MyBase.Tables.Add(Me.tableviewpurchasemedicinetotal)
        Me.tablecurrentstock = New currentstockDataTable()
        MyBase.Tables.Add(Me.tablecurrentstock)
        Me.tabledosageremark = New dosageremarkDataTable()
        MyBase.Tables.Add(Me.tabledosageremark)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializebackupdbinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeChargesMast() As Boolean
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
    Private Function ShouldSerializeDrugMast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFamilyMast() As Boolean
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
    Private Function ShouldSerializecertificate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecustomcerti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewpurchasemedicinetotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecurrentstock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedosageremark() As Boolean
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
        Dim ds As gpDataSet = New gpDataSet()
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
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As backupdbinfoRow
            Get
                Return CType(Me.Rows(index),backupdbinfoRow)
            End Get
        End Property
        
        Public Event backupdbinfoRowChanging As backupdbinfoRowChangeEventHandler
        
        Public Event backupdbinfoRowChanged As backupdbinfoRowChangeEventHandler
        
        Public Event backupdbinfoRowDeleting As backupdbinfoRowChangeEventHandler
        
        Public Event backupdbinfoRowDeleted As backupdbinfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddbackupdbinfoRow(ByVal row As backupdbinfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddbackupdbinfoRow(ByVal servername As String, ByVal username As String, ByVal password As String, ByVal dbname As String, ByVal dbbackuppath As String, ByVal actiontime As String) As backupdbinfoRow
            Dim rowbackupdbinfoRow As backupdbinfoRow = CType(Me.NewRow,backupdbinfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, servername, username, password, dbname, dbbackuppath, actiontime}
            rowbackupdbinfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbackupdbinfoRow)
            Return rowbackupdbinfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Long) As backupdbinfoRow
            Return CType(Me.Rows.Find(New Object() {id}),backupdbinfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As backupdbinfoDataTable = CType(MyBase.Clone,backupdbinfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New backupdbinfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnservername = MyBase.Columns("servername")
            Me.columnusername = MyBase.Columns("username")
            Me.columnpassword = MyBase.Columns("password")
            Me.columndbname = MyBase.Columns("dbname")
            Me.columndbbackuppath = MyBase.Columns("dbbackuppath")
            Me.columnactiontime = MyBase.Columns("actiontime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnservername = New Global.System.Data.DataColumn("servername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservername)
            Me.columnusername = New Global.System.Data.DataColumn("username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername)
            Me.columnpassword = New Global.System.Data.DataColumn("password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword)
            Me.columndbname = New Global.System.Data.DataColumn("dbname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbname)
            Me.columndbbackuppath = New Global.System.Data.DataColumn("dbbackuppath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndbbackuppath)
            Me.columnactiontime = New Global.System.Data.DataColumn("actiontime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactiontime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnservername.MaxLength = 2147483647
            Me.columnusername.MaxLength = 50
            Me.columnpassword.MaxLength = 50
            Me.columndbname.MaxLength = 50
            Me.columndbbackuppath.MaxLength = 2147483647
            Me.columnactiontime.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewbackupdbinfoRow() As backupdbinfoRow
            Return CType(Me.NewRow,backupdbinfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New backupdbinfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(backupdbinfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.backupdbinfoRowChangedEvent) Is Nothing) Then
                RaiseEvent backupdbinfoRowChanged(Me, New backupdbinfoRowChangeEvent(CType(e.Row,backupdbinfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.backupdbinfoRowChangingEvent) Is Nothing) Then
                RaiseEvent backupdbinfoRowChanging(Me, New backupdbinfoRowChangeEvent(CType(e.Row,backupdbinfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.backupdbinfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent backupdbinfoRowDeleted(Me, New backupdbinfoRowChangeEvent(CType(e.Row,backupdbinfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.backupdbinfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent backupdbinfoRowDeleting(Me, New backupdbinfoRowChangeEvent(CType(e.Row,backupdbinfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovebackupdbinfoRow(ByVal row As backupdbinfoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
