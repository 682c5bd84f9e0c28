Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmdosagemaster
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtdosage = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.dgvviewall = New System.Windows.Forms.DataGridView
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.txtsearch = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.pboxdownarrow = New System.Windows.Forms.PictureBox
        Me.pboxrightarrow = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtDosageRemarks = New System.Windows.Forms.TextBox
        Me.txtmedicinetype = New System.Windows.Forms.TextBox
        Me.txtdosageid = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbladd = New System.Windows.Forms.Label
        Me.lbledit = New System.Windows.Forms.Label
        Me.lblclose = New System.Windows.Forms.Label
        Me.lblsave = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.pboxdelete = New System.Windows.Forms.PictureBox
        Me.pboxclose = New System.Windows.Forms.PictureBox
        Me.pboxadd = New System.Windows.Forms.PictureBox
        Me.pboxsave = New System.Windows.Forms.PictureBox
        Me.pboxedit = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.dgvviewall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxdownarrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxrightarrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxdelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxclose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxadd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxsave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxedit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtdosage)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.dgvviewall)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Controls.Add(Me.txtsearch)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.pboxdownarrow)
        Me.Panel1.Controls.Add(Me.pboxrightarrow)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtDosageRemarks)
        Me.Panel1.Controls.Add(Me.txtmedicinetype)
        Me.Panel1.Controls.Add(Me.txtdosageid)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(4, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(556, 327)
        Me.Panel1.TabIndex = 0
        '
        'txtdosage
        '
        Me.txtdosage.Location = New System.Drawing.Point(133, 92)
        Me.txtdosage.Name = "txtdosage"
        Me.txtdosage.Size = New System.Drawing.Size(149, 20)
        Me.txtdosage.TabIndex = 11
        Me.txtdosage.Tag = "Dosage"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 18)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Dosage"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(298, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(173, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Note: Remarks Master call pending"
        Me.Label4.Visible = False
        '
        'dgvviewall
        '
        Me.dgvviewall.AllowUserToAddRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvviewall.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvviewall.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvviewall.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvviewall.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvviewall.EnableHeadersVisualStyles = False
        Me.dgvviewall.Location = New System.Drawing.Point(10, 326)
        Me.dgvviewall.Name = "dgvviewall"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvviewall.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvviewall.RowHeadersVisible = False
        Me.dgvviewall.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.RosyBrown
        Me.dgvviewall.Size = New System.Drawing.Size(538, 137)
        Me.dgvviewall.TabIndex = 33
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.White
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HoverSelection = True
        Me.ListView1.Location = New System.Drawing.Point(10, 352)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(461, 111)
        Me.ListView1.TabIndex = 32
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'txtsearch
        '
        Me.txtsearch.Location = New System.Drawing.Point(371, 294)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(177, 20)
        Me.txtsearch.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(298, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 18)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Search"
        '
        'pboxdownarrow
        '
        Me.pboxdownarrow.Image = My.Resources.Resources._2dowarrow_32
        Me.pboxdownarrow.Location = New System.Drawing.Point(133, 287)
        Me.pboxdownarrow.Name = "pboxdownarrow"
        Me.pboxdownarrow.Size = New System.Drawing.Size(31, 34)
        Me.pboxdownarrow.TabIndex = 28
        Me.pboxdownarrow.TabStop = False
        Me.pboxdownarrow.Visible = False
        '
        'pboxrightarrow
        '
        Me.pboxrightarrow.Image = My.Resources.Resources._2rightarrow_32
        Me.pboxrightarrow.Location = New System.Drawing.Point(133, 288)
        Me.pboxrightarrow.Name = "pboxrightarrow"
        Me.pboxrightarrow.Size = New System.Drawing.Size(31, 34)
        Me.pboxrightarrow.TabIndex = 27
        Me.pboxrightarrow.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 296)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 18)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "View All"
        '
        'txtDosageRemarks
        '
        Me.txtDosageRemarks.Location = New System.Drawing.Point(133, 126)
        Me.txtDosageRemarks.Multiline = True
        Me.txtDosageRemarks.Name = "txtDosageRemarks"
        Me.txtDosageRemarks.Size = New System.Drawing.Size(149, 20)
        Me.txtDosageRemarks.TabIndex = 12
        Me.txtDosageRemarks.Tag = "DosageRemarks"
        '
        'txtmedicinetype
        '
        Me.txtmedicinetype.Location = New System.Drawing.Point(133, 57)
        Me.txtmedicinetype.Name = "txtmedicinetype"
        Me.txtmedicinetype.Size = New System.Drawing.Size(149, 20)
        Me.txtmedicinetype.TabIndex = 10
        Me.txtmedicinetype.Tag = "MedicineType"
        '
        'txtdosageid
        '
        Me.txtdosageid.Location = New System.Drawing.Point(133, 26)
        Me.txtdosageid.Name = "txtdosageid"
        Me.txtdosageid.ReadOnly = True
        Me.txtdosageid.Size = New System.Drawing.Size(149, 20)
        Me.txtdosageid.TabIndex = 9
        Me.txtdosageid.Tag = "id"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 18)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Dosage Remarks"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Medicine Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Dosage ID"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.line
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 280)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(555, 10)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dosage Master"
        '
        'lbladd
        '
        Me.lbladd.AutoSize = True
        Me.lbladd.BackColor = System.Drawing.Color.Transparent
        Me.lbladd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladd.ForeColor = System.Drawing.Color.White
        Me.lbladd.Location = New System.Drawing.Point(7, 84)
        Me.lbladd.Name = "lbladd"
        Me.lbladd.Size = New System.Drawing.Size(37, 13)
        Me.lbladd.TabIndex = 8
        Me.lbladd.Text = "&Add  "
        '
        'lbledit
        '
        Me.lbledit.AutoSize = True
        Me.lbledit.BackColor = System.Drawing.Color.Transparent
        Me.lbledit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbledit.ForeColor = System.Drawing.Color.White
        Me.lbledit.Location = New System.Drawing.Point(132, 84)
        Me.lbledit.Name = "lbledit"
        Me.lbledit.Size = New System.Drawing.Size(29, 13)
        Me.lbledit.TabIndex = 10
        Me.lbledit.Text = "&Edit"
        '
        'lblclose
        '
        Me.lblclose.AutoSize = True
        Me.lblclose.BackColor = System.Drawing.Color.Transparent
        Me.lblclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblclose.ForeColor = System.Drawing.Color.White
        Me.lblclose.Location = New System.Drawing.Point(259, 84)
        Me.lblclose.Name = "lblclose"
        Me.lblclose.Size = New System.Drawing.Size(38, 13)
        Me.lblclose.TabIndex = 12
        Me.lblclose.Text = "&Close"
        '
        'lblsave
        '
        Me.lblsave.AutoSize = True
        Me.lblsave.BackColor = System.Drawing.Color.Transparent
        Me.lblsave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsave.ForeColor = System.Drawing.Color.White
        Me.lblsave.Location = New System.Drawing.Point(68, 84)
        Me.lblsave.Name = "lblsave"
        Me.lblsave.Size = New System.Drawing.Size(36, 13)
        Me.lblsave.TabIndex = 9
        Me.lblsave.Text = "&Save"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(193, 84)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "&Delete"
        '
        'pboxdelete
        '
        Me.pboxdelete.Image = My.Resources.Resources.delete
        Me.pboxdelete.Location = New System.Drawing.Point(190, 37)
        Me.pboxdelete.Name = "pboxdelete"
        Me.pboxdelete.Size = New System.Drawing.Size(46, 56)
        Me.pboxdelete.TabIndex = 6
        Me.pboxdelete.TabStop = False
        '
        'pboxclose
        '
        Me.pboxclose.Image = My.Resources.Resources._1281791042_fileclose
        Me.pboxclose.Location = New System.Drawing.Point(257, 41)
        Me.pboxclose.Name = "pboxclose"
        Me.pboxclose.Size = New System.Drawing.Size(40, 40)
        Me.pboxclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pboxclose.TabIndex = 5
        Me.pboxclose.TabStop = False
        '
        'pboxadd
        '
        Me.pboxadd.Image = My.Resources.Resources.iFolder_add_icon
        Me.pboxadd.Location = New System.Drawing.Point(5, 41)
        Me.pboxadd.Name = "pboxadd"
        Me.pboxadd.Size = New System.Drawing.Size(42, 56)
        Me.pboxadd.TabIndex = 4
        Me.pboxadd.TabStop = False
        Me.pboxadd.Tag = ""
        '
        'pboxsave
        '
        Me.pboxsave.Image = My.Resources.Resources.save
        Me.pboxsave.Location = New System.Drawing.Point(66, 36)
        Me.pboxsave.Name = "pboxsave"
        Me.pboxsave.Size = New System.Drawing.Size(42, 56)
        Me.pboxsave.TabIndex = 3
        Me.pboxsave.TabStop = False
        '
        'pboxedit
        '
        Me.pboxedit.Image = My.Resources.Resources.app_edit_icon
        Me.pboxedit.Location = New System.Drawing.Point(127, 41)
        Me.pboxedit.Name = "pboxedit"
        Me.pboxedit.Size = New System.Drawing.Size(42, 56)
        Me.pboxedit.TabIndex = 2
        Me.pboxedit.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.line
        Me.PictureBox2.Location = New System.Drawing.Point(0, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(559, 10)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 34
        Me.PictureBox2.TabStop = False
        '
        'frmdosagemaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(565, 432)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblclose)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lbledit)
        Me.Controls.Add(Me.lblsave)
        Me.Controls.Add(Me.lbladd)
        Me.Controls.Add(Me.pboxdelete)
        Me.Controls.Add(Me.pboxclose)
        Me.Controls.Add(Me.pboxadd)
        Me.Controls.Add(Me.pboxsave)
        Me.Controls.Add(Me.pboxedit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmdosagemaster"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dosage Master"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvviewall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxdownarrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxrightarrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxdelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxclose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxadd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxsave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxedit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDosageRemarks As System.Windows.Forms.TextBox
    Friend WithEvents txtmedicinetype As System.Windows.Forms.TextBox
    Friend WithEvents txtdosageid As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pboxrightarrow As System.Windows.Forms.PictureBox
    Friend WithEvents pboxdownarrow As System.Windows.Forms.PictureBox
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents pboxedit As System.Windows.Forms.PictureBox
    Friend WithEvents pboxsave As System.Windows.Forms.PictureBox
    Friend WithEvents pboxadd As System.Windows.Forms.PictureBox
    Friend WithEvents pboxdelete As System.Windows.Forms.PictureBox
    Friend WithEvents pboxclose As System.Windows.Forms.PictureBox
    Friend WithEvents lbladd As System.Windows.Forms.Label
    Friend WithEvents lbledit As System.Windows.Forms.Label
    Friend WithEvents lblclose As System.Windows.Forms.Label
    Friend WithEvents lblsave As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents dgvviewall As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtdosage As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
End Namespace
