Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_SearchvisitRow
        Inherits Global.System.Data.DataRow
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiptNull()
            Me(Me.tableview_Searchvisit.ReceiptColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.WeightColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableview_Searchvisit.WeightColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBMINull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.BMIColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBMINull()
            Me(Me.tableview_Searchvisit.BMIColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlusNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.PlusColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlusNull()
            Me(Me.tableview_Searchvisit.PlusColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.TempColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNull()
            Me(Me.tableview_Searchvisit.TempColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressureNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.PressureColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressureNull()
            Me(Me.tableview_Searchvisit.PressureColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRespNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.RespColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRespNull()
            Me(Me.tableview_Searchvisit.RespColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeistNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.WeistColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeistNull()
            Me(Me.tableview_Searchvisit.WeistColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHipNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.HipColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHipNull()
            Me(Me.tableview_Searchvisit.HipColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthDateNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.BirthDateColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthDateNull()
            Me(Me.tableview_Searchvisit.BirthDateColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.GenderColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableview_Searchvisit.GenderColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.AgeColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeNull()
            Me(Me.tableview_Searchvisit.AgeColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelationNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.RelationColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelationNull()
            Me(Me.tableview_Searchvisit.RelationColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilynameNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.FamilynameColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilynameNull()
            Me(Me.tableview_Searchvisit.FamilynameColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllergyNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.AllergyColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllergyNull()
            Me(Me.tableview_Searchvisit.AllergyColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefByNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.RefByColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefByNull()
            Me(Me.tableview_Searchvisit.RefByColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodGroupNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.BloodGroupColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodGroupNull()
            Me(Me.tableview_Searchvisit.BloodGroupColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.AddressColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableview_Searchvisit.AddressColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityTownVillageNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.CityTownVillageColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityTownVillageNull()
            Me(Me.tableview_Searchvisit.CityTownVillageColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.StateColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableview_Searchvisit.StateColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNoNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.ContactNoColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNoNull()
            Me(Me.tableview_Searchvisit.ContactNoColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAreaNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.AreaColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAreaNull()
            Me(Me.tableview_Searchvisit.AreaColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPinNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.PinColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPinNull()
            Me(Me.tableview_Searchvisit.PinColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.CountryColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableview_Searchvisit.CountryColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableview_Searchvisit.EmailColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableview_Searchvisit.EmailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tempmedicationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletempmedication As tempmedicationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletempmedication = CType(Me.Table,tempmedicationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tabletempmedication.idColumn),Integer)
            End Get
            Set
                Me(Me.tabletempmedication.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dosageremarks() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.dosageremarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dosageremarks' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.dosageremarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.mnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mname' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.mnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dosage() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.dosageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dosage' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.dosageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property days() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.daysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'days' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.daysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.totalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ie() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.ieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ie' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.ieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property language() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.languageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'language' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.languageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notes' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property price() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.priceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'price' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drug() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.drugColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drug' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.drugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purchaseprice() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.purchasepriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purchaseprice' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.purchasepriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property difference() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletempmedication.differenceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'difference' in table 'tempmedication' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempmedication.differenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdosageremarksNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.dosageremarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdosageremarksNull()
            Me(Me.tabletempmedication.dosageremarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmnameNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.mnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmnameNull()
            Me(Me.tabletempmedication.mnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdosageNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.dosageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdosageNull()
            Me(Me.tabletempmedication.dosageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdaysNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.daysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdaysNull()
            Me(Me.tabletempmedication.daysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tabletempmedication.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsieNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.ieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetieNull()
            Me(Me.tabletempmedication.ieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tabletempmedication.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslanguageNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.languageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlanguageNull()
            Me(Me.tabletempmedication.languageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotesNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotesNull()
            Me(Me.tabletempmedication.notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspriceNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpriceNull()
            Me(Me.tabletempmedication.priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdrugNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.drugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdrugNull()
            Me(Me.tabletempmedication.drugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspurchasepriceNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.purchasepriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpurchasepriceNull()
            Me(Me.tabletempmedication.purchasepriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdifferenceNull() As Boolean
            Return Me.IsNull(Me.tabletempmedication.differenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdifferenceNull()
            Me(Me.tabletempmedication.differenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tempspRow
        Inherits Global.System.Data.DataRow
        
        Private tabletempsp As tempspDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletempsp = CType(Me.Table,tempspDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spnotes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempsp.spnotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spnotes' in table 'tempsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempsp.spnotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletempsp.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'tempsp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempsp.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsspnotesNull() As Boolean
            Return Me.IsNull(Me.tabletempsp.spnotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetspnotesNull()
            Me(Me.tabletempsp.spnotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tabletempsp.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tabletempsp.idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class reportheaderRow
        Inherits Global.System.Data.DataRow
        
        Private tablereportheader As reportheaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablereportheader = CType(Me.Table,reportheaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereportheader.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'reportheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportheader.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header1() As String
            Get
                Try 
                    Return CType(Me(Me.tablereportheader.header1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header1' in table 'reportheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportheader.header1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header2() As String
            Get
                Try 
                    Return CType(Me(Me.tablereportheader.header2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header2' in table 'reportheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportheader.header2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header3() As String
            Get
                Try 
                    Return CType(Me(Me.tablereportheader.header3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header3' in table 'reportheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportheader.header3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property topm() As Double
            Get
                Try 
                    Return CType(Me(Me.tablereportheader.topmColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'topm' in table 'reportheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportheader.topmColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
