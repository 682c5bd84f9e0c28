Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents cmbmedicinename As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtweight As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtheight As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtbmi As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtresp As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txttemprature As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtplus As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txthip As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtweist As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents dgvreceipt As System.Windows.Forms.DataGridView
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents cmbreferedto As System.Windows.Forms.ComboBox
    Friend WithEvents txtreceipttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents dtpfollowupdt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtrelation As System.Windows.Forms.TextBox
    Friend WithEvents txtvisitno As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents cmbbloodgroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtarea As System.Windows.Forms.TextBox
    Friend WithEvents txtcountry As System.Windows.Forms.TextBox
    Friend WithEvents btnprecriptiontemp As System.Windows.Forms.Button
    Friend WithEvents cmbprescriptionTemp As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtreceipttotalamt As System.Windows.Forms.TextBox
    Friend WithEvents dgvprescription As System.Windows.Forms.DataGridView
    Friend WithEvents PatientMastTableAdapter1 As gp.gpDataSetTableAdapters.PatientMastTableAdapter
    Friend WithEvents preadd As System.Windows.Forms.PictureBox
    Friend WithEvents preremove As System.Windows.Forms.PictureBox
    Friend WithEvents GpDataSet As gp.gpDataSet
    Friend WithEvents MedicineMastBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MedicineMastTableAdapter As gp.gpDataSetTableAdapters.MedicineMastTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PrescriptionDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrescriptionDetailsTableAdapter As gp.gpDataSetTableAdapters.PrescriptionDetailsTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ADDPBOX As System.Windows.Forms.PictureBox
    Friend WithEvents FamilyMastTableAdapter1 As gp.gpDataSetTableAdapters.FamilyMastTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtspecial As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox

End Class
End Namespace
