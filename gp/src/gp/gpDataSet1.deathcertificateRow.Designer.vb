Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewtotalcollectionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PatientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewtotalcollection.PatientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientName' in table 'viewtotalcollection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewtotalcollection.PatientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patientid() As Long
            Get
                Return CType(Me(Me.tableviewtotalcollection.patientidColumn),Long)
            End Get
            Set
                Me(Me.tableviewtotalcollection.patientidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visitid() As Long
            Get
                Return CType(Me(Me.tableviewtotalcollection.visitidColumn),Long)
            End Get
            Set
                Me(Me.tableviewtotalcollection.visitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoutstanding_paidNull() As Boolean
            Return Me.IsNull(Me.tableviewtotalcollection.outstanding_paidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoutstanding_paidNull()
            Me(Me.tableviewtotalcollection.outstanding_paidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiptpaidNull() As Boolean
            Return Me.IsNull(Me.tableviewtotalcollection.ReceiptpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiptpaidNull()
            Me(Me.tableviewtotalcollection.ReceiptpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisitDateNull() As Boolean
            Return Me.IsNull(Me.tableviewtotalcollection.VisitDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisitDateNull()
            Me(Me.tableviewtotalcollection.VisitDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tableviewtotalcollection.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tableviewtotalcollection.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tempstickerRow
        Inherits Global.System.Data.DataRow
        
        Private tabletempsticker As tempstickerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletempsticker = CType(Me.Table,tempstickerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tabletempsticker.idColumn),Integer)
            End Get
            Set
                Me(Me.tabletempsticker.idColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class deathcertificateRow
        Inherits Global.System.Data.DataRow
        
        Private tabledeathcertificate As deathcertificateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledeathcertificate = CType(Me.Table,deathcertificateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tabledeathcertificate.idColumn),Integer)
            End Get
            Set
                Me(Me.tabledeathcertificate.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pid() As Integer
            Get
                Return CType(Me(Me.tabledeathcertificate.pidColumn),Integer)
            End Get
            Set
                Me(Me.tabledeathcertificate.pidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.pnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pname' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.pnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property relation() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.relationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.relationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property psname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.psnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'psname' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.psnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resident() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.residentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resident' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.residentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datefrom() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.datefromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datefrom' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.datefromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateto() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.datetoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateto' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.datetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deathdate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.deathdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deathdate' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.deathdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deathtime() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.deathtimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deathtime' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.deathtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sex() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.sexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sex' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.sexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'age' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property manner() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.mannerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manner' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.mannerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property causeofdeath() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.causeofdeathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'causeofdeath' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.causeofdeathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doctor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.doctorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctor' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.doctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pregnancy() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.pregnancyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pregnancy' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.pregnancyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property delivery() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.deliveryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delivery' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.deliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doctorreg() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeathcertificate.doctorregColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctorreg' in table 'deathcertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeathcertificate.doctorregColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspnameNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.pnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpnameNull()
            Me(Me.tabledeathcertificate.pnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrelationNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.relationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrelationNull()
            Me(Me.tabledeathcertificate.relationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspsnameNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.psnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpsnameNull()
            Me(Me.tabledeathcertificate.psnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresidentNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.residentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresidentNull()
            Me(Me.tabledeathcertificate.residentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatefromNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.datefromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatefromNull()
            Me(Me.tabledeathcertificate.datefromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatetoNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.datetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatetoNull()
            Me(Me.tabledeathcertificate.datetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeathdateNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.deathdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeathdateNull()
            Me(Me.tabledeathcertificate.deathdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeathtimeNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.deathtimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeathtimeNull()
            Me(Me.tabledeathcertificate.deathtimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.sexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexNull()
            Me(Me.tabledeathcertificate.sexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsageNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetageNull()
            Me(Me.tabledeathcertificate.ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmannerNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.mannerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmannerNull()
            Me(Me.tabledeathcertificate.mannerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscauseofdeathNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.causeofdeathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcauseofdeathNull()
            Me(Me.tabledeathcertificate.causeofdeathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoctorNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.doctorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoctorNull()
            Me(Me.tabledeathcertificate.doctorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspregnancyNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.pregnancyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpregnancyNull()
            Me(Me.tabledeathcertificate.pregnancyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeliveryNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.deliveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeliveryNull()
            Me(Me.tabledeathcertificate.deliveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoctorregNull() As Boolean
            Return Me.IsNull(Me.tabledeathcertificate.doctorregColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoctorregNull()
            Me(Me.tabledeathcertificate.doctorregColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class certificate2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecertificate2 As certificate2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecertificate2 = CType(Me.Table,certificate2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablecertificate2.idColumn),Integer)
            End Get
            Set
                Me(Me.tablecertificate2.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.pidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pid' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.pidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.pnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pname' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.pnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property age() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.ageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'age' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _cdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.cdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cdate' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.cdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property time() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mark() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.markColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mark' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.markColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ht() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.htColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ht' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.htColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wt() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.wtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wt' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.wtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bmi() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.bmiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bmi' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.bmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pulse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.pulseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pulse' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.pulseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bp() As String
            Get
                Try 
                    Return CType(Me(Me.tablecertificate2.bpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bp' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.bpColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
