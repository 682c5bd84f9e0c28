Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class findingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property groupname() As String
            Get
                Try 
                    Return CType(Me(Me.tablefindings.groupnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'groupname' in table 'findings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefindings.groupnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subgroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablefindings.subgroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subgroup' in table 'findings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefindings.subgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detail() As String
            Get
                Try 
                    Return CType(Me(Me.tablefindings.detailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detail' in table 'findings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefindings.detailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgroupnameNull() As Boolean
            Return Me.IsNull(Me.tablefindings.groupnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgroupnameNull()
            Me(Me.tablefindings.groupnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubgroupNull() As Boolean
            Return Me.IsNull(Me.tablefindings.subgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubgroupNull()
            Me(Me.tablefindings.subgroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetailNull() As Boolean
            Return Me.IsNull(Me.tablefindings.detailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetailNull()
            Me(Me.tablefindings.detailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class historyRow
        Inherits Global.System.Data.DataRow
        
        Private tablehistory As historyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehistory = CType(Me.Table,historyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablehistory.idColumn),Integer)
            End Get
            Set
                Me(Me.tablehistory.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property groupname() As String
            Get
                Try 
                    Return CType(Me(Me.tablehistory.groupnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'groupname' in table 'history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehistory.groupnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subgroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablehistory.subgroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'subgroup' in table 'history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehistory.subgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detail() As String
            Get
                Try 
                    Return CType(Me(Me.tablehistory.detailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detail' in table 'history' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehistory.detailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgroupnameNull() As Boolean
            Return Me.IsNull(Me.tablehistory.groupnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgroupnameNull()
            Me(Me.tablehistory.groupnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubgroupNull() As Boolean
            Return Me.IsNull(Me.tablehistory.subgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubgroupNull()
            Me(Me.tablehistory.subgroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetailNull() As Boolean
            Return Me.IsNull(Me.tablehistory.detailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetailNull()
            Me(Me.tablehistory.detailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class investigationRow
        Inherits Global.System.Data.DataRow
        
        Private tableinvestigation As investigationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinvestigation = CType(Me.Table,investigationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableinvestigation.idColumn),Integer)
            End Get
            Set
                Me(Me.tableinvestigation.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property groupname() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestigation.groupnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'groupname' in table 'investigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestigation.groupnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property testname() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestigation.testnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'testname' in table 'investigation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestigation.testnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgroupnameNull() As Boolean
            Return Me.IsNull(Me.tableinvestigation.groupnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgroupnameNull()
            Me(Me.tableinvestigation.groupnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstestnameNull() As Boolean
            Return Me.IsNull(Me.tableinvestigation.testnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettestnameNull()
            Me(Me.tableinvestigation.testnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MedicineMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedicineMast As MedicineMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedicineMast = CType(Me.Table,MedicineMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableMedicineMast.IDColumn),Long)
            End Get
            Set
                Me(Me.tableMedicineMast.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableMedicineMast.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.DrugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugNull()
            Me(Me.tableMedicineMast.DrugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstractiondrugNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.InstractiondrugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstractiondrugNull()
            Me(Me.tableMedicineMast.InstractiondrugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInternalExternalNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.InternalExternalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInternalExternalNull()
            Me(Me.tableMedicineMast.InternalExternalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicineTypeNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.MedicineTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicineTypeNull()
            Me(Me.tableMedicineMast.MedicineTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDosageNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.DosageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDosageNull()
            Me(Me.tableMedicineMast.DosageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDosageRemarksNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.DosageRemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDosageRemarksNull()
            Me(Me.tableMedicineMast.DosageRemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurationNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.DurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurationNull()
            Me(Me.tableMedicineMast.DurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tableMedicineMast.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpeningQTNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.OpeningQTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpeningQTNull()
            Me(Me.tableMedicineMast.OpeningQTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActionTimeNull() As Boolean
            Return Me.IsNull(Me.tableMedicineMast.ActionTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActionTimeNull()
            Me(Me.tableMedicineMast.ActionTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MedicineQtyMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedicineQtyMast As MedicineQtyMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedicineQtyMast = CType(Me.Table,MedicineQtyMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableMedicineQtyMast.idColumn),Long)
            End Get
            Set
                Me(Me.tableMedicineQtyMast.idColumn) = value
            End Set
        End Property
        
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
    Partial Public Class PatientDetailsRow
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
        
    End Class
    
End Class
End Namespace
