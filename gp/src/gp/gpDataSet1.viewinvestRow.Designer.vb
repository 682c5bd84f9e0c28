Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class certificate2Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property blood() As String
            Get
                Try
                    Return CType(Me(Me.tablecertificate2.bloodColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'blood' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.bloodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property doctor() As String
            Get
                Try
                    Return CType(Me(Me.tablecertificate2.doctorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctor' in table 'certificate2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecertificate2.doctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IspidNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.pidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetpidNull()
            Me(Me.tablecertificate2.pidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IspnameNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.pnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetpnameNull()
            Me(Me.tablecertificate2.pnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SettypeNull()
            Me(Me.tablecertificate2.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsageNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetageNull()
            Me(Me.tablecertificate2.ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function Is_cdateNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.cdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub Set_cdateNull()
            Me(Me.tablecertificate2.cdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IstimeNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SettimeNull()
            Me(Me.tablecertificate2.timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsmarkNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.markColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetmarkNull()
            Me(Me.tablecertificate2.markColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IshtNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.htColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SethtNull()
            Me(Me.tablecertificate2.htColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IswtNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.wtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetwtNull()
            Me(Me.tablecertificate2.wtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsbmiNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.bmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetbmiNull()
            Me(Me.tablecertificate2.bmiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IspulseNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.pulseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetpulseNull()
            Me(Me.tablecertificate2.pulseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsbpNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.bpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetbpNull()
            Me(Me.tablecertificate2.bpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsbloodNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.bloodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetbloodNull()
            Me(Me.tablecertificate2.bloodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsdoctorNull() As Boolean
            Return Me.IsNull(Me.tablecertificate2.doctorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetdoctorNull()
            Me(Me.tablecertificate2.doctorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
    Public Class tempreceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tabletempreceipt As tempreceiptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletempreceipt = CType(Me.Table, tempreceiptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property id() As Short
            Get
                Return CType(Me(Me.tabletempreceipt.idColumn), Short)
            End Get
            Set
                Me(Me.tabletempreceipt.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property patientname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempreceipt.patientnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patientname' in table 'tempreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempreceipt.patientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property fromdate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempreceipt.fromdateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fromdate' in table 'tempreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempreceipt.fromdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property todate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempreceipt.todateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'todate' in table 'tempreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempreceipt.todateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletempreceipt.amountColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'tempreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempreceipt.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property diagnosis() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempreceipt.diagnosisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diagnosis' in table 'tempreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempreceipt.diagnosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property payment() As String
            Get
                Try 
                    Return CType(Me(Me.tabletempreceipt.paymentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payment' in table 'tempreceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletempreceipt.paymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IspatientnameNull() As Boolean
            Return Me.IsNull(Me.tabletempreceipt.patientnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetpatientnameNull()
            Me(Me.tabletempreceipt.patientnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsfromdateNull() As Boolean
            Return Me.IsNull(Me.tabletempreceipt.fromdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetfromdateNull()
            Me(Me.tabletempreceipt.fromdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IstodateNull() As Boolean
            Return Me.IsNull(Me.tabletempreceipt.todateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SettodateNull()
            Me(Me.tabletempreceipt.todateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tabletempreceipt.amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetamountNull()
            Me(Me.tabletempreceipt.amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsdiagnosisNull() As Boolean
            Return Me.IsNull(Me.tabletempreceipt.diagnosisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetdiagnosisNull()
            Me(Me.tabletempreceipt.diagnosisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IspaymentNull() As Boolean
            Return Me.IsNull(Me.tabletempreceipt.paymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetpaymentNull()
            Me(Me.tabletempreceipt.paymentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
    Public Class investigationdataRow
        Inherits Global.System.Data.DataRow
        
        Private tableinvestigationdata As investigationdataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinvestigationdata = CType(Me.Table, investigationdataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableinvestigationdata.idColumn), Long)
            End Get
            Set
                Me(Me.tableinvestigationdata.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property pid() As Integer
            Get
                Return CType(Me(Me.tableinvestigationdata.pidColumn), Integer)
            End Get
            Set
                Me(Me.tableinvestigationdata.pidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property pname() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestigationdata.pnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pname' in table 'investigationdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestigationdata.pnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property visitid() As Integer
            Get
                Return CType(Me(Me.tableinvestigationdata.visitidColumn), Integer)
            End Get
            Set
                Me(Me.tableinvestigationdata.visitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property investigator() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestigationdata.investigatorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'investigator' in table 'investigationdata' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestigationdata.investigatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property investigation() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestigationdata.investigationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'investigation' in table 'investigationdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestigationdata.investigationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestigationdata.remarkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'remark' in table 'investigationdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestigationdata.remarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IspnameNull() As Boolean
            Return Me.IsNull(Me.tableinvestigationdata.pnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetpnameNull()
            Me(Me.tableinvestigationdata.pnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsinvestigatorNull() As Boolean
            Return Me.IsNull(Me.tableinvestigationdata.investigatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetinvestigatorNull()
            Me(Me.tableinvestigationdata.investigatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsinvestigationNull() As Boolean
            Return Me.IsNull(Me.tableinvestigationdata.investigationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetinvestigationNull()
            Me(Me.tableinvestigationdata.investigationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsremarkNull() As Boolean
            Return Me.IsNull(Me.tableinvestigationdata.remarkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetremarkNull()
            Me(Me.tableinvestigationdata.remarkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
    Partial Public Class viewinvestRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewinvest As viewinvestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewinvest = CType(Me.Table, viewinvestDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property pid() As Integer
            Get
                Return CType(Me(Me.tableviewinvest.pidColumn), Integer)
            End Get
            Set
                Me(Me.tableviewinvest.pidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property pname() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.pnameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pname' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.pnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property investigator() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.investigatorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'investigator' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.investigatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property investigation() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.investigationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'investigation' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.investigationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.remarkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'remark' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.remarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property CityTownVillage() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.CityTownVillageColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityTownVillage' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.CityTownVillageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property VisitDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.VisitDateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisitDate' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.VisitDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property Degree() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.DegreeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Degree' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.DegreeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property RegNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.RegNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegNo' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.RegNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property visitid() As Integer
            Get
                Return CType(Me(Me.tableviewinvest.visitidColumn), Integer)
            End Get
            Set
                Me(Me.tableviewinvest.visitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property Age() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.AgeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.AgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.GenderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property ContactNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.ContactNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactNo' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.ContactNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.Expr1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewinvest.Expr2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'viewinvest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewinvest.Expr2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
