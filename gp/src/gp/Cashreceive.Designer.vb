Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cashreceive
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
        Me.txtpid = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtpname = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtunpaidamt = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtpayingamt = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.pdate = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtremarks = New System.Windows.Forms.TextBox
        Me.btnsave = New System.Windows.Forms.Button
        Me.btnprint = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ButtonClose = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Patient ID"
        '
        'txtpid
        '
        Me.txtpid.Location = New System.Drawing.Point(90, 12)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(80, 20)
        Me.txtpid.TabIndex = 1
        Me.txtpid.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(185, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        '
        'txtpname
        '
        Me.txtpname.Location = New System.Drawing.Point(230, 12)
        Me.txtpname.Name = "txtpname"
        Me.txtpname.Size = New System.Drawing.Size(250, 20)
        Me.txtpname.TabIndex = 3
        Me.txtpname.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Outstanding"
        '
        'txtunpaidamt
        '
        Me.txtunpaidamt.Location = New System.Drawing.Point(90, 42)
        Me.txtunpaidamt.Name = "txtunpaidamt"
        Me.txtunpaidamt.Size = New System.Drawing.Size(80, 20)
        Me.txtunpaidamt.TabIndex = 5
        Me.txtunpaidamt.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(185, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Paying"
        '
        'txtpayingamt
        '
        Me.txtpayingamt.Location = New System.Drawing.Point(230, 42)
        Me.txtpayingamt.Name = "txtpayingamt"
        Me.txtpayingamt.Size = New System.Drawing.Size(80, 20)
        Me.txtpayingamt.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(325, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Date"
        '
        'pdate
        '
        Me.pdate.Location = New System.Drawing.Point(365, 42)
        Me.pdate.Name = "pdate"
        Me.pdate.Size = New System.Drawing.Size(110, 20)
        Me.pdate.TabIndex = 9
        Me.pdate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Remarks"
        '
        'txtremarks
        '
        Me.txtremarks.Location = New System.Drawing.Point(90, 72)
        Me.txtremarks.Name = "txtremarks"
        Me.txtremarks.Size = New System.Drawing.Size(385, 20)
        Me.txtremarks.TabIndex = 11
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(490, 40)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(90, 25)
        Me.btnsave.TabIndex = 12
        Me.btnsave.Text = "Receive"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'btnprint
        '
        Me.btnprint.Location = New System.Drawing.Point(590, 40)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(90, 25)
        Me.btnprint.TabIndex = 13
        Me.btnprint.Text = "Print"
        Me.btnprint.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 105)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Size = New System.Drawing.Size(870, 390)
        Me.DataGridView1.TabIndex = 14
        Me.DataGridView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(800, 510)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(80, 28)
        Me.ButtonClose.TabIndex = 15
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'Cashreceive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.txtremarks)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pdate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtpayingamt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtunpaidamt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtpname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtpid)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "Cashreceive"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient Account"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtpid As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtpname As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtunpaidamt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtpayingamt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
End Namespace
