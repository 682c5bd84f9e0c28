Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MediceineSummery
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
        Me.grdday = New System.Windows.Forms.GroupBox
        Me.dtpd2 = New System.Windows.Forms.DateTimePicker
        Me.dtpd1 = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnclose = New EnhancedGlassButton.GlassButton
        Me.btnshow = New EnhancedGlassButton.GlassButton
        Me.cmbsubtype = New System.Windows.Forms.ComboBox
        Me.grppatient = New System.Windows.Forms.GroupBox
        Me.cmbpatient = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.dtpp2 = New System.Windows.Forms.DateTimePicker
        Me.dtpp1 = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbtype = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.grdday.SuspendLayout()
        Me.grppatient.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdday
        '
        Me.grdday.BackColor = System.Drawing.Color.Transparent
        Me.grdday.Controls.Add(Me.dtpd2)
        Me.grdday.Controls.Add(Me.dtpd1)
        Me.grdday.Controls.Add(Me.Label10)
        Me.grdday.Controls.Add(Me.Label11)
        Me.grdday.Location = New System.Drawing.Point(20, 229)
        Me.grdday.Name = "grdday"
        Me.grdday.Size = New System.Drawing.Size(578, 80)
        Me.grdday.TabIndex = 99
        Me.grdday.TabStop = False
        Me.grdday.Text = "Daywise"
        Me.grdday.Visible = False
        '
        'dtpd2
        '
        Me.dtpd2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpd2.Location = New System.Drawing.Point(225, 29)
        Me.dtpd2.Name = "dtpd2"
        Me.dtpd2.Size = New System.Drawing.Size(92, 20)
        Me.dtpd2.TabIndex = 11
        '
        'dtpd1
        '
        Me.dtpd1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpd1.Location = New System.Drawing.Point(83, 29)
        Me.dtpd1.Name = "dtpd1"
        Me.dtpd1.Size = New System.Drawing.Size(92, 20)
        Me.dtpd1.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(190, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "To"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(17, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "From Date"
        '
        'btnclose
        '
        Me.btnclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.ForeColor = System.Drawing.Color.Black
        Me.btnclose.GlowColor = System.Drawing.Color.Red
        Me.btnclose.Location = New System.Drawing.Point(320, 315)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnclose.Size = New System.Drawing.Size(79, 29)
        Me.btnclose.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnclose.TabIndex = 101
        Me.btnclose.Text = "Close"
        '
        'btnshow
        '
        Me.btnshow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnshow.ForeColor = System.Drawing.Color.Black
        Me.btnshow.GlowColor = System.Drawing.Color.Red
        Me.btnshow.Location = New System.Drawing.Point(210, 315)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnshow.Size = New System.Drawing.Size(79, 29)
        Me.btnshow.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnshow.TabIndex = 100
        Me.btnshow.Text = "Show"
        '
        'cmbsubtype
        '
        Me.cmbsubtype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbsubtype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbsubtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsubtype.FormattingEnabled = True
        Me.cmbsubtype.Items.AddRange(New Object() {"Medicinewise", "Daywise"})
        Me.cmbsubtype.Location = New System.Drawing.Point(402, 32)
        Me.cmbsubtype.Name = "cmbsubtype"
        Me.cmbsubtype.Size = New System.Drawing.Size(133, 21)
        Me.cmbsubtype.TabIndex = 3
        '
        'grppatient
        '
        Me.grppatient.BackColor = System.Drawing.Color.Transparent
        Me.grppatient.Controls.Add(Me.cmbpatient)
        Me.grppatient.Controls.Add(Me.Label8)
        Me.grppatient.Controls.Add(Me.dtpp2)
        Me.grppatient.Controls.Add(Me.dtpp1)
        Me.grppatient.Controls.Add(Me.Label6)
        Me.grppatient.Controls.Add(Me.Label7)
        Me.grppatient.Location = New System.Drawing.Point(22, 117)
        Me.grppatient.Name = "grppatient"
        Me.grppatient.Size = New System.Drawing.Size(578, 106)
        Me.grppatient.TabIndex = 98
        Me.grppatient.TabStop = False
        Me.grppatient.Text = "Medicine wise"
        Me.grppatient.Visible = False
        '
        'cmbpatient
        '
        Me.cmbpatient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpatient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpatient.FormattingEnabled = True
        Me.cmbpatient.Location = New System.Drawing.Point(83, 67)
        Me.cmbpatient.Name = "cmbpatient"
        Me.cmbpatient.Size = New System.Drawing.Size(127, 21)
        Me.cmbpatient.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(17, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Medicine"
        '
        'dtpp2
        '
        Me.dtpp2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpp2.Location = New System.Drawing.Point(225, 29)
        Me.dtpp2.Name = "dtpp2"
        Me.dtpp2.Size = New System.Drawing.Size(92, 20)
        Me.dtpp2.TabIndex = 11
        '
        'dtpp1
        '
        Me.dtpp1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpp1.Location = New System.Drawing.Point(83, 29)
        Me.dtpp1.Name = "dtpp1"
        Me.dtpp1.Size = New System.Drawing.Size(92, 20)
        Me.dtpp1.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(190, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "To"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(17, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "From Date"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.cmbsubtype)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbtype)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(580, 74)
        Me.GroupBox1.TabIndex = 96
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(341, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Subtype"
        '
        'cmbtype
        '
        Me.cmbtype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtype.FormattingEnabled = True
        Me.cmbtype.Items.AddRange(New Object() {"Summary", "Viewdetails"})
        Me.cmbtype.Location = New System.Drawing.Point(56, 32)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(121, 21)
        Me.cmbtype.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(19, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Type"
        '
        'MediceineSummery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 420)
        Me.Controls.Add(Me.grdday)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.grppatient)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "MediceineSummery"
        Me.Text = "MediceineSummery"
        Me.grdday.ResumeLayout(False)
        Me.grdday.PerformLayout()
        Me.grppatient.ResumeLayout(False)
        Me.grppatient.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdday As System.Windows.Forms.GroupBox
    Friend WithEvents dtpd2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpd1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnclose As EnhancedGlassButton.GlassButton
    Friend WithEvents btnshow As EnhancedGlassButton.GlassButton
    Friend WithEvents cmbsubtype As System.Windows.Forms.ComboBox
    Friend WithEvents grppatient As System.Windows.Forms.GroupBox
    Friend WithEvents cmbpatient As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpp2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpp1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbtype As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
End Namespace
