Namespace gp
Partial Class MDIMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents RECEIPTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortcutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStriptime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReferredToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaidUnpaiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinalDiagnosisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents userlabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BMIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CRegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicineSummeryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseMedicineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicinePurchaseSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HabitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AreawiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OPDDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbluname As System.Windows.Forms.Label
    Friend WithEvents AllergyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VaccineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TodaysReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientRegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OPDReceiptToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Type1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Type2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarathiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicalFitnessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Type3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppointmentSMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
