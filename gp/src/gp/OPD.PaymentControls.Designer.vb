Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBoxAadhar As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRation As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents TextBoxRxType As System.Windows.Forms.TextBox
    Friend WithEvents A4ViewToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InPatientCaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DischargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndoorBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAuthorization As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRefreshPaid As System.Windows.Forms.Button
    Friend WithEvents BlankCaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A8viewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ViewToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicineName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Drug As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dosage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DosageRemarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents purchaseamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents diff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ptype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents del As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents TextBoxTotalAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDiscount As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDiscountPercent As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxPaymentRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents txtpaid As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents ButtonProceDelete As System.Windows.Forms.Button
    Friend WithEvents CaseReport3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicineBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ViewToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThermalViewToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonHistory2 As System.Windows.Forms.Button
    Friend WithEvents ButtonDownRx As System.Windows.Forms.Button
    Friend WithEvents ButtonUPRx As System.Windows.Forms.Button
    Friend WithEvents CaseReport5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
