Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(742, 74)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(98, 16)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Payment Type"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(516, 96)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(115, 16)
        Me.Label117.TabIndex = 137
        Me.Label117.Text = "Discount Amount"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(540, 119)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(92, 16)
        Me.Label115.TabIndex = 135
        Me.Label115.Text = "Total Amount"
        '
        'txtpaid
        '
        Me.txtpaid.BackColor = System.Drawing.Color.White
        Me.txtpaid.Location = New System.Drawing.Point(842, 94)
        Me.txtpaid.Name = "txtpaid"
        Me.txtpaid.Size = New System.Drawing.Size(149, 21)
        Me.txtpaid.TabIndex = 136
        Me.txtpaid.Text = "0"
        '
        'ComboBoxPaymentMode
        '
        Me.ComboBoxPaymentMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxPaymentMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxPaymentMode.Items.AddRange(New Object() {"", "Cash", "Cheque", "CreditCard", "DebitCard", "MobileBanking", "NetBanking", "Cashless", "Insurance"})
        Me.ComboBoxPaymentMode.Location = New System.Drawing.Point(842, 46)
        Me.ComboBoxPaymentMode.Name = "ComboBoxPaymentMode"
        Me.ComboBoxPaymentMode.Size = New System.Drawing.Size(149, 23)
        Me.ComboBoxPaymentMode.TabIndex = 134
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(749, 97)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(90, 16)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Paid Amount"
        '
        'TextBoxTotalAmount
        '
        Me.TextBoxTotalAmount.BackColor = System.Drawing.Color.Azure
        Me.TextBoxTotalAmount.Location = New System.Drawing.Point(634, 116)
        Me.TextBoxTotalAmount.Name = "TextBoxTotalAmount"
        Me.TextBoxTotalAmount.ReadOnly = True
        Me.TextBoxTotalAmount.Size = New System.Drawing.Size(97, 21)
        Me.TextBoxTotalAmount.TabIndex = 133
        Me.TextBoxTotalAmount.Tag = ""
        Me.TextBoxTotalAmount.Text = "0"
        '
        'txtunpaid
        '
        Me.txtunpaid.BackColor = System.Drawing.Color.White
        Me.txtunpaid.Location = New System.Drawing.Point(842, 116)
        Me.txtunpaid.Name = "txtunpaid"
        Me.txtunpaid.Size = New System.Drawing.Size(149, 21)
        Me.txtunpaid.TabIndex = 137
        Me.txtunpaid.Text = "0"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(733, 119)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(106, 16)
        Me.Label60.TabIndex = 3
        Me.Label60.Text = "Unpaid Amount"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(737, 50)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(103, 16)
        Me.Label116.TabIndex = 129
        Me.Label116.Text = "Payment Mode"
        '
        'txtvisitno
        '
        Me.txtvisitno.BackColor = System.Drawing.Color.Azure
        Me.txtvisitno.Location = New System.Drawing.Point(94, 240)
        Me.txtvisitno.Name = "txtvisitno"
        Me.txtvisitno.ReadOnly = True
        Me.txtvisitno.Size = New System.Drawing.Size(104, 20)
        Me.txtvisitno.TabIndex = 19
        Me.txtvisitno.TabStop = False
        Me.txtvisitno.Tag = ""
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(7, 242)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(78, 15)
        Me.Label57.TabIndex = 122
        Me.Label57.Text = "Visit/OPD No"
        '
        'txtrelation
        '
        Me.txtrelation.AutoCompleteCustomSource.AddRange(New String() {"AUNTY", "BROTHER", "COUSIN", "DAUGHTER", "DAUGHTER IN LAW", "FATHER", "FAMILY DOCTOR", "FAMILY MEMBER", "FRIEND", "GRAND DAUGHTER ", "GRAND FATHER", "GRAND MOTHER", "GRAND SON", "HUSBAND", "MOTHER", "NIECE", "NEPHEWS", "SISTER", "SON", "SELF", "UNCLE", "WIFE"})
        Me.txtrelation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtrelation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtrelation.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtrelation.Location = New System.Drawing.Point(402, 156)
        Me.txtrelation.Name = "txtrelation"
        Me.txtrelation.Size = New System.Drawing.Size(122, 20)
        Me.txtrelation.TabIndex = 17
        Me.txtrelation.Tag = "Relation"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(956, 276)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(50, 15)
        Me.Label56.TabIndex = 119
        Me.Label56.Text = "Receipt"
        Me.Label56.Visible = False
        '
        'cmbreferedto
        '
        Me.cmbreferedto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbreferedto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbreferedto.DropDownWidth = 150
        Me.cmbreferedto.FormattingEnabled = True
        Me.cmbreferedto.Location = New System.Drawing.Point(761, 314)
        Me.cmbreferedto.Name = "cmbreferedto"
        Me.cmbreferedto.Size = New System.Drawing.Size(137, 21)
        Me.cmbreferedto.Sorted = True
        Me.cmbreferedto.TabIndex = 47
        Me.cmbreferedto.Tag = ""
        '
        'txtreceipttotal
        '
        Me.txtreceipttotal.Location = New System.Drawing.Point(1011, 274)
        Me.txtreceipttotal.Name = "txtreceipttotal"
        Me.txtreceipttotal.Size = New System.Drawing.Size(15, 20)
        Me.txtreceipttotal.TabIndex = 36
        Me.txtreceipttotal.Tag = ""
        Me.txtreceipttotal.Text = "0"
        Me.txtreceipttotal.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(760, 291)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(73, 15)
        Me.Label55.TabIndex = 116
        Me.Label55.Text = "Referred To"
        '
        'dtpfollowupdt
        '
        Me.dtpfollowupdt.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.dtpfollowupdt.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtpfollowupdt.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dtpfollowupdt.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.dtpfollowupdt.CustomFormat = ""
        Me.dtpfollowupdt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpfollowupdt.Location = New System.Drawing.Point(636, 316)
        Me.dtpfollowupdt.Name = "dtpfollowupdt"
        Me.dtpfollowupdt.Size = New System.Drawing.Size(101, 20)
        Me.dtpfollowupdt.TabIndex = 45
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(636, 294)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(86, 15)
        Me.Label54.TabIndex = 114
        Me.Label54.Text = "Followup Date"
        '
        'txthip
        '
        Me.txthip.Location = New System.Drawing.Point(520, 272)
        Me.txthip.Name = "txthip"
        Me.txthip.Size = New System.Drawing.Size(14, 20)
        Me.txthip.TabIndex = 37
        Me.txthip.Tag = ""
        Me.txthip.Visible = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(445, 274)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(62, 15)
        Me.Label52.TabIndex = 112
        Me.Label52.Text = "Hip(Cms.)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label52.Visible = False
        '
        'txtweist
        '
        Me.txtweist.Location = New System.Drawing.Point(400, 318)
        Me.txtweist.MaxLength = 5
        Me.txtweist.Name = "txtweist"
        Me.txtweist.Size = New System.Drawing.Size(50, 20)
        Me.txtweist.TabIndex = 39
        Me.txtweist.Tag = ""
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(401, 279)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(46, 30)
        Me.Label51.TabIndex = 110
        Me.Label51.Text = "RBS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(mg/dl)"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtresp
        '
        Me.txtresp.Location = New System.Drawing.Point(338, 318)
        Me.txtresp.MaxLength = 4
        Me.txtresp.Name = "txtresp"
        Me.txtresp.Size = New System.Drawing.Size(55, 20)
        Me.txtresp.TabIndex = 38
        Me.txtresp.Tag = ""
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(344, 279)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 30)
        Me.Label50.TabIndex = 108
        Me.Label50.Text = "Resp." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(BPM)"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txttemprature
        '
        Me.txttemprature.Location = New System.Drawing.Point(282, 318)
        Me.txttemprature.MaxLength = 6
        Me.txttemprature.Name = "txttemprature"
        Me.txttemprature.Size = New System.Drawing.Size(50, 20)
        Me.txttemprature.TabIndex = 37
        Me.txttemprature.Tag = ""
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(286, 279)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 30)
        Me.Label49.TabIndex = 106
        Me.Label49.Text = "Temp." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F*)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtplus
        '
        Me.txtplus.Location = New System.Drawing.Point(226, 318)
        Me.txtplus.MaxLength = 5
        Me.txtplus.Name = "txtplus"
        Me.txtplus.Size = New System.Drawing.Size(50, 20)
        Me.txtplus.TabIndex = 36
        Me.txtplus.Tag = ""
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(228, 279)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 30)
        Me.Label48.TabIndex = 104
        Me.Label48.Text = "Pulse" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(BPM)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(167, 279)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(60, 30)
        Me.Label47.TabIndex = 102
        Me.Label47.Text = "Pressure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(mmHg)"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtbmi
        '
        Me.txtbmi.BackColor = System.Drawing.Color.LightCyan
        Me.txtbmi.Location = New System.Drawing.Point(115, 318)
        Me.txtbmi.Name = "txtbmi"
        Me.txtbmi.ReadOnly = True
        Me.txtbmi.Size = New System.Drawing.Size(50, 20)
        Me.txtbmi.TabIndex = 31
        Me.txtbmi.TabStop = False
        Me.txtbmi.Tag = ""
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(124, 278)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(28, 15)
        Me.Label46.TabIndex = 100
        Me.Label46.Text = "BMI"
        '
        'txtweight
        '
        Me.txtweight.Location = New System.Drawing.Point(76, 318)
        Me.txtweight.MaxLength = 4
        Me.txtweight.Name = "txtweight"
        Me.txtweight.Size = New System.Drawing.Size(28, 20)
        Me.txtweight.TabIndex = 33
        Me.txtweight.Tag = ""
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(71, 284)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(47, 30)
        Me.Label45.TabIndex = 98
        Me.Label45.Text = "Weight" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Kg.)"
        '
        'txtheight
        '
        Me.txtheight.Location = New System.Drawing.Point(12, 318)
        Me.txtheight.MaxLength = 3
        Me.txtheight.Name = "txtheight"
        Me.txtheight.Size = New System.Drawing.Size(28, 20)
        Me.txtheight.TabIndex = 31
        Me.txtheight.Tag = ""
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(5, 284)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(43, 30)
        Me.Label44.TabIndex = 96
        Me.Label44.Text = "Height" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Cm.)"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPager)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(10, 352)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1020, 384)
        Me.TabControl1.TabIndex = 77
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.ButtonHistory2)
        Me.TabPage1.Controls.Add(Me.ButtonStatus)
        Me.TabPage1.Controls.Add(Me.ButtonHistory)
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage1.Controls.Add(Me.Label92)
        Me.TabPage1.Controls.Add(Me.ComboBoxVisitStatus)
        Me.TabPage1.Controls.Add(Me.Button13)
        Me.TabPage1.Controls.Add(Me.btnupdatetemp)
        Me.TabPage1.Controls.Add(Me.btnsavevisittemp)
        Me.TabPage1.Controls.Add(Me.cmbvisittemplate)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1012, 356)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Visit"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ButtonHistory2
        '
        Me.ButtonHistory2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonHistory2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHistory2.Location = New System.Drawing.Point(575, 3)
        Me.ButtonHistory2.Name = "ButtonHistory2"
        Me.ButtonHistory2.Size = New System.Drawing.Size(69, 25)
        Me.ButtonHistory2.TabIndex = 55
        Me.ButtonHistory2.Text = "History2"
        Me.ToolTip1.SetToolTip(Me.ButtonHistory2, "click to view patient medical historical data")
        Me.ButtonHistory2.UseVisualStyleBackColor = True
        '
        'ButtonStatus
        '
        Me.ButtonStatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonStatus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStatus.Location = New System.Drawing.Point(645, 3)
        Me.ButtonStatus.Name = "ButtonStatus"
        Me.ButtonStatus.Size = New System.Drawing.Size(69, 25)
        Me.ButtonStatus.TabIndex = 56
        Me.ButtonStatus.Text = "Status"
        Me.ToolTip1.SetToolTip(Me.ButtonStatus, "click to view patient visit status")
        Me.ButtonStatus.UseVisualStyleBackColor = True
        '
        'ButtonHistory
        '
        Me.ButtonHistory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonHistory.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHistory.Location = New System.Drawing.Point(505, 3)
        Me.ButtonHistory.Name = "ButtonHistory"
        Me.ButtonHistory.Size = New System.Drawing.Size(69, 25)
        Me.ButtonHistory.TabIndex = 54
        Me.ButtonHistory.Text = "History1"
        Me.ToolTip1.SetToolTip(Me.ButtonHistory, "click to view patient medical historical data")
        Me.ButtonHistory.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 2, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 29)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(988, 324)
        Me.TableLayoutPanel1.TabIndex = 1142
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.ComboBoxDuration)
        Me.Panel4.Controls.Add(Me.Label103)
        Me.Panel4.Controls.Add(Me.TextBoxSince)
        Me.Panel4.Controls.Add(Me.txtcomplaints)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.ComboBoxComplaints)
        Me.Panel4.Controls.Add(Me.Button17)
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(323, 156)
        Me.Panel4.TabIndex = 0
        '
        'ComboBoxDuration
        '
        Me.ComboBoxDuration.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxDuration.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxDuration.FormattingEnabled = True
        Me.ComboBoxDuration.Items.AddRange(New Object() {"days", "hrs", "minutes", "months", "years"})
        Me.ComboBoxDuration.Location = New System.Drawing.Point(219, 12)
        Me.ComboBoxDuration.MaxDropDownItems = 20
        Me.ComboBoxDuration.Name = "ComboBoxDuration"
        Me.ComboBoxDuration.Size = New System.Drawing.Size(58, 24)
        Me.ComboBoxDuration.Sorted = True
        Me.ComboBoxDuration.TabIndex = 59
        Me.ComboBoxDuration.Tag = "State"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(180, -3)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(39, 15)
        Me.Label103.TabIndex = 1133
        Me.Label103.Text = "Since"
        '
        'TextBoxSince
        '
        Me.TextBoxSince.Location = New System.Drawing.Point(186, 13)
        Me.TextBoxSince.MaxLength = 3
        Me.TextBoxSince.Name = "TextBoxSince"
        Me.TextBoxSince.Size = New System.Drawing.Size(32, 22)
        Me.TextBoxSince.TabIndex = 58
        Me.TextBoxSince.Tag = ""
        '
        'txtcomplaints
        '
        Me.txtcomplaints.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtcomplaints.Location = New System.Drawing.Point(9, 36)
        Me.txtcomplaints.Name = "txtcomplaints"
        Me.txtcomplaints.Size = New System.Drawing.Size(308, 118)
        Me.txtcomplaints.TabIndex = 61
        Me.txtcomplaints.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, -3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 15)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Complaints"
        '
        'ComboBoxComplaints
        '
        Me.ComboBoxComplaints.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxComplaints.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxComplaints.FormattingEnabled = True
        Me.ComboBoxComplaints.Location = New System.Drawing.Point(9, 12)
        Me.ComboBoxComplaints.MaxDropDownItems = 20
        Me.ComboBoxComplaints.Name = "ComboBoxComplaints"
        Me.ComboBoxComplaints.Size = New System.Drawing.Size(174, 24)
        Me.ComboBoxComplaints.Sorted = True
        Me.ComboBoxComplaints.TabIndex = 57
        Me.ComboBoxComplaints.Tag = "State"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(278, 12)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(39, 23)
        Me.Button17.TabIndex = 60
        Me.Button17.Text = "Add"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Controls.Add(Me.txtpastmedicalhistory)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.ComboBoxHistory)
        Me.Panel5.Controls.Add(Me.Button18)
        Me.Panel5.Location = New System.Drawing.Point(332, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(323, 156)
        Me.Panel5.TabIndex = 1
        '
        'txtpastmedicalhistory
        '
        Me.txtpastmedicalhistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtpastmedicalhistory.Location = New System.Drawing.Point(5, 36)
        Me.txtpastmedicalhistory.Name = "txtpastmedicalhistory"
        Me.txtpastmedicalhistory.Size = New System.Drawing.Size(314, 118)
        Me.txtpastmedicalhistory.TabIndex = 64
        Me.txtpastmedicalhistory.Text = ""
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 15)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 15)
        Me.Label30.TabIndex = 40
        Me.Label30.Text = "F/P/M History"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxHistory
        '
        Me.ComboBoxHistory.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxHistory.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxHistory.FormattingEnabled = True
        Me.ComboBoxHistory.Location = New System.Drawing.Point(100, 8)
        Me.ComboBoxHistory.Name = "ComboBoxHistory"
        Me.ComboBoxHistory.Size = New System.Drawing.Size(173, 24)
        Me.ComboBoxHistory.Sorted = True
        Me.ComboBoxHistory.TabIndex = 62
        Me.ComboBoxHistory.Tag = "State"
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(277, 9)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(39, 23)
        Me.Button18.TabIndex = 63
        Me.Button18.Text = "Add"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.Controls.Add(Me.ComboBoxInvestigation)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Controls.Add(Me.txtinvistigation)
        Me.Panel6.Controls.Add(Me.Button19)
        Me.Panel6.Location = New System.Drawing.Point(661, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(324, 156)
        Me.Panel6.TabIndex = 2
        '
        'ComboBoxInvestigation
        '
        Me.ComboBoxInvestigation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxInvestigation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxInvestigation.FormattingEnabled = True
        Me.ComboBoxInvestigation.Location = New System.Drawing.Point(90, 9)
        Me.ComboBoxInvestigation.Name = "ComboBoxInvestigation"
        Me.ComboBoxInvestigation.Size = New System.Drawing.Size(173, 24)
        Me.ComboBoxInvestigation.Sorted = True
        Me.ComboBoxInvestigation.TabIndex = 65
        Me.ComboBoxInvestigation.Tag = "State"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(3, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(79, 15)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = "Investigation"
        '
        'txtinvistigation
        '
        Me.txtinvistigation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtinvistigation.Location = New System.Drawing.Point(6, 36)
        Me.txtinvistigation.Name = "txtinvistigation"
        Me.txtinvistigation.Size = New System.Drawing.Size(305, 118)
        Me.txtinvistigation.TabIndex = 67
        Me.txtinvistigation.Text = ""
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(267, 10)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(39, 23)
        Me.Button19.TabIndex = 66
        Me.Button19.Text = "Add"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.Controls.Add(Me.txtfindings)
        Me.Panel7.Controls.Add(Me.Label31)
        Me.Panel7.Controls.Add(Me.ComboBoxFindings)
        Me.Panel7.Controls.Add(Me.Button20)
        Me.Panel7.Location = New System.Drawing.Point(3, 165)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(323, 156)
        Me.Panel7.TabIndex = 3
        '
        'txtfindings
        '
        Me.txtfindings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtfindings.Location = New System.Drawing.Point(12, 35)
        Me.txtfindings.Name = "txtfindings"
        Me.txtfindings.Size = New System.Drawing.Size(304, 118)
        Me.txtfindings.TabIndex = 70
        Me.txtfindings.Text = ""
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(10, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(54, 15)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "Findings"
        '
        'ComboBoxFindings
        '
        Me.ComboBoxFindings.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxFindings.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxFindings.FormattingEnabled = True
        Me.ComboBoxFindings.Location = New System.Drawing.Point(83, 8)
        Me.ComboBoxFindings.Name = "ComboBoxFindings"
        Me.ComboBoxFindings.Size = New System.Drawing.Size(193, 24)
        Me.ComboBoxFindings.Sorted = True
        Me.ComboBoxFindings.TabIndex = 68
        Me.ComboBoxFindings.Tag = "State"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(277, 9)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(39, 23)
        Me.Button20.TabIndex = 69
        Me.Button20.Text = "Add"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.Controls.Add(Me.txtfinaldiagnosis)
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Controls.Add(Me.ComboBoxProvisional)
        Me.Panel8.Controls.Add(Me.Button21)
        Me.Panel8.Location = New System.Drawing.Point(332, 165)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(323, 156)
        Me.Panel8.TabIndex = 4
        '
        'txtfinaldiagnosis
        '
        Me.txtfinaldiagnosis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtfinaldiagnosis.Location = New System.Drawing.Point(5, 35)
        Me.txtfinaldiagnosis.Name = "txtfinaldiagnosis"
        Me.txtfinaldiagnosis.Size = New System.Drawing.Size(309, 118)
        Me.txtfinaldiagnosis.TabIndex = 73
        Me.txtfinaldiagnosis.Text = ""
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(3, 17)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(89, 15)
        Me.Label32.TabIndex = 44
        Me.Label32.Text = "Pro. Diagnosis"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxProvisional
        '
        Me.ComboBoxProvisional.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxProvisional.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxProvisional.FormattingEnabled = True
        Me.ComboBoxProvisional.Location = New System.Drawing.Point(96, 8)
        Me.ComboBoxProvisional.Name = "ComboBoxProvisional"
        Me.ComboBoxProvisional.Size = New System.Drawing.Size(173, 24)
        Me.ComboBoxProvisional.Sorted = True
        Me.ComboBoxProvisional.TabIndex = 71
        Me.ComboBoxProvisional.Tag = "State"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(272, 9)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(39, 23)
        Me.Button21.TabIndex = 72
        Me.Button21.Text = "Add"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.Controls.Add(Me.txtvisitremarks)
        Me.Panel9.Controls.Add(Me.Button22)
        Me.Panel9.Controls.Add(Me.Label33)
        Me.Panel9.Controls.Add(Me.ComboBoxRemarks)
        Me.Panel9.Location = New System.Drawing.Point(661, 165)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(324, 156)
        Me.Panel9.TabIndex = 5
        '
        'txtvisitremarks
        '
        Me.txtvisitremarks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtvisitremarks.Location = New System.Drawing.Point(10, 35)
        Me.txtvisitremarks.Name = "txtvisitremarks"
        Me.txtvisitremarks.Size = New System.Drawing.Size(304, 118)
        Me.txtvisitremarks.TabIndex = 76
        Me.txtvisitremarks.Text = ""
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(271, 9)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(39, 23)
        Me.Button22.TabIndex = 75
        Me.Button22.Text = "Add"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 17)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(59, 15)
        Me.Label33.TabIndex = 46
        Me.Label33.Text = "Remarks"
        '
        'ComboBoxRemarks
        '
        Me.ComboBoxRemarks.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxRemarks.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxRemarks.FormattingEnabled = True
        Me.ComboBoxRemarks.Location = New System.Drawing.Point(93, 9)
        Me.ComboBoxRemarks.Name = "ComboBoxRemarks"
        Me.ComboBoxRemarks.Size = New System.Drawing.Size(173, 24)
        Me.ComboBoxRemarks.Sorted = True
        Me.ComboBoxRemarks.TabIndex = 74
        Me.ComboBoxRemarks.Tag = "State"
        '
        'Label92
        '
        Me.Label92.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(773, 8)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(72, 15)
        Me.Label92.TabIndex = 704
        Me.Label92.Text = "Visit Status"
        '
        'ComboBoxVisitStatus
        '
        Me.ComboBoxVisitStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxVisitStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVisitStatus.FormattingEnabled = True
        Me.ComboBoxVisitStatus.Items.AddRange(New Object() {"", "Completed", "Pending", "Queue"})
        Me.ComboBoxVisitStatus.Location = New System.Drawing.Point(850, 3)
        Me.ComboBoxVisitStatus.Name = "ComboBoxVisitStatus"
        Me.ComboBoxVisitStatus.Size = New System.Drawing.Size(125, 24)
        Me.ComboBoxVisitStatus.Sorted = True
        Me.ComboBoxVisitStatus.TabIndex = 56
        Me.ComboBoxVisitStatus.Tag = ""
        '
        'Button13
        '
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(458, 3)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(46, 25)
        Me.Button13.TabIndex = 53
        Me.Button13.Text = "Del"
        Me.ToolTip1.SetToolTip(Me.Button13, "click to delete visit template")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'btnupdatetemp
        '
        Me.btnupdatetemp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnupdatetemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnupdatetemp.Location = New System.Drawing.Point(398, 3)
        Me.btnupdatetemp.Name = "btnupdatetemp"
        Me.btnupdatetemp.Size = New System.Drawing.Size(59, 25)
        Me.btnupdatetemp.TabIndex = 52
        Me.btnupdatetemp.Text = "Update"
        Me.ToolTip1.SetToolTip(Me.btnupdatetemp, "click to update visit template")
        Me.btnupdatetemp.UseVisualStyleBackColor = True
        '
        'btnsavevisittemp
        '
        Me.btnsavevisittemp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsavevisittemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsavevisittemp.Location = New System.Drawing.Point(289, 3)
        Me.btnsavevisittemp.Name = "btnsavevisittemp"
        Me.btnsavevisittemp.Size = New System.Drawing.Size(108, 25)
        Me.btnsavevisittemp.TabIndex = 51
        Me.btnsavevisittemp.Text = "Save Template"
        Me.ToolTip1.SetToolTip(Me.btnsavevisittemp, "click to save visit template")
        Me.btnsavevisittemp.UseVisualStyleBackColor = True
        '
        'cmbvisittemplate
        '
        Me.cmbvisittemplate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbvisittemplate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbvisittemplate.FormattingEnabled = True
        Me.cmbvisittemplate.Location = New System.Drawing.Point(96, 3)
        Me.cmbvisittemplate.Name = "cmbvisittemplate"
        Me.cmbvisittemplate.Size = New System.Drawing.Size(191, 24)
        Me.cmbvisittemplate.Sorted = True
        Me.cmbvisittemplate.TabIndex = 50
        Me.cmbvisittemplate.Tag = ""
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(87, 15)
        Me.Label29.TabIndex = 125
        Me.Label29.Text = "Visit Template"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.Label124)
        Me.TabPage2.Controls.Add(Me.TextBoxDifference)
        Me.TabPage2.Controls.Add(Me.TextBoxPurchase)
        Me.TabPage2.Controls.Add(Me.TextBoxSale)
        Me.TabPage2.Controls.Add(Me.Label121)
        Me.TabPage2.Controls.Add(Me.TextBoxRxTotal)
        Me.TabPage2.Controls.Add(Me.Label120)
        Me.TabPage2.Controls.Add(Me.TextBoxRxDiscount)
        Me.TabPage2.Controls.Add(Me.Label119)
        Me.TabPage2.Controls.Add(Me.TextBoxRxAmount)
        Me.TabPage2.Controls.Add(Me.ButtonDownRx)
        Me.TabPage2.Controls.Add(Me.ButtonUPRx)
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Controls.Add(Me.TextBoxRxType)
        Me.TabPage2.Controls.Add(Me.Label112)
        Me.TabPage2.Controls.Add(Me.ButtonThermal)
        Me.TabPage2.Controls.Add(Me.ButtonSameRx)
        Me.TabPage2.Controls.Add(Me.ButtonSMSRx)
        Me.TabPage2.Controls.Add(Me.LabelPurchase)
        Me.TabPage2.Controls.Add(Me.LabelDifference)
        Me.TabPage2.Controls.Add(Me.Label94)
        Me.TabPage2.Controls.Add(Me.ButtonLoadPreTemp)
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.lbltotalamount)
        Me.TabPage2.Controls.Add(Me.Label91)
        Me.TabPage2.Controls.Add(Me.labelallergy)
        Me.TabPage2.Controls.Add(Me.typelist)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.btnlastrx)
        Me.TabPage2.Controls.Add(Me.labelpresmid)
        Me.TabPage2.Controls.Add(Me.btnprescdelete)
        Me.TabPage2.Controls.Add(Me.btnenter)
        Me.TabPage2.Controls.Add(Me.LabelpresIE)
        Me.TabPage2.Controls.Add(Me.labelpresdrug)
        Me.TabPage2.Controls.Add(Me.Label85)
        Me.TabPage2.Controls.Add(Me.Cmbpresctype)
        Me.TabPage2.Controls.Add(Me.Label84)
        Me.TabPage2.Controls.Add(Me.cmbpresnotes)
        Me.TabPage2.Controls.Add(Me.Label83)
        Me.TabPage2.Controls.Add(Me.Label82)
        Me.TabPage2.Controls.Add(Me.Label81)
        Me.TabPage2.Controls.Add(Me.Label80)
        Me.TabPage2.Controls.Add(Me.txtcurrentday)
        Me.TabPage2.Controls.Add(Me.cmbcurrentdosageremark)
        Me.TabPage2.Controls.Add(Me.cmbcurrentdose)
        Me.TabPage2.Controls.Add(Me.txttotalmenual)
        Me.TabPage2.Controls.Add(Me.lbltotalcustom)
        Me.TabPage2.Controls.Add(Me.deleteprescriptiontemplate)
        Me.TabPage2.Controls.Add(Me.ea5btn)
        Me.TabPage2.Controls.Add(Me.ea4btn)
        Me.TabPage2.Controls.Add(Me.ga5)
        Me.TabPage2.Controls.Add(Me.ga4)
        Me.TabPage2.Controls.Add(Me.ha5)
        Me.TabPage2.Controls.Add(Me.ha4)
        Me.TabPage2.Controls.Add(Me.dgvprescription)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.TextBox221)
        Me.TabPage2.Controls.Add(Me.TextBox22)
        Me.TabPage2.Controls.Add(Me.cmbprescriptionTemp)
        Me.TabPage2.Controls.Add(Me.btnprecriptiontemp)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.cmbmedicinename)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.button1)
        Me.TabPage2.Controls.Add(Me.preremove)
        Me.TabPage2.Controls.Add(Me.preadd)
    End Sub

End Class
End Namespace
