Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmdoctormaster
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
        Me.txtregno = New System.Windows.Forms.TextBox
        Me.txtdegree = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmbdept = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.dgvviewall = New System.Windows.Forms.DataGridView
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.txtsearch = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.pboxdownarrow = New System.Windows.Forms.PictureBox
        Me.pboxrightarrow = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtwebsite = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtfax = New System.Windows.Forms.TextBox
        Me.txtemail = New System.Windows.Forms.TextBox
        Me.txtcountry = New System.Windows.Forms.TextBox
        Me.txtpin = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtcontactno = New System.Windows.Forms.TextBox
        Me.txtstate = New System.Windows.Forms.TextBox
        Me.txtcitytownvillage = New System.Windows.Forms.TextBox
        Me.txtaddress = New System.Windows.Forms.TextBox
        Me.txtspeclization = New System.Windows.Forms.TextBox
        Me.txtdesignation = New System.Windows.Forms.TextBox
        Me.txtdoctername = New System.Windows.Forms.TextBox
        Me.txtdocterid = New System.Windows.Forms.TextBox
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
        Me.Panel1.Controls.Add(Me.txtregno)
        Me.Panel1.Controls.Add(Me.txtdegree)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.cmbdept)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.dgvviewall)
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Controls.Add(Me.txtsearch)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.pboxdownarrow)
        Me.Panel1.Controls.Add(Me.pboxrightarrow)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtwebsite)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtfax)
        Me.Panel1.Controls.Add(Me.txtemail)
        Me.Panel1.Controls.Add(Me.txtcountry)
        Me.Panel1.Controls.Add(Me.txtpin)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtcontactno)
        Me.Panel1.Controls.Add(Me.txtstate)
        Me.Panel1.Controls.Add(Me.txtcitytownvillage)
        Me.Panel1.Controls.Add(Me.txtaddress)
        Me.Panel1.Controls.Add(Me.txtspeclization)
        Me.Panel1.Controls.Add(Me.txtdesignation)
        Me.Panel1.Controls.Add(Me.txtdoctername)
        Me.Panel1.Controls.Add(Me.txtdocterid)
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
        Me.Panel1.Size = New System.Drawing.Size(634, 609)
        Me.Panel1.TabIndex = 0
        '
        'txtregno
        '
        Me.txtregno.Location = New System.Drawing.Point(133, 116)
        Me.txtregno.Name = "txtregno"
        Me.txtregno.Size = New System.Drawing.Size(147, 20)
        Me.txtregno.TabIndex = 12
        Me.txtregno.Tag = "RegNo"
        '
        'txtdegree
        '
        Me.txtdegree.Location = New System.Drawing.Point(133, 86)
        Me.txtdegree.Name = "txtdegree"
        Me.txtdegree.Size = New System.Drawing.Size(147, 20)
        Me.txtdegree.TabIndex = 11
        Me.txtdegree.Tag = "Degree"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(7, 115)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 18)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "Reg. No."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(7, 85)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 18)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Degree"
        '
        'cmbdept
        '
        Me.cmbdept.FormattingEnabled = True
        Me.cmbdept.Location = New System.Drawing.Point(396, 83)
        Me.cmbdept.Name = "cmbdept"
        Me.cmbdept.Size = New System.Drawing.Size(154, 21)
        Me.cmbdept.TabIndex = 19
        Me.cmbdept.Tag = "Department"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(298, 86)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 18)
        Me.Label17.TabIndex = 36
        Me.Label17.Tag = "Address"
        Me.Label17.Text = "Department"
        '
        'dgvviewall
        '
        Me.dgvviewall.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvviewall.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvviewall.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvviewall.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvviewall.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvviewall.EnableHeadersVisualStyles = False
        Me.dgvviewall.Location = New System.Drawing.Point(10, 326)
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
        Me.dgvviewall.Size = New System.Drawing.Size(619, 278)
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
        Me.txtsearch.Location = New System.Drawing.Point(133, 297)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(147, 20)
        Me.txtsearch.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 299)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 18)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Search"
        '
        'pboxdownarrow
        '
        Me.pboxdownarrow.Image = My.Resources.Resources._2dowarrow_32
        Me.pboxdownarrow.Location = New System.Drawing.Point(589, 296)
        Me.pboxdownarrow.Name = "pboxdownarrow"
        Me.pboxdownarrow.Size = New System.Drawing.Size(31, 34)
        Me.pboxdownarrow.TabIndex = 28
        Me.pboxdownarrow.TabStop = False
        Me.pboxdownarrow.Visible = False
        '
        'pboxrightarrow
        '
        Me.pboxrightarrow.Image = My.Resources.Resources._2rightarrow_32
        Me.pboxrightarrow.Location = New System.Drawing.Point(589, 297)
        Me.pboxrightarrow.Name = "pboxrightarrow"
        Me.pboxrightarrow.Size = New System.Drawing.Size(31, 34)
        Me.pboxrightarrow.TabIndex = 27
        Me.pboxrightarrow.TabStop = False
        Me.pboxrightarrow.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(463, 305)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 18)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "View All"
        Me.Label15.Visible = False
        '
        'txtwebsite
        '
        Me.txtwebsite.Location = New System.Drawing.Point(396, 230)
        Me.txtwebsite.Name = "txtwebsite"
        Me.txtwebsite.Size = New System.Drawing.Size(154, 20)
        Me.txtwebsite.TabIndex = 24
        Me.txtwebsite.Tag = "Website"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(351, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 18)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Fax"
        '
        'txtfax
        '
        Me.txtfax.Location = New System.Drawing.Point(396, 116)
        Me.txtfax.Name = "txtfax"
        Me.txtfax.Size = New System.Drawing.Size(154, 20)
        Me.txtfax.TabIndex = 20
        Me.txtfax.Tag = "Fax"
        '
        'txtemail
        '
        Me.txtemail.Location = New System.Drawing.Point(396, 201)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(154, 20)
        Me.txtemail.TabIndex = 23
        Me.txtemail.Tag = "Email"
        '
        'txtcountry
        '
        Me.txtcountry.Location = New System.Drawing.Point(396, 173)
        Me.txtcountry.Name = "txtcountry"
        Me.txtcountry.Size = New System.Drawing.Size(154, 20)
        Me.txtcountry.TabIndex = 22
        Me.txtcountry.Tag = "Country"
        '
        'txtpin
        '
        Me.txtpin.Location = New System.Drawing.Point(396, 144)
        Me.txtpin.Name = "txtpin"
        Me.txtpin.Size = New System.Drawing.Size(154, 20)
        Me.txtpin.TabIndex = 21
        Me.txtpin.Tag = "pin"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(323, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 18)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Website"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(338, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 18)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Email"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(323, 175)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 18)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Country"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(352, 145)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 18)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Pin"
        '
        'txtcontactno
        '
        Me.txtcontactno.Location = New System.Drawing.Point(396, 57)
        Me.txtcontactno.Name = "txtcontactno"
        Me.txtcontactno.Size = New System.Drawing.Size(154, 20)
        Me.txtcontactno.TabIndex = 18
        Me.txtcontactno.Tag = "contactno"
        '
        'txtstate
        '
        Me.txtstate.Location = New System.Drawing.Point(396, 26)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(154, 20)
        Me.txtstate.TabIndex = 17
        Me.txtstate.Tag = "State"
        '
        'txtcitytownvillage
        '
        Me.txtcitytownvillage.Location = New System.Drawing.Point(133, 227)
        Me.txtcitytownvillage.Name = "txtcitytownvillage"
        Me.txtcitytownvillage.Size = New System.Drawing.Size(147, 20)
        Me.txtcitytownvillage.TabIndex = 16
        Me.txtcitytownvillage.Tag = "Citytownvillage"
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(133, 199)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(147, 20)
        Me.txtaddress.TabIndex = 15
        Me.txtaddress.Tag = "Address"
        '
        'txtspeclization
        '
        Me.txtspeclization.Location = New System.Drawing.Point(133, 173)
        Me.txtspeclization.Name = "txtspeclization"
        Me.txtspeclization.Size = New System.Drawing.Size(147, 20)
        Me.txtspeclization.TabIndex = 14
        Me.txtspeclization.Tag = "Specialization"
        '
        'txtdesignation
        '
        Me.txtdesignation.Location = New System.Drawing.Point(133, 143)
        Me.txtdesignation.Name = "txtdesignation"
        Me.txtdesignation.Size = New System.Drawing.Size(147, 20)
        Me.txtdesignation.TabIndex = 13
        Me.txtdesignation.Tag = "Designation"
        '
        'txtdoctername
        '
        Me.txtdoctername.Location = New System.Drawing.Point(133, 57)
        Me.txtdoctername.Name = "txtdoctername"
        Me.txtdoctername.Size = New System.Drawing.Size(147, 20)
        Me.txtdoctername.TabIndex = 10
        Me.txtdoctername.Tag = "Name"
        '
        'txtdocterid
        '
        Me.txtdocterid.Location = New System.Drawing.Point(133, 26)
        Me.txtdocterid.Name = "txtdocterid"
        Me.txtdocterid.ReadOnly = True
        Me.txtdocterid.Size = New System.Drawing.Size(147, 20)
        Me.txtdocterid.TabIndex = 9
        Me.txtdocterid.Tag = "id"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(307, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 18)
        Me.Label6.TabIndex = 8
        Me.Label6.Tag = "Contactno"
        Me.Label6.Text = "Contact No"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(340, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 18)
        Me.Label7.TabIndex = 7
        Me.Label7.Tag = "State"
        Me.Label7.Text = "State"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 18)
        Me.Label8.TabIndex = 6
        Me.Label8.Tag = "CityTownVillage"
        Me.Label8.Text = "City/Town/village"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 198)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 18)
        Me.Label9.TabIndex = 5
        Me.Label9.Tag = "Address"
        Me.Label9.Text = "Address"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 18)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Specialization"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 18)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Designation"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Doctor ID"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.line
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 280)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(630, 10)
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
        Me.Label1.Text = "Doctor Master"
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
        Me.lbledit.Location = New System.Drawing.Point(131, 84)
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
        Me.lblsave.Location = New System.Drawing.Point(67, 84)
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
        Me.pboxdelete.Location = New System.Drawing.Point(190, 38)
        Me.pboxdelete.Name = "pboxdelete"
        Me.pboxdelete.Size = New System.Drawing.Size(46, 56)
        Me.pboxdelete.TabIndex = 6
        Me.pboxdelete.TabStop = False
        '
        'pboxclose
        '
        Me.pboxclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxclose.Image = My.Resources.Resources._1281791042_fileclose1
        Me.pboxclose.Location = New System.Drawing.Point(257, 42)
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
        Me.pboxsave.Location = New System.Drawing.Point(62, 38)
        Me.pboxsave.Name = "pboxsave"
        Me.pboxsave.Size = New System.Drawing.Size(50, 56)
        Me.pboxsave.TabIndex = 3
        Me.pboxsave.TabStop = False
        '
        'pboxedit
        '
        Me.pboxedit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxedit.Image = My.Resources.Resources.Edit
        Me.pboxedit.Location = New System.Drawing.Point(120, 37)
        Me.pboxedit.Name = "pboxedit"
        Me.pboxedit.Size = New System.Drawing.Size(48, 56)
        Me.pboxedit.TabIndex = 2
        Me.pboxedit.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.line
        Me.PictureBox2.Location = New System.Drawing.Point(0, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(565, 10)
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
        'frmdoctormaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(650, 721)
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
        Me.KeyPreview = True
        Me.Name = "frmdoctormaster"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Doctor Master"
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
    Friend WithEvents txtcontactno As System.Windows.Forms.TextBox
    Friend WithEvents txtstate As System.Windows.Forms.TextBox
    Friend WithEvents txtcitytownvillage As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtspeclization As System.Windows.Forms.TextBox
    Friend WithEvents txtdesignation As System.Windows.Forms.TextBox
    Friend WithEvents txtdoctername As System.Windows.Forms.TextBox
    Friend WithEvents txtdocterid As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtfax As System.Windows.Forms.TextBox
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents txtcountry As System.Windows.Forms.TextBox
    Friend WithEvents txtpin As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtwebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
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
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmbdept As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents txtdegree As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
End Namespace
