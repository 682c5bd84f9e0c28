Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Imagexplorer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Imagexplorer))
        Me.RibbonClientPanel1 = New DevComponents.DotNetBar.Ribbon.RibbonClientPanel
        Me.btnexplore = New DevComponents.DotNetBar.ButtonX
        Me.txtpname = New System.Windows.Forms.Label
        Me.txtvisitno = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtpid = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.RibbonClientPanel2 = New DevComponents.DotNetBar.Ribbon.RibbonClientPanel
        Me.btnclose = New DevComponents.DotNetBar.ButtonX
        Me.btnsave = New DevComponents.DotNetBar.ButtonX
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.del4 = New System.Windows.Forms.PictureBox
        Me.pic4 = New System.Windows.Forms.PictureBox
        Me.cam4 = New System.Windows.Forms.PictureBox
        Me.btnimg4 = New DevComponents.DotNetBar.ButtonX
        Me.desc4 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.del3 = New System.Windows.Forms.PictureBox
        Me.pic3 = New System.Windows.Forms.PictureBox
        Me.cam3 = New System.Windows.Forms.PictureBox
        Me.btnimg3 = New DevComponents.DotNetBar.ButtonX
        Me.desc3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.del2 = New System.Windows.Forms.PictureBox
        Me.pic2 = New System.Windows.Forms.PictureBox
        Me.cam2 = New System.Windows.Forms.PictureBox
        Me.btnimg2 = New DevComponents.DotNetBar.ButtonX
        Me.desc2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.del1 = New System.Windows.Forms.PictureBox
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.cam1 = New System.Windows.Forms.PictureBox
        Me.btnimg1 = New DevComponents.DotNetBar.ButtonX
        Me.desc1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label2 = New System.Windows.Forms.Label
        Me.opfd = New System.Windows.Forms.OpenFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonClientPanel1.SuspendLayout()
        Me.RibbonClientPanel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.del4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cam4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.del3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cam3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.del2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cam2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.del1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cam1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonClientPanel1
        '
        Me.RibbonClientPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.RibbonClientPanel1.Controls.Add(Me.btnexplore)
        Me.RibbonClientPanel1.Controls.Add(Me.txtpname)
        Me.RibbonClientPanel1.Controls.Add(Me.txtvisitno)
        Me.RibbonClientPanel1.Controls.Add(Me.Label4)
        Me.RibbonClientPanel1.Controls.Add(Me.Label3)
        Me.RibbonClientPanel1.Controls.Add(Me.txtpid)
        Me.RibbonClientPanel1.Controls.Add(Me.Label1)
        Me.RibbonClientPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonClientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonClientPanel1.Name = "RibbonClientPanel1"
        Me.RibbonClientPanel1.Size = New System.Drawing.Size(556, 82)
        '
        '
        '
        Me.RibbonClientPanel1.Style.BackColor2SchemePart = CType(2, DevComponents.DotNetBar.eColorSchemePart)
        Me.RibbonClientPanel1.Style.BackColorSchemePart = CType(60, DevComponents.DotNetBar.eColorSchemePart)
        Me.RibbonClientPanel1.Style.Class = "RibbonClientPanel"
        Me.RibbonClientPanel1.TabIndex = 0
        Me.RibbonClientPanel1.Text = "RibbonClientPanel1"
        '
        'btnexplore
        '
        Me.btnexplore.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnexplore.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnexplore.Location = New System.Drawing.Point(469, 53)
        Me.btnexplore.Name = "btnexplore"
        Me.btnexplore.Size = New System.Drawing.Size(75, 23)
        Me.btnexplore.TabIndex = 4
        Me.btnexplore.Text = "View Image"
        '
        'txtpname
        '
        Me.txtpname.AutoSize = True
        Me.txtpname.BackColor = System.Drawing.Color.Transparent
        Me.txtpname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpname.Location = New System.Drawing.Point(356, 30)
        Me.txtpname.Name = "txtpname"
        Me.txtpname.Size = New System.Drawing.Size(0, 15)
        Me.txtpname.TabIndex = 3
        Me.txtpname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtvisitno
        '
        Me.txtvisitno.AutoSize = True
        Me.txtvisitno.BackColor = System.Drawing.Color.Transparent
        Me.txtvisitno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvisitno.Location = New System.Drawing.Point(204, 29)
        Me.txtvisitno.Name = "txtvisitno"
        Me.txtvisitno.Size = New System.Drawing.Size(0, 15)
        Me.txtvisitno.TabIndex = 3
        Me.txtvisitno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(252, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Patient Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(129, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Visit No.:"
        '
        'txtpid
        '
        Me.txtpid.AutoSize = True
        Me.txtpid.BackColor = System.Drawing.Color.Transparent
        Me.txtpid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpid.Location = New System.Drawing.Point(87, 29)
        Me.txtpid.Name = "txtpid"
        Me.txtpid.Size = New System.Drawing.Size(0, 15)
        Me.txtpid.TabIndex = 1
        Me.txtpid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Patient ID:"
        '
        'RibbonClientPanel2
        '
        Me.RibbonClientPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.RibbonClientPanel2.Controls.Add(Me.btnclose)
        Me.RibbonClientPanel2.Controls.Add(Me.btnsave)
        Me.RibbonClientPanel2.Controls.Add(Me.Panel4)
        Me.RibbonClientPanel2.Controls.Add(Me.Panel3)
        Me.RibbonClientPanel2.Controls.Add(Me.Panel2)
        Me.RibbonClientPanel2.Controls.Add(Me.Panel1)
        Me.RibbonClientPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonClientPanel2.Location = New System.Drawing.Point(0, 82)
        Me.RibbonClientPanel2.Name = "RibbonClientPanel2"
        Me.RibbonClientPanel2.Size = New System.Drawing.Size(556, 362)
        '
        '
        '
        Me.RibbonClientPanel2.Style.BackColor2SchemePart = CType(2, DevComponents.DotNetBar.eColorSchemePart)
        Me.RibbonClientPanel2.Style.BackColorSchemePart = CType(60, DevComponents.DotNetBar.eColorSchemePart)
        Me.RibbonClientPanel2.Style.Class = "RibbonClientPanel"
        Me.RibbonClientPanel2.TabIndex = 1
        Me.RibbonClientPanel2.Text = "RibbonClientPanel2"
        '
        'btnclose
        '
        Me.btnclose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnclose.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnclose.Location = New System.Drawing.Point(430, 327)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(70, 27)
        Me.btnclose.TabIndex = 178
        Me.btnclose.Text = "Close"
        '
        'btnsave
        '
        Me.btnsave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnsave.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnsave.Location = New System.Drawing.Point(354, 327)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(70, 27)
        Me.btnsave.TabIndex = 177
        Me.btnsave.Text = "Save"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.del4)
        Me.Panel4.Controls.Add(Me.pic4)
        Me.Panel4.Controls.Add(Me.cam4)
        Me.Panel4.Controls.Add(Me.btnimg4)
        Me.Panel4.Controls.Add(Me.desc4)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Location = New System.Drawing.Point(-1, 238)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(518, 84)
        Me.Panel4.TabIndex = 176
        '
        'del4
        '
        Me.del4.BackColor = System.Drawing.Color.Transparent
        Me.del4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.del4.Image = My.Resources.res2.dele
        Me.del4.Location = New System.Drawing.Point(480, 34)
        Me.del4.Name = "del4"
        Me.del4.Size = New System.Drawing.Size(21, 25)
        Me.del4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.del4.TabIndex = 179
        Me.del4.TabStop = False
        '
        'pic4
        '
        Me.pic4.BackColor = System.Drawing.Color.Transparent
        Me.pic4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic4.Location = New System.Drawing.Point(411, 17)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(62, 54)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4.TabIndex = 167
        Me.pic4.TabStop = False
        '
        'cam4
        '
        Me.cam4.BackColor = System.Drawing.Color.Transparent
        Me.cam4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cam4.Image = My.Resources.res2.webcam
        Me.cam4.Location = New System.Drawing.Point(354, 30)
        Me.cam4.Name = "cam4"
        Me.cam4.Size = New System.Drawing.Size(30, 29)
        Me.cam4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cam4.TabIndex = 166
        Me.cam4.TabStop = False
        '
        'btnimg4
        '
        Me.btnimg4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnimg4.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnimg4.Location = New System.Drawing.Point(297, 34)
        Me.btnimg4.Name = "btnimg4"
        Me.btnimg4.Size = New System.Drawing.Size(52, 18)
        Me.btnimg4.TabIndex = 165
        Me.btnimg4.Text = "Browse"
        '
        'desc4
        '
        '
        '
        '
        Me.desc4.Border.Class = "TextBoxBorder"
        Me.desc4.Location = New System.Drawing.Point(73, 32)
        Me.desc4.Name = "desc4"
        Me.desc4.Size = New System.Drawing.Size(220, 20)
        Me.desc4.TabIndex = 164
        Me.desc4.WatermarkColor = System.Drawing.SystemColors.ControlDark
        Me.desc4.WatermarkFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.desc4.WatermarkText = "Description"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 15)
        Me.Label7.TabIndex = 163
        Me.Label7.Text = "Image4"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.del3)
        Me.Panel3.Controls.Add(Me.pic3)
        Me.Panel3.Controls.Add(Me.cam3)
        Me.Panel3.Controls.Add(Me.btnimg3)
        Me.Panel3.Controls.Add(Me.desc3)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(0, 153)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(518, 84)
        Me.Panel3.TabIndex = 175
        '
        'del3
        '
        Me.del3.BackColor = System.Drawing.Color.Transparent
        Me.del3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.del3.Image = My.Resources.res2.dele
        Me.del3.Location = New System.Drawing.Point(479, 32)
        Me.del3.Name = "del3"
        Me.del3.Size = New System.Drawing.Size(21, 25)
        Me.del3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.del3.TabIndex = 179
        Me.del3.TabStop = False
        '
        'pic3
        '
        Me.pic3.BackColor = System.Drawing.Color.Transparent
        Me.pic3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic3.Location = New System.Drawing.Point(411, 17)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(62, 54)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3.TabIndex = 167
        Me.pic3.TabStop = False
        '
        'cam3
        '
        Me.cam3.BackColor = System.Drawing.Color.Transparent
        Me.cam3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cam3.Image = My.Resources.res2.webcam
        Me.cam3.Location = New System.Drawing.Point(354, 30)
        Me.cam3.Name = "cam3"
        Me.cam3.Size = New System.Drawing.Size(30, 29)
        Me.cam3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cam3.TabIndex = 166
        Me.cam3.TabStop = False
        '
        'btnimg3
        '
        Me.btnimg3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnimg3.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnimg3.Location = New System.Drawing.Point(297, 34)
        Me.btnimg3.Name = "btnimg3"
        Me.btnimg3.Size = New System.Drawing.Size(52, 18)
        Me.btnimg3.TabIndex = 165
        Me.btnimg3.Text = "Browse"
        '
        'desc3
        '
        '
        '
        '
        Me.desc3.Border.Class = "TextBoxBorder"
        Me.desc3.Location = New System.Drawing.Point(73, 32)
        Me.desc3.Name = "desc3"
        Me.desc3.Size = New System.Drawing.Size(220, 20)
        Me.desc3.TabIndex = 164
        Me.desc3.WatermarkColor = System.Drawing.SystemColors.ControlDark
        Me.desc3.WatermarkFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.desc3.WatermarkText = "Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 15)
        Me.Label6.TabIndex = 163
        Me.Label6.Text = "Image3"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.del2)
        Me.Panel2.Controls.Add(Me.pic2)
        Me.Panel2.Controls.Add(Me.cam2)
        Me.Panel2.Controls.Add(Me.btnimg2)
        Me.Panel2.Controls.Add(Me.desc2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(0, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(518, 74)
        Me.Panel2.TabIndex = 174
        '
        'del2
        '
        Me.del2.BackColor = System.Drawing.Color.Transparent
        Me.del2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.del2.Image = My.Resources.res2.dele
        Me.del2.Location = New System.Drawing.Point(479, 29)
        Me.del2.Name = "del2"
        Me.del2.Size = New System.Drawing.Size(21, 25)
        Me.del2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.del2.TabIndex = 163
        Me.del2.TabStop = False
        '
        'pic2
        '
        Me.pic2.BackColor = System.Drawing.Color.Transparent
        Me.pic2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic2.Location = New System.Drawing.Point(411, 16)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(62, 54)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 162
        Me.pic2.TabStop = False
        '
        'cam2
        '
        Me.cam2.BackColor = System.Drawing.Color.Transparent
        Me.cam2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cam2.Image = My.Resources.res2.webcam
        Me.cam2.Location = New System.Drawing.Point(354, 29)
        Me.cam2.Name = "cam2"
        Me.cam2.Size = New System.Drawing.Size(30, 29)
        Me.cam2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cam2.TabIndex = 161
        Me.cam2.TabStop = False
        '
        'btnimg2
        '
        Me.btnimg2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnimg2.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnimg2.Location = New System.Drawing.Point(297, 33)
        Me.btnimg2.Name = "btnimg2"
        Me.btnimg2.Size = New System.Drawing.Size(52, 18)
        Me.btnimg2.TabIndex = 160
        Me.btnimg2.Text = "Browse"
        '
        'desc2
        '
        '
        '
        '
        Me.desc2.Border.Class = "TextBoxBorder"
        Me.desc2.Location = New System.Drawing.Point(73, 31)
        Me.desc2.Name = "desc2"
        Me.desc2.Size = New System.Drawing.Size(220, 20)
        Me.desc2.TabIndex = 159
        Me.desc2.WatermarkColor = System.Drawing.SystemColors.ControlDark
        Me.desc2.WatermarkFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.desc2.WatermarkText = "Description"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 158
        Me.Label5.Text = "Image2"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.del1)
        Me.Panel1.Controls.Add(Me.pic1)
        Me.Panel1.Controls.Add(Me.cam1)
        Me.Panel1.Controls.Add(Me.btnimg1)
        Me.Panel1.Controls.Add(Me.desc1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(0, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(518, 70)
        Me.Panel1.TabIndex = 173
        '
        'del1
        '
        Me.del1.BackColor = System.Drawing.Color.Transparent
        Me.del1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.del1.Image = My.Resources.res2.dele
        Me.del1.Location = New System.Drawing.Point(479, 22)
        Me.del1.Name = "del1"
        Me.del1.Size = New System.Drawing.Size(21, 25)
        Me.del1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.del1.TabIndex = 158
        Me.del1.TabStop = False
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.Color.Transparent
        Me.pic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic1.Location = New System.Drawing.Point(411, 9)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(62, 54)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1.TabIndex = 157
        Me.pic1.TabStop = False
        '
        'cam1
        '
        Me.cam1.BackColor = System.Drawing.Color.Transparent
        Me.cam1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cam1.Image = My.Resources.res2.webcam
        Me.cam1.Location = New System.Drawing.Point(354, 22)
        Me.cam1.Name = "cam1"
        Me.cam1.Size = New System.Drawing.Size(30, 29)
        Me.cam1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cam1.TabIndex = 156
        Me.cam1.TabStop = False
        '
        'btnimg1
        '
        Me.btnimg1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnimg1.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnimg1.Location = New System.Drawing.Point(297, 26)
        Me.btnimg1.Name = "btnimg1"
        Me.btnimg1.Size = New System.Drawing.Size(52, 18)
        Me.btnimg1.TabIndex = 5
        Me.btnimg1.Text = "Browse"
        '
        'desc1
        '
        '
        '
        '
        Me.desc1.Border.Class = "TextBoxBorder"
        Me.desc1.Location = New System.Drawing.Point(73, 24)
        Me.desc1.Name = "desc1"
        Me.desc1.Size = New System.Drawing.Size(220, 20)
        Me.desc1.TabIndex = 4
        Me.desc1.WatermarkColor = System.Drawing.SystemColors.ControlDark
        Me.desc1.WatermarkFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.desc1.WatermarkText = "Description"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Image1"
        '
        'opfd
        '
        Me.opfd.FileName = "OpenFileDialog1"
        Me.opfd.Filter = "Image Files (*.bmp;*.jpg;*.jpeg;*.png;*.gif)|*.bmp;*.jpg;*.jpeg;*.png;*.gif|Bitmap (*.bmp)|*.bmp|JPEG (*.jpg;*.jpeg)|*.jpg;*.jpeg|PNG (*.png)|*.png|GIF (*.gif)|*.gif"
        Me.opfd.Title = "Browse Image"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Imagexplorer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 444)
        Me.Controls.Add(Me.RibbonClientPanel2)
        Me.Controls.Add(Me.RibbonClientPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Imagexplorer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Imagexplorer"
        Me.RibbonClientPanel1.ResumeLayout(False)
        Me.RibbonClientPanel1.PerformLayout()
        Me.RibbonClientPanel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.del4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cam4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.del3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cam3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.del2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cam2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.del1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cam1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonClientPanel1 As DevComponents.DotNetBar.Ribbon.RibbonClientPanel
    Friend WithEvents RibbonClientPanel2 As DevComponents.DotNetBar.Ribbon.RibbonClientPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtvisitno As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtpname As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents desc1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnimg1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents cam1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents cam3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnimg3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents desc3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents cam2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnimg2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents desc2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents cam4 As System.Windows.Forms.PictureBox
    Friend WithEvents btnimg4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents desc4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnclose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnsave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents opfd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents del1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents del2 As System.Windows.Forms.PictureBox
    Friend WithEvents del4 As System.Windows.Forms.PictureBox
    Friend WithEvents del3 As System.Windows.Forms.PictureBox
    Public WithEvents txtpid As System.Windows.Forms.Label
    Friend WithEvents btnexplore As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
