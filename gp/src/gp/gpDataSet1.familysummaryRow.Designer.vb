Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class reportheaderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bottomm() As Double
            Get
                Try 
                    Return CType(Me(Me.tablereportheader.bottommColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bottomm' in table 'reportheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportheader.bottommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property leftm() As Double
            Get
                Try 
                    Return CType(Me(Me.tablereportheader.leftmColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'leftm' in table 'reportheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportheader.leftmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rightm() As Double
            Get
                Try 
                    Return CType(Me(Me.tablereportheader.rightmColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rightm' in table 'reportheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportheader.rightmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tablereportheader.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'reportheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportheader.stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablereportheader.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tablereportheader.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader1Null() As Boolean
            Return Me.IsNull(Me.tablereportheader.header1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader1Null()
            Me(Me.tablereportheader.header1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader2Null() As Boolean
            Return Me.IsNull(Me.tablereportheader.header2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader2Null()
            Me(Me.tablereportheader.header2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader3Null() As Boolean
            Return Me.IsNull(Me.tablereportheader.header3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader3Null()
            Me(Me.tablereportheader.header3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstopmNull() As Boolean
            Return Me.IsNull(Me.tablereportheader.topmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettopmNull()
            Me(Me.tablereportheader.topmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbottommNull() As Boolean
            Return Me.IsNull(Me.tablereportheader.bottommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbottommNull()
            Me(Me.tablereportheader.bottommColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsleftmNull() As Boolean
            Return Me.IsNull(Me.tablereportheader.leftmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetleftmNull()
            Me(Me.tablereportheader.leftmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrightmNull() As Boolean
            Return Me.IsNull(Me.tablereportheader.rightmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrightmNull()
            Me(Me.tablereportheader.rightmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstateNull() As Boolean
            Return Me.IsNull(Me.tablereportheader.stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstateNull()
            Me(Me.tablereportheader.stateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class familyreceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tablefamilyreceipt As familyreceiptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefamilyreceipt = CType(Me.Table,familyreceiptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefamilyreceipt.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'familyreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilyreceipt.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefamilyreceipt.unpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unpaid' in table 'familyreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilyreceipt.unpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefamilyreceipt.paidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paid' in table 'familyreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilyreceipt.paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyid() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamilyreceipt.FamilyidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyid' in table 'familyreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilyreceipt.FamilyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyname() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamilyreceipt.FamilynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyname' in table 'familyreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilyreceipt.FamilynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamilyreceipt.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'familyreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilyreceipt.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tablefamilyreceipt.TotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAmountNull()
            Me(Me.tablefamilyreceipt.TotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunpaidNull() As Boolean
            Return Me.IsNull(Me.tablefamilyreceipt.unpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunpaidNull()
            Me(Me.tablefamilyreceipt.unpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaidNull() As Boolean
            Return Me.IsNull(Me.tablefamilyreceipt.paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaidNull()
            Me(Me.tablefamilyreceipt.paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyidNull() As Boolean
            Return Me.IsNull(Me.tablefamilyreceipt.FamilyidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyidNull()
            Me(Me.tablefamilyreceipt.FamilyidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilynameNull() As Boolean
            Return Me.IsNull(Me.tablefamilyreceipt.FamilynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilynameNull()
            Me(Me.tablefamilyreceipt.FamilynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tablefamilyreceipt.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tablefamilyreceipt.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class familysummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tablefamilysummary As familysummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefamilysummary = CType(Me.Table,familysummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefamilysummary.paidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paid' in table 'familysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilysummary.paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefamilysummary.unpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unpaid' in table 'familysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilysummary.unpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyid() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamilysummary.FamilyidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyid' in table 'familysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilysummary.FamilyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyname() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamilysummary.FamilynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyname' in table 'familysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilysummary.FamilynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamilysummary.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'familysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilysummary.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefamilysummary.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'familysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilysummary.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property receiptno() As Long
            Get
                Return CType(Me(Me.tablefamilysummary.receiptnoColumn),Long)
            End Get
            Set
                Me(Me.tablefamilysummary.receiptnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visitid() As Long
            Get
                Return CType(Me(Me.tablefamilysummary.visitidColumn),Long)
            End Get
            Set
                Me(Me.tablefamilysummary.visitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamilysummary.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'familysummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamilysummary.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tablefamilysummary.IDColumn),Long)
            End Get
            Set
                Me(Me.tablefamilysummary.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaidNull() As Boolean
            Return Me.IsNull(Me.tablefamilysummary.paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaidNull()
            Me(Me.tablefamilysummary.paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunpaidNull() As Boolean
            Return Me.IsNull(Me.tablefamilysummary.unpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunpaidNull()
            Me(Me.tablefamilysummary.unpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyidNull() As Boolean
            Return Me.IsNull(Me.tablefamilysummary.FamilyidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyidNull()
            Me(Me.tablefamilysummary.FamilyidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilynameNull() As Boolean
            Return Me.IsNull(Me.tablefamilysummary.FamilynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilynameNull()
            Me(Me.tablefamilysummary.FamilynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tablefamilysummary.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tablefamilysummary.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tablefamilysummary.TotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAmountNull()
            Me(Me.tablefamilysummary.TotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tablefamilysummary.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tablefamilysummary.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class patientsummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tablepatientsummary As patientsummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepatientsummary = CType(Me.Table,patientsummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepatientsummary.paidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paid' in table 'patientsummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepatientsummary.paidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepatientsummary.unpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unpaid' in table 'patientsummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepatientsummary.unpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyid() As String
            Get
                Try 
                    Return CType(Me(Me.tablepatientsummary.FamilyidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyid' in table 'patientsummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepatientsummary.FamilyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Familyname() As String
            Get
                Try 
                    Return CType(Me(Me.tablepatientsummary.FamilynameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familyname' in table 'patientsummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepatientsummary.FamilynameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepatientsummary.VisitDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'patientsummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepatientsummary.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepatientsummary.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'patientsummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepatientsummary.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property receiptno() As Long
            Get
                Return CType(Me(Me.tablepatientsummary.receiptnoColumn),Long)
            End Get
            Set
                Me(Me.tablepatientsummary.receiptnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visitid() As Long
            Get
                Return CType(Me(Me.tablepatientsummary.visitidColumn),Long)
            End Get
            Set
                Me(Me.tablepatientsummary.visitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepatientsummary.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'patientsummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepatientsummary.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patientid() As Long
            Get
                Return CType(Me(Me.tablepatientsummary.PatientidColumn),Long)
            End Get
            Set
                Me(Me.tablepatientsummary.PatientidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaidNull() As Boolean
            Return Me.IsNull(Me.tablepatientsummary.paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaidNull()
            Me(Me.tablepatientsummary.paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunpaidNull() As Boolean
            Return Me.IsNull(Me.tablepatientsummary.unpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunpaidNull()
            Me(Me.tablepatientsummary.unpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyidNull() As Boolean
            Return Me.IsNull(Me.tablepatientsummary.FamilyidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyidNull()
            Me(Me.tablepatientsummary.FamilyidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilynameNull() As Boolean
            Return Me.IsNull(Me.tablepatientsummary.FamilynameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilynameNull()
            Me(Me.tablepatientsummary.FamilynameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tablepatientsummary.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tablepatientsummary.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAmountNull() As Boolean
            Return Me.IsNull(Me.tablepatientsummary.TotalAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAmountNull()
            Me(Me.tablepatientsummary.TotalAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tablepatientsummary.PatientNameColumn)
        End Function
        
    End Class
    
End Class
End Namespace
