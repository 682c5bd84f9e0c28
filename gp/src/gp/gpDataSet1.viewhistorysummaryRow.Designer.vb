Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Public Partial Class appointmentprintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpatientnameNull()
            Me(Me.tableappointmentprint.patientnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tableappointmentprint.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tableappointmentprint.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimeNull() As Boolean
            Return Me.IsNull(Me.tableappointmentprint.timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimeNull()
            Me(Me.tableappointmentprint.timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaptforNull() As Boolean
            Return Me.IsNull(Me.tableappointmentprint.aptforColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaptforNull()
            Me(Me.tableappointmentprint.aptforColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoctorNull() As Boolean
            Return Me.IsNull(Me.tableappointmentprint.doctorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoctorNull()
            Me(Me.tableappointmentprint.doctorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Partial Class ViewtodayreceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tableViewtodayreceipt As ViewtodayreceiptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViewtodayreceipt = CType(Me.Table,ViewtodayreceiptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewtodayreceipt.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'Viewtodayreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewtodayreceipt.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property receiptno() As Long
            Get
                Return CType(Me(Me.tableViewtodayreceipt.receiptnoColumn),Long)
            End Get
            Set
                Me(Me.tableViewtodayreceipt.receiptnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patientid() As Long
            Get
                Return CType(Me(Me.tableViewtodayreceipt.PatientidColumn),Long)
            End Get
            Set
                Me(Me.tableViewtodayreceipt.PatientidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableViewtodayreceipt.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'Viewtodayreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewtodayreceipt.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableViewtodayreceipt.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'Viewtodayreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableViewtodayreceipt.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableViewtodayreceipt.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tableViewtodayreceipt.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tableViewtodayreceipt.TotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAmountNull()
            Me(Me.tableViewtodayreceipt.TotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tableViewtodayreceipt.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tableViewtodayreceipt.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Partial Class viewhistorysummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewhistorysummary As viewhistorysummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewhistorysummary = CType(Me.Table,viewhistorysummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableviewhistorysummary.idColumn),Long)
            End Get
            Set
                Me(Me.tableviewhistorysummary.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Visitcomplaints() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.VisitcomplaintsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visitcomplaints' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.VisitcomplaintsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitPastMedicalHistory() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.VisitPastMedicalHistoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitPastMedicalHistory' in table 'viewhistorysummary' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.VisitPastMedicalHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitInvistigation() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.VisitInvistigationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitInvistigation' in table 'viewhistorysummary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.VisitInvistigationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitFindings() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.VisitFindingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitFindings' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.VisitFindingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitFianlDiagnosis() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.VisitFianlDiagnosisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitFianlDiagnosis' in table 'viewhistorysummary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.VisitFianlDiagnosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Medicine() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.MedicineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medicine' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.MedicineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patientid() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.PatientidColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patientid' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.PatientidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property investigation() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.investigationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'investigation' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.investigationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitRemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.VisitRemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitRemarks' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.VisitRemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visittime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.visittimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visittime' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.visittimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rxamount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.rxamountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rxamount' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.rxamountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rxdiscount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.rxdiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rxdiscount' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.rxdiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rxtotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.rxtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rxtotal' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.rxtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property echo() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.echoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'echo' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.echoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inter() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewhistorysummary.interColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inter' in table 'viewhistorysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewhistorysummary.interColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tableviewhistorysummary.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitcomplaintsNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.VisitcomplaintsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitcomplaintsNull()
            Me(Me.tableviewhistorysummary.VisitcomplaintsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitPastMedicalHistoryNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.VisitPastMedicalHistoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitPastMedicalHistoryNull()
            Me(Me.tableviewhistorysummary.VisitPastMedicalHistoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitInvistigationNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.VisitInvistigationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitInvistigationNull()
            Me(Me.tableviewhistorysummary.VisitInvistigationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitFindingsNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.VisitFindingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitFindingsNull()
            Me(Me.tableviewhistorysummary.VisitFindingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitFianlDiagnosisNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.VisitFianlDiagnosisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitFianlDiagnosisNull()
            Me(Me.tableviewhistorysummary.VisitFianlDiagnosisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.TotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAmountNull()
            Me(Me.tableviewhistorysummary.TotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicineNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.MedicineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicineNull()
            Me(Me.tableviewhistorysummary.MedicineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientidNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.PatientidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientidNull()
            Me(Me.tableviewhistorysummary.PatientidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tableviewhistorysummary.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvestigationNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.investigationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvestigationNull()
            Me(Me.tableviewhistorysummary.investigationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitRemarksNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.VisitRemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitRemarksNull()
            Me(Me.tableviewhistorysummary.VisitRemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvisittimeNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.visittimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvisittimeNull()
            Me(Me.tableviewhistorysummary.visittimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrxamountNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.rxamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrxamountNull()
            Me(Me.tableviewhistorysummary.rxamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrxdiscountNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.rxdiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrxdiscountNull()
            Me(Me.tableviewhistorysummary.rxdiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrxtotalNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.rxtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrxtotalNull()
            Me(Me.tableviewhistorysummary.rxtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsechoNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.echoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetechoNull()
            Me(Me.tableviewhistorysummary.echoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinterNull() As Boolean
            Return Me.IsNull(Me.tableviewhistorysummary.interColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinterNull()
            Me(Me.tableviewhistorysummary.interColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Partial Class viewtotalcollectionRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewtotalcollection As viewtotalcollectionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewtotalcollection = CType(Me.Table,viewtotalcollectionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property outstanding_paid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviewtotalcollection.outstanding_paidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outstanding paid' in table 'viewtotalcollection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewtotalcollection.outstanding_paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Receiptpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableviewtotalcollection.ReceiptpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Receiptpaid' in table 'viewtotalcollection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewtotalcollection.ReceiptpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewtotalcollection.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'viewtotalcollection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewtotalcollection.VisitDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
