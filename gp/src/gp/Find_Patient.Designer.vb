Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Find_Patient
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.ButtonSearch = New DevComponents.DotNetBar.ButtonX
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtmobile = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtpname = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.labelfname = New System.Windows.Forms.Label
        Me.txtfname = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.btncancel = New DevComponents.DotNetBar.ButtonX
        Me.btnok = New DevComponents.DotNetBar.ButtonX
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtfid = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtpid = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label1 = New System.Windows.Forms.Label
        Me.grdpatientdetails = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.PanelEx1.SuspendLayout()
        CType(Me.grdpatientdetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.Controls.Add(Me.ButtonSearch)
        Me.PanelEx1.Controls.Add(Me.Label4)
        Me.PanelEx1.Controls.Add(Me.txtmobile)
        Me.PanelEx1.Controls.Add(Me.txtpname)
        Me.PanelEx1.Controls.Add(Me.labelfname)
        Me.PanelEx1.Controls.Add(Me.txtfname)
        Me.PanelEx1.Controls.Add(Me.btncancel)
        Me.PanelEx1.Controls.Add(Me.btnok)
        Me.PanelEx1.Controls.Add(Me.Label3)
        Me.PanelEx1.Controls.Add(Me.txtfid)
        Me.PanelEx1.Controls.Add(Me.Label2)
        Me.PanelEx1.Controls.Add(Me.txtpid)
        Me.PanelEx1.Controls.Add(Me.Label1)
        Me.PanelEx1.Controls.Add(Me.grdpatientdetails)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(869, 603)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.Gray
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.DoubleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'ButtonSearch
        '
        Me.ButtonSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonSearch.Location = New System.Drawing.Point(155, 570)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(110, 21)
        Me.ButtonSearch.TabIndex = 13
        Me.ButtonSearch.Text = "Search (F2)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(425, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "ContactNo"
        '
        'txtmobile
        '
        Me.txtmobile.Border.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtmobile.Border.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtmobile.Border.Class = "TextBoxBorder"
        Me.txtmobile.FocusHighlightColor = System.Drawing.Color.Gainsboro
        Me.txtmobile.FocusHighlightEnabled = True
        Me.txtmobile.Location = New System.Drawing.Point(375, 28)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(169, 20)
        Me.txtmobile.TabIndex = 11
        '
        'txtpname
        '
        Me.txtpname.Border.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtpname.Border.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpname.Border.Class = "TextBoxBorder"
        Me.txtpname.FocusHighlightColor = System.Drawing.Color.Gainsboro
        Me.txtpname.FocusHighlightEnabled = True
        Me.txtpname.Location = New System.Drawing.Point(83, 28)
        Me.txtpname.Name = "txtpname"
        Me.txtpname.Size = New System.Drawing.Size(286, 20)
        Me.txtpname.TabIndex = 0
        '
        'labelfname
        '
        Me.labelfname.AutoSize = True
        Me.labelfname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelfname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.labelfname.Location = New System.Drawing.Point(737, 9)
        Me.labelfname.Name = "labelfname"
        Me.labelfname.Size = New System.Drawing.Size(78, 13)
        Me.labelfname.TabIndex = 10
        Me.labelfname.Text = "Family Name"
        '
        'txtfname
        '
        Me.txtfname.Border.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtfname.Border.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtfname.Border.Class = "TextBoxBorder"
        Me.txtfname.FocusHighlightColor = System.Drawing.Color.Gainsboro
        Me.txtfname.FocusHighlightEnabled = True
        Me.txtfname.Location = New System.Drawing.Point(700, 27)
        Me.txtfname.Name = "txtfname"
        Me.txtfname.Size = New System.Drawing.Size(156, 20)
        Me.txtfname.TabIndex = 3
        '
        'btncancel
        '
        Me.btncancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btncancel.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btncancel.Location = New System.Drawing.Point(80, 570)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(71, 21)
        Me.btncancel.TabIndex = 8
        Me.btncancel.Text = "Cancel"
        '
        'btnok
        '
        Me.btnok.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnok.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnok.Location = New System.Drawing.Point(5, 570)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(71, 21)
        Me.btnok.TabIndex = 7
        Me.btnok.Text = "OK"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(587, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Family ID"
        '
        'txtfid
        '
        Me.txtfid.Border.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtfid.Border.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtfid.Border.Class = "TextBoxBorder"
        Me.txtfid.FocusHighlightColor = System.Drawing.Color.Gainsboro
        Me.txtfid.FocusHighlightEnabled = True
        Me.txtfid.Location = New System.Drawing.Point(550, 27)
        Me.txtfid.Name = "txtfid"
        Me.txtfid.Size = New System.Drawing.Size(144, 20)
        Me.txtfid.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(7, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Patient ID"
        '
        'txtpid
        '
        Me.txtpid.Border.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtpid.Border.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtpid.Border.Class = "TextBoxBorder"
        Me.txtpid.FocusHighlightColor = System.Drawing.Color.Gainsboro
        Me.txtpid.FocusHighlightEnabled = True
        Me.txtpid.Location = New System.Drawing.Point(6, 28)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(71, 20)
        Me.txtpid.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(182, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Patient Name"
        '
        'grdpatientdetails
        '
        Me.grdpatientdetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdpatientdetails.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdpatientdetails.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.grdpatientdetails.Location = New System.Drawing.Point(3, 51)
        Me.grdpatientdetails.MultiSelect = False
        Me.grdpatientdetails.Name = "grdpatientdetails"
        Me.grdpatientdetails.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdpatientdetails.Size = New System.Drawing.Size(854, 513)
        Me.grdpatientdetails.TabIndex = 0
        '
        'Find_Patient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 603)
        Me.Controls.Add(Me.PanelEx1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "Find_Patient"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find_Patient"
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        CType(Me.grdpatientdetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents grdpatientdetails As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents txtpid As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtfid As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnok As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btncancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents labelfname As System.Windows.Forms.Label
    Friend WithEvents txtfname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtpname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonSearch As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
