Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Editxraycertificate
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
        Me.txtname = New System.Windows.Forms.TextBox
        Me.dgvcertificate = New System.Windows.Forms.DataGridView
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.patientname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.xray = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.certidate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnedit = New System.Windows.Forms.Button
        Me.btncancel = New System.Windows.Forms.Button
        CType(Me.dgvcertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Patient name"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(95, 12)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(200, 20)
        Me.txtname.TabIndex = 1
        '
        'dgvcertificate
        '
        Me.dgvcertificate.AllowUserToAddRows = False
        Me.dgvcertificate.AllowUserToDeleteRows = False
        Me.dgvcertificate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvcertificate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.pid, Me.patientname, Me.xray, Me.certidate})
        Me.dgvcertificate.Location = New System.Drawing.Point(12, 45)
        Me.dgvcertificate.Name = "dgvcertificate"
        Me.dgvcertificate.ReadOnly = True
        Me.dgvcertificate.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvcertificate.MultiSelect = False
        Me.dgvcertificate.Size = New System.Drawing.Size(676, 350)
        Me.dgvcertificate.TabIndex = 2
        '
        'id
        '
        Me.id.HeaderText = "No"
        Me.id.Name = "id"
        '
        'pid
        '
        Me.pid.HeaderText = "Patient ID"
        Me.pid.Name = "pid"
        '
        'patientname
        '
        Me.patientname.HeaderText = "Patient name"
        Me.patientname.Name = "patientname"
        Me.patientname.Width = 200
        '
        'xray
        '
        Me.xray.HeaderText = "X-Ray"
        Me.xray.Name = "xray"
        Me.xray.Width = 150
        '
        'certidate
        '
        Me.certidate.HeaderText = "Date"
        Me.certidate.Name = "certidate"
        '
        'btnedit
        '
        Me.btnedit.Location = New System.Drawing.Point(520, 410)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(80, 28)
        Me.btnedit.TabIndex = 3
        Me.btnedit.Text = "Edit"
        Me.btnedit.UseVisualStyleBackColor = True
        '
        'btncancel
        '
        Me.btncancel.Location = New System.Drawing.Point(608, 410)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(80, 28)
        Me.btncancel.TabIndex = 4
        Me.btncancel.Text = "Close"
        Me.btncancel.UseVisualStyleBackColor = True
        '
        'Editxraycertificate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(700, 450)
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.btnedit)
        Me.Controls.Add(Me.dgvcertificate)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "Editxraycertificate"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "X-Ray Certificates"
        CType(Me.dgvcertificate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents dgvcertificate As System.Windows.Forms.DataGridView
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xray As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents certidate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button
End Class
End Namespace
