Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PatientMastRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property maritalstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.maritalstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maritalstatus' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.maritalstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mothername() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.mothernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mothername' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.mothernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrn() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.mrnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrn' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.mrnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emergencyname() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.emergencynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emergencyname' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.emergencynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emergencycontactno() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.emergencycontactnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emergencycontactno' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.emergencycontactnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emergencyrelation() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.emergencyrelationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emergencyrelation' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.emergencyrelationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property countrybirth() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.countrybirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'countrybirth' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.countrybirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property referenceid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.referenceidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referenceid' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.referenceidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nib() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.nibColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nib' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.nibColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tablePatientMast.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegDateNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.RegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegDateNull()
            Me(Me.tablePatientMast.RegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthDateNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.BirthDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthDateNull()
            Me(Me.tablePatientMast.BirthDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeNull()
            Me(Me.tablePatientMast.AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tablePatientMast.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelationNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.RelationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelationNull()
            Me(Me.tablePatientMast.RelationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyidNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.FamilyidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyidNull()
            Me(Me.tablePatientMast.FamilyidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilynameNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.FamilynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilynameNull()
            Me(Me.tablePatientMast.FamilynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodGroupNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.BloodGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodGroupNull()
            Me(Me.tablePatientMast.BloodGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllergyNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.AllergyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllergyNull()
            Me(Me.tablePatientMast.AllergyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefByNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.RefByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefByNull()
            Me(Me.tablePatientMast.RefByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tablePatientMast.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityTownVillageNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.CityTownVillageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityTownVillageNull()
            Me(Me.tablePatientMast.CityTownVillageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tablePatientMast.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNoNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.ContactNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNoNull()
            Me(Me.tablePatientMast.ContactNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.AreaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tablePatientMast.AreaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPinNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.PinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPinNull()
            Me(Me.tablePatientMast.PinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tablePatientMast.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tablePatientMast.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActiontimeNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.ActiontimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActiontimeNull()
            Me(Me.tablePatientMast.ActiontimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsallergymNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.allergymColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetallergymNull()
            Me(Me.tablePatientMast.allergymColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssmokeNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.smokeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsmokeNull()
            Me(Me.tablePatientMast.smokeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsalcoholNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.alcoholColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetalcoholNull()
            Me(Me.tablePatientMast.alcoholColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOccupationNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.OccupationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOccupationNull()
            Me(Me.tablePatientMast.OccupationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdrugabuseNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.drugabuseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdrugabuseNull()
            Me(Me.tablePatientMast.drugabuseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.monthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthNull()
            Me(Me.tablePatientMast.monthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaysNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.daysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaysNull()
            Me(Me.tablePatientMast.daysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscontact2Null() As Boolean
            Return Me.IsNull(Me.tablePatientMast.contact2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcontact2Null()
            Me(Me.tablePatientMast.contact2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaadharNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.aadharColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaadharNull()
            Me(Me.tablePatientMast.aadharColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrationNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.rationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrationNull()
            Me(Me.tablePatientMast.rationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmaritalstatusNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.maritalstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmaritalstatusNull()
            Me(Me.tablePatientMast.maritalstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmothernameNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.mothernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmothernameNull()
            Me(Me.tablePatientMast.mothernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrnNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.mrnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrnNull()
            Me(Me.tablePatientMast.mrnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemergencynameNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.emergencynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemergencynameNull()
            Me(Me.tablePatientMast.emergencynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemergencycontactnoNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.emergencycontactnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemergencycontactnoNull()
            Me(Me.tablePatientMast.emergencycontactnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemergencyrelationNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.emergencyrelationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemergencyrelationNull()
            Me(Me.tablePatientMast.emergencyrelationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscountrybirthNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.countrybirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcountrybirthNull()
            Me(Me.tablePatientMast.countrybirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreferenceidNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.referenceidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreferenceidNull()
            Me(Me.tablePatientMast.referenceidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnibNull() As Boolean
            Return Me.IsNull(Me.tablePatientMast.nibColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnibNull()
            Me(Me.tablePatientMast.nibColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PrescriptionDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrescriptionDetails As PrescriptionDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrescriptionDetails = CType(Me.Table,PrescriptionDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablePrescriptionDetails.idColumn),Long)
            End Get
            Set
                Me(Me.tablePrescriptionDetails.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patientid() As Long
            Get
                Return CType(Me(Me.tablePrescriptionDetails.PatientidColumn),Long)
            End Get
            Set
                Me(Me.tablePrescriptionDetails.PatientidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Visitid() As Long
            Get
                Return CType(Me(Me.tablePrescriptionDetails.VisitidColumn),Long)
            End Get
            Set
                Me(Me.tablePrescriptionDetails.VisitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicineName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.MedicineNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicineName' in table 'PrescriptionDetails' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.MedicineNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.IEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IE' in table 'PrescriptionDetails' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.IEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'PrescriptionDetails' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drug() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.DrugColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drug' in table 'PrescriptionDetails' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.DrugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Medicine() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.MedicineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medicine' in table 'PrescriptionDetails' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.MedicineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dosage() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.DosageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dosage' in table 'PrescriptionDetails' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.DosageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.DurationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'PrescriptionDetails' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'PrescriptionDetails' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DosageRemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.DosageRemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DosageRemarks' in table 'PrescriptionDetails' is "& _ 
                            "DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.DosageRemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrescriptionDetails.SpecialNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialNotes' in table 'PrescriptionDetails' is DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tablePrescriptionDetails.SpecialNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mid() As Long
            Get
                Return CType(Me(Me.tablePrescriptionDetails.midColumn),Long)
            End Get
            Set
                Me(Me.tablePrescriptionDetails.midColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
