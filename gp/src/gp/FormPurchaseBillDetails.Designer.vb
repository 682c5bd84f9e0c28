Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPurchaseBillDetails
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
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.invoicedateto = New System.Windows.Forms.DateTimePicker()
        Me.invoicedatefrom = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxCompany = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridViewInvoice = New System.Windows.Forms.DataGridView()
        Me.supplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invoiceno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invoicedate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalitems = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.supplierperson = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grossamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sgst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cgst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.igst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.remarks = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonExport1 = New System.Windows.Forms.Button()
        CType(Me.DataGridViewInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonClose
        '
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(567, 24)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 20)
        Me.ButtonClose.TabIndex = 196
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(488, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 20)
        Me.Button1.TabIndex = 195
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(351, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 16)
        Me.Label1.TabIndex = 194
        Me.Label1.Text = "Invoice Date To"
        '
        'invoicedateto
        '
        Me.invoicedateto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedateto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedateto.Location = New System.Drawing.Point(354, 25)
        Me.invoicedateto.Name = "invoicedateto"
        Me.invoicedateto.Size = New System.Drawing.Size(128, 20)
        Me.invoicedateto.TabIndex = 193
        '
        'invoicedatefrom
        '
        Me.invoicedatefrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedatefrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedatefrom.Location = New System.Drawing.Point(220, 25)
        Me.invoicedatefrom.Name = "invoicedatefrom"
        Me.invoicedatefrom.Size = New System.Drawing.Size(128, 20)
        Me.invoicedatefrom.TabIndex = 191
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(217, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 16)
        Me.Label6.TabIndex = 192
        Me.Label6.Text = "Invoice Date From"
        '
        'ComboBoxCompany
        '
        Me.ComboBoxCompany.FormattingEnabled = True
        Me.ComboBoxCompany.Location = New System.Drawing.Point(1, 24)
        Me.ComboBoxCompany.Name = "ComboBoxCompany"
        Me.ComboBoxCompany.Size = New System.Drawing.Size(213, 21)
        Me.ComboBoxCompany.TabIndex = 197
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(-2, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 16)
        Me.Label2.TabIndex = 198
        Me.Label2.Text = "Supplier Company"
        '
        'DataGridViewInvoice
        '
        Me.DataGridViewInvoice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewInvoice.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewInvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewInvoice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.supplier, Me.invoiceno, Me.invoicedate, Me.totalitems, Me.supplierperson, Me.grossamount, Me.sgst, Me.cgst, Me.igst, Me.totalamount, Me.remarks})
        Me.DataGridViewInvoice.Location = New System.Drawing.Point(1, 66)
        Me.DataGridViewInvoice.Name = "DataGridViewInvoice"
        Me.DataGridViewInvoice.Size = New System.Drawing.Size(880, 511)
        Me.DataGridViewInvoice.TabIndex = 199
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(746, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 200
        '
        'ButtonExport1
        '
        Me.ButtonExport1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport1.Location = New System.Drawing.Point(648, 24)
        Me.ButtonExport1.Name = "ButtonExport1"
        Me.ButtonExport1.Size = New System.Drawing.Size(75, 20)
        Me.ButtonExport1.TabIndex = 201
        Me.ButtonExport1.Text = "Export"
        Me.ButtonExport1.UseVisualStyleBackColor = True
        '
        'FormPurchaseBillDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(893, 581)
        Me.Controls.Add(Me.ButtonExport1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridViewInvoice)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxCompany)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.invoicedateto)
        Me.Controls.Add(Me.invoicedatefrom)
        Me.Controls.Add(Me.Label6)
        Me.KeyPreview = True
        Me.Name = "FormPurchaseBillDetails"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Bill Details"
        CType(Me.DataGridViewInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents invoicedateto As System.Windows.Forms.DateTimePicker
    Friend WithEvents invoicedatefrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCompany As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewInvoice As System.Windows.Forms.DataGridView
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
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonExport1 As System.Windows.Forms.Button
End Class
End Namespace
