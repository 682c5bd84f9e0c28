Namespace gp
Partial Public Class gpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DoctMastRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tableDoctMast.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDesignationNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.DesignationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDesignationNull()
            Me(Me.tableDoctMast.DesignationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSpecializationNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.SpecializationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSpecializationNull()
            Me(Me.tableDoctMast.SpecializationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddressNull()
            Me(Me.tableDoctMast.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCityTownVillageNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.CityTownVillageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCityTownVillageNull()
            Me(Me.tableDoctMast.CityTownVillageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStateNull()
            Me(Me.tableDoctMast.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactNoNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.ContactNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactNoNull()
            Me(Me.tableDoctMast.ContactNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFaxNull()
            Me(Me.tableDoctMast.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPinNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.PinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPinNull()
            Me(Me.tableDoctMast.PinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCountryNull()
            Me(Me.tableDoctMast.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmailNull()
            Me(Me.tableDoctMast.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.WebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetWebsiteNull()
            Me(Me.tableDoctMast.WebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsActionTimeNull() As Boolean
            Return Me.IsNull(Me.tableDoctMast.ActionTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetActionTimeNull()
            Me(Me.tableDoctMast.ActionTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DosageMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableDosageMast As DosageMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDosageMast = CType(Me.Table,DosageMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableDosageMast.idColumn),Long)
            End Get
            Set
                Me(Me.tableDosageMast.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MedicineType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDosageMast.MedicineTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicineType' in table 'DosageMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDosageMast.MedicineTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dosage() As String
            Get
                Try 
                    Return CType(Me(Me.tableDosageMast.DosageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dosage' in table 'DosageMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDosageMast.DosageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DosageRemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableDosageMast.DosageRemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DosageRemarks' in table 'DosageMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDosageMast.DosageRemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ActionTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDosageMast.ActionTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActionTime' in table 'DosageMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDosageMast.ActionTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMedicineTypeNull() As Boolean
            Return Me.IsNull(Me.tableDosageMast.MedicineTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMedicineTypeNull()
            Me(Me.tableDosageMast.MedicineTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDosageNull() As Boolean
            Return Me.IsNull(Me.tableDosageMast.DosageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDosageNull()
            Me(Me.tableDosageMast.DosageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDosageRemarksNull() As Boolean
            Return Me.IsNull(Me.tableDosageMast.DosageRemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDosageRemarksNull()
            Me(Me.tableDosageMast.DosageRemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsActionTimeNull() As Boolean
            Return Me.IsNull(Me.tableDosageMast.ActionTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetActionTimeNull()
            Me(Me.tableDosageMast.ActionTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DrugMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableDrugMast As DrugMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDrugMast = CType(Me.Table,DrugMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableDrugMast.idColumn),Long)
            End Get
            Set
                Me(Me.tableDrugMast.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableDrugMast.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'DrugMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDrugMast.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableDrugMast.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'DrugMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDrugMast.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ActionTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDrugMast.ActionTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActionTime' in table 'DrugMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDrugMast.ActionTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableDrugMast.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tableDrugMast.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableDrugMast.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDescriptionNull()
            Me(Me.tableDrugMast.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsActionTimeNull() As Boolean
            Return Me.IsNull(Me.tableDrugMast.ActionTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetActionTimeNull()
            Me(Me.tableDrugMast.ActionTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class FamilyMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableFamilyMast As FamilyMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFamilyMast = CType(Me.Table,FamilyMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableFamilyMast.idColumn),Long)
            End Get
            Set
                Me(Me.tableFamilyMast.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilyMast.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'FamilyMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyMast.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ActionTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilyMast.ActionTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActionTime' in table 'FamilyMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyMast.ActionTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableFamilyMast.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tableFamilyMast.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsActionTimeNull() As Boolean
            Return Me.IsNull(Me.tableFamilyMast.ActionTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetActionTimeNull()
            Me(Me.tableFamilyMast.ActionTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class MedicineMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedicineMast As MedicineMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedicineMast = CType(Me.Table,MedicineMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableMedicineMast.IDColumn),Long)
            End Get
            Set
                Me(Me.tableMedicineMast.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Drug() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.DrugColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drug' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.DrugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Instractiondrug() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.InstractiondrugColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instractiondrug' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.InstractiondrugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InternalExternal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.InternalExternalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InternalExternal' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.InternalExternalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MedicineType() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.MedicineTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicineType' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.MedicineTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dosage() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.DosageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dosage' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.DosageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DosageRemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.DosageRemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DosageRemarks' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.DosageRemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Duration() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.DurationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.CompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyName' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OpeningQT() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.OpeningQTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningQT' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.OpeningQTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ActionTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineMast.ActionTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActionTime' in table 'MedicineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineMast.ActionTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tableMedicineMast.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDrugNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.DrugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDrugNull()
            Me(Me.tableMedicineMast.DrugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInstractiondrugNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.InstractiondrugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInstractiondrugNull()
            Me(Me.tableMedicineMast.InstractiondrugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInternalExternalNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.InternalExternalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInternalExternalNull()
            Me(Me.tableMedicineMast.InternalExternalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMedicineTypeNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.MedicineTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMedicineTypeNull()
            Me(Me.tableMedicineMast.MedicineTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDosageNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.DosageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDosageNull()
            Me(Me.tableMedicineMast.DosageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDosageRemarksNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.DosageRemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDosageRemarksNull()
            Me(Me.tableMedicineMast.DosageRemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDurationNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.DurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDurationNull()
            Me(Me.tableMedicineMast.DurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCompanyNameNull()
            Me(Me.tableMedicineMast.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOpeningQTNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.OpeningQTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOpeningQTNull()
            Me(Me.tableMedicineMast.OpeningQTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsActionTimeNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.ActionTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetActionTimeNull()
            Me(Me.tableMedicineMast.ActionTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class MedicineQtyMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedicineQtyMast As MedicineQtyMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedicineQtyMast = CType(Me.Table,MedicineQtyMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableMedicineQtyMast.idColumn),Long)
            End Get
            Set
                Me(Me.tableMedicineQtyMast.idColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
