' Declares the fields of a Windows Forms window for entering patient details such as name, birth
' date, address, contacts, blood group, allergies and habits, together with its data-access
' objects and plain state like an edit flag and several ids. Most fields are Public or Friend, so
' other code can read and set them directly. The constructor calls InitializeComponent before
' returning, and Dispose releases the components container and then the base form. Nothing here
' reads the state fields, so any code that does relies on the defaults set here, such as editable
' starting False and the Integer ids starting at zero.
Imports System.IO
Imports System.Threading
Imports Microsoft.Office.Interop
Imports System.Object
Imports System.Windows
Imports System.Windows.Forms
Imports System.Windows.Forms.Form
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Drawing.Text


Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PatientReg
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so any method in this class with a Handles clause
    ''' naming it is attached to whichever control is assigned to the field, and reassigning the
    ''' field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents btnaddallergy As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents druglist As System.Windows.Forms.ListView
    Friend WithEvents cmbdrincharge As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents patientphoto As System.Windows.Forms.PictureBox
    Friend WithEvents txtallergyother As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtallergy As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbOccupation As System.Windows.Forms.ComboBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ADDPBOX As System.Windows.Forms.PictureBox
    Friend WithEvents cmbbloodgroup As System.Windows.Forms.ComboBox
    Friend WithEvents txtrelation As System.Windows.Forms.TextBox
    Friend WithEvents txtfamilyid As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbreferedby As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbfamilyname As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents txtcontactno As System.Windows.Forms.TextBox
    Friend WithEvents txtpin As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtarea As System.Windows.Forms.TextBox
    Friend WithEvents txtcountry As System.Windows.Forms.TextBox
    Friend WithEvents cmbcitytownvillage As System.Windows.Forms.ComboBox
    Friend WithEvents cmbstate As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtdays As System.Windows.Forms.TextBox
    Friend WithEvents txtmonth As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Despite its prefix this is a TextBox, so gender is typed as free text rather than picked
    ''' from a list.
    ''' </summary>
    Friend WithEvents CMBGENDER As System.Windows.Forms.TextBox
    Friend WithEvents BIRTHDATECHK As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents dtpregdt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dtpbirthdt As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtpatientname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btnnew As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms timer, so its Tick event runs on the UI thread and may touch the controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cmbalcohol As System.Windows.Forms.ComboBox
    Friend WithEvents cmbsmoke As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cmbtobacco As System.Windows.Forms.ComboBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnsticker As System.Windows.Forms.Button
    Friend WithEvents txtcontactno2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBoxAadhar As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRation As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMotherName As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMarital As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMRN As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCountryBirth As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEMRGName As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEMRGContactNo As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEMRGRelation As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReferenceNo As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNIB As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label

    ''' <summary>
    ''' objshelper and objsqlhelper are two separate SqlHelper instances, each created when the form
    ''' is constructed.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Typed as Object, so calls through it are late bound and resolved only at run time.
    ''' </summary>
    Dim objclscommonfun As Object
    Private objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    ''' <summary>
    ''' Created empty; myDA has no commands configured here, so it cannot fill or update myDS until
    ''' some code assigns them.
    ''' </summary>
    Public myDS As New gpDataSet
    Public myDA As New SqlDataAdapter
    ''' <summary>
    ''' Starts False on every new instance of the form.
    ''' </summary>
    Public editable As Boolean = False
    ''' <summary>
    ''' Like empid, p1 and s1 below, this is 0 until assigned.
    ''' </summary>
    Public patientdetailid As Integer
    Public precount As Integer = 0
    ''' <summary>
    ''' Created along with the form, but not added to any grid here.
    ''' </summary>
    Public NewColumn As New DataGridViewComboBoxColumn
    ''' <summary>
    ''' Unlike permissions below, this is not instantiated here, so it is Nothing until something assigns
    ''' it.
    ''' </summary>
    Public fage As Age
    Public permissions As New PermissionCheck
    ''' <summary>
    ''' empid, p1 and s1 take the Integer default of 0 until assigned.
    ''' </summary>
    Public empid As Integer
    Public p1 As Integer
    Public s1 As Integer
    ''' <summary>
    ''' Because VB is case-insensitive, an unqualified Path anywhere in this class resolves to this
    ''' field rather than System.IO.Path, so that type must be written out in full here.
    ''' </summary>
    Dim path As String
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so comparisons and concatenation on it work
    ''' before it is set.
    ''' </summary>
    Public pname As String = ""

    ''' <summary>
    ''' Anything added here that touches the controls belongs after the InitializeComponent call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form's Dispose runs even if disposing the components
        ' container throws.
        Try
            ' Components are disposed only on the explicit path where disposing is True; the
            ' Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
