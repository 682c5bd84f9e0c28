Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmvaccinemaster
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtschedayfbd = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.dgvviewall = New System.Windows.Forms.DataGridView
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.txtsearch = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.pboxdownarrow = New System.Windows.Forms.PictureBox
        Me.pboxrightarrow = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtRemarks = New System.Windows.Forms.TextBox
        Me.txtvaccinename = New System.Windows.Forms.TextBox
        Me.txtvaccineid = New System.Windows.Forms.TextBox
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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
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
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtschedayfbd)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.dgvviewall)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Controls.Add(Me.txtsearch)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.pboxdownarrow)
        Me.Panel1.Controls.Add(Me.pboxrightarrow)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtRemarks)
        Me.Panel1.Controls.Add(Me.txtvaccinename)
        Me.Panel1.Controls.Add(Me.txtvaccineid)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(4, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(556, 644)
        Me.Panel1.TabIndex = 0
        '
        'txtschedayfbd
        '
        Me.txtschedayfbd.Location = New System.Drawing.Point(142, 92)
        Me.txtschedayfbd.Name = "txtschedayfbd"
        Me.txtschedayfbd.Size = New System.Drawing.Size(149, 20)
        Me.txtschedayfbd.TabIndex = 11
        Me.txtschedayfbd.Tag = "SchedayfromBrithday"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(174, 18)
        Me.Label6.TabIndex = 35
        Me.Label6.Tag = "schedayfrombd"
        Me.Label6.Text = "Sche Days Form Birth"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(298, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(173, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Note: Remarks Master call pending"
        Me.Label4.Visible = False
        '
        'dgvviewall
        '
        Me.dgvviewall.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvviewall.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvviewall.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvviewall.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvviewall.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvviewall.EnableHeadersVisualStyles = False
        Me.dgvviewall.Location = New System.Drawing.Point(10, 214)
        Me.dgvviewall.Name = "dgvviewall"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvviewall.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvviewall.RowHeadersVisible = False
        Me.dgvviewall.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.RosyBrown
        Me.dgvviewall.Size = New System.Drawing.Size(538, 422)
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
        Me.txtsearch.Location = New System.Drawing.Point(142, 188)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(177, 20)
        Me.txtsearch.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 190)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 18)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Search Vaccine"
        '
        'pboxdownarrow
        '
        Me.pboxdownarrow.Image = My.Resources.Resources._2dowarrow_32
        Me.pboxdownarrow.Location = New System.Drawing.Point(427, 78)
        Me.pboxdownarrow.Name = "pboxdownarrow"
        Me.pboxdownarrow.Size = New System.Drawing.Size(31, 34)
        Me.pboxdownarrow.TabIndex = 28
        Me.pboxdownarrow.TabStop = False
        Me.pboxdownarrow.Visible = False
        '
        'pboxrightarrow
        '
        Me.pboxrightarrow.Image = My.Resources.Resources._2rightarrow_32
        Me.pboxrightarrow.Location = New System.Drawing.Point(427, 79)
        Me.pboxrightarrow.Name = "pboxrightarrow"
        Me.pboxrightarrow.Size = New System.Drawing.Size(31, 34)
        Me.pboxrightarrow.TabIndex = 27
        Me.pboxrightarrow.TabStop = False
        Me.pboxrightarrow.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(301, 87)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 18)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "View All"
        Me.Label15.Visible = False
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(142, 126)
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(149, 20)
        Me.txtRemarks.TabIndex = 12
        Me.txtRemarks.Tag = "Remarks"
        '
        'txtvaccinename
        '
        Me.txtvaccinename.Location = New System.Drawing.Point(142, 57)
        Me.txtvaccinename.Name = "txtvaccinename"
        Me.txtvaccinename.Size = New System.Drawing.Size(149, 20)
        Me.txtvaccinename.TabIndex = 10
        Me.txtvaccinename.Tag = "Name"
        '
        'txtvaccineid
        '
        Me.txtvaccineid.Location = New System.Drawing.Point(142, 26)
        Me.txtvaccineid.Name = "txtvaccineid"
        Me.txtvaccineid.ReadOnly = True
        Me.txtvaccineid.Size = New System.Drawing.Size(149, 20)
        Me.txtvaccineid.TabIndex = 9
        Me.txtvaccineid.Tag = "id"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 18)
        Me.Label5.TabIndex = 3
        Me.Label5.Tag = ""
        Me.Label5.Text = "Remarks"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Vaccine Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Vaccine ID"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.line
        Me.PictureBox1.Location = New System.Drawing.Point(0, 172)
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
        Me.Label1.Size = New System.Drawing.Size(161, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Vaccine Master"
        '
        'lbladd
        '
        Me.lbladd.AutoSize = True
        Me.lbladd.BackColor = System.Drawing.Color.Transparent
        Me.lbladd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladd.ForeColor = System.Drawing.Color.White
        Me.lbladd.Location = New System.Drawing.Point(10, 85)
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
        Me.lbledit.Location = New System.Drawing.Point(134, 84)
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
        Me.pboxdelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxdelete.Image = My.Resources.Resources.delete
        Me.pboxdelete.Location = New System.Drawing.Point(186, 37)
        Me.pboxdelete.Name = "pboxdelete"
        Me.pboxdelete.Size = New System.Drawing.Size(57, 56)
        Me.pboxdelete.TabIndex = 6
        Me.pboxdelete.TabStop = False
        '
        'pboxclose
        '
        Me.pboxclose.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.pboxadd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxadd.Image = My.Resources.Resources.iFolder_add_icon
        Me.pboxadd.Location = New System.Drawing.Point(8, 42)
        Me.pboxadd.Name = "pboxadd"
        Me.pboxadd.Size = New System.Drawing.Size(42, 56)
        Me.pboxadd.TabIndex = 4
        Me.pboxadd.TabStop = False
        Me.pboxadd.Tag = ""
        '
        'pboxsave
        '
        Me.pboxsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxsave.Image = My.Resources.Resources.save
        Me.pboxsave.Location = New System.Drawing.Point(64, 40)
        Me.pboxsave.Name = "pboxsave"
        Me.pboxsave.Size = New System.Drawing.Size(51, 56)
        Me.pboxsave.TabIndex = 3
        Me.pboxsave.TabStop = False
        '
        'pboxedit
        '
        Me.pboxedit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxedit.Image = My.Resources.Resources.Edit
        Me.pboxedit.Location = New System.Drawing.Point(124, 37)
        Me.pboxedit.Name = "pboxedit"
        Me.pboxedit.Size = New System.Drawing.Size(54, 56)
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.SaveToolStripMenuItem, Me.EditToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(145, 114)
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.AddToolStripMenuItem.Text = "Add"
        Me.AddToolStripMenuItem.Visible = False
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SaveToolStripMenuItem.Text = "save"
        Me.SaveToolStripMenuItem.Visible = False
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.EditToolStripMenuItem.Text = "edit"
        Me.EditToolStripMenuItem.Visible = False
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.DeleteToolStripMenuItem.Text = "delete"
        Me.DeleteToolStripMenuItem.Visible = False
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CloseToolStripMenuItem.Text = "close"
        Me.CloseToolStripMenuItem.Visible = False
        '
        'frmvaccinemaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(565, 750)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmvaccinemaster"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vacine Master"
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
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents txtvaccinename As System.Windows.Forms.TextBox
    Friend WithEvents txtvaccineid As System.Windows.Forms.TextBox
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
    Friend WithEvents txtschedayfbd As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
