Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewhistorysummaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewhistorysummaryRow(ByVal row As viewhistorysummaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewhistorysummaryRow( _
                    ByVal id As Long,  _
                    ByVal VisitDate As String,  _
                    ByVal Visitcomplaints As String,  _
                    ByVal VisitPastMedicalHistory As String,  _
                    ByVal VisitInvistigation As String,  _
                    ByVal VisitFindings As String,  _
                    ByVal VisitFianlDiagnosis As String,  _
                    ByVal TotalAmount As Decimal,  _
                    ByVal Medicine As String,  _
                    ByVal Patientid As Long,  _
                    ByVal PatientName As String,  _
                    ByVal investigation As String,  _
                    ByVal VisitRemarks As String,  _
                    ByVal visittime As String,  _
                    ByVal rxamount As Double,  _
                    ByVal rxdiscount As Double,  _
                    ByVal rxtotal As Double,  _
                    ByVal echo As String,  _
                    ByVal inter As String) As viewhistorysummaryRow
            Dim rowviewhistorysummaryRow As viewhistorysummaryRow = CType(Me.NewRow,viewhistorysummaryRow)
            Dim columnValuesArray() As Object = New Object() {id, VisitDate, Visitcomplaints, VisitPastMedicalHistory, VisitInvistigation, VisitFindings, VisitFianlDiagnosis, TotalAmount, Medicine, Patientid, PatientName, investigation, VisitRemarks, visittime, rxamount, rxdiscount, rxtotal, echo, inter}
            rowviewhistorysummaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewhistorysummaryRow)
            Return rowviewhistorysummaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Long) As viewhistorysummaryRow
            Return CType(Me.Rows.Find(New Object() {id}),viewhistorysummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewhistorysummaryDataTable = CType(MyBase.Clone,viewhistorysummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewhistorysummaryDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnVisitDate = MyBase.Columns("VisitDate")
            Me.columnVisitcomplaints = MyBase.Columns("Visitcomplaints")
            Me.columnVisitPastMedicalHistory = MyBase.Columns("VisitPastMedicalHistory")
            Me.columnVisitInvistigation = MyBase.Columns("VisitInvistigation")
            Me.columnVisitFindings = MyBase.Columns("VisitFindings")
            Me.columnVisitFianlDiagnosis = MyBase.Columns("VisitFianlDiagnosis")
            Me.columnTotalAmount = MyBase.Columns("TotalAmount")
            Me.columnMedicine = MyBase.Columns("Medicine")
            Me.columnPatientid = MyBase.Columns("Patientid")
            Me.columnPatientName = MyBase.Columns("PatientName")
            Me.columninvestigation = MyBase.Columns("investigation")
            Me.columnVisitRemarks = MyBase.Columns("VisitRemarks")
            Me.columnvisittime = MyBase.Columns("visittime")
            Me.columnrxamount = MyBase.Columns("rxamount")
            Me.columnrxdiscount = MyBase.Columns("rxdiscount")
            Me.columnrxtotal = MyBase.Columns("rxtotal")
            Me.columnecho = MyBase.Columns("echo")
            Me.columninter = MyBase.Columns("inter")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnVisitDate = New Global.System.Data.DataColumn("VisitDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitDate)
            Me.columnVisitcomplaints = New Global.System.Data.DataColumn("Visitcomplaints", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitcomplaints)
            Me.columnVisitPastMedicalHistory = New Global.System.Data.DataColumn("VisitPastMedicalHistory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitPastMedicalHistory)
            Me.columnVisitInvistigation = New Global.System.Data.DataColumn("VisitInvistigation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitInvistigation)
            Me.columnVisitFindings = New Global.System.Data.DataColumn("VisitFindings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitFindings)
            Me.columnVisitFianlDiagnosis = New Global.System.Data.DataColumn("VisitFianlDiagnosis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitFianlDiagnosis)
            Me.columnTotalAmount = New Global.System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmount)
            Me.columnMedicine = New Global.System.Data.DataColumn("Medicine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedicine)
            Me.columnPatientid = New Global.System.Data.DataColumn("Patientid", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientid)
            Me.columnPatientName = New Global.System.Data.DataColumn("PatientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientName)
            Me.columninvestigation = New Global.System.Data.DataColumn("investigation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvestigation)
            Me.columnVisitRemarks = New Global.System.Data.DataColumn("VisitRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitRemarks)
            Me.columnvisittime = New Global.System.Data.DataColumn("visittime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisittime)
            Me.columnrxamount = New Global.System.Data.DataColumn("rxamount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrxamount)
            Me.columnrxdiscount = New Global.System.Data.DataColumn("rxdiscount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrxdiscount)
            Me.columnrxtotal = New Global.System.Data.DataColumn("rxtotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrxtotal)
            Me.columnecho = New Global.System.Data.DataColumn("echo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecho)
            Me.columninter = New Global.System.Data.DataColumn("inter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columnVisitDate.MaxLength = 50
            Me.columnVisitcomplaints.MaxLength = 2147483647
            Me.columnVisitPastMedicalHistory.MaxLength = 2147483647
            Me.columnVisitInvistigation.MaxLength = 2147483647
            Me.columnVisitFindings.MaxLength = 2147483647
            Me.columnVisitFianlDiagnosis.MaxLength = 2147483647
            Me.columnMedicine.ReadOnly = true
            Me.columnMedicine.MaxLength = 2147483647
            Me.columnPatientName.MaxLength = 100
            Me.columninvestigation.ReadOnly = true
            Me.columninvestigation.MaxLength = 2147483647
            Me.columnVisitRemarks.MaxLength = 2147483647
            Me.columnvisittime.MaxLength = 50
            Me.columnecho.MaxLength = 2147483647
            Me.columninter.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewhistorysummaryRow() As viewhistorysummaryRow
            Return CType(Me.NewRow,viewhistorysummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewhistorysummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewhistorysummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent viewhistorysummaryRowChanged(Me, New viewhistorysummaryRowChangeEvent(CType(e.Row,viewhistorysummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent viewhistorysummaryRowChanging(Me, New viewhistorysummaryRowChangeEvent(CType(e.Row,viewhistorysummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent viewhistorysummaryRowDeleted(Me, New viewhistorysummaryRowChangeEvent(CType(e.Row,viewhistorysummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent viewhistorysummaryRowDeleting(Me, New viewhistorysummaryRowChangeEvent(CType(e.Row,viewhistorysummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewhistorysummaryRow(ByVal row As viewhistorysummaryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As gpDataSet1 = New gpDataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "viewhistorysummaryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class viewtotalcollectionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnoutstanding_paid As Global.System.Data.DataColumn
        
        Private columnReceiptpaid As Global.System.Data.DataColumn
        
        Private columnVisitDate As Global.System.Data.DataColumn
        
        Private columnPatientName As Global.System.Data.DataColumn
        
        Private columnpatientid As Global.System.Data.DataColumn
        
        Private columnvisitid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewtotalcollection"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property outstanding_paidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutstanding_paid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReceiptpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property patientidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatientid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property visitidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisitid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewtotalcollectionRow
            Get
                Return CType(Me.Rows(index),viewtotalcollectionRow)
            End Get
        End Property
        
        Public Event viewtotalcollectionRowChanging As viewtotalcollectionRowChangeEventHandler
        
        Public Event viewtotalcollectionRowChanged As viewtotalcollectionRowChangeEventHandler
        
        Public Event viewtotalcollectionRowDeleting As viewtotalcollectionRowChangeEventHandler
        
        Public Event viewtotalcollectionRowDeleted As viewtotalcollectionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewtotalcollectionRow(ByVal row As viewtotalcollectionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewtotalcollectionRow(ByVal outstanding_paid As Integer, ByVal Receiptpaid As Decimal, ByVal VisitDate As String, ByVal PatientName As String, ByVal patientid As Long, ByVal visitid As Long) As viewtotalcollectionRow
            Dim rowviewtotalcollectionRow As viewtotalcollectionRow = CType(Me.NewRow,viewtotalcollectionRow)
            Dim columnValuesArray() As Object = New Object() {outstanding_paid, Receiptpaid, VisitDate, PatientName, patientid, visitid}
            rowviewtotalcollectionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewtotalcollectionRow)
            Return rowviewtotalcollectionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBypatientidvisitid(ByVal patientid As Long, ByVal visitid As Long) As viewtotalcollectionRow
            Return CType(Me.Rows.Find(New Object() {patientid, visitid}),viewtotalcollectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewtotalcollectionDataTable = CType(MyBase.Clone,viewtotalcollectionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewtotalcollectionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnoutstanding_paid = MyBase.Columns("outstanding paid")
            Me.columnReceiptpaid = MyBase.Columns("Receiptpaid")
            Me.columnVisitDate = MyBase.Columns("VisitDate")
            Me.columnPatientName = MyBase.Columns("PatientName")
            Me.columnpatientid = MyBase.Columns("patientid")
            Me.columnvisitid = MyBase.Columns("visitid")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnoutstanding_paid = New Global.System.Data.DataColumn("outstanding paid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutstanding_paid)
            Me.columnReceiptpaid = New Global.System.Data.DataColumn("Receiptpaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptpaid)
            Me.columnVisitDate = New Global.System.Data.DataColumn("VisitDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitDate)
            Me.columnPatientName = New Global.System.Data.DataColumn("PatientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientName)
            Me.columnpatientid = New Global.System.Data.DataColumn("patientid", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatientid)
            Me.columnvisitid = New Global.System.Data.DataColumn("visitid", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisitid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpatientid, Me.columnvisitid}, true))
            Me.columnVisitDate.MaxLength = 50
            Me.columnPatientName.MaxLength = 100
            Me.columnpatientid.AllowDBNull = false
            Me.columnvisitid.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewtotalcollectionRow() As viewtotalcollectionRow
            Return CType(Me.NewRow,viewtotalcollectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewtotalcollectionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewtotalcollectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent viewtotalcollectionRowChanged(Me, New viewtotalcollectionRowChangeEvent(CType(e.Row,viewtotalcollectionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent viewtotalcollectionRowChanging(Me, New viewtotalcollectionRowChangeEvent(CType(e.Row,viewtotalcollectionRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
