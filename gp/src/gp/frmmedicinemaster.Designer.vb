Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmedicinemaster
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmedicinemaster))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmbdosage = New System.Windows.Forms.ComboBox
        Me.cmbnotes = New System.Windows.Forms.ComboBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmbdosageremarks = New System.Windows.Forms.ComboBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ADDPBOX = New System.Windows.Forms.PictureBox
        Me.cmbdrug = New System.Windows.Forms.ComboBox
        Me.lboxinsdrug = New System.Windows.Forms.ListBox
        Me.cmbmedicinetype = New System.Windows.Forms.ComboBox
        Me.dgvviewall = New System.Windows.Forms.DataGridView
        Me.txtsearch = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.pboxdownarrow = New System.Windows.Forms.PictureBox
        Me.pboxrightarrow = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtcompnyname = New System.Windows.Forms.TextBox
        Me.txtopenstqty = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtduration = New System.Windows.Forms.TextBox
        Me.txtinternalexternal = New System.Windows.Forms.TextBox
        Me.txtmedicinename = New System.Windows.Forms.TextBox
        Me.txtmedicineid = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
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
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.pboxdelete = New System.Windows.Forms.PictureBox
        Me.pboxclose = New System.Windows.Forms.PictureBox
        Me.pboxadd = New System.Windows.Forms.PictureBox
        Me.pboxsave = New System.Windows.Forms.PictureBox
        Me.pboxedit = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtonRefresh = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADDPBOX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvviewall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxdownarrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxrightarrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxdelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxclose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxadd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxsave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxedit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonRefresh)
        Me.Panel1.Controls.Add(Me.cmbdosage)
        Me.Panel1.Controls.Add(Me.cmbnotes)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.cmbdosageremarks)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.ADDPBOX)
        Me.Panel1.Controls.Add(Me.cmbdrug)
        Me.Panel1.Controls.Add(Me.lboxinsdrug)
        Me.Panel1.Controls.Add(Me.cmbmedicinetype)
        Me.Panel1.Controls.Add(Me.dgvviewall)
        Me.Panel1.Controls.Add(Me.txtsearch)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.pboxdownarrow)
        Me.Panel1.Controls.Add(Me.pboxrightarrow)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtcompnyname)
        Me.Panel1.Controls.Add(Me.txtopenstqty)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtduration)
        Me.Panel1.Controls.Add(Me.txtinternalexternal)
        Me.Panel1.Controls.Add(Me.txtmedicinename)
        Me.Panel1.Controls.Add(Me.txtmedicineid)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(4, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(984, 617)
        Me.Panel1.TabIndex = 0
        '
        'cmbdosage
        '
        Me.cmbdosage.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdosage.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdosage.FormattingEnabled = True
        Me.cmbdosage.Location = New System.Drawing.Point(161, 169)
        Me.cmbdosage.Name = "cmbdosage"
        Me.cmbdosage.Size = New System.Drawing.Size(333, 21)
        Me.cmbdosage.TabIndex = 5
        Me.cmbdosage.Tag = "Dosage"
        '
        'cmbnotes
        '
        Me.cmbnotes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbnotes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbnotes.FormattingEnabled = True
        Me.cmbnotes.Location = New System.Drawing.Point(161, 224)
        Me.cmbnotes.Name = "cmbnotes"
        Me.cmbnotes.Size = New System.Drawing.Size(334, 21)
        Me.cmbnotes.TabIndex = 7
        Me.cmbnotes.Tag = "Notes"
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = My.Resources.Resources.Symbol___Add
        Me.PictureBox5.Location = New System.Drawing.Point(501, 221)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 45
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Click If you want to add this company in your Master List")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 227)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 18)
        Me.Label10.TabIndex = 44
        Me.Label10.Tag = "State"
        Me.Label10.Text = "Notes"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(729, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'cmbdosageremarks
        '
        Me.cmbdosageremarks.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdosageremarks.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdosageremarks.FormattingEnabled = True
        Me.cmbdosageremarks.Location = New System.Drawing.Point(161, 196)
        Me.cmbdosageremarks.Name = "cmbdosageremarks"
        Me.cmbdosageremarks.Size = New System.Drawing.Size(334, 21)
        Me.cmbdosageremarks.TabIndex = 6
        Me.cmbdosageremarks.Tag = "Dosageremarks"
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = My.Resources.Resources.Symbol___Add
        Me.PictureBox4.Location = New System.Drawing.Point(501, 187)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 36
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Click If you want to add this company in your Master List")
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.Symbol___Add
        Me.PictureBox3.Location = New System.Drawing.Point(501, 86)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 35
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Click If you want to add this company in your Master List")
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(236, 119)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "External"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(161, 118)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Internal"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ADDPBOX
        '
        Me.ADDPBOX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ADDPBOX.Image = My.Resources.Resources.Symbol___Add
        Me.ADDPBOX.Location = New System.Drawing.Point(501, 273)
        Me.ADDPBOX.Name = "ADDPBOX"
        Me.ADDPBOX.Size = New System.Drawing.Size(30, 30)
        Me.ADDPBOX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ADDPBOX.TabIndex = 34
        Me.ADDPBOX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ADDPBOX, "Click If you want to add this company in your Master List")
        '
        'cmbdrug
        '
        Me.cmbdrug.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbdrug.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbdrug.FormattingEnabled = True
        Me.cmbdrug.Location = New System.Drawing.Point(161, 86)
        Me.cmbdrug.Name = "cmbdrug"
        Me.cmbdrug.Size = New System.Drawing.Size(334, 21)
        Me.cmbdrug.Sorted = True
        Me.cmbdrug.TabIndex = 1
        Me.cmbdrug.Tag = "drug"
        '
        'lboxinsdrug
        '
        Me.lboxinsdrug.FormattingEnabled = True
        Me.lboxinsdrug.Location = New System.Drawing.Point(729, 86)
        Me.lboxinsdrug.Name = "lboxinsdrug"
        Me.lboxinsdrug.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lboxinsdrug.Size = New System.Drawing.Size(134, 95)
        Me.lboxinsdrug.TabIndex = 2
        Me.lboxinsdrug.TabStop = False
        Me.lboxinsdrug.Tag = "Instractiondrug"
        Me.ToolTip1.SetToolTip(Me.lboxinsdrug, "Use [Ctrl] Key to Select Multiple Drugs")
        Me.lboxinsdrug.Visible = False
        '
        'cmbmedicinetype
        '
        Me.cmbmedicinetype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmedicinetype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmedicinetype.FormattingEnabled = True
        Me.cmbmedicinetype.Location = New System.Drawing.Point(162, 142)
        Me.cmbmedicinetype.Name = "cmbmedicinetype"
        Me.cmbmedicinetype.Size = New System.Drawing.Size(333, 21)
        Me.cmbmedicinetype.TabIndex = 4
        Me.cmbmedicinetype.Tag = "MedicineType"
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
        Me.dgvviewall.Location = New System.Drawing.Point(5, 350)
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
        Me.dgvviewall.Size = New System.Drawing.Size(974, 258)
        Me.dgvviewall.TabIndex = 33
        '
        'txtsearch
        '
        Me.txtsearch.Location = New System.Drawing.Point(161, 324)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(334, 20)
        Me.txtsearch.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 326)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(133, 18)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Search Medicine"
        '
        'pboxdownarrow
        '
        Me.pboxdownarrow.Image = My.Resources.Resources._2dowarrow_32
        Me.pboxdownarrow.Location = New System.Drawing.Point(658, 33)
        Me.pboxdownarrow.Name = "pboxdownarrow"
        Me.pboxdownarrow.Size = New System.Drawing.Size(31, 34)
        Me.pboxdownarrow.TabIndex = 28
        Me.pboxdownarrow.TabStop = False
        Me.pboxdownarrow.Visible = False
        '
        'pboxrightarrow
        '
        Me.pboxrightarrow.Image = My.Resources.Resources._2rightarrow_32
        Me.pboxrightarrow.Location = New System.Drawing.Point(658, 34)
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
        Me.Label15.Location = New System.Drawing.Point(533, 41)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 18)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "View All"
        Me.Label15.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 283)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 18)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Company Name"
        '
        'txtcompnyname
        '
        Me.txtcompnyname.Location = New System.Drawing.Point(162, 280)
        Me.txtcompnyname.Name = "txtcompnyname"
        Me.txtcompnyname.Size = New System.Drawing.Size(333, 20)
        Me.txtcompnyname.TabIndex = 9
        Me.txtcompnyname.Tag = "CompanyName"
        '
        'txtopenstqty
        '
        Me.txtopenstqty.Location = New System.Drawing.Point(725, 248)
        Me.txtopenstqty.Name = "txtopenstqty"
        Me.txtopenstqty.Size = New System.Drawing.Size(164, 20)
        Me.txtopenstqty.TabIndex = 9
        Me.txtopenstqty.Tag = "OpeningQT"
        Me.txtopenstqty.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(726, 195)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(158, 18)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Call Remark Master"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(726, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(137, 18)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Interaction Drugs"
        Me.ToolTip1.SetToolTip(Me.Label12, "Use [Ctrl] Key to Select Multiple Drugs")
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(572, 250)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 16)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Opening StockQTY"
        Me.Label13.Visible = False
        '
        'txtduration
        '
        Me.txtduration.Location = New System.Drawing.Point(161, 251)
        Me.txtduration.Name = "txtduration"
        Me.txtduration.Size = New System.Drawing.Size(334, 20)
        Me.txtduration.TabIndex = 8
        Me.txtduration.Tag = "Duration"
        '
        'txtinternalexternal
        '
        Me.txtinternalexternal.AutoCompleteCustomSource.AddRange(New String() {"Internal", "External"})
        Me.txtinternalexternal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtinternalexternal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtinternalexternal.Location = New System.Drawing.Point(759, 24)
        Me.txtinternalexternal.Name = "txtinternalexternal"
        Me.txtinternalexternal.Size = New System.Drawing.Size(163, 20)
        Me.txtinternalexternal.TabIndex = 3
        Me.txtinternalexternal.TabStop = False
        Me.txtinternalexternal.Tag = "InternalExternal"
        Me.txtinternalexternal.Text = "External"
        Me.txtinternalexternal.Visible = False
        '
        'txtmedicinename
        '
        Me.txtmedicinename.Location = New System.Drawing.Point(161, 55)
        Me.txtmedicinename.Name = "txtmedicinename"
        Me.txtmedicinename.Size = New System.Drawing.Size(334, 20)
        Me.txtmedicinename.TabIndex = 0
        Me.txtmedicinename.Tag = "Name"
        '
        'txtmedicineid
        '
        Me.txtmedicineid.Location = New System.Drawing.Point(161, 24)
        Me.txtmedicineid.Name = "txtmedicineid"
        Me.txtmedicineid.ReadOnly = True
        Me.txtmedicineid.Size = New System.Drawing.Size(334, 20)
        Me.txtmedicineid.TabIndex = 0
        Me.txtmedicineid.TabStop = False
        Me.txtmedicineid.Tag = "id"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 253)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 18)
        Me.Label6.TabIndex = 8
        Me.Label6.Tag = "Contactno"
        Me.Label6.Text = "Duration (Days)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 18)
        Me.Label7.TabIndex = 7
        Me.Label7.Tag = "State"
        Me.Label7.Text = "Dosage Remarks"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 18)
        Me.Label8.TabIndex = 6
        Me.Label8.Tag = "CityTownVillage"
        Me.Label8.Text = "Dosage"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 18)
        Me.Label9.TabIndex = 5
        Me.Label9.Tag = "Address"
        Me.Label9.Text = "Type"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 18)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Internal/External"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 18)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Drug"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Medicine Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Medicine ID"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.line
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 308)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(987, 10)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        Me.Label1.Size = New System.Drawing.Size(171, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Medicine Master"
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
        Me.lbladd.TabIndex = 4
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
        Me.lbledit.TabIndex = 1
        Me.lbledit.Text = "&Edit"
        '
        'lblclose
        '
        Me.lblclose.AutoSize = True
        Me.lblclose.BackColor = System.Drawing.Color.Transparent
        Me.lblclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblclose.ForeColor = System.Drawing.Color.White
        Me.lblclose.Location = New System.Drawing.Point(259, 85)
        Me.lblclose.Name = "lblclose"
        Me.lblclose.Size = New System.Drawing.Size(38, 13)
        Me.lblclose.TabIndex = 3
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
        Me.lblsave.Size = New System.Drawing.Size(62, 13)
        Me.lblsave.TabIndex = 0
        Me.lblsave.Text = "&Save (F2)"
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
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "&Delete"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.line
        Me.PictureBox2.Location = New System.Drawing.Point(0, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(988, 10)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 34
        Me.PictureBox2.TabStop = False
        '
        'pboxdelete
        '
        Me.pboxdelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxdelete.Image = My.Resources.Resources.delete
        Me.pboxdelete.Location = New System.Drawing.Point(186, 38)
        Me.pboxdelete.Name = "pboxdelete"
        Me.pboxdelete.Size = New System.Drawing.Size(46, 56)
        Me.pboxdelete.TabIndex = 6
        Me.pboxdelete.TabStop = False
        '
        'pboxclose
        '
        Me.pboxclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxclose.Image = My.Resources.Resources._1281791042_fileclose1
        Me.pboxclose.Location = New System.Drawing.Point(254, 41)
        Me.pboxclose.Name = "pboxclose"
        Me.pboxclose.Size = New System.Drawing.Size(42, 48)
        Me.pboxclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pboxclose.TabIndex = 5
        Me.pboxclose.TabStop = False
        '
        'pboxadd
        '
        Me.pboxadd.Cursor = System.Windows.Forms.Cursors.Hand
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
        Me.pboxsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxsave.Image = My.Resources.Resources.save
        Me.pboxsave.Location = New System.Drawing.Point(65, 38)
        Me.pboxsave.Name = "pboxsave"
        Me.pboxsave.Size = New System.Drawing.Size(42, 56)
        Me.pboxsave.TabIndex = 3
        Me.pboxsave.TabStop = False
        '
        'pboxedit
        '
        Me.pboxedit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxedit.Image = My.Resources.Resources.Edit
        Me.pboxedit.Location = New System.Drawing.Point(118, 37)
        Me.pboxedit.Name = "pboxedit"
        Me.pboxedit.Size = New System.Drawing.Size(50, 56)
        Me.pboxedit.TabIndex = 2
        Me.pboxedit.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.White
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.StripAmpersands = True
        Me.ToolTip1.ToolTipTitle = "Medicine Master"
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
        'ButtonRefresh
        '
        Me.ButtonRefresh.Location = New System.Drawing.Point(501, 322)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRefresh.TabIndex = 46
        Me.ButtonRefresh.Text = "Refresh"
        Me.ButtonRefresh.UseVisualStyleBackColor = True
        '
        'frmmedicinemaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(988, 721)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = True
        Me.Name = "frmmedicinemaster"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Medicine Mast"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADDPBOX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvviewall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxdownarrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxrightarrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxdelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxclose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxadd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxsave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxedit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtduration As System.Windows.Forms.TextBox
    Friend WithEvents txtinternalexternal As System.Windows.Forms.TextBox
    Friend WithEvents txtmedicinename As System.Windows.Forms.TextBox
    Friend WithEvents txtmedicineid As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtcompnyname As System.Windows.Forms.TextBox
    Friend WithEvents txtopenstqty As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pboxrightarrow As System.Windows.Forms.PictureBox
    Friend WithEvents pboxdownarrow As System.Windows.Forms.PictureBox
    Friend WithEvents txtsearch As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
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
    Friend WithEvents cmbmedicinetype As System.Windows.Forms.ComboBox
    Friend WithEvents lboxinsdrug As System.Windows.Forms.ListBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbdrug As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ADDPBOX As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbdosageremarks As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbnotes As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbdosage As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
End Class
End Namespace
