Namespace gp
Partial Class Setting
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setting))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btncancel = New EnhancedGlassButton.GlassButton
        Me.btnsave = New EnhancedGlassButton.GlassButton
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label41 = New System.Windows.Forms.Label
        Me.ComboBoxUserHeader = New System.Windows.Forms.ComboBox
        Me.GlassButtonImageHeader = New EnhancedGlassButton.GlassButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbpageheader = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GlassButton4 = New EnhancedGlassButton.GlassButton
        Me.GlassButton3 = New EnhancedGlassButton.GlassButton
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.ComboBoxUserMargin = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmbpage = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.rightmargin = New System.Windows.Forms.NumericUpDown
        Me.bottommargin = New System.Windows.Forms.NumericUpDown
        Me.leftmargin = New System.Windows.Forms.NumericUpDown
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GlassButton6 = New EnhancedGlassButton.GlassButton
        Me.GlassButton5 = New EnhancedGlassButton.GlassButton
        Me.topmargin = New System.Windows.Forms.NumericUpDown
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbdruser = New System.Windows.Forms.ComboBox
        Me.GlassButton7 = New EnhancedGlassButton.GlassButton
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBoxAppointment = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBoxCompany = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.ComboBoxSMSFormat = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBoxPEID = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBoxTemplateID = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBoxSenderID = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.ComboBoxMedicineSMS = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBoxDefaultRxSMS = New System.Windows.Forms.TextBox
        Me.ButtonRxSMSDefault = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.ComboBoxSMS = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtsmspassword = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtsmsusername = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.btnopdedit = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbuseropdedit = New System.Windows.Forms.ComboBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Button3 = New System.Windows.Forms.Button
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.bthpathsave = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtserverpath = New System.Windows.Forms.TextBox
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label25 = New System.Windows.Forms.Label
        Me.ButtonNew = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.dgvcop = New System.Windows.Forms.DataGridView
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBoxValueCOP = New System.Windows.Forms.TextBox
        Me.GroupBoxCOPType = New System.Windows.Forms.GroupBox
        Me.RadioButtonAmount = New System.Windows.Forms.RadioButton
        Me.RadioButtonPercentage = New System.Windows.Forms.RadioButton
        Me.cmbreferrnalcop = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.ButtonMedicineType = New System.Windows.Forms.Button
        Me.ButtonDrugComposition = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.ComboBoxDrugComposition = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmnmedtype = New System.Windows.Forms.ComboBox
        Me.GlassButton8 = New EnhancedGlassButton.GlassButton
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.ButtonReceipt = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.ComboBoxReceipt = New System.Windows.Forms.ComboBox
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.ButtonClearMaster = New System.Windows.Forms.Button
        Me.ComboBoxMaster = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.ComboBoxCurrency = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.ButtonAutoRemarks = New System.Windows.Forms.Button
        Me.Label46 = New System.Windows.Forms.Label
        Me.ComboBoxAutoRemarks = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GlassButton1 = New EnhancedGlassButton.GlassButton
        Me.GlassButton2 = New EnhancedGlassButton.GlassButton
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.rightmargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bottommargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leftmargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.topmargin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.dgvcop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCOPType.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Location = New System.Drawing.Point(2, -1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(823, 394)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btncancel)
        Me.TabPage1.Controls.Add(Me.btnsave)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(815, 368)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Visit Duration"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btncancel
        '
        Me.btncancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncancel.ForeColor = System.Drawing.Color.Black
        Me.btncancel.GlowColor = System.Drawing.Color.Red
        Me.btncancel.Location = New System.Drawing.Point(460, 312)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btncancel.Size = New System.Drawing.Size(79, 29)
        Me.btncancel.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btncancel.TabIndex = 94
        Me.btncancel.Text = "Close"
        '
        'btnsave
        '
        Me.btnsave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.ForeColor = System.Drawing.Color.Black
        Me.btnsave.GlowColor = System.Drawing.Color.Red
        Me.btnsave.Location = New System.Drawing.Point(365, 312)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsave.Size = New System.Drawing.Size(79, 29)
        Me.btnsave.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnsave.TabIndex = 93
        Me.btnsave.Text = "Save"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(294, 26)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(262, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter the duration period of visit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "New case become old after This Period."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.ComboBoxUserHeader)
        Me.TabPage2.Controls.Add(Me.GlassButtonImageHeader)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.cmbpageheader)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GlassButton4)
        Me.TabPage2.Controls.Add(Me.GlassButton3)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(815, 368)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Report Setting"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(31, 21)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(37, 15)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "User"
        '
        'ComboBoxUserHeader
        '
        Me.ComboBoxUserHeader.FormattingEnabled = True
        Me.ComboBoxUserHeader.Location = New System.Drawing.Point(72, 19)
        Me.ComboBoxUserHeader.Name = "ComboBoxUserHeader"
        Me.ComboBoxUserHeader.Size = New System.Drawing.Size(109, 21)
        Me.ComboBoxUserHeader.TabIndex = 25
        '
        'GlassButtonImageHeader
        '
        Me.GlassButtonImageHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.GlassButtonImageHeader.ForeColor = System.Drawing.Color.Black
        Me.GlassButtonImageHeader.GlowColor = System.Drawing.Color.Red
        Me.GlassButtonImageHeader.Location = New System.Drawing.Point(242, 213)
        Me.GlassButtonImageHeader.Name = "GlassButtonImageHeader"
        Me.GlassButtonImageHeader.OuterBorderColor = System.Drawing.Color.Red
        Me.GlassButtonImageHeader.Size = New System.Drawing.Size(134, 31)
        Me.GlassButtonImageHeader.TabIndex = 24
        Me.GlassButtonImageHeader.Text = "Image Header"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(28, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 15)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Page"
        '
        'cmbpageheader
        '
        Me.cmbpageheader.FormattingEnabled = True
        Me.cmbpageheader.Items.AddRange(New Object() {"A4", "A5"})
        Me.cmbpageheader.Location = New System.Drawing.Point(72, 43)
        Me.cmbpageheader.Name = "cmbpageheader"
        Me.cmbpageheader.Size = New System.Drawing.Size(109, 21)
        Me.cmbpageheader.TabIndex = 22
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(71, 143)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(179, 53)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Report Header"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(95, 28)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Disable"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(13, 28)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(64, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Enable"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GlassButton4
        '
        Me.GlassButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.GlassButton4.ForeColor = System.Drawing.Color.Black
        Me.GlassButton4.GlowColor = System.Drawing.Color.Red
        Me.GlassButton4.Location = New System.Drawing.Point(158, 213)
        Me.GlassButton4.Name = "GlassButton4"
        Me.GlassButton4.OuterBorderColor = System.Drawing.Color.Red
        Me.GlassButton4.Size = New System.Drawing.Size(78, 31)
        Me.GlassButton4.TabIndex = 7
        Me.GlassButton4.Text = "Close"
        '
        'GlassButton3
        '
        Me.GlassButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.GlassButton3.ForeColor = System.Drawing.Color.Black
        Me.GlassButton3.GlowColor = System.Drawing.Color.Red
        Me.GlassButton3.Location = New System.Drawing.Point(71, 213)
        Me.GlassButton3.Name = "GlassButton3"
        Me.GlassButton3.OuterBorderColor = System.Drawing.Color.Red
        Me.GlassButton3.Size = New System.Drawing.Size(78, 31)
        Me.GlassButton3.TabIndex = 6
        Me.GlassButton3.Text = "Save"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(72, 112)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(714, 20)
        Me.TextBox3.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TextBox3, "Enter Second sub-Heading of Report (Like Address,Contact)")
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(72, 89)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(714, 20)
        Me.TextBox2.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBox2, "Enter Second sub-Heading of Report (Like Address,Contact)")
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(72, 66)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(714, 20)
        Me.TextBox1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Enter Heading of Report (like clinic name)")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Header3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Header2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Header1"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.ComboBoxUserMargin)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.cmbpage)
        Me.TabPage5.Controls.Add(Me.Label12)
        Me.TabPage5.Controls.Add(Me.Label11)
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Controls.Add(Me.Label9)
        Me.TabPage5.Controls.Add(Me.rightmargin)
        Me.TabPage5.Controls.Add(Me.bottommargin)
        Me.TabPage5.Controls.Add(Me.leftmargin)
        Me.TabPage5.Controls.Add(Me.LinkLabel1)
        Me.TabPage5.Controls.Add(Me.GlassButton6)
        Me.TabPage5.Controls.Add(Me.GlassButton5)
        Me.TabPage5.Controls.Add(Me.topmargin)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(815, 368)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Report Margin"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(18, 101)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(125, 15)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "Footer size in inch"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(108, 23)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(37, 15)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "User"
        '
        'ComboBoxUserMargin
        '
        Me.ComboBoxUserMargin.FormattingEnabled = True
        Me.ComboBoxUserMargin.Location = New System.Drawing.Point(149, 21)
        Me.ComboBoxUserMargin.Name = "ComboBoxUserMargin"
        Me.ComboBoxUserMargin.Size = New System.Drawing.Size(109, 21)
        Me.ComboBoxUserMargin.TabIndex = 27
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(103, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 15)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "Page"
        '
        'cmbpage
        '
        Me.cmbpage.FormattingEnabled = True
        Me.cmbpage.Items.AddRange(New Object() {"A4", "A5"})
        Me.cmbpage.Location = New System.Drawing.Point(149, 48)
        Me.cmbpage.Name = "cmbpage"
        Me.cmbpage.Size = New System.Drawing.Size(109, 21)
        Me.cmbpage.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(44, 129)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Left size in inch"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(69, 320)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Bottom"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label11.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(142, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Right"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label10.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(131, 15)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Header size in inch"
        '
        'rightmargin
        '
        Me.rightmargin.DecimalPlaces = 1
        Me.rightmargin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.rightmargin.Location = New System.Drawing.Point(97, 266)
        Me.rightmargin.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.rightmargin.Name = "rightmargin"
        Me.rightmargin.Size = New System.Drawing.Size(40, 20)
        Me.rightmargin.TabIndex = 12
        Me.rightmargin.Visible = False
        '
        'bottommargin
        '
        Me.bottommargin.DecimalPlaces = 1
        Me.bottommargin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bottommargin.Location = New System.Drawing.Point(149, 101)
        Me.bottommargin.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.bottommargin.Name = "bottommargin"
        Me.bottommargin.Size = New System.Drawing.Size(109, 20)
        Me.bottommargin.TabIndex = 11
        '
        'leftmargin
        '
        Me.leftmargin.DecimalPlaces = 1
        Me.leftmargin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.leftmargin.Location = New System.Drawing.Point(149, 127)
        Me.leftmargin.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.leftmargin.Name = "leftmargin"
        Me.leftmargin.Size = New System.Drawing.Size(109, 20)
        Me.leftmargin.TabIndex = 10
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(502, 10)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(45, 13)
        Me.LinkLabel1.TabIndex = 9
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Preview"
        '
        'GlassButton6
        '
        Me.GlassButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.GlassButton6.ForeColor = System.Drawing.Color.Black
        Me.GlassButton6.GlowColor = System.Drawing.Color.Red
        Me.GlassButton6.Location = New System.Drawing.Point(244, 166)
        Me.GlassButton6.Name = "GlassButton6"
        Me.GlassButton6.OuterBorderColor = System.Drawing.Color.Red
        Me.GlassButton6.Size = New System.Drawing.Size(78, 31)
        Me.GlassButton6.TabIndex = 8
        Me.GlassButton6.Text = "Close"
        '
        'GlassButton5
        '
        Me.GlassButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.GlassButton5.ForeColor = System.Drawing.Color.Black
        Me.GlassButton5.GlowColor = System.Drawing.Color.Red
        Me.GlassButton5.Location = New System.Drawing.Point(149, 166)
        Me.GlassButton5.Name = "GlassButton5"
        Me.GlassButton5.OuterBorderColor = System.Drawing.Color.Red
        Me.GlassButton5.Size = New System.Drawing.Size(78, 31)
        Me.GlassButton5.TabIndex = 7
        Me.GlassButton5.Text = "Save"
        '
        'topmargin
        '
        Me.topmargin.DecimalPlaces = 1
        Me.topmargin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.topmargin.Location = New System.Drawing.Point(149, 75)
        Me.topmargin.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.topmargin.Name = "topmargin"
        Me.topmargin.Size = New System.Drawing.Size(109, 20)
        Me.topmargin.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label18)
        Me.TabPage6.Controls.Add(Me.cmbdruser)
        Me.TabPage6.Controls.Add(Me.GlassButton7)
        Me.TabPage6.Controls.Add(Me.cmbdoctor)
        Me.TabPage6.Controls.Add(Me.Label13)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(815, 368)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Doctor"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(123, 58)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "User Name"
        '
        'cmbdruser
        '
        Me.cmbdruser.FormattingEnabled = True
        Me.cmbdruser.Location = New System.Drawing.Point(198, 55)
        Me.cmbdruser.Name = "cmbdruser"
        Me.cmbdruser.Size = New System.Drawing.Size(191, 21)
        Me.cmbdruser.TabIndex = 10
        '
        'GlassButton7
        '
        Me.GlassButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton7.ForeColor = System.Drawing.Color.Black
        Me.GlassButton7.GlowColor = System.Drawing.Color.Red
        Me.GlassButton7.Location = New System.Drawing.Point(198, 109)
        Me.GlassButton7.Name = "GlassButton7"
        Me.GlassButton7.OuterBorderColor = System.Drawing.Color.Red
        Me.GlassButton7.Size = New System.Drawing.Size(83, 24)
        Me.GlassButton7.TabIndex = 9
        Me.GlassButton7.Text = "Set default"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(198, 82)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(191, 21)
        Me.cmbdoctor.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(62, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Select Default Doctor"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label40)
        Me.TabPage7.Controls.Add(Me.TextBoxAppointment)
        Me.TabPage7.Controls.Add(Me.Label39)
        Me.TabPage7.Controls.Add(Me.TextBoxCompany)
        Me.TabPage7.Controls.Add(Me.Button6)
        Me.TabPage7.Controls.Add(Me.Label38)
        Me.TabPage7.Controls.Add(Me.ComboBoxSMSFormat)
        Me.TabPage7.Controls.Add(Me.Label37)
        Me.TabPage7.Controls.Add(Me.TextBoxPEID)
        Me.TabPage7.Controls.Add(Me.Label35)
        Me.TabPage7.Controls.Add(Me.TextBoxTemplateID)
        Me.TabPage7.Controls.Add(Me.Label36)
        Me.TabPage7.Controls.Add(Me.TextBoxSenderID)
        Me.TabPage7.Controls.Add(Me.Label34)
        Me.TabPage7.Controls.Add(Me.ComboBoxMedicineSMS)
        Me.TabPage7.Controls.Add(Me.Label33)
        Me.TabPage7.Controls.Add(Me.TextBoxDefaultRxSMS)
        Me.TabPage7.Controls.Add(Me.ButtonRxSMSDefault)
        Me.TabPage7.Controls.Add(Me.Button4)
        Me.TabPage7.Controls.Add(Me.Label28)
        Me.TabPage7.Controls.Add(Me.ComboBoxSMS)
        Me.TabPage7.Controls.Add(Me.Button1)
        Me.TabPage7.Controls.Add(Me.Label15)
        Me.TabPage7.Controls.Add(Me.txtsmspassword)
        Me.TabPage7.Controls.Add(Me.Label14)
        Me.TabPage7.Controls.Add(Me.txtsmsusername)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(815, 368)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "SMS"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(9, 121)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(146, 13)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "Appointment Contact Number"
        '
        'TextBoxAppointment
        '
        Me.TextBoxAppointment.Location = New System.Drawing.Point(158, 118)
        Me.TextBoxAppointment.MaxLength = 100
        Me.TextBoxAppointment.Name = "TextBoxAppointment"
        Me.TextBoxAppointment.Size = New System.Drawing.Size(238, 20)
        Me.TextBoxAppointment.TabIndex = 27
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(102, 100)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(51, 13)
        Me.Label39.TabIndex = 26
        Me.Label39.Text = "Company"
        '
        'TextBoxCompany
        '
        Me.TextBoxCompany.Location = New System.Drawing.Point(158, 97)
        Me.TextBoxCompany.MaxLength = 100
        Me.TextBoxCompany.Name = "TextBoxCompany"
        Me.TextBoxCompany.Size = New System.Drawing.Size(238, 20)
        Me.TextBoxCompany.TabIndex = 5
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(158, 238)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Save"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(90, 190)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 13)
        Me.Label38.TabIndex = 24
        Me.Label38.Text = "SMS Format"
        '
        'ComboBoxSMSFormat
        '
        Me.ComboBoxSMSFormat.FormattingEnabled = True
        Me.ComboBoxSMSFormat.Items.AddRange(New Object() {"appointment", "birthday", "followup", "registration", "vaccine", "promotional"})
        Me.ComboBoxSMSFormat.Location = New System.Drawing.Point(158, 187)
        Me.ComboBoxSMSFormat.Name = "ComboBoxSMSFormat"
        Me.ComboBoxSMSFormat.Size = New System.Drawing.Size(238, 21)
        Me.ComboBoxSMSFormat.TabIndex = 7
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(123, 79)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 13)
        Me.Label37.TabIndex = 22
        Me.Label37.Text = "PEID"
        '
        'TextBoxPEID
        '
        Me.TextBoxPEID.Location = New System.Drawing.Point(158, 76)
        Me.TextBoxPEID.MaxLength = 100
        Me.TextBoxPEID.Name = "TextBoxPEID"
        Me.TextBoxPEID.Size = New System.Drawing.Size(238, 20)
        Me.TextBoxPEID.TabIndex = 4
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(93, 212)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 13)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "TemplateID"
        '
        'TextBoxTemplateID
        '
        Me.TextBoxTemplateID.Location = New System.Drawing.Point(158, 209)
        Me.TextBoxTemplateID.MaxLength = 100
        Me.TextBoxTemplateID.Name = "TextBoxTemplateID"
        Me.TextBoxTemplateID.Size = New System.Drawing.Size(238, 20)
        Me.TextBoxTemplateID.TabIndex = 8
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(102, 58)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 13)
        Me.Label36.TabIndex = 18
        Me.Label36.Text = "SenderID"
        '
        'TextBoxSenderID
        '
        Me.TextBoxSenderID.Location = New System.Drawing.Point(158, 55)
        Me.TextBoxSenderID.Name = "TextBoxSenderID"
        Me.TextBoxSenderID.Size = New System.Drawing.Size(238, 20)
        Me.TextBoxSenderID.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(470, 40)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(77, 13)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "Medicine Type"
        '
        'ComboBoxMedicineSMS
        '
        Me.ComboBoxMedicineSMS.FormattingEnabled = True
        Me.ComboBoxMedicineSMS.Items.AddRange(New Object() {"Internal", "External", "Both"})
        Me.ComboBoxMedicineSMS.Location = New System.Drawing.Point(570, 37)
        Me.ComboBoxMedicineSMS.Name = "ComboBoxMedicineSMS"
        Me.ComboBoxMedicineSMS.Size = New System.Drawing.Size(238, 21)
        Me.ComboBoxMedicineSMS.TabIndex = 11
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(407, 19)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(157, 13)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Default Rx SMS Mobile Number"
        '
        'TextBoxDefaultRxSMS
        '
        Me.TextBoxDefaultRxSMS.Location = New System.Drawing.Point(570, 16)
        Me.TextBoxDefaultRxSMS.MaxLength = 10
        Me.TextBoxDefaultRxSMS.Name = "TextBoxDefaultRxSMS"
        Me.TextBoxDefaultRxSMS.Size = New System.Drawing.Size(238, 20)
        Me.TextBoxDefaultRxSMS.TabIndex = 10
        '
        'ButtonRxSMSDefault
        '
        Me.ButtonRxSMSDefault.Location = New System.Drawing.Point(570, 65)
        Me.ButtonRxSMSDefault.Name = "ButtonRxSMSDefault"
        Me.ButtonRxSMSDefault.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRxSMSDefault.TabIndex = 12
        Me.ButtonRxSMSDefault.Text = "Save"
        Me.ButtonRxSMSDefault.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(570, 122)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Save"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(443, 100)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(125, 13)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Patient Registration SMS"
        '
        'ComboBoxSMS
        '
        Me.ComboBoxSMS.FormattingEnabled = True
        Me.ComboBoxSMS.Items.AddRange(New Object() {"AUTO", "MANUAL"})
        Me.ComboBoxSMS.Location = New System.Drawing.Point(570, 95)
        Me.ComboBoxSMS.Name = "ComboBoxSMS"
        Me.ComboBoxSMS.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxSMS.TabIndex = 13
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(158, 144)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(101, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Password"
        '
        'txtsmspassword
        '
        Me.txtsmspassword.Location = New System.Drawing.Point(158, 34)
        Me.txtsmspassword.MaxLength = 100
        Me.txtsmspassword.Name = "txtsmspassword"
        Me.txtsmspassword.Size = New System.Drawing.Size(238, 20)
        Me.txtsmspassword.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(99, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Username"
        '
        'txtsmsusername
        '
        Me.txtsmsusername.Location = New System.Drawing.Point(158, 13)
        Me.txtsmsusername.Name = "txtsmsusername"
        Me.txtsmsusername.Size = New System.Drawing.Size(238, 20)
        Me.txtsmsusername.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button2)
        Me.TabPage8.Controls.Add(Me.btnopdedit)
        Me.TabPage8.Controls.Add(Me.Label17)
        Me.TabPage8.Controls.Add(Me.Label16)
        Me.TabPage8.Controls.Add(Me.cmbuseropdedit)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(815, 368)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "OPD"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(333, 79)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Allow"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnopdedit
        '
        Me.btnopdedit.Location = New System.Drawing.Point(226, 79)
        Me.btnopdedit.Name = "btnopdedit"
        Me.btnopdedit.Size = New System.Drawing.Size(101, 23)
        Me.btnopdedit.TabIndex = 4
        Me.btnopdedit.Text = "Do Not Allow"
        Me.btnopdedit.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(149, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Allow user to edit OPD Record ?"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(148, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "User Name"
        '
        'cmbuseropdedit
        '
        Me.cmbuseropdedit.FormattingEnabled = True
        Me.cmbuseropdedit.Location = New System.Drawing.Point(226, 41)
        Me.cmbuseropdedit.Name = "cmbuseropdedit"
        Me.cmbuseropdedit.Size = New System.Drawing.Size(182, 21)
        Me.cmbuseropdedit.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Button3)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(815, 368)
        Me.TabPage9.TabIndex = 6
        Me.TabPage9.Text = "Mail"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(18, 36)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 23)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "Mail Settings"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Label31)
        Me.TabPage10.Controls.Add(Me.TextBox7)
        Me.TabPage10.Controls.Add(Me.Label32)
        Me.TabPage10.Controls.Add(Me.Button5)
        Me.TabPage10.Controls.Add(Me.Label20)
        Me.TabPage10.Controls.Add(Me.bthpathsave)
        Me.TabPage10.Controls.Add(Me.Label19)
        Me.TabPage10.Controls.Add(Me.txtserverpath)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(815, 368)
        Me.TabPage10.TabIndex = 7
        Me.TabPage10.Text = "Gallery"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(25, 233)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(413, 39)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = "Ex. \\Server\Temp\" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: Share Temp(Patient Photo) Fo" & _
            "lder at Server Drive With Read / Write Permission"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(25, 210)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(353, 20)
        Me.TextBox7.TabIndex = 32
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(22, 191)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(265, 13)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "Type Server Temp(Patient Photo) Folder Path"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(393, 208)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(99, 23)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "Save Path"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(25, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(342, 39)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Eg: \\ServerComputername\Gallery\" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: Share Gallery Fo" & _
            "lder at Server Drive With Read/Write Permission"
        '
        'bthpathsave
        '
        Me.bthpathsave.Location = New System.Drawing.Point(396, 72)
        Me.bthpathsave.Name = "bthpathsave"
        Me.bthpathsave.Size = New System.Drawing.Size(96, 23)
        Me.bthpathsave.TabIndex = 7
        Me.bthpathsave.Text = "Save Path"
        Me.bthpathsave.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(22, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(188, 13)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Type Server Gallery Folder Path"
        '
        'txtserverpath
        '
        Me.txtserverpath.Location = New System.Drawing.Point(25, 74)
        Me.txtserverpath.Name = "txtserverpath"
        Me.txtserverpath.Size = New System.Drawing.Size(356, 20)
        Me.txtserverpath.TabIndex = 5
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Label25)
        Me.TabPage11.Controls.Add(Me.ButtonNew)
        Me.TabPage11.Controls.Add(Me.ButtonDelete)
        Me.TabPage11.Controls.Add(Me.ButtonSave)
        Me.TabPage11.Controls.Add(Me.dgvcop)
        Me.TabPage11.Controls.Add(Me.Label24)
        Me.TabPage11.Controls.Add(Me.TextBoxValueCOP)
        Me.TabPage11.Controls.Add(Me.GroupBoxCOPType)
        Me.TabPage11.Controls.Add(Me.cmbreferrnalcop)
        Me.TabPage11.Controls.Add(Me.Label23)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(815, 368)
        Me.TabPage11.TabIndex = 8
        Me.TabPage11.Text = "Referred COP"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(14, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(192, 13)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "Referral Cut of Payment Settings"
        '
        'ButtonNew
        '
        Me.ButtonNew.Location = New System.Drawing.Point(16, 224)
        Me.ButtonNew.Name = "ButtonNew"
        Me.ButtonNew.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNew.TabIndex = 28
        Me.ButtonNew.Text = "New"
        Me.ButtonNew.UseVisualStyleBackColor = True
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(177, 224)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDelete.TabIndex = 27
        Me.ButtonDelete.Text = "Delete"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(96, 224)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSave.TabIndex = 26
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'dgvcop
        '
        Me.dgvcop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvcop.Location = New System.Drawing.Point(286, 52)
        Me.dgvcop.Name = "dgvcop"
        Me.dgvcop.Size = New System.Drawing.Size(372, 304)
        Me.dgvcop.TabIndex = 25
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(14, 184)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Amount"
        '
        'TextBoxValueCOP
        '
        Me.TextBoxValueCOP.Location = New System.Drawing.Point(70, 181)
        Me.TextBoxValueCOP.Name = "TextBoxValueCOP"
        Me.TextBoxValueCOP.Size = New System.Drawing.Size(93, 20)
        Me.TextBoxValueCOP.TabIndex = 23
        '
        'GroupBoxCOPType
        '
        Me.GroupBoxCOPType.Controls.Add(Me.RadioButtonAmount)
        Me.GroupBoxCOPType.Controls.Add(Me.RadioButtonPercentage)
        Me.GroupBoxCOPType.Location = New System.Drawing.Point(17, 90)
        Me.GroupBoxCOPType.Name = "GroupBoxCOPType"
        Me.GroupBoxCOPType.Size = New System.Drawing.Size(244, 66)
        Me.GroupBoxCOPType.TabIndex = 22
        Me.GroupBoxCOPType.TabStop = False
        Me.GroupBoxCOPType.Text = "Type"
        '
        'RadioButtonAmount
        '
        Me.RadioButtonAmount.AutoSize = True
        Me.RadioButtonAmount.Location = New System.Drawing.Point(129, 30)
        Me.RadioButtonAmount.Name = "RadioButtonAmount"
        Me.RadioButtonAmount.Size = New System.Drawing.Size(61, 17)
        Me.RadioButtonAmount.TabIndex = 6
        Me.RadioButtonAmount.Text = "Amount"
        Me.RadioButtonAmount.UseVisualStyleBackColor = True
        '
        'RadioButtonPercentage
        '
        Me.RadioButtonPercentage.AutoSize = True
        Me.RadioButtonPercentage.Checked = True
        Me.RadioButtonPercentage.Location = New System.Drawing.Point(34, 30)
        Me.RadioButtonPercentage.Name = "RadioButtonPercentage"
        Me.RadioButtonPercentage.Size = New System.Drawing.Size(80, 17)
        Me.RadioButtonPercentage.TabIndex = 5
        Me.RadioButtonPercentage.TabStop = True
        Me.RadioButtonPercentage.Text = "Percentage"
        Me.RadioButtonPercentage.UseVisualStyleBackColor = True
        '
        'cmbreferrnalcop
        '
        Me.cmbreferrnalcop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbreferrnalcop.FormattingEnabled = True
        Me.cmbreferrnalcop.Location = New System.Drawing.Point(70, 52)
        Me.cmbreferrnalcop.Name = "cmbreferrnalcop"
        Me.cmbreferrnalcop.Size = New System.Drawing.Size(191, 21)
        Me.cmbreferrnalcop.TabIndex = 21
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(14, 55)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 13)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "Referral"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.ButtonMedicineType)
        Me.TabPage12.Controls.Add(Me.ButtonDrugComposition)
        Me.TabPage12.Controls.Add(Me.Label44)
        Me.TabPage12.Controls.Add(Me.ComboBoxDrugComposition)
        Me.TabPage12.Controls.Add(Me.Label27)
        Me.TabPage12.Controls.Add(Me.Label26)
        Me.TabPage12.Controls.Add(Me.cmnmedtype)
        Me.TabPage12.Controls.Add(Me.GlassButton8)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(815, 368)
        Me.TabPage12.TabIndex = 9
        Me.TabPage12.Text = "Prescription"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'ButtonMedicineType
        '
        Me.ButtonMedicineType.Location = New System.Drawing.Point(365, 41)
        Me.ButtonMedicineType.Name = "ButtonMedicineType"
        Me.ButtonMedicineType.Size = New System.Drawing.Size(75, 23)
        Me.ButtonMedicineType.TabIndex = 19
        Me.ButtonMedicineType.Text = "Save"
        Me.ButtonMedicineType.UseVisualStyleBackColor = True
        '
        'ButtonDrugComposition
        '
        Me.ButtonDrugComposition.Location = New System.Drawing.Point(365, 80)
        Me.ButtonDrugComposition.Name = "ButtonDrugComposition"
        Me.ButtonDrugComposition.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDrugComposition.TabIndex = 18
        Me.ButtonDrugComposition.Text = "Save"
        Me.ButtonDrugComposition.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(12, 83)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(137, 13)
        Me.Label44.TabIndex = 17
        Me.Label44.Text = "View Drug Composition"
        '
        'ComboBoxDrugComposition
        '
        Me.ComboBoxDrugComposition.FormattingEnabled = True
        Me.ComboBoxDrugComposition.Items.AddRange(New Object() {"ON", "OFF"})
        Me.ComboBoxDrugComposition.Location = New System.Drawing.Point(155, 80)
        Me.ComboBoxDrugComposition.Name = "ComboBoxDrugComposition"
        Me.ComboBoxDrugComposition.Size = New System.Drawing.Size(191, 21)
        Me.ComboBoxDrugComposition.TabIndex = 16
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(316, 13)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "Set default medicine type selection for prescribed medicine report."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(12, 46)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "Medicine Type"
        '
        'cmnmedtype
        '
        Me.cmnmedtype.FormattingEnabled = True
        Me.cmnmedtype.Items.AddRange(New Object() {"", "Internal", "External", "Both"})
        Me.cmnmedtype.Location = New System.Drawing.Point(155, 43)
        Me.cmnmedtype.Name = "cmnmedtype"
        Me.cmnmedtype.Size = New System.Drawing.Size(191, 21)
        Me.cmnmedtype.TabIndex = 13
        '
        'GlassButton8
        '
        Me.GlassButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton8.ForeColor = System.Drawing.Color.Black
        Me.GlassButton8.GlowColor = System.Drawing.Color.Red
        Me.GlassButton8.Location = New System.Drawing.Point(471, 40)
        Me.GlassButton8.Name = "GlassButton8"
        Me.GlassButton8.OuterBorderColor = System.Drawing.Color.Red
        Me.GlassButton8.Size = New System.Drawing.Size(83, 24)
        Me.GlassButton8.TabIndex = 12
        Me.GlassButton8.Text = "Set default"
        Me.GlassButton8.Visible = False
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.ButtonReceipt)
        Me.TabPage13.Controls.Add(Me.Label30)
        Me.TabPage13.Controls.Add(Me.Label29)
        Me.TabPage13.Controls.Add(Me.ComboBoxReceipt)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(815, 368)
        Me.TabPage13.TabIndex = 10
        Me.TabPage13.Text = "Receipt"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'ButtonReceipt
        '
        Me.ButtonReceipt.Location = New System.Drawing.Point(434, 29)
        Me.ButtonReceipt.Name = "ButtonReceipt"
        Me.ButtonReceipt.Size = New System.Drawing.Size(76, 23)
        Me.ButtonReceipt.TabIndex = 20
        Me.ButtonReceipt.Text = "Save"
        Me.ButtonReceipt.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(276, 34)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(143, 13)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "OPD/Consultation of Doctor."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(23, 34)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(117, 13)
        Me.Label29.TabIndex = 18
        Me.Label29.Text = "Generate OPD Receipt"
        '
        'ComboBoxReceipt
        '
        Me.ComboBoxReceipt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxReceipt.FormattingEnabled = True
        Me.ComboBoxReceipt.Items.AddRange(New Object() {"BEFORE", "AFTER"})
        Me.ComboBoxReceipt.Location = New System.Drawing.Point(146, 31)
        Me.ComboBoxReceipt.Name = "ComboBoxReceipt"
        Me.ComboBoxReceipt.Size = New System.Drawing.Size(124, 21)
        Me.ComboBoxReceipt.TabIndex = 16
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.ButtonClearMaster)
        Me.TabPage14.Controls.Add(Me.ComboBoxMaster)
        Me.TabPage14.Controls.Add(Me.Label72)
        Me.TabPage14.Controls.Add(Me.Label71)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(815, 368)
        Me.TabPage14.TabIndex = 11
        Me.TabPage14.Text = "Master"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'ButtonClearMaster
        '
        Me.ButtonClearMaster.Location = New System.Drawing.Point(78, 65)
        Me.ButtonClearMaster.Name = "ButtonClearMaster"
        Me.ButtonClearMaster.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClearMaster.TabIndex = 39
        Me.ButtonClearMaster.Text = "Clear"
        Me.ButtonClearMaster.UseVisualStyleBackColor = True
        '
        'ComboBoxMaster
        '
        Me.ComboBoxMaster.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMaster.FormattingEnabled = True
        Me.ComboBoxMaster.Items.AddRange(New Object() {"Medicine", "SpecialNotes", "Drug", "Company"})
        Me.ComboBoxMaster.Location = New System.Drawing.Point(78, 34)
        Me.ComboBoxMaster.Name = "ComboBoxMaster"
        Me.ComboBoxMaster.Size = New System.Drawing.Size(191, 21)
        Me.ComboBoxMaster.TabIndex = 38
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(16, 37)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(45, 13)
        Me.Label72.TabIndex = 37
        Me.Label72.Text = "Master"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(19, 11)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(137, 13)
        Me.Label71.TabIndex = 36
        Me.Label71.Text = "Clear the Masters Data"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Button7)
        Me.TabPage15.Controls.Add(Me.Label47)
        Me.TabPage15.Controls.Add(Me.ComboBoxCurrency)
        Me.TabPage15.Controls.Add(Me.Label45)
        Me.TabPage15.Controls.Add(Me.ButtonAutoRemarks)
        Me.TabPage15.Controls.Add(Me.Label46)
        Me.TabPage15.Controls.Add(Me.ComboBoxAutoRemarks)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(815, 368)
        Me.TabPage15.TabIndex = 12
        Me.TabPage15.Text = "Other"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(392, 46)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(76, 23)
        Me.Button7.TabIndex = 28
        Me.Button7.Text = "Save"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(7, 51)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(119, 13)
        Me.Label47.TabIndex = 27
        Me.Label47.Text = "Currency for receipt"
        '
        'ComboBoxCurrency
        '
        Me.ComboBoxCurrency.FormattingEnabled = True
        Me.ComboBoxCurrency.Items.AddRange(New Object() {"INR", "UGX", "USD"})
        Me.ComboBoxCurrency.Location = New System.Drawing.Point(250, 48)
        Me.ComboBoxCurrency.Name = "ComboBoxCurrency"
        Me.ComboBoxCurrency.Size = New System.Drawing.Size(124, 21)
        Me.ComboBoxCurrency.TabIndex = 26
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(485, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(292, 13)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "(Close the OPD Module if it opened for applying it)"
        '
        'ButtonAutoRemarks
        '
        Me.ButtonAutoRemarks.Location = New System.Drawing.Point(392, 19)
        Me.ButtonAutoRemarks.Name = "ButtonAutoRemarks"
        Me.ButtonAutoRemarks.Size = New System.Drawing.Size(76, 23)
        Me.ButtonAutoRemarks.TabIndex = 24
        Me.ButtonAutoRemarks.Text = "Save"
        Me.ButtonAutoRemarks.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(7, 24)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(225, 13)
        Me.Label46.TabIndex = 22
        Me.Label46.Text = "Auto load OPD Remarks of the Patient"
        '
        'ComboBoxAutoRemarks
        '
        Me.ComboBoxAutoRemarks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAutoRemarks.FormattingEnabled = True
        Me.ComboBoxAutoRemarks.Items.AddRange(New Object() {"YES", "NO"})
        Me.ComboBoxAutoRemarks.Location = New System.Drawing.Point(250, 21)
        Me.ComboBoxAutoRemarks.Name = "ComboBoxAutoRemarks"
        Me.ComboBoxAutoRemarks.Size = New System.Drawing.Size(124, 21)
        Me.ComboBoxAutoRemarks.TabIndex = 21
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.Gold
        Me.ToolTip1.IsBalloon = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(88, 110)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(421, 20)
        Me.TextBox4.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.TextBox4, "Enter Second sub-Heading of Report (Like Address,Contact)")
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(88, 69)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(421, 20)
        Me.TextBox5.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBox5, "Enter Second sub-Heading of Report (Like Address,Contact)")
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox6.Location = New System.Drawing.Point(88, 28)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(421, 20)
        Me.TextBox6.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBox6, "Enter Heading of Report (like clinic name)")
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GlassButton1)
        Me.TabPage3.Controls.Add(Me.GlassButton2)
        Me.TabPage3.Controls.Add(Me.NumericUpDown2)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(555, 250)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Visit Duration"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GlassButton1
        '
        Me.GlassButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton1.ForeColor = System.Drawing.Color.Black
        Me.GlassButton1.GlowColor = System.Drawing.Color.Red
        Me.GlassButton1.Location = New System.Drawing.Point(452, 177)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton1.Size = New System.Drawing.Size(79, 29)
        Me.GlassButton1.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton1.TabIndex = 94
        Me.GlassButton1.Text = "Close"
        '
        'GlassButton2
        '
        Me.GlassButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton2.ForeColor = System.Drawing.Color.Black
        Me.GlassButton2.GlowColor = System.Drawing.Color.Red
        Me.GlassButton2.Location = New System.Drawing.Point(357, 177)
        Me.GlassButton2.Name = "GlassButton2"
        Me.GlassButton2.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton2.Size = New System.Drawing.Size(79, 29)
        Me.GlassButton2.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton2.TabIndex = 93
        Me.GlassButton2.Text = "Save"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(294, 26)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown2.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(262, 30)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Enter the duration period of visit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "New case become old after This Period."
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox4)
        Me.TabPage4.Controls.Add(Me.TextBox5)
        Me.TabPage4.Controls.Add(Me.TextBox6)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(555, 250)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Report Setting"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Header3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Header2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Header1"
        '
        'Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 405)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Setting"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.rightmargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bottommargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leftmargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.topmargin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.dgvcop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCOPType.ResumeLayout(False)
        Me.GroupBoxCOPType.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
