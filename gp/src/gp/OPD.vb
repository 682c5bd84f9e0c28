' Declares the controls and per-instance state of OPD, a Windows Forms Form split across partial
' class declarations and marked as designer generated. Each control field is Friend WithEvents, so
' any part of the class can attach handlers with Handles clauses, and other code in the same
' assembly can reach the controls directly. The plain fields after the controls hold values
' between event handlers of one form instance, and each starts at Nothing or 0 until code assigns
' it. The Imports bring in the SQL Server and OLE DB ADO.NET providers, Crystal Reports, printing,
' serial ports, threading and resources, so unqualified type names in this class resolve against
' those namespaces.
Imports System.IO
Imports System.IO.Ports
Imports System.Data.OleDb
Imports System.ComponentModel

Imports System.Data.SqlTypes

Imports TQMaker
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Threading
Imports System.Resources

Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' In VB, WithEvents fields work like properties: assigning a new control detaches the
    ''' Handles-based handlers from the old instance and attaches them to the new one. button1 is a
    ''' PictureBox, not a Button, so it reacts through PictureBox.Click and cannot take keyboard
    ''' focus or be pressed with Enter or Space.
    ''' </summary>
    Friend WithEvents button1 As System.Windows.Forms.PictureBox
    Friend WithEvents comp As System.Windows.Forms.Label
    Friend WithEvents hist As System.Windows.Forms.Label
    Friend WithEvents invest As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtallergyother As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed TableAdapter from the gp dataset's generated adapter namespace. Keeping it as a form
    ''' field lets every handler use the same instance and its connection settings.
    ''' </summary>
    Friend WithEvents ChargesMastTableAdapter2 As gp.gpDataSetTableAdapters.ChargesMastTableAdapter
    Friend WithEvents print_arrow As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ContextMenuStrip opens on right-click only for controls whose ContextMenuStrip property
    ''' refers to it, or when code calls its Show method.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BIRTHDATECHK As System.Windows.Forms.CheckBox
    Friend WithEvents CHKBOXFOLLOUPDATE As System.Windows.Forms.CheckBox
    Friend WithEvents A4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ListView items and their SubItems are indexed by position, so code that reads druglist
    ''' depends on the column order set in the designer.
    ''' </summary>
    Friend WithEvents druglist As System.Windows.Forms.ListView
    Friend WithEvents btnaddallergy As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Despite its name, this is a ComboBox. When its style allows typing, Text can differ from
    ''' SelectedItem, so code should read the property that matches the value it needs.
    ''' </summary>
    Friend WithEvents TextBox221 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' CMBGENDER is a TextBox, not a ComboBox, so it accepts whatever is typed and no item list
    ''' limits it.
    ''' </summary>
    Friend WithEvents CMBGENDER As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GENERATEREC As System.Windows.Forms.Button
    Friend WithEvents receiptno As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents paymenttype As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Like the other amount boxes, this holds a string, so arithmetic needs a conversion. In VB,
    ''' CDec or CInt on an empty string throws InvalidCastException.
    ''' </summary>
    Friend WithEvents txtunpaid As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' A second context menu with the same rule: it opens only for controls assigned to it or
    ''' through Show.
    ''' </summary>
    Friend WithEvents reccontext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' txtvisittime is a Label, so users cannot edit it and only code changes its Text.
    ''' TextVisitTime further down is a separate TextBox.
    ''' </summary>
    Friend WithEvents txtvisittime As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents cmbvisitat As System.Windows.Forms.ComboBox
    Friend WithEvents PrintToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents cmbOccupation As System.Windows.Forms.ComboBox
    Friend WithEvents ea5btn As System.Windows.Forms.Button
    Friend WithEvents ea4btn As System.Windows.Forms.Button
    Friend WithEvents ga5 As System.Windows.Forms.Button
    Friend WithEvents ga4 As System.Windows.Forms.Button
    Friend WithEvents ha5 As System.Windows.Forms.Button
    Friend WithEvents ha4 As System.Windows.Forms.Button
    Friend WithEvents deleteprescriptiontemplate As System.Windows.Forms.Button
    Friend WithEvents updateprescriptiontemplate As System.Windows.Forms.Button
    Friend WithEvents cmbtobacco As System.Windows.Forms.ComboBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents cmbalcohol As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cmbsmoke As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtspo2 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txtpin As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents cmbdoctor As System.Windows.Forms.ComboBox
    Friend WithEvents btnupdatetemp As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents lbltotalcustom As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtfolowdays As System.Windows.Forms.TextBox
    Friend WithEvents lblfolday As System.Windows.Forms.Label
    Friend WithEvents txtpid2 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxApt As System.Windows.Forms.PictureBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents txttotalmenual As System.Windows.Forms.TextBox
    Friend WithEvents txtcurrentday As System.Windows.Forms.TextBox
    Friend WithEvents cmbcurrentdosageremark As System.Windows.Forms.ComboBox
    Friend WithEvents cmbcurrentdose As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' With a RichTextBox, Text returns plain text and Rtf returns the formatted markup, so saving
    ''' Text drops any formatting.
    ''' </summary>
    Friend WithEvents txtvisitremarks As System.Windows.Forms.RichTextBox
    Friend WithEvents txtfinaldiagnosis As System.Windows.Forms.RichTextBox
    Friend WithEvents PrintToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents lbltotalamount As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents FollowupCaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents ButtonLoad As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxVisitStatus As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonLoadPreTemp As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxComplaints As System.Windows.Forms.ComboBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxRemarks As System.Windows.Forms.ComboBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxProvisional As System.Windows.Forms.ComboBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxFindings As System.Windows.Forms.ComboBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxInvestigation As System.Windows.Forms.ComboBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxHistory As System.Windows.Forms.ComboBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls placed inside a TableLayoutPanel are positioned by row and column cell, not by
    ''' their Location.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents CaseReport3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextVisitTime As System.Windows.Forms.TextBox
    Friend WithEvents LabelDifference As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents LabelPurchase As System.Windows.Forms.Label
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents ThermalViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThermalViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThermalViewToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxAadhar As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRation As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents TextBoxRxType As System.Windows.Forms.TextBox
    Friend WithEvents A4ViewToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InPatientCaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DischargeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndoorBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAuthorization As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRefreshPaid As System.Windows.Forms.Button
    Friend WithEvents BlankCaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A8viewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ViewToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' DataGridView column objects are kept as fields so code can address cells by column Name or
    ''' Index instead of fixed numbers. Lookups done that way keep working if the columns are
    ''' reordered in the designer.
    ''' </summary>
    Friend WithEvents MedicineName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Drug As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dosage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DosageRemarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents purchaseamount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents diff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ptype As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewButtonColumn draws a button in each cell. Clicks raise the grid's
    ''' CellContentClick event with the row and column index, not a Click event on the column.
    ''' </summary>
    Friend WithEvents del As System.Windows.Forms.DataGridViewButtonColumn
    ''' <summary>
    ''' TextBoxTotalAmount, TextBoxDiscount and TextBoxDiscountPercent hold text, so any total or
    ''' percentage built from them has to parse each value first. An empty box fails CDec, while
    ''' Decimal.TryParse returns False and yields 0.
    ''' </summary>
    Friend WithEvents TextBoxTotalAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDiscount As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDiscountPercent As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPaymentMode As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxPaymentRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents txtpaid As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents ButtonProceDelete As System.Windows.Forms.Button
    Friend WithEvents CaseReport3ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedicineBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A4ViewToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThermalViewToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonHistory2 As System.Windows.Forms.Button
    Friend WithEvents ButtonDownRx As System.Windows.Forms.Button
    Friend WithEvents ButtonUPRx As System.Windows.Forms.Button
    Friend WithEvents CaseReport5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A5ViewToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Public so another form can set it before showing this one. It is Nothing until assigned, and
    ''' VB's = operator treats Nothing as equal to "", so fromapoint = "" is True for an unset
    ''' field.
    ''' </summary>
    Public fromapoint As String


    ''' <summary>
    ''' Declared as Object, so member calls on it are late bound. They compile only under Option
    ''' Strict Off and throw MissingMemberException at run time if the assigned object lacks the
    ''' member.
    ''' </summary>
    Public objfrm As Object
    ''' <summary>
    ''' Private and late bound like objfrm: calls through it are resolved by name at run time, not
    ''' checked at compile time.
    ''' </summary>
    Private objclscommonfun As Object



    ''' <summary>
    ''' Starts at 0 until something assigns it, so code that reads it before assignment gets 0, not
    ''' an error.
    ''' </summary>
    Public patientdetailid As Integer

    Public fage As Age
    ''' <summary>
    ''' Starts at 0, which is also the index of a grid's first row, so 0 alone cannot mean that no
    ''' row has been chosen.
    ''' </summary>
    Public dgrownumber As Integer
    ''' <summary>
    ''' SpeechLib is the COM interop library for Windows speech recognition. A shared recognition
    ''' context uses the system-wide recognizer, and WithEvents lets handlers receive its
    ''' recognition events through Handles clauses.
    ''' </summary>
    Friend WithEvents RecoContext As SpeechLib.SpSharedRecoContext

    ''' <summary>
    ''' Dim at class level makes this field Private. A SAPI grammar comes from the context's
    ''' CreateGrammar call, so RecoContext must be assigned before Grammar can be created.
    ''' </summary>
    Dim Grammar As SpeechLib.ISpeechRecoGrammar
    ''' <summary>
    ''' Private counter that starts at 0 for each new form instance.
    ''' </summary>
    Dim CharCount As Integer


    Public raw As Integer
    ''' <summary>
    ''' VB names are case-insensitive, so inside this class an unqualified Path refers to this
    ''' String field rather than System.IO.Path. Code needs IO.Path.Combine or System.IO.Path to
    ''' reach the class.
    ''' </summary>
    Private path As String

    Public stati As Integer


    ''' <summary>
    ''' Like dgrownumber, it starts at 0, which is a valid row index, not a "no selection" marker.
    ''' </summary>
    Private rowIndex As Integer

    ''' <summary>
    ''' Nothing until assigned. Joining it with &amp; treats Nothing as an empty string, so "x"
    ''' &amp; autoremarks gives "x" rather than throwing.
    ''' </summary>
    Public autoremarks As String
End Class
End Namespace
