Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sale_medicine_summary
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
        Me.cmbmedicine = New System.Windows.Forms.ComboBox
        Me.grdday = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.dtpd2 = New System.Windows.Forms.DateTimePicker
        Me.dtpd1 = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnexport = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.dgvmedicine = New System.Windows.Forms.DataGridView
        Me.medicine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.total = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.saleamount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.grdday.SuspendLayout()
        CType(Me.dgvmedicine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Medicine"
        '
        'cmbmedicine
        '
        Me.cmbmedicine.FormattingEnabled = True
        Me.cmbmedicine.Location = New System.Drawing.Point(13, 24)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(168, 21)
        Me.cmbmedicine.TabIndex = 1
        '
        'grdday
        '
        Me.grdday.BackColor = System.Drawing.Color.Transparent
        Me.grdday.Controls.Add(Me.ButtonClose)
        Me.grdday.Controls.Add(Me.Button1)
        Me.grdday.Controls.Add(Me.dtpd2)
        Me.grdday.Controls.Add(Me.dtpd1)
        Me.grdday.Controls.Add(Me.Label10)
        Me.grdday.Controls.Add(Me.btnexport)
        Me.grdday.Controls.Add(Me.Label11)
        Me.grdday.Location = New System.Drawing.Point(349, 9)
        Me.grdday.Name = "grdday"
        Me.grdday.Size = New System.Drawing.Size(554, 46)
        Me.grdday.TabIndex = 101
        Me.grdday.TabStop = False
        Me.grdday.Text = "Date"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(317, 13)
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
        'btnexport
        '
        Me.btnexport.Location = New System.Drawing.Point(393, 13)
        Me.btnexport.Name = "btnexport"
        Me.btnexport.Size = New System.Drawing.Size(75, 23)
        Me.btnexport.TabIndex = 102
        Me.btnexport.Text = "Export"
        Me.btnexport.UseVisualStyleBackColor = True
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
        'dgvmedicine
        '
        Me.dgvmedicine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvmedicine.BackgroundColor = System.Drawing.Color.White
        Me.dgvmedicine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvmedicine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.medicine, Me.type, Me.dt, Me.total, Me.saleamount})
        Me.dgvmedicine.Location = New System.Drawing.Point(12, 75)
        Me.dgvmedicine.Name = "dgvmedicine"
        Me.dgvmedicine.Size = New System.Drawing.Size(891, 556)
        Me.dgvmedicine.TabIndex = 103
        '
        'medicine
        '
        Me.medicine.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.medicine.HeaderText = "Medicine Name"
        Me.medicine.Name = "medicine"
        Me.medicine.Width = 97
        '
        'type
        '
        Me.type.HeaderText = "Type"
        Me.type.Name = "type"
        '
        'dt
        '
        Me.dt.HeaderText = "Date"
        Me.dt.Name = "dt"
        '
        'total
        '
        Me.total.HeaderText = "Quantity"
        Me.total.Name = "total"
        '
        'saleamount
        '
        Me.saleamount.HeaderText = "Sale Amount"
        Me.saleamount.Name = "saleamount"
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal.Location = New System.Drawing.Point(12, 59)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(36, 13)
        Me.LabelTotal.TabIndex = 104
        Me.LabelTotal.Text = "Total"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"VIEW1", "VIEW2"})
        Me.ComboBox1.Location = New System.Drawing.Point(187, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox1.TabIndex = 106
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(184, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "View Type"
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(469, 13)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 103
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'sale_medicine_summary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(918, 631)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.dgvmedicine)
        Me.Controls.Add(Me.grdday)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "sale_medicine_summary"
        Me.ShowIcon = False
        Me.Text = "Medicine Sales Summary"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.grdday.ResumeLayout(False)
        Me.grdday.PerformLayout()
        CType(Me.dgvmedicine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbmedicine As System.Windows.Forms.ComboBox
    Friend WithEvents grdday As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dtpd2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpd1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnexport As System.Windows.Forms.Button
    Friend WithEvents dgvmedicine As System.Windows.Forms.DataGridView
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents medicine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents saleamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
End Namespace
