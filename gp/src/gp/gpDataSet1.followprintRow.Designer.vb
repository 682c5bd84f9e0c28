Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class currentstockRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property medid() As Integer
            Get
                Return CType(Me(Me.tablecurrentstock.medidColumn),Integer)
            End Get
            Set
                Me(Me.tablecurrentstock.medidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Long
            Get
                Try 
                    Return CType(Me(Me.tablecurrentstock.Expr1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'currentstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecurrentstock.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property medid1() As Long
            Get
                Try 
                    Return CType(Me(Me.tablecurrentstock.medid1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medid1' in table 'currentstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecurrentstock.medid1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecurrentstock.Expr11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr11' in table 'currentstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecurrentstock.Expr11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tablecurrentstock.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'currentstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecurrentstock.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmedicinenameNull() As Boolean
            Return Me.IsNull(Me.tablecurrentstock.medicinenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmedicinenameNull()
            Me(Me.tablecurrentstock.medicinenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal1Null() As Boolean
            Return Me.IsNull(Me.tablecurrentstock.Total1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal1Null()
            Me(Me.tablecurrentstock.Total1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tablecurrentstock.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tablecurrentstock.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismedid1Null() As Boolean
            Return Me.IsNull(Me.tablecurrentstock.medid1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmedid1Null()
            Me(Me.tablecurrentstock.medid1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr11Null() As Boolean
            Return Me.IsNull(Me.tablecurrentstock.Expr11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr11Null()
            Me(Me.tablecurrentstock.Expr11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tablecurrentstock.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tablecurrentstock.typeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewpurchasemedicinetotalRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewpurchasemedicinetotal As viewpurchasemedicinetotalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewpurchasemedicinetotal = CType(Me.Table,viewpurchasemedicinetotalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property medicinename() As String
            Get
                Return CType(Me(Me.tableviewpurchasemedicinetotal.medicinenameColumn),String)
            End Get
            Set
                Me(Me.tableviewpurchasemedicinetotal.medicinenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property medid() As Integer
            Get
                Return CType(Me(Me.tableviewpurchasemedicinetotal.medidColumn),Integer)
            End Get
            Set
                Me(Me.tableviewpurchasemedicinetotal.medidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewpurchasemedicinetotal.Expr1Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'viewpurchasemedicinetotal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewpurchasemedicinetotal.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableviewpurchasemedicinetotal.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableviewpurchasemedicinetotal.Expr1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class medicinepurchasesummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tablemedicinepurchasesummary As medicinepurchasesummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemedicinepurchasesummary = CType(Me.Table,medicinepurchasesummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purchasedate() As String
            Get
                Try 
                    Return CType(Me(Me.tablemedicinepurchasesummary.purchasedateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'purchasedate' in table 'medicinepurchasesummary' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablemedicinepurchasesummary.purchasedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property medicinename() As String
            Get
                Try 
                    Return CType(Me(Me.tablemedicinepurchasesummary.medicinenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicinename' in table 'medicinepurchasesummary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablemedicinepurchasesummary.medicinenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tablemedicinepurchasesummary.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'medicinepurchasesummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemedicinepurchasesummary.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablemedicinepurchasesummary.Expr1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'medicinepurchasesummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemedicinepurchasesummary.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspurchasedateNull() As Boolean
            Return Me.IsNull(Me.tablemedicinepurchasesummary.purchasedateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpurchasedateNull()
            Me(Me.tablemedicinepurchasesummary.purchasedateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmedicinenameNull() As Boolean
            Return Me.IsNull(Me.tablemedicinepurchasesummary.medicinenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmedicinenameNull()
            Me(Me.tablemedicinepurchasesummary.medicinenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tablemedicinepurchasesummary.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tablemedicinepurchasesummary.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tablemedicinepurchasesummary.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tablemedicinepurchasesummary.Expr1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class habit4_graphRow
        Inherits Global.System.Data.DataRow
        
        Private tablehabit4_graph As habit4_graphDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehabit4_graph = CType(Me.Table,habit4_graphDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablehabit4_graph.idColumn),Integer)
            End Get
            Set
                Me(Me.tablehabit4_graph.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property smoke() As Integer
            Get
                Return CType(Me(Me.tablehabit4_graph.smokeColumn),Integer)
            End Get
            Set
                Me(Me.tablehabit4_graph.smokeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alcohol() As Integer
            Get
                Return CType(Me(Me.tablehabit4_graph.alcoholColumn),Integer)
            End Get
            Set
                Me(Me.tablehabit4_graph.alcoholColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totalpatient() As Integer
            Get
                Return CType(Me(Me.tablehabit4_graph.totalpatientColumn),Integer)
            End Get
            Set
                Me(Me.tablehabit4_graph.totalpatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fromdate() As String
            Get
                Return CType(Me(Me.tablehabit4_graph.fromdateColumn),String)
            End Get
            Set
                Me(Me.tablehabit4_graph.fromdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property todate() As String
            Get
                Return CType(Me(Me.tablehabit4_graph.todateColumn),String)
            End Get
            Set
                Me(Me.tablehabit4_graph.todateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drugabuse() As Integer
            Get
                Return CType(Me(Me.tablehabit4_graph.drugabuseColumn),Integer)
            End Get
            Set
                Me(Me.tablehabit4_graph.drugabuseColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewallergyRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewallergy As viewallergyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewallergy = CType(Me.Table,viewallergyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allergy() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewallergy.AllergyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allergy' in table 'viewallergy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewallergy.AllergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Patient() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviewallergy.Total_PatientColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Patient' in table 'viewallergy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewallergy.Total_PatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllergyNull() As Boolean
            Return Me.IsNull(Me.tableviewallergy.AllergyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllergyNull()
            Me(Me.tableviewallergy.AllergyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_PatientNull() As Boolean
            Return Me.IsNull(Me.tableviewallergy.Total_PatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_PatientNull()
            Me(Me.tableviewallergy.Total_PatientColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewallergymRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewallergym As viewallergymDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewallergym = CType(Me.Table,viewallergymDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property allergym() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewallergym.allergymColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'allergym' in table 'viewallergym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewallergym.allergymColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_Patient() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableviewallergym.Total_PatientColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total Patient' in table 'viewallergym' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewallergym.Total_PatientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsallergymNull() As Boolean
            Return Me.IsNull(Me.tableviewallergym.allergymColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetallergymNull()
            Me(Me.tableviewallergym.allergymColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotal_PatientNull() As Boolean
            Return Me.IsNull(Me.tableviewallergym.Total_PatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotal_PatientNull()
            Me(Me.tableviewallergym.Total_PatientColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class followprintRow
        Inherits Global.System.Data.DataRow
        
        Private tablefollowprint As followprintDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefollowprint = CType(Me.Table,followprintDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pid() As Integer
            Get
                Return CType(Me(Me.tablefollowprint.pidColumn),Integer)
            End Get
            Set
                Me(Me.tablefollowprint.pidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patientname() As String
            Get
                Try 
                    Return CType(Me(Me.tablefollowprint.patientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patientname' in table 'followprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefollowprint.patientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastvisitdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablefollowprint.lastvisitdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastvisitdate' in table 'followprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefollowprint.lastvisitdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contact() As String
            Get
                Try 
                    Return CType(Me(Me.tablefollowprint.contactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contact' in table 'followprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefollowprint.contactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doctor() As String
            Get
                Try 
                    Return CType(Me(Me.tablefollowprint.doctorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctor' in table 'followprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefollowprint.doctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property followdate() As String
            Get
                Try 
                    Return CType(Me(Me.tablefollowprint.followdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'followdate' in table 'followprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefollowprint.followdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspatientnameNull() As Boolean
            Return Me.IsNull(Me.tablefollowprint.patientnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpatientnameNull()
            Me(Me.tablefollowprint.patientnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastvisitdateNull() As Boolean
            Return Me.IsNull(Me.tablefollowprint.lastvisitdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastvisitdateNull()
            Me(Me.tablefollowprint.lastvisitdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontactNull() As Boolean
            Return Me.IsNull(Me.tablefollowprint.contactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontactNull()
            Me(Me.tablefollowprint.contactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoctorNull() As Boolean
            Return Me.IsNull(Me.tablefollowprint.doctorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoctorNull()
            Me(Me.tablefollowprint.doctorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfollowdateNull() As Boolean
            Return Me.IsNull(Me.tablefollowprint.followdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfollowdateNull()
            Me(Me.tablefollowprint.followdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class appointmentprintRow
        Inherits Global.System.Data.DataRow
        
        Private tableappointmentprint As appointmentprintDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableappointmentprint = CType(Me.Table,appointmentprintDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property patientname() As String
            Get
                Try 
                    Return CType(Me(Me.tableappointmentprint.patientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patientname' in table 'appointmentprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableappointmentprint.patientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tableappointmentprint.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'appointmentprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableappointmentprint.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property time() As String
            Get
                Try 
                    Return CType(Me(Me.tableappointmentprint.timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time' in table 'appointmentprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableappointmentprint.timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aptfor() As String
            Get
                Try 
                    Return CType(Me(Me.tableappointmentprint.aptforColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aptfor' in table 'appointmentprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableappointmentprint.aptforColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doctor() As String
            Get
                Try 
                    Return CType(Me(Me.tableappointmentprint.doctorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctor' in table 'appointmentprint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableappointmentprint.doctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspatientnameNull() As Boolean
            Return Me.IsNull(Me.tableappointmentprint.patientnameColumn)
        End Function
        
    End Class
    
End Class
End Namespace
