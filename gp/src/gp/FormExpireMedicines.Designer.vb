Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormExpireMedicines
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
        Me.TextBoxExpiry = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ButtonExport1 = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Label5 = New System.Windows.Forms.Label
        Me.expiry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.batch = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.medicine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.supplier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.invoicedate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.purchaserate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.quantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.salerate = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxExpiry
        '
        Me.TextBoxExpiry.Location = New System.Drawing.Point(97, 7)
        Me.TextBoxExpiry.Name = "TextBoxExpiry"
        Me.TextBoxExpiry.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxExpiry.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 16)
        Me.Label6.TabIndex = 215
        Me.Label6.Text = "Expiry Time"
        '
        'ButtonExport1
        '
        Me.ButtonExport1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport1.Location = New System.Drawing.Point(363, 7)
        Me.ButtonExport1.Name = "ButtonExport1"
        Me.ButtonExport1.Size = New System.Drawing.Size(75, 20)
        Me.ButtonExport1.TabIndex = 225
        Me.ButtonExport1.Text = "Export"
        Me.ButtonExport1.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(282, 7)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 20)
        Me.ButtonClose.TabIndex = 224
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(203, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 20)
        Me.Button1.TabIndex = 223
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.expiry, Me.batch, Me.medicine, Me.type, Me.supplier, Me.invoicedate, Me.purchaserate, Me.quantity, Me.salerate})
        Me.DataGridView1.Location = New System.Drawing.Point(6, 53)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(965, 503)
        Me.DataGridView1.TabIndex = 226
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(453, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 17)
        Me.Label5.TabIndex = 229
        '
        'expiry
        '
        Me.expiry.HeaderText = "Expiry"
        Me.expiry.Name = "expiry"
        '
        'batch
        '
        Me.batch.HeaderText = "Batch"
        Me.batch.Name = "batch"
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
        'FormExpireMedicines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(983, 576)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ButtonExport1)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxExpiry)
        Me.KeyPreview = True
        Me.Name = "FormExpireMedicines"
        Me.ShowIcon = False
        Me.Text = "Expire Medicines"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxExpiry As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonExport1 As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents expiry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents batch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents medicine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents supplier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invoicedate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents purchaserate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents salerate As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
