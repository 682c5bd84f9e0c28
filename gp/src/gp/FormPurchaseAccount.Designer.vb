Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPurchaseAccount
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
        Me.ButtonSupplierSelect = New System.Windows.Forms.Button
        Me.TextBoxSupplierName = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.invoicedatefrom = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.invoicedateto = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonExport1 = New System.Windows.Forms.Button
        Me.DataGridViewInvoice = New System.Windows.Forms.DataGridView
        Me.supplier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invoiceno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invoicedate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.totalitems = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.supplierperson = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grossamount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sgst = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cgst = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.igst = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.totalamount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.remarks = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label7 = New System.Windows.Forms.Label
        Me.ButtonExport2 = New System.Windows.Forms.Button
        Me.DataGridViewPayment = New System.Windows.Forms.DataGridView
        Me.TextBoxPurchaseAmount = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxPaidAmount = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxDifference = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelSupplierid = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.supplier1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invoiceno1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invoicedate1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.totalamount1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.paidamount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.paiddate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.paymenttype = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.receivedby = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.paymentnotes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.paymentno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridViewInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonSupplierSelect
        '
        Me.ButtonSupplierSelect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSupplierSelect.Location = New System.Drawing.Point(153, 3)
        Me.ButtonSupplierSelect.Name = "ButtonSupplierSelect"
        Me.ButtonSupplierSelect.Size = New System.Drawing.Size(171, 20)
        Me.ButtonSupplierSelect.TabIndex = 166
        Me.ButtonSupplierSelect.Text = "Select Company"
        Me.ButtonSupplierSelect.UseVisualStyleBackColor = True
        '
        'TextBoxSupplierName
        '
        Me.TextBoxSupplierName.BackColor = System.Drawing.Color.White
        Me.TextBoxSupplierName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSupplierName.Location = New System.Drawing.Point(2, 25)
        Me.TextBoxSupplierName.Name = "TextBoxSupplierName"
        Me.TextBoxSupplierName.ReadOnly = True
        Me.TextBoxSupplierName.Size = New System.Drawing.Size(324, 20)
        Me.TextBoxSupplierName.TabIndex = 167
        Me.TextBoxSupplierName.Tag = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(2, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 16)
        Me.Label12.TabIndex = 168
        Me.Label12.Text = "Supplier Company"
        '
        'invoicedatefrom
        '
        Me.invoicedatefrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedatefrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedatefrom.Location = New System.Drawing.Point(333, 25)
        Me.invoicedatefrom.Name = "invoicedatefrom"
        Me.invoicedatefrom.Size = New System.Drawing.Size(128, 20)
        Me.invoicedatefrom.TabIndex = 169
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(330, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 16)
        Me.Label6.TabIndex = 170
        Me.Label6.Text = "Invoice Date From"
        '
        'invoicedateto
        '
        Me.invoicedateto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedateto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedateto.Location = New System.Drawing.Point(467, 25)
        Me.invoicedateto.Name = "invoicedateto"
        Me.invoicedateto.Size = New System.Drawing.Size(128, 20)
        Me.invoicedateto.TabIndex = 171
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(464, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 16)
        Me.Label1.TabIndex = 172
        Me.Label1.Text = "Invoice Date To"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(601, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 20)
        Me.Button1.TabIndex = 173
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 92)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonExport1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridViewInvoice)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonExport2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewPayment)
        Me.SplitContainer1.Size = New System.Drawing.Size(980, 525)
        Me.SplitContainer1.SplitterDistance = 504
        Me.SplitContainer1.TabIndex = 174
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 16)
        Me.Label5.TabIndex = 183
        Me.Label5.Text = "Purchase Invoice Details"
        '
        'ButtonExport1
        '
        Me.ButtonExport1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExport1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport1.Location = New System.Drawing.Point(426, 11)
        Me.ButtonExport1.Name = "ButtonExport1"
        Me.ButtonExport1.Size = New System.Drawing.Size(75, 20)
        Me.ButtonExport1.TabIndex = 182
        Me.ButtonExport1.Text = "Export"
        Me.ButtonExport1.UseVisualStyleBackColor = True
        '
        'DataGridViewInvoice
        '
        Me.DataGridViewInvoice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewInvoice.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewInvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewInvoice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.supplier, Me.invoiceno, Me.invoicedate, Me.totalitems, Me.supplierperson, Me.grossamount, Me.sgst, Me.cgst, Me.igst, Me.totalamount, Me.remarks})
        Me.DataGridViewInvoice.Location = New System.Drawing.Point(3, 35)
        Me.DataGridViewInvoice.Name = "DataGridViewInvoice"
        Me.DataGridViewInvoice.Size = New System.Drawing.Size(498, 487)
        Me.DataGridViewInvoice.TabIndex = 181
        '
        'supplier
        '
        Me.supplier.HeaderText = "SupplierName"
        Me.supplier.Name = "supplier"
        '
        'invoiceno
        '
        Me.invoiceno.HeaderText = "InvoiceNo"
        Me.invoiceno.Name = "invoiceno"
        '
        'invoicedate
        '
        Me.invoicedate.HeaderText = "InvoiceDate"
        Me.invoicedate.Name = "invoicedate"
        '
        'totalitems
        '
        Me.totalitems.HeaderText = "TotalItems"
        Me.totalitems.Name = "totalitems"
        '
        'supplierperson
        '
        Me.supplierperson.HeaderText = "SupplierPerson"
        Me.supplierperson.Name = "supplierperson"
        '
        'grossamount
        '
        Me.grossamount.HeaderText = "GrossAmount"
        Me.grossamount.Name = "grossamount"
        '
        'sgst
        '
        Me.sgst.HeaderText = "SGST"
        Me.sgst.Name = "sgst"
        '
        'cgst
        '
        Me.cgst.HeaderText = "CGST"
        Me.cgst.Name = "cgst"
        '
        'igst
        '
        Me.igst.HeaderText = "IGST"
        Me.igst.Name = "igst"
        '
        'totalamount
        '
        Me.totalamount.HeaderText = "TotalAmount"
        Me.totalamount.Name = "totalamount"
        '
        'remarks
        '
        Me.remarks.HeaderText = "Remarks"
        Me.remarks.Name = "remarks"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(190, 16)
        Me.Label7.TabIndex = 186
        Me.Label7.Text = "Purchase Payment Details"
        '
        'ButtonExport2
        '
        Me.ButtonExport2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExport2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport2.Location = New System.Drawing.Point(394, 7)
        Me.ButtonExport2.Name = "ButtonExport2"
        Me.ButtonExport2.Size = New System.Drawing.Size(75, 20)
        Me.ButtonExport2.TabIndex = 185
        Me.ButtonExport2.Text = "Export"
        Me.ButtonExport2.UseVisualStyleBackColor = True
        '
        'DataGridViewPayment
        '
        Me.DataGridViewPayment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewPayment.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewPayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.supplier1, Me.invoiceno1, Me.invoicedate1, Me.totalamount1, Me.paidamount, Me.paiddate, Me.paymenttype, Me.receivedby, Me.paymentnotes, Me.paymentno})
        Me.DataGridViewPayment.Location = New System.Drawing.Point(5, 31)
        Me.DataGridViewPayment.Name = "DataGridViewPayment"
        Me.DataGridViewPayment.Size = New System.Drawing.Size(464, 487)
        Me.DataGridViewPayment.TabIndex = 184
        '
        'TextBoxPurchaseAmount
        '
        Me.TextBoxPurchaseAmount.BackColor = System.Drawing.Color.White
        Me.TextBoxPurchaseAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPurchaseAmount.Location = New System.Drawing.Point(2, 66)
        Me.TextBoxPurchaseAmount.Name = "TextBoxPurchaseAmount"
        Me.TextBoxPurchaseAmount.ReadOnly = True
        Me.TextBoxPurchaseAmount.Size = New System.Drawing.Size(159, 22)
        Me.TextBoxPurchaseAmount.TabIndex = 175
        Me.TextBoxPurchaseAmount.Tag = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 16)
        Me.Label2.TabIndex = 176
        Me.Label2.Text = "Purchase Invoice Amount"
        '
        'TextBoxPaidAmount
        '
        Me.TextBoxPaidAmount.BackColor = System.Drawing.Color.White
        Me.TextBoxPaidAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPaidAmount.Location = New System.Drawing.Point(167, 66)
        Me.TextBoxPaidAmount.Name = "TextBoxPaidAmount"
        Me.TextBoxPaidAmount.ReadOnly = True
        Me.TextBoxPaidAmount.Size = New System.Drawing.Size(159, 22)
        Me.TextBoxPaidAmount.TabIndex = 177
        Me.TextBoxPaidAmount.Tag = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(167, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 178
        Me.Label3.Text = "Purchase Paid Amount"
        '
        'TextBoxDifference
        '
        Me.TextBoxDifference.BackColor = System.Drawing.Color.White
        Me.TextBoxDifference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDifference.ForeColor = System.Drawing.Color.Maroon
        Me.TextBoxDifference.Location = New System.Drawing.Point(333, 66)
        Me.TextBoxDifference.Name = "TextBoxDifference"
        Me.TextBoxDifference.ReadOnly = True
        Me.TextBoxDifference.Size = New System.Drawing.Size(262, 22)
        Me.TextBoxDifference.TabIndex = 179
        Me.TextBoxDifference.Tag = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(333, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 16)
        Me.Label4.TabIndex = 180
        Me.Label4.Text = "Difference"
        '
        'LabelSupplierid
        '
        Me.LabelSupplierid.AutoSize = True
        Me.LabelSupplierid.Location = New System.Drawing.Point(725, 32)
        Me.LabelSupplierid.Name = "LabelSupplierid"
        Me.LabelSupplierid.Size = New System.Drawing.Size(51, 13)
        Me.LabelSupplierid.TabIndex = 189
        Me.LabelSupplierid.Text = "supplierid"
        Me.LabelSupplierid.Visible = False
        '
        'ButtonClose
        '
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(680, 24)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 20)
        Me.ButtonClose.TabIndex = 190
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'supplier1
        '
        Me.supplier1.DataPropertyName = "(none)"
        Me.supplier1.HeaderText = "SupplierName"
        Me.supplier1.Name = "supplier1"
        '
        'invoiceno1
        '
        Me.invoiceno1.DataPropertyName = "(none)"
        Me.invoiceno1.HeaderText = "InvoiceNo"
        Me.invoiceno1.Name = "invoiceno1"
        '
        'invoicedate1
        '
        Me.invoicedate1.DataPropertyName = "(none)"
        Me.invoicedate1.HeaderText = "InvoiceDate"
        Me.invoicedate1.Name = "invoicedate1"
        '
        'totalamount1
        '
        Me.totalamount1.DataPropertyName = "(none)"
        Me.totalamount1.HeaderText = "TotalAmount"
        Me.totalamount1.Name = "totalamount1"
        '
        'paidamount
        '
        Me.paidamount.DataPropertyName = "(none)"
        Me.paidamount.HeaderText = "PaidAmount"
        Me.paidamount.Name = "paidamount"
        '
        'paiddate
        '
        Me.paiddate.HeaderText = "PaidDate"
        Me.paiddate.Name = "paiddate"
        '
        'paymenttype
        '
        Me.paymenttype.HeaderText = "PaymentType"
        Me.paymenttype.Name = "paymenttype"
        '
        'receivedby
        '
        Me.receivedby.HeaderText = "ReceviedBy"
        Me.receivedby.Name = "receivedby"
        '
        'paymentnotes
        '
        Me.paymentnotes.HeaderText = "PaymentNotes"
        Me.paymentnotes.Name = "paymentnotes"
        '
        'paymentno
        '
        Me.paymentno.HeaderText = "PaymentNo"
        Me.paymentno.Name = "paymentno"
        '
        'FormPurchaseAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(982, 619)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.LabelSupplierid)
        Me.Controls.Add(Me.TextBoxDifference)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxPaidAmount)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxPurchaseAmount)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.invoicedateto)
        Me.Controls.Add(Me.invoicedatefrom)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonSupplierSelect)
        Me.Controls.Add(Me.TextBoxSupplierName)
        Me.Controls.Add(Me.Label12)
        Me.KeyPreview = True
        Me.Name = "FormPurchaseAccount"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Account"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridViewInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSupplierSelect As System.Windows.Forms.Button
    Friend WithEvents TextBoxSupplierName As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents invoicedatefrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents invoicedateto As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBoxPurchaseAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPaidAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDifference As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonExport1 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewInvoice As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents supplier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invoiceno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invoicedate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalitems As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents supplierperson As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grossamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sgst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cgst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents igst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents remarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonExport2 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewPayment As System.Windows.Forms.DataGridView
    Friend WithEvents LabelSupplierid As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents supplier1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invoiceno1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invoicedate1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalamount1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paidamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paiddate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paymenttype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents receivedby As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paymentnotes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paymentno As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
