Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCertiicateList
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvcertificates = New System.Windows.Forms.DataGridView()
        Me.certidate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.certitype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.certiid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.view = New System.Windows.Forms.DataGridViewLinkColumn()
        CType(Me.dgvcertificates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvcertificates
        '
        Me.dgvcertificates.AllowUserToAddRows = False
        Me.dgvcertificates.AllowUserToDeleteRows = False
        Me.dgvcertificates.BackgroundColor = System.Drawing.Color.White
        Me.dgvcertificates.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvcertificates.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.certidate, Me.certitype, Me.dr, Me.certiid, Me.view})
        Me.dgvcertificates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvcertificates.Location = New System.Drawing.Point(0, 0)
        Me.dgvcertificates.MultiSelect = False
        Me.dgvcertificates.Name = "dgvcertificates"
        Me.dgvcertificates.RowHeadersVisible = False
        Me.dgvcertificates.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvcertificates.Size = New System.Drawing.Size(813, 513)
        Me.dgvcertificates.TabIndex = 1
        '
        'certidate
        '
        Me.certidate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.certidate.HeaderText = "Date"
        Me.certidate.Name = "certidate"
        Me.certidate.Width = 55
        '
        'certitype
        '
        Me.certitype.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.certitype.HeaderText = "Certificate"
        Me.certitype.Name = "certitype"
        Me.certitype.Width = 79
        '
        'dr
        '
        Me.dr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.dr.HeaderText = "Doctor"
        Me.dr.Name = "dr"
        Me.dr.Width = 64
        '
        'certiid
        '
        Me.certiid.HeaderText = "ID"
        Me.certiid.Name = "certiid"
        Me.certiid.Visible = False
        '
        'view
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.view.DefaultCellStyle = DataGridViewCellStyle2
        Me.view.HeaderText = "View Report"
        Me.view.Name = "view"
        Me.view.Text = "View Report"
        Me.view.ToolTipText = "View Report"
        Me.view.UseColumnTextForLinkValue = True
        '
        'FormCertiicateList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 513)
        Me.Controls.Add(Me.dgvcertificates)
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "FormCertiicateList"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certiicate List"
        CType(Me.dgvcertificates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvcertificates As System.Windows.Forms.DataGridView
    Friend WithEvents certidate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents certitype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents certiid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents view As System.Windows.Forms.DataGridViewLinkColumn
End Class
End Namespace
