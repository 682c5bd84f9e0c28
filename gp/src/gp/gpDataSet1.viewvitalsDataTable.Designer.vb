Namespace gp
Partial Public Class gpDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class viewvitalsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpid As Global.System.Data.DataColumn
        
        Private columnvisitdate As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnBMI As Global.System.Data.DataColumn
        
        Private columnPressure As Global.System.Data.DataColumn
        
        Private columnTemp As Global.System.Data.DataColumn
        
        Private columnPlus As Global.System.Data.DataColumn
        
        Private columnResp As Global.System.Data.DataColumn
        
        Private columnWeist As Global.System.Data.DataColumn
        
        Private columnHip As Global.System.Data.DataColumn
        
        Private columnspo2 As Global.System.Data.DataColumn
        
        Private columnPatientName As Global.System.Data.DataColumn
        
        Private columnappetite As Global.System.Data.DataColumn
        
        Private columnthirst As Global.System.Data.DataColumn
        
        Private columnstool As Global.System.Data.DataColumn
        
        Private columnurine As Global.System.Data.DataColumn
        
        Private columnwaist As Global.System.Data.DataColumn
        
        Private columnchest As Global.System.Data.DataColumn
        
        Private columnabdomen As Global.System.Data.DataColumn
        
        Private columnthigh As Global.System.Data.DataColumn
        
        Private columnmidarm As Global.System.Data.DataColumn
        
        Private columnfbs As Global.System.Data.DataColumn
        
        Private columnppbs As Global.System.Data.DataColumn
        
        Private columntsh As Global.System.Data.DataColumn
        
        Private columnsleep As Global.System.Data.DataColumn
        
        Private columnbowel As Global.System.Data.DataColumn
        
        Private columnbladder As Global.System.Data.DataColumn
        
        Private columnpallor As Global.System.Data.DataColumn
        
        Private columnicterus As Global.System.Data.DataColumn
        
        Private columnkoiloncyhia As Global.System.Data.DataColumn
        
        Private columnclubbing As Global.System.Data.DataColumn
        
        Private columnedema As Global.System.Data.DataColumn
        
        Private columnlymphadenopathy As Global.System.Data.DataColumn
        
        Private columnvisitid As Global.System.Data.DataColumn
        
        Private columnpfer As Global.System.Data.DataColumn
        
        Private columndpfer As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewvitals"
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
        Public ReadOnly Property pidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property visitdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisitdate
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
        Public ReadOnly Property BMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PressureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPressure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus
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
        Public ReadOnly Property spo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnspo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PatientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property appetiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnappetite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthirst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property urineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property waistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwaist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abdomenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabdomen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property midarmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmidarm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fbsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfbs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ppbsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnppbs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntsh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sleepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsleep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bowelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbowel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bladderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbladder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pallorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpallor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property icterusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnicterus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property koiloncyhiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkoiloncyhia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clubbingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclubbing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property edemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lymphadenopathyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlymphadenopathy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property visitidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisitid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpfer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dpferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndpfer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewvitalsRow
            Get
                Return CType(Me.Rows(index),viewvitalsRow)
            End Get
        End Property
        
        Public Event viewvitalsRowChanging As viewvitalsRowChangeEventHandler
        
        Public Event viewvitalsRowChanged As viewvitalsRowChangeEventHandler
        
        Public Event viewvitalsRowDeleting As viewvitalsRowChangeEventHandler
        
        Public Event viewvitalsRowDeleted As viewvitalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewvitalsRow(ByVal row As viewvitalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewvitalsRow(ByVal pid As Integer, ByVal visitdate As String, ByVal Height As String, ByVal Weight As String, ByVal BMI As Double, ByVal Pressure As String, ByVal Temp As String, ByVal Plus As String, ByVal Resp As String, ByVal Weist As String, ByVal Hip As String, ByVal spo2 As String, ByVal PatientName As String, ByVal appetite As String, ByVal thirst As String, ByVal stool As String, ByVal urine As String, ByVal waist As String, ByVal chest As String, ByVal abdomen As String, ByVal thigh As String, ByVal midarm As String, ByVal fbs As String, ByVal ppbs As String, ByVal tsh As String, ByVal sleep As String, ByVal bowel As String, ByVal bladder As String, ByVal pallor As String, ByVal icterus As String, ByVal koiloncyhia As String, ByVal clubbing As String, ByVal edema As String, ByVal lymphadenopathy As String, ByVal visitid As Long, ByVal pfer As String, ByVal dpfer As String) As viewvitalsRow
            Dim rowviewvitalsRow As viewvitalsRow = CType(Me.NewRow,viewvitalsRow)
            Dim columnValuesArray() As Object = New Object() {pid, visitdate, Height, Weight, BMI, Pressure, Temp, Plus, Resp, Weist, Hip, spo2, PatientName, appetite, thirst, stool, urine, waist, chest, abdomen, thigh, midarm, fbs, ppbs, tsh, sleep, bowel, bladder, pallor, icterus, koiloncyhia, clubbing, edema, lymphadenopathy, visitid, pfer, dpfer}
            rowviewvitalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewvitalsRow)
            Return rowviewvitalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewvitalsDataTable = CType(MyBase.Clone,viewvitalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewvitalsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnpid = MyBase.Columns("pid")
            Me.columnvisitdate = MyBase.Columns("visitdate")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnBMI = MyBase.Columns("BMI")
            Me.columnPressure = MyBase.Columns("Pressure")
            Me.columnTemp = MyBase.Columns("Temp")
            Me.columnPlus = MyBase.Columns("Plus")
            Me.columnResp = MyBase.Columns("Resp")
            Me.columnWeist = MyBase.Columns("Weist")
            Me.columnHip = MyBase.Columns("Hip")
            Me.columnspo2 = MyBase.Columns("spo2")
            Me.columnPatientName = MyBase.Columns("PatientName")
            Me.columnappetite = MyBase.Columns("appetite")
            Me.columnthirst = MyBase.Columns("thirst")
            Me.columnstool = MyBase.Columns("stool")
            Me.columnurine = MyBase.Columns("urine")
            Me.columnwaist = MyBase.Columns("waist")
            Me.columnchest = MyBase.Columns("chest")
            Me.columnabdomen = MyBase.Columns("abdomen")
            Me.columnthigh = MyBase.Columns("thigh")
            Me.columnmidarm = MyBase.Columns("midarm")
            Me.columnfbs = MyBase.Columns("fbs")
            Me.columnppbs = MyBase.Columns("ppbs")
            Me.columntsh = MyBase.Columns("tsh")
            Me.columnsleep = MyBase.Columns("sleep")
            Me.columnbowel = MyBase.Columns("bowel")
            Me.columnbladder = MyBase.Columns("bladder")
            Me.columnpallor = MyBase.Columns("pallor")
            Me.columnicterus = MyBase.Columns("icterus")
            Me.columnkoiloncyhia = MyBase.Columns("koiloncyhia")
            Me.columnclubbing = MyBase.Columns("clubbing")
            Me.columnedema = MyBase.Columns("edema")
            Me.columnlymphadenopathy = MyBase.Columns("lymphadenopathy")
            Me.columnvisitid = MyBase.Columns("visitid")
            Me.columnpfer = MyBase.Columns("pfer")
            Me.columndpfer = MyBase.Columns("dpfer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnpid = New Global.System.Data.DataColumn("pid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpid)
            Me.columnvisitdate = New Global.System.Data.DataColumn("visitdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisitdate)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnBMI = New Global.System.Data.DataColumn("BMI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBMI)
            Me.columnPressure = New Global.System.Data.DataColumn("Pressure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPressure)
            Me.columnTemp = New Global.System.Data.DataColumn("Temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp)
            Me.columnPlus = New Global.System.Data.DataColumn("Plus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus)
            Me.columnResp = New Global.System.Data.DataColumn("Resp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResp)
            Me.columnWeist = New Global.System.Data.DataColumn("Weist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeist)
            Me.columnHip = New Global.System.Data.DataColumn("Hip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHip)
            Me.columnspo2 = New Global.System.Data.DataColumn("spo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspo2)
            Me.columnPatientName = New Global.System.Data.DataColumn("PatientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientName)
            Me.columnappetite = New Global.System.Data.DataColumn("appetite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnappetite)
            Me.columnthirst = New Global.System.Data.DataColumn("thirst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthirst)
            Me.columnstool = New Global.System.Data.DataColumn("stool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstool)
            Me.columnurine = New Global.System.Data.DataColumn("urine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurine)
            Me.columnwaist = New Global.System.Data.DataColumn("waist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwaist)
            Me.columnchest = New Global.System.Data.DataColumn("chest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchest)
            Me.columnabdomen = New Global.System.Data.DataColumn("abdomen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabdomen)
            Me.columnthigh = New Global.System.Data.DataColumn("thigh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthigh)
            Me.columnmidarm = New Global.System.Data.DataColumn("midarm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmidarm)
            Me.columnfbs = New Global.System.Data.DataColumn("fbs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfbs)
            Me.columnppbs = New Global.System.Data.DataColumn("ppbs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnppbs)
            Me.columntsh = New Global.System.Data.DataColumn("tsh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntsh)
            Me.columnsleep = New Global.System.Data.DataColumn("sleep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsleep)
            Me.columnbowel = New Global.System.Data.DataColumn("bowel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbowel)
            Me.columnbladder = New Global.System.Data.DataColumn("bladder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbladder)
            Me.columnpallor = New Global.System.Data.DataColumn("pallor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpallor)
            Me.columnicterus = New Global.System.Data.DataColumn("icterus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnicterus)
            Me.columnkoiloncyhia = New Global.System.Data.DataColumn("koiloncyhia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkoiloncyhia)
            Me.columnclubbing = New Global.System.Data.DataColumn("clubbing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclubbing)
            Me.columnedema = New Global.System.Data.DataColumn("edema", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedema)
            Me.columnlymphadenopathy = New Global.System.Data.DataColumn("lymphadenopathy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlymphadenopathy)
            Me.columnvisitid = New Global.System.Data.DataColumn("visitid", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisitid)
            Me.columnpfer = New Global.System.Data.DataColumn("pfer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpfer)
            Me.columndpfer = New Global.System.Data.DataColumn("dpfer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndpfer)
            Me.columnpid.AllowDBNull = false
            Me.columnvisitdate.MaxLength = 50
            Me.columnHeight.MaxLength = 10
            Me.columnWeight.MaxLength = 50
            Me.columnPressure.MaxLength = 10
            Me.columnTemp.MaxLength = 10
            Me.columnPlus.MaxLength = 10
            Me.columnResp.MaxLength = 10
            Me.columnWeist.MaxLength = 10
            Me.columnHip.MaxLength = 10
            Me.columnPatientName.MaxLength = 100
            Me.columnappetite.MaxLength = 50
            Me.columnthirst.MaxLength = 50
            Me.columnstool.MaxLength = 50
            Me.columnurine.MaxLength = 50
            Me.columnwaist.MaxLength = 50
            Me.columnchest.MaxLength = 50
            Me.columnabdomen.MaxLength = 50
            Me.columnthigh.MaxLength = 50
            Me.columnmidarm.MaxLength = 50
            Me.columnfbs.MaxLength = 50
            Me.columnppbs.MaxLength = 50
            Me.columntsh.MaxLength = 50
            Me.columnsleep.MaxLength = 50
            Me.columnbowel.MaxLength = 50
            Me.columnbladder.MaxLength = 50
            Me.columnpallor.MaxLength = 50
            Me.columnicterus.MaxLength = 50
            Me.columnkoiloncyhia.MaxLength = 50
            Me.columnclubbing.MaxLength = 50
            Me.columnedema.MaxLength = 50
            Me.columnlymphadenopathy.MaxLength = 50
            Me.columnvisitid.AllowDBNull = false
            Me.columnpfer.MaxLength = 50
            Me.columndpfer.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewvitalsRow() As viewvitalsRow
            Return CType(Me.NewRow,viewvitalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewvitalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewvitalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent viewvitalsRowChanged(Me, New viewvitalsRowChangeEvent(CType(e.Row,viewvitalsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent viewvitalsRowChanging(Me, New viewvitalsRowChangeEvent(CType(e.Row,viewvitalsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent viewvitalsRowDeleted(Me, New viewvitalsRowChangeEvent(CType(e.Row,viewvitalsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent viewvitalsRowDeleting(Me, New viewvitalsRowChangeEvent(CType(e.Row,viewvitalsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewvitalsRow(ByVal row As viewvitalsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
