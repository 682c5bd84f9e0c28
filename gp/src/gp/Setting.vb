' Defines a settings window as a Windows Forms form built by the designer pattern. The constructor
' builds the controls, and the Dispose override releases them along with the designer's component
' container. Each control is held in a Friend WithEvents field, so any handler attached with a
' Handles clause follows whatever control the field holds. Each form instance also creates its own
' SQL helper and keeps a few public values that code outside the class can read or set.
Imports System.Data.SqlClient
Imports System.io
Imports System.IO.Ports
Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents control fields start as Nothing, so InitializeComponent is called first to
    ''' give later code a fully built form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' When disposing is False, managed objects must not be touched. The Nothing check
            ' covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposal releases the window handle and the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a different control to one of these fields moves its Handles-clause handlers to
    ''' the new control. Friend access lets other code in the same assembly reach the controls
    ''' directly.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The save and cancel buttons come from the EnhancedGlassButton library, not from the standard
    ''' Forms button.
    ''' </summary>
    Friend WithEvents btncancel As EnhancedGlassButton.GlassButton
    Friend WithEvents btnsave As EnhancedGlassButton.GlassButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GlassButton1 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton2 As EnhancedGlassButton.GlassButton
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GlassButton3 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton4 As EnhancedGlassButton.GlassButton
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GlassButton6 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton5 As EnhancedGlassButton.GlassButton
    ''' <summary>
    ''' Four NumericUpDown controls hold top, right, bottom and left margin values; each value is a
    ''' Decimal kept within that control's Minimum and Maximum.
    ''' </summary>
    Friend WithEvents topmargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents rightmargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents bottommargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents leftmargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents GlassButton7 As EnhancedGlassButton.GlassButton
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtsmspassword As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtsmsusername As System.Windows.Forms.TextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbuseropdedit As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnopdedit As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbdruser As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbpageheader As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmbpage As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents bthpathsave As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' A combo box for a currency choice; it has no items until something adds them.
    ''' </summary>
    Friend WithEvents ComboBoxCurrency As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Field initializers run after the base constructor and before the rest of Sub New, so the
    ''' helper already exists when InitializeComponent runs.
    ''' </summary>
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    ''' <summary>
    ''' Shared by all methods of this instance and starts as Nothing until one of them assigns it.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' type1 and type2 start as Nothing until code outside the form sets them.
    ''' </summary>
    Public type1 As String
    Public type2 As String
    ''' <summary>
    ''' stati starts at 0 and can be set by code outside the form.
    ''' </summary>
    Public stati As Integer
End Class
End Namespace
