Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Deletedeathcertificate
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dgvpatient = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.txtpatientname = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtdate = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.btnok = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.dgvpatient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvpatient
        '
        Me.dgvpatient.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvpatient.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvpatient.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvpatient.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dgvpatient.Location = New System.Drawing.Point(17, 55)
        Me.dgvpatient.MultiSelect = False
        Me.dgvpatient.Name = "dgvpatient"
        Me.dgvpatient.ReadOnly = True
        Me.dgvpatient.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvpatient.Size = New System.Drawing.Size(927, 420)
        Me.dgvpatient.TabIndex = 33
        '
        'txtpatientname
        '
        '
        '
        '
        Me.txtpatientname.Border.Class = "TextBoxBorder"
        Me.txtpatientname.Location = New System.Drawing.Point(17, 29)
        Me.txtpatientname.Name = "txtpatientname"
        Me.txtpatientname.Size = New System.Drawing.Size(299, 20)
        Me.txtpatientname.TabIndex = 34
        Me.txtpatientname.WatermarkFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientname.WatermarkText = "Name"
        '
        'txtdate
        '
        '
        '
        '
        Me.txtdate.Border.Class = "TextBoxBorder"
        Me.txtdate.Location = New System.Drawing.Point(322, 28)
        Me.txtdate.Name = "txtdate"
        Me.txtdate.Size = New System.Drawing.Size(122, 20)
        Me.txtdate.TabIndex = 35
        Me.txtdate.WatermarkFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate.WatermarkText = "Date of Death"
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(788, 492)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(75, 23)
        Me.btnok.TabIndex = 36
        Me.btnok.Text = "Delete"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(869, 492)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Deletedeathcertificate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(960, 542)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.txtdate)
        Me.Controls.Add(Me.txtpatientname)
        Me.Controls.Add(Me.dgvpatient)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Deletedeathcertificate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Deletedeathcertificate"
        CType(Me.dgvpatient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvpatient As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents txtpatientname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtdate As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
End Namespace
