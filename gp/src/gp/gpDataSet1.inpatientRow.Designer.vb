Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class viewvitalsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvisitdateNull()
            Me(Me.tableviewvitals.visitdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeightNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.HeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeightNull()
            Me(Me.tableviewvitals.HeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableviewvitals.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBMINull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.BMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBMINull()
            Me(Me.tableviewvitals.BMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressureNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.PressureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressureNull()
            Me(Me.tableviewvitals.PressureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.TempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempNull()
            Me(Me.tableviewvitals.TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlusNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.PlusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlusNull()
            Me(Me.tableviewvitals.PlusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRespNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.RespColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRespNull()
            Me(Me.tableviewvitals.RespColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeistNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.WeistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeistNull()
            Me(Me.tableviewvitals.WeistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHipNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.HipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHipNull()
            Me(Me.tableviewvitals.HipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspo2Null() As Boolean
            Return Me.IsNull(Me.tableviewvitals.spo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspo2Null()
            Me(Me.tableviewvitals.spo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatientNameNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.PatientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatientNameNull()
            Me(Me.tableviewvitals.PatientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappetiteNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.appetiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappetiteNull()
            Me(Me.tableviewvitals.appetiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthirstNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.thirstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthirstNull()
            Me(Me.tableviewvitals.thirstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstoolNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.stoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstoolNull()
            Me(Me.tableviewvitals.stoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurineNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.urineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturineNull()
            Me(Me.tableviewvitals.urineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswaistNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.waistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwaistNull()
            Me(Me.tableviewvitals.waistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschestNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.chestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchestNull()
            Me(Me.tableviewvitals.chestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsabdomenNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.abdomenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetabdomenNull()
            Me(Me.tableviewvitals.abdomenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthighNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.thighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthighNull()
            Me(Me.tableviewvitals.thighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmidarmNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.midarmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmidarmNull()
            Me(Me.tableviewvitals.midarmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfbsNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.fbsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfbsNull()
            Me(Me.tableviewvitals.fbsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsppbsNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.ppbsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetppbsNull()
            Me(Me.tableviewvitals.ppbsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstshNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.tshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettshNull()
            Me(Me.tableviewvitals.tshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssleepNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.sleepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsleepNull()
            Me(Me.tableviewvitals.sleepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbowelNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.bowelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbowelNull()
            Me(Me.tableviewvitals.bowelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbladderNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.bladderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbladderNull()
            Me(Me.tableviewvitals.bladderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspallorNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.pallorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpallorNull()
            Me(Me.tableviewvitals.pallorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsicterusNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.icterusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticterusNull()
            Me(Me.tableviewvitals.icterusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskoiloncyhiaNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.koiloncyhiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkoiloncyhiaNull()
            Me(Me.tableviewvitals.koiloncyhiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclubbingNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.clubbingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclubbingNull()
            Me(Me.tableviewvitals.clubbingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsedemaNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.edemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetedemaNull()
            Me(Me.tableviewvitals.edemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslymphadenopathyNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.lymphadenopathyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlymphadenopathyNull()
            Me(Me.tableviewvitals.lymphadenopathyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspferNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.pferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpferNull()
            Me(Me.tableviewvitals.pferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdpferNull() As Boolean
            Return Me.IsNull(Me.tableviewvitals.dpferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdpferNull()
            Me(Me.tableviewvitals.dpferColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class multistickerRow
        Inherits Global.System.Data.DataRow
        
        Private tablemultisticker As multistickerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemultisticker = CType(Me.Table,multistickerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.idColumn),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s1() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s1Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s2() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s2Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s3() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s3Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s4() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s4Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s5() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s5Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s6() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s6Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s7() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s7Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s8() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s8Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s9() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s9Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s10() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s10Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s11() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s11Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s12() As Integer
            Get
                Return CType(Me(Me.tablemultisticker.s12Column),Integer)
            End Get
            Set
                Me(Me.tablemultisticker.s12Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class inpatientRow
        Inherits Global.System.Data.DataRow
        
        Private tableinpatient As inpatientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinpatient = CType(Me.Table,inpatientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patientid() As Integer
            Get
                Return CType(Me(Me.tableinpatient.patientidColumn),Integer)
            End Get
            Set
                Me(Me.tableinpatient.patientidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property visitid() As Integer
            Get
                Return CType(Me(Me.tableinpatient.visitidColumn),Integer)
            End Get
            Set
                Me(Me.tableinpatient.visitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOA() As String
            Get
                Return CType(Me(Me.tableinpatient.DOAColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.DOAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOO() As String
            Get
                Return CType(Me(Me.tableinpatient.DOOColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.DOOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOD() As String
            Get
                Return CType(Me(Me.tableinpatient.DODColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.DODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property operationdetails() As String
            Get
                Return CType(Me(Me.tableinpatient.operationdetailsColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.operationdetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dischargedetails() As String
            Get
                Return CType(Me(Me.tableinpatient.dischargedetailsColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.dischargedetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property operationname() As String
            Get
                Return CType(Me(Me.tableinpatient.operationnameColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.operationnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property finaldiagnosis() As String
            Get
                Return CType(Me(Me.tableinpatient.finaldiagnosisColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.finaldiagnosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adminssiontime() As String
            Get
                Return CType(Me(Me.tableinpatient.adminssiontimeColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.adminssiontimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property operationstarttime() As String
            Get
                Return CType(Me(Me.tableinpatient.operationstarttimeColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.operationstarttimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property operationendtime() As String
            Get
                Return CType(Me(Me.tableinpatient.operationendtimeColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.operationendtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dischargetime() As String
            Get
                Return CType(Me(Me.tableinpatient.dischargetimeColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.dischargetimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ipno() As String
            Get
                Return CType(Me(Me.tableinpatient.ipnoColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.ipnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property courseinhospital() As String
            Get
                Return CType(Me(Me.tableinpatient.courseinhospitalColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.courseinhospitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property authorizationnumber() As String
            Get
                Return CType(Me(Me.tableinpatient.authorizationnumberColumn),String)
            End Get
            Set
                Me(Me.tableinpatient.authorizationnumberColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class headerimgRow
        Inherits Global.System.Data.DataRow
        
        Private tableheaderimg As headerimgDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableheaderimg = CType(Me.Table,headerimgDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableheaderimg.headerColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header' in table 'headerimg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableheaderimg.headerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableheaderimg.enableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enable' in table 'headerimg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableheaderimg.enableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property username() As String
            Get
                Try 
                    Return CType(Me(Me.tableheaderimg.usernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'username' in table 'headerimg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableheaderimg.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsheaderNull() As Boolean
            Return Me.IsNull(Me.tableheaderimg.headerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetheaderNull()
            Me(Me.tableheaderimg.headerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenableNull() As Boolean
            Return Me.IsNull(Me.tableheaderimg.enableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenableNull()
            Me(Me.tableheaderimg.enableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsusernameNull() As Boolean
            Return Me.IsNull(Me.tableheaderimg.usernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetusernameNull()
            Me(Me.tableheaderimg.usernameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class footerRow
        Inherits Global.System.Data.DataRow
        
        Private tablefooter As footerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefooter = CType(Me.Table,footerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property footer() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablefooter.footerColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'footer' in table 'footer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefooter.footerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property enable() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefooter.enableColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'enable' in table 'footer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefooter.enableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property username() As String
            Get
                Try 
                    Return CType(Me(Me.tablefooter.usernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'username' in table 'footer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefooter.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfooterNull() As Boolean
            Return Me.IsNull(Me.tablefooter.footerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfooterNull()
            Me(Me.tablefooter.footerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsenableNull() As Boolean
            Return Me.IsNull(Me.tablefooter.enableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetenableNull()
            Me(Me.tablefooter.enableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsusernameNull() As Boolean
            Return Me.IsNull(Me.tablefooter.usernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetusernameNull()
            Me(Me.tablefooter.usernameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dischargemedicationRow
        Inherits Global.System.Data.DataRow
        
        Private tabledischargemedication As dischargemedicationDataTable
        
    End Class
    
End Class
End Namespace
