Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelSMS As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonHistory As System.Windows.Forms.Button
    Friend WithEvents ButtonRegister As System.Windows.Forms.Button
    Friend WithEvents ButtonStatus As System.Windows.Forms.Button
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents DateDOA As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents DateDOD As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents DateDOO As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ButtonDeleteOperationTemp As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveOperationTemp As System.Windows.Forms.Button
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents ButtonLoadOperationTemp As System.Windows.Forms.Button
    Friend WithEvents ComboBoxoperationtemplate As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxOperationDetails As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents ButtonDeleteDischargeTemplate As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveDischargeTemplate As System.Windows.Forms.Button
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents ButtonLoadDischargeTemplate As System.Windows.Forms.Button
    Friend WithEvents ComboBoxdischargetemplate As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxDischargeDetails As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBoxOperationName As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFinalDiagnosis As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents InPatientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonInpatienthistory As System.Windows.Forms.Button
    Friend WithEvents ButtonSMSRx As System.Windows.Forms.Button
    Friend WithEvents ButtonSameRx As System.Windows.Forms.Button
    Friend WithEvents ComboBoxDuration As System.Windows.Forms.ComboBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSince As System.Windows.Forms.TextBox
    Friend WithEvents ButtonThermal As System.Windows.Forms.Button
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOPStartTime As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAdmissionTime As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDischargeTime As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOPEndTime As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIPNo As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCourse As System.Windows.Forms.ComboBox
End Class
End Namespace
