Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class appointmentsms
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(appointmentsms))
        Me.lblfollowtotal = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.dgvaptdate = New System.Windows.Forms.DateTimePicker()
        Me.ButtonFollowClear = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbaptdoctor = New System.Windows.Forms.ComboBox()
        Me.dgvappointment = New System.Windows.Forms.DataGridView()
        Me.srno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patientname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.contact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.aptdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.doctor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnselectedsms = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnsms = New System.Windows.Forms.Button()
        Me.txtsms = New System.Windows.Forms.TextBox()
        Me.aptdateto = New System.Windows.Forms.DateTimePicker()
        Me.ButtonFollowSearch = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbSMSTemplate = New System.Windows.Forms.ComboBox()
        Me.ButtonDeleteTemplate = New System.Windows.Forms.Button()
        Me.ButtonSaveTemplate = New System.Windows.Forms.Button()
        Me.LabelCharacter = New System.Windows.Forms.Label()
        Me.LabelMMU = New System.Windows.Forms.Label()
        Me.LabelWhich = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.dgvappointment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblfollowtotal
        '
        Me.lblfollowtotal.AutoSize = True
        Me.lblfollowtotal.Location = New System.Drawing.Point(691, 33)
        Me.lblfollowtotal.Name = "lblfollowtotal"
        Me.lblfollowtotal.Size = New System.Drawing.Size(31, 13)
        Me.lblfollowtotal.TabIndex = 183
        Me.lblfollowtotal.Text = "Total"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(641, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(44, 13)
        Me.Label21.TabIndex = 182
        Me.Label21.Text = "Total :"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(165, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 13)
        Me.Label19.TabIndex = 180
        Me.Label19.Text = "Date"
        '
        'dgvaptdate
        '
        Me.dgvaptdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dgvaptdate.Location = New System.Drawing.Point(168, 26)
        Me.dgvaptdate.Name = "dgvaptdate"
        Me.dgvaptdate.Size = New System.Drawing.Size(96, 20)
        Me.dgvaptdate.TabIndex = 170
        '
        'ButtonFollowClear
        '
        Me.ButtonFollowClear.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonFollowClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFollowClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFollowClear.Location = New System.Drawing.Point(445, 22)
        Me.ButtonFollowClear.Name = "ButtonFollowClear"
        Me.ButtonFollowClear.Size = New System.Drawing.Size(71, 24)
        Me.ButtonFollowClear.TabIndex = 175
        Me.ButtonFollowClear.Text = "Clear"
        Me.ButtonFollowClear.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(2, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 178
        Me.Label1.Text = "Doctor"
        '
        'cmbaptdoctor
        '
        Me.cmbaptdoctor.FormattingEnabled = True
        Me.cmbaptdoctor.Location = New System.Drawing.Point(2, 24)
        Me.cmbaptdoctor.Name = "cmbaptdoctor"
        Me.cmbaptdoctor.Size = New System.Drawing.Size(160, 21)
        Me.cmbaptdoctor.TabIndex = 169
        '
        'dgvappointment
        '
        Me.dgvappointment.AllowUserToAddRows = False
        Me.dgvappointment.AllowUserToDeleteRows = False
        Me.dgvappointment.AllowUserToResizeRows = False
        Me.dgvappointment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvappointment.BackgroundColor = System.Drawing.Color.White
        Me.dgvappointment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvappointment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.srno, Me.pid, Me.patientname, Me.contact, Me.aptdate, Me.time, Me.dur, Me.doctor})
        Me.dgvappointment.Location = New System.Drawing.Point(2, 49)
        Me.dgvappointment.Name = "dgvappointment"
        Me.dgvappointment.RowHeadersVisible = False
        Me.dgvappointment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvappointment.Size = New System.Drawing.Size(720, 427)
        Me.dgvappointment.TabIndex = 177
        '
        'srno
        '
        Me.srno.HeaderText = "SrNo."
        Me.srno.Name = "srno"
        Me.srno.Width = 60
        '
        'pid
        '
        Me.pid.HeaderText = "PatientID"
        Me.pid.Name = "pid"
        Me.pid.Width = 90
        '
        'patientname
        '
        Me.patientname.HeaderText = "Patient Name"
        Me.patientname.Name = "patientname"
        '
        'contact
        '
        Me.contact.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.contact.HeaderText = "ContactNo"
        Me.contact.Name = "contact"
        Me.contact.Width = 83
        '
        'aptdate
        '
        Me.aptdate.HeaderText = "Date"
        Me.aptdate.Name = "aptdate"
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
        'btnselectedsms
        '
        Me.btnselectedsms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnselectedsms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnselectedsms.Location = New System.Drawing.Point(98, 602)
        Me.btnselectedsms.Name = "btnselectedsms"
        Me.btnselectedsms.Size = New System.Drawing.Size(181, 23)
        Me.btnselectedsms.TabIndex = 188
        Me.btnselectedsms.Text = "Send SMS to Selected Number"
        Me.btnselectedsms.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 498)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 187
        Me.Label2.Text = "Message"
        '
        'btnsms
        '
        Me.btnsms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsms.Location = New System.Drawing.Point(5, 602)
        Me.btnsms.Name = "btnsms"
        Me.btnsms.Size = New System.Drawing.Size(75, 23)
        Me.btnsms.TabIndex = 186
        Me.btnsms.Text = "Send SMS"
        Me.btnsms.UseVisualStyleBackColor = True
        '
        'txtsms
        '
        Me.txtsms.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtsms.BackColor = System.Drawing.Color.White
        Me.txtsms.Location = New System.Drawing.Point(449, 601)
        Me.txtsms.Multiline = True
        Me.txtsms.Name = "txtsms"
        Me.txtsms.ReadOnly = True
        Me.txtsms.Size = New System.Drawing.Size(174, 32)
        Me.txtsms.TabIndex = 185
        Me.txtsms.Text = resources.GetString("txtsms.Text")
        Me.txtsms.Visible = False
        '
        'aptdateto
        '
        Me.aptdateto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.aptdateto.Location = New System.Drawing.Point(270, 26)
        Me.aptdateto.Name = "aptdateto"
        Me.aptdateto.Size = New System.Drawing.Size(96, 20)
        Me.aptdateto.TabIndex = 189
        '
        'ButtonFollowSearch
        '
        Me.ButtonFollowSearch.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonFollowSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFollowSearch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFollowSearch.Location = New System.Drawing.Point(378, 22)
        Me.ButtonFollowSearch.Name = "ButtonFollowSearch"
        Me.ButtonFollowSearch.Size = New System.Drawing.Size(61, 24)
        Me.ButtonFollowSearch.TabIndex = 174
        Me.ButtonFollowSearch.Text = "Search"
        Me.ButtonFollowSearch.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(521, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 24)
        Me.Button1.TabIndex = 190
        Me.Button1.Text = "Load Followup"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(382, 498)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 191
        Me.Label3.Text = "Character:"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(491, 612)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 193
        Me.Label4.Text = "SMS Template"
        Me.Label4.Visible = False
        '
        'cmbSMSTemplate
        '
        Me.cmbSMSTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSMSTemplate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbSMSTemplate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSMSTemplate.FormattingEnabled = True
        Me.cmbSMSTemplate.Location = New System.Drawing.Point(503, 604)
        Me.cmbSMSTemplate.Name = "cmbSMSTemplate"
        Me.cmbSMSTemplate.Size = New System.Drawing.Size(140, 21)
        Me.cmbSMSTemplate.TabIndex = 192
        Me.cmbSMSTemplate.Visible = False
        '
        'ButtonDeleteTemplate
        '
        Me.ButtonDeleteTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDeleteTemplate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonDeleteTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteTemplate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDeleteTemplate.Location = New System.Drawing.Point(372, 601)
        Me.ButtonDeleteTemplate.Name = "ButtonDeleteTemplate"
        Me.ButtonDeleteTemplate.Size = New System.Drawing.Size(71, 24)
        Me.ButtonDeleteTemplate.TabIndex = 195
        Me.ButtonDeleteTemplate.Text = "Delete"
        Me.ButtonDeleteTemplate.UseVisualStyleBackColor = False
        Me.ButtonDeleteTemplate.Visible = False
        '
        'ButtonSaveTemplate
        '
        Me.ButtonSaveTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSaveTemplate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonSaveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSaveTemplate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSaveTemplate.Location = New System.Drawing.Point(305, 601)
        Me.ButtonSaveTemplate.Name = "ButtonSaveTemplate"
        Me.ButtonSaveTemplate.Size = New System.Drawing.Size(61, 24)
        Me.ButtonSaveTemplate.TabIndex = 194
        Me.ButtonSaveTemplate.Text = "Save"
        Me.ButtonSaveTemplate.UseVisualStyleBackColor = False
        Me.ButtonSaveTemplate.Visible = False
        '
        'LabelCharacter
        '
        Me.LabelCharacter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCharacter.AutoSize = True
        Me.LabelCharacter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCharacter.ForeColor = System.Drawing.Color.Maroon
        Me.LabelCharacter.Location = New System.Drawing.Point(441, 498)
        Me.LabelCharacter.Name = "LabelCharacter"
        Me.LabelCharacter.Size = New System.Drawing.Size(0, 13)
        Me.LabelCharacter.TabIndex = 196
        Me.LabelCharacter.Visible = False
        '
        'LabelMMU
        '
        Me.LabelMMU.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelMMU.AutoSize = True
        Me.LabelMMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMMU.ForeColor = System.Drawing.Color.Maroon
        Me.LabelMMU.Location = New System.Drawing.Point(189, 497)
        Me.LabelMMU.Name = "LabelMMU"
        Me.LabelMMU.Size = New System.Drawing.Size(0, 13)
        Me.LabelMMU.TabIndex = 197
        '
        'LabelWhich
        '
        Me.LabelWhich.AutoSize = True
        Me.LabelWhich.Location = New System.Drawing.Point(267, 9)
        Me.LabelWhich.Name = "LabelWhich"
        Me.LabelWhich.Size = New System.Drawing.Size(39, 13)
        Me.LabelWhich.TabIndex = 198
        Me.LabelWhich.Text = "Label5"
        Me.LabelWhich.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(5, 517)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1015, 65)
        Me.Label5.TabIndex = 199
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(376, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 15)
        Me.Label6.TabIndex = 200
        Me.Label6.Text = "Doctor"
        '
        'appointmentsms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(734, 637)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelWhich)
        Me.Controls.Add(Me.LabelMMU)
        Me.Controls.Add(Me.LabelCharacter)
        Me.Controls.Add(Me.ButtonDeleteTemplate)
        Me.Controls.Add(Me.ButtonSaveTemplate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbSMSTemplate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.aptdateto)
        Me.Controls.Add(Me.btnselectedsms)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnsms)
        Me.Controls.Add(Me.txtsms)
        Me.Controls.Add(Me.lblfollowtotal)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.dgvaptdate)
        Me.Controls.Add(Me.ButtonFollowClear)
        Me.Controls.Add(Me.ButtonFollowSearch)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbaptdoctor)
        Me.Controls.Add(Me.dgvappointment)
        Me.KeyPreview = True
        Me.Name = "appointmentsms"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointment SMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvappointment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblfollowtotal As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents dgvaptdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonFollowClear As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbaptdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents dgvappointment As System.Windows.Forms.DataGridView
    Friend WithEvents btnselectedsms As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnsms As System.Windows.Forms.Button
    Friend WithEvents txtsms As System.Windows.Forms.TextBox
    Friend WithEvents aptdateto As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonFollowSearch As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbSMSTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonDeleteTemplate As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveTemplate As System.Windows.Forms.Button
    Friend WithEvents srno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents contact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents aptdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doctor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelCharacter As System.Windows.Forms.Label
    Friend WithEvents LabelMMU As System.Windows.Forms.Label
    Friend WithEvents LabelWhich As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
End Namespace
