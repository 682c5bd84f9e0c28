Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Appointment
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
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpto = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.btnshow = New System.Windows.Forms.Button
        Me.dgvappointment = New System.Windows.Forms.DataGridView
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.btnprint = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        CType(Me.dgvappointment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "From"
        '
        'dtpfrom
        '
        Me.dtpfrom.Location = New System.Drawing.Point(50, 12)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(110, 20)
        Me.dtpfrom.TabIndex = 1
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.CustomFormat = "dd-MM-yyyy"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "To"
        '
        'dtpto
        '
        Me.dtpto.Location = New System.Drawing.Point(195, 12)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(110, 20)
        Me.dtpto.TabIndex = 3
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.CustomFormat = "dd-MM-yyyy"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(320, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Doctor"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.Location = New System.Drawing.Point(370, 12)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(200, 21)
        Me.cmbdoctor.TabIndex = 5
        '
        'btnshow
        '
        Me.btnshow.Location = New System.Drawing.Point(585, 10)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.Size = New System.Drawing.Size(80, 23)
        Me.btnshow.TabIndex = 6
        Me.btnshow.Text = "Show"
        Me.btnshow.UseVisualStyleBackColor = True
        '
        'dgvappointment
        '
        Me.dgvappointment.AllowUserToAddRows = False
        Me.dgvappointment.AllowUserToDeleteRows = False
        Me.dgvappointment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvappointment.Location = New System.Drawing.Point(12, 45)
        Me.dgvappointment.Name = "dgvappointment"
        Me.dgvappointment.ReadOnly = True
        Me.dgvappointment.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvappointment.MultiSelect = False
        Me.dgvappointment.Size = New System.Drawing.Size(870, 450)
        Me.dgvappointment.TabIndex = 7
        Me.dgvappointment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Location = New System.Drawing.Point(12, 517)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.TabIndex = 8
        Me.LabelTotal.Text = ""
        Me.LabelTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'btnprint
        '
        Me.btnprint.Location = New System.Drawing.Point(715, 510)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(80, 28)
        Me.btnprint.TabIndex = 9
        Me.btnprint.Text = "Print"
        Me.btnprint.UseVisualStyleBackColor = True
        Me.btnprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(800, 510)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(80, 28)
        Me.ButtonClose.TabIndex = 10
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'Appointment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.dgvappointment)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtpto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpfrom)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "Appointment"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointments"
        CType(Me.dgvappointment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents btnshow As System.Windows.Forms.Button
    Friend WithEvents dgvappointment As System.Windows.Forms.DataGridView
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
End Namespace
