Namespace gp
Partial Class PatientReg
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnaddallergy = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.druglist = New System.Windows.Forms.ListView
        Me.cmbdrincharge = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.patientphoto = New System.Windows.Forms.PictureBox
        Me.txtallergyother = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtallergy = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbOccupation = New System.Windows.Forms.ComboBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ADDPBOX = New System.Windows.Forms.PictureBox
        Me.cmbbloodgroup = New System.Windows.Forms.ComboBox
        Me.txtrelation = New System.Windows.Forms.TextBox
        Me.txtfamilyid = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbreferedby = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbfamilyname = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtemail = New System.Windows.Forms.TextBox
        Me.txtcontactno = New System.Windows.Forms.TextBox
        Me.txtpin = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtarea = New System.Windows.Forms.TextBox
        Me.txtcountry = New System.Windows.Forms.TextBox
        Me.cmbcitytownvillage = New System.Windows.Forms.ComboBox
        Me.cmbstate = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtaddress = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtdays = New System.Windows.Forms.TextBox
        Me.txtmonth = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.CMBGENDER = New System.Windows.Forms.TextBox
        Me.BIRTHDATECHK = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtpatientid = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtage = New System.Windows.Forms.TextBox
        Me.dtpregdt = New System.Windows.Forms.DateTimePicker
        Me.Label12 = New System.Windows.Forms.Label
        Me.dtpbirthdt = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtpatientname = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.btnclose = New System.Windows.Forms.Button
        Me.btndelete = New System.Windows.Forms.Button
        Me.btnedit = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.btnnew = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmbalcohol = New System.Windows.Forms.ComboBox
        Me.cmbsmoke = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.cmbtobacco = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnsticker = New System.Windows.Forms.Button
        Me.txtcontactno2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.ButtonSearch = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBoxAadhar = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBoxRation = New System.Windows.Forms.TextBox
        Me.TextBoxMotherName = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ComboBoxMarital = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBoxMRN = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBoxCountryBirth = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBoxEMRGName = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBoxEMRGContactNo = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBoxEMRGRelation = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBoxReferenceNo = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBoxNIB = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        CType(Me.btnaddallergy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.patientphoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADDPBOX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnaddallergy
        '
        Me.btnaddallergy.BackColor = System.Drawing.Color.Transparent
        Me.btnaddallergy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnaddallergy.Image = My.Resources.Resources.Symbol___Add1
        Me.btnaddallergy.Location = New System.Drawing.Point(740, 458)
        Me.btnaddallergy.Name = "btnaddallergy"
        Me.btnaddallergy.Size = New System.Drawing.Size(27, 28)
        Me.btnaddallergy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnaddallergy.TabIndex = 364
        Me.btnaddallergy.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.Symbol___Add1
        Me.PictureBox5.Location = New System.Drawing.Point(746, 278)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(27, 28)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 363
        Me.PictureBox5.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.druglist)
        Me.Panel2.Location = New System.Drawing.Point(499, 255)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(424, 198)
        Me.Panel2.TabIndex = 48
        Me.Panel2.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(244, 167)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 28)
        Me.Button1.TabIndex = 143
        Me.Button1.Text = "Cancel"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(113, 167)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(117, 28)
        Me.Button4.TabIndex = 142
        Me.Button4.Text = "Add"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'druglist
        '
        Me.druglist.CheckBoxes = True
        Me.druglist.FullRowSelect = True
        Me.druglist.LabelWrap = False
        Me.druglist.Location = New System.Drawing.Point(3, 4)
        Me.druglist.Name = "druglist"
        Me.druglist.Size = New System.Drawing.Size(418, 157)
        Me.druglist.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.druglist.TabIndex = 0
        Me.druglist.UseCompatibleStateImageBehavior = False
        Me.druglist.View = System.Windows.Forms.View.List
        '
        'cmbdrincharge
        '
        Me.cmbdrincharge.FormattingEnabled = True
        Me.cmbdrincharge.Location = New System.Drawing.Point(544, 32)
        Me.cmbdrincharge.Name = "cmbdrincharge"
        Me.cmbdrincharge.Size = New System.Drawing.Size(175, 21)
        Me.cmbdrincharge.TabIndex = 38
        Me.cmbdrincharge.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(541, 14)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(98, 15)
        Me.Label71.TabIndex = 361
        Me.Label71.Text = "Doctor Incharge"
        Me.Label71.Visible = False
        '
        'patientphoto
        '
        Me.patientphoto.BackColor = System.Drawing.Color.Transparent
        Me.patientphoto.Location = New System.Drawing.Point(792, 3)
        Me.patientphoto.Name = "patientphoto"
        Me.patientphoto.Size = New System.Drawing.Size(131, 151)
        Me.patientphoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.patientphoto.TabIndex = 359
        Me.patientphoto.TabStop = False
        '
        'txtallergyother
        '
        Me.txtallergyother.Location = New System.Drawing.Point(116, 466)
        Me.txtallergyother.Name = "txtallergyother"
        Me.txtallergyother.Size = New System.Drawing.Size(281, 20)
        Me.txtallergyother.TabIndex = 44
        Me.txtallergyother.Tag = "Allergy"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 468)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 15)
        Me.Label2.TabIndex = 358
        Me.Label2.Text = "Allergy [Other]"
        '
        'txtallergy
        '
        Me.txtallergy.Location = New System.Drawing.Point(500, 463)
        Me.txtallergy.Name = "txtallergy"
        Me.txtallergy.Size = New System.Drawing.Size(237, 20)
        Me.txtallergy.TabIndex = 45
        Me.txtallergy.Tag = "Allergy"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(398, 467)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 15)
        Me.Label9.TabIndex = 357
        Me.Label9.Text = "Medicine Allergy"
        '
        'cmbOccupation
        '
        Me.cmbOccupation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbOccupation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbOccupation.FormattingEnabled = True
        Me.cmbOccupation.Items.AddRange(New Object() {"Agriculture", "Business Man", "Corporator", "Engineer", "Farmer", "Government Service", "Housewife", "Medical Service", "Military", "Private Service", "Retired", "Selfemployed", "Student", "Teacher"})
        Me.cmbOccupation.Location = New System.Drawing.Point(258, 285)
        Me.cmbOccupation.Name = "cmbOccupation"
        Me.cmbOccupation.Size = New System.Drawing.Size(140, 21)
        Me.cmbOccupation.TabIndex = 34
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(178, 287)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(72, 15)
        Me.Label68.TabIndex = 354
        Me.Label68.Text = "Occupation"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.search_icon
        Me.PictureBox1.Location = New System.Drawing.Point(282, 262)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 353
        Me.PictureBox1.TabStop = False
        '
        'ADDPBOX
        '
        Me.ADDPBOX.BackColor = System.Drawing.Color.Transparent
        Me.ADDPBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADDPBOX.Image = My.Resources.Resources.Symbol___Add1
        Me.ADDPBOX.Location = New System.Drawing.Point(258, 262)
        Me.ADDPBOX.Name = "ADDPBOX"
        Me.ADDPBOX.Size = New System.Drawing.Size(23, 22)
        Me.ADDPBOX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ADDPBOX.TabIndex = 352
        Me.ADDPBOX.TabStop = False
        '
        'cmbbloodgroup
        '
        Me.cmbbloodgroup.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbbloodgroup.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbbloodgroup.FormattingEnabled = True
        Me.cmbbloodgroup.Items.AddRange(New Object() {"A -", "A +", "AB -", "AB +", "B -", "B +", "O -", "O +"})
        Me.cmbbloodgroup.Location = New System.Drawing.Point(119, 285)
        Me.cmbbloodgroup.Name = "cmbbloodgroup"
        Me.cmbbloodgroup.Size = New System.Drawing.Size(47, 21)
        Me.cmbbloodgroup.Sorted = True
        Me.cmbbloodgroup.TabIndex = 33
        Me.cmbbloodgroup.Tag = "BloodGroup"
        '
        'txtrelation
        '
        Me.txtrelation.AutoCompleteCustomSource.AddRange(New String() {"AUNTY", "BROTHER", "COUSIN", "DAUGHTER", "DAUGHTER IN LAW", "FATHER", "FAMILY DOCTOR", "FAMILY MEMBER", "FRIEND", "GRAND DAUGHTER ", "GRAND FATHER", "GRAND MOTHER", "GRAND SON", "HUSBAND", "MOTHER", "NIECE", "NEPHEWS", "SISTER", "SON", "SELF", "UNCLE", "WIFE"})
        Me.txtrelation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtrelation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtrelation.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtrelation.Location = New System.Drawing.Point(499, 262)
        Me.txtrelation.Name = "txtrelation"
        Me.txtrelation.Size = New System.Drawing.Size(240, 20)
        Me.txtrelation.TabIndex = 32
        Me.txtrelation.Tag = "Relation"
        '
        'txtfamilyid
        '
        Me.txtfamilyid.BackColor = System.Drawing.Color.White
        Me.txtfamilyid.Location = New System.Drawing.Point(334, 263)
        Me.txtfamilyid.Name = "txtfamilyid"
        Me.txtfamilyid.Size = New System.Drawing.Size(64, 20)
        Me.txtfamilyid.TabIndex = 31
        Me.txtfamilyid.Tag = "Familyid"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(311, 266)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 15)
        Me.Label24.TabIndex = 351
        Me.Label24.Text = "ID"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 289)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 15)
        Me.Label22.TabIndex = 350
        Me.Label22.Text = "Blood Group"
        '
        'cmbreferedby
        '
        Me.cmbreferedby.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbreferedby.FormattingEnabled = True
        Me.cmbreferedby.Location = New System.Drawing.Point(499, 284)
        Me.cmbreferedby.Name = "cmbreferedby"
        Me.cmbreferedby.Size = New System.Drawing.Size(240, 21)
        Me.cmbreferedby.Sorted = True
        Me.cmbreferedby.TabIndex = 35
        Me.cmbreferedby.Tag = "RefBy"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(404, 286)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 15)
        Me.Label10.TabIndex = 349
        Me.Label10.Text = "Ref. By"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(404, 265)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 15)
        Me.Label11.TabIndex = 348
        Me.Label11.Text = "Relation"
        '
        'cmbfamilyname
        '
        Me.cmbfamilyname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbfamilyname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbfamilyname.FormattingEnabled = True
        Me.cmbfamilyname.Location = New System.Drawing.Point(119, 262)
        Me.cmbfamilyname.Name = "cmbfamilyname"
        Me.cmbfamilyname.Size = New System.Drawing.Size(134, 21)
        Me.cmbfamilyname.TabIndex = 30
        Me.cmbfamilyname.Tag = "Familyname"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 266)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 15)
        Me.Label8.TabIndex = 347
        Me.Label8.Text = "Family Name"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(404, 223)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 15)
        Me.Label13.TabIndex = 340
        Me.Label13.Text = "Email"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 223)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 15)
        Me.Label17.TabIndex = 339
        Me.Label17.Text = "Contact No"
        '
        'txtemail
        '
        Me.txtemail.Location = New System.Drawing.Point(498, 219)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(241, 20)
        Me.txtemail.TabIndex = 27
        Me.txtemail.Tag = "Email"
        '
        'txtcontactno
        '
        Me.txtcontactno.Location = New System.Drawing.Point(119, 220)
        Me.txtcontactno.MaxLength = 10
        Me.txtcontactno.Name = "txtcontactno"
        Me.txtcontactno.Size = New System.Drawing.Size(90, 20)
        Me.txtcontactno.TabIndex = 24
        Me.txtcontactno.Tag = "ContactNo"
        '
        'txtpin
        '
        Me.txtpin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtpin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtpin.Location = New System.Drawing.Point(498, 177)
        Me.txtpin.Name = "txtpin"
        Me.txtpin.Size = New System.Drawing.Size(241, 20)
        Me.txtpin.TabIndex = 21
        Me.txtpin.Tag = "Pin"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(405, 158)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 15)
        Me.Label16.TabIndex = 334
        Me.Label16.Text = "Area"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(404, 201)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 15)
        Me.Label14.TabIndex = 336
        Me.Label14.Text = "Country"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(404, 179)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 15)
        Me.Label15.TabIndex = 335
        Me.Label15.Text = "Pin"
        '
        'txtarea
        '
        Me.txtarea.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtarea.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtarea.Location = New System.Drawing.Point(498, 155)
        Me.txtarea.Name = "txtarea"
        Me.txtarea.Size = New System.Drawing.Size(241, 20)
        Me.txtarea.TabIndex = 19
        Me.txtarea.Tag = "Area"
        '
        'txtcountry
        '
        Me.txtcountry.AutoCompleteCustomSource.AddRange(New String() {"AFGHANISTAN", "ALBANIA", "ALGERIA", "AMERICAN SAMOA", "ANDORRA", "ANGOLA", "ANGUILLA", "ANTIGUA & BARBUDA", "ARGENTINA", "ARMENIA", "ARUBA", "AUSTRALIA", "AUSTRIA", "AZERBAIJAN", "BAHAMAS, THE", "BAHRAIN", "BANGLADESH", "BARBADOS", "BELARUS", "BELGIUM", "BELIZE", "BENIN", "BERMUDA", "BHUTAN", "BOLIVIA", "BOSNIA & HERZEGOVINA", "BOTSWANA", "BRAZIL", "BRITISH VIRGIN IS.", "BRUNEI", "BULGARIA", "BURKINA FASO", "BURMA", "BURUNDI", "CAMBODIA", "CAMEROON", "CANADA", "CAPE VERDE", "CAYMAN ISLANDS", "CENTRAL AFRICAN REP.", "CHAD", "CHILE", "CHINA", "COLOMBIA", "COMOROS", "CONGO, DEM. REP.", "CONGO, REPUB. OF THE", "COOK ISLANDS", "COSTA RICA", "COTE D'IVOIRE", "CROATIA", "CUBA", "CYPRUS", "CZECH REPUBLIC", "DENMARK", "DJIBOUTI", "DOMINICA", "DOMINICAN REPUBLIC", "EAST TIMOR", "ECUADOR", "EGYPT", "EL SALVADOR", "EQUATORIAL GUINEA", "ERITREA", "ESTONIA", "ETHIOPIA", "FAROE ISLANDS", "FIJI", "FINLAND", "FRANCE", "FRENCH GUIANA", "FRENCH POLYNESIA", "GABON", "GAMBIA, THE", "GAZA STRIP", "GEORGIA", "GERMANY", "GHANA", "GIBRALTAR", "GREECE", "GREENLAND", "GRENADA", "GUADELOUPE", "GUAM", "GUATEMALA", "GUERNSEY", "GUINEA", "GUINEA-BISSAU", "GUYANA", "HAITI", "HONDURAS", "HONG KONG", "HUNGARY", "ICELAND", "INDIA", "INDONESIA", "IRAN", "IRAQ", "IRELAND", "ISLE OF MAN", "ISRAEL", "ITALY", "JAMAICA", "JAPAN", "JERSEY", "JORDAN", "KAZAKHSTAN", "KENYA", "KIRIBATI", "KOREA, NORTH", "KOREA, SOUTH", "KUWAIT", "KYRGYZSTAN", "LAOS", "LATVIA", "LEBANON", "LESOTHO", "LIBERIA", "LIBYA", "LIECHTENSTEIN", "LITHUANIA", "LUXEMBOURG", "MACAU", "MACEDONIA", "MADAGASCAR", "MALAWI", "MALAYSIA", "MALDIVES", "MALI", "MALTA", "MARSHALL ISLANDS", "MARTINIQUE", "MAURITANIA", "MAURITIUS", "MAYOTTE", "MEXICO", "MICRONESIA, FED. ST.", "MOLDOVA", "MONACO", "MONGOLIA", "MONTSERRAT", "MOROCCO", "MOZAMBIQUE", "NAMIBIA", "NAURU", "NEPAL", "NETHERLANDS", "NETHERLANDS ANTILLES", "NEW CALEDONIA", "NEW ZEALAND", "NICARAGUA", "NIGER", "NIGERIA", "N. MARIANA ISLANDS", "NORWAY", "OMAN", "PAKISTAN", "PALAU", "PANAMA", "PAPUA NEW GUINEA", "PARAGUAY", "PERU", "PHILIPPINES", "POLAND", "PORTUGAL", "PUERTO RICO", "QATAR", "REUNION", "ROMANIA", "RUSSIA", "RWANDA", "SAINT HELENA", "SAINT KITTS & NEVIS", "SAINT LUCIA", "ST PIERRE & MIQUELON", "SAINT VINCENT AND THE GRENADINES", "SAMOA", "SAN MARINO", "SAO TOME & PRINCIPE", "SAUDI ARABIA", "SENEGAL", "SERBIA", "SEYCHELLES", "SIERRA LEONE", "SINGAPORE", "SLOVAKIA", "SLOVENIA", "SOLOMON ISLANDS", "SOMALIA", "SOUTH AFRICA", "SPAIN", "SRI LANKA", "SUDAN", "SURINAME", "SWAZILAND", "SWEDEN", "SWITZERLAND", "SYRIA", "TAIWAN", "TAJIKISTAN", "TANZANIA", "THAILAND", "TOGO", "TONGA", "TRINIDAD & TOBAGO", "TUNISIA", "TURKEY", "TURKMENISTAN", "TURKS & CAICOS IS", "TUVALU", "UGANDA", "UKRAINE", "UNITED ARAB EMIRATES", "UNITED KINGDOM", "UNITED STATES", "URUGUAY", "UZBEKISTAN", "VANUATU", "VENEZUELA", "VIETNAM", "VIRGIN ISLANDS", "WALLIS AND FUTUNA", "WEST BANK", "WESTERN SAHARA", "YEMEN", "ZAMBIA", "ZIMBABWE"})
        Me.txtcountry.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtcountry.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtcountry.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtcountry.Location = New System.Drawing.Point(498, 198)
        Me.txtcountry.Name = "txtcountry"
        Me.txtcountry.Size = New System.Drawing.Size(241, 20)
        Me.txtcountry.TabIndex = 23
        Me.txtcountry.Tag = "Country"
        '
        'cmbcitytownvillage
        '
        Me.cmbcitytownvillage.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbcitytownvillage.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbcitytownvillage.FormattingEnabled = True
        Me.cmbcitytownvillage.Location = New System.Drawing.Point(119, 176)
        Me.cmbcitytownvillage.Name = "cmbcitytownvillage"
        Me.cmbcitytownvillage.Size = New System.Drawing.Size(279, 21)
        Me.cmbcitytownvillage.Sorted = True
        Me.cmbcitytownvillage.TabIndex = 20
        Me.cmbcitytownvillage.Tag = "CityTownVillage"
        '
        'cmbstate
        '
        Me.cmbstate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbstate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbstate.FormattingEnabled = True
        Me.cmbstate.Items.AddRange(New Object() {"Andaman and Nicobar", "Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhatisgarh", "Dadra and Nagar Haveli", "Daman and Diu", "Delhi/NCR", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu & Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Orissa", "Puducherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bengal"})
        Me.cmbstate.Location = New System.Drawing.Point(119, 198)
        Me.cmbstate.Name = "cmbstate"
        Me.cmbstate.Size = New System.Drawing.Size(279, 21)
        Me.cmbstate.Sorted = True
        Me.cmbstate.TabIndex = 22
        Me.cmbstate.Tag = "State"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(2, 201)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 15)
        Me.Label18.TabIndex = 333
        Me.Label18.Text = "State"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(119, 155)
        Me.txtaddress.Multiline = True
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(279, 20)
        Me.txtaddress.TabIndex = 18
        Me.txtaddress.Tag = "Address"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 159)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 15)
        Me.Label21.TabIndex = 331
        Me.Label21.Text = "Address"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 180)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 15)
        Me.Label19.TabIndex = 332
        Me.Label19.Text = "City/Town/village"
        '
        'txtdays
        '
        Me.txtdays.BackColor = System.Drawing.Color.White
        Me.txtdays.Location = New System.Drawing.Point(378, 134)
        Me.txtdays.MaxLength = 2
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(20, 20)
        Me.txtdays.TabIndex = 16
        Me.txtdays.Tag = "Age"
        '
        'txtmonth
        '
        Me.txtmonth.BackColor = System.Drawing.Color.White
        Me.txtmonth.Location = New System.Drawing.Point(356, 134)
        Me.txtmonth.MaxLength = 2
        Me.txtmonth.Name = "txtmonth"
        Me.txtmonth.Size = New System.Drawing.Size(20, 20)
        Me.txtmonth.TabIndex = 15
        Me.txtmonth.Tag = "Age"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(725, 24)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 29)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 324
        Me.PictureBox4.TabStop = False
        '
        'CMBGENDER
        '
        Me.CMBGENDER.AutoCompleteCustomSource.AddRange(New String() {"MALE", "FEMALE", "TRANSGENDER"})
        Me.CMBGENDER.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CMBGENDER.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CMBGENDER.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CMBGENDER.Location = New System.Drawing.Point(498, 134)
        Me.CMBGENDER.Name = "CMBGENDER"
        Me.CMBGENDER.Size = New System.Drawing.Size(241, 20)
        Me.CMBGENDER.TabIndex = 17
        Me.CMBGENDER.Tag = "Gender"
        '
        'BIRTHDATECHK
        '
        Me.BIRTHDATECHK.AutoSize = True
        Me.BIRTHDATECHK.Location = New System.Drawing.Point(215, 137)
        Me.BIRTHDATECHK.Name = "BIRTHDATECHK"
        Me.BIRTHDATECHK.Size = New System.Drawing.Size(15, 14)
        Me.BIRTHDATECHK.TabIndex = 13
        Me.BIRTHDATECHK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(645, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(404, 136)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 15)
        Me.Label26.TabIndex = 321
        Me.Label26.Text = "Gender"
        '
        'txtpatientid
        '
        Me.txtpatientid.BackColor = System.Drawing.Color.Azure
        Me.txtpatientid.Location = New System.Drawing.Point(119, 92)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.ReadOnly = True
        Me.txtpatientid.Size = New System.Drawing.Size(90, 20)
        Me.txtpatientid.TabIndex = 7
        Me.txtpatientid.TabStop = False
        Me.txtpatientid.Tag = "id"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 95)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(61, 15)
        Me.Label23.TabIndex = 318
        Me.Label23.Text = "Patient ID"
        '
        'txtage
        '
        Me.txtage.BackColor = System.Drawing.Color.White
        Me.txtage.Location = New System.Drawing.Point(334, 134)
        Me.txtage.MaxLength = 3
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(20, 20)
        Me.txtage.TabIndex = 14
        Me.txtage.Tag = "Age"
        '
        'dtpregdt
        '
        Me.dtpregdt.CustomFormat = ""
        Me.dtpregdt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpregdt.Location = New System.Drawing.Point(318, 91)
        Me.dtpregdt.Name = "dtpregdt"
        Me.dtpregdt.Size = New System.Drawing.Size(80, 20)
        Me.dtpregdt.TabIndex = 8
        Me.dtpregdt.Tag = "RegDate"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(251, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 15)
        Me.Label12.TabIndex = 317
        Me.Label12.Text = "Reg. Date"
        '
        'dtpbirthdt
        '
        Me.dtpbirthdt.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.dtpbirthdt.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtpbirthdt.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dtpbirthdt.CalendarTrailingForeColor = System.Drawing.SystemColors.ControlText
        Me.dtpbirthdt.CustomFormat = ""
        Me.dtpbirthdt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpbirthdt.Location = New System.Drawing.Point(119, 134)
        Me.dtpbirthdt.Name = "dtpbirthdt"
        Me.dtpbirthdt.Size = New System.Drawing.Size(90, 20)
        Me.dtpbirthdt.TabIndex = 12
        Me.dtpbirthdt.TabStop = False
        Me.dtpbirthdt.Tag = "BirthDate"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 15)
        Me.Label6.TabIndex = 316
        Me.Label6.Text = "Birth Date"
        '
        'txtpatientname
        '
        Me.txtpatientname.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtpatientname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientname.Location = New System.Drawing.Point(119, 113)
        Me.txtpatientname.Name = "txtpatientname"
        Me.txtpatientname.Size = New System.Drawing.Size(620, 20)
        Me.txtpatientname.TabIndex = 10
        Me.txtpatientname.Tag = "PatientName"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 15)
        Me.Label5.TabIndex = 315
        Me.Label5.Text = "Patient Name"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(232, 136)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(98, 15)
        Me.Label27.TabIndex = 320
        Me.Label27.Text = "Age/Month/Days"
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnclose.Location = New System.Drawing.Point(305, 12)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(75, 43)
        Me.btnclose.TabIndex = 5
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'btndelete
        '
        Me.btndelete.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btndelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btndelete.Location = New System.Drawing.Point(230, 12)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(75, 43)
        Me.btndelete.TabIndex = 4
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = False
        '
        'btnedit
        '
        Me.btnedit.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnedit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnedit.Location = New System.Drawing.Point(155, 12)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(75, 43)
        Me.btnedit.TabIndex = 3
        Me.btnedit.Text = "Edit (F3)"
        Me.btnedit.UseVisualStyleBackColor = False
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsave.Location = New System.Drawing.Point(80, 12)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 43)
        Me.btnsave.TabIndex = 2
        Me.btnsave.Text = "Save (F2)"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnnew.Location = New System.Drawing.Point(5, 12)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(75, 43)
        Me.btnnew.TabIndex = 1
        Me.btnnew.Text = "New (F1)"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'cmbalcohol
        '
        Me.cmbalcohol.FormattingEnabled = True
        Me.cmbalcohol.Items.AddRange(New Object() {"No", "Yes"})
        Me.cmbalcohol.Location = New System.Drawing.Point(303, 508)
        Me.cmbalcohol.Name = "cmbalcohol"
        Me.cmbalcohol.Size = New System.Drawing.Size(94, 21)
        Me.cmbalcohol.TabIndex = 47
        '
        'cmbsmoke
        '
        Me.cmbsmoke.FormattingEnabled = True
        Me.cmbsmoke.Items.AddRange(New Object() {"No", "Yes"})
        Me.cmbsmoke.Location = New System.Drawing.Point(116, 507)
        Me.cmbsmoke.Name = "cmbsmoke"
        Me.cmbsmoke.Size = New System.Drawing.Size(112, 21)
        Me.cmbsmoke.TabIndex = 46
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(245, 512)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 15)
        Me.Label70.TabIndex = 369
        Me.Label70.Text = "Alcohol"
        '
        'cmbtobacco
        '
        Me.cmbtobacco.FormattingEnabled = True
        Me.cmbtobacco.Items.AddRange(New Object() {"No", "Yes"})
        Me.cmbtobacco.Location = New System.Drawing.Point(499, 506)
        Me.cmbtobacco.Name = "cmbtobacco"
        Me.cmbtobacco.Size = New System.Drawing.Size(238, 21)
        Me.cmbtobacco.TabIndex = 48
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Brown
        Me.Label72.Location = New System.Drawing.Point(115, 490)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 13)
        Me.Label72.TabIndex = 371
        Me.Label72.Text = "Habit Details"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(401, 510)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(73, 15)
        Me.Label69.TabIndex = 370
        Me.Label69.Text = "Drug Abuse"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 510)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 15)
        Me.Label3.TabIndex = 368
        Me.Label3.Text = "Smoke"
        '
        'btnsticker
        '
        Me.btnsticker.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnsticker.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsticker.Location = New System.Drawing.Point(380, 12)
        Me.btnsticker.Name = "btnsticker"
        Me.btnsticker.Size = New System.Drawing.Size(75, 43)
        Me.btnsticker.TabIndex = 6
        Me.btnsticker.Text = "Label Sticker (6x2)"
        Me.btnsticker.UseVisualStyleBackColor = False
        '
        'txtcontactno2
        '
        Me.txtcontactno2.Location = New System.Drawing.Point(258, 220)
        Me.txtcontactno2.MaxLength = 30
        Me.txtcontactno2.Name = "txtcontactno2"
        Me.txtcontactno2.Size = New System.Drawing.Size(140, 20)
        Me.txtcontactno2.TabIndex = 26
        Me.txtcontactno2.Tag = "ContactNo"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(239, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 15)
        Me.Label4.TabIndex = 374
        Me.Label4.Text = "2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(100, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 15)
        Me.Label7.TabIndex = 375
        Me.Label7.Text = "1"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(455, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 43)
        Me.Button2.TabIndex = 376
        Me.Button2.Text = "Label Sticker (8x3)"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ButtonSearch
        '
        Me.ButtonSearch.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSearch.Image = My.Resources.Resources.search_symbol
        Me.ButtonSearch.Location = New System.Drawing.Point(743, 113)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(28, 20)
        Me.ButtonSearch.TabIndex = 11
        Me.ButtonSearch.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Image = My.Resources.Resources.search_symbol
        Me.Button3.Location = New System.Drawing.Point(210, 220)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 20)
        Me.Button3.TabIndex = 25
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Image = My.Resources.Resources.webcam
        Me.Button5.Location = New System.Drawing.Point(743, 83)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 27)
        Me.Button5.TabIndex = 377
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBoxAadhar
        '
        Me.TextBoxAadhar.Location = New System.Drawing.Point(119, 241)
        Me.TextBoxAadhar.MaxLength = 20
        Me.TextBoxAadhar.Multiline = True
        Me.TextBoxAadhar.Name = "TextBoxAadhar"
        Me.TextBoxAadhar.Size = New System.Drawing.Size(279, 20)
        Me.TextBoxAadhar.TabIndex = 28
        Me.TextBoxAadhar.Tag = "AadharCardNumber"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 244)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 15)
        Me.Label20.TabIndex = 379
        Me.Label20.Text = "AadharCard No"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(404, 244)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 15)
        Me.Label25.TabIndex = 381
        Me.Label25.Text = "RationNo"
        '
        'TextBoxRation
        '
        Me.TextBoxRation.Location = New System.Drawing.Point(498, 240)
        Me.TextBoxRation.MaxLength = 50
        Me.TextBoxRation.Name = "TextBoxRation"
        Me.TextBoxRation.Size = New System.Drawing.Size(241, 20)
        Me.TextBoxRation.TabIndex = 29
        Me.TextBoxRation.Tag = "RationNumber"
        '
        'TextBoxMotherName
        '
        Me.TextBoxMotherName.Location = New System.Drawing.Point(499, 307)
        Me.TextBoxMotherName.Multiline = True
        Me.TextBoxMotherName.Name = "TextBoxMotherName"
        Me.TextBoxMotherName.Size = New System.Drawing.Size(240, 20)
        Me.TextBoxMotherName.TabIndex = 37
        Me.TextBoxMotherName.Tag = "Address"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(404, 310)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(83, 15)
        Me.Label28.TabIndex = 383
        Me.Label28.Text = "Mother Name"
        '
        'ComboBoxMarital
        '
        Me.ComboBoxMarital.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxMarital.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxMarital.FormattingEnabled = True
        Me.ComboBoxMarital.Items.AddRange(New Object() {"DIVORCED", "MARRIED", "SINGLE", "UNMARRIED", "WIDOWED"})
        Me.ComboBoxMarital.Location = New System.Drawing.Point(119, 308)
        Me.ComboBoxMarital.Name = "ComboBoxMarital"
        Me.ComboBoxMarital.Size = New System.Drawing.Size(279, 21)
        Me.ComboBoxMarital.Sorted = True
        Me.ComboBoxMarital.TabIndex = 36
        Me.ComboBoxMarital.Tag = "State"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(4, 311)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(86, 15)
        Me.Label29.TabIndex = 402
        Me.Label29.Text = "Marital Status"
        '
        'TextBoxMRN
        '
        Me.TextBoxMRN.Location = New System.Drawing.Point(119, 330)
        Me.TextBoxMRN.MaxLength = 20
        Me.TextBoxMRN.Multiline = True
        Me.TextBoxMRN.Name = "TextBoxMRN"
        Me.TextBoxMRN.Size = New System.Drawing.Size(279, 20)
        Me.TextBoxMRN.TabIndex = 38
        Me.TextBoxMRN.Tag = "AadharCardNumber"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(4, 333)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 15)
        Me.Label30.TabIndex = 404
        Me.Label30.Text = "MRN"
        '
        'TextBoxCountryBirth
        '
        Me.TextBoxCountryBirth.Location = New System.Drawing.Point(499, 328)
        Me.TextBoxCountryBirth.Multiline = True
        Me.TextBoxCountryBirth.Name = "TextBoxCountryBirth"
        Me.TextBoxCountryBirth.Size = New System.Drawing.Size(240, 20)
        Me.TextBoxCountryBirth.TabIndex = 39
        Me.TextBoxCountryBirth.Tag = "Address"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(404, 331)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(95, 15)
        Me.Label31.TabIndex = 406
        Me.Label31.Text = "Country of Birth"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Brown
        Me.Label32.Location = New System.Drawing.Point(117, 385)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 13)
        Me.Label32.TabIndex = 407
        Me.Label32.Text = "Emergency Contact Details"
        '
        'TextBoxEMRGName
        '
        Me.TextBoxEMRGName.Location = New System.Drawing.Point(118, 401)
        Me.TextBoxEMRGName.MaxLength = 20
        Me.TextBoxEMRGName.Multiline = True
        Me.TextBoxEMRGName.Name = "TextBoxEMRGName"
        Me.TextBoxEMRGName.Size = New System.Drawing.Size(279, 20)
        Me.TextBoxEMRGName.TabIndex = 41
        Me.TextBoxEMRGName.Tag = "AadharCardNumber"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(2, 404)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(107, 15)
        Me.Label33.TabIndex = 409
        Me.Label33.Text = "Emergency Name"
        '
        'TextBoxEMRGContactNo
        '
        Me.TextBoxEMRGContactNo.Location = New System.Drawing.Point(497, 401)
        Me.TextBoxEMRGContactNo.Multiline = True
        Me.TextBoxEMRGContactNo.Name = "TextBoxEMRGContactNo"
        Me.TextBoxEMRGContactNo.Size = New System.Drawing.Size(240, 20)
        Me.TextBoxEMRGContactNo.TabIndex = 42
        Me.TextBoxEMRGContactNo.Tag = "Address"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(399, 404)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(69, 15)
        Me.Label34.TabIndex = 411
        Me.Label34.Text = "Contact No"
        '
        'TextBoxEMRGRelation
        '
        Me.TextBoxEMRGRelation.Location = New System.Drawing.Point(118, 422)
        Me.TextBoxEMRGRelation.MaxLength = 20
        Me.TextBoxEMRGRelation.Multiline = True
        Me.TextBoxEMRGRelation.Name = "TextBoxEMRGRelation"
        Me.TextBoxEMRGRelation.Size = New System.Drawing.Size(279, 20)
        Me.TextBoxEMRGRelation.TabIndex = 43
        Me.TextBoxEMRGRelation.Tag = "AadharCardNumber"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(2, 425)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(77, 15)
        Me.Label35.TabIndex = 413
        Me.Label35.Text = "Relationship"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Brown
        Me.Label36.Location = New System.Drawing.Point(116, 448)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 13)
        Me.Label36.TabIndex = 414
        Me.Label36.Text = "Allergy Details"
        '
        'TextBoxReferenceNo
        '
        Me.TextBoxReferenceNo.Location = New System.Drawing.Point(499, 91)
        Me.TextBoxReferenceNo.MaxLength = 20
        Me.TextBoxReferenceNo.Multiline = True
        Me.TextBoxReferenceNo.Name = "TextBoxReferenceNo"
        Me.TextBoxReferenceNo.Size = New System.Drawing.Size(240, 20)
        Me.TextBoxReferenceNo.TabIndex = 9
        Me.TextBoxReferenceNo.Tag = "AadharCardNumber"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(403, 93)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 15)
        Me.Label37.TabIndex = 416
        Me.Label37.Text = "Reference ID"
        '
        'TextBoxNIB
        '
        Me.TextBoxNIB.Location = New System.Drawing.Point(119, 351)
        Me.TextBoxNIB.MaxLength = 20
        Me.TextBoxNIB.Multiline = True
        Me.TextBoxNIB.Name = "TextBoxNIB"
        Me.TextBoxNIB.Size = New System.Drawing.Size(279, 20)
        Me.TextBoxNIB.TabIndex = 40
        Me.TextBoxNIB.Tag = "AadharCardNumber"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(4, 354)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 15)
        Me.Label38.TabIndex = 418
        Me.Label38.Text = "NIB No"
        '
        'PatientReg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(934, 539)
        Me.Controls.Add(Me.TextBoxNIB)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBoxReferenceNo)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBoxEMRGRelation)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBoxEMRGName)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBoxMRN)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.ComboBoxMarital)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBoxAadhar)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtcontactno2)
        Me.Controls.Add(Me.btnsticker)
        Me.Controls.Add(Me.cmbalcohol)
        Me.Controls.Add(Me.cmbsmoke)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.cmbtobacco)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cmbdrincharge)
        Me.Controls.Add(Me.TextBoxRation)
        Me.Controls.Add(Me.TextBoxEMRGContactNo)
        Me.Controls.Add(Me.TextBoxCountryBirth)
        Me.Controls.Add(Me.ButtonSearch)
        Me.Controls.Add(Me.btnaddallergy)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.patientphoto)
        Me.Controls.Add(Me.TextBoxMotherName)
        Me.Controls.Add(Me.txtallergyother)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtallergy)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbOccupation)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ADDPBOX)
        Me.Controls.Add(Me.cmbbloodgroup)
        Me.Controls.Add(Me.txtrelation)
        Me.Controls.Add(Me.txtfamilyid)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cmbreferedby)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbfamilyname)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.txtcontactno)
        Me.Controls.Add(Me.txtpin)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtarea)
        Me.Controls.Add(Me.txtcountry)
        Me.Controls.Add(Me.cmbcitytownvillage)
        Me.Controls.Add(Me.cmbstate)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtdays)
        Me.Controls.Add(Me.txtmonth)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.CMBGENDER)
        Me.Controls.Add(Me.BIRTHDATECHK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtpatientid)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.dtpregdt)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.dtpbirthdt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtpatientname)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.btnedit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnnew)
        Me.KeyPreview = True
        Me.Name = "PatientReg"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient Registration"
        CType(Me.btnaddallergy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.patientphoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADDPBOX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
