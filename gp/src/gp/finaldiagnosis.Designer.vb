Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class finaldiagnosis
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(finaldiagnosis))
        Me.btnclear = New EnhancedGlassButton.GlassButton
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.btncanel = New EnhancedGlassButton.GlassButton
        Me.btnok = New EnhancedGlassButton.GlassButton
        Me.btnedit = New EnhancedGlassButton.GlassButton
        Me.btndel = New EnhancedGlassButton.GlassButton
        Me.btnadd = New EnhancedGlassButton.GlassButton
        Me.TextBox1 = New System.Windows.Forms.RichTextBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnclear
        '
        Me.btnclear.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.btnclear.GlowColor = System.Drawing.Color.Red
        Me.btnclear.Location = New System.Drawing.Point(81, 635)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnclear.Size = New System.Drawing.Size(63, 28)
        Me.btnclear.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnclear.TabIndex = 138
        Me.btnclear.Text = "Clear"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.SkyBlue
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectToolStripMenuItem, Me.SelectAllToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(131, 48)
        '
        'SelectToolStripMenuItem
        '
        Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
        Me.SelectToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.SelectToolStripMenuItem.Text = "Select"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListBox2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(12, 6)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(363, 420)
        Me.ListBox2.Sorted = True
        Me.ListBox2.TabIndex = 128
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(37, 643)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(29, 17)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 127
        Me.ListBox1.Visible = False
        '
        'btncanel
        '
        Me.btncanel.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.btncanel.GlowColor = System.Drawing.Color.Red
        Me.btncanel.Location = New System.Drawing.Point(150, 635)
        Me.btncanel.Name = "btncanel"
        Me.btncanel.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btncanel.Size = New System.Drawing.Size(63, 28)
        Me.btncanel.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btncanel.TabIndex = 137
        Me.btncanel.Text = "Cancel"
        '
        'btnok
        '
        Me.btnok.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnok.GlowColor = System.Drawing.Color.Red
        Me.btnok.Location = New System.Drawing.Point(12, 635)
        Me.btnok.Name = "btnok"
        Me.btnok.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnok.Size = New System.Drawing.Size(63, 28)
        Me.btnok.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnok.TabIndex = 136
        Me.btnok.Text = "OK"
        '
        'btnedit
        '
        Me.btnedit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.GlowColor = System.Drawing.Color.Red
        Me.btnedit.Location = New System.Drawing.Point(81, 432)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnedit.Size = New System.Drawing.Size(63, 28)
        Me.btnedit.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnedit.TabIndex = 134
        Me.btnedit.Text = "Edit"
        '
        'btndel
        '
        Me.btndel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndel.GlowColor = System.Drawing.Color.Red
        Me.btndel.Location = New System.Drawing.Point(150, 432)
        Me.btndel.Name = "btndel"
        Me.btndel.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btndel.Size = New System.Drawing.Size(63, 28)
        Me.btndel.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btndel.TabIndex = 135
        Me.btndel.Text = "Delete"
        '
        'btnadd
        '
        Me.btnadd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.GlowColor = System.Drawing.Color.Red
        Me.btnadd.Location = New System.Drawing.Point(12, 432)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnadd.Size = New System.Drawing.Size(63, 28)
        Me.btnadd.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnadd.TabIndex = 133
        Me.btnadd.Text = "Add"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 464)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(363, 163)
        Me.TextBox1.TabIndex = 132
        Me.TextBox1.Text = ""
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TreeView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.Location = New System.Drawing.Point(9, 643)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(22, 20)
        Me.TreeView1.TabIndex = 126
        Me.TreeView1.Visible = False
        '
        'finaldiagnosis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.ClientSize = New System.Drawing.Size(387, 672)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.btnclear)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.btncanel)
        Me.Controls.Add(Me.btnadd)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btndel)
        Me.Controls.Add(Me.btnedit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "finaldiagnosis"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Provisional Diagnosis"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnclear As EnhancedGlassButton.GlassButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents btncanel As EnhancedGlassButton.GlassButton
    Friend WithEvents btnok As EnhancedGlassButton.GlassButton
    Friend WithEvents btnedit As EnhancedGlassButton.GlassButton
    Friend WithEvents btndel As EnhancedGlassButton.GlassButton
    Friend WithEvents btnadd As EnhancedGlassButton.GlassButton
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
End Class
End Namespace
