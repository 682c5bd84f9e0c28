Namespace gp
Partial Public Class gpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MedicineQtyMastRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicineName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineQtyMast.MedicineNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicineName' in table 'MedicineQtyMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineQtyMast.MedicineNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMedicineQtyMast.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'MedicineQtyMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineQtyMast.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actiontime() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineQtyMast.actiontimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'actiontime' in table 'MedicineQtyMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineQtyMast.actiontimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicineNameNull() As Boolean
            Return Me.IsNull(Me.tableMedicineQtyMast.MedicineNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicineNameNull()
            Me(Me.tableMedicineQtyMast.MedicineNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableMedicineQtyMast.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableMedicineQtyMast.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsactiontimeNull() As Boolean
            Return Me.IsNull(Me.tableMedicineQtyMast.actiontimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetactiontimeNull()
            Me(Me.tableMedicineQtyMast.actiontimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PatientDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablePatientDetails As PatientDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePatientDetails = CType(Me.Table,PatientDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablePatientDetails.idColumn),Long)
            End Get
            Set
                Me(Me.tablePatientDetails.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientID() As Long
            Get
                Return CType(Me(Me.tablePatientDetails.PatientIDColumn),Long)
            End Get
            Set
                Me(Me.tablePatientDetails.PatientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Visitid() As Long
            Get
                Return CType(Me(Me.tablePatientDetails.VisitidColumn),Long)
            End Get
            Set
                Me(Me.tablePatientDetails.VisitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Followupdt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.FollowupdtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Followupdt' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.FollowupdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefferedTo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.RefferedToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefferedTo' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.RefferedToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Receipt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.ReceiptColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Receipt' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.ReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.HeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.WeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BMI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.BMIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BMI' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.BMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pressure() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.PressureColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pressure' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.PressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.PlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.PlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.TempColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.TempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.RespColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resp' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.RespColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weist() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.WeistColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weist' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.WeistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientDetails.HipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hip' in table 'PatientDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientDetails.HipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFollowupdtNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.FollowupdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFollowupdtNull()
            Me(Me.tablePatientDetails.FollowupdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefferedToNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.RefferedToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefferedToNull()
            Me(Me.tablePatientDetails.RefferedToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiptNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.ReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiptNull()
            Me(Me.tablePatientDetails.ReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeightNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.HeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeightNull()
            Me(Me.tablePatientDetails.HeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tablePatientDetails.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBMINull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.BMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBMINull()
            Me(Me.tablePatientDetails.BMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressureNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.PressureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressureNull()
            Me(Me.tablePatientDetails.PressureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlusNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.PlusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlusNull()
            Me(Me.tablePatientDetails.PlusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNull()
            Me(Me.tablePatientDetails.TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRespNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.RespColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRespNull()
            Me(Me.tablePatientDetails.RespColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeistNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.WeistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeistNull()
            Me(Me.tablePatientDetails.WeistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHipNull() As Boolean
            Return Me.IsNull(Me.tablePatientDetails.HipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHipNull()
            Me(Me.tablePatientDetails.HipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PatientMastRow
        Inherits Global.System.Data.DataRow
        
        Private tablePatientMast As PatientMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePatientMast = CType(Me.Table,PatientMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tablePatientMast.IDColumn),Long)
            End Get
            Set
                Me(Me.tablePatientMast.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.RegDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegDate' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.RegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirthDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.BirthDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthDate' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.BirthDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Age() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.AgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Relation() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.RelationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relation' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.RelationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.FamilyidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyid' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.FamilyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyname() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.FamilynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyname' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.FamilynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.BloodGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodGroup' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.BloodGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allergy() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.AllergyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allergy' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.AllergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.RefByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefBy' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.RefByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityTownVillage() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.CityTownVillageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityTownVillage' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.CityTownVillageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.ContactNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNo' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.ContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Area() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.AreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Area' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.AreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pin() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.PinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pin' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.PinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientMast.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'PatientMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientMast.EmailColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
