Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VaccineDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableVaccineDetails As VaccineDetailsDataTable
        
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
    End Class
    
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VisitDetailsRow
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitFianlDiagnosis' in table 'VisitDetails' is DBNull."& _ 
                            "", e)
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
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tableVisitDetails.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.VisitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitNull()
            Me(Me.tableVisitDetails.VisitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientidNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.PatientidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientidNull()
            Me(Me.tableVisitDetails.PatientidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitcomplaintsNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.VisitcomplaintsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitcomplaintsNull()
            Me(Me.tableVisitDetails.VisitcomplaintsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitPastMedicalHistoryNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.VisitPastMedicalHistoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitPastMedicalHistoryNull()
            Me(Me.tableVisitDetails.VisitPastMedicalHistoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitInvistigationNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.VisitInvistigationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitInvistigationNull()
            Me(Me.tableVisitDetails.VisitInvistigationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitFindingsNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.VisitFindingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitFindingsNull()
            Me(Me.tableVisitDetails.VisitFindingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitFianlDiagnosisNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.VisitFianlDiagnosisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitFianlDiagnosisNull()
            Me(Me.tableVisitDetails.VisitFianlDiagnosisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitRemarksNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.VisitRemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitRemarksNull()
            Me(Me.tableVisitDetails.VisitRemarksColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VisitTemplatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableVisitTemplates As VisitTemplatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVisitTemplates = CType(Me.Table,VisitTemplatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableVisitTemplates.IDColumn),Long)
            End Get
            Set
                Me(Me.tableVisitTemplates.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Templates() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitTemplates.TemplatesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Templates' in table 'VisitTemplates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitTemplates.TemplatesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Visitcomplaints() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitTemplates.VisitcomplaintsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visitcomplaints' in table 'VisitTemplates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitTemplates.VisitcomplaintsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitPastMedicalHistory() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitTemplates.VisitPastMedicalHistoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitPastMedicalHistory' in table 'VisitTemplates' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitTemplates.VisitPastMedicalHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitInvistigation() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitTemplates.VisitInvistigationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitInvistigation' in table 'VisitTemplates' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitTemplates.VisitInvistigationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitFindings() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitTemplates.VisitFindingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitFindings' in table 'VisitTemplates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitTemplates.VisitFindingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitFianlDiagnosis() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitTemplates.VisitFianlDiagnosisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitFianlDiagnosis' in table 'VisitTemplates' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitTemplates.VisitFianlDiagnosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitRemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitTemplates.VisitRemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitRemarks' in table 'VisitTemplates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitTemplates.VisitRemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTemplatesNull() As Boolean
            Return Me.IsNull(Me.tableVisitTemplates.TemplatesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTemplatesNull()
            Me(Me.tableVisitTemplates.TemplatesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitcomplaintsNull() As Boolean
            Return Me.IsNull(Me.tableVisitTemplates.VisitcomplaintsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitcomplaintsNull()
            Me(Me.tableVisitTemplates.VisitcomplaintsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitPastMedicalHistoryNull() As Boolean
            Return Me.IsNull(Me.tableVisitTemplates.VisitPastMedicalHistoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitPastMedicalHistoryNull()
            Me(Me.tableVisitTemplates.VisitPastMedicalHistoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitInvistigationNull() As Boolean
            Return Me.IsNull(Me.tableVisitTemplates.VisitInvistigationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitInvistigationNull()
            Me(Me.tableVisitTemplates.VisitInvistigationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitFindingsNull() As Boolean
            Return Me.IsNull(Me.tableVisitTemplates.VisitFindingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitFindingsNull()
            Me(Me.tableVisitTemplates.VisitFindingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitFianlDiagnosisNull() As Boolean
            Return Me.IsNull(Me.tableVisitTemplates.VisitFianlDiagnosisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitFianlDiagnosisNull()
            Me(Me.tableVisitTemplates.VisitFianlDiagnosisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitRemarksNull() As Boolean
            Return Me.IsNull(Me.tableVisitTemplates.VisitRemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitRemarksNull()
            Me(Me.tableVisitTemplates.VisitRemarksColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class certificateRow
        Inherits Global.System.Data.DataRow
        
        Private tablecertificate As certificateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecertificate = CType(Me.Table,certificateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablecertificate.idColumn),Integer)
            End Get
            Set
                Me(Me.tablecertificate.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate.pnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pname' in table 'certificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate.pnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'certificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate.fromdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdate' in table 'certificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate.fromdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate.todateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todate' in table 'certificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate.todateColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
