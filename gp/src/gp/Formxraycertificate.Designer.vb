Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formxraycertificate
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
        Me.btnclose = New System.Windows.Forms.Button()
        Me.btnprint = New System.Windows.Forms.Button()
        Me.btnedit = New System.Windows.Forms.Button()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnselect = New System.Windows.Forms.Button()
        Me.TextBoxCNo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxPID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxPName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxMr = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxXray = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxDetail = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.certidate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ButtonLoad = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbdoctor = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(377, 12)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(89, 32)
        Me.btnclose.TabIndex = 27
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'btnprint
        '
        Me.btnprint.Location = New System.Drawing.Point(286, 12)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(89, 32)
        Me.btnprint.TabIndex = 26
        Me.btnprint.Text = "Print"
        Me.btnprint.UseVisualStyleBackColor = True
        '
        'btnedit
        '
        Me.btnedit.Location = New System.Drawing.Point(193, 12)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(89, 32)
        Me.btnedit.TabIndex = 25
        Me.btnedit.Text = "Edit/Delete"
        Me.btnedit.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(101, 12)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(89, 32)
        Me.btnsave.TabIndex = 24
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnselect
        '
        Me.btnselect.Location = New System.Drawing.Point(12, 12)
        Me.btnselect.Name = "btnselect"
        Me.btnselect.Size = New System.Drawing.Size(89, 32)
        Me.btnselect.TabIndex = 23
        Me.btnselect.Text = "Select Patient"
        Me.btnselect.UseVisualStyleBackColor = True
        '
        'TextBoxCNo
        '
        Me.TextBoxCNo.BackColor = System.Drawing.Color.White
        Me.TextBoxCNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCNo.Location = New System.Drawing.Point(119, 87)
        Me.TextBoxCNo.Name = "TextBoxCNo"
        Me.TextBoxCNo.ReadOnly = True
        Me.TextBoxCNo.Size = New System.Drawing.Size(114, 24)
        Me.TextBoxCNo.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 18)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "Certificate No"
        '
        'TextBoxPID
        '
        Me.TextBoxPID.BackColor = System.Drawing.Color.White
        Me.TextBoxPID.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPID.Location = New System.Drawing.Point(119, 116)
        Me.TextBoxPID.Name = "TextBoxPID"
        Me.TextBoxPID.ReadOnly = True
        Me.TextBoxPID.Size = New System.Drawing.Size(114, 24)
        Me.TextBoxPID.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 18)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Patient ID"
        '
        'TextBoxPName
        '
        Me.TextBoxPName.BackColor = System.Drawing.Color.White
        Me.TextBoxPName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPName.Location = New System.Drawing.Point(119, 146)
        Me.TextBoxPName.Name = "TextBoxPName"
        Me.TextBoxPName.ReadOnly = True
        Me.TextBoxPName.Size = New System.Drawing.Size(558, 24)
        Me.TextBoxPName.TabIndex = 31
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 149)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 18)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Patient Name"
        '
        'ComboBoxMr
        '
        Me.ComboBoxMr.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxMr.FormattingEnabled = True
        Me.ComboBoxMr.Location = New System.Drawing.Point(119, 509)
        Me.ComboBoxMr.Name = "ComboBoxMr"
        Me.ComboBoxMr.Size = New System.Drawing.Size(308, 26)
        Me.ComboBoxMr.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 512)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 18)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "Template"
        '
        'TextBoxXray
        '
        Me.TextBoxXray.BackColor = System.Drawing.Color.White
        Me.TextBoxXray.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBoxXray.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxXray.Location = New System.Drawing.Point(119, 210)
        Me.TextBoxXray.Name = "TextBoxXray"
        Me.TextBoxXray.Size = New System.Drawing.Size(558, 24)
        Me.TextBoxXray.TabIndex = 33
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 213)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 18)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Xray"
        '
        'TextBoxDetail
        '
        Me.TextBoxDetail.BackColor = System.Drawing.Color.White
        Me.TextBoxDetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDetail.Location = New System.Drawing.Point(119, 240)
        Me.TextBoxDetail.Multiline = True
        Me.TextBoxDetail.Name = "TextBoxDetail"
        Me.TextBoxDetail.Size = New System.Drawing.Size(558, 252)
        Me.TextBoxDetail.TabIndex = 34
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 243)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 18)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Detail"
        '
        'certidate
        '
        Me.certidate.CustomFormat = "dd-MM-yyyy, mm:HH"
        Me.certidate.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.certidate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.certidate.Location = New System.Drawing.Point(119, 57)
        Me.certidate.Name = "certidate"
        Me.certidate.Size = New System.Drawing.Size(114, 25)
        Me.certidate.TabIndex = 28
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 18)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Date"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(119, 541)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 32)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "Save Template"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(214, 541)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 32)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "Delete Template"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ButtonLoad
        '
        Me.ButtonLoad.Location = New System.Drawing.Point(317, 541)
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.Size = New System.Drawing.Size(97, 32)
        Me.ButtonLoad.TabIndex = 38
        Me.ButtonLoad.Text = "Load Template"
        Me.ButtonLoad.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 22)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "Doctor"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(119, 176)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(558, 26)
        Me.cmbdoctor.TabIndex = 32
        '
        'Formxraycertificate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(689, 588)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.ButtonLoad)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.certidate)
        Me.Controls.Add(Me.TextBoxDetail)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxXray)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBoxMr)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxPName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxPID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxCNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.btnedit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnselect)
        Me.KeyPreview = True
        Me.Name = "Formxraycertificate"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Xray "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnselect As System.Windows.Forms.Button
    Friend WithEvents TextBoxCNo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMr As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXray As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDetail As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents certidate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ButtonLoad As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
End Class
End Namespace
