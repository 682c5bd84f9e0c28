Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReferenceSMS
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
        Me.dgvref = New System.Windows.Forms.DataGridView
        Me.chk = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.refname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.contactno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtsms = New System.Windows.Forms.TextBox
        Me.LabelCharacter = New System.Windows.Forms.Label
        Me.btnsend = New System.Windows.Forms.Button
        Me.btnclose = New System.Windows.Forms.Button
        CType(Me.dgvref, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvref
        '
        Me.dgvref.AllowUserToAddRows = False
        Me.dgvref.AllowUserToDeleteRows = False
        Me.dgvref.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvref.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chk, Me.refname, Me.contactno})
        Me.dgvref.Location = New System.Drawing.Point(12, 12)
        Me.dgvref.Name = "dgvref"
        Me.dgvref.Size = New System.Drawing.Size(400, 430)
        Me.dgvref.TabIndex = 0
        '
        'chk
        '
        Me.chk.HeaderText = ""
        Me.chk.Name = "chk"
        Me.chk.Width = 40
        '
        'refname
        '
        Me.refname.HeaderText = "Name"
        Me.refname.Name = "refname"
        Me.refname.Width = 200
        '
        'contactno
        '
        Me.contactno.HeaderText = "Mobile"
        Me.contactno.Name = "contactno"
        Me.contactno.Width = 120
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(425, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Message"
        '
        'txtsms
        '
        Me.txtsms.Location = New System.Drawing.Point(425, 30)
        Me.txtsms.Multiline = True
        Me.txtsms.Name = "txtsms"
        Me.txtsms.Size = New System.Drawing.Size(360, 300)
        Me.txtsms.TabIndex = 2
        Me.txtsms.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'LabelCharacter
        '
        Me.LabelCharacter.AutoSize = True
        Me.LabelCharacter.Location = New System.Drawing.Point(425, 335)
        Me.LabelCharacter.Name = "LabelCharacter"
        Me.LabelCharacter.TabIndex = 3
        Me.LabelCharacter.Text = ""
        '
        'btnsend
        '
        Me.btnsend.Location = New System.Drawing.Point(615, 455)
        Me.btnsend.Name = "btnsend"
        Me.btnsend.Size = New System.Drawing.Size(80, 28)
        Me.btnsend.TabIndex = 4
        Me.btnsend.Text = "Send"
        Me.btnsend.UseVisualStyleBackColor = True
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(705, 455)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(80, 28)
        Me.btnclose.TabIndex = 5
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'FormReferenceSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnsend)
        Me.Controls.Add(Me.LabelCharacter)
        Me.Controls.Add(Me.txtsms)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dgvref)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "FormReferenceSMS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reference SMS"
        CType(Me.dgvref, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvref As System.Windows.Forms.DataGridView
    Friend WithEvents chk As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents refname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents contactno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtsms As System.Windows.Forms.TextBox
    Friend WithEvents LabelCharacter As System.Windows.Forms.Label
    Friend WithEvents btnsend As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
End Namespace
