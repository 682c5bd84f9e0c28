Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customecertificate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customecertificate))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtcertname = New System.Windows.Forms.TextBox
        Me.txtcformat = New System.Windows.Forms.RichTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnsave = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbpname = New System.Windows.Forms.ComboBox
        Me.btnsavetemp = New System.Windows.Forms.Button
        Me.btncancel = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpc = New System.Windows.Forms.DateTimePicker
        Me.crtid = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Certificate Name"
        '
        'txtcertname
        '
        Me.txtcertname.Location = New System.Drawing.Point(132, 6)
        Me.txtcertname.Name = "txtcertname"
        Me.txtcertname.Size = New System.Drawing.Size(307, 20)
        Me.txtcertname.TabIndex = 0
        '
        'txtcformat
        '
        Me.txtcformat.AutoWordSelection = True
        Me.txtcformat.Location = New System.Drawing.Point(12, 94)
        Me.txtcformat.Name = "txtcformat"
        Me.txtcformat.Size = New System.Drawing.Size(700, 235)
        Me.txtcformat.TabIndex = 3
        Me.txtcformat.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Certificate Format"
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(15, 334)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(93, 35)
        Me.btnsave.TabIndex = 4
        Me.btnsave.Text = "Save and Print"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Patient Name"
        '
        'cmbpname
        '
        Me.cmbpname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpname.FormattingEnabled = True
        Me.cmbpname.Location = New System.Drawing.Point(132, 38)
        Me.cmbpname.Name = "cmbpname"
        Me.cmbpname.Size = New System.Drawing.Size(307, 21)
        Me.cmbpname.TabIndex = 1
        '
        'btnsavetemp
        '
        Me.btnsavetemp.Location = New System.Drawing.Point(114, 335)
        Me.btnsavetemp.Name = "btnsavetemp"
        Me.btnsavetemp.Size = New System.Drawing.Size(93, 34)
        Me.btnsavetemp.TabIndex = 5
        Me.btnsavetemp.Text = "Save as Template"
        Me.btnsavetemp.UseVisualStyleBackColor = True
        '
        'btncancel
        '
        Me.btncancel.Location = New System.Drawing.Point(213, 335)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(93, 34)
        Me.btncancel.TabIndex = 6
        Me.btncancel.Text = "Cancel"
        Me.btncancel.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(576, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Date"
        '
        'dtpc
        '
        Me.dtpc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpc.Location = New System.Drawing.Point(620, 38)
        Me.dtpc.Name = "dtpc"
        Me.dtpc.Size = New System.Drawing.Size(82, 20)
        Me.dtpc.TabIndex = 2
        '
        'crtid
        '
        Me.crtid.AutoSize = True
        Me.crtid.Location = New System.Drawing.Point(480, 13)
        Me.crtid.Name = "crtid"
        Me.crtid.Size = New System.Drawing.Size(0, 13)
        Me.crtid.TabIndex = 11
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.search_icon
        Me.PictureBox1.Location = New System.Drawing.Point(445, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 145
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.search_icon
        Me.PictureBox2.Location = New System.Drawing.Point(445, 37)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 22)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 146
        Me.PictureBox2.TabStop = False
        '
        'customecertificate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 373)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.crtid)
        Me.Controls.Add(Me.dtpc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.btnsavetemp)
        Me.Controls.Add(Me.cmbpname)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtcformat)
        Me.Controls.Add(Me.txtcertname)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "customecertificate"
        Me.Text = "customcertificate"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtcertname As System.Windows.Forms.TextBox
    Friend WithEvents txtcformat As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbpname As System.Windows.Forms.ComboBox
    Friend WithEvents btnsavetemp As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpc As System.Windows.Forms.DateTimePicker
    Friend WithEvents crtid As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
End Namespace
