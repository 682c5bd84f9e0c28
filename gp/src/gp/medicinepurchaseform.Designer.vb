Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class medicinepurchaseform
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
        Me.TextBoxSupplierName = New System.Windows.Forms.TextBox
        Me.LabelSupplierid = New System.Windows.Forms.Label
        Me.ButtonSupplier = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxInvoiceNo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpinvoice = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxPerson = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbmedicine = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbtype = New System.Windows.Forms.ComboBox
        Me.lblmedid = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxBatch = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxExpiry = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxQty = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBoxRate = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxMRP = New System.Windows.Forms.TextBox
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonNewMedicine = New System.Windows.Forms.Button
        Me.dgvitems = New System.Windows.Forms.DataGridView
        Me.medid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.medicinename = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.batch = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.expiry = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mrp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonRemove = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxGrossAmount = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxSGST = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBoxCGST = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBoxIGST = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBoxTotalAmount = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBoxRemarks = New System.Windows.Forms.TextBox
        Me.ButtonNew = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ButtonPayment = New System.Windows.Forms.Button
        Me.ButtonAccount = New System.Windows.Forms.Button
        CType(Me.dgvitems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Supplier"
        '
        'TextBoxSupplierName
        '
        Me.TextBoxSupplierName.Location = New System.Drawing.Point(95, 12)
        Me.TextBoxSupplierName.Name = "TextBoxSupplierName"
        Me.TextBoxSupplierName.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxSupplierName.TabIndex = 1
        Me.TextBoxSupplierName.ReadOnly = True
        '
        'LabelSupplierid
        '
        Me.LabelSupplierid.AutoSize = True
        Me.LabelSupplierid.Location = New System.Drawing.Point(350, 15)
        Me.LabelSupplierid.Name = "LabelSupplierid"
        Me.LabelSupplierid.TabIndex = 2
        Me.LabelSupplierid.Text = ""
        Me.LabelSupplierid.Visible = False
        '
        'ButtonSupplier
        '
        Me.ButtonSupplier.Location = New System.Drawing.Point(355, 10)
        Me.ButtonSupplier.Name = "ButtonSupplier"
        Me.ButtonSupplier.Size = New System.Drawing.Size(80, 23)
        Me.ButtonSupplier.TabIndex = 3
        Me.ButtonSupplier.Text = "Select"
        Me.ButtonSupplier.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(450, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Invoice No"
        '
        'TextBoxInvoiceNo
        '
        Me.TextBoxInvoiceNo.Location = New System.Drawing.Point(520, 12)
        Me.TextBoxInvoiceNo.Name = "TextBoxInvoiceNo"
        Me.TextBoxInvoiceNo.Size = New System.Drawing.Size(120, 20)
        Me.TextBoxInvoiceNo.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(655, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Date"
        '
        'dtpinvoice
        '
        Me.dtpinvoice.Location = New System.Drawing.Point(695, 12)
        Me.dtpinvoice.Name = "dtpinvoice"
        Me.dtpinvoice.Size = New System.Drawing.Size(110, 20)
        Me.dtpinvoice.TabIndex = 7
        Me.dtpinvoice.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpinvoice.CustomFormat = "dd-MM-yyyy"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Person"
        '
        'TextBoxPerson
        '
        Me.TextBoxPerson.Location = New System.Drawing.Point(95, 42)
        Me.TextBoxPerson.Name = "TextBoxPerson"
        Me.TextBoxPerson.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxPerson.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Medicine"
        '
        'cmbmedicine
        '
        Me.cmbmedicine.Location = New System.Drawing.Point(12, 97)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(200, 21)
        Me.cmbmedicine.TabIndex = 11
        Me.cmbmedicine.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmedicine.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(220, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Type"
        '
        'cmbtype
        '
        Me.cmbtype.Location = New System.Drawing.Point(220, 97)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(100, 21)
        Me.cmbtype.TabIndex = 13
        Me.cmbtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblmedid
        '
        Me.lblmedid.AutoSize = True
        Me.lblmedid.Location = New System.Drawing.Point(220, 122)
        Me.lblmedid.Name = "lblmedid"
        Me.lblmedid.TabIndex = 14
        Me.lblmedid.Text = ""
        Me.lblmedid.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(330, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Batch"
        '
        'TextBoxBatch
        '
        Me.TextBoxBatch.Location = New System.Drawing.Point(330, 97)
        Me.TextBoxBatch.Name = "TextBoxBatch"
        Me.TextBoxBatch.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxBatch.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(420, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Expiry"
        '
        'TextBoxExpiry
        '
        Me.TextBoxExpiry.Location = New System.Drawing.Point(420, 97)
        Me.TextBoxExpiry.Name = "TextBoxExpiry"
        Me.TextBoxExpiry.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxExpiry.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(500, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Qty"
        '
        'TextBoxQty
        '
        Me.TextBoxQty.Location = New System.Drawing.Point(500, 97)
        Me.TextBoxQty.Name = "TextBoxQty"
        Me.TextBoxQty.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxQty.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(570, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Rate"
        '
        'TextBoxRate
        '
        Me.TextBoxRate.Location = New System.Drawing.Point(570, 97)
        Me.TextBoxRate.Name = "TextBoxRate"
        Me.TextBoxRate.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxRate.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(650, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "M.R.P"
        '
        'TextBoxMRP
        '
        Me.TextBoxMRP.Location = New System.Drawing.Point(650, 97)
        Me.TextBoxMRP.Name = "TextBoxMRP"
        Me.TextBoxMRP.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxMRP.TabIndex = 24
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(730, 95)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(70, 23)
        Me.ButtonAdd.TabIndex = 25
        Me.ButtonAdd.Text = "Add"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'ButtonNewMedicine
        '
        Me.ButtonNewMedicine.Location = New System.Drawing.Point(805, 95)
        Me.ButtonNewMedicine.Name = "ButtonNewMedicine"
        Me.ButtonNewMedicine.Size = New System.Drawing.Size(85, 23)
        Me.ButtonNewMedicine.TabIndex = 26
        Me.ButtonNewMedicine.Text = "New Medicine"
        Me.ButtonNewMedicine.UseVisualStyleBackColor = True
        '
        'dgvitems
        '
        Me.dgvitems.AllowUserToAddRows = False
        Me.dgvitems.AllowUserToDeleteRows = False
        Me.dgvitems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvitems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.medid, Me.medicinename, Me.type, Me.batch, Me.expiry, Me.qty, Me.rate, Me.mrp, Me.amount})
        Me.dgvitems.Location = New System.Drawing.Point(12, 130)
        Me.dgvitems.Name = "dgvitems"
        Me.dgvitems.ReadOnly = True
        Me.dgvitems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvitems.MultiSelect = False
        Me.dgvitems.Size = New System.Drawing.Size(876, 300)
        Me.dgvitems.TabIndex = 27
        '
        'medid
        '
        Me.medid.HeaderText = "ID"
        Me.medid.Name = "medid"
        Me.medid.Visible = False
        '
        'medicinename
        '
        Me.medicinename.HeaderText = "Medicine"
        Me.medicinename.Name = "medicinename"
        Me.medicinename.Width = 200
        '
        'type
        '
        Me.type.HeaderText = "Type"
        Me.type.Name = "type"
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
        'qty
        '
        Me.qty.HeaderText = "Qty"
        Me.qty.Name = "qty"
        '
        'rate
        '
        Me.rate.HeaderText = "Rate"
        Me.rate.Name = "rate"
        '
        'mrp
        '
        Me.mrp.HeaderText = "M.R.P"
        Me.mrp.Name = "mrp"
        '
        'amount
        '
        Me.amount.HeaderText = "Amount"
        Me.amount.Name = "amount"
        '
        'ButtonRemove
        '
        Me.ButtonRemove.Location = New System.Drawing.Point(808, 435)
        Me.ButtonRemove.Name = "ButtonRemove"
        Me.ButtonRemove.Size = New System.Drawing.Size(80, 23)
        Me.ButtonRemove.TabIndex = 28
        Me.ButtonRemove.Text = "Remove"
        Me.ButtonRemove.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 470)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Gross"
        '
        'TextBoxGrossAmount
        '
        Me.TextBoxGrossAmount.Location = New System.Drawing.Point(70, 467)
        Me.TextBoxGrossAmount.Name = "TextBoxGrossAmount"
        Me.TextBoxGrossAmount.Size = New System.Drawing.Size(90, 20)
        Me.TextBoxGrossAmount.TabIndex = 30
        Me.TextBoxGrossAmount.ReadOnly = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(175, 470)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "SGST"
        '
        'TextBoxSGST
        '
        Me.TextBoxSGST.Location = New System.Drawing.Point(215, 467)
        Me.TextBoxSGST.Name = "TextBoxSGST"
        Me.TextBoxSGST.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxSGST.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(300, 470)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "CGST"
        '
        'TextBoxCGST
        '
        Me.TextBoxCGST.Location = New System.Drawing.Point(340, 467)
        Me.TextBoxCGST.Name = "TextBoxCGST"
        Me.TextBoxCGST.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxCGST.TabIndex = 34
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(425, 470)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "IGST"
        '
        'TextBoxIGST
        '
        Me.TextBoxIGST.Location = New System.Drawing.Point(465, 467)
        Me.TextBoxIGST.Name = "TextBoxIGST"
        Me.TextBoxIGST.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxIGST.TabIndex = 36
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(550, 470)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Total"
        '
        'TextBoxTotalAmount
        '
        Me.TextBoxTotalAmount.Location = New System.Drawing.Point(590, 467)
        Me.TextBoxTotalAmount.Name = "TextBoxTotalAmount"
        Me.TextBoxTotalAmount.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxTotalAmount.TabIndex = 38
        Me.TextBoxTotalAmount.ReadOnly = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 500)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Remarks"
        '
        'TextBoxRemarks
        '
        Me.TextBoxRemarks.Location = New System.Drawing.Point(70, 497)
        Me.TextBoxRemarks.Name = "TextBoxRemarks"
        Me.TextBoxRemarks.Size = New System.Drawing.Size(620, 20)
        Me.TextBoxRemarks.TabIndex = 40
        '
        'ButtonNew
        '
        Me.ButtonNew.Location = New System.Drawing.Point(620, 545)
        Me.ButtonNew.Name = "ButtonNew"
        Me.ButtonNew.Size = New System.Drawing.Size(85, 28)
        Me.ButtonNew.TabIndex = 41
        Me.ButtonNew.Text = "New"
        Me.ButtonNew.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(710, 545)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(85, 28)
        Me.ButtonSave.TabIndex = 42
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(800, 545)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(85, 28)
        Me.ButtonClose.TabIndex = 43
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonPayment
        '
        Me.ButtonPayment.Location = New System.Drawing.Point(12, 545)
        Me.ButtonPayment.Name = "ButtonPayment"
        Me.ButtonPayment.Size = New System.Drawing.Size(120, 28)
        Me.ButtonPayment.TabIndex = 44
        Me.ButtonPayment.Text = "Payment"
        Me.ButtonPayment.UseVisualStyleBackColor = True
        '
        'ButtonAccount
        '
        Me.ButtonAccount.Location = New System.Drawing.Point(140, 545)
        Me.ButtonAccount.Name = "ButtonAccount"
        Me.ButtonAccount.Size = New System.Drawing.Size(120, 28)
        Me.ButtonAccount.TabIndex = 45
        Me.ButtonAccount.Text = "Supplier Account"
        Me.ButtonAccount.UseVisualStyleBackColor = True
        '
        'medicinepurchaseform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.ButtonAccount)
        Me.Controls.Add(Me.ButtonPayment)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonNew)
        Me.Controls.Add(Me.TextBoxRemarks)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBoxTotalAmount)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBoxIGST)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBoxCGST)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBoxSGST)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxGrossAmount)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ButtonRemove)
        Me.Controls.Add(Me.dgvitems)
        Me.Controls.Add(Me.ButtonNewMedicine)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.TextBoxMRP)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBoxRate)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxQty)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxExpiry)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxBatch)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblmedid)
        Me.Controls.Add(Me.cmbtype)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxPerson)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dtpinvoice)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxInvoiceNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonSupplier)
        Me.Controls.Add(Me.LabelSupplierid)
        Me.Controls.Add(Me.TextBoxSupplierName)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "medicinepurchaseform"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Medicine Purchase Invoice"
        CType(Me.dgvitems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSupplierName As System.Windows.Forms.TextBox
    Friend WithEvents LabelSupplierid As System.Windows.Forms.Label
    Friend WithEvents ButtonSupplier As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxInvoiceNo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpinvoice As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPerson As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbmedicine As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbtype As System.Windows.Forms.ComboBox
    Friend WithEvents lblmedid As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatch As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxExpiry As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxQty As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRate As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMRP As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonNewMedicine As System.Windows.Forms.Button
    Friend WithEvents dgvitems As System.Windows.Forms.DataGridView
    Friend WithEvents medid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents medicinename As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents batch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents expiry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mrp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonRemove As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGrossAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSGST As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCGST As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIGST As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotalAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRemarks As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNew As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonPayment As System.Windows.Forms.Button
    Friend WithEvents ButtonAccount As System.Windows.Forms.Button
End Class
End Namespace
