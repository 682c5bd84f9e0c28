Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnphoto As System.Windows.Forms.Label
    Friend WithEvents patientphoto As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VISITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRESCRIPTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SAVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NEWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EDITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DELETEToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OLDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhotoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timeroldpatient As System.Windows.Forms.Timer
    Friend WithEvents Timereditpatient As System.Windows.Forms.Timer
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtmonth As System.Windows.Forms.TextBox
    Friend WithEvents txtdays As System.Windows.Forms.TextBox
    Friend WithEvents pretemplatecotext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents btnprocedure As System.Windows.Forms.Button
    Friend WithEvents cmbprocedure As System.Windows.Forms.ComboBox
    Friend WithEvents txtprocedure As System.Windows.Forms.TextBox
    Friend WithEvents ProcedureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnsavevisittemp As System.Windows.Forms.Button
    Friend WithEvents cmbvisittemplate As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents cmbprocedurename As System.Windows.Forms.ComboBox
    Friend WithEvents SUMMARYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnunpaid As System.Windows.Forms.Button
    Friend WithEvents unpaidamnt As System.Windows.Forms.Label
    Friend WithEvents typelist As System.Windows.Forms.ListBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents txtpressure As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
End Class
End Namespace
