Option Strict Off
Option Explicit On

Namespace gp
Partial Public Class gpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VisitDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event VisitDetailsRowDeleting As VisitDetailsRowChangeEventHandler
        
        Public Event VisitDetailsRowDeleted As VisitDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddVisitDetailsRow(ByVal row As VisitDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddVisitDetailsRow(ByVal VisitDate As String, ByVal Visit As String, ByVal Patientid As Long, ByVal Visitcomplaints As String, ByVal VisitPastMedicalHistory As String, ByVal VisitInvistigation As String, ByVal VisitFindings As String, ByVal VisitFianlDiagnosis As String, ByVal VisitRemarks As String) As VisitDetailsRow
            Dim rowVisitDetailsRow As VisitDetailsRow = CType(Me.NewRow,VisitDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, VisitDate, Visit, Patientid, Visitcomplaints, VisitPastMedicalHistory, VisitInvistigation, VisitFindings, VisitFianlDiagnosis, VisitRemarks}
            rowVisitDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVisitDetailsRow)
            Return rowVisitDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByid(ByVal id As Long) As VisitDetailsRow
            Return CType(Me.Rows.Find(New Object() {id}),VisitDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VisitDetailsDataTable = CType(MyBase.Clone,VisitDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VisitDetailsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnVisitDate = MyBase.Columns("VisitDate")
            Me.columnVisit = MyBase.Columns("Visit")
            Me.columnPatientid = MyBase.Columns("Patientid")
            Me.columnVisitcomplaints = MyBase.Columns("Visitcomplaints")
            Me.columnVisitPastMedicalHistory = MyBase.Columns("VisitPastMedicalHistory")
            Me.columnVisitInvistigation = MyBase.Columns("VisitInvistigation")
            Me.columnVisitFindings = MyBase.Columns("VisitFindings")
            Me.columnVisitFianlDiagnosis = MyBase.Columns("VisitFianlDiagnosis")
            Me.columnVisitRemarks = MyBase.Columns("VisitRemarks")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnVisitDate = New Global.System.Data.DataColumn("VisitDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitDate)
            Me.columnVisit = New Global.System.Data.DataColumn("Visit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisit)
            Me.columnPatientid = New Global.System.Data.DataColumn("Patientid", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientid)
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
            Me.columnVisitRemarks = New Global.System.Data.DataColumn("VisitRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitRemarks)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnVisitDate.MaxLength = 50
            Me.columnVisit.MaxLength = 10
            Me.columnVisitcomplaints.MaxLength = 2147483647
            Me.columnVisitPastMedicalHistory.MaxLength = 2147483647
            Me.columnVisitInvistigation.MaxLength = 2147483647
            Me.columnVisitFindings.MaxLength = 2147483647
            Me.columnVisitFianlDiagnosis.MaxLength = 2147483647
            Me.columnVisitRemarks.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewVisitDetailsRow() As VisitDetailsRow
            Return CType(Me.NewRow,VisitDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VisitDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VisitDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VisitDetailsRowChanged(Me, New VisitDetailsRowChangeEvent(CType(e.Row,VisitDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VisitDetailsRowChanging(Me, New VisitDetailsRowChangeEvent(CType(e.Row,VisitDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VisitDetailsRowDeleted(Me, New VisitDetailsRowChangeEvent(CType(e.Row,VisitDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VisitDetailsRowDeleting(Me, New VisitDetailsRowChangeEvent(CType(e.Row,VisitDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveVisitDetailsRow(ByVal row As VisitDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As gpDataSet = New gpDataSet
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
            attribute2.FixedValue = "VisitDetailsDataTable"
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
    Partial Public Class VisitTemplatesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTemplates As Global.System.Data.DataColumn
        
        Private columnVisitcomplaints As Global.System.Data.DataColumn
        
        Private columnVisitPastMedicalHistory As Global.System.Data.DataColumn
        
        Private columnVisitInvistigation As Global.System.Data.DataColumn
        
        Private columnVisitFindings As Global.System.Data.DataColumn
        
        Private columnVisitFianlDiagnosis As Global.System.Data.DataColumn
        
        Private columnVisitRemarks As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "VisitTemplates"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TemplatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemplates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VisitcomplaintsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitcomplaints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VisitPastMedicalHistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitPastMedicalHistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VisitInvistigationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitInvistigation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VisitFindingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitFindings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VisitFianlDiagnosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitFianlDiagnosis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VisitRemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VisitTemplatesRow
            Get
                Return CType(Me.Rows(index),VisitTemplatesRow)
            End Get
        End Property
        
        Public Event VisitTemplatesRowChanging As VisitTemplatesRowChangeEventHandler
        
        Public Event VisitTemplatesRowChanged As VisitTemplatesRowChangeEventHandler
        
        Public Event VisitTemplatesRowDeleting As VisitTemplatesRowChangeEventHandler
        
        Public Event VisitTemplatesRowDeleted As VisitTemplatesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddVisitTemplatesRow(ByVal row As VisitTemplatesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddVisitTemplatesRow(ByVal Templates As String, ByVal Visitcomplaints As String, ByVal VisitPastMedicalHistory As String, ByVal VisitInvistigation As String, ByVal VisitFindings As String, ByVal VisitFianlDiagnosis As String, ByVal VisitRemarks As String) As VisitTemplatesRow
            Dim rowVisitTemplatesRow As VisitTemplatesRow = CType(Me.NewRow,VisitTemplatesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Templates, Visitcomplaints, VisitPastMedicalHistory, VisitInvistigation, VisitFindings, VisitFianlDiagnosis, VisitRemarks}
            rowVisitTemplatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVisitTemplatesRow)
            Return rowVisitTemplatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As Long) As VisitTemplatesRow
            Return CType(Me.Rows.Find(New Object() {ID}),VisitTemplatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VisitTemplatesDataTable = CType(MyBase.Clone,VisitTemplatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VisitTemplatesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTemplates = MyBase.Columns("Templates")
            Me.columnVisitcomplaints = MyBase.Columns("Visitcomplaints")
            Me.columnVisitPastMedicalHistory = MyBase.Columns("VisitPastMedicalHistory")
            Me.columnVisitInvistigation = MyBase.Columns("VisitInvistigation")
            Me.columnVisitFindings = MyBase.Columns("VisitFindings")
            Me.columnVisitFianlDiagnosis = MyBase.Columns("VisitFianlDiagnosis")
            Me.columnVisitRemarks = MyBase.Columns("VisitRemarks")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTemplates = New Global.System.Data.DataColumn("Templates", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemplates)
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
            Me.columnVisitRemarks = New Global.System.Data.DataColumn("VisitRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisitRemarks)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnTemplates.MaxLength = 1073741823
            Me.columnVisitcomplaints.MaxLength = 2147483647
            Me.columnVisitPastMedicalHistory.MaxLength = 2147483647
            Me.columnVisitInvistigation.MaxLength = 2147483647
            Me.columnVisitFindings.MaxLength = 2147483647
            Me.columnVisitFianlDiagnosis.MaxLength = 2147483647
            Me.columnVisitRemarks.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewVisitTemplatesRow() As VisitTemplatesRow
            Return CType(Me.NewRow,VisitTemplatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VisitTemplatesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VisitTemplatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VisitTemplatesRowChanged(Me, New VisitTemplatesRowChangeEvent(CType(e.Row,VisitTemplatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VisitTemplatesRowChanging(Me, New VisitTemplatesRowChangeEvent(CType(e.Row,VisitTemplatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VisitTemplatesRowDeleted(Me, New VisitTemplatesRowChangeEvent(CType(e.Row,VisitTemplatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VisitTemplatesRowDeleting(Me, New VisitTemplatesRowChangeEvent(CType(e.Row,VisitTemplatesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveVisitTemplatesRow(ByVal row As VisitTemplatesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
