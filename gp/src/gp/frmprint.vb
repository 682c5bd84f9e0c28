Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports gp.vellenix.Data


Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmprint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up a maximized report window. A Crystal report viewer fills the area under a menu strip
    ''' and a row of toolbar controls: Header and No Header buttons, a Top text box, an investigator
    ''' combo box, an email box with a Send Mail button, and a Close button. Class-level fields hold
    ''' many report objects and SQL helper objects, plus public string and flag fields that callers
    ''' can set before or after the window opens. Four labels are created hidden, so text put in
    ''' them is stored but never shown. The constructor calls InitializeComponent, which builds,
    ''' sizes and places every control.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    Dim pm As PageMargins
    ''' <summary>
    ''' Every report declared with New is built when the form is constructed, before
    ''' InitializeComponent runs, so opening this window creates all of them whether or not they are
    ''' shown.
    ''' </summary>
    Public rpt As New prescribereport
    Public rpta5 As New prescribereporta5
    Public customrpt As New customprescribereport
    Public customrpta5 As New customprescribereporta5
    Public rptpressimplea4 As New prescribereportsimple
    Public rptpressimplea5 As New prescribereporta5simple
    Public rpt1 As New prescribereport1
    Public rpta51 As New prescribereporta51
    Public prescthermal As New prescribereportathermal
    Public prthermal As New prescribereportthermal
    Public prescthermalsimple As New prescribereportathermalsimple
    Public medbilla4 As New prescribereportbill1
    Public medbilla5 As New prescribereportbilla51
    Public medbillthermal As New prescribereportbillthermal
    ''' <summary>
    ''' Not created here, so it is Nothing until assigned, and any use before that throws.
    ''' </summary>
    Dim myConnection As SqlConnection
    ''' <summary>
    ''' The command, adapter and data set start empty, and the command has no connection because
    ''' myConnection is Nothing, so a connection must be assigned before the command can run.
    ''' </summary>
    Dim MyCommand As New SqlCommand
    Dim myDA As New SqlDataAdapter
    Dim myDS As New DataSet
    Public floprint As New followprint
    Public aptprint As New appointprint
    Public rptcase As New CASEREPORT
    Public rptcasenew As New CASEREPORT3
    Public customrptcasenew As New CUSTOMCASEREPORT3
    Public customrptcasenewA5 As New CUSTOMCASEREPORT3A5
    Public rptcasenew7 As New CASEREPORT7
    Public rptcase6 As New CASEREPORT6
    Public rptblankcase As New BLANKCASEREPORT
    Public rptblankcaseA5 As New BLANKCASEREPORTA5
    Public iprptcase As New CASEADREPORT
    Public dischargerpt As New INPATIENTCASEREPORT
    Public rptcasea5 As New casereporta5
    Public frptcasea5 As New Fcasereporta5
    Public frptcasea4 As New Fcasereporta4
    Public rptcase3 As New CASEREPORT2
    Public rptcase1 As New CASEREPORT1
    Public rptcasea51 As New casereporta51
    ''' <summary>
    ''' Unlike the other report fields this one is private, so only code inside this class can reach
    ''' it.
    ''' </summary>
    Dim cashrece As New familycashreceipt
    ''' <summary>
    ''' Public fields like this one are Nothing until a caller sets them.
    ''' </summary>
    Public fid As String
    Public vaccinerep As New Vaccinereport
    Public intext As String
    Public recreport As New Receiptreport
    Public recreporta5 As New Receiptreporta5
    Public ReceiptA8Page As New ReceiptA8
    Public indoorbilla4 As New billreport
    Public recthermalrpt As New ReceiptThermal
    Public invreporta4 As New investigation1
    Public invreporta5 As New Investigationa5
    Public procreport As New Procedure
    Public CustomRecRpt As New CustomReceiptreporta5
    Public inpatientreport As New DISCHARGESUMMARYREPORT
    ''' <summary>
    ''' False until set.
    ''' </summary>
    Private HEADERCHECK As Boolean
    Private strdname As String
    ''' <summary>
    ''' A Boolean, so it reads False until a caller sets it.
    ''' </summary>
    Public flage As Boolean

    Public language As String
    Public refname As String
    Public ipno As String

    ''' <summary>
    ''' InitializeComponent must run before any control on the form is read or set. The field
    ''' initializers above have already run by then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the component list
        ' throws.
        Try
            ' components stays Nothing when the designer has no non-control components to track,
            ' hence the check.
            If disposing AndAlso components IsNot Nothing Then
                ' This disposes only the non-control components held in the container; controls in
                ' the Controls collection are released by the base form's Dispose below.
                components.Dispose()
            End If
        Finally
            ' This also disposes every control added to Controls, including the report viewer.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmprint))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.prescribereport1 = New gp.prescribereport()
        Me.reporttext = New System.Windows.Forms.Label()
        Me.visitid = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.InternalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExternalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BothToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.lbldoctorid = New System.Windows.Forms.Label()
        Me.cmbinvest = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnmail = New System.Windows.Forms.Button()
        Me.txtmail = New System.Windows.Forms.TextBox()
        Me.ButtonHead = New System.Windows.Forms.Button()
        Me.TextBoxTop = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonNoHeader = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(875, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 41)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.ShowGroupTreeButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(1026, 518)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'reporttext
        '
        Me.reporttext.AutoSize = True
        Me.reporttext.Location = New System.Drawing.Point(21, 195)
        Me.reporttext.Name = "reporttext"
        Me.reporttext.Size = New System.Drawing.Size(0, 13)
        Me.reporttext.TabIndex = 2
        Me.reporttext.Visible = False
        '
        'visitid
        '
        Me.visitid.AutoSize = True
        Me.visitid.Location = New System.Drawing.Point(32, 282)
        Me.visitid.Name = "visitid"
        Me.visitid.Size = New System.Drawing.Size(0, 13)
        Me.visitid.TabIndex = 3
        Me.visitid.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InternalToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1026, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'InternalToolStripMenuItem
        '
        Me.InternalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InternalToolStripMenuItem1, Me.ExternalToolStripMenuItem, Me.BothToolStripMenuItem, Me.ToolStripSeparator1})
        Me.InternalToolStripMenuItem.Name = "InternalToolStripMenuItem"
        Me.InternalToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.InternalToolStripMenuItem.Text = "Medication"
        '
        'InternalToolStripMenuItem1
        '
        Me.InternalToolStripMenuItem1.Name = "InternalToolStripMenuItem1"
        Me.InternalToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.InternalToolStripMenuItem1.Text = "Internal"
        '
        'ExternalToolStripMenuItem
        '
        Me.ExternalToolStripMenuItem.Name = "ExternalToolStripMenuItem"
        Me.ExternalToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.ExternalToolStripMenuItem.Text = "External"
        '
        'BothToolStripMenuItem
        '
        Me.BothToolStripMenuItem.Name = "BothToolStripMenuItem"
        Me.BothToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.BothToolStripMenuItem.Text = "Both"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(113, 6)
        '
        'lbldoctorid
        '
        Me.lbldoctorid.AutoSize = True
        Me.lbldoctorid.Location = New System.Drawing.Point(779, 25)
        Me.lbldoctorid.Name = "lbldoctorid"
        Me.lbldoctorid.Size = New System.Drawing.Size(45, 13)
        Me.lbldoctorid.TabIndex = 5
        Me.lbldoctorid.Text = "doctorid"
        Me.lbldoctorid.Visible = False
        '
        'cmbinvest
        '
        Me.cmbinvest.FormattingEnabled = True
        Me.cmbinvest.Location = New System.Drawing.Point(494, 11)
        Me.cmbinvest.Name = "cmbinvest"
        Me.cmbinvest.Size = New System.Drawing.Size(171, 21)
        Me.cmbinvest.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(425, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Investigator"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(682, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Email"
        '
        'btnmail
        '
        Me.btnmail.Location = New System.Drawing.Point(874, 11)
        Me.btnmail.Name = "btnmail"
        Me.btnmail.Size = New System.Drawing.Size(80, 24)
        Me.btnmail.TabIndex = 15
        Me.btnmail.Text = "Send Mail"
        Me.btnmail.UseVisualStyleBackColor = True
        '
        'txtmail
        '
        Me.txtmail.BackColor = System.Drawing.Color.White
        Me.txtmail.Location = New System.Drawing.Point(723, 11)
        Me.txtmail.Multiline = True
        Me.txtmail.Name = "txtmail"
        Me.txtmail.Size = New System.Drawing.Size(146, 24)
        Me.txtmail.TabIndex = 14
        '
        'ButtonHead
        '
        Me.ButtonHead.Location = New System.Drawing.Point(130, 12)
        Me.ButtonHead.Name = "ButtonHead"
        Me.ButtonHead.Size = New System.Drawing.Size(94, 24)
        Me.ButtonHead.TabIndex = 55
        Me.ButtonHead.Text = "Header"
        Me.ButtonHead.UseVisualStyleBackColor = True
        '
        'TextBoxTop
        '
        Me.TextBoxTop.Location = New System.Drawing.Point(262, 11)
        Me.TextBoxTop.Multiline = True
        Me.TextBoxTop.Name = "TextBoxTop"
        Me.TextBoxTop.Size = New System.Drawing.Size(61, 24)
        Me.TextBoxTop.TabIndex = 56
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(230, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Top"
        '
        'ButtonNoHeader
        '
        Me.ButtonNoHeader.Location = New System.Drawing.Point(329, 11)
        Me.ButtonNoHeader.Name = "ButtonNoHeader"
        Me.ButtonNoHeader.Size = New System.Drawing.Size(94, 24)
        Me.ButtonNoHeader.TabIndex = 58
        Me.ButtonNoHeader.Text = "No Header"
        Me.ButtonNoHeader.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(960, 10)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(54, 24)
        Me.ButtonClose.TabIndex = 59
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'frmprint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(1026, 559)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonNoHeader)
        Me.Controls.Add(Me.ButtonHead)
        Me.Controls.Add(Me.TextBoxTop)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnmail)
        Me.Controls.Add(Me.txtmail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbinvest)
        Me.Controls.Add(Me.lbldoctorid)
        Me.Controls.Add(Me.visitid)
        Me.Controls.Add(Me.reporttext)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmprint"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses; assigning a new object to the field
    ''' moves those handlers to it.
    ''' </summary>
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    ''' <summary>
    ''' InitializeComponent creates this instance but neither adds it to Controls nor gives it to
    ''' the viewer, so each window holds it alongside the separate instance in rpt.
    ''' </summary>
    Friend WithEvents prescribereport1 As gp.prescribereport
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' reporttext and visitid start with no text at zero width and are hidden.
    ''' </summary>
    Friend WithEvents reporttext As System.Windows.Forms.Label
    Friend WithEvents visitid As System.Windows.Forms.Label
    ''' <summary>
    ''' The only top-level item is InternalToolStripMenuItem, whose text is "Medication"; the item
    ''' shown as "Internal" is InternalToolStripMenuItem1.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents InternalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternalToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExternalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BothToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The separator is the last entry in the Medication dropdown, so nothing follows it.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lbldoctorid As System.Windows.Forms.Label
    ''' <summary>
    ''' No items are added in InitializeComponent, and the default drop-down style lets the user
    ''' type a value as well as pick one.
    ''' </summary>
    Friend WithEvents cmbinvest As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnmail As System.Windows.Forms.Button
    ''' <summary>
    ''' Multiline is on with a one-line height, so Enter adds a line break that ends up in Text.
    ''' </summary>
    Friend WithEvents txtmail As System.Windows.Forms.TextBox
    Friend WithEvents ButtonHead As System.Windows.Forms.Button
    ''' <summary>
    ''' Nothing limits this box to numbers, so code that reads it as a top margin has to cope with
    ''' empty or non-numeric text.
    ''' </summary>
    Friend WithEvents TextBoxTop As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonNoHeader As System.Windows.Forms.Button
    ''' <summary>
    ''' The toolbar buttons keep the default top-left anchor, so when the window is maximized they
    ''' stay at their designed positions while the viewer, anchored on all four sides, stretches.
    ''' </summary>
    Friend WithEvents ButtonClose As System.Windows.Forms.Button

End Class
End Namespace
