Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMedicineBillPatientwise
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
        Me.ButtonExport1 = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.invoicedateto = New System.Windows.Forms.DateTimePicker()
        Me.invoicedatefrom = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.srno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.visitno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.visitdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.visittime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patientid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.patientname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.citytownvillage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.contactno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rxamount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rxdiscount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rxtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonExport1
        '
        Me.ButtonExport1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonExport1.Location = New System.Drawing.Point(440, 21)
        Me.ButtonExport1.Name = "ButtonExport1"
        Me.ButtonExport1.Size = New System.Drawing.Size(75, 20)
        Me.ButtonExport1.TabIndex = 208
        Me.ButtonExport1.Text = "Export"
        Me.ButtonExport1.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonClose.Location = New System.Drawing.Point(359, 21)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 20)
        Me.ButtonClose.TabIndex = 207
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(280, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 20)
        Me.Button1.TabIndex = 206
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(143, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 16)
        Me.Label1.TabIndex = 205
        Me.Label1.Text = "OPD Date To"
        '
        'invoicedateto
        '
        Me.invoicedateto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedateto.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedateto.Location = New System.Drawing.Point(146, 22)
        Me.invoicedateto.Name = "invoicedateto"
        Me.invoicedateto.Size = New System.Drawing.Size(128, 20)
        Me.invoicedateto.TabIndex = 204
        '
        'invoicedatefrom
        '
        Me.invoicedatefrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.invoicedatefrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.invoicedatefrom.Location = New System.Drawing.Point(12, 22)
        Me.invoicedatefrom.Name = "invoicedatefrom"
        Me.invoicedatefrom.Size = New System.Drawing.Size(128, 20)
        Me.invoicedatefrom.TabIndex = 202
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 16)
        Me.Label6.TabIndex = 203
        Me.Label6.Text = "OPD Date From"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.srno, Me.visitno, Me.visitdate, Me.visittime, Me.patientid, Me.patientname, Me.address, Me.citytownvillage, Me.contactno, Me.rxamount, Me.rxdiscount, Me.rxtotal})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 48)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(834, 497)
        Me.DataGridView1.TabIndex = 209
        '
        'srno
        '
        Me.srno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.srno.HeaderText = "SrNo"
        Me.srno.Name = "srno"
        Me.srno.Width = 56
        '
        'visitno
        '
        Me.visitno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.visitno.HeaderText = "VisitNo"
        Me.visitno.Name = "visitno"
        Me.visitno.Width = 65
        '
        'visitdate
        '
        Me.visitdate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.visitdate.HeaderText = "VisitDate"
        Me.visitdate.Name = "visitdate"
        Me.visitdate.Width = 74
        '
        'visittime
        '
        Me.visittime.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.visittime.HeaderText = "VisitTime"
        Me.visittime.Name = "visittime"
        Me.visittime.Width = 74
        '
        'patientid
        '
        Me.patientid.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.patientid.HeaderText = "PatientID"
        Me.patientid.Name = "patientid"
        Me.patientid.Width = 76
        '
        'patientname
        '
        Me.patientname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.patientname.HeaderText = "PatientName"
        Me.patientname.Name = "patientname"
        Me.patientname.Width = 93
        '
        'address
        '
        Me.address.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.address.HeaderText = "Address"
        Me.address.Name = "address"
        Me.address.Width = 70
        '
        'citytownvillage
        '
        Me.citytownvillage.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.citytownvillage.HeaderText = "CityTownVillage"
        Me.citytownvillage.Name = "citytownvillage"
        Me.citytownvillage.Width = 107
        '
        'contactno
        '
        Me.contactno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.contactno.HeaderText = "ContactNo"
        Me.contactno.Name = "contactno"
        Me.contactno.Width = 83
        '
        'rxamount
        '
        Me.rxamount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.rxamount.HeaderText = "GrossAmount"
        Me.rxamount.Name = "rxamount"
        Me.rxamount.Width = 95
        '
        'rxdiscount
        '
        Me.rxdiscount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.rxdiscount.HeaderText = "Discount"
        Me.rxdiscount.Name = "rxdiscount"
        Me.rxdiscount.Width = 74
        '
        'rxtotal
        '
        Me.rxtotal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.rxtotal.HeaderText = "TotalAmount"
        Me.rxtotal.Name = "rxtotal"
        Me.rxtotal.Width = 92
        '
        'FormMedicineBillPatientwise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(858, 557)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ButtonExport1)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.invoicedateto)
        Me.Controls.Add(Me.invoicedatefrom)
        Me.Controls.Add(Me.Label6)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormMedicineBillPatientwise"
        Me.ShowIcon = False
        Me.Text = "Medicine Bill Patientwise"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonExport1 As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents invoicedateto As System.Windows.Forms.DateTimePicker
    Friend WithEvents invoicedatefrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents srno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visitno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visitdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visittime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents patientname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents citytownvillage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents contactno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rxamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rxdiscount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rxtotal As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
