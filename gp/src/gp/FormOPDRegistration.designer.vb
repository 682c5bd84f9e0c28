Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOPDRegistration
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
        Me.ButtonExport = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ButtonRefresh = New System.Windows.Forms.Button
        Me.dtpvisitdt = New System.Windows.Forms.DateTimePicker
        Me.Label25 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgvopdsummary = New System.Windows.Forms.DataGridView
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.srno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.visitdt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ptname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.page = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pmonth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pdays = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pgender = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pcity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pcontact = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonExport
        '
        Me.ButtonExport.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonExport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport.Location = New System.Drawing.Point(623, 5)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(58, 21)
        Me.ButtonExport.TabIndex = 717
        Me.ButtonExport.Text = "Export"
        Me.ButtonExport.UseVisualStyleBackColor = False
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(559, 5)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(58, 21)
        Me.ButtonClose.TabIndex = 716
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRefresh.Location = New System.Drawing.Point(495, 5)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(58, 21)
        Me.ButtonRefresh.TabIndex = 715
        Me.ButtonRefresh.Text = "Refresh"
        Me.ButtonRefresh.UseVisualStyleBackColor = False
        '
        'dtpvisitdt
        '
        Me.dtpvisitdt.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.dtpvisitdt.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtpvisitdt.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dtpvisitdt.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.dtpvisitdt.CustomFormat = ""
        Me.dtpvisitdt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpvisitdt.Location = New System.Drawing.Point(81, 6)
        Me.dtpvisitdt.Name = "dtpvisitdt"
        Me.dtpvisitdt.Size = New System.Drawing.Size(81, 20)
        Me.dtpvisitdt.TabIndex = 713
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(12, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 15)
        Me.Label25.TabIndex = 714
        Me.Label25.Text = "Visit Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DateTimePicker1.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DateTimePicker1.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.DateTimePicker1.CustomFormat = ""
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(194, 6)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(81, 20)
        Me.DateTimePicker1.TabIndex = 718
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(168, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 15)
        Me.Label1.TabIndex = 719
        Me.Label1.Text = "To"
        '
        'dgvopdsummary
        '
        Me.dgvopdsummary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvopdsummary.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvopdsummary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvopdsummary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.srno, Me.visitdt, Me.ptname, Me.bth, Me.page, Me.pmonth, Me.pdays, Me.pgender, Me.pcity, Me.pcontact, Me.dr})
        Me.dgvopdsummary.Location = New System.Drawing.Point(12, 30)
        Me.dgvopdsummary.Name = "dgvopdsummary"
        Me.dgvopdsummary.Size = New System.Drawing.Size(927, 465)
        Me.dgvopdsummary.TabIndex = 720
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.BackColor = System.Drawing.Color.Transparent
        Me.LabelTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal.Location = New System.Drawing.Point(697, 8)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(0, 15)
        Me.LabelTotal.TabIndex = 721
        '
        'srno
        '
        Me.srno.HeaderText = "SrNo"
        Me.srno.Name = "srno"
        '
        'visitdt
        '
        Me.visitdt.HeaderText = "VisitDate"
        Me.visitdt.Name = "visitdt"
        '
        'ptname
        '
        Me.ptname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ptname.HeaderText = "PatientName"
        Me.ptname.Name = "ptname"
        Me.ptname.Width = 93
        '
        'bth
        '
        Me.bth.HeaderText = "BirthDate"
        Me.bth.Name = "bth"
        '
        'page
        '
        Me.page.HeaderText = "Age"
        Me.page.Name = "page"
        '
        'pmonth
        '
        Me.pmonth.HeaderText = "Month"
        Me.pmonth.Name = "pmonth"
        '
        'pdays
        '
        Me.pdays.HeaderText = "Days"
        Me.pdays.Name = "pdays"
        '
        'pgender
        '
        Me.pgender.HeaderText = "Gender"
        Me.pgender.Name = "pgender"
        '
        'pcity
        '
        Me.pcity.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.pcity.HeaderText = "CityTownVillage"
        Me.pcity.Name = "pcity"
        Me.pcity.Width = 107
        '
        'pcontact
        '
        Me.pcontact.HeaderText = "ContactNo"
        Me.pcontact.Name = "pcontact"
        '
        'dr
        '
        Me.dr.HeaderText = "Doctor"
        Me.dr.Name = "dr"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(341, 5)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(148, 21)
        Me.cmbdoctor.TabIndex = 722
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(284, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 15)
        Me.Label4.TabIndex = 723
        Me.Label4.Text = "Doctor"
        '
        'FormOPDRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(943, 495)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.dgvopdsummary)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonExport)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonRefresh)
        Me.Controls.Add(Me.dtpvisitdt)
        Me.Controls.Add(Me.Label25)
        Me.KeyPreview = True
        Me.Name = "FormOPDRegistration"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPD Visit Patient"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpvisitdt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvopdsummary As System.Windows.Forms.DataGridView
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents srno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visitdt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ptname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents page As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pmonth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pdays As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pgender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pcity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pcontact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
End Namespace
