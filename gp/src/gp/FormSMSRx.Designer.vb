Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSMSRx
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
        Me.LabelMobile = New System.Windows.Forms.Label
        Me.txtsms = New System.Windows.Forms.TextBox
        Me.LabelCharacter = New System.Windows.Forms.Label
        Me.btnsend = New System.Windows.Forms.Button
        Me.btnclose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mobile"
        '
        'LabelMobile
        '
        Me.LabelMobile.AutoSize = True
        Me.LabelMobile.Location = New System.Drawing.Point(80, 20)
        Me.LabelMobile.Name = "LabelMobile"
        Me.LabelMobile.TabIndex = 1
        Me.LabelMobile.Text = ""
        '
        'txtsms
        '
        Me.txtsms.Location = New System.Drawing.Point(20, 45)
        Me.txtsms.Multiline = True
        Me.txtsms.Name = "txtsms"
        Me.txtsms.Size = New System.Drawing.Size(420, 200)
        Me.txtsms.TabIndex = 2
        Me.txtsms.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'LabelCharacter
        '
        Me.LabelCharacter.AutoSize = True
        Me.LabelCharacter.Location = New System.Drawing.Point(20, 252)
        Me.LabelCharacter.Name = "LabelCharacter"
        Me.LabelCharacter.TabIndex = 3
        Me.LabelCharacter.Text = ""
        '
        'btnsend
        '
        Me.btnsend.Location = New System.Drawing.Point(270, 280)
        Me.btnsend.Name = "btnsend"
        Me.btnsend.Size = New System.Drawing.Size(80, 28)
        Me.btnsend.TabIndex = 4
        Me.btnsend.Text = "Send"
        Me.btnsend.UseVisualStyleBackColor = True
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(360, 280)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(80, 28)
        Me.btnclose.TabIndex = 5
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'FormSMSRx
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(460, 330)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnsend)
        Me.Controls.Add(Me.LabelCharacter)
        Me.Controls.Add(Me.txtsms)
        Me.Controls.Add(Me.LabelMobile)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "FormSMSRx"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prescription SMS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelMobile As System.Windows.Forms.Label
    Friend WithEvents txtsms As System.Windows.Forms.TextBox
    Friend WithEvents LabelCharacter As System.Windows.Forms.Label
    Friend WithEvents btnsend As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
End Namespace
