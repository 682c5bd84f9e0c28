Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewFollowCollection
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
        Me.LabelRecords3 = New System.Windows.Forms.Label()
        Me.LabelRecords2 = New System.Windows.Forms.Label()
        Me.LabelRecords = New System.Windows.Forms.Label()
        Me.ButtonExport = New System.Windows.Forms.Button()
        Me.LabelTotal3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelTotal2 = New System.Windows.Forms.Label()
        Me.dtpf2 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.labeltotal1 = New System.Windows.Forms.Label()
        Me.dtpf1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgvoutpayment = New System.Windows.Forms.DataGridView()
        Me.dgvreceipt = New System.Windows.Forms.DataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnshow = New System.Windows.Forms.Button()
        Me.grpfamily = New System.Windows.Forms.GroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ButtonClose = New System.Windows.Forms.Button()
        CType(Me.dgvoutpayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpfamily.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelRecords3
        '
        Me.LabelRecords3.AutoSize = True
        Me.LabelRecords3.Location = New System.Drawing.Point(842, 448)
        Me.LabelRecords3.Name = "LabelRecords3"
        Me.LabelRecords3.Size = New System.Drawing.Size(0, 13)
        Me.LabelRecords3.TabIndex = 36
        '
        'LabelRecords2
        '
        Me.LabelRecords2.AutoSize = True
        Me.LabelRecords2.Location = New System.Drawing.Point(351, 11)
        Me.LabelRecords2.Name = "LabelRecords2"
        Me.LabelRecords2.Size = New System.Drawing.Size(0, 13)
        Me.LabelRecords2.TabIndex = 35
        '
        'LabelRecords
        '
        Me.LabelRecords.AutoSize = True
        Me.LabelRecords.Location = New System.Drawing.Point(335, 14)
        Me.LabelRecords.Name = "LabelRecords"
        Me.LabelRecords.Size = New System.Drawing.Size(0, 13)
        Me.LabelRecords.TabIndex = 34
        '
        'ButtonExport
        '
        Me.ButtonExport.Location = New System.Drawing.Point(405, 31)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(56, 23)
        Me.ButtonExport.TabIndex = 30
        Me.ButtonExport.Text = "Export"
        Me.ButtonExport.UseVisualStyleBackColor = True
        '
        'LabelTotal3
        '
        Me.LabelTotal3.AutoSize = True
        Me.LabelTotal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal3.Location = New System.Drawing.Point(616, 36)
        Me.LabelTotal3.Name = "LabelTotal3"
        Me.LabelTotal3.Size = New System.Drawing.Size(0, 13)
        Me.LabelTotal3.TabIndex = 29
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(525, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Total Collection"
        '
        'LabelTotal2
        '
        Me.LabelTotal2.AutoSize = True
        Me.LabelTotal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal2.Location = New System.Drawing.Point(164, 11)
        Me.LabelTotal2.Name = "LabelTotal2"
        Me.LabelTotal2.Size = New System.Drawing.Size(0, 13)
        Me.LabelTotal2.TabIndex = 27
        '
        'dtpf2
        '
        Me.dtpf2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpf2.Location = New System.Drawing.Point(220, 24)
        Me.dtpf2.Name = "dtpf2"
        Me.dtpf2.Size = New System.Drawing.Size(92, 20)
        Me.dtpf2.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Followup OPD Receipt Total"
        '
        'labeltotal1
        '
        Me.labeltotal1.AutoSize = True
        Me.labeltotal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labeltotal1.Location = New System.Drawing.Point(159, 11)
        Me.labeltotal1.Name = "labeltotal1"
        Me.labeltotal1.Size = New System.Drawing.Size(0, 13)
        Me.labeltotal1.TabIndex = 25
        '
        'dtpf1
        '
        Me.dtpf1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpf1.Location = New System.Drawing.Point(71, 24)
        Me.dtpf1.Name = "dtpf1"
        Me.dtpf1.Size = New System.Drawing.Size(92, 20)
        Me.dtpf1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "New Reg. OPD Receipt Total"
        '
        'dgvoutpayment
        '
        Me.dgvoutpayment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvoutpayment.BackgroundColor = System.Drawing.Color.White
        Me.dgvoutpayment.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvoutpayment.Location = New System.Drawing.Point(6, 36)
        Me.dgvoutpayment.Name = "dgvoutpayment"
        Me.dgvoutpayment.Size = New System.Drawing.Size(481, 621)
        Me.dgvoutpayment.TabIndex = 23
        '
        'dgvreceipt
        '
        Me.dgvreceipt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvreceipt.BackgroundColor = System.Drawing.Color.White
        Me.dgvreceipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvreceipt.Location = New System.Drawing.Point(3, 36)
        Me.dgvreceipt.Name = "dgvreceipt"
        Me.dgvreceipt.Size = New System.Drawing.Size(479, 621)
        Me.dgvreceipt.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(195, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "To"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(10, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "From Date"
        '
        'btnshow
        '
        Me.btnshow.Location = New System.Drawing.Point(346, 31)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.Size = New System.Drawing.Size(59, 23)
        Me.btnshow.TabIndex = 21
        Me.btnshow.Text = "Show"
        Me.btnshow.UseVisualStyleBackColor = True
        '
        'grpfamily
        '
        Me.grpfamily.BackColor = System.Drawing.Color.Transparent
        Me.grpfamily.Controls.Add(Me.dtpf2)
        Me.grpfamily.Controls.Add(Me.dtpf1)
        Me.grpfamily.Controls.Add(Me.Label4)
        Me.grpfamily.Controls.Add(Me.Label3)
        Me.grpfamily.Location = New System.Drawing.Point(10, 8)
        Me.grpfamily.Name = "grpfamily"
        Me.grpfamily.Size = New System.Drawing.Size(328, 62)
        Me.grpfamily.TabIndex = 20
        Me.grpfamily.TabStop = False
        Me.grpfamily.Text = "Range"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 76)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvreceipt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.labeltotal1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelRecords)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgvoutpayment)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelRecords2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelTotal2)
        Me.SplitContainer1.Size = New System.Drawing.Size(985, 660)
        Me.SplitContainer1.SplitterDistance = 488
        Me.SplitContainer1.TabIndex = 37
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(461, 31)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(58, 23)
        Me.ButtonClose.TabIndex = 38
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'NewFollowCollection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(984, 738)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.LabelRecords3)
        Me.Controls.Add(Me.ButtonExport)
        Me.Controls.Add(Me.LabelTotal3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.grpfamily)
        Me.KeyPreview = True
        Me.Name = "NewFollowCollection"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewRegistration Followup Collection"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvoutpayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvreceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpfamily.ResumeLayout(False)
        Me.grpfamily.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelRecords3 As System.Windows.Forms.Label
    Friend WithEvents LabelRecords2 As System.Windows.Forms.Label
    Friend WithEvents LabelRecords As System.Windows.Forms.Label
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents LabelTotal3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal2 As System.Windows.Forms.Label
    Friend WithEvents dtpf2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents labeltotal1 As System.Windows.Forms.Label
    Friend WithEvents dtpf1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvoutpayment As System.Windows.Forms.DataGridView
    Friend WithEvents dgvreceipt As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnshow As System.Windows.Forms.Button
    Friend WithEvents grpfamily As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
End Namespace
