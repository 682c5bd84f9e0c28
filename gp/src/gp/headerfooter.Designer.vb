Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class headerfooter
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnheader = New System.Windows.Forms.Button()
        Me.btnfooter = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnclearf = New System.Windows.Forms.Button()
        Me.btnclearh = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.preview1 = New gp.preview()
        Me.btnpreview = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rdbdisable = New System.Windows.Forms.RadioButton()
        Me.rdbenable = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBoxUser = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(18, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Header Image"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(19, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Footer Image"
        '
        'btnheader
        '
        Me.btnheader.Location = New System.Drawing.Point(98, 22)
        Me.btnheader.Name = "btnheader"
        Me.btnheader.Size = New System.Drawing.Size(75, 23)
        Me.btnheader.TabIndex = 2
        Me.btnheader.Text = "Select"
        Me.btnheader.UseVisualStyleBackColor = True
        '
        'btnfooter
        '
        Me.btnfooter.Location = New System.Drawing.Point(98, 63)
        Me.btnfooter.Name = "btnfooter"
        Me.btnfooter.Size = New System.Drawing.Size(75, 23)
        Me.btnfooter.TabIndex = 3
        Me.btnfooter.Text = "Select"
        Me.btnfooter.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnclearf)
        Me.GroupBox1.Controls.Add(Me.btnclearh)
        Me.GroupBox1.Controls.Add(Me.btnfooter)
        Me.GroupBox1.Controls.Add(Me.btnheader)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 95)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 101)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'btnclearf
        '
        Me.btnclearf.Location = New System.Drawing.Point(179, 63)
        Me.btnclearf.Name = "btnclearf"
        Me.btnclearf.Size = New System.Drawing.Size(56, 23)
        Me.btnclearf.TabIndex = 12
        Me.btnclearf.Text = "Clear"
        Me.btnclearf.UseVisualStyleBackColor = True
        '
        'btnclearh
        '
        Me.btnclearh.Location = New System.Drawing.Point(179, 22)
        Me.btnclearh.Name = "btnclearh"
        Me.btnclearh.Size = New System.Drawing.Size(56, 23)
        Me.btnclearh.TabIndex = 11
        Me.btnclearh.Text = "Clear"
        Me.btnclearh.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(16, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Recommended Image Size"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(16, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(260, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Header Image Size : 7.5 inch Width X 1.5 inch Height"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(16, 247)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(255, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Footer Image Size : 7.5 inch Width X 0.7 inch Height"
        '
        'btnpreview
        '
        Me.btnpreview.Location = New System.Drawing.Point(196, 285)
        Me.btnpreview.Name = "btnpreview"
        Me.btnpreview.Size = New System.Drawing.Size(75, 23)
        Me.btnpreview.TabIndex = 9
        Me.btnpreview.Text = "Preview"
        Me.btnpreview.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdbdisable)
        Me.GroupBox2.Controls.Add(Me.rdbenable)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 52)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(251, 43)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        '
        'rdbdisable
        '
        Me.rdbdisable.AutoSize = True
        Me.rdbdisable.Location = New System.Drawing.Point(115, 15)
        Me.rdbdisable.Name = "rdbdisable"
        Me.rdbdisable.Size = New System.Drawing.Size(60, 17)
        Me.rdbdisable.TabIndex = 3
        Me.rdbdisable.TabStop = True
        Me.rdbdisable.Text = "Disable"
        Me.rdbdisable.UseVisualStyleBackColor = True
        '
        'rdbenable
        '
        Me.rdbenable.AutoSize = True
        Me.rdbenable.Location = New System.Drawing.Point(33, 15)
        Me.rdbenable.Name = "rdbenable"
        Me.rdbenable.Size = New System.Drawing.Size(58, 17)
        Me.rdbenable.TabIndex = 2
        Me.rdbenable.TabStop = True
        Me.rdbenable.Text = "Enable"
        Me.rdbenable.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(6, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 13)
        Me.Label6.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.ComboBoxUser)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(251, 43)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(21, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Username"
        '
        'ComboBoxUser
        '
        Me.ComboBoxUser.FormattingEnabled = True
        Me.ComboBoxUser.Location = New System.Drawing.Point(100, 16)
        Me.ComboBoxUser.Name = "ComboBoxUser"
        Me.ComboBoxUser.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxUser.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(6, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 1
        '
        'headerfooter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(287, 337)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnpreview)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "headerfooter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Headerfooter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnheader As System.Windows.Forms.Button
    Friend WithEvents btnfooter As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnpreview As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbdisable As System.Windows.Forms.RadioButton
    Friend WithEvents rdbenable As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnclearf As System.Windows.Forms.Button
    Friend WithEvents btnclearh As System.Windows.Forms.Button
    Friend WithEvents preview1 As gp.preview
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUser As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
End Namespace
