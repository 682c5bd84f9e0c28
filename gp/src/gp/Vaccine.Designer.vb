Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vaccine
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vaccine))
        Me.grdvaccine = New System.Windows.Forms.DataGridView
        Me.VaccineName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DueOn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GivenOn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Age = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnsave = New EnhancedGlassButton.GlassButton
        Me.btnsearch = New EnhancedGlassButton.GlassButton
        Me.btnprint = New EnhancedGlassButton.GlassButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.patienname = New System.Windows.Forms.Label
        Me.bthpatient = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.patientid = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.visitno = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnclose = New EnhancedGlassButton.GlassButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbvaccine = New System.Windows.Forms.ComboBox
        Me.txtvdays = New System.Windows.Forms.TextBox
        Me.txtvyrs = New System.Windows.Forms.TextBox
        Me.txtvmonths = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.vaccinedate = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.dgvvaccine = New System.Windows.Forms.DataGridView
        Me.vname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vdate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.yrs = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.month = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.days = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbloldpatient = New System.Windows.Forms.Label
        Me.pboxoldpatient = New System.Windows.Forms.PictureBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.GlassButton1 = New EnhancedGlassButton.GlassButton
        CType(Me.grdvaccine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvvaccine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxoldpatient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdvaccine
        '
        Me.grdvaccine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdvaccine.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.grdvaccine.BackgroundColor = System.Drawing.Color.White
        Me.grdvaccine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grdvaccine.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdvaccine.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.grdvaccine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VaccineName, Me.DueOn, Me.GivenOn, Me.Weight, Me.Age, Me.Status, Me.id})
        ' Set after the columns: Mono's grid sizes the columns over rows that have no cells yet when set before.
        Me.grdvaccine.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdvaccine.DefaultCellStyle = DataGridViewCellStyle7
        Me.grdvaccine.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grdvaccine.Location = New System.Drawing.Point(3, 0)
        Me.grdvaccine.Name = "grdvaccine"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdvaccine.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grdvaccine.RowHeadersVisible = False
        Me.grdvaccine.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.grdvaccine.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.grdvaccine.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grdvaccine.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.grdvaccine.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdvaccine.ShowCellErrors = False
        Me.grdvaccine.ShowCellToolTips = False
        Me.grdvaccine.ShowEditingIcon = False
        Me.grdvaccine.Size = New System.Drawing.Size(334, 510)
        Me.grdvaccine.TabIndex = 13
        '
        'VaccineName
        '
        Me.VaccineName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.VaccineName.HeaderText = "Vaccine"
        Me.VaccineName.Name = "VaccineName"
        Me.VaccineName.ReadOnly = True
        Me.VaccineName.Width = 71
        '
        'DueOn
        '
        Me.DueOn.HeaderText = "Due On"
        Me.DueOn.Name = "DueOn"
        Me.DueOn.ReadOnly = True
        Me.DueOn.Width = 69
        '
        'GivenOn
        '
        Me.GivenOn.HeaderText = "Given Date"
        Me.GivenOn.Name = "GivenOn"
        Me.GivenOn.Visible = False
        Me.GivenOn.Width = 86
        '
        'Weight
        '
        Me.Weight.HeaderText = "Weight"
        Me.Weight.Name = "Weight"
        Me.Weight.Visible = False
        Me.Weight.Width = 66
        '
        'Age
        '
        Me.Age.HeaderText = "Age"
        Me.Age.Name = "Age"
        Me.Age.Visible = False
        Me.Age.Width = 51
        '
        'Status
        '
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.Visible = False
        Me.Status.Width = 43
        '
        'id
        '
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.Visible = False
        Me.id.Width = 40
        '
        'btnsave
        '
        Me.btnsave.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnsave.Image = My.Resources.Resources.save
        Me.btnsave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnsave.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnsave.Location = New System.Drawing.Point(103, 3)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsave.Size = New System.Drawing.Size(71, 56)
        Me.btnsave.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnsave.TabIndex = 2
        '
        'btnsearch
        '
        Me.btnsearch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsearch.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnsearch.Image = My.Resources.Resources.search_icon
        Me.btnsearch.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnsearch.Location = New System.Drawing.Point(189, 3)
        Me.btnsearch.Name = "btnsearch"
        Me.btnsearch.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsearch.Size = New System.Drawing.Size(71, 56)
        Me.btnsearch.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnsearch.TabIndex = 3
        '
        'btnprint
        '
        Me.btnprint.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprint.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnprint.Image = My.Resources.Resources.print_48
        Me.btnprint.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnprint.Location = New System.Drawing.Point(277, 3)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnprint.Size = New System.Drawing.Size(71, 56)
        Me.btnprint.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnprint.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.patienname)
        Me.GroupBox1.Controls.Add(Me.bthpatient)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.patientid)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(3, 86)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(785, 60)
        Me.GroupBox1.TabIndex = 113
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Patient Information"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(615, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 15)
        Me.Label11.TabIndex = 133
        Me.Label11.Text = "BirthDate"
        '
        'patienname
        '
        Me.patienname.AutoSize = True
        Me.patienname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.patienname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patienname.ForeColor = System.Drawing.Color.Blue
        Me.patienname.Location = New System.Drawing.Point(280, 26)
        Me.patienname.Name = "patienname"
        Me.patienname.Size = New System.Drawing.Size(2, 17)
        Me.patienname.TabIndex = 3
        ' Mono gives an auto-sized label with a border no room for its text when TextRenderer draws
        ' it (the program's default), and then draws none; drawn with GDI+ it is sized for its text.
        Me.patienname.UseCompatibleTextRendering = True
        '
        'bthpatient
        '
        Me.bthpatient.Enabled = False
        Me.bthpatient.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.bthpatient.Location = New System.Drawing.Point(688, 26)
        Me.bthpatient.Name = "bthpatient"
        Me.bthpatient.Size = New System.Drawing.Size(81, 20)
        Me.bthpatient.TabIndex = 132
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(180, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Patient Name"
        '
        'patientid
        '
        Me.patientid.AutoSize = True
        Me.patientid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.patientid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.patientid.ForeColor = System.Drawing.Color.Blue
        Me.patientid.Location = New System.Drawing.Point(85, 26)
        Me.patientid.Name = "patientid"
        Me.patientid.Size = New System.Drawing.Size(2, 17)
        Me.patientid.TabIndex = 1
        Me.patientid.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Patient ID"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(491, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 15)
        Me.Label4.TabIndex = 115
        Me.Label4.Text = "VisitNo."
        Me.Label4.Visible = False
        '
        'visitno
        '
        Me.visitno.AutoSize = True
        Me.visitno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.visitno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.visitno.ForeColor = System.Drawing.Color.Blue
        Me.visitno.Location = New System.Drawing.Point(549, 44)
        Me.visitno.Name = "visitno"
        Me.visitno.Size = New System.Drawing.Size(2, 17)
        Me.visitno.TabIndex = 114
        Me.visitno.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(121, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 15)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Save"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(200, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 117
        Me.Label5.Text = "Search"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(260, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 15)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "Print Schedule"
        '
        'btnclose
        '
        Me.btnclose.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnclose.Image = My.Resources.Resources.Close_48
        Me.btnclose.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnclose.Location = New System.Drawing.Point(363, 3)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnclose.Size = New System.Drawing.Size(71, 56)
        Me.btnclose.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnclose.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(380, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 15)
        Me.Label7.TabIndex = 120
        Me.Label7.Text = "Close"
        '
        'cmbvaccine
        '
        Me.cmbvaccine.FormattingEnabled = True
        Me.cmbvaccine.Location = New System.Drawing.Point(3, 190)
        Me.cmbvaccine.Name = "cmbvaccine"
        Me.cmbvaccine.Size = New System.Drawing.Size(121, 21)
        Me.cmbvaccine.TabIndex = 6
        '
        'txtvdays
        '
        Me.txtvdays.Location = New System.Drawing.Point(333, 190)
        Me.txtvdays.Name = "txtvdays"
        Me.txtvdays.Size = New System.Drawing.Size(30, 20)
        Me.txtvdays.TabIndex = 10
        '
        'txtvyrs
        '
        Me.txtvyrs.Location = New System.Drawing.Point(261, 190)
        Me.txtvyrs.Name = "txtvyrs"
        Me.txtvyrs.Size = New System.Drawing.Size(30, 20)
        Me.txtvyrs.TabIndex = 8
        '
        'txtvmonths
        '
        Me.txtvmonths.Location = New System.Drawing.Point(296, 190)
        Me.txtvmonths.Name = "txtvmonths"
        Me.txtvmonths.Size = New System.Drawing.Size(30, 20)
        Me.txtvmonths.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(377, 182)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 31)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(258, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 15)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Yrs/Month/Days"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 171)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 15)
        Me.Label9.TabIndex = 126
        Me.Label9.Text = "Vaccine"
        '
        'vaccinedate
        '
        Me.vaccinedate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.vaccinedate.Location = New System.Drawing.Point(142, 191)
        Me.vaccinedate.Name = "vaccinedate"
        Me.vaccinedate.Size = New System.Drawing.Size(100, 20)
        Me.vaccinedate.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(139, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 15)
        Me.Label10.TabIndex = 128
        Me.Label10.Text = "Date"
        '
        'dgvvaccine
        '
        Me.dgvvaccine.AllowUserToAddRows = False
        Me.dgvvaccine.AllowUserToDeleteRows = False
        Me.dgvvaccine.AllowUserToResizeRows = False
        Me.dgvvaccine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvvaccine.BackgroundColor = System.Drawing.Color.White
        Me.dgvvaccine.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvvaccine.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.vname, Me.vdate, Me.yrs, Me.month, Me.days})
        Me.dgvvaccine.Location = New System.Drawing.Point(3, 2)
        Me.dgvvaccine.Name = "dgvvaccine"
        Me.dgvvaccine.Size = New System.Drawing.Size(448, 508)
        Me.dgvvaccine.TabIndex = 12
        '
        'vname
        '
        Me.vname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vname.HeaderText = "Vaccine"
        Me.vname.Name = "vname"
        Me.vname.Width = 71
        '
        'vdate
        '
        Me.vdate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.vdate.HeaderText = "Given Date"
        Me.vdate.Name = "vdate"
        Me.vdate.Width = 86
        '
        'yrs
        '
        Me.yrs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.yrs.HeaderText = "Yrs"
        Me.yrs.Name = "yrs"
        Me.yrs.Width = 47
        '
        'month
        '
        Me.month.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.month.HeaderText = "Month"
        Me.month.Name = "month"
        Me.month.Width = 62
        '
        'days
        '
        Me.days.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.days.HeaderText = "Days"
        Me.days.Name = "days"
        Me.days.Width = 56
        '
        'lbloldpatient
        '
        Me.lbloldpatient.AutoSize = True
        Me.lbloldpatient.BackColor = System.Drawing.Color.Transparent
        Me.lbloldpatient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloldpatient.Location = New System.Drawing.Point(14, 63)
        Me.lbloldpatient.Name = "lbloldpatient"
        Me.lbloldpatient.Size = New System.Drawing.Size(82, 15)
        Me.lbloldpatient.TabIndex = 131
        Me.lbloldpatient.Text = "Regd. Patient"
        '
        'pboxoldpatient
        '
        Me.pboxoldpatient.BackColor = System.Drawing.Color.Transparent
        Me.pboxoldpatient.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pboxoldpatient.Image = My.Resources.Resources.oldpatient_48
        Me.pboxoldpatient.Location = New System.Drawing.Point(633, 12)
        Me.pboxoldpatient.Name = "pboxoldpatient"
        Me.pboxoldpatient.Size = New System.Drawing.Size(52, 56)
        Me.pboxoldpatient.TabIndex = 130
        Me.pboxoldpatient.TabStop = False
        Me.pboxoldpatient.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(446, 183)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 30)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Remove"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 219)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvvaccine)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.grdvaccine)
        Me.SplitContainer1.Size = New System.Drawing.Size(800, 513)
        Me.SplitContainer1.SplitterDistance = 455
        Me.SplitContainer1.TabIndex = 132
        '
        'GlassButton1
        '
        Me.GlassButton1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton1.GlowColor = System.Drawing.Color.Chartreuse
        Me.GlassButton1.Image = My.Resources.Resources.oldpatient_48
        Me.GlassButton1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GlassButton1.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButton1.Location = New System.Drawing.Point(12, 3)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton1.Size = New System.Drawing.Size(71, 56)
        Me.GlassButton1.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton1.TabIndex = 1
        '
        'Vaccine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.ClientSize = New System.Drawing.Size(800, 732)
        Me.Controls.Add(Me.GlassButton1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.visitno)
        Me.Controls.Add(Me.lbloldpatient)
        Me.Controls.Add(Me.pboxoldpatient)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.vaccinedate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtvmonths)
        Me.Controls.Add(Me.txtvyrs)
        Me.Controls.Add(Me.txtvdays)
        Me.Controls.Add(Me.cmbvaccine)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.btnsearch)
        Me.Controls.Add(Me.btnsave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Vaccine"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vaccine"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdvaccine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvvaccine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxoldpatient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdvaccine As System.Windows.Forms.DataGridView
    Friend WithEvents btnsave As EnhancedGlassButton.GlassButton
    Friend WithEvents btnsearch As EnhancedGlassButton.GlassButton
    Friend WithEvents btnprint As EnhancedGlassButton.GlassButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents visitno As System.Windows.Forms.Label
    Friend WithEvents patienname As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents patientid As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnclose As EnhancedGlassButton.GlassButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbvaccine As System.Windows.Forms.ComboBox
    Friend WithEvents txtvdays As System.Windows.Forms.TextBox
    Friend WithEvents txtvyrs As System.Windows.Forms.TextBox
    Friend WithEvents txtvmonths As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents vaccinedate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dgvvaccine As System.Windows.Forms.DataGridView
    Friend WithEvents VaccineName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueOn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GivenOn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lbloldpatient As System.Windows.Forms.Label
    Friend WithEvents pboxoldpatient As System.Windows.Forms.PictureBox
    Friend WithEvents vname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents yrs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents month As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents days As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents bthpatient As System.Windows.Forms.DateTimePicker
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GlassButton1 As EnhancedGlassButton.GlassButton
End Class
End Namespace
