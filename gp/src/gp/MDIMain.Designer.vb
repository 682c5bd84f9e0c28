Namespace gp
Partial Class MDIMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIMain))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.MainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatientRegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OPDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.TodaysReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CertificatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchCertificateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FitnessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicalFitnessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SicknessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReferringLetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.DiwaliWishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomCertificateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PaidUnpaiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PurchaseMedicineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GeneralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VaccineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AppointmentSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReferenceSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OPDReceiptToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExpenseManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DashBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DoctorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReferenceMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompnyMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DrugMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChargesMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FamilyMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DosageMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicineMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpecialNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicineQtyMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VaccineMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HolidayMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SummaryReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PatientWiseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AreawiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OPDWiseRegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReferredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FinalDiagnosisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BMIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicinePurchaseSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicineSummeryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CurrentStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HabitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OPDDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Type1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Type2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Type3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.OPDToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.OPDMaleFemaleTotalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OPDIPDDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllergyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DrugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InvestigatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClinicalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TotalReceivedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InPatientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RegistrationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OperationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiagnosisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PurchaseInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PurchaseInvoiceDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PurchaseMedicineToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PurchasePaymentDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupplierMedicineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicineDetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExpiryMedicineDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicinePatientBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdministratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.UtilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UserManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DefaultLanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GujaratiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HindiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarathiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShortcutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OPDToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VISITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PRESCRIPTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RECEIPTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStriptime = New System.Windows.Forms.ToolStripStatusLabel
        Me.userlabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.lbluname = New System.Windows.Forms.Label
        Me.MenuStrip.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip
        '
        Me.ToolTip.IsBalloon = True
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.SkyBlue
        Me.MenuStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuStrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainToolStripMenuItem, Me.MasterToolStripMenuItem, Me.SummaryReportsToolStripMenuItem, Me.AdministratorToolStripMenuItem, Me.UtilityToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1014, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'MainToolStripMenuItem
        '
        Me.MainToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.MainToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PatientRegistrationToolStripMenuItem, Me.OPDToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.TodaysReceiptToolStripMenuItem, Me.CertificatesToolStripMenuItem, Me.PaidUnpaiToolStripMenuItem, Me.PurchaseMedicineToolStripMenuItem, Me.SMSToolStripMenuItem, Me.OPDReceiptToolStripMenuItem6, Me.ExpenseManagementToolStripMenuItem, Me.DashBoardToolStripMenuItem})
        Me.MainToolStripMenuItem.Name = "MainToolStripMenuItem"
        Me.MainToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.MainToolStripMenuItem.Text = "&Main"
        '
        'PatientRegistrationToolStripMenuItem
        '
        Me.PatientRegistrationToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PatientRegistrationToolStripMenuItem.Name = "PatientRegistrationToolStripMenuItem"
        Me.PatientRegistrationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PatientRegistrationToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.PatientRegistrationToolStripMenuItem.Text = "Patient Registration"
        '
        'OPDToolStripMenuItem
        '
        Me.OPDToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OPDToolStripMenuItem.Name = "OPDToolStripMenuItem"
        Me.OPDToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+O"
        Me.OPDToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OPDToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.OPDToolStripMenuItem.Text = "&OPD"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(278, 22)
        Me.ToolStripMenuItem4.Text = "Appointment"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(278, 22)
        Me.ToolStripMenuItem2.Text = "Followup Patient"
        Me.ToolStripMenuItem2.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(278, 22)
        Me.ToolStripMenuItem3.Text = "Today's Prescription"
        '
        'TodaysReceiptToolStripMenuItem
        '
        Me.TodaysReceiptToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TodaysReceiptToolStripMenuItem.Name = "TodaysReceiptToolStripMenuItem"
        Me.TodaysReceiptToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.TodaysReceiptToolStripMenuItem.Text = "Today's Receipt"
        '
        'CertificatesToolStripMenuItem
        '
        Me.CertificatesToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CertificatesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchCertificateToolStripMenuItem, Me.FitnessToolStripMenuItem, Me.MedicalFitnessToolStripMenuItem, Me.SicknessToolStripMenuItem, Me.ReferringLetterToolStripMenuItem, Me.DeathToolStripMenuItem, Me.ToolStripMenuItem7, Me.DiwaliWishToolStripMenuItem, Me.CustomCertificateToolStripMenuItem})
        Me.CertificatesToolStripMenuItem.Name = "CertificatesToolStripMenuItem"
        Me.CertificatesToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.CertificatesToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.CertificatesToolStripMenuItem.Text = "Cer&tificates"
        '
        'SearchCertificateToolStripMenuItem
        '
        Me.SearchCertificateToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SearchCertificateToolStripMenuItem.Name = "SearchCertificateToolStripMenuItem"
        Me.SearchCertificateToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.SearchCertificateToolStripMenuItem.Text = "Search Certificate"
        '
        'FitnessToolStripMenuItem
        '
        Me.FitnessToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FitnessToolStripMenuItem.Name = "FitnessToolStripMenuItem"
        Me.FitnessToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.FitnessToolStripMenuItem.Text = "Fitness"
        '
        'MedicalFitnessToolStripMenuItem
        '
        Me.MedicalFitnessToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MedicalFitnessToolStripMenuItem.Name = "MedicalFitnessToolStripMenuItem"
        Me.MedicalFitnessToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.MedicalFitnessToolStripMenuItem.Text = "Medical Fitness"
        '
        'SicknessToolStripMenuItem
        '
        Me.SicknessToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SicknessToolStripMenuItem.Name = "SicknessToolStripMenuItem"
        Me.SicknessToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.SicknessToolStripMenuItem.Text = "Sickness"
        '
        'ReferringLetterToolStripMenuItem
        '
        Me.ReferringLetterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ReferringLetterToolStripMenuItem.Name = "ReferringLetterToolStripMenuItem"
        Me.ReferringLetterToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.ReferringLetterToolStripMenuItem.Text = "Referring Letter"
        '
        'DeathToolStripMenuItem
        '
        Me.DeathToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DeathToolStripMenuItem.Name = "DeathToolStripMenuItem"
        Me.DeathToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.DeathToolStripMenuItem.Text = "Death Certificate"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem7.Text = "XRay"
        '
        'DiwaliWishToolStripMenuItem
        '
        Me.DiwaliWishToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DiwaliWishToolStripMenuItem.Name = "DiwaliWishToolStripMenuItem"
        Me.DiwaliWishToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.DiwaliWishToolStripMenuItem.Text = "Diwali Wishes"
        Me.DiwaliWishToolStripMenuItem.Visible = False
        '
        'CustomCertificateToolStripMenuItem
        '
        Me.CustomCertificateToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CustomCertificateToolStripMenuItem.Name = "CustomCertificateToolStripMenuItem"
        Me.CustomCertificateToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.CustomCertificateToolStripMenuItem.Text = "Customized Certificate"
        '
        'PaidUnpaiToolStripMenuItem
        '
        Me.PaidUnpaiToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PaidUnpaiToolStripMenuItem.Name = "PaidUnpaiToolStripMenuItem"
        Me.PaidUnpaiToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.PaidUnpaiToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.PaidUnpaiToolStripMenuItem.Text = "Paid Unpaid"
        '
        'PurchaseMedicineToolStripMenuItem
        '
        Me.PurchaseMedicineToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PurchaseMedicineToolStripMenuItem.Name = "PurchaseMedicineToolStripMenuItem"
        Me.PurchaseMedicineToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.PurchaseMedicineToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.PurchaseMedicineToolStripMenuItem.Text = "Purchase Medicine"
        '
        'SMSToolStripMenuItem
        '
        Me.SMSToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SMSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralToolStripMenuItem, Me.VaccineToolStripMenuItem, Me.AppointmentSMSToolStripMenuItem, Me.ReferenceSMSToolStripMenuItem})
        Me.SMSToolStripMenuItem.Name = "SMSToolStripMenuItem"
        Me.SMSToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.SMSToolStripMenuItem.Text = "SMS"
        '
        'GeneralToolStripMenuItem
        '
        Me.GeneralToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GeneralToolStripMenuItem.Name = "GeneralToolStripMenuItem"
        Me.GeneralToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.GeneralToolStripMenuItem.Text = "General"
        '
        'VaccineToolStripMenuItem
        '
        Me.VaccineToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.VaccineToolStripMenuItem.Name = "VaccineToolStripMenuItem"
        Me.VaccineToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.VaccineToolStripMenuItem.Text = "Vaccine"
        '
        'AppointmentSMSToolStripMenuItem
        '
        Me.AppointmentSMSToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AppointmentSMSToolStripMenuItem.Name = "AppointmentSMSToolStripMenuItem"
        Me.AppointmentSMSToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AppointmentSMSToolStripMenuItem.Text = "Appointment"
        '
        'ReferenceSMSToolStripMenuItem
        '
        Me.ReferenceSMSToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ReferenceSMSToolStripMenuItem.Name = "ReferenceSMSToolStripMenuItem"
        Me.ReferenceSMSToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ReferenceSMSToolStripMenuItem.Text = "Reference"
        Me.ReferenceSMSToolStripMenuItem.Visible = False
        '
        'OPDReceiptToolStripMenuItem6
        '
        Me.OPDReceiptToolStripMenuItem6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OPDReceiptToolStripMenuItem6.ForeColor = System.Drawing.Color.Black
        Me.OPDReceiptToolStripMenuItem6.Name = "OPDReceiptToolStripMenuItem6"
        Me.OPDReceiptToolStripMenuItem6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.OPDReceiptToolStripMenuItem6.Size = New System.Drawing.Size(278, 22)
        Me.OPDReceiptToolStripMenuItem6.Text = "Receipt"
        '
        'ExpenseManagementToolStripMenuItem
        '
        Me.ExpenseManagementToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.ExpenseManagementToolStripMenuItem.Name = "ExpenseManagementToolStripMenuItem"
        Me.ExpenseManagementToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExpenseManagementToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.ExpenseManagementToolStripMenuItem.Text = "Expense Management"
        '
        'DashBoardToolStripMenuItem
        '
        Me.DashBoardToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.DashBoardToolStripMenuItem.Name = "DashBoardToolStripMenuItem"
        Me.DashBoardToolStripMenuItem.Size = New System.Drawing.Size(278, 22)
        Me.DashBoardToolStripMenuItem.Text = "DashBoard"
        '
        'MasterToolStripMenuItem
        '
        Me.MasterToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DoctorToolStripMenuItem, Me.ReferenceMasterToolStripMenuItem, Me.CompnyMasterToolStripMenuItem, Me.DrugMasterToolStripMenuItem, Me.ChargesMasterToolStripMenuItem, Me.FamilyMasterToolStripMenuItem, Me.DosageMasterToolStripMenuItem, Me.MedicineMasterToolStripMenuItem, Me.SpecialNotesToolStripMenuItem, Me.MedicineQtyMasterToolStripMenuItem, Me.VaccineMasterToolStripMenuItem, Me.HolidayMasterToolStripMenuItem})
        Me.MasterToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.MasterToolStripMenuItem.Text = "M&aster"
        '
        'DoctorToolStripMenuItem
        '
        Me.DoctorToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DoctorToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DoctorToolStripMenuItem.Name = "DoctorToolStripMenuItem"
        Me.DoctorToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DoctorToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.DoctorToolStripMenuItem.Text = "&Doctor Master"
        '
        'ReferenceMasterToolStripMenuItem
        '
        Me.ReferenceMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ReferenceMasterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReferenceMasterToolStripMenuItem.Name = "ReferenceMasterToolStripMenuItem"
        Me.ReferenceMasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ReferenceMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ReferenceMasterToolStripMenuItem.Text = "&Reference Master"
        '
        'CompnyMasterToolStripMenuItem
        '
        Me.CompnyMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CompnyMasterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CompnyMasterToolStripMenuItem.Name = "CompnyMasterToolStripMenuItem"
        Me.CompnyMasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.CompnyMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.CompnyMasterToolStripMenuItem.Text = "&Company Master"
        '
        'DrugMasterToolStripMenuItem
        '
        Me.DrugMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DrugMasterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DrugMasterToolStripMenuItem.Name = "DrugMasterToolStripMenuItem"
        Me.DrugMasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.DrugMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.DrugMasterToolStripMenuItem.Text = "D&rug Master"
        '
        'ChargesMasterToolStripMenuItem
        '
        Me.ChargesMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ChargesMasterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ChargesMasterToolStripMenuItem.Name = "ChargesMasterToolStripMenuItem"
        Me.ChargesMasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ChargesMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ChargesMasterToolStripMenuItem.Text = "C&harges Master"
        '
        'FamilyMasterToolStripMenuItem
        '
        Me.FamilyMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FamilyMasterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FamilyMasterToolStripMenuItem.Name = "FamilyMasterToolStripMenuItem"
        Me.FamilyMasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FamilyMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.FamilyMasterToolStripMenuItem.Text = "&Family Master"
        '
        'DosageMasterToolStripMenuItem
        '
        Me.DosageMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DosageMasterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DosageMasterToolStripMenuItem.Name = "DosageMasterToolStripMenuItem"
        Me.DosageMasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.DosageMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.DosageMasterToolStripMenuItem.Text = "D&osage Master"
        '
        'MedicineMasterToolStripMenuItem
        '
        Me.MedicineMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MedicineMasterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MedicineMasterToolStripMenuItem.Name = "MedicineMasterToolStripMenuItem"
        Me.MedicineMasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.MedicineMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.MedicineMasterToolStripMenuItem.Text = "&Medicine Master"
        '
        'SpecialNotesToolStripMenuItem
        '
        Me.SpecialNotesToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SpecialNotesToolStripMenuItem.Name = "SpecialNotesToolStripMenuItem"
        Me.SpecialNotesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.SpecialNotesToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.SpecialNotesToolStripMenuItem.Text = "Special Notes"
        '
        'MedicineQtyMasterToolStripMenuItem
        '
        Me.MedicineQtyMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MedicineQtyMasterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MedicineQtyMasterToolStripMenuItem.Name = "MedicineQtyMasterToolStripMenuItem"
        Me.MedicineQtyMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.MedicineQtyMasterToolStripMenuItem.Text = "Medicine &Qty Master"
        Me.MedicineQtyMasterToolStripMenuItem.Visible = False
        '
        'VaccineMasterToolStripMenuItem
        '
        Me.VaccineMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.VaccineMasterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.VaccineMasterToolStripMenuItem.Name = "VaccineMasterToolStripMenuItem"
        Me.VaccineMasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.VaccineMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.VaccineMasterToolStripMenuItem.Text = "&Vaccine Master"
        '
        'HolidayMasterToolStripMenuItem
        '
        Me.HolidayMasterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.HolidayMasterToolStripMenuItem.Name = "HolidayMasterToolStripMenuItem"
        Me.HolidayMasterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HolidayMasterToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.HolidayMasterToolStripMenuItem.Text = "Holiday Master"
        '
        'SummaryReportsToolStripMenuItem
        '
        Me.SummaryReportsToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.SummaryReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountToolStripMenuItem, Me.PatientWiseToolStripMenuItem1, Me.ReferredToolStripMenuItem, Me.FinalDiagnosisToolStripMenuItem, Me.BMIToolStripMenuItem, Me.CRegisterToolStripMenuItem, Me.MedicinePurchaseSummaryToolStripMenuItem, Me.MedicineSummeryToolStripMenuItem, Me.CurrentStockToolStripMenuItem, Me.HabitToolStripMenuItem, Me.OPDDataToolStripMenuItem, Me.AllergyToolStripMenuItem, Me.InvestigatorToolStripMenuItem, Me.ClinicalToolStripMenuItem, Me.TotalReceivedToolStripMenuItem, Me.InPatientToolStripMenuItem, Me.PurchaseInvoiceToolStripMenuItem, Me.MedicinePatientBillToolStripMenuItem})
        Me.SummaryReportsToolStripMenuItem.Name = "SummaryReportsToolStripMenuItem"
        Me.SummaryReportsToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.SummaryReportsToolStripMenuItem.Text = "Summary"
        '
        'AccountToolStripMenuItem
        '
        Me.AccountToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AccountToolStripMenuItem.Name = "AccountToolStripMenuItem"
        Me.AccountToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.AccountToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.AccountToolStripMenuItem.Text = "Account"
        '
        'PatientWiseToolStripMenuItem1
        '
        Me.PatientWiseToolStripMenuItem1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PatientWiseToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AreawiseToolStripMenuItem, Me.ToolStripMenuItem1, Me.RegistrationToolStripMenuItem, Me.OPDWiseRegistrationToolStripMenuItem})
        Me.PatientWiseToolStripMenuItem1.Name = "PatientWiseToolStripMenuItem1"
        Me.PatientWiseToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PatientWiseToolStripMenuItem1.Size = New System.Drawing.Size(235, 22)
        Me.PatientWiseToolStripMenuItem1.Text = "P&atient wise"
        '
        'AreawiseToolStripMenuItem
        '
        Me.AreawiseToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AreawiseToolStripMenuItem.Name = "AreawiseToolStripMenuItem"
        Me.AreawiseToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.AreawiseToolStripMenuItem.Text = "Areawise"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(231, 22)
        Me.ToolStripMenuItem1.Text = "CityTownVillage"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.RegistrationToolStripMenuItem.Text = "Registration"
        '
        'OPDWiseRegistrationToolStripMenuItem
        '
        Me.OPDWiseRegistrationToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OPDWiseRegistrationToolStripMenuItem.Name = "OPDWiseRegistrationToolStripMenuItem"
        Me.OPDWiseRegistrationToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.OPDWiseRegistrationToolStripMenuItem.Text = "OPDWise Registration"
        '
        'ReferredToolStripMenuItem
        '
        Me.ReferredToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ReferredToolStripMenuItem.Name = "ReferredToolStripMenuItem"
        Me.ReferredToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ReferredToolStripMenuItem.Text = "Referred"
        '
        'FinalDiagnosisToolStripMenuItem
        '
        Me.FinalDiagnosisToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FinalDiagnosisToolStripMenuItem.Name = "FinalDiagnosisToolStripMenuItem"
        Me.FinalDiagnosisToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.FinalDiagnosisToolStripMenuItem.Text = "Provisional Diagnosis"
        '
        'BMIToolStripMenuItem
        '
        Me.BMIToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BMIToolStripMenuItem.Name = "BMIToolStripMenuItem"
        Me.BMIToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.BMIToolStripMenuItem.Text = "BMI"
        '
        'CRegisterToolStripMenuItem
        '
        Me.CRegisterToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CRegisterToolStripMenuItem.Name = "CRegisterToolStripMenuItem"
        Me.CRegisterToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.CRegisterToolStripMenuItem.Text = "3C Register"
        '
        'MedicinePurchaseSummaryToolStripMenuItem
        '
        Me.MedicinePurchaseSummaryToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MedicinePurchaseSummaryToolStripMenuItem.Name = "MedicinePurchaseSummaryToolStripMenuItem"
        Me.MedicinePurchaseSummaryToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.MedicinePurchaseSummaryToolStripMenuItem.Text = "Medicine Purchase "
        Me.MedicinePurchaseSummaryToolStripMenuItem.Visible = False
        '
        'MedicineSummeryToolStripMenuItem
        '
        Me.MedicineSummeryToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MedicineSummeryToolStripMenuItem.Name = "MedicineSummeryToolStripMenuItem"
        Me.MedicineSummeryToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.MedicineSummeryToolStripMenuItem.Text = "Medicine Sale"
        '
        'CurrentStockToolStripMenuItem
        '
        Me.CurrentStockToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CurrentStockToolStripMenuItem.Name = "CurrentStockToolStripMenuItem"
        Me.CurrentStockToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.CurrentStockToolStripMenuItem.Text = "Medicine Current Stock"
        '
        'HabitToolStripMenuItem
        '
        Me.HabitToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.HabitToolStripMenuItem.Name = "HabitToolStripMenuItem"
        Me.HabitToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.HabitToolStripMenuItem.Text = "Habit"
        '
        'OPDDataToolStripMenuItem
        '
        Me.OPDDataToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OPDDataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Type1ToolStripMenuItem, Me.Type2ToolStripMenuItem, Me.Type3ToolStripMenuItem, Me.ToolStripMenuItem6, Me.OPDToolStripMenuItem2, Me.OPDMaleFemaleTotalToolStripMenuItem, Me.OPDIPDDataToolStripMenuItem})
        Me.OPDDataToolStripMenuItem.Name = "OPDDataToolStripMenuItem"
        Me.OPDDataToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.OPDDataToolStripMenuItem.Text = "OPD Data"
        '
        'Type1ToolStripMenuItem
        '
        Me.Type1ToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Type1ToolStripMenuItem.Name = "Type1ToolStripMenuItem"
        Me.Type1ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.Type1ToolStripMenuItem.Text = "Type1"
        '
        'Type2ToolStripMenuItem
        '
        Me.Type2ToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Type2ToolStripMenuItem.Name = "Type2ToolStripMenuItem"
        Me.Type2ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.Type2ToolStripMenuItem.Text = "Type2"
        '
        'Type3ToolStripMenuItem
        '
        Me.Type3ToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Type3ToolStripMenuItem.Name = "Type3ToolStripMenuItem"
        Me.Type3ToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.Type3ToolStripMenuItem.Text = "Type 3"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem6.Text = "Type 4"
        '
        'OPDToolStripMenuItem2
        '
        Me.OPDToolStripMenuItem2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OPDToolStripMenuItem2.Name = "OPDToolStripMenuItem2"
        Me.OPDToolStripMenuItem2.Size = New System.Drawing.Size(210, 22)
        Me.OPDToolStripMenuItem2.Text = "OPD New Old Total"
        '
        'OPDMaleFemaleTotalToolStripMenuItem
        '
        Me.OPDMaleFemaleTotalToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OPDMaleFemaleTotalToolStripMenuItem.Name = "OPDMaleFemaleTotalToolStripMenuItem"
        Me.OPDMaleFemaleTotalToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.OPDMaleFemaleTotalToolStripMenuItem.Text = "OPD Data Details"
        '
        'OPDIPDDataToolStripMenuItem
        '
        Me.OPDIPDDataToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OPDIPDDataToolStripMenuItem.Name = "OPDIPDDataToolStripMenuItem"
        Me.OPDIPDDataToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.OPDIPDDataToolStripMenuItem.Text = "OPD IPD Data"
        '
        'AllergyToolStripMenuItem
        '
        Me.AllergyToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AllergyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrugToolStripMenuItem, Me.OtherToolStripMenuItem})
        Me.AllergyToolStripMenuItem.Name = "AllergyToolStripMenuItem"
        Me.AllergyToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.AllergyToolStripMenuItem.Text = "Allergy"
        '
        'DrugToolStripMenuItem
        '
        Me.DrugToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DrugToolStripMenuItem.Name = "DrugToolStripMenuItem"
        Me.DrugToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.DrugToolStripMenuItem.Text = "Drug"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.OtherToolStripMenuItem.Text = "Other"
        '
        'InvestigatorToolStripMenuItem
        '
        Me.InvestigatorToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InvestigatorToolStripMenuItem.Name = "InvestigatorToolStripMenuItem"
        Me.InvestigatorToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.InvestigatorToolStripMenuItem.Text = "Investigator"
        '
        'ClinicalToolStripMenuItem
        '
        Me.ClinicalToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClinicalToolStripMenuItem.Name = "ClinicalToolStripMenuItem"
        Me.ClinicalToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ClinicalToolStripMenuItem.Text = "Clinical"
        '
        'TotalReceivedToolStripMenuItem
        '
        Me.TotalReceivedToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TotalReceivedToolStripMenuItem.Name = "TotalReceivedToolStripMenuItem"
        Me.TotalReceivedToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.TotalReceivedToolStripMenuItem.Text = "TotalReceived"
        '
        'InPatientToolStripMenuItem
        '
        Me.InPatientToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.InPatientToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrationToolStripMenuItem1, Me.OperationToolStripMenuItem, Me.DiagnosisToolStripMenuItem})
        Me.InPatientToolStripMenuItem.Name = "InPatientToolStripMenuItem"
        Me.InPatientToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.InPatientToolStripMenuItem.Text = "InPatient"
        '
        'RegistrationToolStripMenuItem1
        '
        Me.RegistrationToolStripMenuItem1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.RegistrationToolStripMenuItem1.Name = "RegistrationToolStripMenuItem1"
        Me.RegistrationToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.RegistrationToolStripMenuItem1.Text = "Registration"
        '
        'OperationToolStripMenuItem
        '
        Me.OperationToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.OperationToolStripMenuItem.Name = "OperationToolStripMenuItem"
        Me.OperationToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OperationToolStripMenuItem.Text = "Operation"
        '
        'DiagnosisToolStripMenuItem
        '
        Me.DiagnosisToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DiagnosisToolStripMenuItem.Name = "DiagnosisToolStripMenuItem"
        Me.DiagnosisToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DiagnosisToolStripMenuItem.Text = "Diagnosis"
        '
        'PurchaseInvoiceToolStripMenuItem
        '
        Me.PurchaseInvoiceToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PurchaseInvoiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseInvoiceDetailsToolStripMenuItem, Me.PurchaseMedicineToolStripMenuItem1, Me.PurchasePaymentDetailsToolStripMenuItem, Me.SupplierMedicineToolStripMenuItem, Me.MedicineDetailToolStripMenuItem, Me.ExpiryMedicineDetailsToolStripMenuItem})
        Me.PurchaseInvoiceToolStripMenuItem.Name = "PurchaseInvoiceToolStripMenuItem"
        Me.PurchaseInvoiceToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.PurchaseInvoiceToolStripMenuItem.Text = "Purchase"
        '
        'PurchaseInvoiceDetailsToolStripMenuItem
        '
        Me.PurchaseInvoiceDetailsToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PurchaseInvoiceDetailsToolStripMenuItem.Name = "PurchaseInvoiceDetailsToolStripMenuItem"
        Me.PurchaseInvoiceDetailsToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.PurchaseInvoiceDetailsToolStripMenuItem.Text = "Purchase Invoice Details"
        '
        'PurchaseMedicineToolStripMenuItem1
        '
        Me.PurchaseMedicineToolStripMenuItem1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PurchaseMedicineToolStripMenuItem1.Name = "PurchaseMedicineToolStripMenuItem1"
        Me.PurchaseMedicineToolStripMenuItem1.Size = New System.Drawing.Size(258, 22)
        Me.PurchaseMedicineToolStripMenuItem1.Text = "Purchase Medicine"
        '
        'PurchasePaymentDetailsToolStripMenuItem
        '
        Me.PurchasePaymentDetailsToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PurchasePaymentDetailsToolStripMenuItem.Name = "PurchasePaymentDetailsToolStripMenuItem"
        Me.PurchasePaymentDetailsToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.PurchasePaymentDetailsToolStripMenuItem.Text = "Purchase Payment Details"
        '
        'SupplierMedicineToolStripMenuItem
        '
        Me.SupplierMedicineToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SupplierMedicineToolStripMenuItem.Name = "SupplierMedicineToolStripMenuItem"
        Me.SupplierMedicineToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.SupplierMedicineToolStripMenuItem.Text = "Supplier Medicine Details"
        '
        'MedicineDetailToolStripMenuItem
        '
        Me.MedicineDetailToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MedicineDetailToolStripMenuItem.Name = "MedicineDetailToolStripMenuItem"
        Me.MedicineDetailToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.MedicineDetailToolStripMenuItem.Text = "Medicine Details"
        '
        'ExpiryMedicineDetailsToolStripMenuItem
        '
        Me.ExpiryMedicineDetailsToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ExpiryMedicineDetailsToolStripMenuItem.Name = "ExpiryMedicineDetailsToolStripMenuItem"
        Me.ExpiryMedicineDetailsToolStripMenuItem.Size = New System.Drawing.Size(258, 22)
        Me.ExpiryMedicineDetailsToolStripMenuItem.Text = "Expiry Medicine Details"
        '
        'MedicinePatientBillToolStripMenuItem
        '
        Me.MedicinePatientBillToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MedicinePatientBillToolStripMenuItem.Name = "MedicinePatientBillToolStripMenuItem"
        Me.MedicinePatientBillToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.MedicinePatientBillToolStripMenuItem.Text = "Medicine Patient Bill"
        '
        'AdministratorToolStripMenuItem
        '
        Me.AdministratorToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.AdministratorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangePasswordToolStripMenuItem, Me.SettingToolStripMenuItem, Me.ToolStripMenuItem5})
        Me.AdministratorToolStripMenuItem.Name = "AdministratorToolStripMenuItem"
        Me.AdministratorToolStripMenuItem.Size = New System.Drawing.Size(111, 20)
        Me.AdministratorToolStripMenuItem.Text = "A&dministrator"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ChangePasswordToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "&Change Password"
        Me.ChangePasswordToolStripMenuItem.Visible = False
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SettingToolStripMenuItem.Text = "&Setting"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(202, 22)
        Me.ToolStripMenuItem5.Text = "User Management"
        '
        'UtilityToolStripMenuItem
        '
        Me.UtilityToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.UtilityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataBackupToolStripMenuItem, Me.UserManualToolStripMenuItem, Me.DefaultLanguageToolStripMenuItem, Me.ColourToolStripMenuItem, Me.ShortcutToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ToolStripMenuItem8})
        Me.UtilityToolStripMenuItem.Name = "UtilityToolStripMenuItem"
        Me.UtilityToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.UtilityToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.UtilityToolStripMenuItem.Text = "&Utility"
        '
        'DataBackupToolStripMenuItem
        '
        Me.DataBackupToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DataBackupToolStripMenuItem.Name = "DataBackupToolStripMenuItem"
        Me.DataBackupToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.DataBackupToolStripMenuItem.ShowShortcutKeys = False
        Me.DataBackupToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.DataBackupToolStripMenuItem.Text = "Data Backup And Recovery "
        '
        'UserManualToolStripMenuItem
        '
        Me.UserManualToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.UserManualToolStripMenuItem.Name = "UserManualToolStripMenuItem"
        Me.UserManualToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.UserManualToolStripMenuItem.Text = "User Manual"
        Me.UserManualToolStripMenuItem.Visible = False
        '
        'DefaultLanguageToolStripMenuItem
        '
        Me.DefaultLanguageToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.DefaultLanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.GujaratiToolStripMenuItem, Me.HindiToolStripMenuItem, Me.MarathiToolStripMenuItem})
        Me.DefaultLanguageToolStripMenuItem.Name = "DefaultLanguageToolStripMenuItem"
        Me.DefaultLanguageToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.DefaultLanguageToolStripMenuItem.Text = "Default Language"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.EnglishToolStripMenuItem.Image = My.Resources.Resources.tickmark
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.EnglishToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'GujaratiToolStripMenuItem
        '
        Me.GujaratiToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.GujaratiToolStripMenuItem.Name = "GujaratiToolStripMenuItem"
        Me.GujaratiToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GujaratiToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.GujaratiToolStripMenuItem.Text = "Gujarati"
        '
        'HindiToolStripMenuItem
        '
        Me.HindiToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.HindiToolStripMenuItem.Name = "HindiToolStripMenuItem"
        Me.HindiToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HindiToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HindiToolStripMenuItem.Text = "Hindi"
        '
        'MarathiToolStripMenuItem
        '
        Me.MarathiToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.MarathiToolStripMenuItem.Name = "MarathiToolStripMenuItem"
        Me.MarathiToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.MarathiToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MarathiToolStripMenuItem.Text = "Marathi"
        '
        'ColourToolStripMenuItem
        '
        Me.ColourToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ColourToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackgroundToolStripMenuItem, Me.FontToolStripMenuItem})
        Me.ColourToolStripMenuItem.Name = "ColourToolStripMenuItem"
        Me.ColourToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.ColourToolStripMenuItem.Text = "Colour"
        '
        'BackgroundToolStripMenuItem
        '
        Me.BackgroundToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        Me.BackgroundToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.BackgroundToolStripMenuItem.Text = "Background"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'ShortcutToolStripMenuItem
        '
        Me.ShortcutToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ShortcutToolStripMenuItem.Name = "ShortcutToolStripMenuItem"
        Me.ShortcutToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.ShortcutToolStripMenuItem.Text = "Shortcut Keys"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(263, 22)
        Me.ToolStripMenuItem8.Text = "About"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.SkyBlue
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = " ""OPD+ STILL RUNNING"""
        Me.NotifyIcon1.BalloonTipTitle = "OPD+"
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "GP"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ContextMenuStrip1.BackgroundImage = My.Resources.Resources.untitled
        Me.ContextMenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem, Me.OPDToolStripMenuItem1, Me.AboutToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(109, 70)
        Me.ContextMenuStrip1.Text = "CLOSE"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'OPDToolStripMenuItem1
        '
        Me.OPDToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPDToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.OPDToolStripMenuItem1.Name = "OPDToolStripMenuItem1"
        Me.OPDToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.OPDToolStripMenuItem1.Text = "&OPD"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VISITToolStripMenuItem, Me.PRESCRIPTIONToolStripMenuItem, Me.RECEIPTToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(194, 70)
        '
        'VISITToolStripMenuItem
        '
        Me.VISITToolStripMenuItem.Name = "VISITToolStripMenuItem"
        Me.VISITToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.VISITToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.VISITToolStripMenuItem.Text = "VISIT"
        '
        'PRESCRIPTIONToolStripMenuItem
        '
        Me.PRESCRIPTIONToolStripMenuItem.Name = "PRESCRIPTIONToolStripMenuItem"
        Me.PRESCRIPTIONToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PRESCRIPTIONToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.PRESCRIPTIONToolStripMenuItem.Text = "PRESCRIPTION"
        '
        'RECEIPTToolStripMenuItem
        '
        Me.RECEIPTToolStripMenuItem.Name = "RECEIPTToolStripMenuItem"
        Me.RECEIPTToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RECEIPTToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RECEIPTToolStripMenuItem.Text = "RECEIPT"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStriptime, Me.userlabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 710)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1014, 22)
        Me.StatusStrip1.TabIndex = 13
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStriptime
        '
        Me.ToolStriptime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStriptime.Name = "ToolStriptime"
        Me.ToolStriptime.Size = New System.Drawing.Size(150, 17)
        Me.ToolStriptime.Text = "ToolStripStatusLabel1"
        '
        'userlabel
        '
        Me.userlabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userlabel.ForeColor = System.Drawing.Color.Maroon
        Me.userlabel.Name = "userlabel"
        Me.userlabel.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.userlabel.Size = New System.Drawing.Size(20, 17)
        '
        'lbluname
        '
        Me.lbluname.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbluname.AutoSize = True
        Me.lbluname.BackColor = System.Drawing.Color.Transparent
        Me.lbluname.Location = New System.Drawing.Point(337, 715)
        Me.lbluname.Name = "lbluname"
        Me.lbluname.Size = New System.Drawing.Size(10, 13)
        Me.lbluname.TabIndex = 17
        Me.lbluname.Text = "."
        '
        'MDIMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1014, 732)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.lbluname)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPD+"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
