Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDashboard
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ButtonHome = New System.Windows.Forms.Button()
        Me.ButtonPaidUnpaid = New System.Windows.Forms.Button()
        Me.ButtonNewFollow = New System.Windows.Forms.Button()
        Me.ButtonReceipt = New System.Windows.Forms.Button()
        Me.ButtonOPD = New System.Windows.Forms.Button()
        Me.ButtonRegistration = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.ComboBoxPeriod = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelHome = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelRegistration = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelOPD = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LabelReceipt = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelFollowupOPD = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelNewOPD = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LabelTotalCollection = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelOutStandingCollection = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelPaidCollection = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ChartRegistration = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelHome.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.ChartRegistration, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonHome)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonPaidUnpaid)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonNewFollow)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonReceipt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonOPD)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonRegistration)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(918, 585)
        Me.SplitContainer1.SplitterDistance = 149
        Me.SplitContainer1.TabIndex = 0
        '
        'ButtonHome
        '
        Me.ButtonHome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonHome.BackColor = System.Drawing.Color.Teal
        Me.ButtonHome.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHome.ForeColor = System.Drawing.Color.White
        Me.ButtonHome.Location = New System.Drawing.Point(3, 2)
        Me.ButtonHome.Name = "ButtonHome"
        Me.ButtonHome.Size = New System.Drawing.Size(144, 23)
        Me.ButtonHome.TabIndex = 5
        Me.ButtonHome.Text = "Home"
        Me.ButtonHome.UseVisualStyleBackColor = False
        '
        'ButtonPaidUnpaid
        '
        Me.ButtonPaidUnpaid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPaidUnpaid.BackColor = System.Drawing.Color.Teal
        Me.ButtonPaidUnpaid.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPaidUnpaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPaidUnpaid.ForeColor = System.Drawing.Color.White
        Me.ButtonPaidUnpaid.Location = New System.Drawing.Point(3, 122)
        Me.ButtonPaidUnpaid.Name = "ButtonPaidUnpaid"
        Me.ButtonPaidUnpaid.Size = New System.Drawing.Size(144, 23)
        Me.ButtonPaidUnpaid.TabIndex = 4
        Me.ButtonPaidUnpaid.Text = "Paid/OutStanding Collection"
        Me.ButtonPaidUnpaid.UseVisualStyleBackColor = False
        '
        'ButtonNewFollow
        '
        Me.ButtonNewFollow.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNewFollow.BackColor = System.Drawing.Color.Teal
        Me.ButtonNewFollow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonNewFollow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNewFollow.ForeColor = System.Drawing.Color.White
        Me.ButtonNewFollow.Location = New System.Drawing.Point(3, 98)
        Me.ButtonNewFollow.Name = "ButtonNewFollow"
        Me.ButtonNewFollow.Size = New System.Drawing.Size(144, 23)
        Me.ButtonNewFollow.TabIndex = 3
        Me.ButtonNewFollow.Text = "New Followup OPD"
        Me.ButtonNewFollow.UseVisualStyleBackColor = False
        '
        'ButtonReceipt
        '
        Me.ButtonReceipt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReceipt.BackColor = System.Drawing.Color.Teal
        Me.ButtonReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonReceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReceipt.ForeColor = System.Drawing.Color.White
        Me.ButtonReceipt.Location = New System.Drawing.Point(3, 74)
        Me.ButtonReceipt.Name = "ButtonReceipt"
        Me.ButtonReceipt.Size = New System.Drawing.Size(144, 23)
        Me.ButtonReceipt.TabIndex = 2
        Me.ButtonReceipt.Text = "Receipt"
        Me.ButtonReceipt.UseVisualStyleBackColor = False
        '
        'ButtonOPD
        '
        Me.ButtonOPD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOPD.BackColor = System.Drawing.Color.Teal
        Me.ButtonOPD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonOPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOPD.ForeColor = System.Drawing.Color.White
        Me.ButtonOPD.Location = New System.Drawing.Point(3, 50)
        Me.ButtonOPD.Name = "ButtonOPD"
        Me.ButtonOPD.Size = New System.Drawing.Size(144, 23)
        Me.ButtonOPD.TabIndex = 1
        Me.ButtonOPD.Text = "OPD"
        Me.ButtonOPD.UseVisualStyleBackColor = False
        '
        'ButtonRegistration
        '
        Me.ButtonRegistration.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRegistration.BackColor = System.Drawing.Color.Teal
        Me.ButtonRegistration.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonRegistration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRegistration.ForeColor = System.Drawing.Color.White
        Me.ButtonRegistration.Location = New System.Drawing.Point(3, 26)
        Me.ButtonRegistration.Name = "ButtonRegistration"
        Me.ButtonRegistration.Size = New System.Drawing.Size(144, 23)
        Me.ButtonRegistration.TabIndex = 0
        Me.ButtonRegistration.Text = "Registration"
        Me.ButtonRegistration.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SplitContainer2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(765, 585)
        Me.Panel1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.ButtonPrint)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ButtonShow)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ComboBoxPeriod)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer2.Size = New System.Drawing.Size(765, 585)
        Me.SplitContainer2.SplitterDistance = 31
        Me.SplitContainer2.TabIndex = 0
        '
        'ButtonPrint
        '
        Me.ButtonPrint.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ButtonPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrint.Location = New System.Drawing.Point(207, 5)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPrint.TabIndex = 4
        Me.ButtonPrint.Text = "Print"
        Me.ButtonPrint.UseVisualStyleBackColor = False
        Me.ButtonPrint.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(224, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(419, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'ButtonShow
        '
        Me.ButtonShow.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ButtonShow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(131, 5)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(75, 23)
        Me.ButtonShow.TabIndex = 1
        Me.ButtonShow.Text = "Show"
        Me.ButtonShow.UseVisualStyleBackColor = False
        '
        'ComboBoxPeriod
        '
        Me.ComboBoxPeriod.FormattingEnabled = True
        Me.ComboBoxPeriod.Items.AddRange(New Object() {"This Week", "This Month", "This Year", "Yearwise"})
        Me.ComboBoxPeriod.Location = New System.Drawing.Point(5, 6)
        Me.ComboBoxPeriod.Name = "ComboBoxPeriod"
        Me.ComboBoxPeriod.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxPeriod.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PanelHome)
        Me.Panel2.Controls.Add(Me.ChartRegistration)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(765, 550)
        Me.Panel2.TabIndex = 1
        '
        'PanelHome
        '
        Me.PanelHome.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelHome.Location = New System.Drawing.Point(0, 0)
        Me.PanelHome.Name = "PanelHome"
        Me.PanelHome.Size = New System.Drawing.Size(765, 550)
        Me.PanelHome.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(765, 550)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LabelRegistration)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(249, 269)
        Me.Panel3.TabIndex = 0
        '
        'LabelRegistration
        '
        Me.LabelRegistration.AutoSize = True
        Me.LabelRegistration.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRegistration.ForeColor = System.Drawing.Color.Red
        Me.LabelRegistration.Location = New System.Drawing.Point(5, 88)
        Me.LabelRegistration.Name = "LabelRegistration"
        Me.LabelRegistration.Size = New System.Drawing.Size(0, 25)
        Me.LabelRegistration.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Registration"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.LabelOPD)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(258, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(249, 269)
        Me.Panel4.TabIndex = 1
        '
        'LabelOPD
        '
        Me.LabelOPD.AutoSize = True
        Me.LabelOPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOPD.ForeColor = System.Drawing.Color.Red
        Me.LabelOPD.Location = New System.Drawing.Point(5, 87)
        Me.LabelOPD.Name = "LabelOPD"
        Me.LabelOPD.Size = New System.Drawing.Size(0, 25)
        Me.LabelOPD.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 24)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "OPD"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.LabelReceipt)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(513, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(249, 269)
        Me.Panel5.TabIndex = 2
        '
        'LabelReceipt
        '
        Me.LabelReceipt.AutoSize = True
        Me.LabelReceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelReceipt.ForeColor = System.Drawing.Color.Red
        Me.LabelReceipt.Location = New System.Drawing.Point(5, 87)
        Me.LabelReceipt.Name = "LabelReceipt"
        Me.LabelReceipt.Size = New System.Drawing.Size(0, 25)
        Me.LabelReceipt.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Receipt"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.LabelFollowupOPD)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.LabelNewOPD)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 278)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(249, 269)
        Me.Panel6.TabIndex = 3
        '
        'LabelFollowupOPD
        '
        Me.LabelFollowupOPD.AutoSize = True
        Me.LabelFollowupOPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFollowupOPD.ForeColor = System.Drawing.Color.Red
        Me.LabelFollowupOPD.Location = New System.Drawing.Point(5, 158)
        Me.LabelFollowupOPD.Name = "LabelFollowupOPD"
        Me.LabelFollowupOPD.Size = New System.Drawing.Size(0, 25)
        Me.LabelFollowupOPD.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 24)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Followup OPD"
        '
        'LabelNewOPD
        '
        Me.LabelNewOPD.AutoSize = True
        Me.LabelNewOPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNewOPD.ForeColor = System.Drawing.Color.Red
        Me.LabelNewOPD.Location = New System.Drawing.Point(5, 74)
        Me.LabelNewOPD.Name = "LabelNewOPD"
        Me.LabelNewOPD.Size = New System.Drawing.Size(0, 25)
        Me.LabelNewOPD.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 24)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "New OPD"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.LabelTotalCollection)
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Controls.Add(Me.LabelOutStandingCollection)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.LabelPaidCollection)
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(258, 278)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(249, 269)
        Me.Panel7.TabIndex = 4
        '
        'LabelTotalCollection
        '
        Me.LabelTotalCollection.AutoSize = True
        Me.LabelTotalCollection.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalCollection.ForeColor = System.Drawing.Color.Red
        Me.LabelTotalCollection.Location = New System.Drawing.Point(5, 234)
        Me.LabelTotalCollection.Name = "LabelTotalCollection"
        Me.LabelTotalCollection.Size = New System.Drawing.Size(0, 25)
        Me.LabelTotalCollection.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 199)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(170, 24)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Total Collection"
        '
        'LabelOutStandingCollection
        '
        Me.LabelOutStandingCollection.AutoSize = True
        Me.LabelOutStandingCollection.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutStandingCollection.ForeColor = System.Drawing.Color.Red
        Me.LabelOutStandingCollection.Location = New System.Drawing.Point(5, 158)
        Me.LabelOutStandingCollection.Name = "LabelOutStandingCollection"
        Me.LabelOutStandingCollection.Size = New System.Drawing.Size(0, 25)
        Me.LabelOutStandingCollection.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(244, 24)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Outstanding Collection"
        '
        'LabelPaidCollection
        '
        Me.LabelPaidCollection.AutoSize = True
        Me.LabelPaidCollection.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPaidCollection.ForeColor = System.Drawing.Color.Red
        Me.LabelPaidCollection.Location = New System.Drawing.Point(5, 74)
        Me.LabelPaidCollection.Name = "LabelPaidCollection"
        Me.LabelPaidCollection.Size = New System.Drawing.Size(0, 25)
        Me.LabelPaidCollection.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(164, 24)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Paid Collection"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(513, 278)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(249, 269)
        Me.Panel8.TabIndex = 5
        '
        'ChartRegistration
        '
        ChartArea1.Name = "ChartArea1"
        Me.ChartRegistration.ChartAreas.Add(ChartArea1)
        Me.ChartRegistration.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Name = "Legend1"
        Me.ChartRegistration.Legends.Add(Legend1)
        Me.ChartRegistration.Location = New System.Drawing.Point(0, 0)
        Me.ChartRegistration.Name = "ChartRegistration"
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.ChartRegistration.Series.Add(Series1)
        Me.ChartRegistration.Size = New System.Drawing.Size(765, 550)
        Me.ChartRegistration.TabIndex = 0
        Me.ChartRegistration.Text = "Chart1"
        Me.ChartRegistration.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'FormDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(918, 585)
        Me.Controls.Add(Me.SplitContainer1)
        Me.KeyPreview = True
        Me.Name = "FormDashboard"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dashboard"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelHome.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.ChartRegistration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ButtonRegistration As System.Windows.Forms.Button
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents ComboBoxPeriod As System.Windows.Forms.ComboBox
    Friend WithEvents ChartRegistration As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonOPD As System.Windows.Forms.Button
    Friend WithEvents ButtonReceipt As System.Windows.Forms.Button
    Friend WithEvents ButtonNewFollow As System.Windows.Forms.Button
    Friend WithEvents ButtonPaidUnpaid As System.Windows.Forms.Button
    Friend WithEvents PanelHome As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelRegistration As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonHome As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents LabelOPD As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelReceipt As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelNewOPD As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelFollowupOPD As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelOutStandingCollection As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelPaidCollection As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalCollection As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
End Namespace
