Namespace gp
Partial Class OPD
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    ''' <summary>
    ''' The third part of InitializeComponent: the rest of the Prescription tab (TabPage2), its
    ''' controls and grid columns, and the Procedure tab (TabPage3) up to btnprocedure, which
    ''' InitializeComponentPart4 finishes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1012, 356)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Prescription"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label124
        '
        Me.Label124.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(840, 265)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(150, 15)
        Me.Label124.TabIndex = 207
        Me.Label124.Text = "Sale / Purchase / Profit"
        '
        'TextBoxDifference
        '
        Me.TextBoxDifference.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDifference.Location = New System.Drawing.Point(940, 287)
        Me.TextBoxDifference.Name = "TextBoxDifference"
        Me.TextBoxDifference.ReadOnly = True
        Me.TextBoxDifference.Size = New System.Drawing.Size(47, 21)
        Me.TextBoxDifference.TabIndex = 62
        Me.TextBoxDifference.Text = "0"
        '
        'TextBoxPurchase
        '
        Me.TextBoxPurchase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPurchase.Location = New System.Drawing.Point(890, 287)
        Me.TextBoxPurchase.Name = "TextBoxPurchase"
        Me.TextBoxPurchase.ReadOnly = True
        Me.TextBoxPurchase.Size = New System.Drawing.Size(47, 21)
        Me.TextBoxPurchase.TabIndex = 61
        Me.TextBoxPurchase.Text = "0"
        '
        'TextBoxSale
        '
        Me.TextBoxSale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSale.Location = New System.Drawing.Point(840, 287)
        Me.TextBoxSale.Name = "TextBoxSale"
        Me.TextBoxSale.ReadOnly = True
        Me.TextBoxSale.Size = New System.Drawing.Size(47, 21)
        Me.TextBoxSale.TabIndex = 60
        Me.TextBoxSale.Text = "0"
        '
        'Label121
        '
        Me.Label121.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(690, 315)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(36, 15)
        Me.Label121.TabIndex = 249
        Me.Label121.Text = "Total"
        '
        'TextBoxRxTotal
        '
        Me.TextBoxRxTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRxTotal.Location = New System.Drawing.Point(760, 312)
        Me.TextBoxRxTotal.Name = "TextBoxRxTotal"
        Me.TextBoxRxTotal.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxRxTotal.TabIndex = 58
        Me.TextBoxRxTotal.Text = "0"
        '
        'Label120
        '
        Me.Label120.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(690, 290)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(58, 15)
        Me.Label120.TabIndex = 270
        Me.Label120.Text = "Discount"
        '
        'TextBoxRxDiscount
        '
        Me.TextBoxRxDiscount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRxDiscount.Location = New System.Drawing.Point(760, 287)
        Me.TextBoxRxDiscount.Name = "TextBoxRxDiscount"
        Me.TextBoxRxDiscount.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxRxDiscount.TabIndex = 57
        Me.TextBoxRxDiscount.Text = "0"
        '
        'Label119
        '
        Me.Label119.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(690, 265)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(52, 15)
        Me.Label119.TabIndex = 291
        Me.Label119.Text = "Amount"
        '
        'TextBoxRxAmount
        '
        Me.TextBoxRxAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxRxAmount.Location = New System.Drawing.Point(760, 262)
        Me.TextBoxRxAmount.Name = "TextBoxRxAmount"
        Me.TextBoxRxAmount.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxRxAmount.TabIndex = 56
        Me.TextBoxRxAmount.Text = "0"
        '
        'ButtonDownRx
        '
        Me.ButtonDownRx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonDownRx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDownRx.Location = New System.Drawing.Point(730, 76)
        Me.ButtonDownRx.Name = "ButtonDownRx"
        Me.ButtonDownRx.Size = New System.Drawing.Size(50, 23)
        Me.ButtonDownRx.TabIndex = 16
        Me.ButtonDownRx.Text = "Down"
        Me.ToolTip1.SetToolTip(Me.ButtonDownRx, "Move the selected medicine one row down")
        Me.ButtonDownRx.UseVisualStyleBackColor = True
        '
        'ButtonUPRx
        '
        Me.ButtonUPRx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonUPRx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUPRx.Location = New System.Drawing.Point(682, 76)
        Me.ButtonUPRx.Name = "ButtonUPRx"
        Me.ButtonUPRx.Size = New System.Drawing.Size(45, 23)
        Me.ButtonUPRx.TabIndex = 15
        Me.ButtonUPRx.Text = "Up"
        Me.ToolTip1.SetToolTip(Me.ButtonUPRx, "Move the selected medicine one row up")
        Me.ButtonUPRx.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(168, 5)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(30, 23)
        Me.Button25.TabIndex = 41
        Me.Button25.Text = "<>"
        Me.ToolTip1.SetToolTip(Me.Button25, "Change the Rx type between OPD and DISCHARGE")
        Me.Button25.UseVisualStyleBackColor = True
        '
        'TextBoxRxType
        '
        Me.TextBoxRxType.Location = New System.Drawing.Point(75, 6)
        Me.TextBoxRxType.Name = "TextBoxRxType"
        Me.TextBoxRxType.ReadOnly = True
        Me.TextBoxRxType.Size = New System.Drawing.Size(90, 21)
        Me.TextBoxRxType.TabIndex = 40
        Me.TextBoxRxType.Text = "OPD"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(16, 10)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(55, 15)
        Me.Label112.TabIndex = 260
        Me.Label112.Text = "Rx Type"
        '
        'ButtonThermal
        '
        Me.ButtonThermal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonThermal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonThermal.Location = New System.Drawing.Point(914, 76)
        Me.ButtonThermal.Name = "ButtonThermal"
        Me.ButtonThermal.Size = New System.Drawing.Size(73, 23)
        Me.ButtonThermal.TabIndex = 19
        Me.ButtonThermal.Text = "Thermal"
        Me.ToolTip1.SetToolTip(Me.ButtonThermal, "Print the thermal prescription")
        Me.ButtonThermal.UseVisualStyleBackColor = True
        '
        'ButtonSameRx
        '
        Me.ButtonSameRx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSameRx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSameRx.Location = New System.Drawing.Point(624, 76)
        Me.ButtonSameRx.Name = "ButtonSameRx"
        Me.ButtonSameRx.Size = New System.Drawing.Size(55, 23)
        Me.ButtonSameRx.TabIndex = 14
        Me.ButtonSameRx.Text = "Same"
        Me.ToolTip1.SetToolTip(Me.ButtonSameRx, "Add the last medicine row again")
        Me.ButtonSameRx.UseVisualStyleBackColor = True
        '
        'ButtonSMSRx
        '
        Me.ButtonSMSRx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonSMSRx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSMSRx.Location = New System.Drawing.Point(846, 76)
        Me.ButtonSMSRx.Name = "ButtonSMSRx"
        Me.ButtonSMSRx.Size = New System.Drawing.Size(65, 23)
        Me.ButtonSMSRx.TabIndex = 18
        Me.ButtonSMSRx.Text = "SMS Rx"
        Me.ToolTip1.SetToolTip(Me.ButtonSMSRx, "Send the prescription by SMS")
        Me.ButtonSMSRx.UseVisualStyleBackColor = True
        '
        'LabelPurchase
        '
        Me.LabelPurchase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPurchase.AutoSize = True
        Me.LabelPurchase.BackColor = System.Drawing.Color.Transparent
        Me.LabelPurchase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPurchase.Location = New System.Drawing.Point(890, 335)
        Me.LabelPurchase.Name = "LabelPurchase"
        Me.LabelPurchase.Size = New System.Drawing.Size(14, 15)
        Me.LabelPurchase.TabIndex = 210
        Me.LabelPurchase.Text = "0"
        Me.LabelPurchase.Visible = False
        '
        'LabelDifference
        '
        Me.LabelDifference.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDifference.AutoSize = True
        Me.LabelDifference.BackColor = System.Drawing.Color.Transparent
        Me.LabelDifference.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDifference.Location = New System.Drawing.Point(940, 335)
        Me.LabelDifference.Name = "LabelDifference"
        Me.LabelDifference.Size = New System.Drawing.Size(14, 15)
        Me.LabelDifference.TabIndex = 223
        Me.LabelDifference.Text = "0"
        Me.LabelDifference.Visible = False
        '
        'Label94
        '
        Me.Label94.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(840, 335)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(40, 15)
        Me.Label94.TabIndex = 236
        Me.Label94.Text = "Profit"
        Me.Label94.Visible = False
        '
        'ButtonLoadPreTemp
        '
        Me.ButtonLoadPreTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLoadPreTemp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonLoadPreTemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLoadPreTemp.Location = New System.Drawing.Point(797, 6)
        Me.ButtonLoadPreTemp.Name = "ButtonLoadPreTemp"
        Me.ButtonLoadPreTemp.Size = New System.Drawing.Size(50, 23)
        Me.ButtonLoadPreTemp.TabIndex = 44
        Me.ButtonLoadPreTemp.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.ButtonLoadPreTemp, "load selected prescription template")
        Me.ButtonLoadPreTemp.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(594, 288)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(85, 23)
        Me.Button15.TabIndex = 53
        Me.Button15.Text = "Marathi A5"
        Me.ToolTip1.SetToolTip(Me.Button15, "Print the prescription in Marathi on A5")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(594, 262)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(85, 23)
        Me.Button14.TabIndex = 52
        Me.Button14.Text = "Marathi A4"
        Me.ToolTip1.SetToolTip(Me.Button14, "Print the prescription in Marathi on A4")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(478, 76)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "Group"
        Me.ToolTip1.SetToolTip(Me.Button12, "Medicine group")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'lbltotalamount
        '
        Me.lbltotalamount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltotalamount.AutoSize = True
        Me.lbltotalamount.BackColor = System.Drawing.Color.Transparent
        Me.lbltotalamount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotalamount.Location = New System.Drawing.Point(780, 335)
        Me.lbltotalamount.Name = "lbltotalamount"
        Me.lbltotalamount.Size = New System.Drawing.Size(14, 15)
        Me.lbltotalamount.TabIndex = 203
        Me.lbltotalamount.Text = "0"
        Me.lbltotalamount.Visible = False
        '
        'Label91
        '
        Me.Label91.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(740, 335)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(36, 15)
        Me.Label91.TabIndex = 216
        Me.Label91.Text = "Total"
        Me.Label91.Visible = False
        '
        'labelallergy
        '
        Me.labelallergy.AutoSize = True
        Me.labelallergy.BackColor = System.Drawing.Color.Transparent
        Me.labelallergy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelallergy.Location = New System.Drawing.Point(210, 10)
        Me.labelallergy.Name = "labelallergy"
        Me.labelallergy.Size = New System.Drawing.Size(0, 15)
        Me.labelallergy.TabIndex = 229
        Me.labelallergy.Text = ""
        Me.labelallergy.ForeColor = System.Drawing.Color.Red
        '
        'typelist
        '
        Me.typelist.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.typelist.FormattingEnabled = True
        Me.typelist.ItemHeight = 15
        Me.typelist.Location = New System.Drawing.Point(265, 73)
        Me.typelist.Name = "typelist"
        Me.typelist.Size = New System.Drawing.Size(120, 94)
        Me.typelist.TabIndex = 70
        Me.typelist.Visible = False
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(400, 76)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "Drugwise"
        Me.ToolTip1.SetToolTip(Me.Button7, "Drugwise selection of medicine")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'btnlastrx
        '
        Me.btnlastrx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnlastrx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlastrx.Location = New System.Drawing.Point(556, 76)
        Me.btnlastrx.Name = "btnlastrx"
        Me.btnlastrx.Size = New System.Drawing.Size(65, 23)
        Me.btnlastrx.TabIndex = 13
        Me.btnlastrx.Text = "Last Rx"
        Me.ToolTip1.SetToolTip(Me.btnlastrx, "Load the last prescription of this patient")
        Me.btnlastrx.UseVisualStyleBackColor = True
        '
        'labelpresmid
        '
        Me.labelpresmid.AutoSize = True
        Me.labelpresmid.BackColor = System.Drawing.Color.Transparent
        Me.labelpresmid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelpresmid.Location = New System.Drawing.Point(350, 80)
        Me.labelpresmid.Name = "labelpresmid"
        Me.labelpresmid.Size = New System.Drawing.Size(0, 15)
        Me.labelpresmid.TabIndex = 276
        Me.labelpresmid.Text = ""
        Me.labelpresmid.Visible = False
        '
        'btnprescdelete
        '
        Me.btnprescdelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnprescdelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprescdelete.Location = New System.Drawing.Point(783, 76)
        Me.btnprescdelete.Name = "btnprescdelete"
        Me.btnprescdelete.Size = New System.Drawing.Size(60, 23)
        Me.btnprescdelete.TabIndex = 17
        Me.btnprescdelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.btnprescdelete, "Delete the selected medicine")
        Me.btnprescdelete.UseVisualStyleBackColor = True
        '
        'btnenter
        '
        Me.btnenter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnenter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnenter.Location = New System.Drawing.Point(883, 49)
        Me.btnenter.Name = "btnenter"
        Me.btnenter.Size = New System.Drawing.Size(50, 25)
        Me.btnenter.TabIndex = 7
        Me.btnenter.Text = "Enter"
        Me.ToolTip1.SetToolTip(Me.btnenter, "Add the medicine to the prescription")
        Me.btnenter.UseVisualStyleBackColor = True
        '
        'LabelpresIE
        '
        Me.LabelpresIE.AutoSize = True
        Me.LabelpresIE.BackColor = System.Drawing.Color.Transparent
        Me.LabelpresIE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelpresIE.Location = New System.Drawing.Point(300, 80)
        Me.LabelpresIE.Name = "LabelpresIE"
        Me.LabelpresIE.Size = New System.Drawing.Size(0, 15)
        Me.LabelpresIE.TabIndex = 215
        Me.LabelpresIE.Text = ""
        '
        'labelpresdrug
        '
        Me.labelpresdrug.AutoSize = True
        Me.labelpresdrug.BackColor = System.Drawing.Color.Transparent
        Me.labelpresdrug.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelpresdrug.Location = New System.Drawing.Point(55, 80)
        Me.labelpresdrug.Name = "labelpresdrug"
        Me.labelpresdrug.Size = New System.Drawing.Size(0, 15)
        Me.labelpresdrug.TabIndex = 226
        Me.labelpresdrug.Text = ""
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(265, 32)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(33, 15)
        Me.Label85.TabIndex = 237
        Me.Label85.Text = "Type"
        '
        'Cmbpresctype
        '
        Me.Cmbpresctype.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Cmbpresctype.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cmbpresctype.FormattingEnabled = True
        Me.Cmbpresctype.Location = New System.Drawing.Point(265, 50)
        Me.Cmbpresctype.Name = "Cmbpresctype"
        Me.Cmbpresctype.Size = New System.Drawing.Size(80, 23)
        Me.Cmbpresctype.TabIndex = 1
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(710, 32)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(40, 15)
        Me.Label84.TabIndex = 258
        Me.Label84.Text = "Notes"
        '
        'cmbpresnotes
        '
        Me.cmbpresnotes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbpresnotes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbpresnotes.FormattingEnabled = True
        Me.cmbpresnotes.Location = New System.Drawing.Point(710, 50)
        Me.cmbpresnotes.Name = "cmbpresnotes"
        Me.cmbpresnotes.Size = New System.Drawing.Size(170, 23)
        Me.cmbpresnotes.TabIndex = 6
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(16, 80)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(33, 15)
        Me.Label83.TabIndex = 279
        Me.Label83.Text = "Drug"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(537, 32)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(93, 15)
        Me.Label82.TabIndex = 290
        Me.Label82.Text = "Dosage Remark"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(441, 32)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(33, 15)
        Me.Label81.TabIndex = 204
        Me.Label81.Text = "Days"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(348, 32)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(33, 15)
        Me.Label80.TabIndex = 215
        Me.Label80.Text = "Dose"
        '
        'txtcurrentday
        '
        Me.txtcurrentday.Location = New System.Drawing.Point(441, 50)
        Me.txtcurrentday.Name = "txtcurrentday"
        Me.txtcurrentday.Size = New System.Drawing.Size(45, 21)
        Me.txtcurrentday.TabIndex = 3
        '
        'cmbcurrentdosageremark
        '
        Me.cmbcurrentdosageremark.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbcurrentdosageremark.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbcurrentdosageremark.FormattingEnabled = True
        Me.cmbcurrentdosageremark.Location = New System.Drawing.Point(537, 50)
        Me.cmbcurrentdosageremark.Name = "cmbcurrentdosageremark"
        Me.cmbcurrentdosageremark.Size = New System.Drawing.Size(170, 23)
        Me.cmbcurrentdosageremark.TabIndex = 5
        '
        'cmbcurrentdose
        '
        Me.cmbcurrentdose.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbcurrentdose.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbcurrentdose.FormattingEnabled = True
        Me.cmbcurrentdose.Location = New System.Drawing.Point(348, 50)
        Me.cmbcurrentdose.Name = "cmbcurrentdose"
        Me.cmbcurrentdose.Size = New System.Drawing.Size(90, 23)
        Me.cmbcurrentdose.TabIndex = 2
        '
        'txttotalmenual
        '
        Me.txttotalmenual.Location = New System.Drawing.Point(489, 50)
        Me.txttotalmenual.Name = "txttotalmenual"
        Me.txttotalmenual.Size = New System.Drawing.Size(45, 21)
        Me.txttotalmenual.TabIndex = 4
        '
        'lbltotalcustom
        '
        Me.lbltotalcustom.AutoSize = True
        Me.lbltotalcustom.BackColor = System.Drawing.Color.Transparent
        Me.lbltotalcustom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotalcustom.Location = New System.Drawing.Point(489, 32)
        Me.lbltotalcustom.Name = "lbltotalcustom"
        Me.lbltotalcustom.Size = New System.Drawing.Size(27, 15)
        Me.lbltotalcustom.TabIndex = 260
        Me.lbltotalcustom.Text = "Qty"
        '
        'deleteprescriptiontemplate
        '
        Me.deleteprescriptiontemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deleteprescriptiontemplate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.deleteprescriptiontemplate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deleteprescriptiontemplate.Location = New System.Drawing.Point(899, 6)
        Me.deleteprescriptiontemplate.Name = "deleteprescriptiontemplate"
        Me.deleteprescriptiontemplate.Size = New System.Drawing.Size(66, 23)
        Me.deleteprescriptiontemplate.TabIndex = 46
        Me.deleteprescriptiontemplate.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.deleteprescriptiontemplate, "delete selected prescription template")
        Me.deleteprescriptiontemplate.UseVisualStyleBackColor = True
        '
        'ea5btn
        '
        Me.ea5btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ea5btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ea5btn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ea5btn.Location = New System.Drawing.Point(330, 288)
        Me.ea5btn.Name = "ea5btn"
        Me.ea5btn.Size = New System.Drawing.Size(85, 23)
        Me.ea5btn.TabIndex = 49
        Me.ea5btn.Text = "English A5"
        Me.ToolTip1.SetToolTip(Me.ea5btn, "Print the prescription in English on A5")
        Me.ea5btn.UseVisualStyleBackColor = True
        '
        'ea4btn
        '
        Me.ea4btn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ea4btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ea4btn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ea4btn.Location = New System.Drawing.Point(330, 262)
        Me.ea4btn.Name = "ea4btn"
        Me.ea4btn.Size = New System.Drawing.Size(85, 23)
        Me.ea4btn.TabIndex = 48
        Me.ea4btn.Text = "English A4"
        Me.ToolTip1.SetToolTip(Me.ea4btn, "Print the prescription in English on A4")
        Me.ea4btn.UseVisualStyleBackColor = True
        '
        'ga5
        '
        Me.ga5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ga5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ga5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ga5.Location = New System.Drawing.Point(418, 288)
        Me.ga5.Name = "ga5"
        Me.ga5.Size = New System.Drawing.Size(85, 23)
        Me.ga5.TabIndex = 51
        Me.ga5.Text = "Gujarati A5"
        Me.ToolTip1.SetToolTip(Me.ga5, "Print the prescription in Gujarati on A5")
        Me.ga5.UseVisualStyleBackColor = True
        '
        'ga4
        '
        Me.ga4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ga4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ga4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ga4.Location = New System.Drawing.Point(418, 262)
        Me.ga4.Name = "ga4"
        Me.ga4.Size = New System.Drawing.Size(85, 23)
        Me.ga4.TabIndex = 50
        Me.ga4.Text = "Gujarati A4"
        Me.ToolTip1.SetToolTip(Me.ga4, "Print the prescription in Gujarati on A4")
        Me.ga4.UseVisualStyleBackColor = True
        '
        'ha5
        '
        Me.ha5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ha5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ha5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ha5.Location = New System.Drawing.Point(506, 288)
        Me.ha5.Name = "ha5"
        Me.ha5.Size = New System.Drawing.Size(85, 23)
        Me.ha5.TabIndex = 55
        Me.ha5.Text = "Hindi A5"
        Me.ToolTip1.SetToolTip(Me.ha5, "Print the prescription in Hindi on A5")
        Me.ha5.UseVisualStyleBackColor = True
        '
        'ha4
        '
        Me.ha4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ha4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ha4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ha4.Location = New System.Drawing.Point(506, 262)
        Me.ha4.Name = "ha4"
        Me.ha4.Size = New System.Drawing.Size(85, 23)
        Me.ha4.TabIndex = 54
        Me.ha4.Text = "Hindi A4"
        Me.ToolTip1.SetToolTip(Me.ha4, "Print the prescription in Hindi on A4")
        Me.ha4.UseVisualStyleBackColor = True
        '
        'dgvprescription
        '
        Me.dgvprescription.AllowUserToAddRows = False
        Me.dgvprescription.AllowUserToDeleteRows = False
        Me.dgvprescription.AllowUserToResizeRows = False
        Me.dgvprescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvprescription.BackgroundColor = System.Drawing.Color.White
        Me.dgvprescription.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvprescription.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MedicineName, Me.Type, Me.Drug, Me.Dosage, Me.Duration, Me.Total, Me.DosageRemarks, Me.Notes, Me.price, Me.purchaseamount, Me.diff, Me.IE, Me.ID, Me.mid, Me.ptype, Me.del})
        Me.dgvprescription.Location = New System.Drawing.Point(16, 104)
        Me.dgvprescription.Name = "dgvprescription"
        Me.dgvprescription.RowHeadersVisible = False
        Me.dgvprescription.Size = New System.Drawing.Size(971, 152)
        Me.dgvprescription.TabIndex = 8
        '
        'MedicineName
        '
        Me.MedicineName.HeaderText = "Medicine Name"
        Me.MedicineName.Name = "MedicineName"
        Me.MedicineName.Width = 200
        '
        'Type
        '
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.Width = 70
        '
        'Drug
        '
        Me.Drug.HeaderText = "Drug"
        Me.Drug.Name = "Drug"
        Me.Drug.Width = 120
        '
        'Dosage
        '
        Me.Dosage.HeaderText = "Dosage"
        Me.Dosage.Name = "Dosage"
        Me.Dosage.Width = 80
        '
        'Duration
        '
        Me.Duration.HeaderText = "Days"
        Me.Duration.Name = "Duration"
        Me.Duration.Width = 50
        '
        'Total
        '
        Me.Total.HeaderText = "Qty"
        Me.Total.Name = "Total"
        Me.Total.Width = 45
        '
        'DosageRemarks
        '
        Me.DosageRemarks.HeaderText = "Dosage Remarks"
        Me.DosageRemarks.Name = "DosageRemarks"
        Me.DosageRemarks.Width = 170
        '
        'Notes
        '
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.Width = 150
        '
        'price
        '
        Me.price.HeaderText = "MRP"
        Me.price.Name = "price"
        Me.price.Width = 60
        '
        'purchaseamount
        '
        Me.purchaseamount.HeaderText = "Purchase"
        Me.purchaseamount.Name = "purchaseamount"
        Me.purchaseamount.Width = 60
        '
        'diff
        '
        Me.diff.HeaderText = "Profit"
        Me.diff.Name = "diff"
        Me.diff.Width = 50
        '
        'IE
        '
        Me.IE.HeaderText = "I/E"
        Me.IE.Name = "IE"
        Me.IE.Width = 60
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        Me.ID.Width = 40
        '
        'mid
        '
        Me.mid.HeaderText = "mid"
        Me.mid.Name = "mid"
        Me.mid.Visible = False
        Me.mid.Width = 40
        '
        'ptype
        '
        Me.ptype.HeaderText = "Rx Type"
        Me.ptype.Name = "ptype"
        Me.ptype.Width = 70
        '
        'del
        '
        Me.del.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.del.HeaderText = "X"
        Me.del.Name = "del"
        Me.del.Text = "X"
        Me.del.UseColumnTextForButtonValue = True
        Me.del.Width = 30
        '
        'PrescriptionDetailsBindingSource
        '
        Me.PrescriptionDetailsBindingSource.DataMember = "PrescriptionDetails"
        Me.PrescriptionDetailsBindingSource.DataSource = Me.GpDataSet
        '
        'GpDataSet
        '
        Me.GpDataSet.DataSetName = "gpDataSet"
        Me.GpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = My.Resources.Resources.Symbol___Add
        Me.PictureBox3.Location = New System.Drawing.Point(268, 280)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 83
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Add the special note to the list")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.Symbol___Add
        Me.PictureBox2.Location = New System.Drawing.Point(238, 50)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 67
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Click If you want to add new medicine in master")
        '
        'TextBox221
        '
        Me.TextBox221.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox221.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBox221.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TextBox221.FormattingEnabled = True
        Me.TextBox221.Location = New System.Drawing.Point(16, 280)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(250, 23)
        Me.TextBox221.TabIndex = 20
        '
        'TextBox22
        '
        Me.TextBox22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox22.Location = New System.Drawing.Point(16, 306)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox22.Size = New System.Drawing.Size(301, 44)
        Me.TextBox22.TabIndex = 21
        '
        'cmbprescriptionTemp
        '
        Me.cmbprescriptionTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbprescriptionTemp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprescriptionTemp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprescriptionTemp.ContextMenuStrip = Me.pretemplatecotext
        Me.cmbprescriptionTemp.FormattingEnabled = True
        Me.cmbprescriptionTemp.Location = New System.Drawing.Point(640, 6)
        Me.cmbprescriptionTemp.Name = "cmbprescriptionTemp"
        Me.cmbprescriptionTemp.Size = New System.Drawing.Size(151, 23)
        Me.cmbprescriptionTemp.TabIndex = 43
        '
        'pretemplatecotext
        '
        Me.pretemplatecotext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem2})
        Me.pretemplatecotext.Name = "pretemplatecotext"
        Me.pretemplatecotext.Size = New System.Drawing.Size(108, 26)
        '
        'DeleteToolStripMenuItem2
        '
        Me.DeleteToolStripMenuItem2.Name = "DeleteToolStripMenuItem2"
        Me.DeleteToolStripMenuItem2.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem2.Text = "Delete"
        '
        'btnprecriptiontemp
        '
        Me.btnprecriptiontemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnprecriptiontemp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnprecriptiontemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprecriptiontemp.Location = New System.Drawing.Point(848, 6)
        Me.btnprecriptiontemp.Name = "btnprecriptiontemp"
        Me.btnprecriptiontemp.Size = New System.Drawing.Size(50, 23)
        Me.btnprecriptiontemp.TabIndex = 45
        Me.btnprecriptiontemp.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.btnprecriptiontemp, "save the prescription template")
        Me.btnprecriptiontemp.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(575, 11)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(59, 15)
        Me.Label42.TabIndex = 282
        Me.Label42.Text = "Template"
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(16, 262)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(88, 15)
        Me.Label43.TabIndex = 294
        Me.Label43.Text = "Special Notes"
        '
        'cmbmedicinename
        '
        Me.cmbmedicinename.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmedicinename.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmedicinename.FormattingEnabled = True
        Me.cmbmedicinename.Location = New System.Drawing.Point(16, 50)
        Me.cmbmedicinename.Name = "cmbmedicinename"
        Me.cmbmedicinename.Size = New System.Drawing.Size(220, 23)
        Me.cmbmedicinename.TabIndex = 0
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(16, 32)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(91, 15)
        Me.Label41.TabIndex = 219
        Me.Label41.Text = "Medicine Name"
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.button1.BackColor = System.Drawing.Color.Transparent
        Me.button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button1.Image = My.Resources.Resources.iFolder_add_icon
        Me.button1.Location = New System.Drawing.Point(294, 280)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(23, 23)
        Me.button1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.button1.TabIndex = 63
        Me.button1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.button1, "Special notes master")
        '
        'preremove
        '
        Me.preremove.BackColor = System.Drawing.Color.Transparent
        Me.preremove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.preremove.Image = My.Resources.Resources.delete
        Me.preremove.Location = New System.Drawing.Point(963, 50)
        Me.preremove.Name = "preremove"
        Me.preremove.Size = New System.Drawing.Size(23, 23)
        Me.preremove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.preremove.TabIndex = 77
        Me.preremove.TabStop = False
        Me.ToolTip1.SetToolTip(Me.preremove, "Remove the selected medicine from the prescription")
        '
        'preadd
        '
        Me.preadd.BackColor = System.Drawing.Color.Transparent
        Me.preadd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.preadd.Image = My.Resources.Resources.Symbol___Add
        Me.preadd.Location = New System.Drawing.Point(936, 50)
        Me.preadd.Name = "preadd"
        Me.preadd.Size = New System.Drawing.Size(23, 23)
        Me.preadd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.preadd.TabIndex = 60
        Me.preadd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.preadd, "Add the medicine to the prescription")
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.ButtonProceDelete)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.cmbprocedurename)
        Me.TabPage3.Controls.Add(Me.txtprocedure)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.btnprocedure)
        Me.TabPage3.Controls.Add(Me.cmbprocedure)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1012, 356)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Procedure"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ButtonProceDelete
        '
        Me.ButtonProceDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonProceDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonProceDelete.Location = New System.Drawing.Point(735, 11)
        Me.ButtonProceDelete.Name = "ButtonProceDelete"
        Me.ButtonProceDelete.Size = New System.Drawing.Size(60, 25)
        Me.ButtonProceDelete.TabIndex = 3
        Me.ButtonProceDelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.ButtonProceDelete, "delete selected procedure template")
        Me.ButtonProceDelete.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(395, 15)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(59, 15)
        Me.Label65.TabIndex = 204
        Me.Label65.Text = "Template"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(16, 45)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(104, 15)
        Me.Label64.TabIndex = 215
        Me.Label64.Text = "Procedure Detail"
        '
        'cmbprocedurename
        '
        Me.cmbprocedurename.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbprocedurename.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbprocedurename.FormattingEnabled = True
        Me.cmbprocedurename.Location = New System.Drawing.Point(130, 12)
        Me.cmbprocedurename.Name = "cmbprocedurename"
        Me.cmbprocedurename.Size = New System.Drawing.Size(250, 23)
        Me.cmbprocedurename.TabIndex = 1
        '
        'txtprocedure
        '
        Me.txtprocedure.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtprocedure.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprocedure.Location = New System.Drawing.Point(16, 65)
        Me.txtprocedure.Multiline = True
        Me.txtprocedure.Name = "txtprocedure"
        Me.txtprocedure.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtprocedure.Size = New System.Drawing.Size(977, 280)
        Me.txtprocedure.TabIndex = 4
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(16, 15)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(102, 15)
        Me.Label63.TabIndex = 247
        Me.Label63.Text = "Procedure Name"
        '
        'btnprocedure
        '
        Me.btnprocedure.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnprocedure.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprocedure.Location = New System.Drawing.Point(669, 11)
        Me.btnprocedure.Name = "btnprocedure"
        Me.btnprocedure.Size = New System.Drawing.Size(60, 25)
        Me.btnprocedure.TabIndex = 2
        Me.btnprocedure.Text = "Save"
    End Sub

End Class
End Namespace
