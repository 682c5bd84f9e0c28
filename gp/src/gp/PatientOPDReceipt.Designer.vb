Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PatientOPDReceipt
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
        Me.LabelPatientID = New System.Windows.Forms.Label
        Me.btnselect = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelPatientName = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpto = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtamount = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtdiagnosis = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbpayment = New System.Windows.Forms.ComboBox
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
        'LabelPatientID
        '
        Me.LabelPatientID.AutoSize = True
        Me.LabelPatientID.Location = New System.Drawing.Point(130, 20)
        Me.LabelPatientID.Name = "LabelPatientID"
        Me.LabelPatientID.TabIndex = 1
        Me.LabelPatientID.Text = ""
        '
        'btnselect
        '
        Me.btnselect.Location = New System.Drawing.Point(330, 15)
        Me.btnselect.Name = "btnselect"
        Me.btnselect.Size = New System.Drawing.Size(120, 23)
        Me.btnselect.TabIndex = 2
        Me.btnselect.Text = "Select Patient"
        Me.btnselect.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Patient name"
        '
        'LabelPatientName
        '
        Me.LabelPatientName.AutoSize = True
        Me.LabelPatientName.Location = New System.Drawing.Point(130, 50)
        Me.LabelPatientName.Name = "LabelPatientName"
        Me.LabelPatientName.TabIndex = 4
        Me.LabelPatientName.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "From"
        '
        'dtpfrom
        '
        Me.dtpfrom.Location = New System.Drawing.Point(130, 77)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(110, 20)
        Me.dtpfrom.TabIndex = 6
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.CustomFormat = "dd-MM-yyyy"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(255, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "To"
        '
        'dtpto
        '
        Me.dtpto.Location = New System.Drawing.Point(285, 77)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(110, 20)
        Me.dtpto.TabIndex = 8
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.CustomFormat = "dd-MM-yyyy"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Amount"
        '
        'txtamount
        '
        Me.txtamount.Location = New System.Drawing.Point(130, 107)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(110, 20)
        Me.txtamount.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Diagnosis / for"
        '
        'txtdiagnosis
        '
        Me.txtdiagnosis.Location = New System.Drawing.Point(130, 137)
        Me.txtdiagnosis.Multiline = True
        Me.txtdiagnosis.Name = "txtdiagnosis"
        Me.txtdiagnosis.Size = New System.Drawing.Size(320, 60)
        Me.txtdiagnosis.TabIndex = 12
        Me.txtdiagnosis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Payment"
        '
        'cmbpayment
        '
        Me.cmbpayment.Location = New System.Drawing.Point(130, 212)
        Me.cmbpayment.Name = "cmbpayment"
        Me.cmbpayment.Size = New System.Drawing.Size(150, 21)
        Me.cmbpayment.TabIndex = 14
        Me.cmbpayment.Items.AddRange(New Object() {"Cash", "Cheque", "Card", "Online"})
        '
        'btnprint
        '
        Me.btnprint.Location = New System.Drawing.Point(280, 280)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(80, 28)
        Me.btnprint.TabIndex = 15
        Me.btnprint.Text = "Print"
        Me.btnprint.UseVisualStyleBackColor = True
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(370, 280)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(80, 28)
        Me.btnclose.TabIndex = 16
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'PatientOPDReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(480, 330)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.cmbpayment)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtdiagnosis)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtamount)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dtpto)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dtpfrom)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelPatientName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnselect)
        Me.Controls.Add(Me.LabelPatientID)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "PatientOPDReceipt"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Custom Receipt"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelPatientID As System.Windows.Forms.Label
    Friend WithEvents btnselect As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelPatientName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtdiagnosis As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbpayment As System.Windows.Forms.ComboBox
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
End Namespace
