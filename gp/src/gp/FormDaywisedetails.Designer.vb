Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDaywisedetails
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbldate2 = New System.Windows.Forms.Label()
        Me.lbldate1 = New System.Windows.Forms.Label()
        Me.btnprint = New System.Windows.Forms.Button()
        Me.btnexport = New System.Windows.Forms.Button()
        Me.dgvopdsummary = New System.Windows.Forms.DataGridView()
        Me.srno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patientid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patientname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.receiptno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.receiptdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grossamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.paid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unpaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.paymentmode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.remarks = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.doctor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.username = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(543, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Total : "
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(151, 19)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 78
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'lbltotal
        '
        Me.lbltotal.AutoSize = True
        Me.lbltotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal.Location = New System.Drawing.Point(589, 24)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(45, 13)
        Me.lbltotal.TabIndex = 76
        Me.lbltotal.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(365, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "To : "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(232, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "From : "
        '
        'lbldate2
        '
        Me.lbldate2.AutoSize = True
        Me.lbldate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldate2.Location = New System.Drawing.Point(394, 24)
        Me.lbldate2.Name = "lbldate2"
        Me.lbldate2.Size = New System.Drawing.Size(45, 13)
        Me.lbldate2.TabIndex = 71
        Me.lbldate2.Text = "Label1"
        '
        'lbldate1
        '
        Me.lbldate1.AutoSize = True
        Me.lbldate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldate1.Location = New System.Drawing.Point(274, 24)
        Me.lbldate1.Name = "lbldate1"
        Me.lbldate1.Size = New System.Drawing.Size(45, 13)
        Me.lbldate1.TabIndex = 70
        Me.lbldate1.Text = "Label1"
        '
        'btnprint
        '
        Me.btnprint.Location = New System.Drawing.Point(76, 19)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(75, 23)
        Me.btnprint.TabIndex = 69
        Me.btnprint.Text = "Print"
        Me.btnprint.UseVisualStyleBackColor = True
        '
        'btnexport
        '
        Me.btnexport.Location = New System.Drawing.Point(2, 19)
        Me.btnexport.Name = "btnexport"
        Me.btnexport.Size = New System.Drawing.Size(75, 23)
        Me.btnexport.TabIndex = 68
        Me.btnexport.Text = "Export"
        Me.btnexport.UseVisualStyleBackColor = True
        '
        'dgvopdsummary
        '
        Me.dgvopdsummary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvopdsummary.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvopdsummary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvopdsummary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.srno, Me.patientid, Me.patientname, Me.receiptno, Me.receiptdate, Me.grossamount, Me.discount, Me.totalamount, Me.paid, Me.unpaid, Me.paymentmode, Me.remarks, Me.doctor, Me.username})
        Me.dgvopdsummary.Location = New System.Drawing.Point(-1, 53)
        Me.dgvopdsummary.Name = "dgvopdsummary"
        Me.dgvopdsummary.Size = New System.Drawing.Size(1019, 575)
        Me.dgvopdsummary.TabIndex = 67
        '
        'srno
        '
        Me.srno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.srno.HeaderText = "SrNo"
        Me.srno.Name = "srno"
        Me.srno.Width = 56
        '
        'patientid
        '
        Me.patientid.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.patientid.HeaderText = "PatientID"
        Me.patientid.Name = "patientid"
        Me.patientid.Width = 76
        '
        'patientname
        '
        Me.patientname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.patientname.HeaderText = "PatientName"
        Me.patientname.Name = "patientname"
        Me.patientname.Width = 93
        '
        'receiptno
        '
        Me.receiptno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.receiptno.HeaderText = "ReceiptNo"
        Me.receiptno.Name = "receiptno"
        Me.receiptno.Width = 83
        '
        'receiptdate
        '
        Me.receiptdate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.receiptdate.HeaderText = "ReceiptDate"
        Me.receiptdate.Name = "receiptdate"
        Me.receiptdate.Width = 92
        '
        'grossamount
        '
        Me.grossamount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.grossamount.HeaderText = "GrossAmount"
        Me.grossamount.Name = "grossamount"
        Me.grossamount.Width = 95
        '
        'discount
        '
        Me.discount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.discount.HeaderText = "Discount"
        Me.discount.Name = "discount"
        Me.discount.Width = 74
        '
        'totalamount
        '
        Me.totalamount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.totalamount.HeaderText = "TotalAmount"
        Me.totalamount.Name = "totalamount"
        Me.totalamount.Width = 92
        '
        'paid
        '
        Me.paid.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.paid.HeaderText = "Paid"
        Me.paid.Name = "paid"
        Me.paid.Width = 53
        '
        'unpaid
        '
        Me.unpaid.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.unpaid.HeaderText = "Unpaid"
        Me.unpaid.Name = "unpaid"
        Me.unpaid.Width = 66
        '
        'paymentmode
        '
        Me.paymentmode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.paymentmode.HeaderText = "PaymentMode"
        Me.paymentmode.Name = "paymentmode"
        '
        'remarks
        '
        Me.remarks.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.remarks.HeaderText = "Remarks"
        Me.remarks.Name = "remarks"
        Me.remarks.Width = 74
        '
        'doctor
        '
        Me.doctor.HeaderText = "Doctor"
        Me.doctor.Name = "doctor"
        '
        'username
        '
        Me.username.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.username.HeaderText = "Username"
        Me.username.Name = "username"
        Me.username.Width = 80
        '
        'FormDaywisedetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(1016, 646)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbldate2)
        Me.Controls.Add(Me.lbldate1)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.btnexport)
        Me.Controls.Add(Me.dgvopdsummary)
        Me.KeyPreview = True
        Me.Name = "FormDaywisedetails"
        Me.ShowIcon = False
        Me.Text = "Account Details"
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbldate2 As System.Windows.Forms.Label
    Friend WithEvents lbldate1 As System.Windows.Forms.Label
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents btnexport As System.Windows.Forms.Button
    Friend WithEvents dgvopdsummary As System.Windows.Forms.DataGridView
    Friend WithEvents srno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents receiptno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents receiptdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grossamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unpaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paymentmode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents remarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doctor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents username As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
