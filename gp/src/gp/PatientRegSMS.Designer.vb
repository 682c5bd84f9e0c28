Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PatientRegSMS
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
        Me.txtsms = New System.Windows.Forms.TextBox()
        Me.btnsave = New System.Windows.Forms.Button()
        Me.btnnew = New System.Windows.Forms.Button()
        Me.LabelCharacter = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelMMU = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelMobile = New System.Windows.Forms.Label()
        Me.ButtonDeleteTemplate = New System.Windows.Forms.Button()
        Me.ButtonSaveTemplate = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbSMSTemplate = New System.Windows.Forms.ComboBox()
        Me.ButtonRefresh = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtsms
        '
        Me.txtsms.BackColor = System.Drawing.Color.White
        Me.txtsms.Location = New System.Drawing.Point(12, 36)
        Me.txtsms.Multiline = True
        Me.txtsms.Name = "txtsms"
        Me.txtsms.ReadOnly = True
        Me.txtsms.Size = New System.Drawing.Size(576, 92)
        Me.txtsms.TabIndex = 0
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnsave.Location = New System.Drawing.Point(92, 136)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 43)
        Me.btnsave.TabIndex = 4
        Me.btnsave.Text = "Close (Esc)"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btnnew
        '
        Me.btnnew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnnew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnnew.Location = New System.Drawing.Point(12, 136)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(75, 43)
        Me.btnnew.TabIndex = 3
        Me.btnnew.Text = "Send SMS"
        Me.btnnew.UseVisualStyleBackColor = False
        '
        'LabelCharacter
        '
        Me.LabelCharacter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCharacter.AutoSize = True
        Me.LabelCharacter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCharacter.ForeColor = System.Drawing.Color.Maroon
        Me.LabelCharacter.Location = New System.Drawing.Point(232, 136)
        Me.LabelCharacter.Name = "LabelCharacter"
        Me.LabelCharacter.Size = New System.Drawing.Size(0, 13)
        Me.LabelCharacter.TabIndex = 205
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(173, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 204
        Me.Label12.Text = "Character:"
        '
        'LabelMMU
        '
        Me.LabelMMU.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelMMU.AutoSize = True
        Me.LabelMMU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMMU.ForeColor = System.Drawing.Color.Maroon
        Me.LabelMMU.Location = New System.Drawing.Point(178, 162)
        Me.LabelMMU.Name = "LabelMMU"
        Me.LabelMMU.Size = New System.Drawing.Size(0, 13)
        Me.LabelMMU.TabIndex = 206
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 207
        Me.Label1.Text = "Mobile:"
        '
        'LabelMobile
        '
        Me.LabelMobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelMobile.AutoSize = True
        Me.LabelMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMobile.ForeColor = System.Drawing.Color.Maroon
        Me.LabelMobile.Location = New System.Drawing.Point(55, 9)
        Me.LabelMobile.Name = "LabelMobile"
        Me.LabelMobile.Size = New System.Drawing.Size(0, 13)
        Me.LabelMobile.TabIndex = 208
        '
        'ButtonDeleteTemplate
        '
        Me.ButtonDeleteTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDeleteTemplate.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonDeleteTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDeleteTemplate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDeleteTemplate.Location = New System.Drawing.Point(485, 155)
        Me.ButtonDeleteTemplate.Name = "ButtonDeleteTemplate"
        Me.ButtonDeleteTemplate.Size = New System.Drawing.Size(48, 24)
        Me.ButtonDeleteTemplate.TabIndex = 211
        Me.ButtonDeleteTemplate.Text = "Delete"
        Me.ButtonDeleteTemplate.UseVisualStyleBackColor = False
        Me.ButtonDeleteTemplate.Visible = False
        '
        'ButtonSaveTemplate
        '
        Me.ButtonSaveTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSaveTemplate.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonSaveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSaveTemplate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSaveTemplate.Location = New System.Drawing.Point(434, 155)
        Me.ButtonSaveTemplate.Name = "ButtonSaveTemplate"
        Me.ButtonSaveTemplate.Size = New System.Drawing.Size(48, 24)
        Me.ButtonSaveTemplate.TabIndex = 210
        Me.ButtonSaveTemplate.Text = "Save"
        Me.ButtonSaveTemplate.UseVisualStyleBackColor = False
        Me.ButtonSaveTemplate.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(431, 131)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 212
        Me.Label11.Text = "SMS Template"
        Me.Label11.Visible = False
        '
        'cmbSMSTemplate
        '
        Me.cmbSMSTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSMSTemplate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbSMSTemplate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSMSTemplate.FormattingEnabled = True
        Me.cmbSMSTemplate.Location = New System.Drawing.Point(434, 131)
        Me.cmbSMSTemplate.Name = "cmbSMSTemplate"
        Me.cmbSMSTemplate.Size = New System.Drawing.Size(140, 21)
        Me.cmbSMSTemplate.TabIndex = 209
        Me.cmbSMSTemplate.Visible = False
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRefresh.BackColor = System.Drawing.Color.AliceBlue
        Me.ButtonRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRefresh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRefresh.Location = New System.Drawing.Point(534, 155)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(54, 24)
        Me.ButtonRefresh.TabIndex = 213
        Me.ButtonRefresh.Text = "Refresh"
        Me.ButtonRefresh.UseVisualStyleBackColor = False
        Me.ButtonRefresh.Visible = False
        '
        'PatientRegSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(594, 183)
        Me.Controls.Add(Me.ButtonRefresh)
        Me.Controls.Add(Me.ButtonDeleteTemplate)
        Me.Controls.Add(Me.ButtonSaveTemplate)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbSMSTemplate)
        Me.Controls.Add(Me.LabelMobile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelMMU)
        Me.Controls.Add(Me.LabelCharacter)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.txtsms)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "PatientRegSMS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PatientRegSMS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtsms As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents LabelCharacter As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelMMU As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelMobile As System.Windows.Forms.Label
    Friend WithEvents ButtonDeleteTemplate As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveTemplate As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbSMSTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
End Class
End Namespace
