Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.ComboBoxEx1 = New System.Windows.Forms.ComboBox
        Me.lblpid = New System.Windows.Forms.Label
        Me.btnselect = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.pid = New System.Windows.Forms.Label
        Me.btntemplate = New System.Windows.Forms.Button
        Me.btnopen = New System.Windows.Forms.Button
        Me.btnsavetemplate = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.btnprint = New System.Windows.Forms.Button
        Me.btnclose = New System.Windows.Forms.Button
        Me.rtbDoc = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Patient"
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.Location = New System.Drawing.Point(65, 12)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(220, 21)
        Me.ComboBoxEx1.TabIndex = 1
        '
        'lblpid
        '
        Me.lblpid.AutoSize = True
        Me.lblpid.Location = New System.Drawing.Point(290, 15)
        Me.lblpid.Name = "lblpid"
        Me.lblpid.TabIndex = 2
        Me.lblpid.Text = ""
        '
        'btnselect
        '
        Me.btnselect.Location = New System.Drawing.Point(340, 10)
        Me.btnselect.Name = "btnselect"
        Me.btnselect.Size = New System.Drawing.Size(100, 23)
        Me.btnselect.TabIndex = 3
        Me.btnselect.Text = "Select Patient"
        Me.btnselect.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(455, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(490, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker1.TabIndex = 5
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Certificate"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(80, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 7
        Me.Label3.Text = ""
        '
        'pid
        '
        Me.pid.AutoSize = True
        Me.pid.Location = New System.Drawing.Point(600, 45)
        Me.pid.Name = "pid"
        Me.pid.TabIndex = 8
        Me.pid.Text = ""
        Me.pid.Visible = False
        '
        'btntemplate
        '
        Me.btntemplate.Location = New System.Drawing.Point(300, 40)
        Me.btntemplate.Name = "btntemplate"
        Me.btntemplate.Size = New System.Drawing.Size(100, 23)
        Me.btntemplate.TabIndex = 9
        Me.btntemplate.Text = "Templates"
        Me.btntemplate.UseVisualStyleBackColor = True
        '
        'btnopen
        '
        Me.btnopen.Location = New System.Drawing.Point(405, 40)
        Me.btnopen.Name = "btnopen"
        Me.btnopen.Size = New System.Drawing.Size(100, 23)
        Me.btnopen.TabIndex = 10
        Me.btnopen.Text = "Certificates"
        Me.btnopen.UseVisualStyleBackColor = True
        '
        'btnsavetemplate
        '
        Me.btnsavetemplate.Location = New System.Drawing.Point(510, 40)
        Me.btnsavetemplate.Name = "btnsavetemplate"
        Me.btnsavetemplate.Size = New System.Drawing.Size(110, 23)
        Me.btnsavetemplate.TabIndex = 11
        Me.btnsavetemplate.Text = "Save as template"
        Me.btnsavetemplate.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(625, 40)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(80, 23)
        Me.btnsave.TabIndex = 12
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnprint
        '
        Me.btnprint.Location = New System.Drawing.Point(710, 40)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(80, 23)
        Me.btnprint.TabIndex = 13
        Me.btnprint.Text = "Print"
        Me.btnprint.UseVisualStyleBackColor = True
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(795, 40)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(80, 23)
        Me.btnclose.TabIndex = 14
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'rtbDoc
        '
        Me.rtbDoc.Location = New System.Drawing.Point(12, 75)
        Me.rtbDoc.Name = "rtbDoc"
        Me.rtbDoc.Size = New System.Drawing.Size(876, 565)
        Me.rtbDoc.TabIndex = 15
        Me.rtbDoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(900, 650)
        Me.Controls.Add(Me.rtbDoc)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnsavetemplate)
        Me.Controls.Add(Me.btnopen)
        Me.Controls.Add(Me.btntemplate)
        Me.Controls.Add(Me.pid)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnselect)
        Me.Controls.Add(Me.lblpid)
        Me.Controls.Add(Me.ComboBoxEx1)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "frmMain"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Custom Certificate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEx1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblpid As System.Windows.Forms.Label
    Friend WithEvents btnselect As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pid As System.Windows.Forms.Label
    Friend WithEvents btntemplate As System.Windows.Forms.Button
    Friend WithEvents btnopen As System.Windows.Forms.Button
    Friend WithEvents btnsavetemplate As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents rtbDoc As System.Windows.Forms.RichTextBox
End Class
End Namespace
