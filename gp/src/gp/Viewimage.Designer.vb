Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Viewimage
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
        Me.dgvvisit = New System.Windows.Forms.DataGridView
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.desc1 = New System.Windows.Forms.Label
        Me.pic2 = New System.Windows.Forms.PictureBox
        Me.desc2 = New System.Windows.Forms.Label
        Me.pic3 = New System.Windows.Forms.PictureBox
        Me.desc3 = New System.Windows.Forms.Label
        Me.pic4 = New System.Windows.Forms.PictureBox
        Me.desc4 = New System.Windows.Forms.Label
        CType(Me.dgvvisit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = ""
        '
        'dgvvisit
        '
        Me.dgvvisit.AllowUserToAddRows = False
        Me.dgvvisit.AllowUserToDeleteRows = False
        Me.dgvvisit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvvisit.Location = New System.Drawing.Point(12, 35)
        Me.dgvvisit.Name = "dgvvisit"
        Me.dgvvisit.ReadOnly = True
        Me.dgvvisit.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvvisit.MultiSelect = False
        Me.dgvvisit.Size = New System.Drawing.Size(250, 550)
        Me.dgvvisit.TabIndex = 1
        Me.dgvvisit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'pic1
        '
        Me.pic1.Location = New System.Drawing.Point(275, 35)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(300, 270)
        Me.pic1.TabIndex = 2
        Me.pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'desc1
        '
        Me.desc1.Location = New System.Drawing.Point(275, 308)
        Me.desc1.Name = "desc1"
        Me.desc1.Size = New System.Drawing.Size(300, 15)
        Me.desc1.TabIndex = 3
        Me.desc1.Text = ""
        '
        'pic2
        '
        Me.pic2.Location = New System.Drawing.Point(585, 35)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(300, 270)
        Me.pic2.TabIndex = 4
        Me.pic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'desc2
        '
        Me.desc2.Location = New System.Drawing.Point(585, 308)
        Me.desc2.Name = "desc2"
        Me.desc2.Size = New System.Drawing.Size(300, 15)
        Me.desc2.TabIndex = 5
        Me.desc2.Text = ""
        '
        'pic3
        '
        Me.pic3.Location = New System.Drawing.Point(275, 330)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(300, 240)
        Me.pic3.TabIndex = 6
        Me.pic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'desc3
        '
        Me.desc3.Location = New System.Drawing.Point(275, 573)
        Me.desc3.Name = "desc3"
        Me.desc3.Size = New System.Drawing.Size(300, 15)
        Me.desc3.TabIndex = 7
        Me.desc3.Text = ""
        '
        'pic4
        '
        Me.pic4.Location = New System.Drawing.Point(585, 330)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(300, 240)
        Me.pic4.TabIndex = 8
        Me.pic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'desc4
        '
        Me.desc4.Location = New System.Drawing.Point(585, 573)
        Me.desc4.Name = "desc4"
        Me.desc4.Size = New System.Drawing.Size(300, 15)
        Me.desc4.TabIndex = 9
        Me.desc4.Text = ""
        '
        'Viewimage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.desc4)
        Me.Controls.Add(Me.pic4)
        Me.Controls.Add(Me.desc3)
        Me.Controls.Add(Me.pic3)
        Me.Controls.Add(Me.desc2)
        Me.Controls.Add(Me.pic2)
        Me.Controls.Add(Me.desc1)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.dgvvisit)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "Viewimage"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient Images"
        CType(Me.dgvvisit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvvisit As System.Windows.Forms.DataGridView
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents desc1 As System.Windows.Forms.Label
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents desc2 As System.Windows.Forms.Label
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents desc3 As System.Windows.Forms.Label
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents desc4 As System.Windows.Forms.Label
End Class
End Namespace
