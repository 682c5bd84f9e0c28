Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEditPurchaseInvoice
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
        Me.txtsupplier = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtinvoice = New System.Windows.Forms.TextBox
        Me.dgvinvoice = New System.Windows.Forms.DataGridView
        Me.btnselect = New System.Windows.Forms.Button
        Me.btncancel = New System.Windows.Forms.Button
        CType(Me.dgvinvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Supplier"
        '
        'txtsupplier
        '
        Me.txtsupplier.Location = New System.Drawing.Point(70, 12)
        Me.txtsupplier.Name = "txtsupplier"
        Me.txtsupplier.Size = New System.Drawing.Size(200, 20)
        Me.txtsupplier.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(285, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Invoice No"
        '
        'txtinvoice
        '
        Me.txtinvoice.Location = New System.Drawing.Point(355, 12)
        Me.txtinvoice.Name = "txtinvoice"
        Me.txtinvoice.Size = New System.Drawing.Size(120, 20)
        Me.txtinvoice.TabIndex = 3
        '
        'dgvinvoice
        '
        Me.dgvinvoice.AllowUserToAddRows = False
        Me.dgvinvoice.AllowUserToDeleteRows = False
        Me.dgvinvoice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvinvoice.Location = New System.Drawing.Point(12, 45)
        Me.dgvinvoice.Name = "dgvinvoice"
        Me.dgvinvoice.ReadOnly = True
        Me.dgvinvoice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvinvoice.MultiSelect = False
        Me.dgvinvoice.Size = New System.Drawing.Size(776, 370)
        Me.dgvinvoice.TabIndex = 4
        '
        'btnselect
        '
        Me.btnselect.Location = New System.Drawing.Point(618, 428)
        Me.btnselect.Name = "btnselect"
        Me.btnselect.Size = New System.Drawing.Size(80, 28)
        Me.btnselect.TabIndex = 5
        Me.btnselect.Text = "Select"
        Me.btnselect.UseVisualStyleBackColor = True
        '
        'btncancel
        '
        Me.btncancel.Location = New System.Drawing.Point(706, 428)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(80, 28)
        Me.btncancel.TabIndex = 6
        Me.btncancel.Text = "Close"
        Me.btncancel.UseVisualStyleBackColor = True
        '
        'FormEditPurchaseInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(800, 470)
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.btnselect)
        Me.Controls.Add(Me.dgvinvoice)
        Me.Controls.Add(Me.txtinvoice)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtsupplier)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "FormEditPurchaseInvoice"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchase Invoices"
        CType(Me.dgvinvoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtsupplier As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtinvoice As System.Windows.Forms.TextBox
    Friend WithEvents dgvinvoice As System.Windows.Forms.DataGridView
    Friend WithEvents btnselect As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button
End Class
End Namespace
