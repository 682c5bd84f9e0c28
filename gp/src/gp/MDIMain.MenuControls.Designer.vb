Namespace gp
Partial Class MDIMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents MasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReferenceMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompnyMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrugMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChargesMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FamilyMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DosageMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicineMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicineQtyMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdministratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VaccineMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OPDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CertificatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SummaryReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataBackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OPDToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientWiseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DefaultLanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GujaratiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HindiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FitnessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SicknessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReferringLetterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiwaliWishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VISITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRESCRIPTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
