Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opdappointmentlist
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
        Me.lbldate = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dgvapt = New System.Windows.Forms.DataGridView
        Me.btnrefresh = New System.Windows.Forms.Button
        Me.btnok = New System.Windows.Forms.Button
        Me.btncancel = New System.Windows.Forms.Button
        Me.lbldoctor = New System.Windows.Forms.Label
        Me.patientid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.reg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.status1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgvapt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date:"
        '
        'lbldate
        '
        Me.lbldate.AutoSize = True
        Me.lbldate.Location = New System.Drawing.Point(51, 9)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(28, 13)
        Me.lbldate.TabIndex = 1
        Me.lbldate.Text = "date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(167, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Doctor:"
        '
        'dgvapt
        '
        Me.dgvapt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvapt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.patientid, Me.name, Me.reg, Me.status1})
        Me.dgvapt.Location = New System.Drawing.Point(15, 49)
        Me.dgvapt.Name = "dgvapt"
        Me.dgvapt.Size = New System.Drawing.Size(653, 549)
        Me.dgvapt.TabIndex = 4
        '
        'btnrefresh
        '
        Me.btnrefresh.Location = New System.Drawing.Point(593, 9)
        Me.btnrefresh.Name = "btnrefresh"
        Me.btnrefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnrefresh.TabIndex = 5
        Me.btnrefresh.Text = "Refresh"
        Me.btnrefresh.UseVisualStyleBackColor = True
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(257, 617)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(75, 23)
        Me.btnok.TabIndex = 6
        Me.btnok.Text = "OK"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'btncancel
        '
        Me.btncancel.Location = New System.Drawing.Point(338, 617)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(75, 23)
        Me.btncancel.TabIndex = 7
        Me.btncancel.Text = "Cancel"
        Me.btncancel.UseVisualStyleBackColor = True
        '
        'lbldoctor
        '
        Me.lbldoctor.AutoSize = True
        Me.lbldoctor.Location = New System.Drawing.Point(215, 9)
        Me.lbldoctor.Name = "lbldoctor"
        Me.lbldoctor.Size = New System.Drawing.Size(16, 13)
        Me.lbldoctor.TabIndex = 3
        Me.lbldoctor.Text = "dr"
        '
        'patientid
        '
        Me.patientid.HeaderText = "Patient ID"
        Me.patientid.Name = "patientid"
        '
        'name
        '
        Me.name.HeaderText = "Patient Name"
        Me.name.Name = "name"
        '
        'reg
        '
        Me.reg.HeaderText = "Reg/Unregistered"
        Me.reg.Name = "reg"
        '
        'status1
        '
        Me.status1.HeaderText = "Appoint Status"
        Me.status1.Name = "status1"
        '
        'opdappointmentlist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(680, 666)
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.btnrefresh)
        Me.Controls.Add(Me.dgvapt)
        Me.Controls.Add(Me.lbldoctor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbldate)
        Me.Controls.Add(Me.Label1)
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Appointment List"
        CType(Me.dgvapt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbldate As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgvapt As System.Windows.Forms.DataGridView
    Friend WithEvents btnrefresh As System.Windows.Forms.Button
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents lbldoctor As System.Windows.Forms.Label
    Friend WithEvents patientid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents reg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents status1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
