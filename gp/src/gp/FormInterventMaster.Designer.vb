Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInterventMaster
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
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnclear = New EnhancedGlassButton.GlassButton
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.btncanel = New EnhancedGlassButton.GlassButton
        Me.btnadd = New EnhancedGlassButton.GlassButton
        Me.btnok = New EnhancedGlassButton.GlassButton
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.TextBox1 = New System.Windows.Forms.RichTextBox
        Me.btndel = New EnhancedGlassButton.GlassButton
        Me.btnedit = New EnhancedGlassButton.GlassButton
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListBox2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(8, 3)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(363, 420)
        Me.ListBox2.Sorted = True
        Me.ListBox2.TabIndex = 151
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
        'btnclear
        '
        Me.btnclear.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.btnclear.GlowColor = System.Drawing.Color.Red
        Me.btnclear.Location = New System.Drawing.Point(77, 632)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnclear.Size = New System.Drawing.Size(63, 28)
        Me.btnclear.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnclear.TabIndex = 158
        Me.btnclear.Text = "Clear"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(33, 640)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(29, 17)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 150
        Me.ListBox1.Visible = False
        '
        'btncanel
        '
        Me.btncanel.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.btncanel.GlowColor = System.Drawing.Color.Red
        Me.btncanel.Location = New System.Drawing.Point(146, 632)
        Me.btncanel.Name = "btncanel"
        Me.btncanel.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btncanel.Size = New System.Drawing.Size(63, 28)
        Me.btncanel.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btncanel.TabIndex = 157
        Me.btncanel.Text = "Cancel"
        '
        'btnadd
        '
        Me.btnadd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.GlowColor = System.Drawing.Color.Red
        Me.btnadd.Location = New System.Drawing.Point(8, 429)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnadd.Size = New System.Drawing.Size(63, 28)
        Me.btnadd.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnadd.TabIndex = 153
        Me.btnadd.Text = "Add"
        '
        'btnok
        '
        Me.btnok.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnok.GlowColor = System.Drawing.Color.Red
        Me.btnok.Location = New System.Drawing.Point(8, 632)
        Me.btnok.Name = "btnok"
        Me.btnok.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnok.Size = New System.Drawing.Size(63, 28)
        Me.btnok.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnok.TabIndex = 156
        Me.btnok.Text = "OK"
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TreeView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.Location = New System.Drawing.Point(5, 640)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(22, 20)
        Me.TreeView1.TabIndex = 149
        Me.TreeView1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 461)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(363, 163)
        Me.TextBox1.TabIndex = 152
        Me.TextBox1.Text = ""
        '
        'btndel
        '
        Me.btndel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndel.GlowColor = System.Drawing.Color.Red
        Me.btndel.Location = New System.Drawing.Point(146, 429)
        Me.btndel.Name = "btndel"
        Me.btndel.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btndel.Size = New System.Drawing.Size(63, 28)
        Me.btndel.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btndel.TabIndex = 155
        Me.btndel.Text = "Delete"
        '
        'btnedit
        '
        Me.btnedit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.GlowColor = System.Drawing.Color.Red
        Me.btnedit.Location = New System.Drawing.Point(77, 429)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnedit.Size = New System.Drawing.Size(63, 28)
        Me.btnedit.SpecialSymbolColor = System.Drawing.Color.Black
        Me.btnedit.TabIndex = 154
        Me.btnedit.Text = "Edit"
        '
        'FormInterventMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(377, 662)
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
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormInterventMaster"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Interventional Procedure Master"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnclear As EnhancedGlassButton.GlassButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents btncanel As EnhancedGlassButton.GlassButton
    Friend WithEvents btnadd As EnhancedGlassButton.GlassButton
    Friend WithEvents btnok As EnhancedGlassButton.GlassButton
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents btndel As EnhancedGlassButton.GlassButton
    Friend WithEvents btnedit As EnhancedGlassButton.GlassButton
End Class
End Namespace
