Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OPD))
        Me.SAVEToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.SAVEToolStripMenuItem.Text = "SAVE"
        Me.SAVEToolStripMenuItem.Visible = False
        '
        'NEWToolStripMenuItem
        '
        Me.NEWToolStripMenuItem.Name = "NEWToolStripMenuItem"
        Me.NEWToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NEWToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.NEWToolStripMenuItem.Text = "NEW"
        Me.NEWToolStripMenuItem.Visible = False
        '
        'EDITToolStripMenuItem
        '
        Me.EDITToolStripMenuItem.Name = "EDITToolStripMenuItem"
        Me.EDITToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EDITToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.EDITToolStripMenuItem.Text = "EDIT"
        Me.EDITToolStripMenuItem.Visible = False
        '
        'DELETEToolStripMenuItem1
        '
        Me.DELETEToolStripMenuItem1.Name = "DELETEToolStripMenuItem1"
        Me.DELETEToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DELETEToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.DELETEToolStripMenuItem1.Text = "DELETE"
        Me.DELETEToolStripMenuItem1.Visible = False
        '
        'OLDToolStripMenuItem
        '
        Me.OLDToolStripMenuItem.Name = "OLDToolStripMenuItem"
        Me.OLDToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OLDToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.OLDToolStripMenuItem.Text = "OLD"
        Me.OLDToolStripMenuItem.Visible = False
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        Me.PrintToolStripMenuItem.Visible = False
        '
        'PhotoToolStripMenuItem
        '
        Me.PhotoToolStripMenuItem.Name = "PhotoToolStripMenuItem"
        Me.PhotoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.PhotoToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.PhotoToolStripMenuItem.Text = "Photo"
        Me.PhotoToolStripMenuItem.Visible = False
        '
        'SUMMARYToolStripMenuItem
        '
        Me.SUMMARYToolStripMenuItem.Name = "SUMMARYToolStripMenuItem"
        Me.SUMMARYToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.SUMMARYToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.SUMMARYToolStripMenuItem.Text = "SUMMARY"
        Me.SUMMARYToolStripMenuItem.Visible = False
        '
        'txtmonth
        '
        Me.txtmonth.BackColor = System.Drawing.Color.White
        Me.txtmonth.Location = New System.Drawing.Point(354, 134)
        Me.txtmonth.MaxLength = 2
        Me.txtmonth.Name = "txtmonth"
        Me.txtmonth.Size = New System.Drawing.Size(20, 20)
        Me.txtmonth.TabIndex = 4
        Me.txtmonth.Tag = "Age"
        '
        'txtdays
        '
        Me.txtdays.BackColor = System.Drawing.Color.White
        Me.txtdays.Location = New System.Drawing.Point(376, 134)
        Me.txtdays.MaxLength = 2
        Me.txtdays.Name = "txtdays"
        Me.txtdays.Size = New System.Drawing.Size(20, 20)
        Me.txtdays.TabIndex = 5
        Me.txtdays.Tag = "Age"
        '
        'unpaidamnt
        '
        Me.unpaidamnt.AutoSize = True
        Me.unpaidamnt.BackColor = System.Drawing.Color.Transparent
        Me.unpaidamnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unpaidamnt.ForeColor = System.Drawing.Color.Black
        Me.unpaidamnt.Location = New System.Drawing.Point(852, 243)
        Me.unpaidamnt.Name = "unpaidamnt"
        Me.unpaidamnt.Size = New System.Drawing.Size(125, 16)
        Me.unpaidamnt.TabIndex = 159
        Me.unpaidamnt.Text = "Unpaid Amount : "
        Me.unpaidamnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtpressure
        '
        Me.txtpressure.Location = New System.Drawing.Point(170, 318)
        Me.txtpressure.Mask = "000/000"
        Me.txtpressure.Name = "txtpressure"
        Me.txtpressure.Size = New System.Drawing.Size(49, 20)
        Me.txtpressure.TabIndex = 35
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(42, 317)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 22)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "C"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Location = New System.Drawing.Point(511, 314)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(50, 25)
        Me.Button10.TabIndex = 41
        Me.Button10.Text = "Vital..."
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Location = New System.Drawing.Point(511, 288)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(50, 25)
        Me.Button11.TabIndex = 42
        Me.Button11.Text = "Report"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Location = New System.Drawing.Point(127, 295)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(25, 21)
        Me.Button16.TabIndex = 34
        Me.Button16.Text = "C"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(151, 181)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(72, 15)
        Me.Label68.TabIndex = 161
        Me.Label68.Text = "Occupation"
        '
        'cmbOccupation
        '
        Me.cmbOccupation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbOccupation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbOccupation.FormattingEnabled = True
        Me.cmbOccupation.Items.AddRange(New Object() {"Agriculture", "Business Man", "Corporator", "Engineer", "Farmer", "Government Service", "Housewife", "Medical Service", "Military", "Private Service", "Retired", "Selfemployed", "Student", "Teacher"})
        Me.cmbOccupation.Location = New System.Drawing.Point(226, 178)
        Me.cmbOccupation.Name = "cmbOccupation"
        Me.cmbOccupation.Size = New System.Drawing.Size(113, 21)
        Me.cmbOccupation.TabIndex = 19
        '
        'cmbtobacco
        '
        Me.cmbtobacco.FormattingEnabled = True
        Me.cmbtobacco.Items.AddRange(New Object() {"No", "Yes"})
        Me.cmbtobacco.Location = New System.Drawing.Point(937, 200)
        Me.cmbtobacco.Name = "cmbtobacco"
        Me.cmbtobacco.Size = New System.Drawing.Size(55, 21)
        Me.cmbtobacco.TabIndex = 27
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(861, 204)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(73, 13)
        Me.Label69.TabIndex = 167
        Me.Label69.Text = "Drug Abuse"
        '
        'cmbalcohol
        '
        Me.cmbalcohol.FormattingEnabled = True
        Me.cmbalcohol.Items.AddRange(New Object() {"No", "Yes"})
        Me.cmbalcohol.Location = New System.Drawing.Point(791, 201)
        Me.cmbalcohol.Name = "cmbalcohol"
        Me.cmbalcohol.Size = New System.Drawing.Size(60, 21)
        Me.cmbalcohol.TabIndex = 26
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(737, 205)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(49, 13)
        Me.Label70.TabIndex = 165
        Me.Label70.Text = "Alcohol"
        '
        'cmbsmoke
        '
        Me.cmbsmoke.FormattingEnabled = True
        Me.cmbsmoke.Items.AddRange(New Object() {"No", "Yes"})
        Me.cmbsmoke.Location = New System.Drawing.Point(665, 201)
        Me.cmbsmoke.Name = "cmbsmoke"
        Me.cmbsmoke.Size = New System.Drawing.Size(61, 21)
        Me.cmbsmoke.TabIndex = 25
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(614, 205)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(45, 13)
        Me.Label71.TabIndex = 163
        Me.Label71.Text = "Smoke"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Brown
        Me.Label72.Location = New System.Drawing.Point(564, 205)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(37, 13)
        Me.Label72.TabIndex = 169
        Me.Label72.Text = "Habit"
        '
        'txtspo2
        '
        Me.txtspo2.Location = New System.Drawing.Point(454, 318)
        Me.txtspo2.MaxLength = 4
        Me.txtspo2.Name = "txtspo2"
        Me.txtspo2.Size = New System.Drawing.Size(50, 20)
        Me.txtspo2.TabIndex = 40
        Me.txtspo2.Tag = ""
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(459, 294)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(38, 15)
        Me.Label73.TabIndex = 171
        Me.Label73.Text = "SpO2"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtpin
        '
        Me.txtpin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtpin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtpin.Location = New System.Drawing.Point(894, 111)
        Me.txtpin.Name = "txtpin"
        Me.txtpin.Size = New System.Drawing.Size(100, 20)
        Me.txtpin.TabIndex = 10
        Me.txtpin.Tag = "Area"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(470, 242)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(45, 15)
        Me.Label74.TabIndex = 174
        Me.Label74.Text = "Doctor"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Items.AddRange(New Object() {"Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chhatisgarh", "Delhi/NCR", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu & Kashmir", "Jharkhand", "Karnataka", "Kerala", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Orissa", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Tripura", "Uttar Pradesh", "Uttaranchal", "West Bengal"})
        Me.cmbdoctor.Location = New System.Drawing.Point(519, 239)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(130, 21)
        Me.cmbdoctor.Sorted = True
        Me.cmbdoctor.TabIndex = 30
        Me.cmbdoctor.Tag = "State"
        '
        'PatientMastTableAdapter1
        '
        Me.PatientMastTableAdapter1.ClearBeforeFill = True
        '
        'MedicineMastTableAdapter
        '
        Me.MedicineMastTableAdapter.ClearBeforeFill = True
        '
        'PrescriptionDetailsTableAdapter
        '
        Me.PrescriptionDetailsTableAdapter.ClearBeforeFill = True
        '
        'FamilyMastTableAdapter1
        '
        Me.FamilyMastTableAdapter1.ClearBeforeFill = True
        '
        'ChargesMastTableAdapter2
        '
        Me.ChargesMastTableAdapter2.ClearBeforeFill = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(567, 280)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(57, 30)
        Me.Label77.TabIndex = 176
        Me.Label77.Text = "Followup" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Days"
        '
        'txtfolowdays
        '
        Me.txtfolowdays.Location = New System.Drawing.Point(588, 316)
        Me.txtfolowdays.Name = "txtfolowdays"
        Me.txtfolowdays.Size = New System.Drawing.Size(42, 20)
        Me.txtfolowdays.TabIndex = 44
        Me.txtfolowdays.Tag = ""
        '
        'lblfolday
        '
        Me.lblfolday.AutoSize = True
        Me.lblfolday.BackColor = System.Drawing.Color.Transparent
        Me.lblfolday.Location = New System.Drawing.Point(645, 277)
        Me.lblfolday.Name = "lblfolday"
        Me.lblfolday.Size = New System.Drawing.Size(0, 13)
        Me.lblfolday.TabIndex = 177
        '
        'txtpid2
        '
        Me.txtpid2.BackColor = System.Drawing.SystemColors.Window
        Me.txtpid2.Location = New System.Drawing.Point(169, 90)
        Me.txtpid2.Name = "txtpid2"
        Me.txtpid2.Size = New System.Drawing.Size(72, 20)
        Me.txtpid2.TabIndex = 178
        Me.txtpid2.TabStop = False
        Me.txtpid2.Tag = "id2"
        '
        'CheckBoxFollow
        '
        Me.CheckBoxFollow.AutoSize = True
        Me.CheckBoxFollow.Location = New System.Drawing.Point(572, 320)
        Me.CheckBoxFollow.Name = "CheckBoxFollow"
        Me.CheckBoxFollow.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxFollow.TabIndex = 43
        Me.CheckBoxFollow.UseVisualStyleBackColor = True
        '
        'TextVisitTime
        '
        Me.TextVisitTime.BackColor = System.Drawing.Color.White
        Me.TextVisitTime.Location = New System.Drawing.Point(402, 239)
        Me.TextVisitTime.Multiline = True
        Me.TextVisitTime.Name = "TextVisitTime"
        Me.TextVisitTime.Size = New System.Drawing.Size(58, 20)
        Me.TextVisitTime.TabIndex = 29
        Me.TextVisitTime.Tag = "Familyid"
        '
        'TextBoxAadhar
        '
        Me.TextBoxAadhar.Location = New System.Drawing.Point(95, 200)
        Me.TextBoxAadhar.MaxLength = 16
        Me.TextBoxAadhar.Multiline = True
        Me.TextBoxAadhar.Name = "TextBoxAadhar"
        Me.TextBoxAadhar.Size = New System.Drawing.Size(244, 20)
        Me.TextBoxAadhar.TabIndex = 23
        Me.TextBoxAadhar.Tag = "Address"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(6, 203)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(75, 15)
        Me.Label110.TabIndex = 709
        Me.Label110.Text = "AadharCard"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(342, 202)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(58, 15)
        Me.Label111.TabIndex = 711
        Me.Label111.Text = "RationNo"
        '
        'TextBoxRation
        '
        Me.TextBoxRation.Location = New System.Drawing.Point(402, 199)
        Me.TextBoxRation.MaxLength = 16
        Me.TextBoxRation.Multiline = True
        Me.TextBoxRation.Name = "TextBoxRation"
        Me.TextBoxRation.Size = New System.Drawing.Size(122, 20)
        Me.TextBoxRation.TabIndex = 24
        Me.TextBoxRation.Tag = "Address"
        '
        'LabelOtherPatientData
        '
        Me.LabelOtherPatientData.AutoSize = True
        Me.LabelOtherPatientData.BackColor = System.Drawing.Color.Transparent
        Me.LabelOtherPatientData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOtherPatientData.Location = New System.Drawing.Point(998, 92)
        Me.LabelOtherPatientData.Name = "LabelOtherPatientData"
        Me.LabelOtherPatientData.Size = New System.Drawing.Size(0, 15)
        Me.LabelOtherPatientData.TabIndex = 713
        '
        'OPD
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScrollMargin = New System.Drawing.Size(5, 5)
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1028, 734)
        Me.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Controls.Add(Me.LabelOtherPatientData)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.TextBoxAadhar)
        Me.Controls.Add(Me.ButtonRegister)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.TextBoxRation)
        Me.Controls.Add(Me.ButtonSearch)
        Me.Controls.Add(Me.TextVisitTime)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.CheckBoxFollow)
        Me.Controls.Add(Me.txtpid2)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.txtpin)
        Me.Controls.Add(Me.ButtonRefreshPaid)
        Me.Controls.Add(Me.lblfolday)
        Me.Controls.Add(Me.cmbOccupation)
        Me.Controls.Add(Me.cmbalcohol)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.txtspo2)
        Me.Controls.Add(Me.cmbsmoke)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.cmbtobacco)
        Me.Controls.Add(Me.txtdays)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.txtfolowdays)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.txtmonth)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.txtpressure)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.txtvisittime)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.btnphoto)
        Me.Controls.Add(Me.CMBGENDER)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.invest)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.BIRTHDATECHK)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.btnaddallergy)
        Me.Controls.Add(Me.txtallergyother)
        Me.Controls.Add(Me.cmbvisitat)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.hist)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.comp)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.ADDPBOX)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmbbloodgroup)
        Me.Controls.Add(Me.txtarea)
        Me.Controls.Add(Me.CHKBOXFOLLOUPDATE)
        Me.Controls.Add(Me.btnunpaid)
        Me.Controls.Add(Me.txtcountry)
        Me.Controls.Add(Me.txtvisitno)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtrelation)
        Me.Controls.Add(Me.txtweist)
        Me.Controls.Add(Me.txtspecial)
        Me.Controls.Add(Me.txtresp)
        Me.Controls.Add(Me.txthip)
        Me.Controls.Add(Me.txtweight)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.dtpfollowupdt)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.cmbreferedto)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.txttemprature)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.txtplus)
        Me.Controls.Add(Me.txtreceipttotal)
        Me.Controls.Add(Me.unpaidamnt)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.txtheight)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.txtbmi)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.dtpvisitdt)
        Me.Controls.Add(Me.cmbvisit)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtpatientid)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtfamilyid)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cmbcitytownvillage)
        Me.Controls.Add(Me.cmbstate)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.txtcontactno)
        Me.Controls.Add(Me.cmbreferedby)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.dtpregdt)
        Me.Controls.Add(Me.txtallergy)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbfamilyname)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.dtpbirthdt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtpatientname)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label27)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Location = New System.Drawing.Point(1, 1)
        Me.Name = "OPD"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "OPD"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabPager.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.PanelReceipt.ResumeLayout(False)
        Me.PanelReceipt.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.reccontext.ResumeLayout(False)
        CType(Me.DataGridViewReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.dgvprescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrescriptionDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pretemplatecotext.ResumeLayout(False)
        CType(Me.button1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preremove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.preadd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvinvest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.pboxclose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxsummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxprint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxdelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxedit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxsave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxoldpatient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxnewpatient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnaddallergy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADDPBOX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxApt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxvaccine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.print_arrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.patientphoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MedicineMastBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
