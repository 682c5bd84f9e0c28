Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gallary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gallary))
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblpatient = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblpatientname = New System.Windows.Forms.Label
        Me.gallarylist = New System.Windows.Forms.ListView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnaddmedia = New System.Windows.Forms.Button
        Me.btnremovemedia = New System.Windows.Forms.Button
        Me.openfile = New System.Windows.Forms.OpenFileDialog
        Me.visitlist = New System.Windows.Forms.ListView
        Me.visitdate = New System.Windows.Forms.ColumnHeader
        Me.visitno = New System.Windows.Forms.ColumnHeader
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Patient ID"
        '
        'lblpatient
        '
        Me.lblpatient.AutoSize = True
        Me.lblpatient.Location = New System.Drawing.Point(82, 9)
        Me.lblpatient.Name = "lblpatient"
        Me.lblpatient.Size = New System.Drawing.Size(0, 13)
        Me.lblpatient.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(149, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Patient Name"
        '
        'lblpatientname
        '
        Me.lblpatientname.AutoSize = True
        Me.lblpatientname.Location = New System.Drawing.Point(236, 9)
        Me.lblpatientname.Name = "lblpatientname"
        Me.lblpatientname.Size = New System.Drawing.Size(0, 13)
        Me.lblpatientname.TabIndex = 3
        '
        'gallarylist
        '
        Me.gallarylist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gallarylist.HoverSelection = True
        Me.gallarylist.LargeImageList = Me.ImageList1
        Me.gallarylist.Location = New System.Drawing.Point(152, 68)
        Me.gallarylist.Name = "gallarylist"
        Me.gallarylist.Size = New System.Drawing.Size(805, 544)
        Me.gallarylist.SmallImageList = Me.ImageList1
        Me.gallarylist.TabIndex = 5
        Me.gallarylist.UseCompatibleStateImageBehavior = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "document.png")
        Me.ImageList1.Images.SetKeyName(1, "video.png")
        Me.ImageList1.Images.SetKeyName(2, "pdf.png")
        Me.ImageList1.Images.SetKeyName(3, "photo.png")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(561, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'btnaddmedia
        '
        Me.btnaddmedia.Location = New System.Drawing.Point(151, 39)
        Me.btnaddmedia.Name = "btnaddmedia"
        Me.btnaddmedia.Size = New System.Drawing.Size(75, 23)
        Me.btnaddmedia.TabIndex = 7
        Me.btnaddmedia.Text = "Add Media"
        Me.btnaddmedia.UseVisualStyleBackColor = True
        '
        'btnremovemedia
        '
        Me.btnremovemedia.Location = New System.Drawing.Point(232, 39)
        Me.btnremovemedia.Name = "btnremovemedia"
        Me.btnremovemedia.Size = New System.Drawing.Size(75, 23)
        Me.btnremovemedia.TabIndex = 8
        Me.btnremovemedia.Text = "Remove"
        Me.btnremovemedia.UseVisualStyleBackColor = True
        '
        'openfile
        '
        Me.openfile.FileName = "OpenFileDialog1"
        Me.openfile.Multiselect = True
        '
        'visitlist
        '
        Me.visitlist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.visitlist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.visitdate, Me.visitno})
        Me.visitlist.FullRowSelect = True
        Me.visitlist.Location = New System.Drawing.Point(1, 68)
        Me.visitlist.Name = "visitlist"
        Me.visitlist.Size = New System.Drawing.Size(145, 544)
        Me.visitlist.TabIndex = 9
        Me.visitlist.UseCompatibleStateImageBehavior = False
        Me.visitlist.View = System.Windows.Forms.View.Details
        '
        'visitdate
        '
        Me.visitdate.Text = "Visit Date"
        Me.visitdate.Width = 80
        '
        'visitno
        '
        Me.visitno.Text = "Visitno"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(313, 39)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Gallary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(957, 624)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.visitlist)
        Me.Controls.Add(Me.btnremovemedia)
        Me.Controls.Add(Me.btnaddmedia)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.gallarylist)
        Me.Controls.Add(Me.lblpatientname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblpatient)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Gallary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gallery"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblpatient As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblpatientname As System.Windows.Forms.Label
    Friend WithEvents gallarylist As System.Windows.Forms.ListView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnaddmedia As System.Windows.Forms.Button
    Friend WithEvents btnremovemedia As System.Windows.Forms.Button
    Friend WithEvents openfile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents visitlist As System.Windows.Forms.ListView
    Friend WithEvents visitdate As System.Windows.Forms.ColumnHeader
    Friend WithEvents visitno As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
End Namespace
