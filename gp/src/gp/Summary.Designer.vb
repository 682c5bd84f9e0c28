Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Summary
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Summary))
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbsubtype = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbtype = New System.Windows.Forms.ComboBox
        Me.grpfamily = New System.Windows.Forms.GroupBox
        Me.cmbfamilyname = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtpf2 = New System.Windows.Forms.DateTimePicker
        Me.dtpf1 = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.grppatient = New System.Windows.Forms.GroupBox
        Me.cmbpatient = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.dtpp2 = New System.Windows.Forms.DateTimePicker
        Me.dtpp1 = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnshow = New EnhancedGlassButton.GlassButton
        Me.btnclose = New EnhancedGlassButton.GlassButton
        Me.grdday = New System.Windows.Forms.GroupBox
        Me.dtpd2 = New System.Windows.Forms.DateTimePicker
        Me.dtpd1 = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.grpdepart = New System.Windows.Forms.GroupBox
        Me.cmbdepart = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.grpdoctor = New System.Windows.Forms.GroupBox
        Me.cmbemp = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.groupdescription = New System.Windows.Forms.GroupBox
        Me.ComboBoxDescriptionDoctor = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmbdescription = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBoxReferred = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbreferred = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.dtreferredto = New System.Windows.Forms.DateTimePicker
        Me.Label24 = New System.Windows.Forms.Label
        Me.dtreferredfrom = New System.Windows.Forms.DateTimePicker
        Me.GroupBoxUser = New System.Windows.Forms.GroupBox
        Me.ComboBoxUser = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.DateTimePickerUser2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerUser1 = New System.Windows.Forms.DateTimePicker
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBoxPaymentmode = New System.Windows.Forms.GroupBox
        Me.ComboBoxPaymentMode = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.DateTimePicker7 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker8 = New System.Windows.Forms.DateTimePicker
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.grpfamily.SuspendLayout()
        Me.grppatient.SuspendLayout()
        Me.grdday.SuspendLayout()
        Me.grpdepart.SuspendLayout()
        Me.grpdoctor.SuspendLayout()
        Me.groupdescription.SuspendLayout()
        Me.GroupBoxReferred.SuspendLayout()
        Me.GroupBoxUser.SuspendLayout()
        Me.GroupBoxPaymentmode.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(19, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Type"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.cmbdoctor)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmbsubtype)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbtype)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(606, 74)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Type"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Items.AddRange(New Object() {"Familywise", "Patientwise", "Daywise"})
        Me.cmbdoctor.Location = New System.Drawing.Point(457, 32)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(133, 21)
        Me.cmbdoctor.TabIndex = 5
        Me.cmbdoctor.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(414, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Doctor"
        Me.Label9.Visible = False
        '
        'cmbsubtype
        '
        Me.cmbsubtype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbsubtype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbsubtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsubtype.FormattingEnabled = True
        Me.cmbsubtype.Items.AddRange(New Object() {"Familywise", "Patientwise", "Daywise", "Monthwise", "Yearwise", "Monthwisecollection", "Yearwisecollection", "Doctorwise", "Departmentwise", "Description", "TotalReceived", "ReferredCOP", "Referred", "PaidUnpaid", "NewFollowup", "Userwise", "Paymentmode"})
        Me.cmbsubtype.Location = New System.Drawing.Point(255, 32)
        Me.cmbsubtype.Name = "cmbsubtype"
        Me.cmbsubtype.Size = New System.Drawing.Size(133, 21)
        Me.cmbsubtype.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(205, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Subtype"
        '
        'cmbtype
        '
        Me.cmbtype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtype.FormattingEnabled = True
        Me.cmbtype.Items.AddRange(New Object() {"Summary", "Viewdetails"})
        Me.cmbtype.Location = New System.Drawing.Point(56, 32)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(121, 21)
        Me.cmbtype.TabIndex = 1
        '
        'grpfamily
        '
        Me.grpfamily.BackColor = System.Drawing.Color.Transparent
        Me.grpfamily.Controls.Add(Me.cmbfamilyname)
        Me.grpfamily.Controls.Add(Me.Label5)
        Me.grpfamily.Controls.Add(Me.dtpf2)
        Me.grpfamily.Controls.Add(Me.dtpf1)
        Me.grpfamily.Controls.Add(Me.Label4)
        Me.grpfamily.Controls.Add(Me.Label3)
        Me.grpfamily.Location = New System.Drawing.Point(12, 85)
        Me.grpfamily.Name = "grpfamily"
        Me.grpfamily.Size = New System.Drawing.Size(605, 62)
        Me.grpfamily.TabIndex = 2
        Me.grpfamily.TabStop = False
        Me.grpfamily.Text = "Familywise"
        Me.grpfamily.Visible = False
        '
        'cmbfamilyname
        '
        Me.cmbfamilyname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfamilyname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfamilyname.FormattingEnabled = True
        Me.cmbfamilyname.Location = New System.Drawing.Point(407, 24)
        Me.cmbfamilyname.Name = "cmbfamilyname"
        Me.cmbfamilyname.Size = New System.Drawing.Size(182, 21)
        Me.cmbfamilyname.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(363, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Family"
        '
        'dtpf2
        '
        Me.dtpf2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpf2.Location = New System.Drawing.Point(226, 24)
        Me.dtpf2.Name = "dtpf2"
        Me.dtpf2.Size = New System.Drawing.Size(92, 20)
        Me.dtpf2.TabIndex = 7
        '
        'dtpf1
        '
        Me.dtpf1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpf1.Location = New System.Drawing.Point(84, 24)
        Me.dtpf1.Name = "dtpf1"
        Me.dtpf1.Size = New System.Drawing.Size(92, 20)
        Me.dtpf1.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(191, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "To"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(18, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "From Date"
        '
        'grppatient
        '
        Me.grppatient.BackColor = System.Drawing.Color.Transparent
        Me.grppatient.Controls.Add(Me.cmbpatient)
        Me.grppatient.Controls.Add(Me.Label8)
        Me.grppatient.Controls.Add(Me.dtpp2)
        Me.grppatient.Controls.Add(Me.dtpp1)
        Me.grppatient.Controls.Add(Me.Label6)
        Me.grppatient.Controls.Add(Me.Label7)
        Me.grppatient.Location = New System.Drawing.Point(12, 151)
        Me.grppatient.Name = "grppatient"
        Me.grppatient.Size = New System.Drawing.Size(605, 64)
        Me.grppatient.TabIndex = 3
        Me.grppatient.TabStop = False
        Me.grppatient.Text = "Patientwise"
        Me.grppatient.Visible = False
        '
        'cmbpatient
        '
        Me.cmbpatient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpatient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpatient.FormattingEnabled = True
        Me.cmbpatient.Location = New System.Drawing.Point(407, 28)
        Me.cmbpatient.Name = "cmbpatient"
        Me.cmbpatient.Size = New System.Drawing.Size(182, 21)
        Me.cmbpatient.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(361, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Patient"
        '
        'dtpp2
        '
        Me.dtpp2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpp2.Location = New System.Drawing.Point(225, 29)
        Me.dtpp2.Name = "dtpp2"
        Me.dtpp2.Size = New System.Drawing.Size(92, 20)
        Me.dtpp2.TabIndex = 11
        '
        'dtpp1
        '
        Me.dtpp1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpp1.Location = New System.Drawing.Point(83, 29)
        Me.dtpp1.Name = "dtpp1"
        Me.dtpp1.Size = New System.Drawing.Size(92, 20)
        Me.dtpp1.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(190, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "To"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(17, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "From Date"
        '
        'btnshow
        '
        Me.btnshow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnshow.ForeColor = System.Drawing.Color.Black
        Me.btnshow.GlowColor = System.Drawing.Color.Red
        Me.btnshow.Location = New System.Drawing.Point(645, 31)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnshow.Size = New System.Drawing.Size(79, 29)
        Me.btnshow.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnshow.TabIndex = 94
        Me.btnshow.Text = "Show"
        '
        'btnclose
        '
        Me.btnclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.ForeColor = System.Drawing.Color.Black
        Me.btnclose.GlowColor = System.Drawing.Color.Red
        Me.btnclose.Location = New System.Drawing.Point(645, 66)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnclose.Size = New System.Drawing.Size(79, 29)
        Me.btnclose.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnclose.TabIndex = 95
        Me.btnclose.Text = "Close"
        '
        'grdday
        '
        Me.grdday.BackColor = System.Drawing.Color.Transparent
        Me.grdday.Controls.Add(Me.dtpd2)
        Me.grdday.Controls.Add(Me.dtpd1)
        Me.grdday.Controls.Add(Me.Label10)
        Me.grdday.Controls.Add(Me.Label11)
        Me.grdday.Location = New System.Drawing.Point(12, 219)
        Me.grdday.Name = "grdday"
        Me.grdday.Size = New System.Drawing.Size(605, 61)
        Me.grdday.TabIndex = 12
        Me.grdday.TabStop = False
        Me.grdday.Text = "Daywise"
        Me.grdday.Visible = False
        '
        'dtpd2
        '
        Me.dtpd2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpd2.Location = New System.Drawing.Point(225, 24)
        Me.dtpd2.Name = "dtpd2"
        Me.dtpd2.Size = New System.Drawing.Size(92, 20)
        Me.dtpd2.TabIndex = 11
        '
        'dtpd1
        '
        Me.dtpd1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpd1.Location = New System.Drawing.Point(83, 24)
        Me.dtpd1.Name = "dtpd1"
        Me.dtpd1.Size = New System.Drawing.Size(92, 20)
        Me.dtpd1.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(190, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "To"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(17, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "From Date"
        '
        'grpdepart
        '
        Me.grpdepart.BackColor = System.Drawing.Color.Transparent
        Me.grpdepart.Controls.Add(Me.cmbdepart)
        Me.grpdepart.Controls.Add(Me.Label15)
        Me.grpdepart.Controls.Add(Me.DateTimePicker3)
        Me.grpdepart.Controls.Add(Me.DateTimePicker4)
        Me.grpdepart.Controls.Add(Me.Label16)
        Me.grpdepart.Controls.Add(Me.Label17)
        Me.grpdepart.Location = New System.Drawing.Point(11, 348)
        Me.grpdepart.Name = "grpdepart"
        Me.grpdepart.Size = New System.Drawing.Size(606, 60)
        Me.grpdepart.TabIndex = 97
        Me.grpdepart.TabStop = False
        Me.grpdepart.Text = "Departmentwise"
        Me.grpdepart.Visible = False
        '
        'cmbdepart
        '
        Me.cmbdepart.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdepart.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdepart.FormattingEnabled = True
        Me.cmbdepart.Location = New System.Drawing.Point(412, 28)
        Me.cmbdepart.Name = "cmbdepart"
        Me.cmbdepart.Size = New System.Drawing.Size(178, 21)
        Me.cmbdepart.TabIndex = 10
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(346, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Department"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker3.Location = New System.Drawing.Point(225, 29)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker3.TabIndex = 11
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Location = New System.Drawing.Point(83, 29)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker4.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(190, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 13)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "To"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(17, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "From Date"
        '
        'grpdoctor
        '
        Me.grpdoctor.BackColor = System.Drawing.Color.Transparent
        Me.grpdoctor.Controls.Add(Me.cmbemp)
        Me.grpdoctor.Controls.Add(Me.Label12)
        Me.grpdoctor.Controls.Add(Me.DateTimePicker1)
        Me.grpdoctor.Controls.Add(Me.DateTimePicker2)
        Me.grpdoctor.Controls.Add(Me.Label13)
        Me.grpdoctor.Controls.Add(Me.Label14)
        Me.grpdoctor.Location = New System.Drawing.Point(11, 285)
        Me.grpdoctor.Name = "grpdoctor"
        Me.grpdoctor.Size = New System.Drawing.Size(606, 59)
        Me.grpdoctor.TabIndex = 96
        Me.grpdoctor.TabStop = False
        Me.grpdoctor.Text = "Doctorwise"
        Me.grpdoctor.Visible = False
        '
        'cmbemp
        '
        Me.cmbemp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbemp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbemp.FormattingEnabled = True
        Me.cmbemp.Location = New System.Drawing.Point(412, 28)
        Me.cmbemp.Name = "cmbemp"
        Me.cmbemp.Size = New System.Drawing.Size(178, 21)
        Me.cmbemp.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(367, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Doctor"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(225, 29)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker1.TabIndex = 11
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(83, 29)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker2.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(190, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "To"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(17, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "From Date"
        '
        'groupdescription
        '
        Me.groupdescription.BackColor = System.Drawing.Color.Transparent
        Me.groupdescription.Controls.Add(Me.ComboBoxDescriptionDoctor)
        Me.groupdescription.Controls.Add(Me.Label21)
        Me.groupdescription.Controls.Add(Me.cmbdescription)
        Me.groupdescription.Controls.Add(Me.Label20)
        Me.groupdescription.Controls.Add(Me.DateTimePicker5)
        Me.groupdescription.Controls.Add(Me.DateTimePicker6)
        Me.groupdescription.Controls.Add(Me.Label18)
        Me.groupdescription.Controls.Add(Me.Label19)
        Me.groupdescription.Location = New System.Drawing.Point(12, 409)
        Me.groupdescription.Name = "groupdescription"
        Me.groupdescription.Size = New System.Drawing.Size(888, 57)
        Me.groupdescription.TabIndex = 13
        Me.groupdescription.TabStop = False
        Me.groupdescription.Visible = False
        '
        'ComboBoxDescriptionDoctor
        '
        Me.ComboBoxDescriptionDoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxDescriptionDoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxDescriptionDoctor.FormattingEnabled = True
        Me.ComboBoxDescriptionDoctor.Location = New System.Drawing.Point(657, 24)
        Me.ComboBoxDescriptionDoctor.Name = "ComboBoxDescriptionDoctor"
        Me.ComboBoxDescriptionDoctor.Size = New System.Drawing.Size(178, 21)
        Me.ComboBoxDescriptionDoctor.TabIndex = 15
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(612, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(39, 13)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "Doctor"
        '
        'cmbdescription
        '
        Me.cmbdescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdescription.FormattingEnabled = True
        Me.cmbdescription.Location = New System.Drawing.Point(411, 23)
        Me.cmbdescription.Name = "cmbdescription"
        Me.cmbdescription.Size = New System.Drawing.Size(178, 21)
        Me.cmbdescription.TabIndex = 13
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(345, 26)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 13)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Description"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker5.Location = New System.Drawing.Point(225, 24)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker5.TabIndex = 11
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker6.Location = New System.Drawing.Point(83, 24)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker6.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(190, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 13)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "To"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(17, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "From Date"
        '
        'GroupBoxReferred
        '
        Me.GroupBoxReferred.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxReferred.Controls.Add(Me.Label22)
        Me.GroupBoxReferred.Controls.Add(Me.cmbreferred)
        Me.GroupBoxReferred.Controls.Add(Me.Label23)
        Me.GroupBoxReferred.Controls.Add(Me.dtreferredto)
        Me.GroupBoxReferred.Controls.Add(Me.Label24)
        Me.GroupBoxReferred.Controls.Add(Me.dtreferredfrom)
        Me.GroupBoxReferred.Location = New System.Drawing.Point(12, 469)
        Me.GroupBoxReferred.Name = "GroupBoxReferred"
        Me.GroupBoxReferred.Size = New System.Drawing.Size(605, 56)
        Me.GroupBoxReferred.TabIndex = 99
        Me.GroupBoxReferred.TabStop = False
        Me.GroupBoxReferred.Text = "Referred"
        Me.GroupBoxReferred.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(291, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(66, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Referred By:"
        '
        'cmbreferred
        '
        Me.cmbreferred.FormattingEnabled = True
        Me.cmbreferred.Location = New System.Drawing.Point(362, 23)
        Me.cmbreferred.Name = "cmbreferred"
        Me.cmbreferred.Size = New System.Drawing.Size(227, 21)
        Me.cmbreferred.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(163, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(26, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "To :"
        '
        'dtreferredto
        '
        Me.dtreferredto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtreferredto.Location = New System.Drawing.Point(195, 24)
        Me.dtreferredto.Name = "dtreferredto"
        Me.dtreferredto.Size = New System.Drawing.Size(87, 20)
        Me.dtreferredto.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(19, 28)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "From :"
        '
        'dtreferredfrom
        '
        Me.dtreferredfrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtreferredfrom.Location = New System.Drawing.Point(61, 24)
        Me.dtreferredfrom.Name = "dtreferredfrom"
        Me.dtreferredfrom.Size = New System.Drawing.Size(87, 20)
        Me.dtreferredfrom.TabIndex = 0
        '
        'GroupBoxUser
        '
        Me.GroupBoxUser.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxUser.Controls.Add(Me.ComboBoxUser)
        Me.GroupBoxUser.Controls.Add(Me.Label25)
        Me.GroupBoxUser.Controls.Add(Me.DateTimePickerUser2)
        Me.GroupBoxUser.Controls.Add(Me.DateTimePickerUser1)
        Me.GroupBoxUser.Controls.Add(Me.Label26)
        Me.GroupBoxUser.Controls.Add(Me.Label27)
        Me.GroupBoxUser.Location = New System.Drawing.Point(12, 529)
        Me.GroupBoxUser.Name = "GroupBoxUser"
        Me.GroupBoxUser.Size = New System.Drawing.Size(606, 59)
        Me.GroupBoxUser.TabIndex = 100
        Me.GroupBoxUser.TabStop = False
        Me.GroupBoxUser.Text = "Userwise"
        Me.GroupBoxUser.Visible = False
        '
        'ComboBoxUser
        '
        Me.ComboBoxUser.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxUser.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxUser.FormattingEnabled = True
        Me.ComboBoxUser.Location = New System.Drawing.Point(412, 28)
        Me.ComboBoxUser.Name = "ComboBoxUser"
        Me.ComboBoxUser.Size = New System.Drawing.Size(178, 21)
        Me.ComboBoxUser.TabIndex = 10
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(353, 31)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 13)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Username"
        '
        'DateTimePickerUser2
        '
        Me.DateTimePickerUser2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerUser2.Location = New System.Drawing.Point(225, 29)
        Me.DateTimePickerUser2.Name = "DateTimePickerUser2"
        Me.DateTimePickerUser2.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePickerUser2.TabIndex = 11
        '
        'DateTimePickerUser1
        '
        Me.DateTimePickerUser1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerUser1.Location = New System.Drawing.Point(83, 29)
        Me.DateTimePickerUser1.Name = "DateTimePickerUser1"
        Me.DateTimePickerUser1.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePickerUser1.TabIndex = 10
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(190, 33)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 13)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "To"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(17, 33)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 13)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "From Date"
        '
        'GroupBoxPaymentmode
        '
        Me.GroupBoxPaymentmode.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxPaymentmode.Controls.Add(Me.ComboBoxPaymentMode)
        Me.GroupBoxPaymentmode.Controls.Add(Me.Label28)
        Me.GroupBoxPaymentmode.Controls.Add(Me.DateTimePicker7)
        Me.GroupBoxPaymentmode.Controls.Add(Me.DateTimePicker8)
        Me.GroupBoxPaymentmode.Controls.Add(Me.Label29)
        Me.GroupBoxPaymentmode.Controls.Add(Me.Label30)
        Me.GroupBoxPaymentmode.Location = New System.Drawing.Point(12, 596)
        Me.GroupBoxPaymentmode.Name = "GroupBoxPaymentmode"
        Me.GroupBoxPaymentmode.Size = New System.Drawing.Size(606, 59)
        Me.GroupBoxPaymentmode.TabIndex = 101
        Me.GroupBoxPaymentmode.TabStop = False
        Me.GroupBoxPaymentmode.Text = "PaymentMode"
        Me.GroupBoxPaymentmode.Visible = False
        '
        'ComboBoxPaymentMode
        '
        Me.ComboBoxPaymentMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxPaymentMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxPaymentMode.FormattingEnabled = True
        Me.ComboBoxPaymentMode.Items.AddRange(New Object() {"All", "Cash", "Cheque", "CreditCard", "DebitCard", "MobileBanking", "NetBanking", "Cashless", "Insurance"})
        Me.ComboBoxPaymentMode.Location = New System.Drawing.Point(412, 28)
        Me.ComboBoxPaymentMode.Name = "ComboBoxPaymentMode"
        Me.ComboBoxPaymentMode.Size = New System.Drawing.Size(178, 21)
        Me.ComboBoxPaymentMode.TabIndex = 10
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(333, 31)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(74, 13)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "Paymentmode"
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker7.Location = New System.Drawing.Point(225, 29)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker7.TabIndex = 11
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker8.Location = New System.Drawing.Point(83, 29)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Size = New System.Drawing.Size(92, 20)
        Me.DateTimePicker8.TabIndex = 10
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(190, 33)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 13)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "To"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(17, 33)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 13)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "From Date"
        '
        'Summary
        '
        Me.AcceptButton = Me.btnshow
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(912, 667)
        Me.Controls.Add(Me.GroupBoxPaymentmode)
        Me.Controls.Add(Me.GroupBoxUser)
        Me.Controls.Add(Me.GroupBoxReferred)
        Me.Controls.Add(Me.groupdescription)
        Me.Controls.Add(Me.grpdepart)
        Me.Controls.Add(Me.grpdoctor)
        Me.Controls.Add(Me.grdday)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.grppatient)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpfamily)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Summary"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Account Summary"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpfamily.ResumeLayout(False)
        Me.grpfamily.PerformLayout()
        Me.grppatient.ResumeLayout(False)
        Me.grppatient.PerformLayout()
        Me.grdday.ResumeLayout(False)
        Me.grdday.PerformLayout()
        Me.grpdepart.ResumeLayout(False)
        Me.grpdepart.PerformLayout()
        Me.grpdoctor.ResumeLayout(False)
        Me.grpdoctor.PerformLayout()
        Me.groupdescription.ResumeLayout(False)
        Me.groupdescription.PerformLayout()
        Me.GroupBoxReferred.ResumeLayout(False)
        Me.GroupBoxReferred.PerformLayout()
        Me.GroupBoxUser.ResumeLayout(False)
        Me.GroupBoxUser.PerformLayout()
        Me.GroupBoxPaymentmode.ResumeLayout(False)
        Me.GroupBoxPaymentmode.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbsubtype As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbtype As System.Windows.Forms.ComboBox
    Friend WithEvents grpfamily As System.Windows.Forms.GroupBox
    Friend WithEvents cmbfamilyname As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpf2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpf1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grppatient As System.Windows.Forms.GroupBox
    Friend WithEvents cmbpatient As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpp2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpp1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnshow As EnhancedGlassButton.GlassButton
    Friend WithEvents btnclose As EnhancedGlassButton.GlassButton
    Friend WithEvents grdday As System.Windows.Forms.GroupBox
    Friend WithEvents dtpd2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpd1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grpdepart As System.Windows.Forms.GroupBox
    Friend WithEvents cmbdepart As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents grpdoctor As System.Windows.Forms.GroupBox
    Friend WithEvents cmbemp As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents groupdescription As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmbdescription As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxReferred As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbreferred As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents dtreferredto As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents dtreferredfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBoxDescriptionDoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxUser As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxUser As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerUser2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerUser1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxPaymentmode As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxPaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
End Class
End Namespace
