Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Visitid = New System.Windows.Forms.Label()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.InternalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExternalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BothToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(241, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Visitid
        '
        Me.Visitid.AutoSize = True
        Me.Visitid.Location = New System.Drawing.Point(241, 84)
        Me.Visitid.Name = "Visitid"
        Me.Visitid.Size = New System.Drawing.Size(34, 13)
        Me.Visitid.TabIndex = 2
        Me.Visitid.Text = "Visitid"
        Me.Visitid.Visible = False
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.ShowGroupTreeButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(416, 331)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'InternalToolStripMenuItem
        '
        Me.InternalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InternalToolStripMenuItem1, Me.ExternalToolStripMenuItem, Me.BothToolStripMenuItem, Me.ToolStripSeparator1})
        Me.InternalToolStripMenuItem.Name = "InternalToolStripMenuItem"
        Me.InternalToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.InternalToolStripMenuItem.Text = "Medication"
        '
        'InternalToolStripMenuItem1
        '
        Me.InternalToolStripMenuItem1.Name = "InternalToolStripMenuItem1"
        Me.InternalToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.InternalToolStripMenuItem1.Text = "Internal"
        '
        'ExternalToolStripMenuItem
        '
        Me.ExternalToolStripMenuItem.Name = "ExternalToolStripMenuItem"
        Me.ExternalToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.ExternalToolStripMenuItem.Text = "External"
        '
        'BothToolStripMenuItem
        '
        Me.BothToolStripMenuItem.Name = "BothToolStripMenuItem"
        Me.BothToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.BothToolStripMenuItem.Text = "Both"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(111, 6)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InternalToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(416, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 331)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Visitid)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.Text = "Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Visitid As System.Windows.Forms.Label
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents InternalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExternalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BothToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
End Class
End Namespace
