Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPurchasePayment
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
        Me.components = New System.ComponentModel.Container
        Me.ButtonSelect = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ButtonEdit = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.TextBoxPersonName = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.LabelPurchaseID = New System.Windows.Forms.Label
        Me.TextBoxRemarks = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBoxTotalNetAmount = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBoxIGST = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBoxCGST = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBoxSGST = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBoxGrossAmount = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBoxTotalItems = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBoxPurchaseInvoiceNo = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxSupplierName = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxInvoiceDate = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxPaymentNo = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxPaymentNotes = New System.Windows.Forms.RichTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxReceivedBy = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxPaymentAmount = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.ComboBoxPaymentMode = New System.Windows.Forms.ComboBox
        Me.PaymentDate = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelSupplierID = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonSelect
        '
        Me.ButtonSelect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSelect.Location = New System.Drawing.Point(1, 1)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(75, 49)
        Me.ButtonSelect.TabIndex = 1
        Me.ButtonSelect.Text = "Select Invoice (F1)"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(231, 1)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 49)
        Me.ButtonClose.TabIndex = 4
        Me.ButtonClose.Text = "Close (Esc)"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonEdit
        '
        Me.ButtonEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonEdit.Location = New System.Drawing.Point(151, 1)
        Me.ButtonEdit.Name = "ButtonEdit"
        Me.ButtonEdit.Size = New System.Drawing.Size(80, 49)
        Me.ButtonEdit.TabIndex = 3
        Me.ButtonEdit.Text = "Edit (F3)"
        Me.ButtonEdit.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSave.Location = New System.Drawing.Point(76, 1)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(75, 49)
        Me.ButtonSave.TabIndex = 2
        Me.ButtonSave.Text = "Save (F2)"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TextBoxPersonName
        '
        Me.TextBoxPersonName.BackColor = System.Drawing.Color.White
        Me.TextBoxPersonName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPersonName.Location = New System.Drawing.Point(652, 35)
        Me.TextBoxPersonName.Name = "TextBoxPersonName"
        Me.TextBoxPersonName.ReadOnly = True
        Me.TextBoxPersonName.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxPersonName.TabIndex = 16
        Me.TextBoxPersonName.Tag = ""
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(652, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(144, 16)
        Me.Label21.TabIndex = 209
        Me.Label21.Text = "Supplier Person Name"
        '
        'LabelPurchaseID
        '
        Me.LabelPurchaseID.AutoSize = True
        Me.LabelPurchaseID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPurchaseID.Location = New System.Drawing.Point(427, 37)
        Me.LabelPurchaseID.Name = "LabelPurchaseID"
        Me.LabelPurchaseID.Size = New System.Drawing.Size(75, 16)
        Me.LabelPurchaseID.TabIndex = 208
        Me.LabelPurchaseID.Text = "purchaseid"
        Me.LabelPurchaseID.Visible = False
        '
        'TextBoxRemarks
        '
        Me.TextBoxRemarks.BackColor = System.Drawing.Color.White
        Me.TextBoxRemarks.Location = New System.Drawing.Point(653, 79)
        Me.TextBoxRemarks.Name = "TextBoxRemarks"
        Me.TextBoxRemarks.ReadOnly = True
        Me.TextBoxRemarks.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxRemarks.TabIndex = 22
        Me.TextBoxRemarks.Tag = ""
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(652, 60)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 16)
        Me.Label20.TabIndex = 207
        Me.Label20.Text = "Remarks"
        '
        'TextBoxTotalNetAmount
        '
        Me.TextBoxTotalNetAmount.BackColor = System.Drawing.Color.White
        Me.TextBoxTotalNetAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTotalNetAmount.Location = New System.Drawing.Point(480, 79)
        Me.TextBoxTotalNetAmount.Name = "TextBoxTotalNetAmount"
        Me.TextBoxTotalNetAmount.ReadOnly = True
        Me.TextBoxTotalNetAmount.Size = New System.Drawing.Size(171, 20)
        Me.TextBoxTotalNetAmount.TabIndex = 21
        Me.TextBoxTotalNetAmount.Tag = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(476, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(111, 16)
        Me.Label19.TabIndex = 206
        Me.Label19.Text = "Total Net Amount"
        '
        'TextBoxIGST
        '
        Me.TextBoxIGST.BackColor = System.Drawing.Color.White
        Me.TextBoxIGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIGST.Location = New System.Drawing.Point(388, 79)
        Me.TextBoxIGST.Name = "TextBoxIGST"
        Me.TextBoxIGST.ReadOnly = True
        Me.TextBoxIGST.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxIGST.TabIndex = 20
        Me.TextBoxIGST.Tag = ""
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(387, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 16)
        Me.Label18.TabIndex = 205
        Me.Label18.Text = "IGST"
        '
        'TextBoxCGST
        '
        Me.TextBoxCGST.BackColor = System.Drawing.Color.White
        Me.TextBoxCGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCGST.Location = New System.Drawing.Point(304, 79)
        Me.TextBoxCGST.Name = "TextBoxCGST"
        Me.TextBoxCGST.ReadOnly = True
        Me.TextBoxCGST.Size = New System.Drawing.Size(78, 20)
        Me.TextBoxCGST.TabIndex = 19
        Me.TextBoxCGST.Tag = ""
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(303, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 16)
        Me.Label17.TabIndex = 204
        Me.Label17.Text = "CGST"
        '
        'TextBoxSGST
        '
        Me.TextBoxSGST.BackColor = System.Drawing.Color.White
        Me.TextBoxSGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSGST.Location = New System.Drawing.Point(216, 79)
        Me.TextBoxSGST.Name = "TextBoxSGST"
        Me.TextBoxSGST.ReadOnly = True
        Me.TextBoxSGST.Size = New System.Drawing.Size(82, 20)
        Me.TextBoxSGST.TabIndex = 18
        Me.TextBoxSGST.Tag = ""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(213, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 16)
        Me.Label16.TabIndex = 203
        Me.Label16.Text = "SGST"
        '
        'TextBoxGrossAmount
        '
        Me.TextBoxGrossAmount.BackColor = System.Drawing.Color.White
        Me.TextBoxGrossAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGrossAmount.Location = New System.Drawing.Point(10, 79)
        Me.TextBoxGrossAmount.Name = "TextBoxGrossAmount"
        Me.TextBoxGrossAmount.ReadOnly = True
        Me.TextBoxGrossAmount.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxGrossAmount.TabIndex = 17
        Me.TextBoxGrossAmount.Tag = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 16)
        Me.Label15.TabIndex = 202
        Me.Label15.Text = "Gross Amount"
        '
        'TextBoxTotalItems
        '
        Me.TextBoxTotalItems.BackColor = System.Drawing.Color.White
        Me.TextBoxTotalItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTotalItems.Location = New System.Drawing.Point(479, 35)
        Me.TextBoxTotalItems.Name = "TextBoxTotalItems"
        Me.TextBoxTotalItems.ReadOnly = True
        Me.TextBoxTotalItems.Size = New System.Drawing.Size(171, 20)
        Me.TextBoxTotalItems.TabIndex = 14
        Me.TextBoxTotalItems.Tag = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(477, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(127, 16)
        Me.Label14.TabIndex = 201
        Me.Label14.Text = "Total Purchase Item"
        '
        'TextBoxPurchaseInvoiceNo
        '
        Me.TextBoxPurchaseInvoiceNo.BackColor = System.Drawing.Color.White
        Me.TextBoxPurchaseInvoiceNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPurchaseInvoiceNo.Location = New System.Drawing.Point(216, 35)
        Me.TextBoxPurchaseInvoiceNo.Name = "TextBoxPurchaseInvoiceNo"
        Me.TextBoxPurchaseInvoiceNo.ReadOnly = True
        Me.TextBoxPurchaseInvoiceNo.Size = New System.Drawing.Size(166, 20)
        Me.TextBoxPurchaseInvoiceNo.TabIndex = 12
        Me.TextBoxPurchaseInvoiceNo.Tag = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(216, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(135, 16)
        Me.Label13.TabIndex = 200
        Me.Label13.Text = "Purchase Invoice No."
        '
        'TextBoxSupplierName
        '
        Me.TextBoxSupplierName.BackColor = System.Drawing.Color.White
        Me.TextBoxSupplierName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSupplierName.Location = New System.Drawing.Point(10, 35)
        Me.TextBoxSupplierName.Name = "TextBoxSupplierName"
        Me.TextBoxSupplierName.ReadOnly = True
        Me.TextBoxSupplierName.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxSupplierName.TabIndex = 11
        Me.TextBoxSupplierName.Tag = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 16)
        Me.Label12.TabIndex = 199
        Me.Label12.Text = "Supplier Company"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(385, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 16)
        Me.Label6.TabIndex = 198
        Me.Label6.Text = "Invoice Date"
        '
        'TextBoxInvoiceDate
        '
        Me.TextBoxInvoiceDate.BackColor = System.Drawing.Color.White
        Me.TextBoxInvoiceDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInvoiceDate.Location = New System.Drawing.Point(388, 35)
        Me.TextBoxInvoiceDate.Name = "TextBoxInvoiceDate"
        Me.TextBoxInvoiceDate.ReadOnly = True
        Me.TextBoxInvoiceDate.Size = New System.Drawing.Size(88, 20)
        Me.TextBoxInvoiceDate.TabIndex = 13
        Me.TextBoxInvoiceDate.Tag = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBoxInvoiceDate)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBoxPersonName)
        Me.GroupBox1.Controls.Add(Me.TextBoxSupplierName)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBoxPurchaseInvoiceNo)
        Me.GroupBox1.Controls.Add(Me.TextBoxRemarks)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBoxTotalItems)
        Me.GroupBox1.Controls.Add(Me.TextBoxTotalNetAmount)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TextBoxGrossAmount)
        Me.GroupBox1.Controls.Add(Me.TextBoxIGST)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TextBoxSGST)
        Me.GroupBox1.Controls.Add(Me.TextBoxCGST)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(1, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(984, 109)
        Me.GroupBox1.TabIndex = 211
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Invoice Details"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 16)
        Me.Label1.TabIndex = 212
        Me.Label1.Text = "Payment No"
        '
        'TextBoxPaymentNo
        '
        Me.TextBoxPaymentNo.BackColor = System.Drawing.Color.White
        Me.TextBoxPaymentNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPaymentNo.Location = New System.Drawing.Point(9, 45)
        Me.TextBoxPaymentNo.Name = "TextBoxPaymentNo"
        Me.TextBoxPaymentNo.ReadOnly = True
        Me.TextBoxPaymentNo.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxPaymentNo.TabIndex = 5
        Me.TextBoxPaymentNo.Tag = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBoxPaymentNotes)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TextBoxReceivedBy)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBoxPaymentAmount)
        Me.GroupBox2.Controls.Add(Me.Label116)
        Me.GroupBox2.Controls.Add(Me.ComboBoxPaymentMode)
        Me.GroupBox2.Controls.Add(Me.PaymentDate)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TextBoxPaymentNo)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(1, 211)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(971, 202)
        Me.GroupBox2.TabIndex = 213
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Payment Details"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 222
        Me.Label5.Text = "Payment Notes"
        '
        'TextBoxPaymentNotes
        '
        Me.TextBoxPaymentNotes.Location = New System.Drawing.Point(9, 100)
        Me.TextBoxPaymentNotes.Name = "TextBoxPaymentNotes"
        Me.TextBoxPaymentNotes.Size = New System.Drawing.Size(955, 96)
        Me.TextBoxPaymentNotes.TabIndex = 10
        Me.TextBoxPaymentNotes.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(649, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 16)
        Me.Label4.TabIndex = 220
        Me.Label4.Text = "Payment Received By"
        '
        'TextBoxReceivedBy
        '
        Me.TextBoxReceivedBy.BackColor = System.Drawing.Color.White
        Me.TextBoxReceivedBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxReceivedBy.Location = New System.Drawing.Point(652, 44)
        Me.TextBoxReceivedBy.Name = "TextBoxReceivedBy"
        Me.TextBoxReceivedBy.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxReceivedBy.TabIndex = 9
        Me.TextBoxReceivedBy.Tag = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(309, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 16)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "Payment Amount"
        '
        'TextBoxPaymentAmount
        '
        Me.TextBoxPaymentAmount.BackColor = System.Drawing.Color.White
        Me.TextBoxPaymentAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPaymentAmount.Location = New System.Drawing.Point(312, 45)
        Me.TextBoxPaymentAmount.Name = "TextBoxPaymentAmount"
        Me.TextBoxPaymentAmount.Size = New System.Drawing.Size(164, 20)
        Me.TextBoxPaymentAmount.TabIndex = 7
        Me.TextBoxPaymentAmount.Tag = ""
        '
        'Label116
        '
        Me.Label116.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(476, 26)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(96, 16)
        Me.Label116.TabIndex = 216
        Me.Label116.Text = "Payment Mode"
        '
        'ComboBoxPaymentMode
        '
        Me.ComboBoxPaymentMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxPaymentMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxPaymentMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxPaymentMode.Items.AddRange(New Object() {"", "Cash", "Cheque", "CreditCard", "DebitCard", "MobileBanking", "NetBanking"})
        Me.ComboBoxPaymentMode.Location = New System.Drawing.Point(479, 44)
        Me.ComboBoxPaymentMode.Name = "ComboBoxPaymentMode"
        Me.ComboBoxPaymentMode.Size = New System.Drawing.Size(172, 21)
        Me.ComboBoxPaymentMode.TabIndex = 8
        '
        'PaymentDate
        '
        Me.PaymentDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PaymentDate.Location = New System.Drawing.Point(218, 45)
        Me.PaymentDate.Name = "PaymentDate"
        Me.PaymentDate.Size = New System.Drawing.Size(88, 20)
        Me.PaymentDate.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(215, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 16)
        Me.Label2.TabIndex = 214
        Me.Label2.Text = "Payment Date"
        '
        'LabelSupplierID
        '
        Me.LabelSupplierID.AutoSize = True
        Me.LabelSupplierID.Location = New System.Drawing.Point(338, 37)
        Me.LabelSupplierID.Name = "LabelSupplierID"
        Me.LabelSupplierID.Size = New System.Drawing.Size(51, 13)
        Me.LabelSupplierID.TabIndex = 223
        Me.LabelSupplierID.Text = "supplierid"
        Me.LabelSupplierID.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'FormPurchasePayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.LabelSupplierID)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonSelect)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonEdit)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.LabelPurchaseID)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPurchasePayment"
        Me.ShowIcon = False
        Me.Text = "Purchase Payment"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonEdit As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents TextBoxPersonName As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LabelPurchaseID As System.Windows.Forms.Label
    Friend WithEvents TextBoxRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotalNetAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIGST As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCGST As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSGST As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGrossAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotalItems As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPurchaseInvoiceNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSupplierName As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxInvoiceDate As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPaymentNo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PaymentDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPaymentAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxPaymentNotes As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReceivedBy As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelSupplierID As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
End Namespace
