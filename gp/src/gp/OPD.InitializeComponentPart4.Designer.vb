Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OPD))
        Me.ToolTip1.SetToolTip(Me.btnprocedure, "Save or Update procedure template")
        Me.btnprocedure.UseVisualStyleBackColor = True
        Me.cmbprocedure.FormattingEnabled = True
        Me.cmbprocedure.Location = New System.Drawing.Point(460, 12)
        Me.cmbprocedure.Name = "cmbprocedure"
        Me.cmbprocedure.Size = New System.Drawing.Size(203, 23)
        Me.cmbprocedure.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.ButtonLoad)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.cmbtempinvest)
        Me.TabPage4.Controls.Add(Me.Button9)
        Me.TabPage4.Controls.Add(Me.Label90)
        Me.TabPage4.Controls.Add(Me.PictureBox15)
        Me.TabPage4.Controls.Add(Me.Label89)
        Me.TabPage4.Controls.Add(Me.cmbinvettype)
        Me.TabPage4.Controls.Add(Me.dgvinvest)
        Me.TabPage4.Controls.Add(Me.Buttonupdate)
        Me.TabPage4.Controls.Add(Me.Buttonadd)
        Me.TabPage4.Controls.Add(Me.Label88)
        Me.TabPage4.Controls.Add(Me.TextBoxInvestRemark)
        Me.TabPage4.Controls.Add(Me.Label87)
        Me.TabPage4.Controls.Add(Me.cmbinvestigation)
        Me.TabPage4.Controls.Add(Me.Label86)
        Me.TabPage4.Controls.Add(Me.cmbinvestigator)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1012, 356)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Investigation"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ButtonLoad
        '
        Me.ButtonLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLoad.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoad.Location = New System.Drawing.Point(797, 6)
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.Size = New System.Drawing.Size(50, 23)
        Me.ButtonLoad.TabIndex = 13
        Me.ButtonLoad.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoad, "load selected investigation template")
        Me.ButtonLoad.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(899, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(66, 23)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.Button8, "delete selected investigation template")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'cmbtempinvest
        '
        Me.cmbtempinvest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbtempinvest.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbtempinvest.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbtempinvest.ContextMenuStrip = Me.pretemplatecotext
        Me.cmbtempinvest.FormattingEnabled = True
        Me.cmbtempinvest.Location = New System.Drawing.Point(640, 6)
        Me.cmbtempinvest.Name = "cmbtempinvest"
        Me.cmbtempinvest.Size = New System.Drawing.Size(151, 23)
        Me.cmbtempinvest.Sorted = True
        Me.cmbtempinvest.TabIndex = 12
        Me.cmbtempinvest.Tag = ""
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(848, 6)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(50, 23)
        Me.Button9.TabIndex = 14
        Me.Button9.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.Button9, "save the investigation template")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(575, 11)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(59, 15)
        Me.Label90.TabIndex = 128
        Me.Label90.Text = "Template"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(102, 10)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(27, 28)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 127
        Me.PictureBox15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox15, "Click If you want to add new investigation in master")
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(193, 23)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(33, 15)
        Me.Label89.TabIndex = 16
        Me.Label89.Text = "Type"
        '
        'cmbinvettype
        '
        Me.cmbinvettype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbinvettype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbinvettype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbinvettype.DropDownWidth = 250
        Me.cmbinvettype.FormattingEnabled = True
        Me.cmbinvettype.Location = New System.Drawing.Point(196, 41)
        Me.cmbinvettype.Name = "cmbinvettype"
        Me.cmbinvettype.Size = New System.Drawing.Size(140, 23)
        Me.cmbinvettype.TabIndex = 7
        '
        'dgvinvest
        '
        Me.dgvinvest.AllowUserToAddRows = False
        Me.dgvinvest.AllowUserToDeleteRows = False
        Me.dgvinvest.AllowUserToResizeColumns = False
        Me.dgvinvest.AllowUserToResizeRows = False
        Me.dgvinvest.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvinvest.BackgroundColor = System.Drawing.Color.White
        Me.dgvinvest.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvinvest.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.invr, Me.inv, Me.rema, Me.dele})
        Me.dgvinvest.Location = New System.Drawing.Point(16, 79)
        Me.dgvinvest.Name = "dgvinvest"
        Me.dgvinvest.RowHeadersVisible = False
        Me.dgvinvest.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvinvest.Size = New System.Drawing.Size(977, 265)
        Me.dgvinvest.TabIndex = 14
        '
        'invr
        '
        Me.invr.HeaderText = "Investigator"
        Me.invr.Name = "invr"
        Me.invr.Width = 200
        '
        'inv
        '
        Me.inv.HeaderText = "Investigation"
        Me.inv.Name = "inv"
        Me.inv.Width = 150
        '
        'rema
        '
        Me.rema.HeaderText = "Remark"
        Me.rema.Name = "rema"
        Me.rema.Width = 300
        '
        'dele
        '
        Me.dele.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dele.HeaderText = "X"
        Me.dele.Name = "dele"
        Me.dele.Text = "X"
        Me.dele.UseColumnTextForButtonValue = True
        Me.dele.Width = 30
        '
        'Buttonupdate
        '
        Me.Buttonupdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Buttonupdate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Buttonupdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonupdate.Location = New System.Drawing.Point(901, 41)
        Me.Buttonupdate.Name = "Buttonupdate"
        Me.Buttonupdate.Size = New System.Drawing.Size(64, 23)
        Me.Buttonupdate.TabIndex = 11
        Me.Buttonupdate.Text = "Update"
        Me.ToolTip1.SetToolTip(Me.Buttonupdate, "select the investigation record from the list then click to update the remark of t" & _
                "hat particular selected investigation")
        Me.Buttonupdate.UseVisualStyleBackColor = True
        '
        'Buttonadd
        '
        Me.Buttonadd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Buttonadd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Buttonadd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttonadd.Location = New System.Drawing.Point(849, 41)
        Me.Buttonadd.Name = "Buttonadd"
        Me.Buttonadd.Size = New System.Drawing.Size(51, 23)
        Me.Buttonadd.TabIndex = 10
        Me.Buttonadd.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.Buttonadd, "Add the investigation")
        Me.Buttonadd.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(516, 23)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(52, 15)
        Me.Label88.TabIndex = 11
        Me.Label88.Text = "Remark"
        '
        'TextBoxInvestRemark
        '
        Me.TextBoxInvestRemark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxInvestRemark.Location = New System.Drawing.Point(519, 43)
        Me.TextBoxInvestRemark.Name = "TextBoxInvestRemark"
        Me.TextBoxInvestRemark.Size = New System.Drawing.Size(329, 21)
        Me.TextBoxInvestRemark.TabIndex = 9
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(339, 23)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(79, 15)
        Me.Label87.TabIndex = 9
        Me.Label87.Text = "Investigation"
        '
        'cmbinvestigation
        '
        Me.cmbinvestigation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbinvestigation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbinvestigation.DropDownWidth = 250
        Me.cmbinvestigation.FormattingEnabled = True
        Me.cmbinvestigation.Location = New System.Drawing.Point(342, 41)
        Me.cmbinvestigation.Name = "cmbinvestigation"
        Me.cmbinvestigation.Size = New System.Drawing.Size(171, 23)
        Me.cmbinvestigation.TabIndex = 8
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(15, 23)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(74, 15)
        Me.Label86.TabIndex = 7
        Me.Label86.Text = "Investigator"
        '
        'cmbinvestigator
        '
        Me.cmbinvestigator.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbinvestigator.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbinvestigator.DropDownWidth = 250
        Me.cmbinvestigator.FormattingEnabled = True
        Me.cmbinvestigator.Location = New System.Drawing.Point(18, 41)
        Me.cmbinvestigator.Name = "cmbinvestigator"
        Me.cmbinvestigator.Size = New System.Drawing.Size(175, 23)
        Me.cmbinvestigator.TabIndex = 6
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Transparent
        Me.TabPage9.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage9.Location = New System.Drawing.Point(4, 24)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1012, 356)
        Me.TabPage9.TabIndex = 5
        Me.TabPage9.Text = "InPatient"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel10, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel11, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel12, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel13, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel14, 0, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1006, 350)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label113)
        Me.Panel10.Controls.Add(Me.TextBoxAuthorization)
        Me.Panel10.Controls.Add(Me.Label109)
        Me.Panel10.Controls.Add(Me.ComboBoxCourse)
        Me.Panel10.Controls.Add(Me.Label108)
        Me.Panel10.Controls.Add(Me.TextBoxIPNo)
        Me.Panel10.Controls.Add(Me.Label107)
        Me.Panel10.Controls.Add(Me.TextBoxDischargeTime)
        Me.Panel10.Controls.Add(Me.Label106)
        Me.Panel10.Controls.Add(Me.TextBoxOPEndTime)
        Me.Panel10.Controls.Add(Me.Label105)
        Me.Panel10.Controls.Add(Me.TextBoxOPStartTime)
        Me.Panel10.Controls.Add(Me.Label104)
        Me.Panel10.Controls.Add(Me.TextBoxAdmissionTime)
        Me.Panel10.Controls.Add(Me.ButtonInpatienthistory)
        Me.Panel10.Controls.Add(Me.Label96)
        Me.Panel10.Controls.Add(Me.DateDOD)
        Me.Panel10.Controls.Add(Me.Label95)
        Me.Panel10.Controls.Add(Me.DateDOO)
        Me.Panel10.Controls.Add(Me.Label93)
        Me.Panel10.Controls.Add(Me.DateDOA)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(3, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1000, 44)
        Me.Panel10.TabIndex = 1
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(103, 4)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(130, 15)
        Me.Label113.TabIndex = 116
        Me.Label113.Text = "Authorization Number"
        '
        'TextBoxAuthorization
        '
        Me.TextBoxAuthorization.Location = New System.Drawing.Point(112, 21)
        Me.TextBoxAuthorization.MaxLength = 30
        Me.TextBoxAuthorization.Name = "TextBoxAuthorization"
        Me.TextBoxAuthorization.Size = New System.Drawing.Size(115, 21)
        Me.TextBoxAuthorization.TabIndex = 2
        Me.TextBoxAuthorization.Tag = ""
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(807, 4)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(110, 15)
        Me.Label109.TabIndex = 114
        Me.Label109.Text = "Course in Hospital"
        '
        'ComboBoxCourse
        '
        Me.ComboBoxCourse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBoxCourse.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxCourse.DropDownWidth = 200
        Me.ComboBoxCourse.FormattingEnabled = True
        Me.ComboBoxCourse.Items.AddRange(New Object() {"Satisfactory", "Referred", "Dead", "Left Against Medical Advice", "Discharged on Request", "Routine Discharge"})
        Me.ComboBoxCourse.Location = New System.Drawing.Point(807, 20)
        Me.ComboBoxCourse.Name = "ComboBoxCourse"
        Me.ComboBoxCourse.Size = New System.Drawing.Size(124, 23)
        Me.ComboBoxCourse.TabIndex = 10
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(2, 4)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(44, 15)
        Me.Label108.TabIndex = 112
        Me.Label108.Text = "IPD No"
        '
        'TextBoxIPNo
        '
        Me.TextBoxIPNo.Location = New System.Drawing.Point(5, 21)
        Me.TextBoxIPNo.MaxLength = 30
        Me.TextBoxIPNo.Name = "TextBoxIPNo"
        Me.TextBoxIPNo.Size = New System.Drawing.Size(105, 21)
        Me.TextBoxIPNo.TabIndex = 1
        Me.TextBoxIPNo.Tag = ""
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(746, 4)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(56, 15)
        Me.Label107.TabIndex = 110
        Me.Label107.Text = "Dis.Time"
        '
        'TextBoxDischargeTime
        '
        Me.TextBoxDischargeTime.Location = New System.Drawing.Point(751, 21)
        Me.TextBoxDischargeTime.MaxLength = 10
        Me.TextBoxDischargeTime.Name = "TextBoxDischargeTime"
        Me.TextBoxDischargeTime.Size = New System.Drawing.Size(55, 21)
        Me.TextBoxDischargeTime.TabIndex = 9
        Me.TextBoxDischargeTime.Tag = ""
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(574, 4)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(56, 15)
        Me.Label106.TabIndex = 108
        Me.Label106.Text = "EndTime"
        '
        'TextBoxOPEndTime
        '
        Me.TextBoxOPEndTime.Location = New System.Drawing.Point(577, 21)
        Me.TextBoxOPEndTime.MaxLength = 10
        Me.TextBoxOPEndTime.Name = "TextBoxOPEndTime"
        Me.TextBoxOPEndTime.Size = New System.Drawing.Size(55, 21)
        Me.TextBoxOPEndTime.TabIndex = 7
        Me.TextBoxOPEndTime.Tag = ""
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(516, 4)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(63, 15)
        Me.Label105.TabIndex = 106
        Me.Label105.Text = "StartTime"
        '
        'TextBoxOPStartTime
        '
        Me.TextBoxOPStartTime.Location = New System.Drawing.Point(521, 21)
        Me.TextBoxOPStartTime.MaxLength = 10
        Me.TextBoxOPStartTime.Name = "TextBoxOPStartTime"
        Me.TextBoxOPStartTime.Size = New System.Drawing.Size(55, 21)
        Me.TextBoxOPStartTime.TabIndex = 6
        Me.TextBoxOPStartTime.Tag = ""
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(344, 4)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(53, 15)
        Me.Label104.TabIndex = 104
        Me.Label104.Text = "Ad.Time"
        '
        'TextBoxAdmissionTime
        '
        Me.TextBoxAdmissionTime.Location = New System.Drawing.Point(347, 21)
        Me.TextBoxAdmissionTime.MaxLength = 10
        Me.TextBoxAdmissionTime.Name = "TextBoxAdmissionTime"
        Me.TextBoxAdmissionTime.Size = New System.Drawing.Size(55, 21)
        Me.TextBoxAdmissionTime.TabIndex = 4
        Me.TextBoxAdmissionTime.Tag = ""
        '
        'ButtonInpatienthistory
        '
        Me.ButtonInpatienthistory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonInpatienthistory.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInpatienthistory.Location = New System.Drawing.Point(933, 3)
        Me.ButtonInpatienthistory.Name = "ButtonInpatienthistory"
        Me.ButtonInpatienthistory.Size = New System.Drawing.Size(62, 40)
        Me.ButtonInpatienthistory.TabIndex = 11
        Me.ButtonInpatienthistory.Text = "Indoor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "History"
        Me.ButtonInpatienthistory.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(630, 5)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(32, 15)
        Me.Label96.TabIndex = 101
        Me.Label96.Text = "DOD"
        '
        'DateDOD
        '
        Me.DateDOD.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDOD.Location = New System.Drawing.Point(634, 21)
        Me.DateDOD.Name = "DateDOD"
        Me.DateDOD.ShowCheckBox = True
        Me.DateDOD.Size = New System.Drawing.Size(115, 21)
        Me.DateDOD.TabIndex = 8
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(401, 4)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(33, 15)
        Me.Label95.TabIndex = 99
        Me.Label95.Text = "DOO"
        '
        'DateDOO
        '
        Me.DateDOO.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDOO.Location = New System.Drawing.Point(403, 21)
        Me.DateDOO.Name = "DateDOO"
        Me.DateDOO.ShowCheckBox = True
        Me.DateDOO.Size = New System.Drawing.Size(115, 21)
        Me.DateDOO.TabIndex = 5
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(241, 4)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(32, 15)
        Me.Label93.TabIndex = 97
        Me.Label93.Text = "DOA"
        '
        'DateDOA
        '
        Me.DateDOA.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDOA.Location = New System.Drawing.Point(229, 21)
        Me.DateDOA.Name = "DateDOA"
        Me.DateDOA.ShowCheckBox = True
        Me.DateDOA.Size = New System.Drawing.Size(115, 21)
        Me.DateDOA.TabIndex = 3
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.TextBoxOperationName)
        Me.Panel11.Controls.Add(Me.Label101)
        Me.Panel11.Controls.Add(Me.Label98)
        Me.Panel11.Controls.Add(Me.ButtonDeleteOperationTemp)
        Me.Panel11.Controls.Add(Me.ButtonSaveOperationTemp)
        Me.Panel11.Controls.Add(Me.Label97)
        Me.Panel11.Controls.Add(Me.ButtonLoadOperationTemp)
        Me.Panel11.Controls.Add(Me.ComboBoxoperationtemplate)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(3, 53)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1000, 24)
        Me.Panel11.TabIndex = 2
        '
        'TextBoxOperationName
        '
        Me.TextBoxOperationName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBoxOperationName.Location = New System.Drawing.Point(229, 0)
        Me.TextBoxOperationName.Name = "TextBoxOperationName"
        Me.TextBoxOperationName.Size = New System.Drawing.Size(173, 21)
        Me.TextBoxOperationName.TabIndex = 12
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(128, 3)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(99, 15)
        Me.Label101.TabIndex = 9
        Me.Label101.Text = "Operation Name"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(3, 4)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(105, 15)
        Me.Label98.TabIndex = 8
        Me.Label98.Text = "Operation Details"
        '
        'ButtonDeleteOperationTemp
        '
        Me.ButtonDeleteOperationTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDeleteOperationTemp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonDeleteOperationTemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteOperationTemp.Location = New System.Drawing.Point(934, 1)
        Me.ButtonDeleteOperationTemp.Name = "ButtonDeleteOperationTemp"
        Me.ButtonDeleteOperationTemp.Size = New System.Drawing.Size(60, 22)
        Me.ButtonDeleteOperationTemp.TabIndex = 16
        Me.ButtonDeleteOperationTemp.Text = "Delete"
        Me.ButtonDeleteOperationTemp.UseVisualStyleBackColor = True
        '
        'ButtonSaveOperationTemp
        '
        Me.ButtonSaveOperationTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSaveOperationTemp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSaveOperationTemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveOperationTemp.Location = New System.Drawing.Point(871, 1)
        Me.ButtonSaveOperationTemp.Name = "ButtonSaveOperationTemp"
        Me.ButtonSaveOperationTemp.Size = New System.Drawing.Size(60, 22)
        Me.ButtonSaveOperationTemp.TabIndex = 15
        Me.ButtonSaveOperationTemp.Text = "Save"
        Me.ButtonSaveOperationTemp.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(460, 4)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(118, 15)
        Me.Label97.TabIndex = 5
        Me.Label97.Text = "Operation Template"
        '
        'ButtonLoadOperationTemp
        '
        Me.ButtonLoadOperationTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLoadOperationTemp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoadOperationTemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoadOperationTemp.Location = New System.Drawing.Point(808, 1)
        Me.ButtonLoadOperationTemp.Name = "ButtonLoadOperationTemp"
        Me.ButtonLoadOperationTemp.Size = New System.Drawing.Size(60, 22)
        Me.ButtonLoadOperationTemp.TabIndex = 14
        Me.ButtonLoadOperationTemp.Text = "Load"
        Me.ButtonLoadOperationTemp.UseVisualStyleBackColor = True
        '
        'ComboBoxoperationtemplate
        '
        Me.ComboBoxoperationtemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxoperationtemplate.FormattingEnabled = True
        Me.ComboBoxoperationtemplate.Location = New System.Drawing.Point(582, 0)
        Me.ComboBoxoperationtemplate.Name = "ComboBoxoperationtemplate"
        Me.ComboBoxoperationtemplate.Size = New System.Drawing.Size(220, 23)
        Me.ComboBoxoperationtemplate.TabIndex = 13
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.TextBoxOperationDetails)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 83)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1000, 114)
        Me.Panel12.TabIndex = 3
        '
        'TextBoxOperationDetails
        '
        Me.TextBoxOperationDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxOperationDetails.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxOperationDetails.Name = "TextBoxOperationDetails"
        Me.TextBoxOperationDetails.Size = New System.Drawing.Size(1000, 114)
        Me.TextBoxOperationDetails.TabIndex = 17
        Me.TextBoxOperationDetails.Text = ""
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.TextBoxFinalDiagnosis)
        Me.Panel13.Controls.Add(Me.Label102)
        Me.Panel13.Controls.Add(Me.ButtonDeleteDischargeTemplate)
        Me.Panel13.Controls.Add(Me.ButtonSaveDischargeTemplate)
        Me.Panel13.Controls.Add(Me.Label100)
        Me.Panel13.Controls.Add(Me.ButtonLoadDischargeTemplate)
        Me.Panel13.Controls.Add(Me.ComboBoxdischargetemplate)
        Me.Panel13.Controls.Add(Me.Label99)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(3, 203)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1000, 24)
        Me.Panel13.TabIndex = 4
        '
        'TextBoxFinalDiagnosis
        '
        Me.TextBoxFinalDiagnosis.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBoxFinalDiagnosis.Location = New System.Drawing.Point(229, 2)
        Me.TextBoxFinalDiagnosis.Name = "TextBoxFinalDiagnosis"
        Me.TextBoxFinalDiagnosis.Size = New System.Drawing.Size(173, 21)
        Me.TextBoxFinalDiagnosis.TabIndex = 18
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(134, 5)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(92, 15)
        Me.Label102.TabIndex = 15
        Me.Label102.Text = "Final Diagnosis"
        '
        'ButtonDeleteDischargeTemplate
        '
        Me.ButtonDeleteDischargeTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDeleteDischargeTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonDeleteDischargeTemplate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteDischargeTemplate.Location = New System.Drawing.Point(933, 1)
        Me.ButtonDeleteDischargeTemplate.Name = "ButtonDeleteDischargeTemplate"
        Me.ButtonDeleteDischargeTemplate.Size = New System.Drawing.Size(60, 22)
        Me.ButtonDeleteDischargeTemplate.TabIndex = 22
        Me.ButtonDeleteDischargeTemplate.Text = "Delete"
        Me.ButtonDeleteDischargeTemplate.UseVisualStyleBackColor = True
        '
        'ButtonSaveDischargeTemplate
        '
        Me.ButtonSaveDischargeTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSaveDischargeTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSaveDischargeTemplate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveDischargeTemplate.Location = New System.Drawing.Point(870, 1)
        Me.ButtonSaveDischargeTemplate.Name = "ButtonSaveDischargeTemplate"
        Me.ButtonSaveDischargeTemplate.Size = New System.Drawing.Size(60, 22)
        Me.ButtonSaveDischargeTemplate.TabIndex = 21
        Me.ButtonSaveDischargeTemplate.Text = "Save"
        Me.ButtonSaveDischargeTemplate.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(458, 4)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(120, 15)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "Discharge Template"
        '
        'ButtonLoadDischargeTemplate
        '
        Me.ButtonLoadDischargeTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLoadDischargeTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoadDischargeTemplate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoadDischargeTemplate.Location = New System.Drawing.Point(807, 1)
        Me.ButtonLoadDischargeTemplate.Name = "ButtonLoadDischargeTemplate"
        Me.ButtonLoadDischargeTemplate.Size = New System.Drawing.Size(60, 22)
        Me.ButtonLoadDischargeTemplate.TabIndex = 20
        Me.ButtonLoadDischargeTemplate.Text = "Load"
        Me.ButtonLoadDischargeTemplate.UseVisualStyleBackColor = True
        '
        'ComboBoxdischargetemplate
        '
        Me.ComboBoxdischargetemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxdischargetemplate.FormattingEnabled = True
        Me.ComboBoxdischargetemplate.Location = New System.Drawing.Point(581, 1)
        Me.ComboBoxdischargetemplate.Name = "ComboBoxdischargetemplate"
        Me.ComboBoxdischargetemplate.Size = New System.Drawing.Size(220, 23)
        Me.ComboBoxdischargetemplate.TabIndex = 19
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(4, 5)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(107, 15)
        Me.Label99.TabIndex = 9
        Me.Label99.Text = "Discharge Details"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.TextBoxDischargeDetails)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(3, 233)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1000, 114)
        Me.Panel14.TabIndex = 5
        '
        'TextBoxDischargeDetails
        '
        Me.TextBoxDischargeDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxDischargeDetails.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxDischargeDetails.Name = "TextBoxDischargeDetails"
        Me.TextBoxDischargeDetails.Size = New System.Drawing.Size(1000, 114)
        Me.TextBoxDischargeDetails.TabIndex = 23
        Me.TextBoxDischargeDetails.Text = ""
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Panel15)
        Me.TabPage10.Location = New System.Drawing.Point(4, 24)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1012, 356)
        Me.TabPage10.TabIndex = 6
        Me.TabPage10.Text = "2D Echo/Int. Procedure"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1012, 356)
        Me.Panel15.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel16, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel19, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1012, 356)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1012, 178)
        Me.Panel16.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Panel17, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel18, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1012, 178)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label125)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1012, 20)
        Me.Panel17.TabIndex = 0
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(3, 4)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(53, 15)
        Me.Label125.TabIndex = 97
        Me.Label125.Text = "2D Echo"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.TextBox2DEcho)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(0, 20)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1012, 158)
        Me.Panel18.TabIndex = 1
        '
        'TextBox2DEcho
        '
        Me.TextBox2DEcho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox2DEcho.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2DEcho.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2DEcho.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2DEcho.Name = "TextBox2DEcho"
        Me.TextBox2DEcho.Size = New System.Drawing.Size(1012, 158)
        Me.TextBox2DEcho.TabIndex = 110
        Me.TextBox2DEcho.Text = ""
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(0, 178)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1012, 178)
        Me.Panel19.TabIndex = 1
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Panel20, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Panel21, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(1012, 178)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label126)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1012, 20)
        Me.Panel20.TabIndex = 0
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(3, 3)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(147, 15)
        Me.Label126.TabIndex = 98
        Me.Label126.Text = "Interventional Procedure"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.TextBoxIntervProcedure)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(0, 20)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1012, 158)
        Me.Panel21.TabIndex = 1
        '
        'TextBoxIntervProcedure
        '
        Me.TextBoxIntervProcedure.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxIntervProcedure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIntervProcedure.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxIntervProcedure.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBoxIntervProcedure.Name = "TextBoxIntervProcedure"
        Me.TextBoxIntervProcedure.Size = New System.Drawing.Size(1012, 158)
        Me.TextBoxIntervProcedure.TabIndex = 111
        Me.TextBoxIntervProcedure.Text = ""
        '
        'updateprescriptiontemplate
        '
        Me.updateprescriptiontemplate.Location = New System.Drawing.Point(913, 51)
        Me.updateprescriptiontemplate.Name = "updateprescriptiontemplate"
        Me.updateprescriptiontemplate.Size = New System.Drawing.Size(26, 23)
        Me.updateprescriptiontemplate.TabIndex = 147
        Me.updateprescriptiontemplate.Text = "Update"
        Me.updateprescriptiontemplate.UseVisualStyleBackColor = True
        Me.updateprescriptiontemplate.Visible = False
        '
        'Button6
        '
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(998, 201)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(26, 18)
        Me.Button6.TabIndex = 150
        Me.ToolTip1.SetToolTip(Me.Button6, "Stop Speech Recognition")
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(1001, 207)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 18)
        Me.Button5.TabIndex = 149
        Me.ToolTip1.SetToolTip(Me.Button5, "Start Speech Recognition")
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'cmbvisit
        '
        Me.cmbvisit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbvisit.FormattingEnabled = True
        Me.cmbvisit.Items.AddRange(New Object() {"New", "Old"})
        Me.cmbvisit.Location = New System.Drawing.Point(473, 239)
        Me.cmbvisit.Name = "cmbvisit"
        Me.cmbvisit.Size = New System.Drawing.Size(16, 21)
        Me.cmbvisit.Sorted = True
        Me.cmbvisit.TabIndex = 27
        Me.cmbvisit.Tag = ""
        Me.cmbvisit.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(479, 241)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 15)
        Me.Label28.TabIndex = 90
        Me.Label28.Text = "Visit"
        Me.Label28.Visible = False
        '
        'dtpvisitdt
        '
        Me.dtpvisitdt.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.dtpvisitdt.CalendarTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtpvisitdt.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dtpvisitdt.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.dtpvisitdt.CustomFormat = ""
        Me.dtpvisitdt.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpvisitdt.Location = New System.Drawing.Point(242, 239)
        Me.dtpvisitdt.Name = "dtpvisitdt"
    End Sub

End Class
End Namespace
