Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPatientAccountSummary
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbldate1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbldate2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelFamily = New System.Windows.Forms.Label
        Me.LabelFamilyID = New System.Windows.Forms.Label
        Me.dgvopdsummary = New System.Windows.Forms.DataGridView
        Me.srno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.patientid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.patientname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.totalamount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.paid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.unpaid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbltotal = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "From"
        '
        'lbldate1
        '
        Me.lbldate1.AutoSize = True
        Me.lbldate1.Location = New System.Drawing.Point(50, 15)
        Me.lbldate1.Name = "lbldate1"
        Me.lbldate1.TabIndex = 1
        Me.lbldate1.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(150, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "To"
        '
        'lbldate2
        '
        Me.lbldate2.AutoSize = True
        Me.lbldate2.Location = New System.Drawing.Point(175, 15)
        Me.lbldate2.Name = "lbldate2"
        Me.lbldate2.TabIndex = 3
        Me.lbldate2.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(290, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Patient"
        '
        'LabelFamily
        '
        Me.LabelFamily.AutoSize = True
        Me.LabelFamily.Location = New System.Drawing.Point(340, 15)
        Me.LabelFamily.Name = "LabelFamily"
        Me.LabelFamily.TabIndex = 5
        Me.LabelFamily.Text = ""
        '
        'LabelFamilyID
        '
        Me.LabelFamilyID.AutoSize = True
        Me.LabelFamilyID.Location = New System.Drawing.Point(600, 15)
        Me.LabelFamilyID.Name = "LabelFamilyID"
        Me.LabelFamilyID.TabIndex = 6
        Me.LabelFamilyID.Text = ""
        Me.LabelFamilyID.Visible = False
        '
        'dgvopdsummary
        '
        Me.dgvopdsummary.AllowUserToAddRows = False
        Me.dgvopdsummary.AllowUserToDeleteRows = False
        Me.dgvopdsummary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvopdsummary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.srno, Me.patientid, Me.patientname, Me.totalamount, Me.paid, Me.unpaid})
        Me.dgvopdsummary.Location = New System.Drawing.Point(12, 45)
        Me.dgvopdsummary.Name = "dgvopdsummary"
        Me.dgvopdsummary.ReadOnly = True
        Me.dgvopdsummary.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvopdsummary.MultiSelect = False
        Me.dgvopdsummary.Size = New System.Drawing.Size(870, 450)
        Me.dgvopdsummary.TabIndex = 7
        Me.dgvopdsummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'srno
        '
        Me.srno.HeaderText = "Sr No"
        Me.srno.Name = "srno"
        Me.srno.Width = 60
        '
        'patientid
        '
        Me.patientid.HeaderText = "Patient ID"
        Me.patientid.Name = "patientid"
        '
        'patientname
        '
        Me.patientname.HeaderText = "Patient name"
        Me.patientname.Name = "patientname"
        Me.patientname.Width = 250
        '
        'totalamount
        '
        Me.totalamount.HeaderText = "Total amount"
        Me.totalamount.Name = "totalamount"
        '
        'paid
        '
        Me.paid.HeaderText = "Paid"
        Me.paid.Name = "paid"
        '
        'unpaid
        '
        Me.unpaid.HeaderText = "Unpaid"
        Me.unpaid.Name = "unpaid"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 517)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Total"
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'lbltotal
        '
        Me.lbltotal.AutoSize = True
        Me.lbltotal.Location = New System.Drawing.Point(60, 517)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.TabIndex = 9
        Me.lbltotal.Text = ""
        Me.lbltotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(800, 510)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(80, 28)
        Me.ButtonClose.TabIndex = 10
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'FormPatientAccountSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dgvopdsummary)
        Me.Controls.Add(Me.LabelFamilyID)
        Me.Controls.Add(Me.LabelFamily)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbldate2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbldate1)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "FormPatientAccountSummary"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patientwise Account Summary"
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbldate1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbldate2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelFamily As System.Windows.Forms.Label
    Friend WithEvents LabelFamilyID As System.Windows.Forms.Label
    Friend WithEvents dgvopdsummary As System.Windows.Forms.DataGridView
    Friend WithEvents srno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unpaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
End Namespace
