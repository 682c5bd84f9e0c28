Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtfindings As System.Windows.Forms.RichTextBox
    Friend WithEvents txtinvistigation As System.Windows.Forms.RichTextBox
    Friend WithEvents txtpastmedicalhistory As System.Windows.Forms.RichTextBox
    Friend WithEvents txtcomplaints As System.Windows.Forms.RichTextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents cmbpresnotes As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Cmbpresctype As System.Windows.Forms.ComboBox
    Friend WithEvents LabelpresIE As System.Windows.Forms.Label
    Friend WithEvents labelpresdrug As System.Windows.Forms.Label
    Friend WithEvents btnenter As System.Windows.Forms.Button
    Friend WithEvents btnprescdelete As System.Windows.Forms.Button
    Friend WithEvents labelpresmid As System.Windows.Forms.Label
    Friend WithEvents btnlastrx As System.Windows.Forms.Button
    Friend WithEvents CheckBoxFollow As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCustom As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents labelallergy As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents cmbtempinvest As System.Windows.Forms.ComboBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents cmbinvettype As System.Windows.Forms.ComboBox
    Friend WithEvents dgvinvest As System.Windows.Forms.DataGridView
    Friend WithEvents invr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rema As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dele As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Buttonupdate As System.Windows.Forms.Button
    Friend WithEvents Buttonadd As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TextBoxInvestRemark As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents cmbinvestigation As System.Windows.Forms.ComboBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents cmbinvestigator As System.Windows.Forms.ComboBox
    Friend WithEvents PrescriptionBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
