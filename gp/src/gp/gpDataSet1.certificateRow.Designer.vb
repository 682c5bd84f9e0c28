Namespace gp
    Partial Public Class gpDataSet1
        Inherits Global.System.Data.DataSet
        
        Partial Public Class currencyDataTable
            Inherits Global.System.Data.DataTable
            Implements Global.System.Collections.IEnumerable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As gpDataSet1 = New gpDataSet1()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "currencyDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class backupdbinfoRow
            Inherits Global.System.Data.DataRow
            
            Private tablebackupdbinfo As backupdbinfoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablebackupdbinfo = CType(Me.Table,backupdbinfoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property id() As Long
                Get
                    Return CType(Me(Me.tablebackupdbinfo.idColumn),Long)
                End Get
                Set
                    Me(Me.tablebackupdbinfo.idColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property servername() As String
                Get
                    Try 
                        Return CType(Me(Me.tablebackupdbinfo.servernameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'servername' in table 'backupdbinfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablebackupdbinfo.servernameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property username() As String
                Get
                    Try 
                        Return CType(Me(Me.tablebackupdbinfo.usernameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'username' in table 'backupdbinfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablebackupdbinfo.usernameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property password() As String
                Get
                    Try 
                        Return CType(Me(Me.tablebackupdbinfo.passwordColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'password' in table 'backupdbinfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablebackupdbinfo.passwordColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property dbname() As String
                Get
                    Try 
                        Return CType(Me(Me.tablebackupdbinfo.dbnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'dbname' in table 'backupdbinfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablebackupdbinfo.dbnameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property dbbackuppath() As String
                Get
                    Try 
                        Return CType(Me(Me.tablebackupdbinfo.dbbackuppathColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'dbbackuppath' in table 'backupdbinfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablebackupdbinfo.dbbackuppathColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property actiontime() As String
                Get
                    Try 
                        Return CType(Me(Me.tablebackupdbinfo.actiontimeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'actiontime' in table 'backupdbinfo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablebackupdbinfo.actiontimeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsservernameNull() As Boolean
                Return Me.IsNull(Me.tablebackupdbinfo.servernameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetservernameNull()
                Me(Me.tablebackupdbinfo.servernameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsusernameNull() As Boolean
                Return Me.IsNull(Me.tablebackupdbinfo.usernameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetusernameNull()
                Me(Me.tablebackupdbinfo.usernameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IspasswordNull() As Boolean
                Return Me.IsNull(Me.tablebackupdbinfo.passwordColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetpasswordNull()
                Me(Me.tablebackupdbinfo.passwordColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsdbnameNull() As Boolean
                Return Me.IsNull(Me.tablebackupdbinfo.dbnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetdbnameNull()
                Me(Me.tablebackupdbinfo.dbnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsdbbackuppathNull() As Boolean
                Return Me.IsNull(Me.tablebackupdbinfo.dbbackuppathColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetdbbackuppathNull()
                Me(Me.tablebackupdbinfo.dbbackuppathColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsactiontimeNull() As Boolean
                Return Me.IsNull(Me.tablebackupdbinfo.actiontimeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetactiontimeNull()
                Me(Me.tablebackupdbinfo.actiontimeColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class certificateRow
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property certificatedate() As String
                Get
                    Try 
                        Return CType(Me(Me.tablecertificate.certificatedateColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'certificatedate' in table 'certificate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablecertificate.certificatedateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property dieasesname() As String
                Get
                    Try 
                        Return CType(Me(Me.tablecertificate.dieasesnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'dieasesname' in table 'certificate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablecertificate.dieasesnameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property gender() As String
                Get
                    Try 
                        Return CType(Me(Me.tablecertificate.genderColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'gender' in table 'certificate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablecertificate.genderColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property drname() As String
                Get
                    Try 
                        Return CType(Me(Me.tablecertificate.drnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'drname' in table 'certificate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablecertificate.drnameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property referto() As String
                Get
                    Try 
                        Return CType(Me(Me.tablecertificate.refertoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'referto' in table 'certificate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablecertificate.refertoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property pid() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablecertificate.pidColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'pid' in table 'certificate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablecertificate.pidColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IspnameNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.pnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetpnameNull()
                Me(Me.tablecertificate.pnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IstypeNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.typeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SettypeNull()
                Me(Me.tablecertificate.typeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsfromdateNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.fromdateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetfromdateNull()
                Me(Me.tablecertificate.fromdateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IstodateNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.todateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SettodateNull()
                Me(Me.tablecertificate.todateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IscertificatedateNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.certificatedateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetcertificatedateNull()
                Me(Me.tablecertificate.certificatedateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsdieasesnameNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.dieasesnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetdieasesnameNull()
                Me(Me.tablecertificate.dieasesnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsgenderNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.genderColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetgenderNull()
                Me(Me.tablecertificate.genderColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsdrnameNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.drnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetdrnameNull()
                Me(Me.tablecertificate.drnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsrefertoNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.refertoColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetrefertoNull()
                Me(Me.tablecertificate.refertoColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IspidNull() As Boolean
                Return Me.IsNull(Me.tablecertificate.pidColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetpidNull()
                Me(Me.tablecertificate.pidColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class ChargesMastRow
            Inherits Global.System.Data.DataRow
            
            Private tableChargesMast As ChargesMastDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableChargesMast = CType(Me.Table,ChargesMastDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property id() As Long
                Get
                    Return CType(Me(Me.tableChargesMast.idColumn),Long)
                End Get
                Set
                    Me(Me.tableChargesMast.idColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableChargesMast.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableChargesMast.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Amount() As Decimal
                Get
                    Return CType(Me(Me.tableChargesMast.AmountColumn),Decimal)
                End Get
                Set
                    Me(Me.tableChargesMast.AmountColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ActionTime() As String
                Get
                    Try 
                        Return CType(Me(Me.tableChargesMast.ActionTimeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ActionTime' in table 'ChargesMast' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableChargesMast.ActionTimeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsActionTimeNull() As Boolean
                Return Me.IsNull(Me.tableChargesMast.ActionTimeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetActionTimeNull()
                Me(Me.tableChargesMast.ActionTimeColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class complaintsRow
            Inherits Global.System.Data.DataRow
            
            Private tablecomplaints As complaintsDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablecomplaints = CType(Me.Table,complaintsDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property id() As Integer
                Get
                    Return CType(Me(Me.tablecomplaints.idColumn),Integer)
                End Get
                Set
                    Me(Me.tablecomplaints.idColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property groupname() As String
                Get
                    Try 
                        Return CType(Me(Me.tablecomplaints.groupnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'groupname' in table 'complaints' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablecomplaints.groupnameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property subgroup() As String
                Get
                    Try 
                        Return CType(Me(Me.tablecomplaints.subgroupColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'subgroup' in table 'complaints' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablecomplaints.subgroupColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property detail() As String
                Get
                    Try 
                        Return CType(Me(Me.tablecomplaints.detailColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'detail' in table 'complaints' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablecomplaints.detailColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsgroupnameNull() As Boolean
                Return Me.IsNull(Me.tablecomplaints.groupnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetgroupnameNull()
                Me(Me.tablecomplaints.groupnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IssubgroupNull() As Boolean
                Return Me.IsNull(Me.tablecomplaints.subgroupColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetsubgroupNull()
                Me(Me.tablecomplaints.subgroupColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsdetailNull() As Boolean
                Return Me.IsNull(Me.tablecomplaints.detailColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetdetailNull()
                Me(Me.tablecomplaints.detailColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Partial Public Class CompMastRow
            Inherits Global.System.Data.DataRow
            
            Private tableCompMast As CompMastDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableCompMast = CType(Me.Table,CompMastDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property id() As Long
                Get
                    Return CType(Me(Me.tableCompMast.idColumn),Long)
                End Get
                Set
                    Me(Me.tableCompMast.idColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property Name() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCompMast.NameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'CompMast' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCompMast.NameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ContactPerson() As String
                Get
                    Try 
                        Return CType(Me(Me.tableCompMast.ContactPersonColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPerson' in table 'CompMast' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableCompMast.ContactPersonColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
End Namespace
