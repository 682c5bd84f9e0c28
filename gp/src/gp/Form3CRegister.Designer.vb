Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3CRegister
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
        Me.ButtonExport = New System.Windows.Forms.Button
        Me.btnshow = New System.Windows.Forms.Button
        Me.grpfamily = New System.Windows.Forms.GroupBox
        Me.dtpf2 = New System.Windows.Forms.DateTimePicker
        Me.dtpf1 = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgvreceipt = New System.Windows.Forms.DataGridView
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.srno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.receiptno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rdate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.doctor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grpfamily.SuspendLayout()
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonExport
        '
        Me.ButtonExport.Location = New System.Drawing.Point(603, 35)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(56, 23)
        Me.ButtonExport.TabIndex = 33
        Me.ButtonExport.Text = "Export"
        Me.ButtonExport.UseVisualStyleBackColor = True
        '
        'btnshow
        '
        Me.btnshow.Location = New System.Drawing.Point(538, 35)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.Size = New System.Drawing.Size(59, 23)
        Me.btnshow.TabIndex = 32
        Me.btnshow.Text = "Show"
        Me.btnshow.UseVisualStyleBackColor = True
        '
        'grpfamily
        '
        Me.grpfamily.BackColor = System.Drawing.Color.Transparent
        Me.grpfamily.Controls.Add(Me.dtpf2)
        Me.grpfamily.Controls.Add(Me.dtpf1)
        Me.grpfamily.Controls.Add(Me.Label4)
        Me.grpfamily.Controls.Add(Me.Label3)
        Me.grpfamily.Location = New System.Drawing.Point(12, 12)
        Me.grpfamily.Name = "grpfamily"
        Me.grpfamily.Size = New System.Drawing.Size(328, 62)
        Me.grpfamily.TabIndex = 31
        Me.grpfamily.TabStop = False
        Me.grpfamily.Text = "Range"
        '
        'dtpf2
        '
        Me.dtpf2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpf2.Location = New System.Drawing.Point(220, 24)
        Me.dtpf2.Name = "dtpf2"
        Me.dtpf2.Size = New System.Drawing.Size(92, 20)
        Me.dtpf2.TabIndex = 7
        '
        'dtpf1
        '
        Me.dtpf1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpf1.Location = New System.Drawing.Point(71, 24)
        Me.dtpf1.Name = "dtpf1"
        Me.dtpf1.Size = New System.Drawing.Size(92, 20)
        Me.dtpf1.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(195, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "To"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(10, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "From Date"
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal.Location = New System.Drawing.Point(797, 39)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(0, 15)
        Me.LabelTotal.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(675, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Total Receipt Amount: "
        '
        'dgvreceipt
        '
        Me.dgvreceipt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvreceipt.BackgroundColor = System.Drawing.Color.White
        Me.dgvreceipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvreceipt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.srno, Me.receiptno, Me.rdate, Me.pname, Me.description, Me.amount, Me.doctor})
        Me.dgvreceipt.Location = New System.Drawing.Point(12, 80)
        Me.dgvreceipt.Name = "dgvreceipt"
        Me.dgvreceipt.Size = New System.Drawing.Size(942, 379)
        Me.dgvreceipt.TabIndex = 36
        '
        'cmbdoctor
        '
        Me.cmbdoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Items.AddRange(New Object() {"Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chhatisgarh", "Delhi/NCR", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu & Kashmir", "Jharkhand", "Karnataka", "Kerala", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Orissa", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Tripura", "Uttar Pradesh", "Uttaranchal", "West Bengal"})
        Me.cmbdoctor.Location = New System.Drawing.Point(351, 36)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(171, 21)
        Me.cmbdoctor.Sorted = True
        Me.cmbdoctor.TabIndex = 324
        Me.cmbdoctor.Tag = "State"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(348, 18)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(39, 13)
        Me.Label74.TabIndex = 325
        Me.Label74.Text = "Doctor"
        '
        'srno
        '
        Me.srno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.srno.HeaderText = "SrNo"
        Me.srno.Name = "srno"
        Me.srno.Width = 56
        '
        'receiptno
        '
        Me.receiptno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.receiptno.HeaderText = "ReceiptNo"
        Me.receiptno.Name = "receiptno"
        Me.receiptno.Width = 83
        '
        'rdate
        '
        Me.rdate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.rdate.HeaderText = "ReceiptDate"
        Me.rdate.Name = "rdate"
        Me.rdate.Width = 92
        '
        'pname
        '
        Me.pname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.pname.HeaderText = "PatientName"
        Me.pname.Name = "pname"
        Me.pname.Width = 93
        '
        'description
        '
        Me.description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.description.HeaderText = "Description"
        Me.description.Name = "description"
        Me.description.Width = 85
        '
        'amount
        '
        Me.amount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.amount.HeaderText = "TotalAmount"
        Me.amount.Name = "amount"
        Me.amount.Width = 92
        '
        'doctor
        '
        Me.doctor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.doctor.HeaderText = "Doctor"
        Me.doctor.Name = "doctor"
        Me.doctor.Width = 64
        '
        'Form3CRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(966, 471)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.dgvreceipt)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonExport)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.grpfamily)
        Me.KeyPreview = True
        Me.Name = "Form3CRegister"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "3C Register"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grpfamily.ResumeLayout(False)
        Me.grpfamily.PerformLayout()
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents btnshow As System.Windows.Forms.Button
    Friend WithEvents grpfamily As System.Windows.Forms.GroupBox
    Friend WithEvents dtpf2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpf1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvreceipt As System.Windows.Forms.DataGridView
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents srno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents receiptno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doctor As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
