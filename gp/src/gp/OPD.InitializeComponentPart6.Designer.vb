Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OPD))
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(25, 20)
        Me.Button24.TabIndex = 706
        Me.ToolTip1.SetToolTip(Me.Button24, "Search patient with contact number")
        Me.Button24.UseVisualStyleBackColor = False
        '
        'ButtonRegister
        '
        Me.ButtonRegister.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonRegister.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRegister.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRegister.Location = New System.Drawing.Point(242, 90)
        Me.ButtonRegister.Name = "ButtonRegister"
        Me.ButtonRegister.Size = New System.Drawing.Size(58, 21)
        Me.ButtonRegister.TabIndex = 707
        Me.ButtonRegister.Text = "Register"
        Me.ToolTip1.SetToolTip(Me.ButtonRegister, "Register new patient")
        Me.ButtonRegister.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(341, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'txtspecial
        '
        Me.txtspecial.AutoSize = True
        Me.txtspecial.BackColor = System.Drawing.Color.Red
        Me.txtspecial.Location = New System.Drawing.Point(898, 279)
        Me.txtspecial.Name = "txtspecial"
        Me.txtspecial.Size = New System.Drawing.Size(0, 13)
        Me.txtspecial.TabIndex = 127
        Me.txtspecial.Visible = False
        '
        'comp
        '
        Me.comp.AutoSize = True
        Me.comp.BackColor = System.Drawing.Color.Red
        Me.comp.Location = New System.Drawing.Point(118, 685)
        Me.comp.Name = "comp"
        Me.comp.Size = New System.Drawing.Size(0, 13)
        Me.comp.TabIndex = 128
        Me.comp.Visible = False
        '
        'hist
        '
        Me.hist.AutoSize = True
        Me.hist.Location = New System.Drawing.Point(228, 723)
        Me.hist.Name = "hist"
        Me.hist.Size = New System.Drawing.Size(0, 13)
        Me.hist.TabIndex = 129
        Me.hist.Visible = False
        '
        'invest
        '
        Me.invest.AutoSize = True
        Me.invest.Location = New System.Drawing.Point(613, 723)
        Me.invest.Name = "invest"
        Me.invest.Size = New System.Drawing.Size(0, 13)
        Me.invest.TabIndex = 130
        Me.invest.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(552, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 15)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "Allergy [Other]"
        '
        'txtallergyother
        '
        Me.txtallergyother.Location = New System.Drawing.Point(665, 179)
        Me.txtallergyother.Name = "txtallergyother"
        Me.txtallergyother.Size = New System.Drawing.Size(100, 20)
        Me.txtallergyother.TabIndex = 21
        Me.txtallergyother.Tag = "Allergy"
        Me.txtallergyother.Text = "None"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(837, 159)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 15)
        Me.Label13.TabIndex = 137
        Me.Label13.Text = "Email"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(837, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 15)
        Me.Label14.TabIndex = 136
        Me.Label14.Text = "Country"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(837, 114)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 15)
        Me.Label15.TabIndex = 135
        Me.Label15.Text = "Pin"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(837, 92)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 15)
        Me.Label16.TabIndex = 134
        Me.Label16.Text = "Area"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(552, 160)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 15)
        Me.Label17.TabIndex = 133
        Me.Label17.Text = "Contact No"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem4, Me.ReceiptToolStripMenuItem, Me.ProcedureToolStripMenuItem, Me.PrescriptionBillToolStripMenuItem, Me.CasToolStripMenuItem, Me.FollowupCaseToolStripMenuItem, Me.CaseReport3ToolStripMenuItem, Me.InPatientToolStripMenuItem, Me.InPatientCaseToolStripMenuItem, Me.DischargeToolStripMenuItem, Me.IndoorBillToolStripMenuItem, Me.BlankCaseToolStripMenuItem, Me.CaseReport3ToolStripMenuItem1, Me.MedicineBillToolStripMenuItem, Me.CaseReport5ToolStripMenuItem, Me.CaseReport6ToolStripMenuItem, Me.Prescription2ToolStripMenuItem, Me.CustomPrescriptionToolStripMenuItem, Me.CustomCaseReportToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(163, 488)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ToolStripMenuItem, Me.A5ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem1.Text = "Case Report"
        '
        'A4ToolStripMenuItem
        '
        Me.A4ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem1})
        Me.A4ToolStripMenuItem.Name = "A4ToolStripMenuItem"
        Me.A4ToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.A4ToolStripMenuItem.Text = "A4 (view)"
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.PrintToolStripMenuItem1.Text = "Print"
        '
        'A5ToolStripMenuItem
        '
        Me.A5ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem2})
        Me.A5ToolStripMenuItem.Name = "A5ToolStripMenuItem"
        Me.A5ToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.A5ToolStripMenuItem.Text = "A5(view)"
        '
        'PrintToolStripMenuItem2
        '
        Me.PrintToolStripMenuItem2.Name = "PrintToolStripMenuItem2"
        Me.PrintToolStripMenuItem2.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem2.Text = "Print"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ToolStripMenuItem1, Me.A5ToolStripMenuItem1, Me.ThermalViewToolStripMenuItem2})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem2.Text = "Prescription Report"
        '
        'A4ToolStripMenuItem1
        '
        Me.A4ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem5})
        Me.A4ToolStripMenuItem1.Name = "A4ToolStripMenuItem1"
        Me.A4ToolStripMenuItem1.Size = New System.Drawing.Size(145, 22)
        Me.A4ToolStripMenuItem1.Text = "A4(view)"
        '
        'PrintToolStripMenuItem5
        '
        Me.PrintToolStripMenuItem5.Name = "PrintToolStripMenuItem5"
        Me.PrintToolStripMenuItem5.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.PrintToolStripMenuItem5.Size = New System.Drawing.Size(124, 22)
        Me.PrintToolStripMenuItem5.Text = "Print"
        '
        'A5ToolStripMenuItem1
        '
        Me.A5ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem6})
        Me.A5ToolStripMenuItem1.Name = "A5ToolStripMenuItem1"
        Me.A5ToolStripMenuItem1.Size = New System.Drawing.Size(145, 22)
        Me.A5ToolStripMenuItem1.Text = "A5(view)"
        '
        'PrintToolStripMenuItem6
        '
        Me.PrintToolStripMenuItem6.Name = "PrintToolStripMenuItem6"
        Me.PrintToolStripMenuItem6.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem6.Text = "Print"
        '
        'ThermalViewToolStripMenuItem2
        '
        Me.ThermalViewToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem17})
        Me.ThermalViewToolStripMenuItem2.Name = "ThermalViewToolStripMenuItem2"
        Me.ThermalViewToolStripMenuItem2.Size = New System.Drawing.Size(145, 22)
        Me.ThermalViewToolStripMenuItem2.Text = "Thermal View"
        '
        'PrintToolStripMenuItem17
        '
        Me.PrintToolStripMenuItem17.Name = "PrintToolStripMenuItem17"
        Me.PrintToolStripMenuItem17.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem17.Text = "Print"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ToolStripMenuItem3, Me.A5ToolStripMenuItem3})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem4.Text = "Investigation"
        '
        'A4ToolStripMenuItem3
        '
        Me.A4ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem3})
        Me.A4ToolStripMenuItem3.Name = "A4ToolStripMenuItem3"
        Me.A4ToolStripMenuItem3.Size = New System.Drawing.Size(120, 22)
        Me.A4ToolStripMenuItem3.Text = "A4(view)"
        '
        'PrintToolStripMenuItem3
        '
        Me.PrintToolStripMenuItem3.Name = "PrintToolStripMenuItem3"
        Me.PrintToolStripMenuItem3.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem3.Text = "Print"
        '
        'A5ToolStripMenuItem3
        '
        Me.A5ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem4})
        Me.A5ToolStripMenuItem3.Name = "A5ToolStripMenuItem3"
        Me.A5ToolStripMenuItem3.Size = New System.Drawing.Size(120, 22)
        Me.A5ToolStripMenuItem3.Text = "A5(view)"
        '
        'PrintToolStripMenuItem4
        '
        Me.PrintToolStripMenuItem4.Name = "PrintToolStripMenuItem4"
        Me.PrintToolStripMenuItem4.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem4.Text = "Print"
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ToolStripMenuItem2, Me.A5ToolStripMenuItem2, Me.ThermalViewToolStripMenuItem1, Me.A8viewToolStripMenuItem})
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        '
        'A4ToolStripMenuItem2
        '
        Me.A4ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem7})
        Me.A4ToolStripMenuItem2.Name = "A4ToolStripMenuItem2"
        Me.A4ToolStripMenuItem2.Size = New System.Drawing.Size(145, 22)
        Me.A4ToolStripMenuItem2.Text = "A4(view)"
        '
        'PrintToolStripMenuItem7
        '
        Me.PrintToolStripMenuItem7.Name = "PrintToolStripMenuItem7"
        Me.PrintToolStripMenuItem7.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem7.Text = "Print"
        '
        'A5ToolStripMenuItem2
        '
        Me.A5ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem8})
        Me.A5ToolStripMenuItem2.Name = "A5ToolStripMenuItem2"
        Me.A5ToolStripMenuItem2.Size = New System.Drawing.Size(145, 22)
        Me.A5ToolStripMenuItem2.Text = "A5(view)"
        '
        'PrintToolStripMenuItem8
        '
        Me.PrintToolStripMenuItem8.Name = "PrintToolStripMenuItem8"
        Me.PrintToolStripMenuItem8.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem8.Text = "Print"
        '
        'ThermalViewToolStripMenuItem1
        '
        Me.ThermalViewToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem16})
        Me.ThermalViewToolStripMenuItem1.Name = "ThermalViewToolStripMenuItem1"
        Me.ThermalViewToolStripMenuItem1.Size = New System.Drawing.Size(145, 22)
        Me.ThermalViewToolStripMenuItem1.Text = "Thermal View"
        '
        'PrintToolStripMenuItem16
        '
        Me.PrintToolStripMenuItem16.Name = "PrintToolStripMenuItem16"
        Me.PrintToolStripMenuItem16.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem16.Text = "Print"
        '
        'A8viewToolStripMenuItem
        '
        Me.A8viewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem18})
        Me.A8viewToolStripMenuItem.Name = "A8viewToolStripMenuItem"
        Me.A8viewToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.A8viewToolStripMenuItem.Text = "A6(view)"
        '
        'PrintToolStripMenuItem18
        '
        Me.PrintToolStripMenuItem18.Name = "PrintToolStripMenuItem18"
        Me.PrintToolStripMenuItem18.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem18.Text = "Print"
        '
        'ProcedureToolStripMenuItem
        '
        Me.ProcedureToolStripMenuItem.Name = "ProcedureToolStripMenuItem"
        Me.ProcedureToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ProcedureToolStripMenuItem.Text = "Procedure"
        '
        'PrescriptionBillToolStripMenuItem
        '
        Me.PrescriptionBillToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ViewToolStripMenuItem, Me.A5ViewToolStripMenuItem, Me.ThermalViewToolStripMenuItem})
        Me.PrescriptionBillToolStripMenuItem.Name = "PrescriptionBillToolStripMenuItem"
        Me.PrescriptionBillToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.PrescriptionBillToolStripMenuItem.Text = "Prescription + Bill"
        '
        'A4ViewToolStripMenuItem
        '
        Me.A4ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem9})
        Me.A4ViewToolStripMenuItem.Name = "A4ViewToolStripMenuItem"
        Me.A4ViewToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.A4ViewToolStripMenuItem.Text = "A4 View"
        '
        'PrintToolStripMenuItem9
        '
        Me.PrintToolStripMenuItem9.Name = "PrintToolStripMenuItem9"
        Me.PrintToolStripMenuItem9.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.PrintToolStripMenuItem9.Size = New System.Drawing.Size(118, 22)
        Me.PrintToolStripMenuItem9.Text = "Print"
        '
        'A5ViewToolStripMenuItem
        '
        Me.A5ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem10})
        Me.A5ViewToolStripMenuItem.Name = "A5ViewToolStripMenuItem"
        Me.A5ViewToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.A5ViewToolStripMenuItem.Text = "A5 View"
        '
        'PrintToolStripMenuItem10
        '
        Me.PrintToolStripMenuItem10.Name = "PrintToolStripMenuItem10"
        Me.PrintToolStripMenuItem10.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.PrintToolStripMenuItem10.Size = New System.Drawing.Size(118, 22)
        Me.PrintToolStripMenuItem10.Text = "Print"
        '
        'ThermalViewToolStripMenuItem
        '
        Me.ThermalViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem15})
        Me.ThermalViewToolStripMenuItem.Name = "ThermalViewToolStripMenuItem"
        Me.ThermalViewToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ThermalViewToolStripMenuItem.Text = "Thermal View"
        '
        'PrintToolStripMenuItem15
        '
        Me.PrintToolStripMenuItem15.Name = "PrintToolStripMenuItem15"
        Me.PrintToolStripMenuItem15.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem15.Text = "Print"
        '
        'CasToolStripMenuItem
        '
        Me.CasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ViewToolStripMenuItem1, Me.A5ViewToolStripMenuItem1})
        Me.CasToolStripMenuItem.Name = "CasToolStripMenuItem"
        Me.CasToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CasToolStripMenuItem.Text = "Case Report2"
        '
        'A4ViewToolStripMenuItem1
        '
        Me.A4ViewToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem11})
        Me.A4ViewToolStripMenuItem1.Name = "A4ViewToolStripMenuItem1"
        Me.A4ViewToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.A4ViewToolStripMenuItem1.Text = "A4 View"
        '
        'PrintToolStripMenuItem11
        '
        Me.PrintToolStripMenuItem11.Name = "PrintToolStripMenuItem11"
        Me.PrintToolStripMenuItem11.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.PrintToolStripMenuItem11.Size = New System.Drawing.Size(124, 22)
        Me.PrintToolStripMenuItem11.Text = "Print"
        '
        'A5ViewToolStripMenuItem1
        '
        Me.A5ViewToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem12})
        Me.A5ViewToolStripMenuItem1.Name = "A5ViewToolStripMenuItem1"
        Me.A5ViewToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.A5ViewToolStripMenuItem1.Text = "A5 View"
        '
        'PrintToolStripMenuItem12
        '
        Me.PrintToolStripMenuItem12.Name = "PrintToolStripMenuItem12"
        Me.PrintToolStripMenuItem12.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.PrintToolStripMenuItem12.Size = New System.Drawing.Size(124, 22)
        Me.PrintToolStripMenuItem12.Text = "Print"
        '
        'FollowupCaseToolStripMenuItem
        '
        Me.FollowupCaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A5ViewToolStripMenuItem2, Me.A4ViewToolStripMenuItem2})
        Me.FollowupCaseToolStripMenuItem.Name = "FollowupCaseToolStripMenuItem"
        Me.FollowupCaseToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.FollowupCaseToolStripMenuItem.Text = "Followup Case"
        '
        'A5ViewToolStripMenuItem2
        '
        Me.A5ViewToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem13})
        Me.A5ViewToolStripMenuItem2.Name = "A5ViewToolStripMenuItem2"
        Me.A5ViewToolStripMenuItem2.Size = New System.Drawing.Size(116, 22)
        Me.A5ViewToolStripMenuItem2.Text = "A5 View"
        '
        'PrintToolStripMenuItem13
        '
        Me.PrintToolStripMenuItem13.Name = "PrintToolStripMenuItem13"
        Me.PrintToolStripMenuItem13.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem13.Text = "Print"
        '
        'A4ViewToolStripMenuItem2
        '
        Me.A4ViewToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem19})
        Me.A4ViewToolStripMenuItem2.Name = "A4ViewToolStripMenuItem2"
        Me.A4ViewToolStripMenuItem2.Size = New System.Drawing.Size(116, 22)
        Me.A4ViewToolStripMenuItem2.Text = "A4 View"
        '
        'PrintToolStripMenuItem19
        '
        Me.PrintToolStripMenuItem19.Name = "PrintToolStripMenuItem19"
        Me.PrintToolStripMenuItem19.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem19.Text = "Print"
        '
        'CaseReport3ToolStripMenuItem
        '
        Me.CaseReport3ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem})
        Me.CaseReport3ToolStripMenuItem.Name = "CaseReport3ToolStripMenuItem"
        Me.CaseReport3ToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CaseReport3ToolStripMenuItem.Text = "Case Report3"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem14})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'PrintToolStripMenuItem14
        '
        Me.PrintToolStripMenuItem14.Name = "PrintToolStripMenuItem14"
        Me.PrintToolStripMenuItem14.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem14.Text = "Print"
        '
        'InPatientToolStripMenuItem
        '
        Me.InPatientToolStripMenuItem.Name = "InPatientToolStripMenuItem"
        Me.InPatientToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.InPatientToolStripMenuItem.Text = "InPatient"
        '
        'InPatientCaseToolStripMenuItem
        '
        Me.InPatientCaseToolStripMenuItem.Name = "InPatientCaseToolStripMenuItem"
        Me.InPatientCaseToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.InPatientCaseToolStripMenuItem.Text = "InPatient Case Report"
        '
        'DischargeToolStripMenuItem
        '
        Me.DischargeToolStripMenuItem.Name = "DischargeToolStripMenuItem"
        Me.DischargeToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.DischargeToolStripMenuItem.Text = "Discharge Report"
        '
        'IndoorBillToolStripMenuItem
        '
        Me.IndoorBillToolStripMenuItem.Name = "IndoorBillToolStripMenuItem"
        Me.IndoorBillToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.IndoorBillToolStripMenuItem.Text = "Indoor Bill"
        '
        'BlankCaseToolStripMenuItem
        '
        Me.BlankCaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ViewToolStripMenuItem3, Me.A5ViewToolStripMenuItem3})
        Me.BlankCaseToolStripMenuItem.Name = "BlankCaseToolStripMenuItem"
        Me.BlankCaseToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.BlankCaseToolStripMenuItem.Text = "Blank Case"
        '
        'A4ViewToolStripMenuItem3
        '
        Me.A4ViewToolStripMenuItem3.Name = "A4ViewToolStripMenuItem3"
        Me.A4ViewToolStripMenuItem3.Size = New System.Drawing.Size(116, 22)
        Me.A4ViewToolStripMenuItem3.Text = "A4 View"
        '
        'A5ViewToolStripMenuItem3
        '
        Me.A5ViewToolStripMenuItem3.Name = "A5ViewToolStripMenuItem3"
        Me.A5ViewToolStripMenuItem3.Size = New System.Drawing.Size(116, 22)
        Me.A5ViewToolStripMenuItem3.Text = "A5 View"
        '
        'CaseReport3ToolStripMenuItem1
        '
        Me.CaseReport3ToolStripMenuItem1.Name = "CaseReport3ToolStripMenuItem1"
        Me.CaseReport3ToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.CaseReport3ToolStripMenuItem1.Text = "Case Report 4"
        '
        'MedicineBillToolStripMenuItem
        '
        Me.MedicineBillToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ViewToolStripMenuItem4, Me.A5ViewToolStripMenuItem4, Me.ThermalViewToolStripMenuItem3})
        Me.MedicineBillToolStripMenuItem.Name = "MedicineBillToolStripMenuItem"
        Me.MedicineBillToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.MedicineBillToolStripMenuItem.Text = "Medicine Bill"
        '
        'A4ViewToolStripMenuItem4
        '
        Me.A4ViewToolStripMenuItem4.Name = "A4ViewToolStripMenuItem4"
        Me.A4ViewToolStripMenuItem4.Size = New System.Drawing.Size(145, 22)
        Me.A4ViewToolStripMenuItem4.Text = "A4 View"
        '
        'A5ViewToolStripMenuItem4
        '
        Me.A5ViewToolStripMenuItem4.Name = "A5ViewToolStripMenuItem4"
        Me.A5ViewToolStripMenuItem4.Size = New System.Drawing.Size(145, 22)
        Me.A5ViewToolStripMenuItem4.Text = "A5 View"
        '
        'ThermalViewToolStripMenuItem3
        '
        Me.ThermalViewToolStripMenuItem3.Name = "ThermalViewToolStripMenuItem3"
        Me.ThermalViewToolStripMenuItem3.Size = New System.Drawing.Size(145, 22)
        Me.ThermalViewToolStripMenuItem3.Text = "Thermal View"
        '
        'CaseReport5ToolStripMenuItem
        '
        Me.CaseReport5ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem1})
        Me.CaseReport5ToolStripMenuItem.Name = "CaseReport5ToolStripMenuItem"
        Me.CaseReport5ToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CaseReport5ToolStripMenuItem.Text = "Case Report 5"
        '
        'ViewToolStripMenuItem1
        '
        Me.ViewToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem20})
        Me.ViewToolStripMenuItem1.Name = "ViewToolStripMenuItem1"
        Me.ViewToolStripMenuItem1.Size = New System.Drawing.Size(99, 22)
        Me.ViewToolStripMenuItem1.Text = "View"
        '
        'PrintToolStripMenuItem20
        '
        Me.PrintToolStripMenuItem20.Name = "PrintToolStripMenuItem20"
        Me.PrintToolStripMenuItem20.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem20.Text = "Print"
        '
        'CaseReport6ToolStripMenuItem
        '
        Me.CaseReport6ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem2})
        Me.CaseReport6ToolStripMenuItem.Name = "CaseReport6ToolStripMenuItem"
        Me.CaseReport6ToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CaseReport6ToolStripMenuItem.Text = "Case Report 6"
        '
        'ViewToolStripMenuItem2
        '
        Me.ViewToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem21})
        Me.ViewToolStripMenuItem2.Name = "ViewToolStripMenuItem2"
        Me.ViewToolStripMenuItem2.Size = New System.Drawing.Size(99, 22)
        Me.ViewToolStripMenuItem2.Text = "View"
        '
        'PrintToolStripMenuItem21
        '
        Me.PrintToolStripMenuItem21.Name = "PrintToolStripMenuItem21"
        Me.PrintToolStripMenuItem21.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem21.Text = "Print"
        '
        'Prescription2ToolStripMenuItem
        '
        Me.Prescription2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ViewToolStripMenuItem5, Me.A5ViewToolStripMenuItem5, Me.ThermalViewToolStripMenuItem4})
        Me.Prescription2ToolStripMenuItem.Name = "Prescription2ToolStripMenuItem"
        Me.Prescription2ToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.Prescription2ToolStripMenuItem.Text = "Prescription 2"
        '
        'A4ViewToolStripMenuItem5
        '
        Me.A4ViewToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem22})
        Me.A4ViewToolStripMenuItem5.Name = "A4ViewToolStripMenuItem5"
        Me.A4ViewToolStripMenuItem5.Size = New System.Drawing.Size(145, 22)
        Me.A4ViewToolStripMenuItem5.Text = "A4 View"
        '
        'PrintToolStripMenuItem22
        '
        Me.PrintToolStripMenuItem22.Name = "PrintToolStripMenuItem22"
        Me.PrintToolStripMenuItem22.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem22.Text = "Print"
        '
        'A5ViewToolStripMenuItem5
        '
        Me.A5ViewToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem23})
        Me.A5ViewToolStripMenuItem5.Name = "A5ViewToolStripMenuItem5"
        Me.A5ViewToolStripMenuItem5.Size = New System.Drawing.Size(145, 22)
        Me.A5ViewToolStripMenuItem5.Text = "A5 View"
        '
        'PrintToolStripMenuItem23
        '
        Me.PrintToolStripMenuItem23.Name = "PrintToolStripMenuItem23"
        Me.PrintToolStripMenuItem23.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem23.Text = "Print"
        '
        'ThermalViewToolStripMenuItem4
        '
        Me.ThermalViewToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem24})
        Me.ThermalViewToolStripMenuItem4.Name = "ThermalViewToolStripMenuItem4"
        Me.ThermalViewToolStripMenuItem4.Size = New System.Drawing.Size(145, 22)
        Me.ThermalViewToolStripMenuItem4.Text = "Thermal View"
        '
        'PrintToolStripMenuItem24
        '
        Me.PrintToolStripMenuItem24.Name = "PrintToolStripMenuItem24"
        Me.PrintToolStripMenuItem24.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem24.Text = "Print"
        '
        'CustomPrescriptionToolStripMenuItem
        '
        Me.CustomPrescriptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ViewToolStripMenuItem6, Me.A5ViewToolStripMenuItem6})
        Me.CustomPrescriptionToolStripMenuItem.Name = "CustomPrescriptionToolStripMenuItem"
        Me.CustomPrescriptionToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CustomPrescriptionToolStripMenuItem.Text = "Custom Prescription"
        '
        'A4ViewToolStripMenuItem6
        '
        Me.A4ViewToolStripMenuItem6.Name = "A4ViewToolStripMenuItem6"
        Me.A4ViewToolStripMenuItem6.Size = New System.Drawing.Size(152, 22)
        Me.A4ViewToolStripMenuItem6.Text = "A4 View"
        '
        'A5ViewToolStripMenuItem6
        '
        Me.A5ViewToolStripMenuItem6.Name = "A5ViewToolStripMenuItem6"
        Me.A5ViewToolStripMenuItem6.Size = New System.Drawing.Size(152, 22)
        Me.A5ViewToolStripMenuItem6.Text = "A5 View"
        '
        'CustomCaseReportToolStripMenuItem
        '
        Me.CustomCaseReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ViewToolStripMenuItem7, Me.A5ViewToolStripMenuItem7})
        Me.CustomCaseReportToolStripMenuItem.Name = "CustomCaseReportToolStripMenuItem"
        Me.CustomCaseReportToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CustomCaseReportToolStripMenuItem.Text = "Custom Case Report"
        '
        'A4ViewToolStripMenuItem7
        '
        Me.A4ViewToolStripMenuItem7.Name = "A4ViewToolStripMenuItem7"
        Me.A4ViewToolStripMenuItem7.Size = New System.Drawing.Size(152, 22)
        Me.A4ViewToolStripMenuItem7.Text = "A4 View"
        '
        'A5ViewToolStripMenuItem7
        '
        Me.A5ViewToolStripMenuItem7.Name = "A5ViewToolStripMenuItem7"
        Me.A5ViewToolStripMenuItem7.Size = New System.Drawing.Size(152, 22)
        Me.A5ViewToolStripMenuItem7.Text = "A5 View"
        '
        'BIRTHDATECHK
        '
        Me.BIRTHDATECHK.AutoSize = True
        Me.BIRTHDATECHK.Location = New System.Drawing.Point(204, 137)
        Me.BIRTHDATECHK.Name = "BIRTHDATECHK"
        Me.BIRTHDATECHK.Size = New System.Drawing.Size(15, 14)
        Me.BIRTHDATECHK.TabIndex = 139
        Me.BIRTHDATECHK.UseVisualStyleBackColor = True
        '
        'CHKBOXFOLLOUPDATE
        '
        Me.CHKBOXFOLLOUPDATE.AutoSize = True
        Me.CHKBOXFOLLOUPDATE.Location = New System.Drawing.Point(740, 320)
        Me.CHKBOXFOLLOUPDATE.Name = "CHKBOXFOLLOUPDATE"
        Me.CHKBOXFOLLOUPDATE.Size = New System.Drawing.Size(15, 14)
        Me.CHKBOXFOLLOUPDATE.TabIndex = 46
        Me.CHKBOXFOLLOUPDATE.UseVisualStyleBackColor = True
        '
        'druglist
        '
        Me.druglist.CheckBoxes = True
        Me.druglist.FullRowSelect = True
        Me.druglist.LabelWrap = False
        Me.druglist.Location = New System.Drawing.Point(4, 3)
        Me.druglist.Name = "druglist"
        Me.druglist.Size = New System.Drawing.Size(324, 268)
        Me.druglist.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.druglist.TabIndex = 0
        Me.druglist.UseCompatibleStateImageBehavior = False
        Me.druglist.View = System.Windows.Forms.View.List
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.druglist)
        Me.Panel2.Location = New System.Drawing.Point(665, 227)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(330, 312)
        Me.Panel2.TabIndex = 17
        Me.Panel2.Visible = False
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(273, 277)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(50, 29)
        Me.Button3.TabIndex = 143
        Me.Button3.Text = "Cancel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(217, 277)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 29)
        Me.Button2.TabIndex = 142
        Me.Button2.Text = "Add"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(568, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 146
        Me.Label3.Text = "&Vaccine"
        '
        'CMBGENDER
        '
        Me.CMBGENDER.AutoCompleteCustomSource.AddRange(New String() {"MALE", "FEMALE"})
        Me.CMBGENDER.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CMBGENDER.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CMBGENDER.Location = New System.Drawing.Point(462, 134)
        Me.CMBGENDER.Name = "CMBGENDER"
        Me.CMBGENDER.Size = New System.Drawing.Size(62, 20)
        Me.CMBGENDER.TabIndex = 6
        Me.CMBGENDER.Tag = "Relation"
        '
        'txtvisittime
        '
        Me.txtvisittime.AutoSize = True
        Me.txtvisittime.BackColor = System.Drawing.Color.Transparent
        Me.txtvisittime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtvisittime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvisittime.ForeColor = System.Drawing.Color.Black
        Me.txtvisittime.Location = New System.Drawing.Point(409, 242)
        Me.txtvisittime.Name = "txtvisittime"
        Me.txtvisittime.Size = New System.Drawing.Size(2, 15)
        Me.txtvisittime.TabIndex = 148
        Me.txtvisittime.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(361, 241)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(35, 15)
        Me.Label61.TabIndex = 149
        Me.Label61.Text = "Time"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(904, 294)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(60, 15)
        Me.Label62.TabIndex = 150
        Me.Label62.Text = "Visited at"
        '
        'cmbvisitat
        '
        Me.cmbvisitat.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbvisitat.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbvisitat.DropDownWidth = 145
        Me.cmbvisitat.FormattingEnabled = True
        Me.cmbvisitat.Items.AddRange(New Object() {"Clinic", "Home Visit"})
        Me.cmbvisitat.Location = New System.Drawing.Point(907, 313)
        Me.cmbvisitat.Name = "cmbvisitat"
        Me.cmbvisitat.Size = New System.Drawing.Size(100, 21)
        Me.cmbvisitat.TabIndex = 48
        '
        'btnphoto
        '
        Me.btnphoto.AutoSize = True
        Me.btnphoto.BackColor = System.Drawing.Color.Transparent
        Me.btnphoto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnphoto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnphoto.ForeColor = System.Drawing.Color.Black
        Me.btnphoto.Location = New System.Drawing.Point(302, 92)
        Me.btnphoto.Name = "btnphoto"
        Me.btnphoto.Size = New System.Drawing.Size(40, 15)
        Me.btnphoto.TabIndex = 152
        Me.btnphoto.Text = "Photo"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.LabelSMS)
        Me.Panel3.Controls.Add(Me.PictureBox16)
        Me.Panel3.Controls.Add(Me.Label79)
        Me.Panel3.Controls.Add(Me.PictureBox14)
        Me.Panel3.Controls.Add(Me.Label78)
        Me.Panel3.Controls.Add(Me.PictureBoxApt)
        Me.Panel3.Controls.Add(Me.PictureBox13)
        Me.Panel3.Controls.Add(Me.Label66)
        Me.Panel3.Controls.Add(Me.PictureBox12)
        Me.Panel3.Controls.Add(Me.pboxvaccine)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label67)
        Me.Panel3.Controls.Add(Me.lblclose)
        Me.Panel3.Controls.Add(Me.pboxclose)
        Me.Panel3.Controls.Add(Me.lblsummary)
        Me.Panel3.Controls.Add(Me.print_arrow)
        Me.Panel3.Controls.Add(Me.pboxsummary)
        Me.Panel3.Controls.Add(Me.lblprint)
        Me.Panel3.Controls.Add(Me.pboxprint)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.lbledit)
        Me.Panel3.Controls.Add(Me.lblsave)
        Me.Panel3.Controls.Add(Me.pboxdelete)
        Me.Panel3.Controls.Add(Me.pboxedit)
        Me.Panel3.Controls.Add(Me.pboxsave)
        Me.Panel3.Controls.Add(Me.lbloldpatient)
        Me.Panel3.Controls.Add(Me.lblnewpatient)
        Me.Panel3.Controls.Add(Me.pboxoldpatient)
        Me.Panel3.Controls.Add(Me.pboxnewpatient)
        Me.Panel3.Controls.Add(Me.patientphoto)
        Me.Panel3.Controls.Add(Me.updateprescriptiontemplate)
        Me.Panel3.Controls.Add(Me.Label76)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1021, 79)
        Me.Panel3.TabIndex = 38
        '
        'LabelSMS
        '
        Me.LabelSMS.AutoSize = True
        Me.LabelSMS.BackColor = System.Drawing.Color.Transparent
        Me.LabelSMS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSMS.Location = New System.Drawing.Point(819, 54)
        Me.LabelSMS.Name = "LabelSMS"
        Me.LabelSMS.Size = New System.Drawing.Size(33, 15)
        Me.LabelSMS.TabIndex = 171
        Me.LabelSMS.Text = "SMS"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(502, 52)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(54, 15)
        Me.Label79.TabIndex = 169
        Me.Label79.Text = "History2"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(758, 53)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(50, 15)
        Me.Label78.TabIndex = 165
        Me.Label78.Text = "Appoint"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(640, 52)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(28, 15)
        Me.Label66.TabIndex = 149
        Me.Label66.Text = "&BMI"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(694, 52)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(47, 21)
        Me.Label67.TabIndex = 23
        Me.Label67.Text = "Image"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'print_arrow
        '
        Me.print_arrow.BackColor = System.Drawing.Color.Transparent
        Me.print_arrow.ContextMenuStrip = Me.ContextMenuStrip1
        Me.print_arrow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.print_arrow.Image = CType(resources.GetObject("print_arrow.Image"), System.Drawing.Image)
        Me.print_arrow.Location = New System.Drawing.Point(922, 44)
        Me.print_arrow.Name = "print_arrow"
        Me.print_arrow.Size = New System.Drawing.Size(10, 14)
        Me.print_arrow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.print_arrow.TabIndex = 138
        Me.print_arrow.TabStop = False
        Me.print_arrow.Visible = False
        '
        'patientphoto
        '
        Me.patientphoto.BackColor = System.Drawing.Color.Transparent
        Me.patientphoto.Location = New System.Drawing.Point(941, 1)
        Me.patientphoto.Name = "patientphoto"
        Me.patientphoto.Size = New System.Drawing.Size(75, 72)
        Me.patientphoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.patientphoto.TabIndex = 153
        Me.patientphoto.TabStop = False
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(904, 61)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(35, 17)
        Me.Label76.TabIndex = 163
        Me.Label76.Text = "Stop"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label76.Visible = False
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(998, 207)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(28, 17)
        Me.Label75.TabIndex = 162
        Me.Label75.Text = "Start"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label75.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(0, 344)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(1028, 5)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 94
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(0, 266)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(1028, 5)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 87
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(0, 227)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(1028, 5)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 86
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(0, 78)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(1028, 5)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 35
        Me.PictureBox6.TabStop = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VISITToolStripMenuItem, Me.PRESCRIPTIONToolStripMenuItem, Me.ToolStripMenuItem3, Me.SAVEToolStripMenuItem, Me.NEWToolStripMenuItem, Me.EDITToolStripMenuItem, Me.DELETEToolStripMenuItem1, Me.OLDToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PhotoToolStripMenuItem, Me.SUMMARYToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(198, 246)
        '
        'VISITToolStripMenuItem
        '
        Me.VISITToolStripMenuItem.Name = "VISITToolStripMenuItem"
        Me.VISITToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.VISITToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.VISITToolStripMenuItem.Text = "VISIT"
        Me.VISITToolStripMenuItem.Visible = False
        '
        'PRESCRIPTIONToolStripMenuItem
        '
        Me.PRESCRIPTIONToolStripMenuItem.Name = "PRESCRIPTIONToolStripMenuItem"
        Me.PRESCRIPTIONToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.PRESCRIPTIONToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.PRESCRIPTIONToolStripMenuItem.Text = "PRESCRIPTION"
        Me.PRESCRIPTIONToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(197, 22)
        Me.ToolStripMenuItem3.Text = "RECEIPT"
        Me.ToolStripMenuItem3.Visible = False
        '
        'SAVEToolStripMenuItem
        '
        Me.SAVEToolStripMenuItem.Name = "SAVEToolStripMenuItem"
        Me.SAVEToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
    End Sub

End Class
End Namespace
