Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents cmbOccupation As System.Windows.Forms.ComboBox
    Friend WithEvents ea5btn As System.Windows.Forms.Button
    Friend WithEvents ea4btn As System.Windows.Forms.Button
    Friend WithEvents ga5 As System.Windows.Forms.Button
    Friend WithEvents ga4 As System.Windows.Forms.Button
    Friend WithEvents ha5 As System.Windows.Forms.Button
    Friend WithEvents ha4 As System.Windows.Forms.Button
    Friend WithEvents deleteprescriptiontemplate As System.Windows.Forms.Button
    Friend WithEvents updateprescriptiontemplate As System.Windows.Forms.Button
    Friend WithEvents cmbtobacco As System.Windows.Forms.ComboBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents cmbalcohol As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cmbsmoke As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtspo2 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txtpin As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents btnupdatetemp As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents lbltotalcustom As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtfolowdays As System.Windows.Forms.TextBox
    Friend WithEvents lblfolday As System.Windows.Forms.Label
    Friend WithEvents txtpid2 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxApt As System.Windows.Forms.PictureBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents txttotalmenual As System.Windows.Forms.TextBox
    Friend WithEvents txtcurrentday As System.Windows.Forms.TextBox
    Friend WithEvents cmbcurrentdosageremark As System.Windows.Forms.ComboBox
    Friend WithEvents cmbcurrentdose As System.Windows.Forms.ComboBox
    Friend WithEvents txtvisitremarks As System.Windows.Forms.RichTextBox
    Friend WithEvents txtfinaldiagnosis As System.Windows.Forms.RichTextBox
End Class
End Namespace
