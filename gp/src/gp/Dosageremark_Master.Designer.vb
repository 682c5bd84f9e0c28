Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dosageremark_Master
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dosageremark_Master))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.button1 = New System.Windows.Forms.PictureBox
        Me.btnsave = New EnhancedGlassButton.GlassButton
        Me.btndelete = New EnhancedGlassButton.GlassButton
        Me.btnedit = New EnhancedGlassButton.GlassButton
        Me.id1 = New System.Windows.Forms.Label
        Me.btnadd = New EnhancedGlassButton.GlassButton
        Me.txtenglish = New System.Windows.Forms.TextBox
        Me.txthindi = New System.Windows.Forms.TextBox
        Me.txtgujarati = New System.Windows.Forms.TextBox
        Me.btnclose = New EnhancedGlassButton.GlassButton
        Me.btncacel = New EnhancedGlassButton.GlassButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.grddosage = New System.Windows.Forms.DataGridView
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.English = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Gujarati = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hindi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.marathi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dose = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.value1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ISONE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Mname = New System.Windows.Forms.Label
        Me.cmbtype = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbdosage = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.qtperday = New System.Windows.Forms.NumericUpDown
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.txtmarathi = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbsearch = New System.Windows.Forms.ComboBox
        Me.btnsearch = New System.Windows.Forms.Button
        Me.btnrefresh = New System.Windows.Forms.Button
        Me.GlassButtonLoad = New EnhancedGlassButton.GlassButton
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.button1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grddosage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qtperday, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.board_icon_black
        Me.PictureBox1.Location = New System.Drawing.Point(689, 182)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 136
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'button1
        '
        Me.button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button1.Image = My.Resources.Resources.board_icon_black
        Me.button1.Location = New System.Drawing.Point(689, 149)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(45, 27)
        Me.button1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.button1.TabIndex = 135
        Me.button1.TabStop = False
        Me.button1.Visible = False
        '
        'btnsave
        '
        Me.btnsave.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnsave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnsave.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnsave.Location = New System.Drawing.Point(92, 7)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsave.Size = New System.Drawing.Size(80, 34)
        Me.btnsave.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnsave.TabIndex = 2
        Me.btnsave.Text = "Save"
        Me.btnsave.Visible = False
        '
        'btndelete
        '
        Me.btndelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.GlowColor = System.Drawing.Color.Chartreuse
        Me.btndelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btndelete.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btndelete.Location = New System.Drawing.Point(178, 7)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btndelete.Size = New System.Drawing.Size(80, 34)
        Me.btndelete.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btndelete.TabIndex = 3
        Me.btndelete.Text = "Delete"
        '
        'btnedit
        '
        Me.btnedit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnedit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnedit.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnedit.Location = New System.Drawing.Point(92, 7)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnedit.Size = New System.Drawing.Size(80, 34)
        Me.btnedit.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnedit.TabIndex = 130
        Me.btnedit.Text = "Edit"
        '
        'id1
        '
        Me.id1.AutoSize = True
        Me.id1.Location = New System.Drawing.Point(564, 24)
        Me.id1.Name = "id1"
        Me.id1.Size = New System.Drawing.Size(0, 13)
        Me.id1.TabIndex = 129
        Me.id1.Visible = False
        '
        'btnadd
        '
        Me.btnadd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnadd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnadd.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnadd.Location = New System.Drawing.Point(8, 7)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnadd.Size = New System.Drawing.Size(80, 34)
        Me.btnadd.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnadd.TabIndex = 1
        Me.btnadd.Text = "Add"
        '
        'txtenglish
        '
        Me.txtenglish.BackColor = System.Drawing.Color.White
        Me.txtenglish.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenglish.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtenglish.Location = New System.Drawing.Point(108, 119)
        Me.txtenglish.Multiline = True
        Me.txtenglish.Name = "txtenglish"
        Me.txtenglish.ReadOnly = True
        Me.txtenglish.Size = New System.Drawing.Size(544, 26)
        Me.txtenglish.TabIndex = 8
        '
        'txthindi
        '
        Me.txthindi.BackColor = System.Drawing.Color.White
        Me.txthindi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthindi.Font = New System.Drawing.Font("Hindi Saral-3", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthindi.Location = New System.Drawing.Point(108, 182)
        Me.txthindi.Name = "txthindi"
        Me.txthindi.ReadOnly = True
        Me.txthindi.Size = New System.Drawing.Size(544, 26)
        Me.txthindi.TabIndex = 10
        '
        'txtgujarati
        '
        Me.txtgujarati.BackColor = System.Drawing.Color.White
        Me.txtgujarati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtgujarati.Font = New System.Drawing.Font("Gujrati Saral-1", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgujarati.Location = New System.Drawing.Point(108, 148)
        Me.txtgujarati.Name = "txtgujarati"
        Me.txtgujarati.ReadOnly = True
        Me.txtgujarati.Size = New System.Drawing.Size(544, 31)
        Me.txtgujarati.TabIndex = 9
        '
        'btnclose
        '
        Me.btnclose.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnclose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnclose.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnclose.Location = New System.Drawing.Point(264, 7)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnclose.Size = New System.Drawing.Size(80, 34)
        Me.btnclose.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnclose.TabIndex = 4
        Me.btnclose.Text = "Close"
        '
        'btncacel
        '
        Me.btncacel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncacel.GlowColor = System.Drawing.Color.Chartreuse
        Me.btncacel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btncacel.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btncacel.Location = New System.Drawing.Point(264, 7)
        Me.btncacel.Name = "btncacel"
        Me.btncacel.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btncacel.Size = New System.Drawing.Size(80, 34)
        Me.btncacel.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btncacel.TabIndex = 133
        Me.btncacel.Text = "Cancel"
        Me.btncacel.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 124
        Me.Label3.Text = "English Remark"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 188)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 123
        Me.Label2.Text = "Hindi Remark"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "Gujarati Remark"
        '
        'grddosage
        '
        Me.grddosage.AllowUserToAddRows = False
        Me.grddosage.AllowUserToDeleteRows = False
        Me.grddosage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grddosage.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.grddosage.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.grddosage.BackgroundColor = System.Drawing.Color.White
        Me.grddosage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grddosage.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grddosage.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grddosage.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.English, Me.Gujarati, Me.Hindi, Me.marathi, Me.type, Me.Dose, Me.value1, Me.ISONE})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grddosage.DefaultCellStyle = DataGridViewCellStyle7
        Me.grddosage.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grddosage.Location = New System.Drawing.Point(0, 312)
        Me.grddosage.Name = "grddosage"
        Me.grddosage.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grddosage.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grddosage.RowHeadersVisible = False
        Me.grddosage.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.grddosage.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.grddosage.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grddosage.Size = New System.Drawing.Size(806, 334)
        Me.grddosage.TabIndex = 121
        '
        'id
        '
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Visible = False
        Me.id.Width = 40
        '
        'English
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.English.DefaultCellStyle = DataGridViewCellStyle3
        Me.English.HeaderText = "English Remarks"
        Me.English.Name = "English"
        Me.English.ReadOnly = True
        Me.English.Width = 111
        '
        'Gujarati
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Gujrati Saral-1", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gujarati.DefaultCellStyle = DataGridViewCellStyle4
        Me.Gujarati.HeaderText = "Gujarati Remarks"
        Me.Gujarati.Name = "Gujarati"
        Me.Gujarati.ReadOnly = True
        Me.Gujarati.Width = 113
        '
        'Hindi
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Hindi Saral-3", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hindi.DefaultCellStyle = DataGridViewCellStyle5
        Me.Hindi.HeaderText = "Hindi Remarks"
        Me.Hindi.Name = "Hindi"
        Me.Hindi.ReadOnly = True
        Me.Hindi.Width = 101
        '
        'marathi
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Marathi-Saras", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.marathi.DefaultCellStyle = DataGridViewCellStyle6
        Me.marathi.HeaderText = "Marathi Remarks"
        Me.marathi.Name = "marathi"
        Me.marathi.ReadOnly = True
        Me.marathi.Width = 112
        '
        'type
        '
        Me.type.HeaderText = "Medicine Type"
        Me.type.Name = "type"
        Me.type.ReadOnly = True
        Me.type.Width = 102
        '
        'Dose
        '
        Me.Dose.HeaderText = "dose"
        Me.Dose.Name = "Dose"
        Me.Dose.ReadOnly = True
        Me.Dose.Width = 55
        '
        'value1
        '
        Me.value1.HeaderText = "value"
        Me.value1.Name = "value1"
        Me.value1.ReadOnly = True
        Me.value1.Visible = False
        Me.value1.Width = 58
        '
        'ISONE
        '
        Me.ISONE.HeaderText = "ISONE"
        Me.ISONE.Name = "ISONE"
        Me.ISONE.ReadOnly = True
        Me.ISONE.Visible = False
        Me.ISONE.Width = 65
        '
        'Mname
        '
        Me.Mname.AutoSize = True
        Me.Mname.BackColor = System.Drawing.Color.Transparent
        Me.Mname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mname.Location = New System.Drawing.Point(2, 28)
        Me.Mname.Name = "Mname"
        Me.Mname.Size = New System.Drawing.Size(100, 15)
        Me.Mname.TabIndex = 137
        Me.Mname.Text = "Medicine Type"
        '
        'cmbtype
        '
        Me.cmbtype.BackColor = System.Drawing.Color.White
        Me.cmbtype.Enabled = False
        Me.cmbtype.FormattingEnabled = True
        Me.cmbtype.Location = New System.Drawing.Point(106, 25)
        Me.cmbtype.Name = "cmbtype"
        Me.cmbtype.Size = New System.Drawing.Size(190, 21)
        Me.cmbtype.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(311, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 15)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "Dosage"
        '
        'cmbdosage
        '
        Me.cmbdosage.BackColor = System.Drawing.Color.White
        Me.cmbdosage.Enabled = False
        Me.cmbdosage.FormattingEnabled = True
        Me.cmbdosage.Location = New System.Drawing.Point(373, 24)
        Me.cmbdosage.Name = "cmbdosage"
        Me.cmbdosage.Size = New System.Drawing.Size(158, 21)
        Me.cmbdosage.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(537, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 15)
        Me.Label5.TabIndex = 141
        Me.Label5.Text = "Qt. Per Day"
        '
        'qtperday
        '
        Me.qtperday.BackColor = System.Drawing.Color.White
        Me.qtperday.DecimalPlaces = 2
        Me.qtperday.Enabled = False
        Me.qtperday.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.qtperday.Location = New System.Drawing.Point(622, 25)
        Me.qtperday.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.qtperday.Name = "qtperday"
        Me.qtperday.ReadOnly = True
        Me.qtperday.Size = New System.Drawing.Size(48, 20)
        Me.qtperday.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.qtperday, "Enter The Dosage One Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For Example Type : Tablet   Dosage : 1-1-1 Qt. Per Day : 3")
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.StripAmpersands = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Dosage Remark"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(689, 26)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Take as one"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "If you want to take whole qt. as one" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "like Syrup,Oilntm" & _
                "ent,Cream.")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.txtmarathi)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Mname)
        Me.GroupBox1.Controls.Add(Me.qtperday)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cmbdosage)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbtype)
        Me.GroupBox1.Controls.Add(Me.id1)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(798, 189)
        Me.GroupBox1.TabIndex = 143
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Details"
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.board_icon_black
        Me.PictureBox2.Location = New System.Drawing.Point(687, 157)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 148
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'txtmarathi
        '
        Me.txtmarathi.BackColor = System.Drawing.Color.White
        Me.txtmarathi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmarathi.Font = New System.Drawing.Font("Marathi-Saras", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmarathi.Location = New System.Drawing.Point(106, 157)
        Me.txtmarathi.Name = "txtmarathi"
        Me.txtmarathi.ReadOnly = True
        Me.txtmarathi.Size = New System.Drawing.Size(544, 26)
        Me.txtmarathi.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 147
        Me.Label7.Text = "Marathi Remark"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 267)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 15)
        Me.Label6.TabIndex = 143
        Me.Label6.Text = "Search Medicine Type"
        '
        'cmbsearch
        '
        Me.cmbsearch.BackColor = System.Drawing.Color.White
        Me.cmbsearch.Enabled = False
        Me.cmbsearch.FormattingEnabled = True
        Me.cmbsearch.Location = New System.Drawing.Point(178, 266)
        Me.cmbsearch.Name = "cmbsearch"
        Me.cmbsearch.Size = New System.Drawing.Size(120, 21)
        Me.cmbsearch.TabIndex = 142
        '
        'btnsearch
        '
        Me.btnsearch.Location = New System.Drawing.Point(316, 265)
        Me.btnsearch.Name = "btnsearch"
        Me.btnsearch.Size = New System.Drawing.Size(75, 23)
        Me.btnsearch.TabIndex = 144
        Me.btnsearch.Text = "Search"
        Me.btnsearch.UseVisualStyleBackColor = True
        '
        'btnrefresh
        '
        Me.btnrefresh.Location = New System.Drawing.Point(397, 265)
        Me.btnrefresh.Name = "btnrefresh"
        Me.btnrefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnrefresh.TabIndex = 145
        Me.btnrefresh.Text = "Refresh"
        Me.btnrefresh.UseVisualStyleBackColor = True
        '
        'GlassButtonLoad
        '
        Me.GlassButtonLoad.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButtonLoad.GlowColor = System.Drawing.Color.Chartreuse
        Me.GlassButtonLoad.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GlassButtonLoad.InnerBorderColor = System.Drawing.Color.Transparent
        Me.GlassButtonLoad.Location = New System.Drawing.Point(350, 7)
        Me.GlassButtonLoad.Name = "GlassButtonLoad"
        Me.GlassButtonLoad.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButtonLoad.Size = New System.Drawing.Size(99, 34)
        Me.GlassButtonLoad.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButtonLoad.TabIndex = 146
        Me.GlassButtonLoad.Text = "Load Data"
        '
        'Dosageremark_Master
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 646)
        Me.Controls.Add(Me.GlassButtonLoad)
        Me.Controls.Add(Me.btnrefresh)
        Me.Controls.Add(Me.btnsearch)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbsearch)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.btnedit)
        Me.Controls.Add(Me.btnadd)
        Me.Controls.Add(Me.txtenglish)
        Me.Controls.Add(Me.txthindi)
        Me.Controls.Add(Me.txtgujarati)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btncacel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grddosage)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dosageremark_Master"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dosageremark_Master"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.button1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grddosage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qtperday, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents button1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnsave As EnhancedGlassButton.GlassButton
    Friend WithEvents btndelete As EnhancedGlassButton.GlassButton
    Friend WithEvents btnedit As EnhancedGlassButton.GlassButton
    Friend WithEvents id1 As System.Windows.Forms.Label
    Friend WithEvents btnadd As EnhancedGlassButton.GlassButton
    Friend WithEvents txtenglish As System.Windows.Forms.TextBox
    Friend WithEvents txthindi As System.Windows.Forms.TextBox
    Friend WithEvents txtgujarati As System.Windows.Forms.TextBox
    Friend WithEvents btnclose As EnhancedGlassButton.GlassButton
    Friend WithEvents btncacel As EnhancedGlassButton.GlassButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grddosage As System.Windows.Forms.DataGridView
    Friend WithEvents Mname As System.Windows.Forms.Label
    Friend WithEvents cmbtype As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbdosage As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents qtperday As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbsearch As System.Windows.Forms.ComboBox
    Friend WithEvents btnsearch As System.Windows.Forms.Button
    Friend WithEvents btnrefresh As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtmarathi As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents English As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gujarati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hindi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents marathi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dose As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents value1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ISONE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GlassButtonLoad As EnhancedGlassButton.GlassButton
End Class
End Namespace
