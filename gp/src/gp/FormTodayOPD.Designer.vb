Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTodayOPD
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
        Me.dtpvisitdt = New System.Windows.Forms.DateTimePicker
        Me.Label25 = New System.Windows.Forms.Label
        Me.ButtonRefresh = New System.Windows.Forms.Button
        Me.dgvopdsummary = New System.Windows.Forms.DataGridView
        Me.srno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.visitno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.patientid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ptname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.paidamount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.ButtonExport = New System.Windows.Forms.Button
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpvisitdt
        '
        Me.dtpvisitdt.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.dtpvisitdt.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtpvisitdt.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dtpvisitdt.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.dtpvisitdt.CustomFormat = ""
        Me.dtpvisitdt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpvisitdt.Location = New System.Drawing.Point(78, 3)
        Me.dtpvisitdt.Name = "dtpvisitdt"
        Me.dtpvisitdt.Size = New System.Drawing.Size(81, 20)
        Me.dtpvisitdt.TabIndex = 89
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(9, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 15)
        Me.Label25.TabIndex = 90
        Me.Label25.Text = "Visit Date"
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRefresh.Location = New System.Drawing.Point(165, 2)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(58, 21)
        Me.ButtonRefresh.TabIndex = 708
        Me.ButtonRefresh.Text = "Refresh"
        Me.ButtonRefresh.UseVisualStyleBackColor = False
        '
        'dgvopdsummary
        '
        Me.dgvopdsummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvopdsummary.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.dgvopdsummary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvopdsummary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.srno, Me.visitno, Me.patientid, Me.ptname, Me.status, Me.amount, Me.paidamount})
        Me.dgvopdsummary.Location = New System.Drawing.Point(0, 29)
        Me.dgvopdsummary.Name = "dgvopdsummary"
        Me.dgvopdsummary.Size = New System.Drawing.Size(931, 581)
        Me.dgvopdsummary.TabIndex = 709
        '
        'srno
        '
        Me.srno.HeaderText = "SrNo"
        Me.srno.Name = "srno"
        '
        'visitno
        '
        Me.visitno.HeaderText = "Visit No"
        Me.visitno.Name = "visitno"
        '
        'patientid
        '
        Me.patientid.HeaderText = "PatientID"
        Me.patientid.Name = "patientid"
        '
        'ptname
        '
        Me.ptname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ptname.HeaderText = "PatientName"
        Me.ptname.Name = "ptname"
        Me.ptname.Width = 93
        '
        'status
        '
        Me.status.HeaderText = "Status"
        Me.status.Name = "status"
        '
        'amount
        '
        Me.amount.HeaderText = "ReceiptAmount"
        Me.amount.Name = "amount"
        '
        'paidamount
        '
        Me.paidamount.HeaderText = "PaidAmount"
        Me.paidamount.Name = "paidamount"
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(229, 2)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(58, 21)
        Me.ButtonClose.TabIndex = 710
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.BackColor = System.Drawing.Color.Transparent
        Me.LabelTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal.Location = New System.Drawing.Point(365, 5)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(0, 15)
        Me.LabelTotal.TabIndex = 711
        '
        'ButtonExport
        '
        Me.ButtonExport.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonExport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport.Location = New System.Drawing.Point(293, 2)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(58, 21)
        Me.ButtonExport.TabIndex = 712
        Me.ButtonExport.Text = "Export"
        Me.ButtonExport.UseVisualStyleBackColor = False
        '
        'FormTodayOPD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(932, 609)
        Me.Controls.Add(Me.ButtonExport)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.dgvopdsummary)
        Me.Controls.Add(Me.ButtonRefresh)
        Me.Controls.Add(Me.dtpvisitdt)
        Me.Controls.Add(Me.Label25)
        Me.KeyPreview = True
        Me.Name = "FormTodayOPD"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TodayOPD"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvopdsummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpvisitdt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
    Friend WithEvents dgvopdsummary As System.Windows.Forms.DataGridView
    Friend WithEvents pname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents srno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visitno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ptname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paidamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
End Class
End Namespace
