Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sickness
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblpid = New System.Windows.Forms.Label
        Me.btnselect = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbpatientname = New System.Windows.Forms.ComboBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.txtpatientname = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbgender = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.dtpto = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.todaydate = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Patient ID"
        '
        'lblpid
        '
        Me.lblpid.Location = New System.Drawing.Point(120, 18)
        Me.lblpid.Name = "lblpid"
        Me.lblpid.Size = New System.Drawing.Size(100, 20)
        Me.lblpid.TabIndex = 1
        Me.lblpid.Text = ""
        Me.lblpid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'btnselect
        '
        Me.btnselect.Location = New System.Drawing.Point(240, 16)
        Me.btnselect.Name = "btnselect"
        Me.btnselect.Size = New System.Drawing.Size(110, 23)
        Me.btnselect.TabIndex = 2
        Me.btnselect.Text = "Select Patient"
        Me.btnselect.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Patient name"
        '
        'cmbpatientname
        '
        Me.cmbpatientname.Location = New System.Drawing.Point(120, 52)
        Me.cmbpatientname.Name = "cmbpatientname"
        Me.cmbpatientname.Size = New System.Drawing.Size(250, 21)
        Me.cmbpatientname.TabIndex = 4
        Me.cmbpatientname.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(120, 52)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(250, 20)
        Me.TextBox2.TabIndex = 5
        '
        'txtpatientname
        '
        Me.txtpatientname.AutoSize = True
        Me.txtpatientname.Location = New System.Drawing.Point(380, 55)
        Me.txtpatientname.Name = "txtpatientname"
        Me.txtpatientname.TabIndex = 6
        Me.txtpatientname.Text = ""
        Me.txtpatientname.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(400, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Gender"
        '
        'cmbgender
        '
        Me.cmbgender.Location = New System.Drawing.Point(460, 52)
        Me.cmbgender.Name = "cmbgender"
        Me.cmbgender.Size = New System.Drawing.Size(100, 21)
        Me.cmbgender.TabIndex = 8
        Me.cmbgender.Items.AddRange(New Object() {"Male", "Female"})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Suffering from"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(120, 82)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(440, 60)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Unfit from"
        '
        'dtpfrom
        '
        Me.dtpfrom.Location = New System.Drawing.Point(120, 157)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(110, 20)
        Me.dtpfrom.TabIndex = 12
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(250, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "to"
        '
        'dtpto
        '
        Me.dtpto.Location = New System.Drawing.Point(280, 157)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(110, 20)
        Me.dtpto.TabIndex = 14
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Certificate date"
        '
        'todaydate
        '
        Me.todaydate.Location = New System.Drawing.Point(120, 192)
        Me.todaydate.Name = "todaydate"
        Me.todaydate.Size = New System.Drawing.Size(110, 20)
        Me.todaydate.TabIndex = 16
        Me.todaydate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 230)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Doctor"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.Location = New System.Drawing.Point(120, 227)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(250, 21)
        Me.cmbdoctor.TabIndex = 18
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(220, 360)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Save && Print"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(330, 360)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 28)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Search"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(440, 360)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Sickness
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(640, 430)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmbdoctor)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.todaydate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.dtpto)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dtpfrom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbgender)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtpatientname)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.cmbpatientname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnselect)
        Me.Controls.Add(Me.lblpid)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "Sickness"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sickness Certificate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblpid As System.Windows.Forms.Label
    Friend WithEvents btnselect As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbpatientname As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents txtpatientname As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents todaydate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
End Namespace
