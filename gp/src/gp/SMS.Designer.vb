Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SMS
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.pid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.reg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.citytown = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.areaa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.family = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.contact = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnselectedsms = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnsms = New System.Windows.Forms.Button
        Me.txtsms = New System.Windows.Forms.TextBox
        Me.txtname = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtcity = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtarea = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtcontact = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtbthdate = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.LabelMMU = New System.Windows.Forms.Label
        Me.LabelCharacter = New System.Windows.Forms.Label
        Me.ButtonDeleteTemplate = New System.Windows.Forms.Button
        Me.ButtonSaveTemplate = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbSMSTemplate = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxFamily = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ButtonPromo = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pid, Me.pname, Me.reg, Me.bth, Me.citytown, Me.areaa, Me.family, Me.contact})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 85)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(968, 345)
        Me.DataGridView1.TabIndex = 14
        '
        'pid
        '
        Me.pid.HeaderText = "Patient ID"
        Me.pid.Name = "pid"
        '
        'pname
        '
        Me.pname.HeaderText = "Patient Name"
        Me.pname.Name = "pname"
        '
        'reg
        '
        Me.reg.HeaderText = "Reg. Date"
        Me.reg.Name = "reg"
        '
        'bth
        '
        Me.bth.HeaderText = "Birth Date"
        Me.bth.Name = "bth"
        '
        'citytown
        '
        Me.citytown.HeaderText = "City/Town/Village"
        Me.citytown.Name = "citytown"
        '
        'areaa
        '
        Me.areaa.HeaderText = "Area"
        Me.areaa.Name = "areaa"
        '
        'family
        '
        Me.family.HeaderText = "FamilyName"
        Me.family.Name = "family"
        '
        'contact
        '
        Me.contact.HeaderText = "Contact No"
        Me.contact.Name = "contact"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(689, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Patient Data of"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(840, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Records found"
        '
        'btnselectedsms
        '
        Me.btnselectedsms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnselectedsms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnselectedsms.Location = New System.Drawing.Point(164, 516)
        Me.btnselectedsms.Name = "btnselectedsms"
        Me.btnselectedsms.Size = New System.Drawing.Size(211, 23)
        Me.btnselectedsms.TabIndex = 10
        Me.btnselectedsms.Text = "Send BirthDay SMS to Selected Number"
        Me.btnselectedsms.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 446)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Text Message"
        '
        'btnsms
        '
        Me.btnsms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsms.Location = New System.Drawing.Point(15, 516)
        Me.btnsms.Name = "btnsms"
        Me.btnsms.Size = New System.Drawing.Size(143, 23)
        Me.btnsms.TabIndex = 9
        Me.btnsms.Text = "Send BirthDay SMS to All"
        Me.btnsms.UseVisualStyleBackColor = True
        '
        'txtsms
        '
        Me.txtsms.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtsms.Location = New System.Drawing.Point(15, 466)
        Me.txtsms.Multiline = True
        Me.txtsms.Name = "txtsms"
        Me.txtsms.Size = New System.Drawing.Size(965, 42)
        Me.txtsms.TabIndex = 8
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(12, 59)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(169, 20)
        Me.txtname.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Filter/Search"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(298, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "City/Town/Village"
        '
        'txtcity
        '
        Me.txtcity.Location = New System.Drawing.Point(301, 59)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(108, 20)
        Me.txtcity.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(412, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Area"
        '
        'txtarea
        '
        Me.txtarea.Location = New System.Drawing.Point(415, 59)
        Me.txtarea.Name = "txtarea"
        Me.txtarea.Size = New System.Drawing.Size(108, 20)
        Me.txtarea.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(526, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Contact No"
        '
        'txtcontact
        '
        Me.txtcontact.Location = New System.Drawing.Point(529, 59)
        Me.txtcontact.Name = "txtcontact"
        Me.txtcontact.Size = New System.Drawing.Size(108, 20)
        Me.txtcontact.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(184, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Birthdate"
        '
        'txtbthdate
        '
        Me.txtbthdate.Location = New System.Drawing.Point(187, 59)
        Me.txtbthdate.Name = "txtbthdate"
        Me.txtbthdate.Size = New System.Drawing.Size(108, 20)
        Me.txtbthdate.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(783, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Clear"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LabelMMU
        '
        Me.LabelMMU.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelMMU.AutoSize = True
        Me.LabelMMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMMU.ForeColor = System.Drawing.Color.Maroon
        Me.LabelMMU.Location = New System.Drawing.Point(284, 450)
        Me.LabelMMU.Name = "LabelMMU"
        Me.LabelMMU.Size = New System.Drawing.Size(0, 13)
        Me.LabelMMU.TabIndex = 204
        '
        'LabelCharacter
        '
        Me.LabelCharacter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCharacter.AutoSize = True
        Me.LabelCharacter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCharacter.ForeColor = System.Drawing.Color.Maroon
        Me.LabelCharacter.Location = New System.Drawing.Point(659, 446)
        Me.LabelCharacter.Name = "LabelCharacter"
        Me.LabelCharacter.Size = New System.Drawing.Size(0, 13)
        Me.LabelCharacter.TabIndex = 203
        '
        'ButtonDeleteTemplate
        '
        Me.ButtonDeleteTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDeleteTemplate.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonDeleteTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteTemplate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDeleteTemplate.Location = New System.Drawing.Point(751, 526)
        Me.ButtonDeleteTemplate.Name = "ButtonDeleteTemplate"
        Me.ButtonDeleteTemplate.Size = New System.Drawing.Size(71, 24)
        Me.ButtonDeleteTemplate.TabIndex = 13
        Me.ButtonDeleteTemplate.Text = "Delete"
        Me.ButtonDeleteTemplate.UseVisualStyleBackColor = False
        Me.ButtonDeleteTemplate.Visible = False
        '
        'ButtonSaveTemplate
        '
        Me.ButtonSaveTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSaveTemplate.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonSaveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSaveTemplate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSaveTemplate.Location = New System.Drawing.Point(783, 526)
        Me.ButtonSaveTemplate.Name = "ButtonSaveTemplate"
        Me.ButtonSaveTemplate.Size = New System.Drawing.Size(61, 24)
        Me.ButtonSaveTemplate.TabIndex = 12
        Me.ButtonSaveTemplate.Text = "Save"
        Me.ButtonSaveTemplate.UseVisualStyleBackColor = False
        Me.ButtonSaveTemplate.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(773, 540)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 200
        Me.Label11.Text = "SMS Template"
        Me.Label11.Visible = False
        '
        'cmbSMSTemplate
        '
        Me.cmbSMSTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSMSTemplate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbSMSTemplate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSMSTemplate.FormattingEnabled = True
        Me.cmbSMSTemplate.Location = New System.Drawing.Point(776, 529)
        Me.cmbSMSTemplate.Name = "cmbSMSTemplate"
        Me.cmbSMSTemplate.Size = New System.Drawing.Size(140, 21)
        Me.cmbSMSTemplate.TabIndex = 11
        Me.cmbSMSTemplate.Visible = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(600, 446)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 198
        Me.Label12.Text = "Character:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(640, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 13)
        Me.Label13.TabIndex = 206
        Me.Label13.Text = "Family Name"
        '
        'TextBoxFamily
        '
        Me.TextBoxFamily.Location = New System.Drawing.Point(643, 59)
        Me.TextBoxFamily.Name = "TextBoxFamily"
        Me.TextBoxFamily.Size = New System.Drawing.Size(108, 20)
        Me.TextBoxFamily.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(16, 561)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(920, 13)
        Me.Label14.TabIndex = 207
        Me.Label14.Text = "BirthDay SMS Format : Dear {PatientName}, On this special day {Clinic/HospitalName" & _
            "} wishes you a very Happy BirthDay and great success for the years ahead."
        '
        'ButtonPromo
        '
        Me.ButtonPromo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonPromo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPromo.Location = New System.Drawing.Point(379, 516)
        Me.ButtonPromo.Name = "ButtonPromo"
        Me.ButtonPromo.Size = New System.Drawing.Size(163, 23)
        Me.ButtonPromo.TabIndex = 11
        Me.ButtonPromo.Text = "Send Promotional SMS to All"
        Me.ButtonPromo.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(544, 516)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(223, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Send Promotional SMS to Selected Number"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(773, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 208
        Me.Label2.Text = "Total"
        '
        'SMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(992, 593)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonPromo)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxFamily)
        Me.Controls.Add(Me.LabelMMU)
        Me.Controls.Add(Me.LabelCharacter)
        Me.Controls.Add(Me.ButtonDeleteTemplate)
        Me.Controls.Add(Me.ButtonSaveTemplate)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbSMSTemplate)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtbthdate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtcontact)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtarea)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.btnselectedsms)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnsms)
        Me.Controls.Add(Me.txtsms)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.KeyPreview = True
        Me.Name = "SMS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BirthDay/Promotional SMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnselectedsms As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnsms As System.Windows.Forms.Button
    Friend WithEvents txtsms As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtcity As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtarea As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtcontact As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtbthdate As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LabelMMU As System.Windows.Forms.Label
    Friend WithEvents LabelCharacter As System.Windows.Forms.Label
    Friend WithEvents ButtonDeleteTemplate As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveTemplate As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbSMSTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFamily As System.Windows.Forms.TextBox
    Friend WithEvents pid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents reg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents citytown As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents areaa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents family As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents contact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ButtonPromo As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
End Namespace
