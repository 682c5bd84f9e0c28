Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOPDMaleFemaleTotal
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
        Me.date1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.date2 = New System.Windows.Forms.DateTimePicker
        Me.btnshow = New System.Windows.Forms.Button
        Me.dgvsummary = New System.Windows.Forms.DataGridView
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        CType(Me.dgvsummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "From"
        '
        'date1
        '
        Me.date1.Location = New System.Drawing.Point(50, 12)
        Me.date1.Name = "date1"
        Me.date1.Size = New System.Drawing.Size(110, 20)
        Me.date1.TabIndex = 1
        Me.date1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.date1.CustomFormat = "dd-MM-yyyy"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "To"
        '
        'date2
        '
        Me.date2.Location = New System.Drawing.Point(195, 12)
        Me.date2.Name = "date2"
        Me.date2.Size = New System.Drawing.Size(110, 20)
        Me.date2.TabIndex = 3
        Me.date2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.date2.CustomFormat = "dd-MM-yyyy"
        '
        'btnshow
        '
        Me.btnshow.Location = New System.Drawing.Point(320, 10)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.Size = New System.Drawing.Size(80, 23)
        Me.btnshow.TabIndex = 4
        Me.btnshow.Text = "Show"
        Me.btnshow.UseVisualStyleBackColor = True
        '
        'dgvsummary
        '
        Me.dgvsummary.AllowUserToAddRows = False
        Me.dgvsummary.AllowUserToDeleteRows = False
        Me.dgvsummary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvsummary.Location = New System.Drawing.Point(12, 45)
        Me.dgvsummary.Name = "dgvsummary"
        Me.dgvsummary.ReadOnly = True
        Me.dgvsummary.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvsummary.MultiSelect = False
        Me.dgvsummary.Size = New System.Drawing.Size(870, 450)
        Me.dgvsummary.TabIndex = 5
        Me.dgvsummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Location = New System.Drawing.Point(12, 517)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.TabIndex = 6
        Me.LabelTotal.Text = ""
        Me.LabelTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(800, 510)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(80, 28)
        Me.ButtonClose.TabIndex = 7
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'FormOPDMaleFemaleTotal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.dgvsummary)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.date2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.date1)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "FormOPDMaleFemaleTotal"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPD Data Details"
        CType(Me.dgvsummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents date1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents date2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnshow As System.Windows.Forms.Button
    Friend WithEvents dgvsummary As System.Windows.Forms.DataGridView
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
End Namespace
