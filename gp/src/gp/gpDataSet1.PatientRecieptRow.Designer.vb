Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PatientRecieptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientReciept.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'PatientReciept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientReciept.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientReciept.paidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paid' in table 'PatientReciept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientReciept.paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePatientReciept.unpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unpaid' in table 'PatientReciept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientReciept.unpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyid() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientReciept.FamilyidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyid' in table 'PatientReciept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientReciept.FamilyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyname() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientReciept.FamilynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyname' in table 'PatientReciept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientReciept.FamilynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientReciept.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'PatientReciept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientReciept.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatientReciept.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'PatientReciept' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatientReciept.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property receiptno() As Long
            Get
                Return CType(Me(Me.tablePatientReciept.receiptnoColumn),Long)
            End Get
            Set
                Me(Me.tablePatientReciept.receiptnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tablePatientReciept.TotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAmountNull()
            Me(Me.tablePatientReciept.TotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaidNull() As Boolean
            Return Me.IsNull(Me.tablePatientReciept.paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaidNull()
            Me(Me.tablePatientReciept.paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunpaidNull() As Boolean
            Return Me.IsNull(Me.tablePatientReciept.unpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunpaidNull()
            Me(Me.tablePatientReciept.unpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyidNull() As Boolean
            Return Me.IsNull(Me.tablePatientReciept.FamilyidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyidNull()
            Me(Me.tablePatientReciept.FamilyidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilynameNull() As Boolean
            Return Me.IsNull(Me.tablePatientReciept.FamilynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilynameNull()
            Me(Me.tablePatientReciept.FamilynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tablePatientReciept.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tablePatientReciept.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tablePatientReciept.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tablePatientReciept.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class View_ThreecRow
        Inherits Global.System.Data.DataRow
        
        Private tableView_Threec As View_ThreecDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_Threec = CType(Me.Table,View_ThreecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Threec.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'View_Threec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Threec.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Threec.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'View_Threec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Threec.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property receiptno() As Long
            Get
                Return CType(Me(Me.tableView_Threec.receiptnoColumn),Long)
            End Get
            Set
                Me(Me.tableView_Threec.receiptnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Receipt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableView_Threec.ReceiptColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Receipt' in table 'View_Threec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Threec.ReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefferedTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_Threec.RefferedToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefferedTo' in table 'View_Threec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_Threec.RefferedToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableView_Threec.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tableView_Threec.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tableView_Threec.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tableView_Threec.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiptNull() As Boolean
            Return Me.IsNull(Me.tableView_Threec.ReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiptNull()
            Me(Me.tableView_Threec.ReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefferedToNull() As Boolean
            Return Me.IsNull(Me.tableView_Threec.RefferedToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefferedToNull()
            Me(Me.tableView_Threec.RefferedToColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MedicineDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedicineDetail As MedicineDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedicineDetail = CType(Me.Table,MedicineDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedicineDetail.QtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'MedicineDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineDetail.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineDetail.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'MedicineDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineDetail.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicineName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineDetail.MedicineNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicineName' in table 'MedicineDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineDetail.MedicineNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedicineDetail.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'MedicineDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedicineDetail.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tableMedicineDetail.QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyNull()
            Me(Me.tableMedicineDetail.QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableMedicineDetail.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tableMedicineDetail.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicineNameNull() As Boolean
            Return Me.IsNull(Me.tableMedicineDetail.MedicineNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicineNameNull()
            Me(Me.tableMedicineDetail.MedicineNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableMedicineDetail.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableMedicineDetail.TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RegisterviewRow
        Inherits Global.System.Data.DataRow
        
        Private tableRegisterview As RegisterviewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRegisterview = CType(Me.Table,RegisterviewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property receiptno() As Long
            Get
                Return CType(Me(Me.tableRegisterview.receiptnoColumn),Long)
            End Get
            Set
                Me(Me.tableRegisterview.receiptnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegisterview.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'Registerview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegisterview.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegisterview.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'Registerview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegisterview.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefferedTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegisterview.RefferedToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefferedTo' in table 'Registerview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegisterview.RefferedToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Receipt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegisterview.ReceiptColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Receipt' in table 'Registerview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegisterview.ReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableRegisterview.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tableRegisterview.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tableRegisterview.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tableRegisterview.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefferedToNull() As Boolean
            Return Me.IsNull(Me.tableRegisterview.RefferedToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefferedToNull()
            Me(Me.tableRegisterview.RefferedToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiptNull() As Boolean
            Return Me.IsNull(Me.tableRegisterview.ReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiptNull()
            Me(Me.tableRegisterview.ReceiptColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class View_PaidUnpaidRow
        Inherits Global.System.Data.DataRow
        
        Private tableView_PaidUnpaid As View_PaidUnpaidDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableView_PaidUnpaid = CType(Me.Table,View_PaidUnpaidDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_PaidUnpaid.pidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pid' in table 'View_PaidUnpaid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_PaidUnpaid.pidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_PaidUnpaid.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'View_PaidUnpaid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_PaidUnpaid.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyname() As String
            Get
                Try 
                    Return CType(Me(Me.tableView_PaidUnpaid.FamilynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyname' in table 'View_PaidUnpaid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_PaidUnpaid.FamilynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Unpaid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_PaidUnpaid._UnpaidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unpaid' in table 'View_PaidUnpaid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_PaidUnpaid._UnpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableView_PaidUnpaid.PaidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'View_PaidUnpaid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableView_PaidUnpaid.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspidNull() As Boolean
            Return Me.IsNull(Me.tableView_PaidUnpaid.pidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpidNull()
            Me(Me.tableView_PaidUnpaid.pidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tableView_PaidUnpaid.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tableView_PaidUnpaid.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilynameNull() As Boolean
            Return Me.IsNull(Me.tableView_PaidUnpaid.FamilynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilynameNull()
            Me(Me.tableView_PaidUnpaid.FamilynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_UnpaidNull() As Boolean
            Return Me.IsNull(Me.tableView_PaidUnpaid._UnpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_UnpaidNull()
            Me(Me.tableView_PaidUnpaid._UnpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaidNull() As Boolean
            Return Me.IsNull(Me.tableView_PaidUnpaid.PaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaidNull()
            Me(Me.tableView_PaidUnpaid.PaidColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class currentstockRow
        Inherits Global.System.Data.DataRow
        
        Private tablecurrentstock As currentstockDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecurrentstock = CType(Me.Table,currentstockDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property medicinename() As String
            Get
                Try 
                    Return CType(Me(Me.tablecurrentstock.medicinenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicinename' in table 'currentstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecurrentstock.medicinenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecurrentstock.Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total1' in table 'currentstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecurrentstock.Total1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
