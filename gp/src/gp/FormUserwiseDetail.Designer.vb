Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUserwiseDetail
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
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbldept = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbldate2 = New System.Windows.Forms.Label()
        Me.lbldate1 = New System.Windows.Forms.Label()
        Me.btnprint = New System.Windows.Forms.Button()
        Me.btnexport = New System.Windows.Forms.Button()
        Me.dgvopdsummary = New System.Windows.Forms.DataGridView()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.srno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.username = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.receiptno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.receiptdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grossamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.paid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unpaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.paymentmode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.remarks = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patientname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patientid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.doctor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(700, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Total : "
        '
        'lbltotal
        '
        Me.lbltotal.AutoSize = True
        Me.lbltotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal.Location = New System.Drawing.Point(746, 24)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(45, 13)
        Me.lbltotal.TabIndex = 64
        Me.lbltotal.Text = "Label1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(520, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "User : "
        Me.Label3.Visible = False
        '
        'lbldept
        '
        Me.lbldept.AutoSize = True
        Me.lbldept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldept.Location = New System.Drawing.Point(574, 24)
        Me.lbldept.Name = "lbldept"
        Me.lbldept.Size = New System.Drawing.Size(45, 13)
        Me.lbldept.TabIndex = 62
        Me.lbldept.Text = "Label1"
        Me.lbldept.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(365, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "To : "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(232, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "From : "
        '
        'lbldate2
        '
        Me.lbldate2.AutoSize = True
        Me.lbldate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldate2.Location = New System.Drawing.Point(394, 24)
        Me.lbldate2.Name = "lbldate2"
        Me.lbldate2.Size = New System.Drawing.Size(45, 13)
        Me.lbldate2.TabIndex = 59
        Me.lbldate2.Text = "Label1"
        '
        'lbldate1
        '
        Me.lbldate1.AutoSize = True
        Me.lbldate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldate1.Location = New System.Drawing.Point(274, 24)
        Me.lbldate1.Name = "lbldate1"
        Me.lbldate1.Size = New System.Drawing.Size(45, 13)
        Me.lbldate1.TabIndex = 58
        Me.lbldate1.Text = "Label1"
        '
        'btnprint
        '
        Me.btnprint.Location = New System.Drawing.Point(76, 19)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(75, 23)
        Me.btnprint.TabIndex = 57
        Me.btnprint.Text = "Print"
        Me.btnprint.UseVisualStyleBackColor = True
        '
        'btnexport
        '
        Me.btnexport.Location = New System.Drawing.Point(2, 19)
        Me.btnexport.Name = "btnexport"
        Me.btnexport.Size = New System.Drawing.Size(75, 23)
        Me.btnexport.TabIndex = 56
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
        Me.dgvopdsummary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.srno, Me.username, Me.receiptno, Me.receiptdate, Me.grossamount, Me.discount, Me.totalamount, Me.paid, Me.unpaid, Me.paymentmode, Me.remarks, Me.patientname, Me.patientid, Me.doctor})
        Me.dgvopdsummary.Location = New System.Drawing.Point(-1, 53)
        Me.dgvopdsummary.Name = "dgvopdsummary"
        Me.dgvopdsummary.Size = New System.Drawing.Size(1019, 575)
        Me.dgvopdsummary.TabIndex = 55
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(151, 19)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 66
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'srno
        '
        Me.srno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.srno.HeaderText = "SrNo"
        Me.srno.Name = "srno"
        Me.srno.Width = 56
        '
        'username
        '
        Me.username.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.username.HeaderText = "Username"
        Me.username.Name = "username"
        Me.username.Width = 80
        '
        'receiptno
        '
        Me.receiptno.HeaderText = "ReceiptNo"
        Me.receiptno.Name = "receiptno"
        '
        'receiptdate
        '
        Me.receiptdate.HeaderText = "ReceiptDate"
        Me.receiptdate.Name = "receiptdate"
        '
        'grossamount
        '
        Me.grossamount.HeaderText = "GrossAmount"
        Me.grossamount.Name = "grossamount"
        '
        'discount
        '
        Me.discount.HeaderText = "Discount"
        Me.discount.Name = "discount"
        '
        'totalamount
        '
        Me.totalamount.HeaderText = "TotalAmount"
        Me.totalamount.Name = "totalamount"
        '
        'paid
        '
        Me.paid.HeaderText = "Paid"
        Me.paid.Name = "paid"
        '
        'unpaid
        '
        Me.unpaid.HeaderText = "Unpaid"
        Me.unpaid.Name = "unpaid"
        '
        'paymentmode
        '
        Me.paymentmode.HeaderText = "PaymentMode"
        Me.paymentmode.Name = "paymentmode"
        '
        'remarks
        '
        Me.remarks.HeaderText = "Remarks"
        Me.remarks.Name = "remarks"
        '
        'patientname
        '
        Me.patientname.HeaderText = "PatientName"
        Me.patientname.Name = "patientname"
        '
        'patientid
        '
        Me.patientid.HeaderText = "PatientID"
        Me.patientid.Name = "patientid"
        '
        'doctor
        '
        Me.doctor.HeaderText = "Doctor"
        Me.doctor.Name = "doctor"
        '
        'FormUserwiseDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(1016, 646)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbldept)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbldate2)
        Me.Controls.Add(Me.lbldate1)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.btnexport)
        Me.Controls.Add(Me.dgvopdsummary)
        Me.KeyPreview = True
        Me.Name = "FormUserwiseDetail"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Userwise Detail"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbldept As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbldate2 As System.Windows.Forms.Label
    Friend WithEvents lbldate1 As System.Windows.Forms.Label
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents btnexport As System.Windows.Forms.Button
    Friend WithEvents dgvopdsummary As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents srno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents username As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents receiptno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents receiptdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grossamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unpaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paymentmode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents remarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doctor As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
