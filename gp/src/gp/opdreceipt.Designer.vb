Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opdreceipt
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btnprint = New System.Windows.Forms.Button
        Me.btnclose = New System.Windows.Forms.Button
        Me.btndelete = New System.Windows.Forms.Button
        Me.btnedit = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.btnnew = New System.Windows.Forms.Button
        Me.txtpatientid = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.txtvisitdate = New System.Windows.Forms.DateTimePicker
        Me.lblfyto = New System.Windows.Forms.Label
        Me.lblfyfrom = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxReceiptNo = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxDate = New System.Windows.Forms.TextBox
        Me.TextBoxVisitNo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtunpaid = New System.Windows.Forms.TextBox
        Me.txtpaid = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.paymenttype = New System.Windows.Forms.ComboBox
        Me.txtreceipttotalamt = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.dgvreceipt = New System.Windows.Forms.DataGridView
        Me.reccontext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ThermalViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.ButtonDelCharge = New System.Windows.Forms.Button
        Me.Label117 = New System.Windows.Forms.Label
        Me.TextBoxTotalAmount = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.TextBoxDiscount = New System.Windows.Forms.TextBox
        Me.TextBoxDiscountPercent = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.ComboBoxPaymentMode = New System.Windows.Forms.ComboBox
        Me.TextBoxPaymentRemarks = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.ButtonAddReceipt = New System.Windows.Forms.Button
        Me.TextBoxReceiptAmount = New System.Windows.Forms.TextBox
        Me.ComboBoxReceiptDescription = New System.Windows.Forms.ComboBox
        Me.DataGridViewReceipt = New System.Windows.Forms.DataGridView
        Me.description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.delrec = New System.Windows.Forms.DataGridViewButtonColumn
        Me.ButtonRefresh = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.reccontext.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DataGridViewReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnprint
        '
        Me.btnprint.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnprint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnprint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprint.Location = New System.Drawing.Point(388, 8)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(75, 43)
        Me.btnprint.TabIndex = 18
        Me.btnprint.Text = "Print"
        Me.btnprint.UseVisualStyleBackColor = False
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnclose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnclose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.Location = New System.Drawing.Point(312, 8)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(75, 43)
        Me.btnclose.TabIndex = 17
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = False
        '
        'btndelete
        '
        Me.btndelete.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btndelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btndelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.Location = New System.Drawing.Point(236, 8)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(75, 43)
        Me.btndelete.TabIndex = 16
        Me.btndelete.Text = "Delete"
        Me.btndelete.UseVisualStyleBackColor = False
        '
        'btnedit
        '
        Me.btnedit.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnedit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnedit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.Location = New System.Drawing.Point(160, 8)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(75, 43)
        Me.btnedit.TabIndex = 15
        Me.btnedit.Text = "Edit (F3)"
        Me.btnedit.UseVisualStyleBackColor = False
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.Location = New System.Drawing.Point(84, 8)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 43)
        Me.btnsave.TabIndex = 14
        Me.btnsave.Text = "Save (F2)"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnnew.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.Location = New System.Drawing.Point(8, 8)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(75, 43)
        Me.btnnew.TabIndex = 13
        Me.btnnew.Text = "New (F1)"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'txtpatientid
        '
        Me.txtpatientid.BackColor = System.Drawing.Color.Azure
        Me.txtpatientid.Location = New System.Drawing.Point(91, 35)
        Me.txtpatientid.Name = "txtpatientid"
        Me.txtpatientid.ReadOnly = True
        Me.txtpatientid.Size = New System.Drawing.Size(80, 20)
        Me.txtpatientid.TabIndex = 23
        Me.txtpatientid.TabStop = False
        Me.txtpatientid.Tag = "id"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(88, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(61, 15)
        Me.Label23.TabIndex = 309
        Me.Label23.Text = "Patient ID"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.cmbdoctor)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.txtvisitdate)
        Me.GroupBox1.Controls.Add(Me.lblfyto)
        Me.GroupBox1.Controls.Add(Me.lblfyfrom)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBoxReceiptNo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtpatientid)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(822, 70)
        Me.GroupBox1.TabIndex = 311
        Me.GroupBox1.TabStop = False
        '
        'cmbdoctor
        '
        Me.cmbdoctor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdoctor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Items.AddRange(New Object() {"Andhra Pradesh", "Arunachal Pradesh", "Assam", "Bihar", "Chhatisgarh", "Delhi/NCR", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu & Kashmir", "Jharkhand", "Karnataka", "Kerala", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Orissa", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Tripura", "Uttar Pradesh", "Uttaranchal", "West Bengal"})
        Me.cmbdoctor.Location = New System.Drawing.Point(526, 35)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(171, 21)
        Me.cmbdoctor.Sorted = True
        Me.cmbdoctor.TabIndex = 21
        Me.cmbdoctor.Tag = "Doctor"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(523, 17)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(45, 15)
        Me.Label74.TabIndex = 323
        Me.Label74.Text = "Doctor"
        '
        'txtvisitdate
        '
        Me.txtvisitdate.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.txtvisitdate.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtvisitdate.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtvisitdate.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.txtvisitdate.CustomFormat = ""
        Me.txtvisitdate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtvisitdate.Location = New System.Drawing.Point(439, 35)
        Me.txtvisitdate.Name = "txtvisitdate"
        Me.txtvisitdate.Size = New System.Drawing.Size(81, 20)
        Me.txtvisitdate.TabIndex = 20
        '
        'lblfyto
        '
        Me.lblfyto.AutoSize = True
        Me.lblfyto.Location = New System.Drawing.Point(679, 36)
        Me.lblfyto.Name = "lblfyto"
        Me.lblfyto.Size = New System.Drawing.Size(0, 13)
        Me.lblfyto.TabIndex = 321
        '
        'lblfyfrom
        '
        Me.lblfyfrom.AutoSize = True
        Me.lblfyfrom.Location = New System.Drawing.Point(643, 36)
        Me.lblfyfrom.Name = "lblfyfrom"
        Me.lblfyfrom.Size = New System.Drawing.Size(0, 13)
        Me.lblfyfrom.TabIndex = 320
        Me.lblfyfrom.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(704, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 15)
        Me.Label5.TabIndex = 319
        Me.Label5.Text = "F.Y."
        Me.Label5.Visible = False
        '
        'TextBoxReceiptNo
        '
        Me.TextBoxReceiptNo.BackColor = System.Drawing.Color.Azure
        Me.TextBoxReceiptNo.Location = New System.Drawing.Point(7, 35)
        Me.TextBoxReceiptNo.Name = "TextBoxReceiptNo"
        Me.TextBoxReceiptNo.ReadOnly = True
        Me.TextBoxReceiptNo.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxReceiptNo.TabIndex = 22
        Me.TextBoxReceiptNo.TabStop = False
        Me.TextBoxReceiptNo.Tag = "id"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 15)
        Me.Label4.TabIndex = 317
        Me.Label4.Text = "Receipt No"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(436, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 15)
        Me.Label3.TabIndex = 315
        Me.Label3.Text = "Date"
        '
        'TextBoxName
        '
        Me.TextBoxName.BackColor = System.Drawing.Color.Azure
        Me.TextBoxName.Location = New System.Drawing.Point(175, 35)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.ReadOnly = True
        Me.TextBoxName.Size = New System.Drawing.Size(258, 20)
        Me.TextBoxName.TabIndex = 24
        Me.TextBoxName.TabStop = False
        Me.TextBoxName.Tag = "id"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(172, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 15)
        Me.Label2.TabIndex = 313
        Me.Label2.Text = "Name"
        '
        'TextBoxDate
        '
        Me.TextBoxDate.BackColor = System.Drawing.Color.Azure
        Me.TextBoxDate.Location = New System.Drawing.Point(627, 31)
        Me.TextBoxDate.Name = "TextBoxDate"
        Me.TextBoxDate.ReadOnly = True
        Me.TextBoxDate.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxDate.TabIndex = 316
        Me.TextBoxDate.TabStop = False
        Me.TextBoxDate.Tag = "id"
        Me.TextBoxDate.Visible = False
        '
        'TextBoxVisitNo
        '
        Me.TextBoxVisitNo.BackColor = System.Drawing.Color.Azure
        Me.TextBoxVisitNo.Location = New System.Drawing.Point(589, 20)
        Me.TextBoxVisitNo.Name = "TextBoxVisitNo"
        Me.TextBoxVisitNo.ReadOnly = True
        Me.TextBoxVisitNo.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxVisitNo.TabIndex = 312
        Me.TextBoxVisitNo.TabStop = False
        Me.TextBoxVisitNo.Tag = "id"
        Me.TextBoxVisitNo.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(586, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 311
        Me.Label1.Text = "Visit No"
        Me.Label1.Visible = False
        '
        'txtunpaid
        '
        Me.txtunpaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtunpaid.BackColor = System.Drawing.Color.White
        Me.txtunpaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtunpaid.Location = New System.Drawing.Point(400, 455)
        Me.txtunpaid.Name = "txtunpaid"
        Me.txtunpaid.ReadOnly = True
        Me.txtunpaid.Size = New System.Drawing.Size(149, 20)
        Me.txtunpaid.TabIndex = 11
        Me.txtunpaid.Text = "0"
        '
        'txtpaid
        '
        Me.txtpaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtpaid.BackColor = System.Drawing.Color.White
        Me.txtpaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaid.Location = New System.Drawing.Point(400, 432)
        Me.txtpaid.Name = "txtpaid"
        Me.txtpaid.ReadOnly = True
        Me.txtpaid.Size = New System.Drawing.Size(149, 20)
        Me.txtpaid.TabIndex = 10
        Me.txtpaid.Text = "0"
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(291, 457)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(106, 16)
        Me.Label60.TabIndex = 3
        Me.Label60.Text = "Unpaid Amount"
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(307, 434)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(90, 16)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Paid Amount"
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(299, 411)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(98, 16)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Payment Type"
        '
        'paymenttype
        '
        Me.paymenttype.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.paymenttype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.paymenttype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.paymenttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paymenttype.Items.AddRange(New Object() {"Fullpayment", "Partpayment"})
        Me.paymenttype.Location = New System.Drawing.Point(400, 408)
        Me.paymenttype.Name = "paymenttype"
        Me.paymenttype.Size = New System.Drawing.Size(149, 21)
        Me.paymenttype.TabIndex = 9
        '
        'txtreceipttotalamt
        '
        Me.txtreceipttotalamt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtreceipttotalamt.BackColor = System.Drawing.Color.Azure
        Me.txtreceipttotalamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreceipttotalamt.Location = New System.Drawing.Point(147, 385)
        Me.txtreceipttotalamt.Name = "txtreceipttotalamt"
        Me.txtreceipttotalamt.ReadOnly = True
        Me.txtreceipttotalamt.Size = New System.Drawing.Size(107, 20)
        Me.txtreceipttotalamt.TabIndex = 4
        Me.txtreceipttotalamt.Tag = ""
        Me.txtreceipttotalamt.Text = "0"
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(47, 386)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(96, 16)
        Me.Label53.TabIndex = 313
        Me.Label53.Text = "Gross Amount"
        '
        'dgvreceipt
        '
        Me.dgvreceipt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvreceipt.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvreceipt.BackgroundColor = System.Drawing.Color.White
        Me.dgvreceipt.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvreceipt.EnableHeadersVisualStyles = False
        Me.dgvreceipt.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgvreceipt.Location = New System.Drawing.Point(644, 455)
        Me.dgvreceipt.Name = "dgvreceipt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvreceipt.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvreceipt.RowHeadersVisible = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvreceipt.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvreceipt.Size = New System.Drawing.Size(61, 38)
        Me.dgvreceipt.TabIndex = 3120
        Me.dgvreceipt.Visible = False
        '
        'reccontext
        '
        Me.reccontext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem})
        Me.reccontext.Name = "reccontext"
        Me.reccontext.Size = New System.Drawing.Size(108, 26)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiptToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(89, 26)
        '
        'ReceiptToolStripMenuItem
        '
        Me.ReceiptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A4ToolStripMenuItem2, Me.A5ToolStripMenuItem2, Me.ThermalViewToolStripMenuItem})
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        '
        'A4ToolStripMenuItem2
        '
        Me.A4ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem7})
        Me.A4ToolStripMenuItem2.Name = "A4ToolStripMenuItem2"
        Me.A4ToolStripMenuItem2.Size = New System.Drawing.Size(145, 22)
        Me.A4ToolStripMenuItem2.Text = "A4(view)"
        '
        'PrintToolStripMenuItem7
        '
        Me.PrintToolStripMenuItem7.Name = "PrintToolStripMenuItem7"
        Me.PrintToolStripMenuItem7.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem7.Text = "Print"
        '
        'A5ToolStripMenuItem2
        '
        Me.A5ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem8})
        Me.A5ToolStripMenuItem2.Name = "A5ToolStripMenuItem2"
        Me.A5ToolStripMenuItem2.Size = New System.Drawing.Size(145, 22)
        Me.A5ToolStripMenuItem2.Text = "A5(view)"
        '
        'PrintToolStripMenuItem8
        '
        Me.PrintToolStripMenuItem8.Name = "PrintToolStripMenuItem8"
        Me.PrintToolStripMenuItem8.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem8.Text = "Print"
        '
        'ThermalViewToolStripMenuItem
        '
        Me.ThermalViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem})
        Me.ThermalViewToolStripMenuItem.Name = "ThermalViewToolStripMenuItem"
        Me.ThermalViewToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ThermalViewToolStripMenuItem.Text = "Thermal View"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(464, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 43)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Patient Registration"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ButtonDelCharge
        '
        Me.ButtonDelCharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonDelCharge.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonDelCharge.Location = New System.Drawing.Point(644, 499)
        Me.ButtonDelCharge.Name = "ButtonDelCharge"
        Me.ButtonDelCharge.Size = New System.Drawing.Size(50, 23)
        Me.ButtonDelCharge.TabIndex = 3260
        Me.ButtonDelCharge.Text = "Delete"
        Me.ButtonDelCharge.UseVisualStyleBackColor = True
        Me.ButtonDelCharge.Visible = False
        '
        'Label117
        '
        Me.Label117.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(28, 431)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(115, 16)
        Me.Label117.TabIndex = 332
        Me.Label117.Text = "Discount Amount"
        '
        'TextBoxTotalAmount
        '
        Me.TextBoxTotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTotalAmount.BackColor = System.Drawing.Color.Azure
        Me.TextBoxTotalAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTotalAmount.Location = New System.Drawing.Point(147, 453)
        Me.TextBoxTotalAmount.Name = "TextBoxTotalAmount"
        Me.TextBoxTotalAmount.ReadOnly = True
        Me.TextBoxTotalAmount.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxTotalAmount.TabIndex = 7
        Me.TextBoxTotalAmount.Tag = ""
        Me.TextBoxTotalAmount.Text = "0"
        '
        'Label115
        '
        Me.Label115.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(51, 455)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(92, 16)
        Me.Label115.TabIndex = 331
        Me.Label115.Text = "Total Amount"
        '
        'TextBoxDiscount
        '
        Me.TextBoxDiscount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDiscount.BackColor = System.Drawing.Color.Azure
        Me.TextBoxDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDiscount.Location = New System.Drawing.Point(147, 430)
        Me.TextBoxDiscount.Name = "TextBoxDiscount"
        Me.TextBoxDiscount.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxDiscount.TabIndex = 6
        Me.TextBoxDiscount.Tag = ""
        Me.TextBoxDiscount.Text = "0"
        '
        'TextBoxDiscountPercent
        '
        Me.TextBoxDiscountPercent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDiscountPercent.BackColor = System.Drawing.Color.Azure
        Me.TextBoxDiscountPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDiscountPercent.Location = New System.Drawing.Point(147, 407)
        Me.TextBoxDiscountPercent.Name = "TextBoxDiscountPercent"
        Me.TextBoxDiscountPercent.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxDiscountPercent.TabIndex = 5
        Me.TextBoxDiscountPercent.Tag = ""
        Me.TextBoxDiscountPercent.Text = "0"
        '
        'Label114
        '
        Me.Label114.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(67, 408)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(76, 16)
        Me.Label114.TabIndex = 330
        Me.Label114.Text = "Discount %"
        '
        'Label116
        '
        Me.Label116.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(294, 387)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(103, 16)
        Me.Label116.TabIndex = 334
        Me.Label116.Text = "Payment Mode"
        '
        'ComboBoxPaymentMode
        '
        Me.ComboBoxPaymentMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxPaymentMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxPaymentMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxPaymentMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPaymentMode.Items.AddRange(New Object() {"", "Cash", "Cheque", "CreditCard", "DebitCard", "MobileBanking", "NetBanking", "Cashless", "Insurance"})
        Me.ComboBoxPaymentMode.Location = New System.Drawing.Point(400, 384)
        Me.ComboBoxPaymentMode.Name = "ComboBoxPaymentMode"
        Me.ComboBoxPaymentMode.Size = New System.Drawing.Size(149, 21)
        Me.ComboBoxPaymentMode.TabIndex = 8
        '
        'TextBoxPaymentRemarks
        '
        Me.TextBoxPaymentRemarks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPaymentRemarks.BackColor = System.Drawing.Color.White
        Me.TextBoxPaymentRemarks.Location = New System.Drawing.Point(400, 477)
        Me.TextBoxPaymentRemarks.Name = "TextBoxPaymentRemarks"
        Me.TextBoxPaymentRemarks.Size = New System.Drawing.Size(149, 20)
        Me.TextBoxPaymentRemarks.TabIndex = 12
        '
        'Label118
        '
        Me.Label118.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(333, 479)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(63, 16)
        Me.Label118.TabIndex = 336
        Me.Label118.Text = "Remarks"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(243, 133)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(51, 15)
        Me.Label123.TabIndex = 342
        Me.Label123.Text = "Amount"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(11, 133)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(72, 15)
        Me.Label122.TabIndex = 341
        Me.Label122.Text = "Description"
        '
        'ButtonAddReceipt
        '
        Me.ButtonAddReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAddReceipt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddReceipt.Location = New System.Drawing.Point(365, 146)
        Me.ButtonAddReceipt.Name = "ButtonAddReceipt"
        Me.ButtonAddReceipt.Size = New System.Drawing.Size(78, 26)
        Me.ButtonAddReceipt.TabIndex = 3
        Me.ButtonAddReceipt.TabStop = False
        Me.ButtonAddReceipt.Text = "Add"
        Me.ButtonAddReceipt.UseVisualStyleBackColor = True
        '
        'TextBoxReceiptAmount
        '
        Me.TextBoxReceiptAmount.BackColor = System.Drawing.Color.White
        Me.TextBoxReceiptAmount.Location = New System.Drawing.Point(245, 151)
        Me.TextBoxReceiptAmount.Name = "TextBoxReceiptAmount"
        Me.TextBoxReceiptAmount.Size = New System.Drawing.Size(114, 20)
        Me.TextBoxReceiptAmount.TabIndex = 2
        '
        'ComboBoxReceiptDescription
        '
        Me.ComboBoxReceiptDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxReceiptDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxReceiptDescription.DropDownWidth = 300
        Me.ComboBoxReceiptDescription.FormattingEnabled = True
        Me.ComboBoxReceiptDescription.Location = New System.Drawing.Point(12, 151)
        Me.ComboBoxReceiptDescription.Name = "ComboBoxReceiptDescription"
        Me.ComboBoxReceiptDescription.Size = New System.Drawing.Size(229, 21)
        Me.ComboBoxReceiptDescription.Sorted = True
        Me.ComboBoxReceiptDescription.TabIndex = 1
        Me.ComboBoxReceiptDescription.Tag = ""
        '
        'DataGridViewReceipt
        '
        Me.DataGridViewReceipt.AllowUserToAddRows = False
        Me.DataGridViewReceipt.AllowUserToDeleteRows = False
        Me.DataGridViewReceipt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewReceipt.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewReceipt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewReceipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewReceipt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.description, Me.amount, Me.delrec})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewReceipt.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewReceipt.Location = New System.Drawing.Point(11, 180)
        Me.DataGridViewReceipt.Name = "DataGridViewReceipt"
        Me.DataGridViewReceipt.RowHeadersVisible = False
        Me.DataGridViewReceipt.Size = New System.Drawing.Size(819, 197)
        Me.DataGridViewReceipt.TabIndex = 340
        '
        'description
        '
        Me.description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.description.HeaderText = "Description"
        Me.description.Name = "description"
        Me.description.Width = 105
        '
        'amount
        '
        Me.amount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.amount.HeaderText = "Amount"
        Me.amount.Name = "amount"
        Me.amount.Width = 80
        '
        'delrec
        '
        Me.delrec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delrec.HeaderText = "X"
        Me.delrec.Name = "delrec"
        Me.delrec.Text = "X"
        Me.delrec.ToolTipText = "Delete"
        Me.delrec.UseColumnTextForButtonValue = True
        Me.delrec.Width = 30
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRefresh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRefresh.Location = New System.Drawing.Point(447, 146)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(78, 26)
        Me.ButtonRefresh.TabIndex = 3261
        Me.ButtonRefresh.TabStop = False
        Me.ButtonRefresh.Text = "Refresh"
        Me.ButtonRefresh.UseVisualStyleBackColor = True
        '
        'opdreceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(842, 539)
        Me.Controls.Add(Me.ButtonRefresh)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.ButtonAddReceipt)
        Me.Controls.Add(Me.TextBoxReceiptAmount)
        Me.Controls.Add(Me.ComboBoxReceiptDescription)
        Me.Controls.Add(Me.DataGridViewReceipt)
        Me.Controls.Add(Me.ComboBoxPaymentMode)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.TextBoxPaymentRemarks)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.TextBoxTotalAmount)
        Me.Controls.Add(Me.txtunpaid)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.txtpaid)
        Me.Controls.Add(Me.TextBoxDiscount)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBoxDiscountPercent)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.paymenttype)
        Me.Controls.Add(Me.TextBoxDate)
        Me.Controls.Add(Me.ButtonDelCharge)
        Me.Controls.Add(Me.txtreceipttotalamt)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dgvreceipt)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.TextBoxVisitNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.btnedit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnnew)
        Me.KeyPreview = True
        Me.Name = "opdreceipt"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPD Bill/Receipt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.reccontext.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DataGridViewReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxVisitNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtunpaid As System.Windows.Forms.TextBox
    Friend WithEvents txtpaid As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents paymenttype As System.Windows.Forms.ComboBox
    Friend WithEvents txtreceipttotalamt As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents dgvreceipt As System.Windows.Forms.DataGridView
    Friend WithEvents lblfyto As System.Windows.Forms.Label
    Friend WithEvents lblfyfrom As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents reccontext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ThermalViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtvisitdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ButtonDelCharge As System.Windows.Forms.Button
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTotalAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDiscount As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDiscountPercent As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxPaymentRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents ButtonAddReceipt As System.Windows.Forms.Button
    Friend WithEvents TextBoxReceiptAmount As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxReceiptDescription As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewReceipt As System.Windows.Forms.DataGridView
    Friend WithEvents description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents delrec As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
End Class
End Namespace
