Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class View_SearchPatientRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.HeightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.WeightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BMI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.BMIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BMI' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.BMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pressure() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.PressureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pressure' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.PressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.PlusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.PlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.TempColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.TempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.RespColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resp' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.RespColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weist() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.WeistColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weist' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.WeistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.HipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hip' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.HipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.RegDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegDate' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.RegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirthDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.BirthDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthDate' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.BirthDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Age() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.AgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Relation() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.RelationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relation' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.RelationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyid() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.FamilyidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyid' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.FamilyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyname() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.FamilynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyname' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.FamilynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.BloodGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodGroup' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.BloodGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allergy() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.AllergyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allergy' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.AllergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.RefByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefBy' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.RefByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityTownVillage() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.CityTownVillageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityTownVillage' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.CityTownVillageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.ContactNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNo' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.ContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.AreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pin() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.PinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pin' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.PinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property allergym() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_SearchPatient.allergymColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'allergym' in table 'View_SearchPatient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_SearchPatient.allergymColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tableView_SearchPatient.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.VisitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitNull()
            Me(Me.tableView_SearchPatient.VisitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientidNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.PatientidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientidNull()
            Me(Me.tableView_SearchPatient.PatientidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitcomplaintsNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.VisitcomplaintsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitcomplaintsNull()
            Me(Me.tableView_SearchPatient.VisitcomplaintsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitPastMedicalHistoryNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.VisitPastMedicalHistoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitPastMedicalHistoryNull()
            Me(Me.tableView_SearchPatient.VisitPastMedicalHistoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitInvistigationNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.VisitInvistigationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitInvistigationNull()
            Me(Me.tableView_SearchPatient.VisitInvistigationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitFindingsNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.VisitFindingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitFindingsNull()
            Me(Me.tableView_SearchPatient.VisitFindingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitFianlDiagnosisNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.VisitFianlDiagnosisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitFianlDiagnosisNull()
            Me(Me.tableView_SearchPatient.VisitFianlDiagnosisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitRemarksNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.VisitRemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitRemarksNull()
            Me(Me.tableView_SearchPatient.VisitRemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFollowupdtNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.FollowupdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFollowupdtNull()
            Me(Me.tableView_SearchPatient.FollowupdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefferedToNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.RefferedToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefferedToNull()
            Me(Me.tableView_SearchPatient.RefferedToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiptNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.ReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiptNull()
            Me(Me.tableView_SearchPatient.ReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeightNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.HeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeightNull()
            Me(Me.tableView_SearchPatient.HeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableView_SearchPatient.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBMINull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.BMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBMINull()
            Me(Me.tableView_SearchPatient.BMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressureNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.PressureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressureNull()
            Me(Me.tableView_SearchPatient.PressureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlusNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.PlusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlusNull()
            Me(Me.tableView_SearchPatient.PlusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNull()
            Me(Me.tableView_SearchPatient.TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRespNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.RespColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRespNull()
            Me(Me.tableView_SearchPatient.RespColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeistNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.WeistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeistNull()
            Me(Me.tableView_SearchPatient.WeistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHipNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.HipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHipNull()
            Me(Me.tableView_SearchPatient.HipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tableView_SearchPatient.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegDateNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.RegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegDateNull()
            Me(Me.tableView_SearchPatient.RegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthDateNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.BirthDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthDateNull()
            Me(Me.tableView_SearchPatient.BirthDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeNull()
            Me(Me.tableView_SearchPatient.AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableView_SearchPatient.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelationNull() As Boolean
            Return Me.IsNull(Me.tableView_SearchPatient.RelationColumn)
        End Function
        
    End Class
    
End Class
End Namespace
