Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Deathcertificate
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelPatientid = New System.Windows.Forms.Label
        Me.btnselect = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblcid = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtname = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBoxRelation = New System.Windows.Forms.ComboBox
        Me.txtpname = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtage = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbsex = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtresident = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.dtpto = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.dtpdeath = New System.Windows.Forms.DateTimePicker
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxDeathTime = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbmanner = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbcause = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbpregnancy = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmbdelivery = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.btnnew = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.btnedit = New System.Windows.Forms.Button
        Me.btndelete = New System.Windows.Forms.Button
        Me.btnprint = New System.Windows.Forms.Button
        Me.btnclose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Patient ID"
        '
        'LabelPatientid
        '
        Me.LabelPatientid.Location = New System.Drawing.Point(140, 18)
        Me.LabelPatientid.Name = "LabelPatientid"
        Me.LabelPatientid.Size = New System.Drawing.Size(120, 20)
        Me.LabelPatientid.TabIndex = 1
        Me.LabelPatientid.Text = ""
        Me.LabelPatientid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnselect
        '
        Me.btnselect.Location = New System.Drawing.Point(270, 16)
        Me.btnselect.Name = "btnselect"
        Me.btnselect.Size = New System.Drawing.Size(110, 23)
        Me.btnselect.TabIndex = 2
        Me.btnselect.Text = "Select Patient"
        Me.btnselect.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(430, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Certificate No"
        '
        'lblcid
        '
        Me.lblcid.Location = New System.Drawing.Point(540, 18)
        Me.lblcid.Name = "lblcid"
        Me.lblcid.Size = New System.Drawing.Size(120, 20)
        Me.lblcid.TabIndex = 4
        Me.lblcid.Text = ""
        Me.lblcid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Name of deceased"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(140, 52)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(300, 20)
        Me.txtname.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Relation"
        '
        'ComboBoxRelation
        '
        Me.ComboBoxRelation.Location = New System.Drawing.Point(140, 82)
        Me.ComboBoxRelation.Name = "ComboBoxRelation"
        Me.ComboBoxRelation.Size = New System.Drawing.Size(80, 21)
        Me.ComboBoxRelation.TabIndex = 8
        Me.ComboBoxRelation.Items.AddRange(New Object() {"S/O", "D/O", "W/O"})
        '
        'txtpname
        '
        Me.txtpname.Location = New System.Drawing.Point(230, 82)
        Me.txtpname.Name = "txtpname"
        Me.txtpname.Size = New System.Drawing.Size(210, 20)
        Me.txtpname.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(470, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Age"
        '
        'txtage
        '
        Me.txtage.Location = New System.Drawing.Point(540, 52)
        Me.txtage.Name = "txtage"
        Me.txtage.Size = New System.Drawing.Size(60, 20)
        Me.txtage.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(470, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Sex"
        '
        'cmbsex
        '
        Me.cmbsex.Location = New System.Drawing.Point(540, 82)
        Me.cmbsex.Name = "cmbsex"
        Me.cmbsex.Size = New System.Drawing.Size(100, 21)
        Me.cmbsex.TabIndex = 13
        Me.cmbsex.Items.AddRange(New Object() {"Male", "Female"})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Resident of"
        '
        'txtresident
        '
        Me.txtresident.Location = New System.Drawing.Point(140, 112)
        Me.txtresident.Multiline = True
        Me.txtresident.Name = "txtresident"
        Me.txtresident.Size = New System.Drawing.Size(500, 45)
        Me.txtresident.TabIndex = 15
        Me.txtresident.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 175)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Under treatment from"
        '
        'dtpfrom
        '
        Me.dtpfrom.Location = New System.Drawing.Point(140, 172)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(110, 20)
        Me.dtpfrom.TabIndex = 17
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(260, 175)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "to"
        '
        'dtpto
        '
        Me.dtpto.Location = New System.Drawing.Point(285, 172)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(110, 20)
        Me.dtpto.TabIndex = 19
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 205)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Date of death"
        '
        'dtpdeath
        '
        Me.dtpdeath.Location = New System.Drawing.Point(140, 202)
        Me.dtpdeath.Name = "dtpdeath"
        Me.dtpdeath.Size = New System.Drawing.Size(110, 20)
        Me.dtpdeath.TabIndex = 21
        Me.dtpdeath.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(260, 205)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Time"
        '
        'TextBoxDeathTime
        '
        Me.TextBoxDeathTime.Location = New System.Drawing.Point(300, 202)
        Me.TextBoxDeathTime.Name = "TextBoxDeathTime"
        Me.TextBoxDeathTime.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxDeathTime.TabIndex = 23
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 235)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Manner of death"
        '
        'cmbmanner
        '
        Me.cmbmanner.Location = New System.Drawing.Point(140, 232)
        Me.cmbmanner.Name = "cmbmanner"
        Me.cmbmanner.Size = New System.Drawing.Size(255, 21)
        Me.cmbmanner.TabIndex = 25
        Me.cmbmanner.Items.AddRange(New Object() {"Natural", "Accident", "Suicide", "Homicide", "Pending investigation"})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 265)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Cause of death"
        '
        'cmbcause
        '
        Me.cmbcause.Location = New System.Drawing.Point(140, 262)
        Me.cmbcause.Name = "cmbcause"
        Me.cmbcause.Size = New System.Drawing.Size(500, 21)
        Me.cmbcause.TabIndex = 27
        Me.cmbcause.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbcause.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 295)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Pregnancy (female)"
        '
        'cmbpregnancy
        '
        Me.cmbpregnancy.Location = New System.Drawing.Point(140, 292)
        Me.cmbpregnancy.Name = "cmbpregnancy"
        Me.cmbpregnancy.Size = New System.Drawing.Size(100, 21)
        Me.cmbpregnancy.TabIndex = 29
        Me.cmbpregnancy.Items.AddRange(New Object() {"Yes", "No"})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(260, 295)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Delivery"
        '
        'cmbdelivery
        '
        Me.cmbdelivery.Location = New System.Drawing.Point(320, 292)
        Me.cmbdelivery.Name = "cmbdelivery"
        Me.cmbdelivery.Size = New System.Drawing.Size(100, 21)
        Me.cmbdelivery.TabIndex = 31
        Me.cmbdelivery.Items.AddRange(New Object() {"Yes", "No"})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 325)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Doctor"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.Location = New System.Drawing.Point(140, 322)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(255, 21)
        Me.cmbdoctor.TabIndex = 33
        Me.cmbdoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        '
        'btnnew
        '
        Me.btnnew.Location = New System.Drawing.Point(140, 480)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(80, 28)
        Me.btnnew.TabIndex = 34
        Me.btnnew.Text = "New"
        Me.btnnew.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(225, 480)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(80, 28)
        Me.btnsave.TabIndex = 35
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnedit
        '
        Me.btnedit.Location = New System.Drawing.Point(310, 480)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(80, 28)
        Me.btnedit.TabIndex = 36
        Me.btnedit.Text = "Edit"
        Me.btnedit.UseVisualStyleBackColor = True
        '
        'btndelete
        '
        Me.btndelete.Location = New System.Drawing.Point(395, 480)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(80, 28)
        Me.btndelete.TabIndex = 37
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = True
        '
        'btnprint
        '
        Me.btnprint.Location = New System.Drawing.Point(480, 480)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(80, 28)
        Me.btnprint.TabIndex = 38
        Me.btnprint.Text = "Print"
        Me.btnprint.UseVisualStyleBackColor = True
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(565, 480)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(80, 28)
        Me.btnclose.TabIndex = 39
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'Deathcertificate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(815, 549)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.btnedit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cmbdelivery)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cmbpregnancy)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cmbcause)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cmbmanner)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBoxDeathTime)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.dtpdeath)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.dtpto)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dtpfrom)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtresident)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbsex)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtage)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtpname)
        Me.Controls.Add(Me.ComboBoxRelation)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblcid)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnselect)
        Me.Controls.Add(Me.LabelPatientid)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "Deathcertificate"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Death Certificate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelPatientid As System.Windows.Forms.Label
    Friend WithEvents btnselect As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblcid As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRelation As System.Windows.Forms.ComboBox
    Friend WithEvents txtpname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbsex As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtresident As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtpdeath As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDeathTime As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbmanner As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbcause As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbpregnancy As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbdelivery As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
End Namespace
