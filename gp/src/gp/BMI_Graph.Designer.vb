Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BMI_Graph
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
        Me.PanelGraph = New System.Windows.Forms.Panel
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.PanelGraph.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = ""
        '
        'PanelGraph
        '
        Me.PanelGraph.Location = New System.Drawing.Point(12, 45)
        Me.PanelGraph.Name = "PanelGraph"
        Me.PanelGraph.Size = New System.Drawing.Size(870, 450)
        Me.PanelGraph.TabIndex = 1
        Me.PanelGraph.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelGraph.BackColor = System.Drawing.Color.White
        Me.PanelGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(800, 510)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(80, 28)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'BMI_Graph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.PanelGraph)
        Me.Controls.Add(Me.Label1)
        Me.KeyPreview = True
        Me.Name = "BMI_Graph"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BMI Graph"
        Me.PanelGraph.ResumeLayout(False)
        Me.PanelGraph.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelGraph As System.Windows.Forms.Panel
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
End Namespace
