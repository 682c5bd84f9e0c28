Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrintOPDReceipt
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
        Me.ButtonViewA4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ButtonPrintA4 = New System.Windows.Forms.Button
        Me.ButtonPrintA5 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ButtonViewA4
        '
        Me.ButtonViewA4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonViewA4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonViewA4.Location = New System.Drawing.Point(39, 35)
        Me.ButtonViewA4.Name = "ButtonViewA4"
        Me.ButtonViewA4.Size = New System.Drawing.Size(75, 38)
        Me.ButtonViewA4.TabIndex = 0
        Me.ButtonViewA4.Text = "Preview A4"
        Me.ButtonViewA4.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(39, 79)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 46)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Preview A5"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ButtonPrintA4
        '
        Me.ButtonPrintA4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonPrintA4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPrintA4.Location = New System.Drawing.Point(120, 35)
        Me.ButtonPrintA4.Name = "ButtonPrintA4"
        Me.ButtonPrintA4.Size = New System.Drawing.Size(75, 38)
        Me.ButtonPrintA4.TabIndex = 2
        Me.ButtonPrintA4.Text = "Print A4"
        Me.ButtonPrintA4.UseVisualStyleBackColor = False
        '
        'ButtonPrintA5
        '
        Me.ButtonPrintA5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonPrintA5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPrintA5.Location = New System.Drawing.Point(120, 79)
        Me.ButtonPrintA5.Name = "ButtonPrintA5"
        Me.ButtonPrintA5.Size = New System.Drawing.Size(75, 46)
        Me.ButtonPrintA5.TabIndex = 3
        Me.ButtonPrintA5.Text = "Print A5"
        Me.ButtonPrintA5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(120, 175)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 46)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Print A6"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(120, 131)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 38)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Print Thermal"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(39, 175)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 46)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Preview A6"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Location = New System.Drawing.Point(39, 131)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 38)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Preview Thermal"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'FormPrintOPDReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(230, 240)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ButtonPrintA5)
        Me.Controls.Add(Me.ButtonPrintA4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonViewA4)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPrintOPDReceipt"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print OPD Receipt"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonViewA4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ButtonPrintA4 As System.Windows.Forms.Button
    Friend WithEvents ButtonPrintA5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
End Namespace
