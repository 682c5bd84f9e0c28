Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_SearchvisitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_SearchvisitRow(ByVal PatientName As String, ByVal RegDate As String, ByVal ID As Long, ByVal Familyid As String, ByVal PatientID As Long, ByVal Followupdt As String, ByVal RefferedTo As String, ByVal Height As Decimal, ByVal Receipt As Decimal, ByVal Weight As Decimal, ByVal BMI As Decimal, ByVal Plus As Decimal, ByVal Temp As Decimal, ByVal Pressure As Decimal, ByVal Resp As Decimal, ByVal Weist As Decimal, ByVal Hip As Decimal, ByVal BirthDate As String, ByVal Gender As String, ByVal Age As String, ByVal Relation As String, ByVal Familyname As String, ByVal Allergy As String, ByVal RefBy As String, ByVal BloodGroup As String, ByVal Address As String, ByVal CityTownVillage As String, ByVal State As String, ByVal ContactNo As String, ByVal Area As String, ByVal Pin As String, ByVal Country As String, ByVal Email As String) As view_SearchvisitRow
            Dim rowview_SearchvisitRow As view_SearchvisitRow = CType(Me.NewRow,view_SearchvisitRow)
            Dim columnValuesArray() As Object = New Object() {PatientName, RegDate, ID, Familyid, PatientID, Followupdt, RefferedTo, Height, Receipt, Weight, BMI, Plus, Temp, Pressure, Resp, Weist, Hip, BirthDate, Gender, Age, Relation, Familyname, Allergy, RefBy, BloodGroup, Address, CityTownVillage, State, ContactNo, Area, Pin, Country, Email}
            rowview_SearchvisitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_SearchvisitRow)
            Return rowview_SearchvisitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As view_SearchvisitRow
            Return CType(Me.Rows.Find(New Object() {ID}),view_SearchvisitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_SearchvisitDataTable = CType(MyBase.Clone,view_SearchvisitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_SearchvisitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPatientName = MyBase.Columns("PatientName")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnID = MyBase.Columns("ID")
            Me.columnFamilyid = MyBase.Columns("Familyid")
            Me.columnPatientID = MyBase.Columns("PatientID")
            Me.columnFollowupdt = MyBase.Columns("Followupdt")
            Me.columnRefferedTo = MyBase.Columns("RefferedTo")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnReceipt = MyBase.Columns("Receipt")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnBMI = MyBase.Columns("BMI")
            Me.columnPlus = MyBase.Columns("Plus")
            Me.columnTemp = MyBase.Columns("Temp")
            Me.columnPressure = MyBase.Columns("Pressure")
            Me.columnResp = MyBase.Columns("Resp")
            Me.columnWeist = MyBase.Columns("Weist")
            Me.columnHip = MyBase.Columns("Hip")
            Me.columnBirthDate = MyBase.Columns("BirthDate")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnAge = MyBase.Columns("Age")
            Me.columnRelation = MyBase.Columns("Relation")
            Me.columnFamilyname = MyBase.Columns("Familyname")
            Me.columnAllergy = MyBase.Columns("Allergy")
            Me.columnRefBy = MyBase.Columns("RefBy")
            Me.columnBloodGroup = MyBase.Columns("BloodGroup")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCityTownVillage = MyBase.Columns("CityTownVillage")
            Me.columnState = MyBase.Columns("State")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnPin = MyBase.Columns("Pin")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnEmail = MyBase.Columns("Email")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPatientName = New Global.System.Data.DataColumn("PatientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientName)
            Me.columnRegDate = New Global.System.Data.DataColumn("RegDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegDate)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFamilyid = New Global.System.Data.DataColumn("Familyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilyid)
            Me.columnPatientID = New Global.System.Data.DataColumn("PatientID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientID)
            Me.columnFollowupdt = New Global.System.Data.DataColumn("Followupdt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFollowupdt)
            Me.columnRefferedTo = New Global.System.Data.DataColumn("RefferedTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefferedTo)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnReceipt = New Global.System.Data.DataColumn("Receipt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnBMI = New Global.System.Data.DataColumn("BMI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBMI)
            Me.columnPlus = New Global.System.Data.DataColumn("Plus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus)
            Me.columnTemp = New Global.System.Data.DataColumn("Temp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp)
            Me.columnPressure = New Global.System.Data.DataColumn("Pressure", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPressure)
            Me.columnResp = New Global.System.Data.DataColumn("Resp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResp)
            Me.columnWeist = New Global.System.Data.DataColumn("Weist", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeist)
            Me.columnHip = New Global.System.Data.DataColumn("Hip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHip)
            Me.columnBirthDate = New Global.System.Data.DataColumn("BirthDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthDate)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.columnRelation = New Global.System.Data.DataColumn("Relation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelation)
            Me.columnFamilyname = New Global.System.Data.DataColumn("Familyname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilyname)
            Me.columnAllergy = New Global.System.Data.DataColumn("Allergy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllergy)
            Me.columnRefBy = New Global.System.Data.DataColumn("RefBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefBy)
            Me.columnBloodGroup = New Global.System.Data.DataColumn("BloodGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloodGroup)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCityTownVillage = New Global.System.Data.DataColumn("CityTownVillage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityTownVillage)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnContactNo = New Global.System.Data.DataColumn("ContactNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactNo)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnPin = New Global.System.Data.DataColumn("Pin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPin)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnPatientName.MaxLength = 100
            Me.columnRegDate.MaxLength = 50
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnFamilyid.MaxLength = 10
            Me.columnPatientID.AllowDBNull = false
            Me.columnFollowupdt.MaxLength = 50
            Me.columnRefferedTo.MaxLength = 50
            Me.columnBirthDate.MaxLength = 50
            Me.columnGender.MaxLength = 10
            Me.columnAge.MaxLength = 10
            Me.columnRelation.MaxLength = 50
            Me.columnFamilyname.MaxLength = 50
            Me.columnAllergy.MaxLength = 50
            Me.columnRefBy.MaxLength = 50
            Me.columnBloodGroup.MaxLength = 50
            Me.columnAddress.MaxLength = 1073741823
            Me.columnCityTownVillage.MaxLength = 2147483647
            Me.columnState.MaxLength = 20
            Me.columnContactNo.MaxLength = 50
            Me.columnArea.MaxLength = 2147483647
            Me.columnPin.MaxLength = 50
            Me.columnCountry.MaxLength = 50
            Me.columnEmail.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_SearchvisitRow() As view_SearchvisitRow
            Return CType(Me.NewRow,view_SearchvisitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_SearchvisitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_SearchvisitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_SearchvisitRowChanged(Me, New view_SearchvisitRowChangeEvent(CType(e.Row,view_SearchvisitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_SearchvisitRowChanging(Me, New view_SearchvisitRowChangeEvent(CType(e.Row,view_SearchvisitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_SearchvisitRowDeleted(Me, New view_SearchvisitRowChangeEvent(CType(e.Row,view_SearchvisitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_SearchvisitRowDeleting(Me, New view_SearchvisitRowChangeEvent(CType(e.Row,view_SearchvisitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_SearchvisitRow(ByVal row As view_SearchvisitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As gpDataSet1 = New gpDataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "view_SearchvisitDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tempmedicationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columndosageremarks As Global.System.Data.DataColumn
        
        Private columnmname As Global.System.Data.DataColumn
        
        Private columndosage As Global.System.Data.DataColumn
        
        Private columndays As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columnie As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnlanguage As Global.System.Data.DataColumn
        
        Private columnnotes As Global.System.Data.DataColumn
        
        Private columnprice As Global.System.Data.DataColumn
        
        Private columndrug As Global.System.Data.DataColumn
        
        Private columnpurchaseprice As Global.System.Data.DataColumn
        
        Private columndifference As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tempmedication"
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
        Public ReadOnly Property dosageremarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndosageremarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dosageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndosage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property daysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property languageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlanguage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purchasepriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurchaseprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property differenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndifference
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tempmedicationRow
            Get
                Return CType(Me.Rows(index),tempmedicationRow)
            End Get
        End Property
        
        Public Event tempmedicationRowChanging As tempmedicationRowChangeEventHandler
        
        Public Event tempmedicationRowChanged As tempmedicationRowChangeEventHandler
        
        Public Event tempmedicationRowDeleting As tempmedicationRowChangeEventHandler
        
        Public Event tempmedicationRowDeleted As tempmedicationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtempmedicationRow(ByVal row As tempmedicationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtempmedicationRow(ByVal id As Integer, ByVal dosageremarks As String, ByVal mname As String, ByVal dosage As String, ByVal days As String, ByVal total As String, ByVal ie As String, ByVal type As String, ByVal language As String, ByVal notes As String, ByVal price As Double, ByVal drug As String, ByVal purchaseprice As Double, ByVal difference As Double) As tempmedicationRow
            Dim rowtempmedicationRow As tempmedicationRow = CType(Me.NewRow,tempmedicationRow)
            Dim columnValuesArray() As Object = New Object() {id, dosageremarks, mname, dosage, days, total, ie, type, language, notes, price, drug, purchaseprice, difference}
            rowtempmedicationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtempmedicationRow)
            Return rowtempmedicationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As tempmedicationRow
            Return CType(Me.Rows.Find(New Object() {id}),tempmedicationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tempmedicationDataTable = CType(MyBase.Clone,tempmedicationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tempmedicationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columndosageremarks = MyBase.Columns("dosageremarks")
            Me.columnmname = MyBase.Columns("mname")
            Me.columndosage = MyBase.Columns("dosage")
            Me.columndays = MyBase.Columns("days")
            Me.columntotal = MyBase.Columns("total")
            Me.columnie = MyBase.Columns("ie")
            Me.columntype = MyBase.Columns("type")
            Me.columnlanguage = MyBase.Columns("language")
            Me.columnnotes = MyBase.Columns("notes")
            Me.columnprice = MyBase.Columns("price")
            Me.columndrug = MyBase.Columns("drug")
            Me.columnpurchaseprice = MyBase.Columns("purchaseprice")
            Me.columndifference = MyBase.Columns("difference")
        End Sub
        
    End Class
    
End Class
End Namespace
