Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class habit_summary_rpt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(habit_summary_rpt))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.date2 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.date1 = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnshow = New System.Windows.Forms.Button
        Me.dgvhabitgrid = New System.Windows.Forms.DataGridView
        Me.pid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pregdate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.psmoke = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.palcohol = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ptobacco = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblsmoke = New System.Windows.Forms.Label
        Me.lblalcohol = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbltobacco = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnexport = New System.Windows.Forms.Button
        Me.lbltotal = New System.Windows.Forms.Label
        Me.btngraph = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvhabitgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.date2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.date1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(354, 56)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Date"
        '
        'date2
        '
        Me.date2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.date2.Location = New System.Drawing.Point(213, 19)
        Me.date2.Name = "date2"
        Me.date2.Size = New System.Drawing.Size(85, 20)
        Me.date2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(185, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "To"
        '
        'date1
        '
        Me.date1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.date1.Location = New System.Drawing.Point(60, 19)
        Me.date1.Name = "date1"
        Me.date1.Size = New System.Drawing.Size(85, 20)
        Me.date1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "From"
        '
        'btnshow
        '
        Me.btnshow.Location = New System.Drawing.Point(392, 30)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.Size = New System.Drawing.Size(75, 23)
        Me.btnshow.TabIndex = 1
        Me.btnshow.Text = "Show"
        Me.btnshow.UseVisualStyleBackColor = True
        '
        'dgvhabitgrid
        '
        Me.dgvhabitgrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvhabitgrid.BackgroundColor = System.Drawing.Color.White
        Me.dgvhabitgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvhabitgrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pid, Me.pname, Me.pregdate, Me.psmoke, Me.palcohol, Me.ptobacco})
        Me.dgvhabitgrid.Location = New System.Drawing.Point(12, 74)
        Me.dgvhabitgrid.Name = "dgvhabitgrid"
        Me.dgvhabitgrid.Size = New System.Drawing.Size(916, 461)
        Me.dgvhabitgrid.TabIndex = 2
        '
        'pid
        '
        Me.pid.HeaderText = "Patient ID"
        Me.pid.Name = "pid"
        '
        'pname
        '
        Me.pname.HeaderText = "Patient Name"
        Me.pname.Name = "pname"
        '
        'pregdate
        '
        Me.pregdate.HeaderText = "Registration Date"
        Me.pregdate.Name = "pregdate"
        Me.pregdate.Width = 105
        '
        'psmoke
        '
        Me.psmoke.HeaderText = "Smoke"
        Me.psmoke.Name = "psmoke"
        '
        'palcohol
        '
        Me.palcohol.HeaderText = "Alcohol"
        Me.palcohol.Name = "palcohol"
        '
        'ptobacco
        '
        Me.ptobacco.HeaderText = "Drug Abuse"
        Me.ptobacco.Name = "ptobacco"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkRed
        Me.Label3.Location = New System.Drawing.Point(12, 548)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Total Patient"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(162, 560)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Smoke"
        '
        'lblsmoke
        '
        Me.lblsmoke.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblsmoke.AutoSize = True
        Me.lblsmoke.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsmoke.ForeColor = System.Drawing.Color.Brown
        Me.lblsmoke.Location = New System.Drawing.Point(237, 560)
        Me.lblsmoke.Name = "lblsmoke"
        Me.lblsmoke.Size = New System.Drawing.Size(0, 13)
        Me.lblsmoke.TabIndex = 6
        '
        'lblalcohol
        '
        Me.lblalcohol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblalcohol.AutoSize = True
        Me.lblalcohol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblalcohol.ForeColor = System.Drawing.Color.Brown
        Me.lblalcohol.Location = New System.Drawing.Point(372, 560)
        Me.lblalcohol.Name = "lblalcohol"
        Me.lblalcohol.Size = New System.Drawing.Size(0, 13)
        Me.lblalcohol.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(309, 560)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Alcohol"
        '
        'lbltobacco
        '
        Me.lbltobacco.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbltobacco.AutoSize = True
        Me.lbltobacco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltobacco.ForeColor = System.Drawing.Color.Brown
        Me.lbltobacco.Location = New System.Drawing.Point(538, 560)
        Me.lbltobacco.Name = "lbltobacco"
        Me.lbltobacco.Size = New System.Drawing.Size(0, 13)
        Me.lbltobacco.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(473, 560)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Tobacco"
        '
        'btnexport
        '
        Me.btnexport.Location = New System.Drawing.Point(489, 30)
        Me.btnexport.Name = "btnexport"
        Me.btnexport.Size = New System.Drawing.Size(75, 23)
        Me.btnexport.TabIndex = 11
        Me.btnexport.Text = "Export "
        Me.btnexport.UseVisualStyleBackColor = True
        '
        'lbltotal
        '
        Me.lbltotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbltotal.AutoSize = True
        Me.lbltotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal.Location = New System.Drawing.Point(15, 565)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(0, 13)
        Me.lbltotal.TabIndex = 12
        '
        'btngraph
        '
        Me.btngraph.Location = New System.Drawing.Point(594, 30)
        Me.btngraph.Name = "btngraph"
        Me.btngraph.Size = New System.Drawing.Size(75, 23)
        Me.btngraph.TabIndex = 13
        Me.btngraph.Text = "Graph"
        Me.btngraph.UseVisualStyleBackColor = True
        '
        'habit_summary_rpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(940, 601)
        Me.Controls.Add(Me.btngraph)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.btnexport)
        Me.Controls.Add(Me.lbltobacco)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblalcohol)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblsmoke)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dgvhabitgrid)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "habit_summary_rpt"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Habit Summary Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvhabitgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents date2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents date1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnshow As System.Windows.Forms.Button
    Friend WithEvents dgvhabitgrid As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblsmoke As System.Windows.Forms.Label
    Friend WithEvents lblalcohol As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbltobacco As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnexport As System.Windows.Forms.Button
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents btngraph As System.Windows.Forms.Button
    Friend WithEvents pid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pregdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents psmoke As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents palcohol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ptobacco As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
