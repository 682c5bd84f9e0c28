Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class smsvaccine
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtbthdate = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtcontact = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtvaccine = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtname = New System.Windows.Forms.TextBox
        Me.btnselectedsms = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnsms = New System.Windows.Forms.Button
        Me.txtsms = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.duedt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vacc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.contact = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelMMU = New System.Windows.Forms.Label
        Me.LabelCharacter = New System.Windows.Forms.Label
        Me.ButtonDeleteTemplate = New System.Windows.Forms.Button
        Me.ButtonSaveTemplate = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbSMSTemplate = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(548, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "Clear"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Due Date"
        '
        'txtbthdate
        '
        Me.txtbthdate.Location = New System.Drawing.Point(15, 65)
        Me.txtbthdate.Name = "txtbthdate"
        Me.txtbthdate.Size = New System.Drawing.Size(108, 20)
        Me.txtbthdate.TabIndex = 38
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(414, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Contact No"
        '
        'txtcontact
        '
        Me.txtcontact.Location = New System.Drawing.Point(417, 65)
        Me.txtcontact.Name = "txtcontact"
        Me.txtcontact.Size = New System.Drawing.Size(108, 20)
        Me.txtcontact.TabIndex = 36
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(126, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Vaccine"
        '
        'txtvaccine
        '
        Me.txtvaccine.Location = New System.Drawing.Point(129, 65)
        Me.txtvaccine.Name = "txtvaccine"
        Me.txtvaccine.Size = New System.Drawing.Size(108, 20)
        Me.txtvaccine.TabIndex = 32
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Filter/Search"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(239, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(242, 65)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(169, 20)
        Me.txtname.TabIndex = 29
        '
        'btnselectedsms
        '
        Me.btnselectedsms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnselectedsms.Location = New System.Drawing.Point(109, 493)
        Me.btnselectedsms.Name = "btnselectedsms"
        Me.btnselectedsms.Size = New System.Drawing.Size(181, 23)
        Me.btnselectedsms.TabIndex = 28
        Me.btnselectedsms.Text = "Send SMS to Selected Number"
        Me.btnselectedsms.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 438)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Text Message"
        '
        'btnsms
        '
        Me.btnsms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsms.Location = New System.Drawing.Point(16, 493)
        Me.btnsms.Name = "btnsms"
        Me.btnsms.Size = New System.Drawing.Size(75, 23)
        Me.btnsms.TabIndex = 26
        Me.btnsms.Text = "Send SMS"
        Me.btnsms.UseVisualStyleBackColor = True
        '
        'txtsms
        '
        Me.txtsms.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtsms.Location = New System.Drawing.Point(16, 522)
        Me.txtsms.Multiline = True
        Me.txtsms.Name = "txtsms"
        Me.txtsms.Size = New System.Drawing.Size(316, 17)
        Me.txtsms.TabIndex = 25
        Me.txtsms.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(842, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Records found"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(775, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(691, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Patient Data of"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.duedt, Me.vacc, Me.pid, Me.pname, Me.fname, Me.contact})
        Me.DataGridView1.Location = New System.Drawing.Point(14, 90)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(968, 332)
        Me.DataGridView1.TabIndex = 21
        '
        'duedt
        '
        Me.duedt.HeaderText = "Due Date"
        Me.duedt.Name = "duedt"
        '
        'vacc
        '
        Me.vacc.HeaderText = "Vaccine"
        Me.vacc.Name = "vacc"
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
        'fname
        '
        Me.fname.HeaderText = "Family Name"
        Me.fname.Name = "fname"
        '
        'contact
        '
        Me.contact.HeaderText = "Contact No"
        Me.contact.Name = "contact"
        '
        'LabelMMU
        '
        Me.LabelMMU.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelMMU.AutoSize = True
        Me.LabelMMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMMU.ForeColor = System.Drawing.Color.Maroon
        Me.LabelMMU.Location = New System.Drawing.Point(274, 438)
        Me.LabelMMU.Name = "LabelMMU"
        Me.LabelMMU.Size = New System.Drawing.Size(0, 13)
        Me.LabelMMU.TabIndex = 211
        '
        'LabelCharacter
        '
        Me.LabelCharacter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCharacter.AutoSize = True
        Me.LabelCharacter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCharacter.ForeColor = System.Drawing.Color.Maroon
        Me.LabelCharacter.Location = New System.Drawing.Point(656, 438)
        Me.LabelCharacter.Name = "LabelCharacter"
        Me.LabelCharacter.Size = New System.Drawing.Size(0, 13)
        Me.LabelCharacter.TabIndex = 210
        Me.LabelCharacter.Visible = False
        '
        'ButtonDeleteTemplate
        '
        Me.ButtonDeleteTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDeleteTemplate.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonDeleteTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteTemplate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDeleteTemplate.Location = New System.Drawing.Point(406, 518)
        Me.ButtonDeleteTemplate.Name = "ButtonDeleteTemplate"
        Me.ButtonDeleteTemplate.Size = New System.Drawing.Size(71, 24)
        Me.ButtonDeleteTemplate.TabIndex = 209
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
        Me.ButtonSaveTemplate.Location = New System.Drawing.Point(339, 518)
        Me.ButtonSaveTemplate.Name = "ButtonSaveTemplate"
        Me.ButtonSaveTemplate.Size = New System.Drawing.Size(61, 24)
        Me.ButtonSaveTemplate.TabIndex = 208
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
        Me.Label11.Location = New System.Drawing.Point(483, 518)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 207
        Me.Label11.Text = "SMS Template"
        Me.Label11.Visible = False
        '
        'cmbSMSTemplate
        '
        Me.cmbSMSTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSMSTemplate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbSMSTemplate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSMSTemplate.FormattingEnabled = True
        Me.cmbSMSTemplate.Location = New System.Drawing.Point(483, 534)
        Me.cmbSMSTemplate.Name = "cmbSMSTemplate"
        Me.cmbSMSTemplate.Size = New System.Drawing.Size(140, 21)
        Me.cmbSMSTemplate.TabIndex = 206
        Me.cmbSMSTemplate.Visible = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(597, 438)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 205
        Me.Label12.Text = "Character:"
        Me.Label12.Visible = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(12, 464)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(1074, 13)
        Me.Label8.TabIndex = 212
        Me.Label8.Text = "Vaccine SMS Format : Dear {PatientName}, Your vaccination is approaching on {DueD" & _
            "ate}. Please call {AppointmentNumber} to schedule your appointment. Thanks, {Cli" & _
            "nic/HospitalName}"
        '
        'smsvaccine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(992, 580)
        Me.Controls.Add(Me.Label8)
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
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtvaccine)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.btnselectedsms)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnsms)
        Me.Controls.Add(Me.txtsms)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.KeyPreview = True
        Me.Name = "smsvaccine"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vaccine Due "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtbthdate As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtcontact As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtvaccine As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents btnselectedsms As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnsms As System.Windows.Forms.Button
    Friend WithEvents txtsms As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents duedt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vacc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents contact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelMMU As System.Windows.Forms.Label
    Friend WithEvents LabelCharacter As System.Windows.Forms.Label
    Friend WithEvents ButtonDeleteTemplate As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveTemplate As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbSMSTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
End Namespace
