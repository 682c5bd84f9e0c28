Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaymentPurchaseDetails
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
        Me.ButtonExport1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxCompany = New System.Windows.Forms.ComboBox
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.invoicedateto = New System.Windows.Forms.DateTimePicker
        Me.invoicedatefrom = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.DataGridViewPayment = New System.Windows.Forms.DataGridView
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
        CType(Me.DataGridViewPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonExport1
        '
        Me.ButtonExport1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport1.Location = New System.Drawing.Point(647, 26)
        Me.ButtonExport1.Name = "ButtonExport1"
        Me.ButtonExport1.Size = New System.Drawing.Size(75, 20)
        Me.ButtonExport1.TabIndex = 211
        Me.ButtonExport1.Text = "Export"
        Me.ButtonExport1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(745, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 210
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(-3, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 16)
        Me.Label2.TabIndex = 209
        Me.Label2.Text = "Supplier Company"
        '
        'ComboBoxCompany
        '
        Me.ComboBoxCompany.FormattingEnabled = True
        Me.ComboBoxCompany.Location = New System.Drawing.Point(0, 26)
        Me.ComboBoxCompany.Name = "ComboBoxCompany"
        Me.ComboBoxCompany.Size = New System.Drawing.Size(213, 21)
        Me.ComboBoxCompany.TabIndex = 208
        '
        'ButtonClose
        '
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(566, 26)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 20)
        Me.ButtonClose.TabIndex = 207
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(487, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 20)
        Me.Button1.TabIndex = 206
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(350, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 16)
        Me.Label1.TabIndex = 205
        Me.Label1.Text = "Payment Date To"
        '
        'invoicedateto
        '
        Me.invoicedateto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedateto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedateto.Location = New System.Drawing.Point(353, 27)
        Me.invoicedateto.Name = "invoicedateto"
        Me.invoicedateto.Size = New System.Drawing.Size(128, 20)
        Me.invoicedateto.TabIndex = 204
        '
        'invoicedatefrom
        '
        Me.invoicedatefrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedatefrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedatefrom.Location = New System.Drawing.Point(219, 27)
        Me.invoicedatefrom.Name = "invoicedatefrom"
        Me.invoicedatefrom.Size = New System.Drawing.Size(128, 20)
        Me.invoicedatefrom.TabIndex = 202
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(216, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 16)
        Me.Label6.TabIndex = 203
        Me.Label6.Text = "Payment Date From"
        '
        'DataGridViewPayment
        '
        Me.DataGridViewPayment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewPayment.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewPayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPayment.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.supplier1, Me.invoiceno1, Me.invoicedate1, Me.totalamount1, Me.paidamount, Me.paiddate, Me.paymenttype, Me.receivedby, Me.paymentnotes, Me.paymentno})
        Me.DataGridViewPayment.Location = New System.Drawing.Point(0, 65)
        Me.DataGridViewPayment.Name = "DataGridViewPayment"
        Me.DataGridViewPayment.Size = New System.Drawing.Size(929, 530)
        Me.DataGridViewPayment.TabIndex = 212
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
        'FormPaymentPurchaseDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(941, 607)
        Me.Controls.Add(Me.DataGridViewPayment)
        Me.Controls.Add(Me.ButtonExport1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxCompany)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.invoicedateto)
        Me.Controls.Add(Me.invoicedatefrom)
        Me.Controls.Add(Me.Label6)
        Me.KeyPreview = True
        Me.Name = "FormPaymentPurchaseDetails"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payment Purchase Details"
        CType(Me.DataGridViewPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonExport1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCompany As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents invoicedateto As System.Windows.Forms.DateTimePicker
    Friend WithEvents invoicedatefrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewPayment As System.Windows.Forms.DataGridView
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
