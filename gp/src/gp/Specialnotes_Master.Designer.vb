Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Specialnotes_Master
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Specialnotes_Master))
        Me.grdspnote = New System.Windows.Forms.DataGridView
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.English = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Gujarati = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hindi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.marathi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtgujarati = New System.Windows.Forms.TextBox
        Me.txthindi = New System.Windows.Forms.TextBox
        Me.txtenglish = New System.Windows.Forms.TextBox
        Me.btnadd = New EnhancedGlassButton.GlassButton
        Me.id1 = New System.Windows.Forms.Label
        Me.btnedit = New EnhancedGlassButton.GlassButton
        Me.btndelete = New EnhancedGlassButton.GlassButton
        Me.btnsave = New EnhancedGlassButton.GlassButton
        Me.btncacel = New EnhancedGlassButton.GlassButton
        Me.btnclose = New EnhancedGlassButton.GlassButton
        Me.button1 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.txtmarathi = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.grdspnote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.button1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdspnote
        '
        Me.grdspnote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdspnote.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.grdspnote.BackgroundColor = System.Drawing.Color.White
        Me.grdspnote.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grdspnote.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdspnote.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdspnote.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.English, Me.Gujarati, Me.Hindi, Me.marathi})
        ' Set after the columns: Mono's grid sizes the columns over rows that have no cells yet when set before.
        Me.grdspnote.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdspnote.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdspnote.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.grdspnote.Location = New System.Drawing.Point(0, 204)
        Me.grdspnote.Name = "grdspnote"
        Me.grdspnote.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdspnote.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdspnote.RowHeadersVisible = False
        Me.grdspnote.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.grdspnote.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdspnote.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdspnote.Size = New System.Drawing.Size(894, 538)
        Me.grdspnote.TabIndex = 18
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
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.English.DefaultCellStyle = DataGridViewCellStyle6
        Me.English.HeaderText = "English Remarks"
        Me.English.Name = "English"
        Me.English.ReadOnly = True
        Me.English.Width = 111
        '
        'Gujarati
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Gujrati Saral-1", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gujarati.DefaultCellStyle = DataGridViewCellStyle1
        Me.Gujarati.HeaderText = "Gujarati Remarks"
        Me.Gujarati.Name = "Gujarati"
        Me.Gujarati.ReadOnly = True
        Me.Gujarati.Width = 113
        '
        'Hindi
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Hindi Saral-3", 9.75!)
        Me.Hindi.DefaultCellStyle = DataGridViewCellStyle7
        Me.Hindi.HeaderText = "Hindi Remarks"
        Me.Hindi.Name = "Hindi"
        Me.Hindi.ReadOnly = True
        Me.Hindi.Width = 101
        '
        'marathi
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Marathi-Saras", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.marathi.DefaultCellStyle = DataGridViewCellStyle8
        Me.marathi.HeaderText = "Marathi Remarks"
        Me.marathi.Name = "marathi"
        Me.marathi.ReadOnly = True
        Me.marathi.Width = 112
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Gujarati Remark"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Hindi Remark"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "English Remark"
        '
        'txtgujarati
        '
        Me.txtgujarati.BackColor = System.Drawing.Color.White
        Me.txtgujarati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtgujarati.Font = New System.Drawing.Font("Gujrati Saral-1", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgujarati.Location = New System.Drawing.Point(104, 90)
        Me.txtgujarati.Name = "txtgujarati"
        Me.txtgujarati.ReadOnly = True
        Me.txtgujarati.Size = New System.Drawing.Size(544, 31)
        Me.txtgujarati.TabIndex = 15
        '
        'txthindi
        '
        Me.txthindi.BackColor = System.Drawing.Color.White
        Me.txthindi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthindi.Font = New System.Drawing.Font("Hindi Saral-3", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthindi.Location = New System.Drawing.Point(104, 123)
        Me.txthindi.Name = "txthindi"
        Me.txthindi.ReadOnly = True
        Me.txthindi.Size = New System.Drawing.Size(544, 26)
        Me.txthindi.TabIndex = 16
        '
        'txtenglish
        '
        Me.txtenglish.BackColor = System.Drawing.Color.White
        Me.txtenglish.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtenglish.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtenglish.Location = New System.Drawing.Point(104, 62)
        Me.txtenglish.Multiline = True
        Me.txtenglish.Name = "txtenglish"
        Me.txtenglish.ReadOnly = True
        Me.txtenglish.Size = New System.Drawing.Size(544, 24)
        Me.txtenglish.TabIndex = 17
        '
        'btnadd
        '
        Me.btnadd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnadd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnadd.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnadd.Location = New System.Drawing.Point(2, 1)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnadd.Size = New System.Drawing.Size(80, 34)
        Me.btnadd.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnadd.TabIndex = 1
        Me.btnadd.Text = "Add"
        '
        'id1
        '
        Me.id1.AutoSize = True
        Me.id1.Location = New System.Drawing.Point(569, 36)
        Me.id1.Name = "id1"
        Me.id1.Size = New System.Drawing.Size(0, 13)
        Me.id1.TabIndex = 113
        Me.id1.Visible = False
        '
        'btnedit
        '
        Me.btnedit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnedit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnedit.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnedit.Location = New System.Drawing.Point(88, 1)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnedit.Size = New System.Drawing.Size(80, 34)
        Me.btnedit.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnedit.TabIndex = 114
        Me.btnedit.Text = "Edit"
        '
        'btndelete
        '
        Me.btndelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.GlowColor = System.Drawing.Color.Chartreuse
        Me.btndelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btndelete.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btndelete.Location = New System.Drawing.Point(174, 1)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btndelete.Size = New System.Drawing.Size(80, 34)
        Me.btndelete.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btndelete.TabIndex = 3
        Me.btndelete.Text = "Delete"
        '
        'btnsave
        '
        Me.btnsave.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnsave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnsave.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnsave.Location = New System.Drawing.Point(88, 1)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnsave.Size = New System.Drawing.Size(80, 34)
        Me.btnsave.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnsave.TabIndex = 2
        Me.btnsave.Text = "Save"
        Me.btnsave.Visible = False
        '
        'btncacel
        '
        Me.btncacel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncacel.GlowColor = System.Drawing.Color.Chartreuse
        Me.btncacel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btncacel.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btncacel.Location = New System.Drawing.Point(260, 1)
        Me.btncacel.Name = "btncacel"
        Me.btncacel.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btncacel.Size = New System.Drawing.Size(80, 34)
        Me.btncacel.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btncacel.TabIndex = 117
        Me.btncacel.Text = "Cancel"
        Me.btncacel.Visible = False
        '
        'btnclose
        '
        Me.btnclose.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.GlowColor = System.Drawing.Color.Chartreuse
        Me.btnclose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnclose.InnerBorderColor = System.Drawing.Color.Transparent
        Me.btnclose.Location = New System.Drawing.Point(260, 1)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnclose.Size = New System.Drawing.Size(80, 34)
        Me.btnclose.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnclose.TabIndex = 4
        Me.btnclose.Text = "Close"
        '
        'button1
        '
        Me.button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button1.Image = My.Resources.Resources.board_icon_black
        Me.button1.Location = New System.Drawing.Point(654, 90)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(45, 27)
        Me.button1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.button1.TabIndex = 119
        Me.button1.TabStop = False
        Me.button1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.board_icon_black
        Me.PictureBox1.Location = New System.Drawing.Point(654, 122)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 120
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.board_icon_black
        Me.PictureBox2.Location = New System.Drawing.Point(654, 152)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 27)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 123
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'txtmarathi
        '
        Me.txtmarathi.BackColor = System.Drawing.Color.White
        Me.txtmarathi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmarathi.Font = New System.Drawing.Font("Marathi-Saras", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmarathi.Location = New System.Drawing.Point(104, 153)
        Me.txtmarathi.Name = "txtmarathi"
        Me.txtmarathi.ReadOnly = True
        Me.txtmarathi.Size = New System.Drawing.Size(544, 26)
        Me.txtmarathi.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 121
        Me.Label4.Text = "Marathi Remark"
        '
        'Specialnotes_Master
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(894, 742)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.txtmarathi)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.btnedit)
        Me.Controls.Add(Me.id1)
        Me.Controls.Add(Me.btnadd)
        Me.Controls.Add(Me.txtenglish)
        Me.Controls.Add(Me.txthindi)
        Me.Controls.Add(Me.txtgujarati)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grdspnote)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btncacel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Specialnotes_Master"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Specialnotes_Master"
        CType(Me.grdspnote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.button1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdspnote As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtgujarati As System.Windows.Forms.TextBox
    Friend WithEvents txthindi As System.Windows.Forms.TextBox
    Friend WithEvents txtenglish As System.Windows.Forms.TextBox
    Friend WithEvents btnadd As EnhancedGlassButton.GlassButton
    Friend WithEvents id1 As System.Windows.Forms.Label
    Friend WithEvents btnedit As EnhancedGlassButton.GlassButton
    Friend WithEvents btndelete As EnhancedGlassButton.GlassButton
    Friend WithEvents btnsave As EnhancedGlassButton.GlassButton
    Friend WithEvents btncacel As EnhancedGlassButton.GlassButton
    Friend WithEvents btnclose As EnhancedGlassButton.GlassButton
    Friend WithEvents button1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtmarathi As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents English As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gujarati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hindi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents marathi As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
