Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VisitDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doctor() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.doctorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctor' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.doctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doctorid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.doctoridColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctorid' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.doctoridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rxamount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.rxamountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rxamount' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.rxamountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rxdiscount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.rxdiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rxdiscount' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.rxdiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rxtotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.rxtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rxtotal' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.rxtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property echo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.echoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'echo' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.echoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inter() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisitDetails.interColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inter' in table 'VisitDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisitDetails.interColumn) = value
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFollowupdtNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.FollowupdtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFollowupdtNull()
            Me(Me.tableVisitDetails.FollowupdtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefferedToNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.RefferedToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefferedToNull()
            Me(Me.tableVisitDetails.RefferedToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiptNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.ReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiptNull()
            Me(Me.tableVisitDetails.ReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBMINull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.BMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBMINull()
            Me(Me.tableVisitDetails.BMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeightNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.HeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeightNull()
            Me(Me.tableVisitDetails.HeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableVisitDetails.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressureNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.PressureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressureNull()
            Me(Me.tableVisitDetails.PressureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlusNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.PlusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlusNull()
            Me(Me.tableVisitDetails.PlusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNull()
            Me(Me.tableVisitDetails.TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRespNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.RespColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRespNull()
            Me(Me.tableVisitDetails.RespColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeistNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.WeistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeistNull()
            Me(Me.tableVisitDetails.WeistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHipNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.HipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHipNull()
            Me(Me.tableVisitDetails.HipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvisittimeNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.visittimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvisittimeNull()
            Me(Me.tableVisitDetails.visittimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvisitatNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.visitatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvisitatNull()
            Me(Me.tableVisitDetails.visitatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsproceduredetailNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.proceduredetailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetproceduredetailNull()
            Me(Me.tableVisitDetails.proceduredetailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsproceduretypeNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.proceduretypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetproceduretypeNull()
            Me(Me.tableVisitDetails.proceduretypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspo2Null() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.spo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspo2Null()
            Me(Me.tableVisitDetails.spo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoctorNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.doctorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoctorNull()
            Me(Me.tableVisitDetails.doctorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoctoridNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.doctoridColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoctoridNull()
            Me(Me.tableVisitDetails.doctoridColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrxamountNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.rxamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrxamountNull()
            Me(Me.tableVisitDetails.rxamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrxdiscountNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.rxdiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrxdiscountNull()
            Me(Me.tableVisitDetails.rxdiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrxtotalNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.rxtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrxtotalNull()
            Me(Me.tableVisitDetails.rxtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsechoNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.echoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetechoNull()
            Me(Me.tableVisitDetails.echoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinterNull() As Boolean
            Return Me.IsNull(Me.tableVisitDetails.interColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinterNull()
            Me(Me.tableVisitDetails.interColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitPastMedicalHistory' in table 'VisitTemplates' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitInvistigation' in table 'VisitTemplates' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitFianlDiagnosis' in table 'VisitTemplates' is DBNull.", e)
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class family_viewRow
        Inherits Global.System.Data.DataRow
        
        Private tablefamily_view As family_viewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefamily_view = CType(Me.Table,family_viewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablefamily_view.idColumn),Long)
            End Get
            Set
                Me(Me.tablefamily_view.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_view.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'family_view' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_view.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_view.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'family_view' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_view.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_view.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'family_view' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_view.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_view.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'family_view' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_view.stateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
