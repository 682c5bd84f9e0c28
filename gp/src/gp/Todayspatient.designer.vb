Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Todayspatient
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Todayspatient))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.listpatient = New System.Windows.Forms.ListBox
        Me.txtpv = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.lblfdate = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnprint = New System.Windows.Forms.Button
        Me.btnclear = New System.Windows.Forms.Button
        Me.btnsearch = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbdoctor = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnselectedsms = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnsms = New System.Windows.Forms.Button
        Me.txtsms = New System.Windows.Forms.TextBox
        Me.DataGridViewX1 = New System.Windows.Forms.DataGridView
        Me.Patientid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Patientname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Visitdate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Visitno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.listpatient)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtpv)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MonthCalendar1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.LightBlue
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblfdate)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnprint)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnclear)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnsearch)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cmbdoctor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnselectedsms)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnsms)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtsms)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewX1)
        Me.SplitContainer1.Size = New System.Drawing.Size(992, 726)
        Me.SplitContainer1.SplitterDistance = 186
        Me.SplitContainer1.TabIndex = 0
        '
        'listpatient
        '
        Me.listpatient.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listpatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listpatient.FormattingEnabled = True
        Me.listpatient.Location = New System.Drawing.Point(3, 182)
        Me.listpatient.Name = "listpatient"
        Me.listpatient.Size = New System.Drawing.Size(181, 537)
        Me.listpatient.TabIndex = 2
        '
        'txtpv
        '
        Me.txtpv.AutoSize = True
        Me.txtpv.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtpv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpv.ForeColor = System.Drawing.Color.Red
        Me.txtpv.Location = New System.Drawing.Point(30, 160)
        Me.txtpv.Name = "txtpv"
        Me.txtpv.Size = New System.Drawing.Size(115, 18)
        Me.txtpv.TabIndex = 1
        Me.txtpv.Text = "Patient Visited"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(3, 159)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(178, 22)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MonthCalendar1.Location = New System.Drawing.Point(0, 0)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        '
        'lblfdate
        '
        Me.lblfdate.AutoSize = True
        Me.lblfdate.ForeColor = System.Drawing.Color.Maroon
        Me.lblfdate.Location = New System.Drawing.Point(79, 18)
        Me.lblfdate.Name = "lblfdate"
        Me.lblfdate.Size = New System.Drawing.Size(28, 13)
        Me.lblfdate.TabIndex = 10
        Me.lblfdate.Text = "date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Follow Date: "
        '
        'btnprint
        '
        Me.btnprint.Location = New System.Drawing.Point(586, 14)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(95, 23)
        Me.btnprint.TabIndex = 8
        Me.btnprint.Text = "Print Preview"
        Me.btnprint.UseVisualStyleBackColor = True
        '
        'btnclear
        '
        Me.btnclear.Location = New System.Drawing.Point(505, 14)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(75, 23)
        Me.btnclear.TabIndex = 7
        Me.btnclear.Text = "Refresh"
        Me.btnclear.UseVisualStyleBackColor = True
        '
        'btnsearch
        '
        Me.btnsearch.Location = New System.Drawing.Point(424, 14)
        Me.btnsearch.Name = "btnsearch"
        Me.btnsearch.Size = New System.Drawing.Size(75, 23)
        Me.btnsearch.TabIndex = 1
        Me.btnsearch.Text = "Search"
        Me.btnsearch.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Doctor"
        '
        'cmbdoctor
        '
        Me.cmbdoctor.FormattingEnabled = True
        Me.cmbdoctor.Location = New System.Drawing.Point(227, 15)
        Me.cmbdoctor.Name = "cmbdoctor"
        Me.cmbdoctor.Size = New System.Drawing.Size(169, 21)
        Me.cmbdoctor.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(519, 700)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Set for Appointment"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'btnselectedsms
        '
        Me.btnselectedsms.Location = New System.Drawing.Point(616, 700)
        Me.btnselectedsms.Name = "btnselectedsms"
        Me.btnselectedsms.Size = New System.Drawing.Size(85, 23)
        Me.btnselectedsms.TabIndex = 4
        Me.btnselectedsms.Text = "Send SMS to Selected Number"
        Me.btnselectedsms.UseVisualStyleBackColor = True
        Me.btnselectedsms.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(439, 704)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Text Message"
        Me.Label1.Visible = False
        '
        'btnsms
        '
        Me.btnsms.Location = New System.Drawing.Point(707, 697)
        Me.btnsms.Name = "btnsms"
        Me.btnsms.Size = New System.Drawing.Size(75, 23)
        Me.btnsms.TabIndex = 2
        Me.btnsms.Text = "Send SMS"
        Me.btnsms.UseVisualStyleBackColor = True
        Me.btnsms.Visible = False
        '
        'txtsms
        '
        Me.txtsms.Location = New System.Drawing.Point(3, 689)
        Me.txtsms.Multiline = True
        Me.txtsms.Name = "txtsms"
        Me.txtsms.Size = New System.Drawing.Size(430, 31)
        Me.txtsms.TabIndex = 1
        Me.txtsms.Visible = False
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewX1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Patientid, Me.Patientname, Me.Visitdate, Me.Visitno, Me.ContactNo, Me.dr})
        Me.DataGridViewX1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridViewX1.Location = New System.Drawing.Point(0, 55)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewX1.Size = New System.Drawing.Size(799, 625)
        Me.DataGridViewX1.TabIndex = 0
        '
        'Patientid
        '
        Me.Patientid.HeaderText = "Patient ID"
        Me.Patientid.Name = "Patientid"
        Me.Patientid.ReadOnly = True
        '
        'Patientname
        '
        Me.Patientname.HeaderText = "Patient Name"
        Me.Patientname.Name = "Patientname"
        Me.Patientname.ReadOnly = True
        '
        'Visitdate
        '
        Me.Visitdate.HeaderText = "Last VisitDate"
        Me.Visitdate.Name = "Visitdate"
        Me.Visitdate.ReadOnly = True
        '
        'Visitno
        '
        Me.Visitno.HeaderText = "Visit No."
        Me.Visitno.Name = "Visitno"
        Me.Visitno.ReadOnly = True
        '
        'ContactNo
        '
        Me.ContactNo.HeaderText = "Contact No."
        Me.ContactNo.Name = "ContactNo"
        Me.ContactNo.ReadOnly = True
        '
        'dr
        '
        Me.dr.HeaderText = "Doctor"
        Me.dr.Name = "dr"
        '
        'Todayspatient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 726)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Todayspatient"
        Me.ShowIcon = False
        Me.Text = " Today's  Patient"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents DataGridViewX1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtpv As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents listpatient As System.Windows.Forms.ListBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnsms As System.Windows.Forms.Button
    Friend WithEvents txtsms As System.Windows.Forms.TextBox
    Friend WithEvents btnselectedsms As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnclear As System.Windows.Forms.Button
    Friend WithEvents btnsearch As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents Patientid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Patientname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Visitdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Visitno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnprint As System.Windows.Forms.Button
    Friend WithEvents lblfdate As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
End Namespace
