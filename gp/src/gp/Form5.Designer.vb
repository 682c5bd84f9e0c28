Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.grdday = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dtpd2 = New System.Windows.Forms.DateTimePicker()
        Me.dtpd1 = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.grpmedicine = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmbpatient = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpp2 = New System.Windows.Forms.DateTimePicker()
        Me.dtpp1 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rbtnmname = New System.Windows.Forms.RadioButton()
        Me.rbtndate = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.grdday.SuspendLayout()
        Me.grpmedicine.SuspendLayout()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.ShowGroupTreeButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(987, 366)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'grdday
        '
        Me.grdday.BackColor = System.Drawing.Color.Transparent
        Me.grdday.Controls.Add(Me.Button1)
        Me.grdday.Controls.Add(Me.dtpd2)
        Me.grdday.Controls.Add(Me.dtpd1)
        Me.grdday.Controls.Add(Me.Label10)
        Me.grdday.Controls.Add(Me.Label11)
        Me.grdday.Location = New System.Drawing.Point(565, 45)
        Me.grdday.Name = "grdday"
        Me.grdday.Size = New System.Drawing.Size(409, 46)
        Me.grdday.TabIndex = 100
        Me.grdday.TabStop = False
        Me.grdday.Text = "Daywise"
        Me.grdday.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(323, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 101
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dtpd2
        '
        Me.dtpd2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpd2.Location = New System.Drawing.Point(216, 16)
        Me.dtpd2.Name = "dtpd2"
        Me.dtpd2.Size = New System.Drawing.Size(92, 20)
        Me.dtpd2.TabIndex = 11
        '
        'dtpd1
        '
        Me.dtpd1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpd1.Location = New System.Drawing.Point(83, 16)
        Me.dtpd1.Name = "dtpd1"
        Me.dtpd1.Size = New System.Drawing.Size(92, 20)
        Me.dtpd1.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(181, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "To"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(21, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "From Date"
        '
        'grpmedicine
        '
        Me.grpmedicine.BackColor = System.Drawing.Color.Transparent
        Me.grpmedicine.Controls.Add(Me.Button2)
        Me.grpmedicine.Controls.Add(Me.cmbpatient)
        Me.grpmedicine.Controls.Add(Me.Label8)
        Me.grpmedicine.Controls.Add(Me.dtpp2)
        Me.grpmedicine.Controls.Add(Me.dtpp1)
        Me.grpmedicine.Controls.Add(Me.Label6)
        Me.grpmedicine.Controls.Add(Me.Label7)
        Me.grpmedicine.Location = New System.Drawing.Point(233, 33)
        Me.grpmedicine.Name = "grpmedicine"
        Me.grpmedicine.Size = New System.Drawing.Size(326, 68)
        Me.grpmedicine.TabIndex = 101
        Me.grpmedicine.TabStop = False
        Me.grpmedicine.Text = "Medicine wise"
        Me.grpmedicine.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(226, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 102
        Me.Button2.Text = "Show"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmbpatient
        '
        Me.cmbpatient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpatient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpatient.FormattingEnabled = True
        Me.cmbpatient.Location = New System.Drawing.Point(83, 38)
        Me.cmbpatient.Name = "cmbpatient"
        Me.cmbpatient.Size = New System.Drawing.Size(127, 21)
        Me.cmbpatient.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(23, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Medicine"
        '
        'dtpp2
        '
        Me.dtpp2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpp2.Location = New System.Drawing.Point(226, 12)
        Me.dtpp2.Name = "dtpp2"
        Me.dtpp2.Size = New System.Drawing.Size(92, 20)
        Me.dtpp2.TabIndex = 11
        '
        'dtpp1
        '
        Me.dtpp1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpp1.Location = New System.Drawing.Point(83, 12)
        Me.dtpp1.Name = "dtpp1"
        Me.dtpp1.Size = New System.Drawing.Size(92, 20)
        Me.dtpp1.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(190, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "To"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(17, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "From Date"
        '
        'rbtnmname
        '
        Me.rbtnmname.AutoSize = True
        Me.rbtnmname.Location = New System.Drawing.Point(351, 10)
        Me.rbtnmname.Name = "rbtnmname"
        Me.rbtnmname.Size = New System.Drawing.Size(95, 17)
        Me.rbtnmname.TabIndex = 102
        Me.rbtnmname.TabStop = True
        Me.rbtnmname.Text = "Medicine Wise"
        Me.rbtnmname.UseVisualStyleBackColor = True
        '
        'rbtndate
        '
        Me.rbtndate.AutoSize = True
        Me.rbtndate.Location = New System.Drawing.Point(472, 10)
        Me.rbtndate.Name = "rbtndate"
        Me.rbtndate.Size = New System.Drawing.Size(72, 17)
        Me.rbtndate.TabIndex = 103
        Me.rbtndate.TabStop = True
        Me.rbtndate.Text = "DateWise"
        Me.rbtndate.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(565, 10)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton1.TabIndex = 104
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "View All"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(987, 366)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.rbtndate)
        Me.Controls.Add(Me.rbtnmname)
        Me.Controls.Add(Me.grpmedicine)
        Me.Controls.Add(Me.grdday)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grdday.ResumeLayout(False)
        Me.grdday.PerformLayout()
        Me.grpmedicine.ResumeLayout(False)
        Me.grpmedicine.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents grdday As System.Windows.Forms.GroupBox
    Friend WithEvents dtpd2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpd1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents grpmedicine As System.Windows.Forms.GroupBox
    Friend WithEvents cmbpatient As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpp2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpp1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents rbtnmname As System.Windows.Forms.RadioButton
    Friend WithEvents rbtndate As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
End Class
End Namespace
