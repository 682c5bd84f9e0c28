Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class selectpatientdeathcertificate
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnok = New System.Windows.Forms.Button
        Me.txtdate = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtpatientname = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.dgvpatient = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX
        CType(Me.dgvpatient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(918, 598)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(837, 598)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(75, 23)
        Me.btnok.TabIndex = 41
        Me.btnok.Text = "Select"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'txtdate
        '
        Me.txtdate.Border.Class = "TextBoxBorder"
        Me.txtdate.Location = New System.Drawing.Point(412, 13)
        Me.txtdate.Name = "txtdate"
        Me.txtdate.Size = New System.Drawing.Size(122, 20)
        Me.txtdate.TabIndex = 40
        Me.txtdate.WatermarkFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdate.WatermarkText = "Reg. Date"
        '
        'txtpatientname
        '
        Me.txtpatientname.Border.Class = "TextBoxBorder"
        Me.txtpatientname.Location = New System.Drawing.Point(107, 14)
        Me.txtpatientname.Name = "txtpatientname"
        Me.txtpatientname.Size = New System.Drawing.Size(299, 20)
        Me.txtpatientname.TabIndex = 39
        Me.txtpatientname.WatermarkFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpatientname.WatermarkText = "Name"
        '
        'dgvpatient
        '
        Me.dgvpatient.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvpatient.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvpatient.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgvpatient.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dgvpatient.Location = New System.Drawing.Point(12, 39)
        Me.dgvpatient.MultiSelect = False
        Me.dgvpatient.Name = "dgvpatient"
        Me.dgvpatient.ReadOnly = True
        Me.dgvpatient.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvpatient.Size = New System.Drawing.Size(981, 553)
        Me.dgvpatient.TabIndex = 38
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Location = New System.Drawing.Point(12, 14)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(89, 20)
        Me.TextBoxX1.TabIndex = 43
        Me.TextBoxX1.WatermarkFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.WatermarkText = "Pat. ID"
        '
        'selectpatientdeathcertificate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(1005, 633)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.txtdate)
        Me.Controls.Add(Me.txtpatientname)
        Me.Controls.Add(Me.dgvpatient)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "selectpatientdeathcertificate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "selectpatientdeathcertificate"
        CType(Me.dgvpatient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents txtdate As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtpatientname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents dgvpatient As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
End Class
End Namespace
