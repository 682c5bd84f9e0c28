Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Label91 As Label
    Friend WithEvents lbltotalamount As Label
    Friend WithEvents Button12 As Button
    Friend WithEvents FollowupCaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents Button13 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents ButtonLoad As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Label92 As Label
    Friend WithEvents ComboBoxVisitStatus As ComboBox
    Friend WithEvents ButtonLoadPreTemp As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents ComboBoxComplaints As ComboBox
    Friend WithEvents Button22 As Button
    Friend WithEvents ComboBoxRemarks As ComboBox
    Friend WithEvents Button21 As Button
    Friend WithEvents ComboBoxProvisional As ComboBox
    Friend WithEvents Button20 As Button
    Friend WithEvents ComboBoxFindings As ComboBox
    Friend WithEvents Button19 As Button
    Friend WithEvents ComboBoxInvestigation As ComboBox
    Friend WithEvents Button18 As Button
    Friend WithEvents ComboBoxHistory As ComboBox
    Friend WithEvents Button23 As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents CaseReport3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents TextVisitTime As TextBox
    Friend WithEvents LabelDifference As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents LabelPurchase As Label
    Friend WithEvents ButtonSearch As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents ThermalViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem15 As ToolStripMenuItem
    Friend WithEvents ThermalViewToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents ThermalViewToolStripMenuItem2 As ToolStripMenuItem
End Class
End Namespace
