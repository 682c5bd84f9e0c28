Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMedicinePurchase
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
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnclose = New System.Windows.Forms.Button
        Me.btnsearch = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.txtpurchaserate = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.typelist = New System.Windows.Forms.ListBox
        Me.txtbatchno = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblmedid = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblmedtype = New System.Windows.Forms.Label
        Me.txtpono = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtmed_purchase = New System.Windows.Forms.DateTimePicker
        Me.txtmed_mrp = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtmed_qnt = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbmed_purchase = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(312, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 49)
        Me.Button2.TabIndex = 162
        Me.Button2.Text = "Current Stock"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 49)
        Me.Button1.TabIndex = 163
        Me.Button1.Text = "New (F1)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(237, 12)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(75, 49)
        Me.btnclose.TabIndex = 161
        Me.btnclose.Text = "Close (Esc)"
        Me.btnclose.UseVisualStyleBackColor = True
        '
        'btnsearch
        '
        Me.btnsearch.Location = New System.Drawing.Point(162, 12)
        Me.btnsearch.Name = "btnsearch"
        Me.btnsearch.Size = New System.Drawing.Size(75, 49)
        Me.btnsearch.TabIndex = 160
        Me.btnsearch.Text = "Search (F3)"
        Me.btnsearch.UseVisualStyleBackColor = True
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(87, 12)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 49)
        Me.btnsave.TabIndex = 159
        Me.btnsave.Text = "Save (F2)"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'txtpurchaserate
        '
        Me.txtpurchaserate.Location = New System.Drawing.Point(129, 188)
        Me.txtpurchaserate.Name = "txtpurchaserate"
        Me.txtpurchaserate.Size = New System.Drawing.Size(99, 20)
        Me.txtpurchaserate.TabIndex = 168
        Me.txtpurchaserate.Tag = "name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 190)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 16)
        Me.Label2.TabIndex = 182
        Me.Label2.Text = "Purchase Rate"
        '
        'typelist
        '
        Me.typelist.FormattingEnabled = True
        Me.typelist.Location = New System.Drawing.Point(349, 82)
        Me.typelist.Name = "typelist"
        Me.typelist.Size = New System.Drawing.Size(92, 82)
        Me.typelist.TabIndex = 165
        '
        'txtbatchno
        '
        Me.txtbatchno.Location = New System.Drawing.Point(129, 162)
        Me.txtbatchno.Name = "txtbatchno"
        Me.txtbatchno.Size = New System.Drawing.Size(99, 20)
        Me.txtbatchno.TabIndex = 167
        Me.txtbatchno.Tag = "name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(57, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 16)
        Me.Label4.TabIndex = 181
        Me.Label4.Text = "Batch No."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(47, 110)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 16)
        Me.Label9.TabIndex = 180
        Me.Label9.Text = "Medicine ID"
        '
        'lblmedid
        '
        Me.lblmedid.AutoSize = True
        Me.lblmedid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmedid.Location = New System.Drawing.Point(136, 113)
        Me.lblmedid.Name = "lblmedid"
        Me.lblmedid.Size = New System.Drawing.Size(0, 13)
        Me.lblmedid.TabIndex = 179
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(303, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 16)
        Me.Label8.TabIndex = 178
        Me.Label8.Text = "Type"
        '
        'lblmedtype
        '
        Me.lblmedtype.AutoSize = True
        Me.lblmedtype.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmedtype.Location = New System.Drawing.Point(311, 106)
        Me.lblmedtype.Name = "lblmedtype"
        Me.lblmedtype.Size = New System.Drawing.Size(0, 13)
        Me.lblmedtype.TabIndex = 177
        '
        'txtpono
        '
        Me.txtpono.Location = New System.Drawing.Point(129, 270)
        Me.txtpono.Name = "txtpono"
        Me.txtpono.Size = New System.Drawing.Size(99, 20)
        Me.txtpono.TabIndex = 171
        Me.txtpono.Tag = "name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(65, 270)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 16)
        Me.Label3.TabIndex = 176
        Me.Label3.Text = "P.O.No."
        '
        'dtmed_purchase
        '
        Me.dtmed_purchase.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtmed_purchase.Location = New System.Drawing.Point(129, 136)
        Me.dtmed_purchase.Name = "dtmed_purchase"
        Me.dtmed_purchase.Size = New System.Drawing.Size(99, 20)
        Me.dtmed_purchase.TabIndex = 166
        '
        'txtmed_mrp
        '
        Me.txtmed_mrp.Location = New System.Drawing.Point(129, 214)
        Me.txtmed_mrp.Name = "txtmed_mrp"
        Me.txtmed_mrp.Size = New System.Drawing.Size(99, 20)
        Me.txtmed_mrp.TabIndex = 169
        Me.txtmed_mrp.Tag = "name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(54, 215)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 16)
        Me.Label10.TabIndex = 175
        Me.Label10.Text = "Sale Rate"
        '
        'txtmed_qnt
        '
        Me.txtmed_qnt.Location = New System.Drawing.Point(129, 242)
        Me.txtmed_qnt.Name = "txtmed_qnt"
        Me.txtmed_qnt.Size = New System.Drawing.Size(99, 20)
        Me.txtmed_qnt.TabIndex = 170
        Me.txtmed_qnt.Tag = "name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(63, 242)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 174
        Me.Label7.Text = "Quantity"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(86, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 16)
        Me.Label6.TabIndex = 173
        Me.Label6.Text = "Date"
        '
        'cmbmed_purchase
        '
        Me.cmbmed_purchase.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbmed_purchase.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbmed_purchase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmed_purchase.FormattingEnabled = True
        Me.cmbmed_purchase.Items.AddRange(New Object() {"AHMEDABAD", "ANAND", "ANKLESHVAR", "BARODA", "GANDHINAGAR", "JAMNAGAR", "JUNAGADH", "KALOL", "KUTCH", "MEHSANA", "NADIAD", "NAVSARI", "PATAN", "PORBAND", "RAJKOT", "SANAND", "SURAT", "SURENDRANAGAR", "VALSAD", "VAPI", "VIRAMGAM"})
        Me.cmbmed_purchase.Location = New System.Drawing.Point(129, 80)
        Me.cmbmed_purchase.Name = "cmbmed_purchase"
        Me.cmbmed_purchase.Size = New System.Drawing.Size(162, 21)
        Me.cmbmed_purchase.Sorted = True
        Me.cmbmed_purchase.TabIndex = 164
        Me.cmbmed_purchase.Tag = "CityTownVillage"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(63, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 16)
        Me.Label5.TabIndex = 172
        Me.Label5.Text = "Medicine"
        '
        'FormMedicinePurchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(699, 620)
        Me.Controls.Add(Me.txtpurchaserate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.typelist)
        Me.Controls.Add(Me.txtbatchno)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblmedid)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblmedtype)
        Me.Controls.Add(Me.txtpono)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtmed_purchase)
        Me.Controls.Add(Me.txtmed_mrp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtmed_qnt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbmed_purchase)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnsearch)
        Me.Controls.Add(Me.btnsave)
        Me.KeyPreview = True
        Me.Name = "FormMedicinePurchase"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Medicine Purchase"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btnsearch As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents txtpurchaserate As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents typelist As System.Windows.Forms.ListBox
    Friend WithEvents txtbatchno As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblmedid As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblmedtype As System.Windows.Forms.Label
    Friend WithEvents txtpono As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtmed_purchase As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtmed_mrp As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtmed_qnt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbmed_purchase As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
End Namespace
