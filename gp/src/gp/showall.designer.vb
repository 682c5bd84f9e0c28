Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class showall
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
    Friend WithEvents dgvpatientdata As System.Windows.Forms.DataGridView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvpatientdata = New System.Windows.Forms.DataGridView()
        Me.btnexport = New System.Windows.Forms.Button()
        Me.btnshow = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.date2 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.date1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.vid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pregdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pbirthdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.page = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pmonth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pdays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pgender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.paddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.parea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pcitytownvillage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ppin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pstate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pcountry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pcontactno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pemail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prefby = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prelation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pfamilyid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pfamilyname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pbloodgroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pallergy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pallergym = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.poccupation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.psmoke = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.palcohol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ptobacco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vcomplaints = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vheight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vweight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vbmi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vpressure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vpulse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vtemp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vresp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vspo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rbs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vhistory = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vinvest = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vfind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vdiag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vremark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vfollow = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mdrug = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mdosage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mdays = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mdosageremark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mnote = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vreceipt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vproctype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vproc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.echo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.inter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvpatientdata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvpatientdata
        '
        Me.dgvpatientdata.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvpatientdata.BackgroundColor = System.Drawing.Color.White
        Me.dgvpatientdata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvpatientdata.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.vid, Me.vdate, Me.pid, Me.pname, Me.pregdate, Me.pbirthdate, Me.page, Me.pmonth, Me.pdays, Me.pgender, Me.paddress, Me.parea, Me.pcitytownvillage, Me.ppin, Me.pstate, Me.pcountry, Me.pcontactno, Me.pemail, Me.prefby, Me.prelation, Me.pfamilyid, Me.pfamilyname, Me.pbloodgroup, Me.pallergy, Me.pallergym, Me.poccupation, Me.psmoke, Me.palcohol, Me.ptobacco, Me.vcomplaints, Me.vheight, Me.vweight, Me.vbmi, Me.vpressure, Me.vpulse, Me.vtemp, Me.vresp, Me.vspo2, Me.rbs, Me.vhistory, Me.vinvest, Me.vfind, Me.vdiag, Me.vremark, Me.vfollow, Me.vref, Me.mtype, Me.mname, Me.mdrug, Me.mdosage, Me.mdays, Me.mtotal, Me.mdosageremark, Me.mnote, Me.vreceipt, Me.vproctype, Me.vproc, Me.echo, Me.inter})
        Me.dgvpatientdata.Location = New System.Drawing.Point(12, 86)
        Me.dgvpatientdata.Name = "dgvpatientdata"
        Me.dgvpatientdata.Size = New System.Drawing.Size(992, 629)
        Me.dgvpatientdata.TabIndex = 25
        '
        'btnexport
        '
        Me.btnexport.Location = New System.Drawing.Point(401, 37)
        Me.btnexport.Name = "btnexport"
        Me.btnexport.Size = New System.Drawing.Size(75, 23)
        Me.btnexport.TabIndex = 24
        Me.btnexport.Text = "Export "
        Me.btnexport.UseVisualStyleBackColor = True
        '
        'btnshow
        '
        Me.btnshow.Location = New System.Drawing.Point(322, 37)
        Me.btnshow.Name = "btnshow"
        Me.btnshow.Size = New System.Drawing.Size(75, 23)
        Me.btnshow.TabIndex = 23
        Me.btnshow.Text = "Show"
        Me.btnshow.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.date2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.date1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(285, 50)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Visit Date"
        '
        'date2
        '
        Me.date2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.date2.Location = New System.Drawing.Point(182, 19)
        Me.date2.Name = "date2"
        Me.date2.Size = New System.Drawing.Size(85, 20)
        Me.date2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(154, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "To"
        '
        'date1
        '
        Me.date1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.date1.Location = New System.Drawing.Point(53, 19)
        Me.date1.Name = "date1"
        Me.date1.Size = New System.Drawing.Size(85, 20)
        Me.date1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "From"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(480, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'vid
        '
        Me.vid.HeaderText = "Visit No"
        Me.vid.Name = "vid"
        '
        'vdate
        '
        Me.vdate.HeaderText = "Visit Date"
        Me.vdate.Name = "vdate"
        '
        'pid
        '
        Me.pid.HeaderText = "Patient ID"
        Me.pid.Name = "pid"
        '
        'pname
        '
        Me.pname.HeaderText = "Patient Name"
        Me.pname.Name = "pname"
        '
        'pregdate
        '
        Me.pregdate.HeaderText = "Reg. Date"
        Me.pregdate.Name = "pregdate"
        '
        'pbirthdate
        '
        Me.pbirthdate.HeaderText = "Birthdate"
        Me.pbirthdate.Name = "pbirthdate"
        '
        'page
        '
        Me.page.HeaderText = "Age"
        Me.page.Name = "page"
        '
        'pmonth
        '
        Me.pmonth.HeaderText = "Month"
        Me.pmonth.Name = "pmonth"
        '
        'pdays
        '
        Me.pdays.HeaderText = "AgeDays"
        Me.pdays.Name = "pdays"
        '
        'pgender
        '
        Me.pgender.HeaderText = "Gender"
        Me.pgender.Name = "pgender"
        '
        'paddress
        '
        Me.paddress.HeaderText = "Address"
        Me.paddress.Name = "paddress"
        '
        'parea
        '
        Me.parea.HeaderText = "Area"
        Me.parea.Name = "parea"
        '
        'pcitytownvillage
        '
        Me.pcitytownvillage.HeaderText = "CityTownVillage"
        Me.pcitytownvillage.Name = "pcitytownvillage"
        '
        'ppin
        '
        Me.ppin.HeaderText = "PIN"
        Me.ppin.Name = "ppin"
        '
        'pstate
        '
        Me.pstate.HeaderText = "State"
        Me.pstate.Name = "pstate"
        '
        'pcountry
        '
        Me.pcountry.HeaderText = "Country"
        Me.pcountry.Name = "pcountry"
        '
        'pcontactno
        '
        Me.pcontactno.HeaderText = "Contact No"
        Me.pcontactno.Name = "pcontactno"
        '
        'pemail
        '
        Me.pemail.HeaderText = "Email"
        Me.pemail.Name = "pemail"
        '
        'prefby
        '
        Me.prefby.HeaderText = "Referred By"
        Me.prefby.Name = "prefby"
        '
        'prelation
        '
        Me.prelation.HeaderText = "Relation"
        Me.prelation.Name = "prelation"
        '
        'pfamilyid
        '
        Me.pfamilyid.HeaderText = "Family ID"
        Me.pfamilyid.Name = "pfamilyid"
        '
        'pfamilyname
        '
        Me.pfamilyname.HeaderText = "Family Name"
        Me.pfamilyname.Name = "pfamilyname"
        '
        'pbloodgroup
        '
        Me.pbloodgroup.HeaderText = "Blood Group"
        Me.pbloodgroup.Name = "pbloodgroup"
        '
        'pallergy
        '
        Me.pallergy.HeaderText = "Allergy"
        Me.pallergy.Name = "pallergy"
        '
        'pallergym
        '
        Me.pallergym.HeaderText = "Drug Allergy"
        Me.pallergym.Name = "pallergym"
        '
        'poccupation
        '
        Me.poccupation.HeaderText = "Occupation"
        Me.poccupation.Name = "poccupation"
        '
        'psmoke
        '
        Me.psmoke.HeaderText = "Smoke"
        Me.psmoke.Name = "psmoke"
        '
        'palcohol
        '
        Me.palcohol.HeaderText = "Alcohol"
        Me.palcohol.Name = "palcohol"
        '
        'ptobacco
        '
        Me.ptobacco.HeaderText = "Drug Abuse"
        Me.ptobacco.Name = "ptobacco"
        '
        'vcomplaints
        '
        Me.vcomplaints.HeaderText = "Complaints"
        Me.vcomplaints.Name = "vcomplaints"
        '
        'vheight
        '
        Me.vheight.HeaderText = "Height"
        Me.vheight.Name = "vheight"
        '
        'vweight
        '
        Me.vweight.HeaderText = "Weight"
        Me.vweight.Name = "vweight"
        '
        'vbmi
        '
        Me.vbmi.HeaderText = "BMI"
        Me.vbmi.Name = "vbmi"
        '
        'vpressure
        '
        Me.vpressure.HeaderText = "Pressure"
        Me.vpressure.Name = "vpressure"
        '
        'vpulse
        '
        Me.vpulse.HeaderText = "Pulse"
        Me.vpulse.Name = "vpulse"
        '
        'vtemp
        '
        Me.vtemp.HeaderText = "Temp."
        Me.vtemp.Name = "vtemp"
        '
        'vresp
        '
        Me.vresp.HeaderText = "Respiratory"
        Me.vresp.Name = "vresp"
        '
        'vspo2
        '
        Me.vspo2.HeaderText = "sPo2"
        Me.vspo2.Name = "vspo2"
        '
        'rbs
        '
        Me.rbs.HeaderText = "RBS"
        Me.rbs.Name = "rbs"
        '
        'vhistory
        '
        Me.vhistory.HeaderText = "History"
        Me.vhistory.Name = "vhistory"
        '
        'vinvest
        '
        Me.vinvest.HeaderText = "Investigation"
        Me.vinvest.Name = "vinvest"
        '
        'vfind
        '
        Me.vfind.HeaderText = "Findings"
        Me.vfind.Name = "vfind"
        '
        'vdiag
        '
        Me.vdiag.HeaderText = "Provisional Diagnosis"
        Me.vdiag.Name = "vdiag"
        '
        'vremark
        '
        Me.vremark.HeaderText = "Remarks"
        Me.vremark.Name = "vremark"
        '
        'vfollow
        '
        Me.vfollow.HeaderText = "Followup Date"
        Me.vfollow.Name = "vfollow"
        '
        'vref
        '
        Me.vref.HeaderText = "Referred To"
        Me.vref.Name = "vref"
        '
        'mtype
        '
        Me.mtype.HeaderText = "Medicine Type"
        Me.mtype.Name = "mtype"
        '
        'mname
        '
        Me.mname.HeaderText = "Medicine Name"
        Me.mname.Name = "mname"
        '
        'mdrug
        '
        Me.mdrug.HeaderText = "Drug"
        Me.mdrug.Name = "mdrug"
        '
        'mdosage
        '
        Me.mdosage.HeaderText = "Dosage"
        Me.mdosage.Name = "mdosage"
        '
        'mdays
        '
        Me.mdays.HeaderText = "Days"
        Me.mdays.Name = "mdays"
        '
        'mtotal
        '
        Me.mtotal.HeaderText = "Total"
        Me.mtotal.Name = "mtotal"
        '
        'mdosageremark
        '
        Me.mdosageremark.HeaderText = "Dosage Remarks"
        Me.mdosageremark.Name = "mdosageremark"
        '
        'mnote
        '
        Me.mnote.HeaderText = "Special Note"
        Me.mnote.Name = "mnote"
        '
        'vreceipt
        '
        Me.vreceipt.HeaderText = "Receipt Total"
        Me.vreceipt.Name = "vreceipt"
        '
        'vproctype
        '
        Me.vproctype.HeaderText = "Procedure Type"
        Me.vproctype.Name = "vproctype"
        '
        'vproc
        '
        Me.vproc.HeaderText = "Procedure Detail"
        Me.vproc.Name = "vproc"
        '
        'echo
        '
        Me.echo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.echo.HeaderText = "2DEcho"
        Me.echo.Name = "echo"
        Me.echo.Width = 71
        '
        'inter
        '
        Me.inter.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.inter.HeaderText = "Interventional Procedure"
        Me.inter.Name = "inter"
        Me.inter.Width = 135
        '
        'showall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dgvpatientdata)
        Me.Controls.Add(Me.btnexport)
        Me.Controls.Add(Me.btnshow)
        Me.Controls.Add(Me.GroupBox1)
        Me.KeyPreview = True
        Me.Name = "showall"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OPD Data"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgvpatientdata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnexport As System.Windows.Forms.Button
    Friend WithEvents btnshow As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents date2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents date1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents vid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pregdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pbirthdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents page As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pmonth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pdays As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pgender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents paddress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parea As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pcitytownvillage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ppin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pstate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pcountry As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pcontactno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pemail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prefby As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents prelation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pfamilyid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pfamilyname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pbloodgroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pallergy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pallergym As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents poccupation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents psmoke As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents palcohol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ptobacco As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vcomplaints As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vheight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vweight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vbmi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vpressure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vpulse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vtemp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vresp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vspo2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rbs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vhistory As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vinvest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vfind As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vdiag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vremark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vfollow As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vref As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mtype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdrug As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdosage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdays As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mtotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mdosageremark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mnote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vreceipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vproctype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vproc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents echo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents inter As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
