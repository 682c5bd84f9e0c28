Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OPD))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabPager = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.PanelReceipt = New System.Windows.Forms.Panel
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.receiptno = New System.Windows.Forms.Label
        Me.GENERATEREC = New System.Windows.Forms.Button
        Me.ComboBoxReceiptDescription = New System.Windows.Forms.ComboBox
        Me.ButtonRefreshReceipt = New System.Windows.Forms.Button
        Me.dgvreceipt = New System.Windows.Forms.DataGridView
        Me.reccontext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.txtreceipttotalamt = New System.Windows.Forms.TextBox
        Me.ButtonAddReceipt = New System.Windows.Forms.Button
        Me.ButtonCustom = New System.Windows.Forms.Button
        Me.TextBoxReceiptAmount = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.TextBoxDiscountPercent = New System.Windows.Forms.TextBox
        Me.DataGridViewReceipt = New System.Windows.Forms.DataGridView
        Me.description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.delrec = New System.Windows.Forms.DataGridViewButtonColumn
        Me.paymenttype = New System.Windows.Forms.ComboBox
        Me.TextBoxPaymentRemarks = New System.Windows.Forms.TextBox
        Me.TextBoxDiscount = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.txtpaid = New System.Windows.Forms.TextBox
        Me.ComboBoxPaymentMode = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBoxTotalAmount = New System.Windows.Forms.TextBox
        Me.txtunpaid = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.txtvisitno = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtrelation = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.cmbreferedto = New System.Windows.Forms.ComboBox
        Me.txtreceipttotal = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.dtpfollowupdt = New System.Windows.Forms.DateTimePicker
        Me.Label54 = New System.Windows.Forms.Label
        Me.txthip = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtweist = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtresp = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txttemprature = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtplus = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtbmi = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtweight = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtheight = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ButtonHistory2 = New System.Windows.Forms.Button
        Me.ButtonStatus = New System.Windows.Forms.Button
        Me.ButtonHistory = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ComboBoxDuration = New System.Windows.Forms.ComboBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.TextBoxSince = New System.Windows.Forms.TextBox
        Me.txtcomplaints = New System.Windows.Forms.RichTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBoxComplaints = New System.Windows.Forms.ComboBox
        Me.Button17 = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.txtpastmedicalhistory = New System.Windows.Forms.RichTextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.ComboBoxHistory = New System.Windows.Forms.ComboBox
        Me.Button18 = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ComboBoxInvestigation = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtinvistigation = New System.Windows.Forms.RichTextBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.txtfindings = New System.Windows.Forms.RichTextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.ComboBoxFindings = New System.Windows.Forms.ComboBox
        Me.Button20 = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.txtfinaldiagnosis = New System.Windows.Forms.RichTextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.ComboBoxProvisional = New System.Windows.Forms.ComboBox
        Me.Button21 = New System.Windows.Forms.Button
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.txtvisitremarks = New System.Windows.Forms.RichTextBox
        Me.Button22 = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBoxRemarks = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.ComboBoxVisitStatus = New System.Windows.Forms.ComboBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.btnupdatetemp = New System.Windows.Forms.Button
        Me.btnsavevisittemp = New System.Windows.Forms.Button
        Me.cmbvisittemplate = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label124 = New System.Windows.Forms.Label
        Me.TextBoxDifference = New System.Windows.Forms.TextBox
        Me.TextBoxPurchase = New System.Windows.Forms.TextBox
        Me.TextBoxSale = New System.Windows.Forms.TextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.TextBoxRxTotal = New System.Windows.Forms.TextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.TextBoxRxDiscount = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.TextBoxRxAmount = New System.Windows.Forms.TextBox
        Me.ButtonDownRx = New System.Windows.Forms.Button
        Me.ButtonUPRx = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.TextBoxRxType = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.ButtonThermal = New System.Windows.Forms.Button
        Me.ButtonSameRx = New System.Windows.Forms.Button
        Me.ButtonSMSRx = New System.Windows.Forms.Button
        Me.LabelPurchase = New System.Windows.Forms.Label
        Me.LabelDifference = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.ButtonLoadPreTemp = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.lbltotalamount = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.labelallergy = New System.Windows.Forms.Label
        Me.typelist = New System.Windows.Forms.ListBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.btnlastrx = New System.Windows.Forms.Button
        Me.labelpresmid = New System.Windows.Forms.Label
        Me.btnprescdelete = New System.Windows.Forms.Button
        Me.btnenter = New System.Windows.Forms.Button
        Me.LabelpresIE = New System.Windows.Forms.Label
        Me.labelpresdrug = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Cmbpresctype = New System.Windows.Forms.ComboBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.cmbpresnotes = New System.Windows.Forms.ComboBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtcurrentday = New System.Windows.Forms.TextBox
        Me.cmbcurrentdosageremark = New System.Windows.Forms.ComboBox
        Me.cmbcurrentdose = New System.Windows.Forms.ComboBox
        Me.txttotalmenual = New System.Windows.Forms.TextBox
        Me.lbltotalcustom = New System.Windows.Forms.Label
        Me.deleteprescriptiontemplate = New System.Windows.Forms.Button
        Me.ea5btn = New System.Windows.Forms.Button
        Me.ea4btn = New System.Windows.Forms.Button
        Me.ga5 = New System.Windows.Forms.Button
        Me.ga4 = New System.Windows.Forms.Button
        Me.ha5 = New System.Windows.Forms.Button
        Me.ha4 = New System.Windows.Forms.Button
        Me.dgvprescription = New System.Windows.Forms.DataGridView
        Me.MedicineName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Drug = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dosage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Duration = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DosageRemarks = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.price = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.purchaseamount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.diff = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ptype = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.del = New System.Windows.Forms.DataGridViewButtonColumn
        Me.PrescriptionDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GpDataSet = New gp.gpDataSet
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TextBox221 = New System.Windows.Forms.ComboBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.cmbprescriptionTemp = New System.Windows.Forms.ComboBox
        Me.pretemplatecotext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.btnprecriptiontemp = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.cmbmedicinename = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.button1 = New System.Windows.Forms.PictureBox
        Me.preremove = New System.Windows.Forms.PictureBox
        Me.preadd = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ButtonProceDelete = New System.Windows.Forms.Button
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.cmbprocedurename = New System.Windows.Forms.ComboBox
        Me.txtprocedure = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.btnprocedure = New System.Windows.Forms.Button
        Me.cmbprocedure = New System.Windows.Forms.ComboBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.ButtonLoad = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.cmbtempinvest = New System.Windows.Forms.ComboBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label90 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.cmbinvettype = New System.Windows.Forms.ComboBox
        Me.dgvinvest = New System.Windows.Forms.DataGridView
        Me.invr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.inv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rema = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dele = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Buttonupdate = New System.Windows.Forms.Button
        Me.Buttonadd = New System.Windows.Forms.Button
        Me.Label88 = New System.Windows.Forms.Label
        Me.TextBoxInvestRemark = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.cmbinvestigation = New System.Windows.Forms.ComboBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.cmbinvestigator = New System.Windows.Forms.ComboBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label113 = New System.Windows.Forms.Label
        Me.TextBoxAuthorization = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.ComboBoxCourse = New System.Windows.Forms.ComboBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.TextBoxIPNo = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.TextBoxDischargeTime = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.TextBoxOPEndTime = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.TextBoxOPStartTime = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.TextBoxAdmissionTime = New System.Windows.Forms.TextBox
        Me.ButtonInpatienthistory = New System.Windows.Forms.Button
        Me.Label96 = New System.Windows.Forms.Label
        Me.DateDOD = New System.Windows.Forms.DateTimePicker
        Me.Label95 = New System.Windows.Forms.Label
        Me.DateDOO = New System.Windows.Forms.DateTimePicker
        Me.Label93 = New System.Windows.Forms.Label
        Me.DateDOA = New System.Windows.Forms.DateTimePicker
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.TextBoxOperationName = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.ButtonDeleteOperationTemp = New System.Windows.Forms.Button
        Me.ButtonSaveOperationTemp = New System.Windows.Forms.Button
        Me.Label97 = New System.Windows.Forms.Label
        Me.ButtonLoadOperationTemp = New System.Windows.Forms.Button
        Me.ComboBoxoperationtemplate = New System.Windows.Forms.ComboBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.TextBoxOperationDetails = New System.Windows.Forms.RichTextBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.TextBoxFinalDiagnosis = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.ButtonDeleteDischargeTemplate = New System.Windows.Forms.Button
        Me.ButtonSaveDischargeTemplate = New System.Windows.Forms.Button
        Me.Label100 = New System.Windows.Forms.Label
        Me.ButtonLoadDischargeTemplate = New System.Windows.Forms.Button
        Me.ComboBoxdischargetemplate = New System.Windows.Forms.ComboBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.TextBoxDischargeDetails = New System.Windows.Forms.RichTextBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label125 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.TextBox2DEcho = New System.Windows.Forms.RichTextBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Label126 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.TextBoxIntervProcedure = New System.Windows.Forms.RichTextBox
        Me.updateprescriptiontemplate = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.cmbvisit = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.dtpvisitdt = New System.Windows.Forms.DateTimePicker
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtage = New System.Windows.Forms.TextBox
        Me.txtpatientid = New System.Windows.Forms.TextBox
        Me.txtfamilyid = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbcitytownvillage = New System.Windows.Forms.ComboBox
        Me.txtemail = New System.Windows.Forms.TextBox
        Me.cmbstate = New System.Windows.Forms.ComboBox
        Me.txtcontactno = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtaddress = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmbreferedby = New System.Windows.Forms.ComboBox
        Me.dtpregdt = New System.Windows.Forms.DateTimePicker
        Me.txtallergy = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbfamilyname = New System.Windows.Forms.ComboBox
        Me.dtpbirthdt = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtpatientname = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblclose = New System.Windows.Forms.Label
        Me.lblsummary = New System.Windows.Forms.Label
        Me.lblprint = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lbledit = New System.Windows.Forms.Label
        Me.lblsave = New System.Windows.Forms.Label
        Me.lbloldpatient = New System.Windows.Forms.Label
        Me.lblnewpatient = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.cmbbloodgroup = New System.Windows.Forms.ComboBox
        Me.txtarea = New System.Windows.Forms.TextBox
        Me.txtcountry = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pboxclose = New System.Windows.Forms.PictureBox
        Me.pboxsummary = New System.Windows.Forms.PictureBox
        Me.pboxprint = New System.Windows.Forms.PictureBox
        Me.pboxdelete = New System.Windows.Forms.PictureBox
        Me.pboxedit = New System.Windows.Forms.PictureBox
        Me.pboxsave = New System.Windows.Forms.PictureBox
        Me.pboxoldpatient = New System.Windows.Forms.PictureBox
        Me.pboxnewpatient = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnaddallergy = New System.Windows.Forms.PictureBox
        Me.ADDPBOX = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBoxApt = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.pboxvaccine = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.btnunpaid = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.ButtonRefreshPaid = New System.Windows.Forms.Button
        Me.ButtonSearch = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.ButtonRegister = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtspecial = New System.Windows.Forms.Label
        Me.comp = New System.Windows.Forms.Label
        Me.hist = New System.Windows.Forms.Label
        Me.invest = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtallergyother = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ThermalViewToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ThermalViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.A8viewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ProcedureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrescriptionBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ThermalViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.CasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.FollowupCaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ViewToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ViewToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.CaseReport3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.InPatientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InPatientCaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DischargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndoorBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlankCaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ViewToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ViewToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.CaseReport3ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicineBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ViewToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ViewToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ThermalViewToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.CaseReport5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.CaseReport6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.Prescription2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ViewToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ViewToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ThermalViewToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomPrescriptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ViewToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ViewToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomCaseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.A4ViewToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.A5ViewToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.BIRTHDATECHK = New System.Windows.Forms.CheckBox
        Me.CHKBOXFOLLOUPDATE = New System.Windows.Forms.CheckBox
        Me.druglist = New System.Windows.Forms.ListView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.CMBGENDER = New System.Windows.Forms.TextBox
        Me.txtvisittime = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.cmbvisitat = New System.Windows.Forms.ComboBox
        Me.btnphoto = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LabelSMS = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.print_arrow = New System.Windows.Forms.PictureBox
        Me.patientphoto = New System.Windows.Forms.PictureBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.MedicineMastBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VISITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PRESCRIPTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.SAVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NEWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EDITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DELETEToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OLDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhotoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SUMMARYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.timeroldpatient = New System.Windows.Forms.Timer(Me.components)
        Me.Timereditpatient = New System.Windows.Forms.Timer(Me.components)
        Me.txtmonth = New System.Windows.Forms.TextBox
        Me.txtdays = New System.Windows.Forms.TextBox
        Me.unpaidamnt = New System.Windows.Forms.Label
        Me.txtpressure = New System.Windows.Forms.MaskedTextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label68 = New System.Windows.Forms.Label
        Me.cmbOccupation = New System.Windows.Forms.ComboBox
        Me.cmbtobacco = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.cmbalcohol = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.cmbsmoke = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtspo2 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.txtpin = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.PatientMastTableAdapter1 = New gp.gpDataSetTableAdapters.PatientMastTableAdapter
        Me.MedicineMastTableAdapter = New gp.gpDataSetTableAdapters.MedicineMastTableAdapter
        Me.PrescriptionDetailsTableAdapter = New gp.gpDataSetTableAdapters.PrescriptionDetailsTableAdapter
        Me.FamilyMastTableAdapter1 = New gp.gpDataSetTableAdapters.FamilyMastTableAdapter
        Me.ChargesMastTableAdapter2 = New gp.gpDataSetTableAdapters.ChargesMastTableAdapter
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtfolowdays = New System.Windows.Forms.TextBox
        Me.lblfolday = New System.Windows.Forms.Label
        Me.txtpid2 = New System.Windows.Forms.TextBox
        Me.CheckBoxFollow = New System.Windows.Forms.CheckBox
        Me.TextVisitTime = New System.Windows.Forms.TextBox
        Me.TextBoxAadhar = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.TextBoxRation = New System.Windows.Forms.TextBox
        Me.LabelOtherPatientData = New System.Windows.Forms.Label
        Me.TabPager.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.PanelReceipt.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.reccontext.SuspendLayout()
        CType(Me.DataGridViewReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgvprescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrescriptionDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pretemplatecotext.SuspendLayout()
        CType(Me.button1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preremove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.preadd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvinvest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.pboxclose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxprint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxdelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxedit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxsave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxoldpatient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxnewpatient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnaddallergy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADDPBOX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxApt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxvaccine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.print_arrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.patientphoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MedicineMastBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPager
        '
        Me.TabPager.BackColor = System.Drawing.Color.Transparent
        Me.TabPager.Controls.Add(Me.TableLayoutPanel6)
        Me.TabPager.Location = New System.Drawing.Point(4, 24)
        Me.TabPager.Name = "TabPager"
        Me.TabPager.Size = New System.Drawing.Size(1012, 356)
        Me.TabPager.TabIndex = 2
        Me.TabPager.Text = "Receipt"
        Me.TabPager.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.PanelReceipt, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1012, 356)
        Me.TableLayoutPanel6.TabIndex = 146
        '
        'PanelReceipt
        '
        Me.PanelReceipt.Controls.Add(Me.PictureBox11)
        Me.PanelReceipt.Controls.Add(Me.Label4)
        Me.PanelReceipt.Controls.Add(Me.receiptno)
        Me.PanelReceipt.Controls.Add(Me.GENERATEREC)
        Me.PanelReceipt.Controls.Add(Me.ComboBoxReceiptDescription)
        Me.PanelReceipt.Controls.Add(Me.ButtonRefreshReceipt)
        Me.PanelReceipt.Controls.Add(Me.dgvreceipt)
        Me.PanelReceipt.Controls.Add(Me.Label123)
        Me.PanelReceipt.Controls.Add(Me.Label53)
        Me.PanelReceipt.Controls.Add(Me.Label122)
        Me.PanelReceipt.Controls.Add(Me.txtreceipttotalamt)
        Me.PanelReceipt.Controls.Add(Me.ButtonAddReceipt)
        Me.PanelReceipt.Controls.Add(Me.ButtonCustom)
        Me.PanelReceipt.Controls.Add(Me.TextBoxReceiptAmount)
        Me.PanelReceipt.Controls.Add(Me.Label114)
        Me.PanelReceipt.Controls.Add(Me.TextBoxDiscountPercent)
        Me.PanelReceipt.Controls.Add(Me.DataGridViewReceipt)
        Me.PanelReceipt.Controls.Add(Me.paymenttype)
        Me.PanelReceipt.Controls.Add(Me.TextBoxPaymentRemarks)
        Me.PanelReceipt.Controls.Add(Me.TextBoxDiscount)
        Me.PanelReceipt.Controls.Add(Me.Label118)
        Me.PanelReceipt.Controls.Add(Me.Label58)
        Me.PanelReceipt.Controls.Add(Me.Label117)
        Me.PanelReceipt.Controls.Add(Me.Label115)
        Me.PanelReceipt.Controls.Add(Me.txtpaid)
        Me.PanelReceipt.Controls.Add(Me.ComboBoxPaymentMode)
        Me.PanelReceipt.Controls.Add(Me.Label59)
        Me.PanelReceipt.Controls.Add(Me.TextBoxTotalAmount)
        Me.PanelReceipt.Controls.Add(Me.txtunpaid)
        Me.PanelReceipt.Controls.Add(Me.Label60)
        Me.PanelReceipt.Controls.Add(Me.Label116)
        Me.PanelReceipt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelReceipt.Location = New System.Drawing.Point(0, 0)
        Me.PanelReceipt.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelReceipt.Name = "PanelReceipt"
        Me.PanelReceipt.Size = New System.Drawing.Size(1012, 356)
        Me.PanelReceipt.TabIndex = 1
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(737, 220)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(27, 28)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 130
        Me.PictureBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox11, "Click If you want to add new receipt detail in your master List")
        Me.PictureBox11.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(654, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 15)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "Receipt No."
        Me.Label4.Visible = False
        '
        'receiptno
        '
        Me.receiptno.AutoSize = True
        Me.receiptno.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.receiptno.Location = New System.Drawing.Point(732, 22)
        Me.receiptno.Name = "receiptno"
        Me.receiptno.Size = New System.Drawing.Size(0, 15)
        Me.receiptno.TabIndex = 128
        Me.receiptno.Visible = False
        '
        'GENERATEREC
        '
        Me.GENERATEREC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GENERATEREC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GENERATEREC.Location = New System.Drawing.Point(559, 220)
        Me.GENERATEREC.Name = "GENERATEREC"
        Me.GENERATEREC.Size = New System.Drawing.Size(172, 26)
        Me.GENERATEREC.TabIndex = 126
        Me.GENERATEREC.TabStop = False
        Me.GENERATEREC.Text = "Generate Receipt"
        Me.GENERATEREC.UseVisualStyleBackColor = True
        Me.GENERATEREC.Visible = False
        '
        'ComboBoxReceiptDescription
        '
        Me.ComboBoxReceiptDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxReceiptDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxReceiptDescription.DropDownWidth = 300
        Me.ComboBoxReceiptDescription.FormattingEnabled = True
        Me.ComboBoxReceiptDescription.Location = New System.Drawing.Point(5, 21)
        Me.ComboBoxReceiptDescription.Name = "ComboBoxReceiptDescription"
        Me.ComboBoxReceiptDescription.Size = New System.Drawing.Size(229, 23)
        Me.ComboBoxReceiptDescription.Sorted = True
        Me.ComboBoxReceiptDescription.TabIndex = 127
        Me.ComboBoxReceiptDescription.Tag = ""
        '
        'ButtonRefreshReceipt
        '
        Me.ButtonRefreshReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRefreshReceipt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRefreshReceipt.Location = New System.Drawing.Point(434, 16)
        Me.ButtonRefreshReceipt.Name = "ButtonRefreshReceipt"
        Me.ButtonRefreshReceipt.Size = New System.Drawing.Size(78, 26)
        Me.ButtonRefreshReceipt.TabIndex = 145
        Me.ButtonRefreshReceipt.TabStop = False
        Me.ButtonRefreshReceipt.Text = "Refresh"
        Me.ButtonRefreshReceipt.UseVisualStyleBackColor = True
        '
        'dgvreceipt
        '
        Me.dgvreceipt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvreceipt.BackgroundColor = System.Drawing.Color.White
        Me.dgvreceipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvreceipt.ContextMenuStrip = Me.reccontext
        Me.dgvreceipt.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvreceipt.EnableHeadersVisualStyles = False
        Me.dgvreceipt.GridColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgvreceipt.Location = New System.Drawing.Point(893, 295)
        Me.dgvreceipt.Name = "dgvreceipt"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvreceipt.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvreceipt.RowHeadersVisible = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvreceipt.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvreceipt.Size = New System.Drawing.Size(100, 51)
        Me.dgvreceipt.TabIndex = 41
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
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(236, 3)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(51, 15)
        Me.Label123.TabIndex = 144
        Me.Label123.Text = "Amount"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(535, 52)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(96, 16)
        Me.Label53.TabIndex = 53
        Me.Label53.Text = "Gross Amount"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(4, 3)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(72, 15)
        Me.Label122.TabIndex = 143
        Me.Label122.Text = "Description"
        '
        'txtreceipttotalamt
        '
        Me.txtreceipttotalamt.BackColor = System.Drawing.Color.Azure
        Me.txtreceipttotalamt.Location = New System.Drawing.Point(634, 50)
        Me.txtreceipttotalamt.Name = "txtreceipttotalamt"
        Me.txtreceipttotalamt.ReadOnly = True
        Me.txtreceipttotalamt.Size = New System.Drawing.Size(97, 21)
        Me.txtreceipttotalamt.TabIndex = 130
        Me.txtreceipttotalamt.Tag = ""
        Me.txtreceipttotalamt.Text = "0"
        '
        'ButtonAddReceipt
        '
        Me.ButtonAddReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonAddReceipt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddReceipt.Location = New System.Drawing.Point(354, 16)
        Me.ButtonAddReceipt.Name = "ButtonAddReceipt"
        Me.ButtonAddReceipt.Size = New System.Drawing.Size(78, 26)
        Me.ButtonAddReceipt.TabIndex = 129
        Me.ButtonAddReceipt.TabStop = False
        Me.ButtonAddReceipt.Text = "Add"
        Me.ButtonAddReceipt.UseVisualStyleBackColor = True
        '
        'ButtonCustom
        '
        Me.ButtonCustom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonCustom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCustom.Location = New System.Drawing.Point(514, 16)
        Me.ButtonCustom.Name = "ButtonCustom"
        Me.ButtonCustom.Size = New System.Drawing.Size(127, 26)
        Me.ButtonCustom.TabIndex = 134
        Me.ButtonCustom.TabStop = False
        Me.ButtonCustom.Text = "Custom Receipt"
        Me.ButtonCustom.UseVisualStyleBackColor = True
        '
        'TextBoxReceiptAmount
        '
        Me.TextBoxReceiptAmount.BackColor = System.Drawing.Color.White
        Me.TextBoxReceiptAmount.Location = New System.Drawing.Point(238, 21)
        Me.TextBoxReceiptAmount.Name = "TextBoxReceiptAmount"
        Me.TextBoxReceiptAmount.Size = New System.Drawing.Size(114, 21)
        Me.TextBoxReceiptAmount.TabIndex = 128
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(555, 74)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(76, 16)
        Me.Label114.TabIndex = 132
        Me.Label114.Text = "Discount %"
        '
        'TextBoxDiscountPercent
        '
        Me.TextBoxDiscountPercent.BackColor = System.Drawing.Color.Azure
        Me.TextBoxDiscountPercent.Location = New System.Drawing.Point(634, 72)
        Me.TextBoxDiscountPercent.Name = "TextBoxDiscountPercent"
        Me.TextBoxDiscountPercent.Size = New System.Drawing.Size(97, 21)
        Me.TextBoxDiscountPercent.TabIndex = 131
        Me.TextBoxDiscountPercent.Tag = ""
        Me.TextBoxDiscountPercent.Text = "0"
        '
        'DataGridViewReceipt
        '
        Me.DataGridViewReceipt.AllowUserToAddRows = False
        Me.DataGridViewReceipt.AllowUserToDeleteRows = False
        Me.DataGridViewReceipt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewReceipt.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewReceipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewReceipt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.description, Me.amount, Me.delrec})
        Me.DataGridViewReceipt.Location = New System.Drawing.Point(5, 50)
        Me.DataGridViewReceipt.Name = "DataGridViewReceipt"
        Me.DataGridViewReceipt.RowHeadersVisible = False
        Me.DataGridViewReceipt.Size = New System.Drawing.Size(507, 299)
        Me.DataGridViewReceipt.TabIndex = 139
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
        'paymenttype
        '
        Me.paymenttype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.paymenttype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.paymenttype.Items.AddRange(New Object() {"", "Fullpayment", "Partpayment"})
        Me.paymenttype.Location = New System.Drawing.Point(842, 70)
        Me.paymenttype.Name = "paymenttype"
        Me.paymenttype.Size = New System.Drawing.Size(149, 23)
        Me.paymenttype.TabIndex = 135
        '
        'TextBoxPaymentRemarks
        '
        Me.TextBoxPaymentRemarks.BackColor = System.Drawing.Color.White
        Me.TextBoxPaymentRemarks.Location = New System.Drawing.Point(842, 138)
        Me.TextBoxPaymentRemarks.Name = "TextBoxPaymentRemarks"
        Me.TextBoxPaymentRemarks.Size = New System.Drawing.Size(149, 21)
        Me.TextBoxPaymentRemarks.TabIndex = 138
        '
        'TextBoxDiscount
        '
        Me.TextBoxDiscount.BackColor = System.Drawing.Color.Azure
        Me.TextBoxDiscount.Location = New System.Drawing.Point(634, 94)
        Me.TextBoxDiscount.Name = "TextBoxDiscount"
        Me.TextBoxDiscount.Size = New System.Drawing.Size(97, 21)
        Me.TextBoxDiscount.TabIndex = 132
        Me.TextBoxDiscount.Tag = ""
        Me.TextBoxDiscount.Text = "0"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(776, 141)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(63, 16)
        Me.Label118.TabIndex = 138
        Me.Label118.Text = "Remarks"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
End Namespace
