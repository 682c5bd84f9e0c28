Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class purchasereport_medicine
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
        Me.btnexport = New System.Windows.Forms.Button
        Me.cmbmedicine = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgvmedicine = New System.Windows.Forms.DataGridView
        Me.grdday = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.dtpd2 = New System.Windows.Forms.DateTimePicker
        Me.dtpd1 = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.medicine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.purchaserate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.quantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.total = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgvmedicine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grdday.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnexport
        '
        Me.btnexport.Location = New System.Drawing.Point(401, 13)
        Me.btnexport.Name = "btnexport"
        Me.btnexport.Size = New System.Drawing.Size(75, 23)
        Me.btnexport.TabIndex = 106
        Me.btnexport.Text = "Export"
        Me.btnexport.UseVisualStyleBackColor = True
        '
        'cmbmedicine
        '
        Me.cmbmedicine.FormattingEnabled = True
        Me.cmbmedicine.Location = New System.Drawing.Point(11, 32)
        Me.cmbmedicine.Name = "cmbmedicine"
        Me.cmbmedicine.Size = New System.Drawing.Size(168, 21)
        Me.cmbmedicine.TabIndex = 104
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Medicine"
        '
        'dgvmedicine
        '
        Me.dgvmedicine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.dgvmedicine.BackgroundColor = System.Drawing.Color.White
        Me.dgvmedicine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvmedicine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.medicine, Me.type, Me.dt, Me.purchaserate, Me.quantity, Me.total})
        Me.dgvmedicine.Location = New System.Drawing.Point(11, 82)
        Me.dgvmedicine.Name = "dgvmedicine"
        Me.dgvmedicine.Size = New System.Drawing.Size(921, 479)
        Me.dgvmedicine.TabIndex = 107
        '
        'grdday
        '
        Me.grdday.BackColor = System.Drawing.Color.Transparent
        Me.grdday.Controls.Add(Me.Button1)
        Me.grdday.Controls.Add(Me.Button2)
        Me.grdday.Controls.Add(Me.dtpd2)
        Me.grdday.Controls.Add(Me.dtpd1)
        Me.grdday.Controls.Add(Me.Label10)
        Me.grdday.Controls.Add(Me.btnexport)
        Me.grdday.Controls.Add(Me.Label11)
        Me.grdday.Location = New System.Drawing.Point(347, 12)
        Me.grdday.Name = "grdday"
        Me.grdday.Size = New System.Drawing.Size(578, 46)
        Me.grdday.TabIndex = 108
        Me.grdday.TabStop = False
        Me.grdday.Text = "Date"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(323, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 101
        Me.Button2.Text = "Show"
        Me.Button2.UseVisualStyleBackColor = True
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
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"VIEW1", "VIEW2", "VIEW3"})
        Me.ComboBox1.Location = New System.Drawing.Point(185, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox1.TabIndex = 110
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(182, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "View Type"
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotal.Location = New System.Drawing.Point(12, 66)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(36, 13)
        Me.LabelTotal.TabIndex = 111
        Me.LabelTotal.Text = "Total"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(482, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 107
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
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
        'purchaserate
        '
        Me.purchaserate.HeaderText = "PurchaseRate"
        Me.purchaserate.Name = "purchaserate"
        '
        'quantity
        '
        Me.quantity.HeaderText = "Quantity"
        Me.quantity.Name = "quantity"
        '
        'total
        '
        Me.total.HeaderText = "Total"
        Me.total.Name = "total"
        '
        'purchasereport_medicine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(947, 571)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.grdday)
        Me.Controls.Add(Me.dgvmedicine)
        Me.Controls.Add(Me.cmbmedicine)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "purchasereport_medicine"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Medicine"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvmedicine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grdday.ResumeLayout(False)
        Me.grdday.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnexport As System.Windows.Forms.Button
    Friend WithEvents cmbmedicine As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvmedicine As System.Windows.Forms.DataGridView
    Friend WithEvents grdday As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents dtpd2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpd1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents medicine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents purchaserate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents total As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
