Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHistoryShort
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
        Me.ButtonCertificate = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.ButtonSearch = New System.Windows.Forms.Button
        Me.dtpf2 = New System.Windows.Forms.DateTimePicker
        Me.dtpf1 = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblpatientid = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.visitdate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.visittime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.complaint = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.history = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.investigation1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.investigation2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.echo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inter = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.findings = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.diagnosis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.remarks = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.medicine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rxamount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rxdiscount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rxtotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonCertificate
        '
        Me.ButtonCertificate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonCertificate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCertificate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ButtonCertificate.Location = New System.Drawing.Point(467, 4)
        Me.ButtonCertificate.Name = "ButtonCertificate"
        Me.ButtonCertificate.Size = New System.Drawing.Size(75, 24)
        Me.ButtonCertificate.TabIndex = 37
        Me.ButtonCertificate.Text = "Certificate List"
        Me.ButtonCertificate.UseVisualStyleBackColor = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonClose.Location = New System.Drawing.Point(546, 4)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(73, 24)
        Me.ButtonClose.TabIndex = 38
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'ButtonClear
        '
        Me.ButtonClear.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonClear.Location = New System.Drawing.Point(390, 4)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(73, 24)
        Me.ButtonClear.TabIndex = 36
        Me.ButtonClear.Text = "Clear"
        Me.ButtonClear.UseVisualStyleBackColor = False
        '
        'ButtonSearch
        '
        Me.ButtonSearch.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ButtonSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSearch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSearch.Location = New System.Drawing.Point(313, 4)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(73, 24)
        Me.ButtonSearch.TabIndex = 35
        Me.ButtonSearch.Text = "Search"
        Me.ButtonSearch.UseVisualStyleBackColor = False
        '
        'dtpf2
        '
        Me.dtpf2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpf2.Location = New System.Drawing.Point(205, 8)
        Me.dtpf2.Name = "dtpf2"
        Me.dtpf2.Size = New System.Drawing.Size(92, 20)
        Me.dtpf2.TabIndex = 34
        '
        'dtpf1
        '
        Me.dtpf1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpf1.Location = New System.Drawing.Point(67, 8)
        Me.dtpf1.Name = "dtpf1"
        Me.dtpf1.Size = New System.Drawing.Size(92, 20)
        Me.dtpf1.TabIndex = 33
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(180, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "To"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(7, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "From Date"
        '
        'lblpatientid
        '
        Me.lblpatientid.AutoSize = True
        Me.lblpatientid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpatientid.Location = New System.Drawing.Point(712, 9)
        Me.lblpatientid.Name = "lblpatientid"
        Me.lblpatientid.Size = New System.Drawing.Size(23, 15)
        Me.lblpatientid.TabIndex = 39
        Me.lblpatientid.Text = "lbl"
        Me.lblpatientid.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.visitdate, Me.visittime, Me.complaint, Me.history, Me.investigation1, Me.investigation2, Me.echo, Me.inter, Me.findings, Me.diagnosis, Me.remarks, Me.medicine, Me.amount, Me.rxamount, Me.rxdiscount, Me.rxtotal})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 34)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(960, 577)
        Me.DataGridView1.TabIndex = 40
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(712, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 15)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "lbl"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(623, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 24)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Export"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'visitdate
        '
        Me.visitdate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.visitdate.HeaderText = "VisitDate"
        Me.visitdate.Name = "visitdate"
        Me.visitdate.ReadOnly = True
        Me.visitdate.Width = 74
        '
        'visittime
        '
        Me.visittime.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.visittime.HeaderText = "Time"
        Me.visittime.Name = "visittime"
        Me.visittime.ReadOnly = True
        Me.visittime.Width = 55
        '
        'complaint
        '
        Me.complaint.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.complaint.HeaderText = "Complaint"
        Me.complaint.Name = "complaint"
        Me.complaint.ReadOnly = True
        Me.complaint.Width = 78
        '
        'history
        '
        Me.history.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.history.HeaderText = "History"
        Me.history.Name = "history"
        Me.history.ReadOnly = True
        Me.history.Width = 64
        '
        'investigation1
        '
        Me.investigation1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.investigation1.HeaderText = "Investigation1"
        Me.investigation1.Name = "investigation1"
        Me.investigation1.ReadOnly = True
        Me.investigation1.Width = 98
        '
        'investigation2
        '
        Me.investigation2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.investigation2.HeaderText = "Investigation2"
        Me.investigation2.Name = "investigation2"
        Me.investigation2.ReadOnly = True
        Me.investigation2.Width = 98
        '
        'echo
        '
        Me.echo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.echo.HeaderText = "2DEcho"
        Me.echo.Name = "echo"
        Me.echo.ReadOnly = True
        Me.echo.Width = 71
        '
        'inter
        '
        Me.inter.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.inter.HeaderText = "Interventional Procedure"
        Me.inter.Name = "inter"
        Me.inter.ReadOnly = True
        Me.inter.Width = 135
        '
        'findings
        '
        Me.findings.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.findings.HeaderText = "Findings"
        Me.findings.Name = "findings"
        Me.findings.ReadOnly = True
        Me.findings.Width = 71
        '
        'diagnosis
        '
        Me.diagnosis.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.diagnosis.HeaderText = "ProvisionalDiagnosis"
        Me.diagnosis.Name = "diagnosis"
        Me.diagnosis.ReadOnly = True
        Me.diagnosis.Width = 129
        '
        'remarks
        '
        Me.remarks.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.remarks.HeaderText = "Remarks"
        Me.remarks.Name = "remarks"
        Me.remarks.ReadOnly = True
        Me.remarks.Width = 74
        '
        'medicine
        '
        Me.medicine.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.medicine.HeaderText = "Medicine"
        Me.medicine.Name = "medicine"
        Me.medicine.ReadOnly = True
        Me.medicine.Width = 75
        '
        'amount
        '
        Me.amount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.amount.HeaderText = "Amount"
        Me.amount.Name = "amount"
        Me.amount.ReadOnly = True
        Me.amount.Width = 68
        '
        'rxamount
        '
        Me.rxamount.HeaderText = "RxAmount"
        Me.rxamount.Name = "rxamount"
        Me.rxamount.ReadOnly = True
        '
        'rxdiscount
        '
        Me.rxdiscount.HeaderText = "RxDiscount"
        Me.rxdiscount.Name = "rxdiscount"
        Me.rxdiscount.ReadOnly = True
        '
        'rxtotal
        '
        Me.rxtotal.HeaderText = "RxTotal"
        Me.rxtotal.Name = "rxtotal"
        Me.rxtotal.ReadOnly = True
        '
        'FormHistoryShort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(973, 614)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lblpatientid)
        Me.Controls.Add(Me.ButtonCertificate)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.ButtonSearch)
        Me.Controls.Add(Me.dtpf2)
        Me.Controls.Add(Me.dtpf1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyPreview = True
        Me.Name = "FormHistoryShort"
        Me.ShowIcon = False
        Me.Text = "History"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonCertificate As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents dtpf2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpf1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblpatientid As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents visitdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visittime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents complaint As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents history As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents investigation1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents investigation2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents echo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents findings As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents diagnosis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents remarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents medicine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rxamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rxdiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rxtotal As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
