Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Deathcertificateprint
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
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.deathcertificate1 = New gp.Deathcertificate
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnmail = New System.Windows.Forms.Button
        Me.txtmail = New System.Windows.Forms.TextBox
        Me.ButtonNoHeader = New System.Windows.Forms.Button
        Me.ButtonHead = New System.Windows.Forms.Button
        Me.TextBoxTop = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(1018, 774)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'deathcertificate1
        '
        Me.deathcertificate1.BackColor = System.Drawing.Color.LightBlue
        Me.deathcertificate1.ClientSize = New System.Drawing.Size(815, 549)
        Me.deathcertificate1.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.deathcertificate1.Location = New System.Drawing.Point(229, 171)
        Me.deathcertificate1.MaximizeBox = False
        Me.deathcertificate1.MinimizeBox = False
        Me.deathcertificate1.Name = "deathcertificate1"
        Me.deathcertificate1.ShowIcon = False
        Me.deathcertificate1.ShowInTaskbar = False
        Me.deathcertificate1.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.deathcertificate1.Text = "Deathcertificate"
        Me.deathcertificate1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(628, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Email"
        '
        'btnmail
        '
        Me.btnmail.Location = New System.Drawing.Point(872, 2)
        Me.btnmail.Name = "btnmail"
        Me.btnmail.Size = New System.Drawing.Size(69, 23)
        Me.btnmail.TabIndex = 18
        Me.btnmail.Text = "Send Mail"
        Me.btnmail.UseVisualStyleBackColor = True
        '
        'txtmail
        '
        Me.txtmail.BackColor = System.Drawing.Color.White
        Me.txtmail.Location = New System.Drawing.Point(666, 4)
        Me.txtmail.Name = "txtmail"
        Me.txtmail.Size = New System.Drawing.Size(204, 20)
        Me.txtmail.TabIndex = 17
        '
        'ButtonNoHeader
        '
        Me.ButtonNoHeader.Location = New System.Drawing.Point(536, 3)
        Me.ButtonNoHeader.Name = "ButtonNoHeader"
        Me.ButtonNoHeader.Size = New System.Drawing.Size(82, 22)
        Me.ButtonNoHeader.TabIndex = 66
        Me.ButtonNoHeader.Text = "No Header"
        Me.ButtonNoHeader.UseVisualStyleBackColor = True
        '
        'ButtonHead
        '
        Me.ButtonHead.Location = New System.Drawing.Point(353, 2)
        Me.ButtonHead.Name = "ButtonHead"
        Me.ButtonHead.Size = New System.Drawing.Size(77, 22)
        Me.ButtonHead.TabIndex = 63
        Me.ButtonHead.Text = "Header"
        Me.ButtonHead.UseVisualStyleBackColor = True
        '
        'TextBoxTop
        '
        Me.TextBoxTop.Location = New System.Drawing.Point(470, 2)
        Me.TextBoxTop.Multiline = True
        Me.TextBoxTop.Name = "TextBoxTop"
        Me.TextBoxTop.Size = New System.Drawing.Size(61, 22)
        Me.TextBoxTop.TabIndex = 64
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(438, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Top"
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(941, 2)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(69, 23)
        Me.ButtonClose.TabIndex = 67
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Deathcertificateprint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 774)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonNoHeader)
        Me.Controls.Add(Me.ButtonHead)
        Me.Controls.Add(Me.TextBoxTop)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnmail)
        Me.Controls.Add(Me.txtmail)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Deathcertificateprint"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Deathcertificateprint"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend deathcertificate1 As gp.Deathcertificate
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnmail As System.Windows.Forms.Button
    Friend WithEvents txtmail As System.Windows.Forms.TextBox
    Friend WithEvents ButtonNoHeader As System.Windows.Forms.Button
    Friend WithEvents ButtonHead As System.Windows.Forms.Button
    Friend WithEvents TextBoxTop As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
End Namespace
