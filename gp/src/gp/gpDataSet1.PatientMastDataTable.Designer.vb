Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PatientMastDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilyidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilyid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilynameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilyname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllergyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllergy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityTownVillageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityTownVillage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiontimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActiontime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property allergymColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnallergym
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property smokeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsmoke
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alcoholColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalcohol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OccupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOccupation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drugabuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrugabuse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property monthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property daysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contact2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aadharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaadhar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property maritalstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaritalstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mothernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmothername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mrnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmrn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emergencynameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemergencyname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emergencycontactnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemergencycontactno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emergencyrelationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemergencyrelation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property countrybirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountrybirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property referenceidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreferenceid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nibColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnib
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PatientMastRow
            Get
                Return CType(Me.Rows(index),PatientMastRow)
            End Get
        End Property
        
        Public Event PatientMastRowChanged As PatientMastRowChangeEventHandler
        
        Public Event PatientMastRowChanging As PatientMastRowChangeEventHandler
        
        Public Event PatientMastRowDeleted As PatientMastRowChangeEventHandler
        
        Public Event PatientMastRowDeleting As PatientMastRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPatientMastRow(ByVal row As PatientMastRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPatientMastRow( _
                    ByVal PatientName As String,  _
                    ByVal RegDate As String,  _
                    ByVal BirthDate As String,  _
                    ByVal Age As String,  _
                    ByVal Gender As String,  _
                    ByVal Relation As String,  _
                    ByVal Familyid As String,  _
                    ByVal Familyname As String,  _
                    ByVal BloodGroup As String,  _
                    ByVal Allergy As String,  _
                    ByVal RefBy As String,  _
                    ByVal Address As String,  _
                    ByVal CityTownVillage As String,  _
                    ByVal State As String,  _
                    ByVal ContactNo As String,  _
                    ByVal Area As String,  _
                    ByVal Pin As String,  _
                    ByVal Country As String,  _
                    ByVal Email As String,  _
                    ByVal Actiontime As String,  _
                    ByVal allergym As String,  _
                    ByVal smoke As String,  _
                    ByVal alcohol As String,  _
                    ByVal Occupation As String,  _
                    ByVal drugabuse As String,  _
                    ByVal month As String,  _
                    ByVal days As String,  _
                    ByVal contact2 As String,  _
                    ByVal aadhar As String,  _
                    ByVal ration As String,  _
                    ByVal maritalstatus As String,  _
                    ByVal mothername As String,  _
                    ByVal mrn As String,  _
                    ByVal emergencyname As String,  _
                    ByVal emergencycontactno As String,  _
                    ByVal emergencyrelation As String,  _
                    ByVal countrybirth As String,  _
                    ByVal referenceid As String,  _
                    ByVal nib As String) As PatientMastRow
            Dim rowPatientMastRow As PatientMastRow = CType(Me.NewRow,PatientMastRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PatientName, RegDate, BirthDate, Age, Gender, Relation, Familyid, Familyname, BloodGroup, Allergy, RefBy, Address, CityTownVillage, State, ContactNo, Area, Pin, Country, Email, Actiontime, allergym, smoke, alcohol, Occupation, drugabuse, month, days, contact2, aadhar, ration, maritalstatus, mothername, mrn, emergencyname, emergencycontactno, emergencyrelation, countrybirth, referenceid, nib}
            rowPatientMastRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPatientMastRow)
            Return rowPatientMastRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As PatientMastRow
            Return CType(Me.Rows.Find(New Object() {ID}),PatientMastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PatientMastDataTable = CType(MyBase.Clone,PatientMastDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PatientMastDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPatientName = MyBase.Columns("PatientName")
            Me.columnRegDate = MyBase.Columns("RegDate")
            Me.columnBirthDate = MyBase.Columns("BirthDate")
            Me.columnAge = MyBase.Columns("Age")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnRelation = MyBase.Columns("Relation")
            Me.columnFamilyid = MyBase.Columns("Familyid")
            Me.columnFamilyname = MyBase.Columns("Familyname")
            Me.columnBloodGroup = MyBase.Columns("BloodGroup")
            Me.columnAllergy = MyBase.Columns("Allergy")
            Me.columnRefBy = MyBase.Columns("RefBy")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCityTownVillage = MyBase.Columns("CityTownVillage")
            Me.columnState = MyBase.Columns("State")
            Me.columnContactNo = MyBase.Columns("ContactNo")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnPin = MyBase.Columns("Pin")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnActiontime = MyBase.Columns("Actiontime")
            Me.columnallergym = MyBase.Columns("allergym")
            Me.columnsmoke = MyBase.Columns("smoke")
            Me.columnalcohol = MyBase.Columns("alcohol")
            Me.columnOccupation = MyBase.Columns("Occupation")
            Me.columndrugabuse = MyBase.Columns("drugabuse")
            Me.columnmonth = MyBase.Columns("month")
            Me.columndays = MyBase.Columns("days")
            Me.columncontact2 = MyBase.Columns("contact2")
            Me.columnaadhar = MyBase.Columns("aadhar")
            Me.columnration = MyBase.Columns("ration")
            Me.columnmaritalstatus = MyBase.Columns("maritalstatus")
            Me.columnmothername = MyBase.Columns("mothername")
            Me.columnmrn = MyBase.Columns("mrn")
            Me.columnemergencyname = MyBase.Columns("emergencyname")
            Me.columnemergencycontactno = MyBase.Columns("emergencycontactno")
            Me.columnemergencyrelation = MyBase.Columns("emergencyrelation")
            Me.columncountrybirth = MyBase.Columns("countrybirth")
            Me.columnreferenceid = MyBase.Columns("referenceid")
            Me.columnnib = MyBase.Columns("nib")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPatientName = New Global.System.Data.DataColumn("PatientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientName)
            Me.columnRegDate = New Global.System.Data.DataColumn("RegDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegDate)
            Me.columnBirthDate = New Global.System.Data.DataColumn("BirthDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthDate)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnRelation = New Global.System.Data.DataColumn("Relation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelation)
            Me.columnFamilyid = New Global.System.Data.DataColumn("Familyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilyid)
            Me.columnFamilyname = New Global.System.Data.DataColumn("Familyname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilyname)
            Me.columnBloodGroup = New Global.System.Data.DataColumn("BloodGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloodGroup)
            Me.columnAllergy = New Global.System.Data.DataColumn("Allergy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllergy)
            Me.columnRefBy = New Global.System.Data.DataColumn("RefBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefBy)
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
            Me.columnActiontime = New Global.System.Data.DataColumn("Actiontime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiontime)
            Me.columnallergym = New Global.System.Data.DataColumn("allergym", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnallergym)
            Me.columnsmoke = New Global.System.Data.DataColumn("smoke", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsmoke)
            Me.columnalcohol = New Global.System.Data.DataColumn("alcohol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalcohol)
            Me.columnOccupation = New Global.System.Data.DataColumn("Occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupation)
            Me.columndrugabuse = New Global.System.Data.DataColumn("drugabuse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrugabuse)
            Me.columnmonth = New Global.System.Data.DataColumn("month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonth)
            Me.columndays = New Global.System.Data.DataColumn("days", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndays)
            Me.columncontact2 = New Global.System.Data.DataColumn("contact2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact2)
            Me.columnaadhar = New Global.System.Data.DataColumn("aadhar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaadhar)
            Me.columnration = New Global.System.Data.DataColumn("ration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnration)
            Me.columnmaritalstatus = New Global.System.Data.DataColumn("maritalstatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaritalstatus)
            Me.columnmothername = New Global.System.Data.DataColumn("mothername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmothername)
            Me.columnmrn = New Global.System.Data.DataColumn("mrn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmrn)
            Me.columnemergencyname = New Global.System.Data.DataColumn("emergencyname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergencyname)
            Me.columnemergencycontactno = New Global.System.Data.DataColumn("emergencycontactno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergencycontactno)
            Me.columnemergencyrelation = New Global.System.Data.DataColumn("emergencyrelation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergencyrelation)
            Me.columncountrybirth = New Global.System.Data.DataColumn("countrybirth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountrybirth)
            Me.columnreferenceid = New Global.System.Data.DataColumn("referenceid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferenceid)
            Me.columnnib = New Global.System.Data.DataColumn("nib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnib)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnPatientName.MaxLength = 100
            Me.columnRegDate.MaxLength = 50
            Me.columnBirthDate.MaxLength = 50
            Me.columnAge.MaxLength = 10
            Me.columnGender.MaxLength = 10
            Me.columnRelation.MaxLength = 50
            Me.columnFamilyid.MaxLength = 10
            Me.columnFamilyname.MaxLength = 50
            Me.columnBloodGroup.MaxLength = 50
            Me.columnAllergy.MaxLength = 50
            Me.columnRefBy.MaxLength = 50
            Me.columnAddress.MaxLength = 1073741823
            Me.columnCityTownVillage.MaxLength = 2147483647
            Me.columnState.MaxLength = 20
            Me.columnContactNo.MaxLength = 50
            Me.columnArea.MaxLength = 2147483647
            Me.columnPin.MaxLength = 50
            Me.columnCountry.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnActiontime.MaxLength = 50
            Me.columnallergym.MaxLength = 2147483647
            Me.columnsmoke.MaxLength = 50
            Me.columnalcohol.MaxLength = 50
            Me.columnOccupation.MaxLength = 50
            Me.columndrugabuse.MaxLength = 50
            Me.columnmonth.MaxLength = 5
            Me.columndays.MaxLength = 5
            Me.columncontact2.MaxLength = 50
            Me.columnaadhar.MaxLength = 50
            Me.columnration.MaxLength = 50
            Me.columnmaritalstatus.MaxLength = 50
            Me.columnmothername.MaxLength = 250
            Me.columnmrn.MaxLength = 50
            Me.columnemergencyname.MaxLength = 250
            Me.columnemergencycontactno.MaxLength = 50
            Me.columnemergencyrelation.MaxLength = 250
            Me.columncountrybirth.MaxLength = 50
            Me.columnreferenceid.MaxLength = 150
            Me.columnnib.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPatientMastRow() As PatientMastRow
            Return CType(Me.NewRow,PatientMastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PatientMastRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PatientMastRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PatientMastRowChanged(Me, New PatientMastRowChangeEvent(CType(e.Row,PatientMastRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PatientMastRowChanging(Me, New PatientMastRowChangeEvent(CType(e.Row,PatientMastRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PatientMastRowDeleted(Me, New PatientMastRowChangeEvent(CType(e.Row,PatientMastRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PatientMastRowDeleting(Me, New PatientMastRowChangeEvent(CType(e.Row,PatientMastRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePatientMastRow(ByVal row As PatientMastRow)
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
            attribute2.FixedValue = "PatientMastDataTable"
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
    Partial Public Class PrescriptionDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnPatientid As Global.System.Data.DataColumn
        
        Private columnVisitid As Global.System.Data.DataColumn
        
        Private columnMedicineName As Global.System.Data.DataColumn
        
        Private columnIE As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnDrug As Global.System.Data.DataColumn
        
        Private columnMedicine As Global.System.Data.DataColumn
        
        Private columnDosage As Global.System.Data.DataColumn
        
        Private columnDuration As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnDosageRemarks As Global.System.Data.DataColumn
        
        Private columnSpecialNotes As Global.System.Data.DataColumn
        
        Private columnmid As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnprice As Global.System.Data.DataColumn
        
        Private columnpurchaseamount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PrescriptionDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
