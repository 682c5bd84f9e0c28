Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmbackupandrecovery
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
        Me.txtbackuppath = New System.Windows.Forms.TextBox
        Me.btnbrowse = New System.Windows.Forms.Button
        Me.chkauto = New System.Windows.Forms.CheckBox
        Me.btnbackup = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtrestorepath = New System.Windows.Forms.TextBox
        Me.btnbrowsefile = New System.Windows.Forms.Button
        Me.btnrestore = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.dgvbackup = New System.Windows.Forms.DataGridView
        Me.btnclose = New System.Windows.Forms.Button
        CType(Me.dgvbackup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Backup folder"
        '
        'txtbackuppath
        '
        Me.txtbackuppath.Location = New System.Drawing.Point(100, 12)
        Me.txtbackuppath.Name = "txtbackuppath"
        Me.txtbackuppath.Size = New System.Drawing.Size(380, 20)
        Me.txtbackuppath.TabIndex = 1
        '
        'btnbrowse
        '
        Me.btnbrowse.Location = New System.Drawing.Point(490, 10)
        Me.btnbrowse.Name = "btnbrowse"
        Me.btnbrowse.Size = New System.Drawing.Size(115, 23)
        Me.btnbrowse.TabIndex = 2
        Me.btnbrowse.Text = "Browse..."
        Me.btnbrowse.UseVisualStyleBackColor = True
        '
        'chkauto
        '
        Me.chkauto.Location = New System.Drawing.Point(100, 38)
        Me.chkauto.Name = "chkauto"
        Me.chkauto.Size = New System.Drawing.Size(380, 20)
        Me.chkauto.TabIndex = 3
        Me.chkauto.Text = "Back up to this folder when the program closes"
        Me.chkauto.UseVisualStyleBackColor = True
        '
        'btnbackup
        '
        Me.btnbackup.Location = New System.Drawing.Point(490, 36)
        Me.btnbackup.Name = "btnbackup"
        Me.btnbackup.Size = New System.Drawing.Size(115, 23)
        Me.btnbackup.TabIndex = 4
        Me.btnbackup.Text = "Backup"
        Me.btnbackup.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Backup file"
        '
        'txtrestorepath
        '
        Me.txtrestorepath.Location = New System.Drawing.Point(100, 77)
        Me.txtrestorepath.Name = "txtrestorepath"
        Me.txtrestorepath.Size = New System.Drawing.Size(380, 20)
        Me.txtrestorepath.TabIndex = 6
        '
        'btnbrowsefile
        '
        Me.btnbrowsefile.Location = New System.Drawing.Point(490, 75)
        Me.btnbrowsefile.Name = "btnbrowsefile"
        Me.btnbrowsefile.Size = New System.Drawing.Size(115, 23)
        Me.btnbrowsefile.TabIndex = 7
        Me.btnbrowsefile.Text = "Browse..."
        Me.btnbrowsefile.UseVisualStyleBackColor = True
        '
        'btnrestore
        '
        Me.btnrestore.Location = New System.Drawing.Point(490, 101)
        Me.btnrestore.Name = "btnrestore"
        Me.btnrestore.Size = New System.Drawing.Size(115, 23)
        Me.btnrestore.TabIndex = 8
        Me.btnrestore.Text = "Restore"
        Me.btnrestore.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Backups taken"
        '
        'dgvbackup
        '
        Me.dgvbackup.AllowUserToAddRows = False
        Me.dgvbackup.AllowUserToDeleteRows = False
        Me.dgvbackup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvbackup.Location = New System.Drawing.Point(12, 155)
        Me.dgvbackup.Name = "dgvbackup"
        Me.dgvbackup.ReadOnly = True
        Me.dgvbackup.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvbackup.MultiSelect = False
        Me.dgvbackup.Size = New System.Drawing.Size(593, 215)
        Me.dgvbackup.TabIndex = 10
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(525, 380)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(80, 28)
        Me.btnclose.TabIndex = 11
        Me.btnclose.Text = "Close"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'frmbackupandrecovery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(620, 420)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.dgvbackup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnrestore)
        Me.Controls.Add(Me.btnbrowsefile)
        Me.Controls.Add(Me.txtrestorepath)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnbackup)
        Me.Controls.Add(Me.chkauto)
        Me.Controls.Add(Me.btnbrowse)
        Me.Controls.Add(Me.txtbackuppath)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "frmbackupandrecovery"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Backup and Recovery"
        CType(Me.dgvbackup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtbackuppath As System.Windows.Forms.TextBox
    Friend WithEvents btnbrowse As System.Windows.Forms.Button
    Friend WithEvents chkauto As System.Windows.Forms.CheckBox
    Friend WithEvents btnbackup As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtrestorepath As System.Windows.Forms.TextBox
    Friend WithEvents btnbrowsefile As System.Windows.Forms.Button
    Friend WithEvents btnrestore As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgvbackup As System.Windows.Forms.DataGridView
    Friend WithEvents btnclose As System.Windows.Forms.Button
End Class
End Namespace
