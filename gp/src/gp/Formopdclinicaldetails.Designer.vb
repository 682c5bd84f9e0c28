Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOPDCLINICALDETAILS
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
        Me.date2 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ButtonRefresh = New System.Windows.Forms.Button
        Me.date1 = New System.Windows.Forms.DateTimePicker
        Me.Label25 = New System.Windows.Forms.Label
        Me.ButtonExport = New System.Windows.Forms.Button
        Me.dgvopdsummary = New System.Windows.Forms.DataGridView
        Me.slno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.visitdt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.page = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.psex = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.parea = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pdiagnosis = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.prbs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ppressure = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'date2
        '
        Me.date2.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.date2.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.date2.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.date2.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.date2.CustomFormat = ""
        Me.date2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.date2.Location = New System.Drawing.Point(189, 6)
        Me.date2.Name = "date2"
        Me.date2.Size = New System.Drawing.Size(81, 20)
        Me.date2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(163, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 15)
        Me.Label1.TabIndex = 732
        Me.Label1.Text = "To"
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(340, 5)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(58, 21)
        Me.ButtonClose.TabIndex = 4
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRefresh.Location = New System.Drawing.Point(276, 5)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(58, 21)
        Me.ButtonRefresh.TabIndex = 3
        Me.ButtonRefresh.Text = "Show"
        Me.ButtonRefresh.UseVisualStyleBackColor = False
        '
        'date1
        '
        Me.date1.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.date1.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.date1.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.date1.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.date1.CustomFormat = ""
        Me.date1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.date1.Location = New System.Drawing.Point(76, 6)
        Me.date1.Name = "date1"
        Me.date1.Size = New System.Drawing.Size(81, 20)
        Me.date1.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(7, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 15)
        Me.Label25.TabIndex = 728
        Me.Label25.Text = "Visit Date"
        '
        'ButtonExport
        '
        Me.ButtonExport.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonExport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport.Location = New System.Drawing.Point(404, 5)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(58, 21)
        Me.ButtonExport.TabIndex = 5
        Me.ButtonExport.Text = "Export"
        Me.ButtonExport.UseVisualStyleBackColor = False
        '
        'dgvopdsummary
        '
        Me.dgvopdsummary.AllowUserToAddRows = False
        Me.dgvopdsummary.AllowUserToDeleteRows = False
        Me.dgvopdsummary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvopdsummary.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvopdsummary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvopdsummary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.slno, Me.visitdt, Me.pname, Me.page, Me.psex, Me.parea, Me.pdiagnosis, Me.prbs, Me.ppressure})
        Me.dgvopdsummary.Location = New System.Drawing.Point(10, 29)
        Me.dgvopdsummary.Name = "dgvopdsummary"
        Me.dgvopdsummary.Size = New System.Drawing.Size(804, 474)
        Me.dgvopdsummary.TabIndex = 6
        '
        'slno
        '
        Me.slno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.slno.HeaderText = "SerialNo"
        Me.slno.Name = "slno"
        Me.slno.Width = 72
        '
        'visitdt
        '
        Me.visitdt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.visitdt.HeaderText = "Date"
        Me.visitdt.Name = "visitdt"
        Me.visitdt.Width = 55
        '
        'pname
        '
        Me.pname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.pname.HeaderText = "Name"
        Me.pname.Name = "pname"
        Me.pname.Width = 60
        '
        'page
        '
        Me.page.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.page.HeaderText = "Age"
        Me.page.Name = "page"
        Me.page.Width = 51
        '
        'psex
        '
        Me.psex.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.psex.HeaderText = "Sex"
        Me.psex.Name = "psex"
        Me.psex.Width = 50
        '
        'parea
        '
        Me.parea.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.parea.HeaderText = "Area"
        Me.parea.Name = "parea"
        Me.parea.Width = 54
        '
        'pdiagnosis
        '
        Me.pdiagnosis.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.pdiagnosis.HeaderText = "Pro.Diagnosis"
        Me.pdiagnosis.Name = "pdiagnosis"
        Me.pdiagnosis.Width = 97
        '
        'prbs
        '
        Me.prbs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.prbs.HeaderText = "RBS"
        Me.prbs.Name = "prbs"
        Me.prbs.Width = 54
        '
        'ppressure
        '
        Me.ppressure.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ppressure.HeaderText = "Pressure"
        Me.ppressure.Name = "ppressure"
        Me.ppressure.Width = 73
        '
        'FormOPDCLINICALDETAILS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(816, 515)
        Me.Controls.Add(Me.dgvopdsummary)
        Me.Controls.Add(Me.ButtonExport)
        Me.Controls.Add(Me.date2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonRefresh)
        Me.Controls.Add(Me.date1)
        Me.Controls.Add(Me.Label25)
        Me.KeyPreview = True
        Me.Name = "FormOPDCLINICALDETAILS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPD DATA"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents date2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
    Friend WithEvents date1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents dgvopdsummary As System.Windows.Forms.DataGridView
    Friend WithEvents slno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visitdt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents page As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents psex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parea As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pdiagnosis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prbs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ppressure As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
