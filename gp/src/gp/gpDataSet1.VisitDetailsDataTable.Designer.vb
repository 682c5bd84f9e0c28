Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VisitDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnVisitDate As Global.System.Data.DataColumn
        
        Private columnVisit As Global.System.Data.DataColumn
        
        Private columnPatientid As Global.System.Data.DataColumn
        
        Private columnVisitcomplaints As Global.System.Data.DataColumn
        
        Private columnVisitPastMedicalHistory As Global.System.Data.DataColumn
        
        Private columnVisitInvistigation As Global.System.Data.DataColumn
        
        Private columnVisitFindings As Global.System.Data.DataColumn
        
        Private columnVisitFianlDiagnosis As Global.System.Data.DataColumn
        
        Private columnVisitRemarks As Global.System.Data.DataColumn
        
        Private columnFollowupdt As Global.System.Data.DataColumn
        
        Private columnRefferedTo As Global.System.Data.DataColumn
        
        Private columnReceipt As Global.System.Data.DataColumn
        
        Private columnBMI As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnPressure As Global.System.Data.DataColumn
        
        Private columnPlus As Global.System.Data.DataColumn
        
        Private columnTemp As Global.System.Data.DataColumn
        
        Private columnResp As Global.System.Data.DataColumn
        
        Private columnWeist As Global.System.Data.DataColumn
        
        Private columnHip As Global.System.Data.DataColumn
        
        Private columnvisittime As Global.System.Data.DataColumn
        
        Private columnvisitat As Global.System.Data.DataColumn
        
        Private columnproceduredetail As Global.System.Data.DataColumn
        
        Private columnproceduretype As Global.System.Data.DataColumn
        
        Private columnspo2 As Global.System.Data.DataColumn
        
        Private columndoctor As Global.System.Data.DataColumn
        
        Private columndoctorid As Global.System.Data.DataColumn
        
        Private columnrxamount As Global.System.Data.DataColumn
        
        Private columnrxdiscount As Global.System.Data.DataColumn
        
        Private columnrxtotal As Global.System.Data.DataColumn
        
        Private columnecho As Global.System.Data.DataColumn
        
        Private columninter As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VisitDetails"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatientidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitcomplaintsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitcomplaints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitPastMedicalHistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitPastMedicalHistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitInvistigationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitInvistigation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitFindingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitFindings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitFianlDiagnosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitFianlDiagnosis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisitRemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisitRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FollowupdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFollowupdt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefferedToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefferedTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PressureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPressure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RespColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property visittimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisittime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property visitatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisitat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property proceduredetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproceduredetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property proceduretypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproceduretype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnspo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property doctorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoctor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property doctoridColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoctorid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rxamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrxamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rxdiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrxdiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rxtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrxtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property echoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property interColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninter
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VisitDetailsRow
            Get
                Return CType(Me.Rows(index),VisitDetailsRow)
            End Get
        End Property
        
        Public Event VisitDetailsRowChanging As VisitDetailsRowChangeEventHandler
        
        Public Event VisitDetailsRowChanged As VisitDetailsRowChangeEventHandler
        
        Public Event VisitDetailsRowDeleting As VisitDetailsRowChangeEventHandler
        
        Public Event VisitDetailsRowDeleted As VisitDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVisitDetailsRow(ByVal row As VisitDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVisitDetailsRow( _
                    ByVal VisitDate As String,  _
                    ByVal Visit As String,  _
                    ByVal Patientid As Long,  _
                    ByVal Visitcomplaints As String,  _
                    ByVal VisitPastMedicalHistory As String,  _
                    ByVal VisitInvistigation As String,  _
                    ByVal VisitFindings As String,  _
                    ByVal VisitFianlDiagnosis As String,  _
                    ByVal VisitRemarks As String,  _
                    ByVal Followupdt As String,  _
                    ByVal RefferedTo As String,  _
                    ByVal Receipt As Integer,  _
                    ByVal BMI As Double,  _
                    ByVal Height As String,  _
                    ByVal Weight As String,  _
                    ByVal Pressure As String,  _
                    ByVal Plus As String,  _
                    ByVal Temp As String,  _
                    ByVal Resp As String,  _
                    ByVal Weist As String,  _
                    ByVal Hip As String,  _
                    ByVal visittime As String,  _
                    ByVal visitat As String,  _
                    ByVal proceduredetail As String,  _
                    ByVal proceduretype As String,  _
                    ByVal spo2 As String,  _
                    ByVal doctor As String,  _
                    ByVal doctorid As Integer,  _
                    ByVal rxamount As Double,  _
                    ByVal rxdiscount As Double,  _
                    ByVal rxtotal As Double,  _
                    ByVal echo As String,  _
                    ByVal inter As String) As VisitDetailsRow
            Dim rowVisitDetailsRow As VisitDetailsRow = CType(Me.NewRow,VisitDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, VisitDate, Visit, Patientid, Visitcomplaints, VisitPastMedicalHistory, VisitInvistigation, VisitFindings, VisitFianlDiagnosis, VisitRemarks, Followupdt, RefferedTo, Receipt, BMI, Height, Weight, Pressure, Plus, Temp, Resp, Weist, Hip, visittime, visitat, proceduredetail, proceduretype, spo2, doctor, doctorid, rxamount, rxdiscount, rxtotal, echo, inter}
            rowVisitDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVisitDetailsRow)
            Return rowVisitDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Long) As VisitDetailsRow
            Return CType(Me.Rows.Find(New Object() {id}),VisitDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VisitDetailsDataTable = CType(MyBase.Clone,VisitDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VisitDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Me.columnFollowupdt = MyBase.Columns("Followupdt")
            Me.columnRefferedTo = MyBase.Columns("RefferedTo")
            Me.columnReceipt = MyBase.Columns("Receipt")
            Me.columnBMI = MyBase.Columns("BMI")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnPressure = MyBase.Columns("Pressure")
            Me.columnPlus = MyBase.Columns("Plus")
            Me.columnTemp = MyBase.Columns("Temp")
            Me.columnResp = MyBase.Columns("Resp")
            Me.columnWeist = MyBase.Columns("Weist")
            Me.columnHip = MyBase.Columns("Hip")
            Me.columnvisittime = MyBase.Columns("visittime")
            Me.columnvisitat = MyBase.Columns("visitat")
            Me.columnproceduredetail = MyBase.Columns("proceduredetail")
            Me.columnproceduretype = MyBase.Columns("proceduretype")
            Me.columnspo2 = MyBase.Columns("spo2")
            Me.columndoctor = MyBase.Columns("doctor")
            Me.columndoctorid = MyBase.Columns("doctorid")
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
            Me.columnFollowupdt = New Global.System.Data.DataColumn("Followupdt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFollowupdt)
            Me.columnRefferedTo = New Global.System.Data.DataColumn("RefferedTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefferedTo)
            Me.columnReceipt = New Global.System.Data.DataColumn("Receipt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceipt)
            Me.columnBMI = New Global.System.Data.DataColumn("BMI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBMI)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnPressure = New Global.System.Data.DataColumn("Pressure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPressure)
            Me.columnPlus = New Global.System.Data.DataColumn("Plus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus)
            Me.columnTemp = New Global.System.Data.DataColumn("Temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp)
            Me.columnResp = New Global.System.Data.DataColumn("Resp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResp)
            Me.columnWeist = New Global.System.Data.DataColumn("Weist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeist)
            Me.columnHip = New Global.System.Data.DataColumn("Hip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHip)
            Me.columnvisittime = New Global.System.Data.DataColumn("visittime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisittime)
            Me.columnvisitat = New Global.System.Data.DataColumn("visitat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisitat)
            Me.columnproceduredetail = New Global.System.Data.DataColumn("proceduredetail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproceduredetail)
            Me.columnproceduretype = New Global.System.Data.DataColumn("proceduretype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproceduretype)
            Me.columnspo2 = New Global.System.Data.DataColumn("spo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspo2)
            Me.columndoctor = New Global.System.Data.DataColumn("doctor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoctor)
            Me.columndoctorid = New Global.System.Data.DataColumn("doctorid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoctorid)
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
            Me.columnFollowupdt.MaxLength = 50
            Me.columnRefferedTo.MaxLength = 50
            Me.columnHeight.MaxLength = 10
            Me.columnWeight.MaxLength = 50
            Me.columnPressure.MaxLength = 10
            Me.columnPlus.MaxLength = 10
            Me.columnTemp.MaxLength = 10
            Me.columnResp.MaxLength = 10
            Me.columnWeist.MaxLength = 10
            Me.columnHip.MaxLength = 10
            Me.columnvisittime.MaxLength = 50
            Me.columnvisitat.MaxLength = 50
            Me.columnproceduredetail.MaxLength = 2147483647
            Me.columnproceduretype.MaxLength = 50
            Me.columnspo2.MaxLength = 50
            Me.columndoctor.MaxLength = 150
            Me.columnecho.MaxLength = 2147483647
            Me.columninter.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVisitDetailsRow() As VisitDetailsRow
            Return CType(Me.NewRow,VisitDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VisitDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VisitDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VisitDetailsRowChanged(Me, New VisitDetailsRowChangeEvent(CType(e.Row,VisitDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VisitDetailsRowChanging(Me, New VisitDetailsRowChangeEvent(CType(e.Row,VisitDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VisitDetailsRowDeleted(Me, New VisitDetailsRowChangeEvent(CType(e.Row,VisitDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VisitDetailsRowDeleting(Me, New VisitDetailsRowChangeEvent(CType(e.Row,VisitDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVisitDetailsRow(ByVal row As VisitDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
