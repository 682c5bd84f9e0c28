Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    Friend WithEvents CaseReport6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRxTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRxDiscount As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRxAmount As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxReceiptAmount As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxReceiptDescription As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewReceipt As System.Windows.Forms.DataGridView
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents ButtonAddReceipt As System.Windows.Forms.Button
    Friend WithEvents description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents delrec As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ButtonRefreshReceipt As System.Windows.Forms.Button
    Friend WithEvents TextBoxPurchase As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSale As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDifference As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2DEcho As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxIntervProcedure As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelOtherPatientData As System.Windows.Forms.Label
    Friend WithEvents Prescription2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ViewToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThermalViewToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelReceipt As System.Windows.Forms.Panel
    Friend WithEvents CustomPrescriptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ViewToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomCaseReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ViewToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
