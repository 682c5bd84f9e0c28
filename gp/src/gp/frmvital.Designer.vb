Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmvital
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
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvwieght = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgvheight = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgvpressure = New System.Windows.Forms.DataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgvpulse = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dgvtemp = New System.Windows.Forms.DataGridView()
        Me.btnweight = New System.Windows.Forms.Button()
        Me.btnheight = New System.Windows.Forms.Button()
        Me.btnbp = New System.Windows.Forms.Button()
        Me.btnpulse = New System.Windows.Forms.Button()
        Me.btntemp = New System.Windows.Forms.Button()
        CType(Me.dgvwieght, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvheight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvpressure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvpulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvtemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvwieght
        '
        Me.dgvwieght.AllowUserToAddRows = False
        Me.dgvwieght.AllowUserToDeleteRows = False
        Me.dgvwieght.AllowUserToResizeColumns = False
        Me.dgvwieght.AllowUserToResizeRows = False
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.LemonChiffon
        Me.dgvwieght.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle36
        Me.dgvwieght.BackgroundColor = System.Drawing.Color.MistyRose
        Me.dgvwieght.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvwieght.ColumnHeadersVisible = False
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Calibri", 9.2!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvwieght.DefaultCellStyle = DataGridViewCellStyle37
        Me.dgvwieght.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvwieght.Location = New System.Drawing.Point(0, 22)
        Me.dgvwieght.MultiSelect = False
        Me.dgvwieght.Name = "dgvwieght"
        Me.dgvwieght.RowHeadersVisible = False
        Me.dgvwieght.ShowCellErrors = False
        Me.dgvwieght.ShowCellToolTips = False
        Me.dgvwieght.ShowEditingIcon = False
        Me.dgvwieght.ShowRowErrors = False
        Me.dgvwieght.Size = New System.Drawing.Size(874, 105)
        Me.dgvwieght.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(398, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Weight (k.g.)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(403, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Height (c.m.)"
        '
        'dgvheight
        '
        Me.dgvheight.AllowUserToAddRows = False
        Me.dgvheight.AllowUserToDeleteRows = False
        Me.dgvheight.AllowUserToResizeColumns = False
        Me.dgvheight.AllowUserToResizeRows = False
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.LemonChiffon
        Me.dgvheight.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle38
        Me.dgvheight.BackgroundColor = System.Drawing.Color.MistyRose
        Me.dgvheight.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvheight.ColumnHeadersVisible = False
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Calibri", 9.2!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvheight.DefaultCellStyle = DataGridViewCellStyle39
        Me.dgvheight.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvheight.Location = New System.Drawing.Point(0, 153)
        Me.dgvheight.MultiSelect = False
        Me.dgvheight.Name = "dgvheight"
        Me.dgvheight.RowHeadersVisible = False
        Me.dgvheight.ShowCellErrors = False
        Me.dgvheight.ShowCellToolTips = False
        Me.dgvheight.ShowEditingIcon = False
        Me.dgvheight.ShowRowErrors = False
        Me.dgvheight.Size = New System.Drawing.Size(874, 105)
        Me.dgvheight.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(366, 264)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Blood Pressure (mmHg)"
        '
        'dgvpressure
        '
        Me.dgvpressure.AllowUserToAddRows = False
        Me.dgvpressure.AllowUserToDeleteRows = False
        Me.dgvpressure.AllowUserToResizeColumns = False
        Me.dgvpressure.AllowUserToResizeRows = False
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.LemonChiffon
        Me.dgvpressure.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle40
        Me.dgvpressure.BackgroundColor = System.Drawing.Color.MistyRose
        Me.dgvpressure.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvpressure.ColumnHeadersVisible = False
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Calibri", 9.2!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvpressure.DefaultCellStyle = DataGridViewCellStyle41
        Me.dgvpressure.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvpressure.Location = New System.Drawing.Point(0, 284)
        Me.dgvpressure.MultiSelect = False
        Me.dgvpressure.Name = "dgvpressure"
        Me.dgvpressure.RowHeadersVisible = False
        Me.dgvpressure.ShowCellErrors = False
        Me.dgvpressure.ShowCellToolTips = False
        Me.dgvpressure.ShowEditingIcon = False
        Me.dgvpressure.ShowRowErrors = False
        Me.dgvpressure.Size = New System.Drawing.Size(874, 166)
        Me.dgvpressure.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(403, 455)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Pulse (bpm)"
        '
        'dgvpulse
        '
        Me.dgvpulse.AllowUserToAddRows = False
        Me.dgvpulse.AllowUserToDeleteRows = False
        Me.dgvpulse.AllowUserToResizeColumns = False
        Me.dgvpulse.AllowUserToResizeRows = False
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.LemonChiffon
        Me.dgvpulse.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle42
        Me.dgvpulse.BackgroundColor = System.Drawing.Color.MistyRose
        Me.dgvpulse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvpulse.ColumnHeadersVisible = False
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Calibri", 9.2!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvpulse.DefaultCellStyle = DataGridViewCellStyle44
        Me.dgvpulse.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvpulse.Location = New System.Drawing.Point(0, 476)
        Me.dgvpulse.MultiSelect = False
        Me.dgvpulse.Name = "dgvpulse"
        Me.dgvpulse.RowHeadersVisible = False
        Me.dgvpulse.ShowCellErrors = False
        Me.dgvpulse.ShowCellToolTips = False
        Me.dgvpulse.ShowEditingIcon = False
        Me.dgvpulse.ShowRowErrors = False
        Me.dgvpulse.Size = New System.Drawing.Size(874, 114)
        Me.dgvpulse.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(419, 597)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Temp(F)"
        '
        'dgvtemp
        '
        Me.dgvtemp.AllowUserToAddRows = False
        Me.dgvtemp.AllowUserToDeleteRows = False
        Me.dgvtemp.AllowUserToResizeColumns = False
        Me.dgvtemp.AllowUserToResizeRows = False
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.LemonChiffon
        Me.dgvtemp.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle43
        Me.dgvtemp.BackgroundColor = System.Drawing.Color.MistyRose
        Me.dgvtemp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvtemp.ColumnHeadersVisible = False
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Calibri", 9.2!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvtemp.DefaultCellStyle = DataGridViewCellStyle45
        Me.dgvtemp.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvtemp.Location = New System.Drawing.Point(0, 618)
        Me.dgvtemp.MultiSelect = False
        Me.dgvtemp.Name = "dgvtemp"
        Me.dgvtemp.RowHeadersVisible = False
        Me.dgvtemp.ShowCellErrors = False
        Me.dgvtemp.ShowCellToolTips = False
        Me.dgvtemp.ShowEditingIcon = False
        Me.dgvtemp.ShowRowErrors = False
        Me.dgvtemp.Size = New System.Drawing.Size(874, 114)
        Me.dgvtemp.TabIndex = 8
        '
        'btnweight
        '
        Me.btnweight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnweight.Location = New System.Drawing.Point(830, -1)
        Me.btnweight.Name = "btnweight"
        Me.btnweight.Size = New System.Drawing.Size(38, 24)
        Me.btnweight.TabIndex = 10
        Me.btnweight.Text = "Add"
        Me.btnweight.UseVisualStyleBackColor = True
        '
        'btnheight
        '
        Me.btnheight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnheight.Location = New System.Drawing.Point(830, 128)
        Me.btnheight.Name = "btnheight"
        Me.btnheight.Size = New System.Drawing.Size(38, 24)
        Me.btnheight.TabIndex = 11
        Me.btnheight.Text = "Add"
        Me.btnheight.UseVisualStyleBackColor = True
        '
        'btnbp
        '
        Me.btnbp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnbp.Location = New System.Drawing.Point(831, 259)
        Me.btnbp.Name = "btnbp"
        Me.btnbp.Size = New System.Drawing.Size(38, 24)
        Me.btnbp.TabIndex = 12
        Me.btnbp.Text = "Add"
        Me.btnbp.UseVisualStyleBackColor = True
        '
        'btnpulse
        '
        Me.btnpulse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnpulse.Location = New System.Drawing.Point(832, 451)
        Me.btnpulse.Name = "btnpulse"
        Me.btnpulse.Size = New System.Drawing.Size(38, 24)
        Me.btnpulse.TabIndex = 13
        Me.btnpulse.Text = "Add"
        Me.btnpulse.UseVisualStyleBackColor = True
        '
        'btntemp
        '
        Me.btntemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btntemp.Location = New System.Drawing.Point(832, 592)
        Me.btntemp.Name = "btntemp"
        Me.btntemp.Size = New System.Drawing.Size(38, 24)
        Me.btntemp.TabIndex = 14
        Me.btntemp.Text = "Add"
        Me.btntemp.UseVisualStyleBackColor = True
        '
        'frmvital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.MistyRose
        Me.ClientSize = New System.Drawing.Size(875, 733)
        Me.Controls.Add(Me.btntemp)
        Me.Controls.Add(Me.btnpulse)
        Me.Controls.Add(Me.btnbp)
        Me.Controls.Add(Me.btnheight)
        Me.Controls.Add(Me.btnweight)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dgvtemp)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dgvpulse)
        Me.Controls.Add(Me.dgvpressure)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgvheight)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dgvwieght)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmvital"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.dgvwieght, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvheight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvpressure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvpulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvtemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvwieght As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgvheight As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgvpressure As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dgvpulse As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dgvtemp As System.Windows.Forms.DataGridView
    Friend WithEvents btnweight As System.Windows.Forms.Button
    Friend WithEvents btnheight As System.Windows.Forms.Button
    Friend WithEvents btnbp As System.Windows.Forms.Button
    Friend WithEvents btnpulse As System.Windows.Forms.Button
    Friend WithEvents btntemp As System.Windows.Forms.Button
End Class
End Namespace
