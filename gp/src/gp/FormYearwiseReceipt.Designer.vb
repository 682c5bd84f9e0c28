Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormYearwiseReceipt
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
        Me.dgvaccount = New System.Windows.Forms.DataGridView()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonExport = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.ComboBoxYear = New System.Windows.Forms.ComboBox()
        Me.year = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.totalamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvaccount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvaccount
        '
        Me.dgvaccount.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvaccount.BackgroundColor = System.Drawing.Color.White
        Me.dgvaccount.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvaccount.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.year, Me.totalamount})
        Me.dgvaccount.Location = New System.Drawing.Point(12, 48)
        Me.dgvaccount.Name = "dgvaccount"
        Me.dgvaccount.Size = New System.Drawing.Size(799, 476)
        Me.dgvaccount.TabIndex = 11
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(333, 6)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 10
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonExport
        '
        Me.ButtonExport.Location = New System.Drawing.Point(252, 6)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExport.TabIndex = 9
        Me.ButtonExport.Text = "Export"
        Me.ButtonExport.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Year"
        '
        'ButtonShow
        '
        Me.ButtonShow.Location = New System.Drawing.Point(171, 6)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(75, 23)
        Me.ButtonShow.TabIndex = 7
        Me.ButtonShow.Text = "Show"
        Me.ButtonShow.UseVisualStyleBackColor = True
        '
        'ComboBoxYear
        '
        Me.ComboBoxYear.FormattingEnabled = True
        Me.ComboBoxYear.Items.AddRange(New Object() {"ALL", "2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050"})
        Me.ComboBoxYear.Location = New System.Drawing.Point(44, 8)
        Me.ComboBoxYear.Name = "ComboBoxYear"
        Me.ComboBoxYear.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxYear.TabIndex = 6
        '
        'year
        '
        Me.year.HeaderText = "Year"
        Me.year.Name = "year"
        '
        'totalamount
        '
        Me.totalamount.HeaderText = "TotalAmount"
        Me.totalamount.Name = "totalamount"
        '
        'FormYearwiseReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(823, 536)
        Me.Controls.Add(Me.dgvaccount)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonExport)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.ComboBoxYear)
        Me.KeyPreview = True
        Me.Name = "FormYearwiseReceipt"
        Me.ShowIcon = False
        Me.Text = "Yearwise Receipt Amount"
        CType(Me.dgvaccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvaccount As System.Windows.Forms.DataGridView
    Friend WithEvents year As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents totalamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents ComboBoxYear As System.Windows.Forms.ComboBox
End Class
End Namespace
