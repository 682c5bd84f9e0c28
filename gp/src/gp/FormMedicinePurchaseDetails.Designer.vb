Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMedicinePurchaseDetails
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.medicine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.supplier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invoicedate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.purchaserate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.quantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.salerate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.batch = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.expiry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonExport1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.invoicedateto = New System.Windows.Forms.DateTimePicker
        Me.invoicedatefrom = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.LabelMedicine = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.medicine, Me.type, Me.supplier, Me.invoicedate, Me.purchaserate, Me.quantity, Me.salerate, Me.batch, Me.expiry})
        Me.DataGridView1.Location = New System.Drawing.Point(1, 73)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(972, 503)
        Me.DataGridView1.TabIndex = 223
        '
        'medicine
        '
        Me.medicine.HeaderText = "Medicine"
        Me.medicine.Name = "medicine"
        '
        'type
        '
        Me.type.HeaderText = "Type"
        Me.type.Name = "type"
        '
        'supplier
        '
        Me.supplier.HeaderText = "Supplier"
        Me.supplier.Name = "supplier"
        '
        'invoicedate
        '
        Me.invoicedate.HeaderText = "InvoiceDate"
        Me.invoicedate.Name = "invoicedate"
        '
        'purchaserate
        '
        Me.purchaserate.HeaderText = "PurchaseRate"
        Me.purchaserate.Name = "purchaserate"
        '
        'quantity
        '
        Me.quantity.HeaderText = "Quantity"
        Me.quantity.Name = "quantity"
        '
        'salerate
        '
        Me.salerate.HeaderText = "SaleRate"
        Me.salerate.Name = "salerate"
        '
        'batch
        '
        Me.batch.HeaderText = "Batch"
        Me.batch.Name = "batch"
        '
        'expiry
        '
        Me.expiry.HeaderText = "Expiry"
        Me.expiry.Name = "expiry"
        '
        'ButtonExport1
        '
        Me.ButtonExport1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport1.Location = New System.Drawing.Point(553, 19)
        Me.ButtonExport1.Name = "ButtonExport1"
        Me.ButtonExport1.Size = New System.Drawing.Size(75, 20)
        Me.ButtonExport1.TabIndex = 222
        Me.ButtonExport1.Text = "Export"
        Me.ButtonExport1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(461, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 16)
        Me.Label3.TabIndex = 221
        '
        'ButtonClose
        '
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(472, 19)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 20)
        Me.ButtonClose.TabIndex = 218
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(393, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 20)
        Me.Button1.TabIndex = 217
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(256, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 16)
        Me.Label1.TabIndex = 216
        Me.Label1.Text = "Invoice Date To"
        '
        'invoicedateto
        '
        Me.invoicedateto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedateto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedateto.Location = New System.Drawing.Point(259, 20)
        Me.invoicedateto.Name = "invoicedateto"
        Me.invoicedateto.Size = New System.Drawing.Size(128, 20)
        Me.invoicedateto.TabIndex = 215
        '
        'invoicedatefrom
        '
        Me.invoicedatefrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedatefrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedatefrom.Location = New System.Drawing.Point(125, 20)
        Me.invoicedatefrom.Name = "invoicedatefrom"
        Me.invoicedatefrom.Size = New System.Drawing.Size(128, 20)
        Me.invoicedatefrom.TabIndex = 213
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(122, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 16)
        Me.Label6.TabIndex = 214
        Me.Label6.Text = "Invoice Date From"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(1, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(118, 20)
        Me.Button2.TabIndex = 224
        Me.Button2.Text = "Select Medicine"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LabelMedicine
        '
        Me.LabelMedicine.AutoSize = True
        Me.LabelMedicine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMedicine.Location = New System.Drawing.Point(12, 51)
        Me.LabelMedicine.Name = "LabelMedicine"
        Me.LabelMedicine.Size = New System.Drawing.Size(0, 16)
        Me.LabelMedicine.TabIndex = 225
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(80, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 227
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(634, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 17)
        Me.Label5.TabIndex = 228
        '
        'FormMedicinePurchaseDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(985, 581)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelMedicine)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ButtonExport1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.invoicedateto)
        Me.Controls.Add(Me.invoicedatefrom)
        Me.Controls.Add(Me.Label6)
        Me.KeyPreview = True
        Me.Name = "FormMedicinePurchaseDetails"
        Me.ShowIcon = False
        Me.Text = "Medicine Purchase Details"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonExport1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents invoicedateto As System.Windows.Forms.DateTimePicker
    Friend WithEvents invoicedatefrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents medicine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents supplier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invoicedate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents purchaserate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents salerate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents batch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents expiry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelMedicine As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
End Namespace
