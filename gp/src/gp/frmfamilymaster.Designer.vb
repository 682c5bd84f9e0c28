Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmfamilymaster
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmfamilymaster))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TXTPAN = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtpin = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtarea = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtcountry = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtcontact = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtstate = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbcitytownvillage = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TXTADDRESS = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.dgvviewall = New System.Windows.Forms.DataGridView
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.txtsearch = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.pboxdownarrow = New System.Windows.Forms.PictureBox
        Me.pboxrightarrow = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtfamilyname = New System.Windows.Forms.TextBox
        Me.txtfamilyid = New System.Windows.Forms.TextBox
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        Me.Panel1.Controls.Add(Me.TXTPAN)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtpin)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtarea)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtcountry)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtcontact)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtstate)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.cmbcitytownvillage)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TXTADDRESS)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.dgvviewall)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Controls.Add(Me.txtsearch)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.pboxdownarrow)
        Me.Panel1.Controls.Add(Me.pboxrightarrow)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtfamilyname)
        Me.Panel1.Controls.Add(Me.txtfamilyid)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(4, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(695, 618)
        Me.Panel1.TabIndex = 0
        '
        'TXTPAN
        '
        Me.TXTPAN.Location = New System.Drawing.Point(142, 255)
        Me.TXTPAN.Name = "TXTPAN"
        Me.TXTPAN.Size = New System.Drawing.Size(175, 20)
        Me.TXTPAN.TabIndex = 8
        Me.TXTPAN.Tag = "name"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 257)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 18)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "PAN NO."
        '
        'txtpin
        '
        Me.txtpin.Location = New System.Drawing.Point(142, 229)
        Me.txtpin.Name = "txtpin"
        Me.txtpin.Size = New System.Drawing.Size(175, 20)
        Me.txtpin.TabIndex = 7
        Me.txtpin.Tag = "name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 231)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 18)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Pin Code"
        '
        'txtarea
        '
        Me.txtarea.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtarea.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtarea.Location = New System.Drawing.Point(142, 95)
        Me.txtarea.Name = "txtarea"
        Me.txtarea.Size = New System.Drawing.Size(174, 20)
        Me.txtarea.TabIndex = 2
        Me.txtarea.Tag = "name"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 18)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Area"
        '
        'txtcountry
        '
        Me.txtcountry.Location = New System.Drawing.Point(142, 177)
        Me.txtcountry.Name = "txtcountry"
        Me.txtcountry.Size = New System.Drawing.Size(174, 20)
        Me.txtcountry.TabIndex = 5
        Me.txtcountry.Tag = "name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 18)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Country"
        '
        'txtcontact
        '
        Me.txtcontact.Location = New System.Drawing.Point(142, 203)
        Me.txtcontact.Name = "txtcontact"
        Me.txtcontact.Size = New System.Drawing.Size(174, 20)
        Me.txtcontact.TabIndex = 6
        Me.txtcontact.Tag = "name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 18)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Contact No."
        '
        'txtstate
        '
        Me.txtstate.AutoCompleteCustomSource.AddRange(New String() {"GUJARAT", "MAHARASTRA", "GOA", "HARIYANA", "KOLKATA", "PUNJAB", "KASHMIR", "RAJASHTHAN", "MADHYAPRADESH", "WEST BENGAL", "TAMILNADU", "BENGALURU", "CHENNAI", "CHHATTISGARH"})
        Me.txtstate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtstate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtstate.Location = New System.Drawing.Point(142, 151)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(174, 20)
        Me.txtstate.TabIndex = 4
        Me.txtstate.Tag = "name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 18)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "State"
        '
        'cmbcitytownvillage
        '
        Me.cmbcitytownvillage.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbcitytownvillage.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbcitytownvillage.FormattingEnabled = True
        Me.cmbcitytownvillage.Items.AddRange(New Object() {"AHMEDABAD", "ANAND", "ANKLESHVAR", "BARODA", "GANDHINAGAR", "JAMNAGAR", "JUNAGADH", "KALOL", "KUTCH", "MEHSANA", "NADIAD", "NAVSARI", "PATAN", "PORBAND", "RAJKOT", "SANAND", "SURAT", "SURENDRANAGAR", "VALSAD", "VAPI", "VIRAMGAM"})
        Me.cmbcitytownvillage.Location = New System.Drawing.Point(142, 122)
        Me.cmbcitytownvillage.Name = "cmbcitytownvillage"
        Me.cmbcitytownvillage.Size = New System.Drawing.Size(175, 21)
        Me.cmbcitytownvillage.Sorted = True
        Me.cmbcitytownvillage.TabIndex = 3
        Me.cmbcitytownvillage.Tag = "CityTownVillage"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 16)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "City/Town/Village"
        '
        'TXTADDRESS
        '
        Me.TXTADDRESS.Location = New System.Drawing.Point(142, 65)
        Me.TXTADDRESS.Name = "TXTADDRESS"
        Me.TXTADDRESS.Size = New System.Drawing.Size(174, 20)
        Me.TXTADDRESS.TabIndex = 1
        Me.TXTADDRESS.Tag = "name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 18)
        Me.Label4.TabIndex = 34
        Me.Label4.Tag = ""
        Me.Label4.Text = "Address"
        '
        'dgvviewall
        '
        Me.dgvviewall.AllowUserToAddRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvviewall.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvviewall.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvviewall.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvviewall.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvviewall.EnableHeadersVisualStyles = False
        Me.dgvviewall.Location = New System.Drawing.Point(10, 326)
        Me.dgvviewall.Name = "dgvviewall"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvviewall.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvviewall.RowHeadersVisible = False
        Me.dgvviewall.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.RosyBrown
        Me.dgvviewall.Size = New System.Drawing.Size(678, 282)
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
        Me.txtsearch.Location = New System.Drawing.Point(142, 296)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(174, 20)
        Me.txtsearch.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 298)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 18)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Search"
        '
        'pboxdownarrow
        '
        Me.pboxdownarrow.Image = My.Resources.Resources._2dowarrow_32
        Me.pboxdownarrow.Location = New System.Drawing.Point(527, 136)
        Me.pboxdownarrow.Name = "pboxdownarrow"
        Me.pboxdownarrow.Size = New System.Drawing.Size(31, 34)
        Me.pboxdownarrow.TabIndex = 28
        Me.pboxdownarrow.TabStop = False
        Me.pboxdownarrow.Visible = False
        '
        'pboxrightarrow
        '
        Me.pboxrightarrow.Image = My.Resources.Resources._2rightarrow_32
        Me.pboxrightarrow.Location = New System.Drawing.Point(527, 137)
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
        Me.Label15.Location = New System.Drawing.Point(401, 145)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 18)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "View All"
        Me.Label15.Visible = False
        '
        'txtfamilyname
        '
        Me.txtfamilyname.Location = New System.Drawing.Point(142, 37)
        Me.txtfamilyname.Name = "txtfamilyname"
        Me.txtfamilyname.Size = New System.Drawing.Size(174, 20)
        Me.txtfamilyname.TabIndex = 0
        Me.txtfamilyname.Tag = "name"
        '
        'txtfamilyid
        '
        Me.txtfamilyid.Location = New System.Drawing.Point(142, 10)
        Me.txtfamilyid.Name = "txtfamilyid"
        Me.txtfamilyid.ReadOnly = True
        Me.txtfamilyid.Size = New System.Drawing.Size(174, 20)
        Me.txtfamilyid.TabIndex = 9
        Me.txtfamilyid.Tag = "id"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Family Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Family ID"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.line
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 280)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(691, 10)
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
        Me.Label1.Size = New System.Drawing.Size(147, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Family Master"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbladd
        '
        Me.lbladd.AutoSize = True
        Me.lbladd.BackColor = System.Drawing.Color.Transparent
        Me.lbladd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbladd.ForeColor = System.Drawing.Color.White
        Me.lbladd.Location = New System.Drawing.Point(11, 85)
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
        Me.lblclose.Location = New System.Drawing.Point(259, 84)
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
        'pboxdelete
        '
        Me.pboxdelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxdelete.Image = My.Resources.Resources.delete
        Me.pboxdelete.Location = New System.Drawing.Point(187, 38)
        Me.pboxdelete.Name = "pboxdelete"
        Me.pboxdelete.Size = New System.Drawing.Size(50, 56)
        Me.pboxdelete.TabIndex = 6
        Me.pboxdelete.TabStop = False
        '
        'pboxclose
        '
        Me.pboxclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxclose.Image = My.Resources.Resources._1281791042_fileclose
        Me.pboxclose.Location = New System.Drawing.Point(257, 41)
        Me.pboxclose.Name = "pboxclose"
        Me.pboxclose.Size = New System.Drawing.Size(42, 40)
        Me.pboxclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pboxclose.TabIndex = 5
        Me.pboxclose.TabStop = False
        '
        'pboxadd
        '
        Me.pboxadd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxadd.Image = My.Resources.Resources.iFolder_add_icon
        Me.pboxadd.Location = New System.Drawing.Point(9, 42)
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
        Me.pboxsave.Location = New System.Drawing.Point(65, 39)
        Me.pboxsave.Name = "pboxsave"
        Me.pboxsave.Size = New System.Drawing.Size(49, 56)
        Me.pboxsave.TabIndex = 3
        Me.pboxsave.TabStop = False
        '
        'pboxedit
        '
        Me.pboxedit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxedit.Image = My.Resources.Resources.Edit
        Me.pboxedit.Location = New System.Drawing.Point(122, 38)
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
        Me.PictureBox2.Size = New System.Drawing.Size(699, 10)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 34
        Me.PictureBox2.TabStop = False
        '
        'Timer1
        '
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
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SaveToolStripMenuItem.Text = "save"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.EditToolStripMenuItem.Text = "edit"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.DeleteToolStripMenuItem.Text = "delete"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CloseToolStripMenuItem.Text = "close"
        '
        'frmfamilymaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(707, 721)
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
        Me.KeyPreview = True
        Me.Name = "frmfamilymaster"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Family Master"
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
    Friend WithEvents txtfamilyname As System.Windows.Forms.TextBox
    Friend WithEvents txtfamilyid As System.Windows.Forms.TextBox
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
    Friend WithEvents TXTADDRESS As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbcitytownvillage As System.Windows.Forms.ComboBox
    Friend WithEvents txtstate As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtcontact As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtcountry As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtarea As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TXTPAN As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtpin As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
