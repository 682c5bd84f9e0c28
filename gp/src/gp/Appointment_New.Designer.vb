Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Appointment_New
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
        Me.dtpbirthdt = New System.Windows.Forms.DateTimePicker()
        Me.txtaptfor = New System.Windows.Forms.TextBox()
        Me.cmbcitytownvillage = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtarea = New System.Windows.Forms.TextBox()
        Me.txtappno = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbaptstatus = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtampm = New System.Windows.Forms.DomainUpDown()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtcontact = New System.Windows.Forms.TextBox()
        Me.txtaptime = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbrefby = New System.Windows.Forms.ComboBox()
        Me.ADDPBOX = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtage = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpapt = New System.Windows.Forms.DateTimePicker()
        Me.ButtonNew = New System.Windows.Forms.Button()
        Me.ButtonRegPatient = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.dgvappointment = New System.Windows.Forms.DataGridView()
        Me.todayno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aptid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patientname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.newold = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.doctor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aptfor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvfollowup = New System.Windows.Forms.DataGridView()
        Me.visitno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.visitdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patientid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.contactno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.followvisitdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmbaptdoctor = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonSearch = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Followdate = New System.Windows.Forms.DateTimePicker()
        Me.ButtonFollowSearch = New System.Windows.Forms.Button()
        Me.ButtonFollowClear = New System.Windows.Forms.Button()
        Me.cmbgender = New System.Windows.Forms.ComboBox()
        Me.lblpatientid = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dgvaptdate = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbdrfollow = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblfollowtotal = New System.Windows.Forms.Label()
        Me.ButtonAddAppoint = New System.Windows.Forms.Button()
        Me.ButtonSMS = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.dgvaptto = New System.Windows.Forms.DateTimePicker()
        Me.Followto = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ButtonReceipt = New System.Windows.Forms.Button()
        Me.txtpressure = New System.Windows.Forms.MaskedTextBox()
        Me.txtrbs = New System.Windows.Forms.TextBox()
        Me.txtresp = New System.Windows.Forms.TextBox()
        Me.txtweight = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txttemprature = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtplus = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtheight = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ButtonQuickSMS = New System.Windows.Forms.Button()
        Me.ComboBoxAppointType = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ButtonTodayRx = New System.Windows.Forms.Button()
        CType(Me.ADDPBOX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvappointment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvfollowup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtpbirthdt
        '
        Me.dtpbirthdt.Checked = False
        Me.dtpbirthdt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpbirthdt.Location = New System.Drawing.Point(279, 82)
        Me.dtpbirthdt.Name = "dtpbirthdt"
        Me.dtpbirthdt.ShowCheckBox = True
        Me.dtpbirthdt.Size = New System.Drawing.Size(101, 20)
        Me.dtpbirthdt.TabIndex = 12
        '
        'txtaptfor
        '
        Me.txtaptfor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtaptfor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtaptfor.Location = New System.Drawing.Point(116, 126)
        Me.txtaptfor.Name = "txtaptfor"
        Me.txtaptfor.Size = New System.Drawing.Size(335, 20)
        Me.txtaptfor.TabIndex = 17
        Me.txtaptfor.Tag = "area"
        '
        'cmbcitytownvillage
        '
        Me.cmbcitytownvillage.FormattingEnabled = True
        Me.cmbcitytownvillage.Location = New System.Drawing.Point(612, 82)
        Me.cmbcitytownvillage.Name = "cmbcitytownvillage"
        Me.cmbcitytownvillage.Size = New System.Drawing.Size(157, 21)
        Me.cmbcitytownvillage.Sorted = True
        Me.cmbcitytownvillage.TabIndex = 21
        Me.cmbcitytownvillage.Tag = "city"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(502, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 15)
        Me.Label15.TabIndex = 144
        Me.Label15.Text = "City/Town/Village"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(569, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 15)
        Me.Label16.TabIndex = 142
        Me.Label16.Text = "Area"
        '
        'txtarea
        '
        Me.txtarea.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtarea.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtarea.Location = New System.Drawing.Point(612, 61)
        Me.txtarea.Name = "txtarea"
        Me.txtarea.ReadOnly = True
        Me.txtarea.Size = New System.Drawing.Size(157, 20)
        Me.txtarea.TabIndex = 20
        Me.txtarea.Tag = "area"
        '
        'txtappno
        '
        Me.txtappno.BackColor = System.Drawing.Color.White
        Me.txtappno.Location = New System.Drawing.Point(355, 40)
        Me.txtappno.Name = "txtappno"
        Me.txtappno.ReadOnly = True
        Me.txtappno.Size = New System.Drawing.Size(97, 20)
        Me.txtappno.TabIndex = 900
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(256, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 15)
        Me.Label14.TabIndex = 139
        Me.Label14.Text = "Appointment ID"
        '
        'cmbaptstatus
        '
        Me.cmbaptstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbaptstatus.FormattingEnabled = True
        Me.cmbaptstatus.Items.AddRange(New Object() {"Waiting", "Cancelled", "Scheduled", "Finished"})
        Me.cmbaptstatus.Location = New System.Drawing.Point(612, 147)
        Me.cmbaptstatus.Name = "cmbaptstatus"
        Me.cmbaptstatus.Size = New System.Drawing.Size(157, 21)
        Me.cmbaptstatus.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(487, 152)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 15)
        Me.Label13.TabIndex = 137
        Me.Label13.Text = "Appointment Status"
        '
        'txtampm
        '
        Me.txtampm.BackColor = System.Drawing.Color.White
        Me.txtampm.Items.Add("A.M.")
        Me.txtampm.Items.Add("P.M.")
        Me.txtampm.Location = New System.Drawing.Point(386, 105)
        Me.txtampm.Name = "txtampm"
        Me.txtampm.ReadOnly = True
        Me.txtampm.Size = New System.Drawing.Size(65, 20)
        Me.txtampm.TabIndex = 16
        Me.txtampm.Text = "A.M."
        '
        'cmbdoctor
        '
        Me.cmbdoctor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(116, 147)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(335, 21)
        Me.cmbdoctor.TabIndex = 18
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(65, 149)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 15)
        Me.Label12.TabIndex = 134
        Me.Label12.Text = "Doctor"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(612, 40)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.ReadOnly = True
        Me.txtaddress.Size = New System.Drawing.Size(380, 20)
        Me.txtaddress.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(549, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Address"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(551, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Contact"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(60, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 15)
        Me.Label11.TabIndex = 132
        Me.Label11.Text = "Apt. For"
        '
        'txtcontact
        '
        Me.txtcontact.Location = New System.Drawing.Point(612, 104)
        Me.txtcontact.MaxLength = 10
        Me.txtcontact.Name = "txtcontact"
        Me.txtcontact.ReadOnly = True
        Me.txtcontact.Size = New System.Drawing.Size(157, 20)
        Me.txtcontact.TabIndex = 22
        '
        'txtaptime
        '
        Me.txtaptime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtaptime.Location = New System.Drawing.Point(341, 105)
        Me.txtaptime.Mask = "90:00"
        Me.txtaptime.Name = "txtaptime"
        Me.txtaptime.Size = New System.Drawing.Size(39, 20)
        Me.txtaptime.TabIndex = 15
        Me.txtaptime.ValidatingType = GetType(Date)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(557, 130)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Ref By"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(275, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 15)
        Me.Label10.TabIndex = 130
        Me.Label10.Text = "Apt. Time"
        '
        'cmbrefby
        '
        Me.cmbrefby.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbrefby.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbrefby.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbrefby.FormattingEnabled = True
        Me.cmbrefby.Location = New System.Drawing.Point(612, 125)
        Me.cmbrefby.Name = "cmbrefby"
        Me.cmbrefby.Size = New System.Drawing.Size(157, 21)
        Me.cmbrefby.TabIndex = 23
        '
        'ADDPBOX
        '
        Me.ADDPBOX.BackColor = System.Drawing.Color.Transparent
        Me.ADDPBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADDPBOX.Image = My.Resources.Resources.Symbol___Add1
        Me.ADDPBOX.Location = New System.Drawing.Point(775, 122)
        Me.ADDPBOX.Name = "ADDPBOX"
        Me.ADDPBOX.Size = New System.Drawing.Size(27, 28)
        Me.ADDPBOX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ADDPBOX.TabIndex = 127
        Me.ADDPBOX.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(52, 107)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 15)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "Apt. Date"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(417, 82)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(35, 20)
        Me.txtage.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(386, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 15)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Age"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(217, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Birthdate"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(62, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Gender"
        '
        'txtname
        '
        Me.txtname.BackColor = System.Drawing.Color.White
        Me.txtname.Location = New System.Drawing.Point(116, 61)
        Me.txtname.Name = "txtname"
        Me.txtname.ReadOnly = True
        Me.txtname.Size = New System.Drawing.Size(336, 20)
        Me.txtname.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(72, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Name"
        '
        'dtpapt
        '
        Me.dtpapt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpapt.Location = New System.Drawing.Point(116, 105)
        Me.dtpapt.Name = "dtpapt"
        Me.dtpapt.Size = New System.Drawing.Size(96, 20)
        Me.dtpapt.TabIndex = 14
        '
        'ButtonNew
        '
        Me.ButtonNew.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonNew.Location = New System.Drawing.Point(16, 1)
        Me.ButtonNew.Name = "ButtonNew"
        Me.ButtonNew.Size = New System.Drawing.Size(105, 35)
        Me.ButtonNew.TabIndex = 1
        Me.ButtonNew.Text = "New Patient (F1)"
        Me.ButtonNew.UseVisualStyleBackColor = False
        '
        'ButtonRegPatient
        '
        Me.ButtonRegPatient.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonRegPatient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRegPatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRegPatient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRegPatient.Location = New System.Drawing.Point(121, 1)
        Me.ButtonRegPatient.Name = "ButtonRegPatient"
        Me.ButtonRegPatient.Size = New System.Drawing.Size(98, 35)
        Me.ButtonRegPatient.TabIndex = 2
        Me.ButtonRegPatient.Text = "Reg. Patient (F3)"
        Me.ButtonRegPatient.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSave.Location = New System.Drawing.Point(219, 1)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(82, 35)
        Me.ButtonSave.TabIndex = 3
        Me.ButtonSave.Text = "Save (F2)"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonClose.Location = New System.Drawing.Point(301, 1)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(82, 35)
        Me.ButtonClose.TabIndex = 4
        Me.ButtonClose.Text = "Full View (F4)"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'dgvappointment
        '
        Me.dgvappointment.AllowUserToAddRows = False
        Me.dgvappointment.AllowUserToDeleteRows = False
        Me.dgvappointment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvappointment.BackgroundColor = System.Drawing.Color.White
        Me.dgvappointment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvappointment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.todayno, Me.aptid, Me.patientname, Me.newold, Me.time, Me.dur, Me.doctor, Me.aptfor})
        Me.dgvappointment.Location = New System.Drawing.Point(3, 54)
        Me.dgvappointment.Name = "dgvappointment"
        Me.dgvappointment.RowHeadersVisible = False
        Me.dgvappointment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvappointment.Size = New System.Drawing.Size(506, 462)
        Me.dgvappointment.TabIndex = 36
        '
        'todayno
        '
        Me.todayno.HeaderText = "Today's No"
        Me.todayno.Name = "todayno"
        '
        'aptid
        '
        Me.aptid.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.aptid.HeaderText = "APT ID"
        Me.aptid.Name = "aptid"
        Me.aptid.Visible = False
        '
        'patientname
        '
        Me.patientname.HeaderText = "Patient Name"
        Me.patientname.Name = "patientname"
        '
        'newold
        '
        Me.newold.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.newold.HeaderText = "New/Followup"
        Me.newold.Name = "newold"
        Me.newold.Width = 101
        '
        'time
        '
        Me.time.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.time.HeaderText = "Time"
        Me.time.Name = "time"
        Me.time.Width = 55
        '
        'dur
        '
        Me.dur.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dur.HeaderText = "Duration"
        Me.dur.Name = "dur"
        Me.dur.Width = 72
        '
        'doctor
        '
        Me.doctor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.doctor.HeaderText = "Doctor"
        Me.doctor.Name = "doctor"
        Me.doctor.Width = 64
        '
        'aptfor
        '
        Me.aptfor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.aptfor.HeaderText = "Apt Detail"
        Me.aptfor.Name = "aptfor"
        Me.aptfor.Width = 78
        '
        'dgvfollowup
        '
        Me.dgvfollowup.AllowUserToAddRows = False
        Me.dgvfollowup.AllowUserToDeleteRows = False
        Me.dgvfollowup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvfollowup.BackgroundColor = System.Drawing.Color.White
        Me.dgvfollowup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvfollowup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.visitno, Me.visitdate, Me.patientid, Me.pname, Me.contactno, Me.dr, Me.followvisitdate})
        Me.dgvfollowup.Location = New System.Drawing.Point(0, 54)
        Me.dgvfollowup.Name = "dgvfollowup"
        Me.dgvfollowup.RowHeadersVisible = False
        Me.dgvfollowup.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvfollowup.Size = New System.Drawing.Size(479, 462)
        Me.dgvfollowup.TabIndex = 37
        '
        'visitno
        '
        Me.visitno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.visitno.HeaderText = "Visit No"
        Me.visitno.Name = "visitno"
        Me.visitno.Width = 68
        '
        'visitdate
        '
        Me.visitdate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.visitdate.HeaderText = "Visit Date"
        Me.visitdate.Name = "visitdate"
        Me.visitdate.Width = 77
        '
        'patientid
        '
        Me.patientid.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.patientid.HeaderText = "Patient ID"
        Me.patientid.Name = "patientid"
        Me.patientid.Width = 79
        '
        'pname
        '
        Me.pname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.pname.HeaderText = "Patient Name"
        Me.pname.Name = "pname"
        Me.pname.Width = 96
        '
        'contactno
        '
        Me.contactno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.contactno.HeaderText = "Contact No"
        Me.contactno.Name = "contactno"
        Me.contactno.Width = 86
        '
        'dr
        '
        Me.dr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dr.HeaderText = "Doctor"
        Me.dr.Name = "dr"
        Me.dr.Width = 64
        '
        'followvisitdate
        '
        Me.followvisitdate.HeaderText = "FollowupDate"
        Me.followvisitdate.Name = "followvisitdate"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(383, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 35)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Close (F5)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'cmbaptdoctor
        '
        Me.cmbaptdoctor.FormattingEnabled = True
        Me.cmbaptdoctor.Location = New System.Drawing.Point(3, 26)
        Me.cmbaptdoctor.Name = "cmbaptdoctor"
        Me.cmbaptdoctor.Size = New System.Drawing.Size(143, 21)
        Me.cmbaptdoctor.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 153
        Me.Label1.Text = "Doctor"
        '
        'ButtonSearch
        '
        Me.ButtonSearch.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSearch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSearch.Location = New System.Drawing.Point(359, 24)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(73, 24)
        Me.ButtonSearch.TabIndex = 28
        Me.ButtonSearch.Text = "Search"
        Me.ButtonSearch.UseVisualStyleBackColor = False
        '
        'ButtonClear
        '
        Me.ButtonClear.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonClear.Location = New System.Drawing.Point(436, 24)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(73, 24)
        Me.ButtonClear.TabIndex = 29
        Me.ButtonClear.Text = "Clear"
        Me.ButtonClear.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(7, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 13)
        Me.Label17.TabIndex = 156
        Me.Label17.Text = "Followup on "
        '
        'Followdate
        '
        Me.Followdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Followdate.Location = New System.Drawing.Point(9, 27)
        Me.Followdate.Name = "Followdate"
        Me.Followdate.Size = New System.Drawing.Size(77, 20)
        Me.Followdate.TabIndex = 30
        '
        'ButtonFollowSearch
        '
        Me.ButtonFollowSearch.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonFollowSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFollowSearch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFollowSearch.Location = New System.Drawing.Point(302, 24)
        Me.ButtonFollowSearch.Name = "ButtonFollowSearch"
        Me.ButtonFollowSearch.Size = New System.Drawing.Size(61, 24)
        Me.ButtonFollowSearch.TabIndex = 33
        Me.ButtonFollowSearch.Text = "Search"
        Me.ButtonFollowSearch.UseVisualStyleBackColor = False
        '
        'ButtonFollowClear
        '
        Me.ButtonFollowClear.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonFollowClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFollowClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFollowClear.Location = New System.Drawing.Point(370, 24)
        Me.ButtonFollowClear.Name = "ButtonFollowClear"
        Me.ButtonFollowClear.Size = New System.Drawing.Size(45, 24)
        Me.ButtonFollowClear.TabIndex = 34
        Me.ButtonFollowClear.Text = "Clear"
        Me.ButtonFollowClear.UseVisualStyleBackColor = False
        '
        'cmbgender
        '
        Me.cmbgender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgender.FormattingEnabled = True
        Me.cmbgender.Items.AddRange(New Object() {"", "MALE", "FEMALE", "OTHER"})
        Me.cmbgender.Location = New System.Drawing.Point(116, 82)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(96, 21)
        Me.cmbgender.TabIndex = 11
        '
        'lblpatientid
        '
        Me.lblpatientid.AutoSize = True
        Me.lblpatientid.Location = New System.Drawing.Point(12, 68)
        Me.lblpatientid.Name = "lblpatientid"
        Me.lblpatientid.Size = New System.Drawing.Size(47, 13)
        Me.lblpatientid.TabIndex = 161
        Me.lblpatientid.Text = "patientid"
        Me.lblpatientid.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(452, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 14)
        Me.Label18.TabIndex = 162
        Me.Label18.Text = "yrs"
        '
        'dgvaptdate
        '
        Me.dgvaptdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dgvaptdate.Location = New System.Drawing.Point(152, 28)
        Me.dgvaptdate.Name = "dgvaptdate"
        Me.dgvaptdate.Size = New System.Drawing.Size(96, 20)
        Me.dgvaptdate.TabIndex = 26
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(149, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 164
        Me.Label19.Text = "Date From"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(174, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 166
        Me.Label20.Text = "Doctor"
        '
        'cmbdrfollow
        '
        Me.cmbdrfollow.FormattingEnabled = True
        Me.cmbdrfollow.Location = New System.Drawing.Point(173, 26)
        Me.cmbdrfollow.Name = "cmbdrfollow"
        Me.cmbdrfollow.Size = New System.Drawing.Size(121, 21)
        Me.cmbdrfollow.TabIndex = 32
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(246, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 13)
        Me.Label21.TabIndex = 167
        Me.Label21.Text = "Total Followup :"
        '
        'lblfollowtotal
        '
        Me.lblfollowtotal.AutoSize = True
        Me.lblfollowtotal.Location = New System.Drawing.Point(350, 4)
        Me.lblfollowtotal.Name = "lblfollowtotal"
        Me.lblfollowtotal.Size = New System.Drawing.Size(31, 13)
        Me.lblfollowtotal.TabIndex = 168
        Me.lblfollowtotal.Text = "Total"
        '
        'ButtonAddAppoint
        '
        Me.ButtonAddAppoint.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonAddAppoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAddAppoint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAddAppoint.Location = New System.Drawing.Point(421, 24)
        Me.ButtonAddAppoint.Name = "ButtonAddAppoint"
        Me.ButtonAddAppoint.Size = New System.Drawing.Size(58, 24)
        Me.ButtonAddAppoint.TabIndex = 35
        Me.ButtonAddAppoint.Text = "Appoint"
        Me.ButtonAddAppoint.UseVisualStyleBackColor = False
        '
        'ButtonSMS
        '
        Me.ButtonSMS.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSMS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSMS.Location = New System.Drawing.Point(465, 1)
        Me.ButtonSMS.Name = "ButtonSMS"
        Me.ButtonSMS.Size = New System.Drawing.Size(82, 35)
        Me.ButtonSMS.TabIndex = 6
        Me.ButtonSMS.Text = "SMS"
        Me.ButtonSMS.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(547, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 35)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "MR Appointment (F6)"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(251, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 13)
        Me.Label22.TabIndex = 173
        Me.Label22.Text = "To"
        '
        'dgvaptto
        '
        Me.dgvaptto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dgvaptto.Location = New System.Drawing.Point(254, 28)
        Me.dgvaptto.Name = "dgvaptto"
        Me.dgvaptto.Size = New System.Drawing.Size(96, 20)
        Me.dgvaptto.TabIndex = 27
        '
        'Followto
        '
        Me.Followto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Followto.Location = New System.Drawing.Point(90, 27)
        Me.Followto.Name = "Followto"
        Me.Followto.Size = New System.Drawing.Size(77, 20)
        Me.Followto.TabIndex = 31
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(90, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 13)
        Me.Label23.TabIndex = 175
        Me.Label23.Text = "To"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(-1, 200)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvappointment)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmbaptdoctor)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label22)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonSearch)
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvaptto)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonClear)
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvaptdate)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label19)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvfollowup)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Followto)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label17)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label23)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Followdate)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonFollowSearch)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonFollowClear)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonAddAppoint)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cmbdrfollow)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblfollowtotal)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label20)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label21)
        Me.SplitContainer1.Size = New System.Drawing.Size(1009, 519)
        Me.SplitContainer1.SplitterDistance = 516
        Me.SplitContainer1.TabIndex = 176
        '
        'ButtonReceipt
        '
        Me.ButtonReceipt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReceipt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonReceipt.Location = New System.Drawing.Point(666, 1)
        Me.ButtonReceipt.Name = "ButtonReceipt"
        Me.ButtonReceipt.Size = New System.Drawing.Size(82, 35)
        Me.ButtonReceipt.TabIndex = 8
        Me.ButtonReceipt.Text = "Receipt (F7)"
        Me.ButtonReceipt.UseVisualStyleBackColor = False
        '
        'txtpressure
        '
        Me.txtpressure.Location = New System.Drawing.Point(350, 177)
        Me.txtpressure.Mask = "000/000"
        Me.txtpressure.Name = "txtpressure"
        Me.txtpressure.Size = New System.Drawing.Size(49, 20)
        Me.txtpressure.TabIndex = 179
        '
        'txtrbs
        '
        Me.txtrbs.Location = New System.Drawing.Point(896, 177)
        Me.txtrbs.MaxLength = 3
        Me.txtrbs.Name = "txtrbs"
        Me.txtrbs.Size = New System.Drawing.Size(50, 20)
        Me.txtrbs.TabIndex = 183
        Me.txtrbs.Tag = ""
        '
        'txtresp
        '
        Me.txtresp.Location = New System.Drawing.Point(753, 177)
        Me.txtresp.MaxLength = 3
        Me.txtresp.Name = "txtresp"
        Me.txtresp.Size = New System.Drawing.Size(55, 20)
        Me.txtresp.TabIndex = 182
        Me.txtresp.Tag = ""
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(241, 177)
        Me.txtweight.MaxLength = 4
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(28, 20)
        Me.txtweight.TabIndex = 178
        Me.txtweight.Tag = ""
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(275, 179)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(71, 15)
        Me.Label47.TabIndex = 186
        Me.Label47.Text = "BP (mmHg)"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(673, 180)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(76, 15)
        Me.Label50.TabIndex = 189
        Me.Label50.Text = "Resp. (BPM)"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txttemprature
        '
        Me.txttemprature.Location = New System.Drawing.Point(613, 177)
        Me.txttemprature.MaxLength = 4
        Me.txttemprature.Name = "txttemprature"
        Me.txttemprature.Size = New System.Drawing.Size(50, 20)
        Me.txttemprature.TabIndex = 181
        Me.txttemprature.Tag = ""
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(820, 179)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(73, 15)
        Me.Label51.TabIndex = 190
        Me.Label51.Text = "RBS (mg/dl)"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(545, 180)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(63, 15)
        Me.Label49.TabIndex = 188
        Me.Label49.Text = "Temp. (F*)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtplus
        '
        Me.txtplus.Location = New System.Drawing.Point(485, 177)
        Me.txtplus.MaxLength = 3
        Me.txtplus.Name = "txtplus"
        Me.txtplus.Size = New System.Drawing.Size(50, 20)
        Me.txtplus.TabIndex = 180
        Me.txtplus.Tag = ""
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(405, 179)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(76, 15)
        Me.Label48.TabIndex = 187
        Me.Label48.Text = "Pulse (BPM)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(162, 179)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(76, 15)
        Me.Label45.TabIndex = 185
        Me.Label45.Text = "Weight (Kg.)"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(117, 177)
        Me.txtheight.MaxLength = 3
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(35, 20)
        Me.txtheight.TabIndex = 177
        Me.txtheight.Tag = ""
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(34, 179)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(76, 15)
        Me.Label44.TabIndex = 184
        Me.Label44.Text = "Height (Cm.)"
        '
        'ButtonQuickSMS
        '
        Me.ButtonQuickSMS.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonQuickSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQuickSMS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonQuickSMS.Location = New System.Drawing.Point(748, 1)
        Me.ButtonQuickSMS.Name = "ButtonQuickSMS"
        Me.ButtonQuickSMS.Size = New System.Drawing.Size(95, 35)
        Me.ButtonQuickSMS.TabIndex = 191
        Me.ButtonQuickSMS.Text = "Quick SMS (F8)"
        Me.ButtonQuickSMS.UseVisualStyleBackColor = False
        '
        'ComboBoxAppointType
        '
        Me.ComboBoxAppointType.FormattingEnabled = True
        Me.ComboBoxAppointType.Items.AddRange(New Object() {"Followup", "New"})
        Me.ComboBoxAppointType.Location = New System.Drawing.Point(116, 39)
        Me.ComboBoxAppointType.Name = "ComboBoxAppointType"
        Me.ComboBoxAppointType.Size = New System.Drawing.Size(98, 21)
        Me.ComboBoxAppointType.Sorted = True
        Me.ComboBoxAppointType.TabIndex = 9
        Me.ComboBoxAppointType.Tag = "city"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(30, 42)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 15)
        Me.Label24.TabIndex = 193
        Me.Label24.Text = "Appointment"
        '
        'ButtonTodayRx
        '
        Me.ButtonTodayRx.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonTodayRx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTodayRx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTodayRx.Location = New System.Drawing.Point(843, 1)
        Me.ButtonTodayRx.Name = "ButtonTodayRx"
        Me.ButtonTodayRx.Size = New System.Drawing.Size(131, 35)
        Me.ButtonTodayRx.TabIndex = 901
        Me.ButtonTodayRx.Text = "Today Prescription (F9)"
        Me.ButtonTodayRx.UseVisualStyleBackColor = False
        '
        'Appointment_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(1004, 722)
        Me.Controls.Add(Me.ButtonTodayRx)
        Me.Controls.Add(Me.ComboBoxAppointType)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.ButtonQuickSMS)
        Me.Controls.Add(Me.txtpressure)
        Me.Controls.Add(Me.txtrbs)
        Me.Controls.Add(Me.txtresp)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.txttemprature)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.txtplus)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.ButtonReceipt)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonSMS)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lblpatientid)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonRegPatient)
        Me.Controls.Add(Me.ButtonNew)
        Me.Controls.Add(Me.dtpapt)
        Me.Controls.Add(Me.dtpbirthdt)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.txtaptfor)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbcitytownvillage)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtarea)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtappno)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbaptstatus)
        Me.Controls.Add(Me.ADDPBOX)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cmbrefby)
        Me.Controls.Add(Me.txtampm)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtaptime)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.txtcontact)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label6)
        Me.KeyPreview = True
        Me.Name = "Appointment_New"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointment"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ADDPBOX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvappointment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvfollowup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpapt As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpbirthdt As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtaptfor As System.Windows.Forms.TextBox
    Friend WithEvents cmbcitytownvillage As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtarea As System.Windows.Forms.TextBox
    Friend WithEvents txtappno As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbaptstatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtampm As System.Windows.Forms.DomainUpDown
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtcontact As System.Windows.Forms.TextBox
    Friend WithEvents txtaptime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbrefby As System.Windows.Forms.ComboBox
    Friend WithEvents ADDPBOX As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonNew As System.Windows.Forms.Button
    Friend WithEvents ButtonRegPatient As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents dgvappointment As System.Windows.Forms.DataGridView
    Friend WithEvents dgvfollowup As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbaptdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Followdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonFollowSearch As System.Windows.Forms.Button
    Friend WithEvents ButtonFollowClear As System.Windows.Forms.Button
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox
    Friend WithEvents lblpatientid As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dgvaptdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmbdrfollow As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblfollowtotal As System.Windows.Forms.Label
    Friend WithEvents ButtonAddAppoint As System.Windows.Forms.Button
    Friend WithEvents ButtonSMS As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents dgvaptto As System.Windows.Forms.DateTimePicker
    Friend WithEvents Followto As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ButtonReceipt As System.Windows.Forms.Button
    Friend WithEvents txtpressure As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrbs As System.Windows.Forms.TextBox
    Friend WithEvents txtresp As System.Windows.Forms.TextBox
    Friend WithEvents txtweight As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txttemprature As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtplus As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtheight As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents visitno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visitdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents contactno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents followvisitdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonQuickSMS As System.Windows.Forms.Button
    Friend WithEvents todayno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents aptid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents newold As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doctor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents aptfor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboBoxAppointType As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ButtonTodayRx As System.Windows.Forms.Button
End Class
End Namespace
