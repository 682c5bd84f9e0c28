Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userpermssion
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
        Me.gridusermanage = New System.Windows.Forms.DataGridView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.txtuserpasword = New System.Windows.Forms.TextBox
        Me.txtusername = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnedituser = New System.Windows.Forms.Button
        Me.btnadduser = New System.Windows.Forms.Button
        Me.btncloseuser = New System.Windows.Forms.Button
        Me.btndeleteuser = New System.Windows.Forms.Button
        Me.btnsaveuser = New System.Windows.Forms.Button
        Me.ButtonSelectAll = New System.Windows.Forms.Button
        Me.formname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.status = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.save = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.edit = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.delete = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ButtonUpdatePassword = New System.Windows.Forms.Button
        CType(Me.gridusermanage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gridusermanage
        '
        Me.gridusermanage.AllowUserToAddRows = False
        Me.gridusermanage.AllowUserToDeleteRows = False
        Me.gridusermanage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gridusermanage.BackgroundColor = System.Drawing.Color.White
        Me.gridusermanage.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridusermanage.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.formname, Me.status, Me.save, Me.edit, Me.delete})
        Me.gridusermanage.Location = New System.Drawing.Point(7, 209)
        Me.gridusermanage.Name = "gridusermanage"
        Me.gridusermanage.Size = New System.Drawing.Size(855, 303)
        Me.gridusermanage.TabIndex = 12
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.LightBlue
        Me.GroupBox1.Controls.Add(Me.ButtonUpdatePassword)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.txtuserpasword)
        Me.GroupBox1.Controls.Add(Me.txtusername)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 87)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(855, 103)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "User Detail"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(269, 63)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txtuserpasword
        '
        Me.txtuserpasword.Location = New System.Drawing.Point(93, 60)
        Me.txtuserpasword.Name = "txtuserpasword"
        Me.txtuserpasword.Size = New System.Drawing.Size(159, 20)
        Me.txtuserpasword.TabIndex = 7
        Me.txtuserpasword.UseSystemPasswordChar = True
        '
        'txtusername
        '
        Me.txtusername.Location = New System.Drawing.Point(93, 28)
        Me.txtusername.Name = "txtusername"
        Me.txtusername.Size = New System.Drawing.Size(159, 20)
        Me.txtusername.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Password"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "User Name"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.AliceBlue
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnedituser, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnadduser, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btndeleteuser, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnsaveuser, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonSelectAll, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btncloseuser, 5, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(875, 80)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'btnedituser
        '
        Me.btnedituser.BackColor = System.Drawing.Color.White
        Me.btnedituser.Location = New System.Drawing.Point(183, 3)
        Me.btnedituser.Name = "btnedituser"
        Me.btnedituser.Size = New System.Drawing.Size(81, 68)
        Me.btnedituser.TabIndex = 3
        Me.btnedituser.Text = "Edit/Search"
        Me.btnedituser.UseVisualStyleBackColor = False
        '
        'btnadduser
        '
        Me.btnadduser.BackColor = System.Drawing.Color.White
        Me.btnadduser.Location = New System.Drawing.Point(3, 3)
        Me.btnadduser.Name = "btnadduser"
        Me.btnadduser.Size = New System.Drawing.Size(80, 68)
        Me.btnadduser.TabIndex = 1
        Me.btnadduser.Text = "Add"
        Me.btnadduser.UseVisualStyleBackColor = False
        '
        'btncloseuser
        '
        Me.btncloseuser.BackColor = System.Drawing.Color.White
        Me.btncloseuser.Location = New System.Drawing.Point(453, 3)
        Me.btncloseuser.Name = "btncloseuser"
        Me.btncloseuser.Size = New System.Drawing.Size(81, 68)
        Me.btncloseuser.TabIndex = 5
        Me.btncloseuser.Text = "Close"
        Me.btncloseuser.UseVisualStyleBackColor = False
        '
        'btndeleteuser
        '
        Me.btndeleteuser.BackColor = System.Drawing.Color.White
        Me.btndeleteuser.Location = New System.Drawing.Point(273, 3)
        Me.btndeleteuser.Name = "btndeleteuser"
        Me.btndeleteuser.Size = New System.Drawing.Size(81, 68)
        Me.btndeleteuser.TabIndex = 4
        Me.btndeleteuser.Text = "Delete"
        Me.btndeleteuser.UseVisualStyleBackColor = False
        '
        'btnsaveuser
        '
        Me.btnsaveuser.BackColor = System.Drawing.Color.White
        Me.btnsaveuser.Location = New System.Drawing.Point(93, 3)
        Me.btnsaveuser.Name = "btnsaveuser"
        Me.btnsaveuser.Size = New System.Drawing.Size(81, 68)
        Me.btnsaveuser.TabIndex = 2
        Me.btnsaveuser.Text = "Save"
        Me.btnsaveuser.UseVisualStyleBackColor = False
        '
        'ButtonSelectAll
        '
        Me.ButtonSelectAll.BackColor = System.Drawing.Color.White
        Me.ButtonSelectAll.Location = New System.Drawing.Point(363, 3)
        Me.ButtonSelectAll.Name = "ButtonSelectAll"
        Me.ButtonSelectAll.Size = New System.Drawing.Size(81, 68)
        Me.ButtonSelectAll.TabIndex = 6
        Me.ButtonSelectAll.Text = "Select ALL"
        Me.ButtonSelectAll.UseVisualStyleBackColor = False
        '
        'formname
        '
        Me.formname.HeaderText = "MenuName"
        Me.formname.Name = "formname"
        '
        'status
        '
        Me.status.HeaderText = "Status"
        Me.status.Name = "status"
        '
        'save
        '
        Me.save.HeaderText = "Save"
        Me.save.Name = "save"
        '
        'edit
        '
        Me.edit.HeaderText = "Edit"
        Me.edit.Name = "edit"
        '
        'delete
        '
        Me.delete.HeaderText = "Delete"
        Me.delete.Name = "delete"
        '
        'ButtonUpdatePassword
        '
        Me.ButtonUpdatePassword.BackColor = System.Drawing.Color.White
        Me.ButtonUpdatePassword.Location = New System.Drawing.Point(300, 59)
        Me.ButtonUpdatePassword.Name = "ButtonUpdatePassword"
        Me.ButtonUpdatePassword.Size = New System.Drawing.Size(106, 23)
        Me.ButtonUpdatePassword.TabIndex = 9
        Me.ButtonUpdatePassword.Text = "Update Password"
        Me.ButtonUpdatePassword.UseVisualStyleBackColor = False
        '
        'userpermssion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(874, 524)
        Me.Controls.Add(Me.gridusermanage)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "userpermssion"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Management"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.gridusermanage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridusermanage As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtuserpasword As System.Windows.Forms.TextBox
    Friend WithEvents txtusername As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnedituser As System.Windows.Forms.Button
    Friend WithEvents btnadduser As System.Windows.Forms.Button
    Friend WithEvents btncloseuser As System.Windows.Forms.Button
    Friend WithEvents btndeleteuser As System.Windows.Forms.Button
    Friend WithEvents btnsaveuser As System.Windows.Forms.Button
    Friend WithEvents ButtonSelectAll As System.Windows.Forms.Button
    Friend WithEvents formname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents status As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents save As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents edit As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents delete As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ButtonUpdatePassword As System.Windows.Forms.Button
End Class
End Namespace
