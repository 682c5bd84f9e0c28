Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VaccineDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableVaccineDetails.idColumn),Long)
            End Get
            Set
                Me(Me.tableVaccineDetails.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patientid() As Long
            Get
                Return CType(Me(Me.tableVaccineDetails.PatientidColumn),Long)
            End Get
            Set
                Me(Me.tableVaccineDetails.PatientidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visitid() As Long
            Get
                Return CType(Me(Me.tableVaccineDetails.visitidColumn),Long)
            End Get
            Set
                Me(Me.tableVaccineDetails.visitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Age() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaccineDetails.AgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'VaccineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineDetails.AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vaccine() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaccineDetails.VaccineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vaccine' in table 'VaccineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineDetails.VaccineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DueOn() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaccineDetails.DueOnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DueOn' in table 'VaccineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineDetails.DueOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GivenOn() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaccineDetails.GivenOnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GivenOn' in table 'VaccineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineDetails.GivenOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaccineDetails.WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'VaccineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineDetails.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property status() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaccineDetails.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'VaccineDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineDetails.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tableVaccineDetails.AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeNull()
            Me(Me.tableVaccineDetails.AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVaccineNull() As Boolean
            Return Me.IsNull(Me.tableVaccineDetails.VaccineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVaccineNull()
            Me(Me.tableVaccineDetails.VaccineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDueOnNull() As Boolean
            Return Me.IsNull(Me.tableVaccineDetails.DueOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDueOnNull()
            Me(Me.tableVaccineDetails.DueOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGivenOnNull() As Boolean
            Return Me.IsNull(Me.tableVaccineDetails.GivenOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGivenOnNull()
            Me(Me.tableVaccineDetails.GivenOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableVaccineDetails.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableVaccineDetails.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatusNull() As Boolean
            Return Me.IsNull(Me.tableVaccineDetails.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatusNull()
            Me(Me.tableVaccineDetails.statusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VaccineMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableVaccineMast As VaccineMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaccineMast = CType(Me.Table,VaccineMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableVaccineMast.idColumn),Long)
            End Get
            Set
                Me(Me.tableVaccineMast.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaccineMast.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'VaccineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineMast.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SchedayfromBrithday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaccineMast.SchedayfromBrithdayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SchedayfromBrithday' in table 'VaccineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineMast.SchedayfromBrithdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaccineMast.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'VaccineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineMast.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActionTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaccineMast.ActionTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActionTime' in table 'VaccineMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaccineMast.ActionTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableVaccineMast.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableVaccineMast.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchedayfromBrithdayNull() As Boolean
            Return Me.IsNull(Me.tableVaccineMast.SchedayfromBrithdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchedayfromBrithdayNull()
            Me(Me.tableVaccineMast.SchedayfromBrithdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tableVaccineMast.RemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksNull()
            Me(Me.tableVaccineMast.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActionTimeNull() As Boolean
            Return Me.IsNull(Me.tableVaccineMast.ActionTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActionTimeNull()
            Me(Me.tableVaccineMast.ActionTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VisitDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableVisitDetails As VisitDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVisitDetails = CType(Me.Table,VisitDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableVisitDetails.idColumn),Long)
            End Get
            Set
                Me(Me.tableVisitDetails.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Visit() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.VisitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visit' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.VisitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patientid() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.PatientidColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patientid' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.PatientidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Visitcomplaints() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.VisitcomplaintsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visitcomplaints' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.VisitcomplaintsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitPastMedicalHistory() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.VisitPastMedicalHistoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitPastMedicalHistory' in table 'VisitDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.VisitPastMedicalHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitInvistigation() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.VisitInvistigationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitInvistigation' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.VisitInvistigationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitFindings() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.VisitFindingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitFindings' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.VisitFindingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitFianlDiagnosis() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.VisitFianlDiagnosisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitFianlDiagnosis' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.VisitFianlDiagnosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitRemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.VisitRemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitRemarks' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.VisitRemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Followupdt() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.FollowupdtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Followupdt' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.FollowupdtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefferedTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.RefferedToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefferedTo' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.RefferedToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Receipt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.ReceiptColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Receipt' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.ReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BMI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.BMIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BMI' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.BMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.HeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pressure() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.PressureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pressure' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.PressureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plus() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.PlusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.PlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temp() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.TempColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.TempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resp() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.RespColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resp' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.RespColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weist() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.WeistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weist' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.WeistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hip() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.HipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hip' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.HipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visittime() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.visittimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visittime' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.visittimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visitat() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.visitatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visitat' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.visitatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proceduredetail() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.proceduredetailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proceduredetail' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.proceduredetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property proceduretype() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.proceduretypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proceduretype' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.proceduretypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.spo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spo2' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.spo2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
