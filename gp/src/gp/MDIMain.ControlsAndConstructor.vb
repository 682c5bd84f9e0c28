' Sets up the main MDI window's controls, helper objects and constructor. Menu items and status
' labels are held in WithEvents fields, so handlers elsewhere in the partial class can bind to
' them with Handles clauses. Field initializers run first, in declaration order. A SqlHelper is
' created, its getmacid result is stored in mcd, and that value seeds an Encryption.Data key. Only
' after that does the constructor call InitializeComponent to build the controls.
Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for the form's non-visual designer components; it stays Nothing until something
    ''' assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field passes its events to any method that names it in a Handles clause, and
    ''' the binding follows the field whenever it is reassigned.
    ''' </summary>
    Friend WithEvents RECEIPTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShortcutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    ''' <summary>
    ''' ToolStriptime and userlabel are the form's two status-bar labels.
    ''' </summary>
    Friend WithEvents ToolStriptime As ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents SearchCertificateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReferredToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaidUnpaiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CustomCertificateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FinalDiagnosisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents userlabel As ToolStripStatusLabel
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BMIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CRegisterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicineSummeryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseMedicineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CurrentStockToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicinePurchaseSummaryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HabitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AreawiseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents OPDDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    ''' <summary>
    ''' lbluname is a plain Label rather than a ToolStrip item.
    ''' </summary>
    Friend WithEvents lbluname As Label
    Friend WithEvents AllergyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DrugToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OtherToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SMSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GeneralToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VaccineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TodaysReceiptToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PatientRegistrationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OPDReceiptToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents DeathToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Type1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Type2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MarathiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicalFitnessToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Type3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AppointmentSMSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReferenceSMSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SpecialNotesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InvestigatorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClinicalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents ExpenseManagementToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TotalReceivedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents RegistrationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OPDWiseRegistrationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HolidayMasterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InPatientToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RegistrationToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents OperationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiagnosisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents DashBoardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OPDToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents OPDMaleFemaleTotalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OPDIPDDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseInvoiceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseInvoiceDetailsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PurchaseMedicineToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PurchasePaymentDetailsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SupplierMedicineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicineDetailToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExpiryMedicineDetailsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicinePatientBillToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Declared with no As clause, so its type is Object and calls on it bind late; nothing in this
    ''' part assigns it.
    ''' </summary>
    Dim objclscommonfun

    Public objfrm As Form
    ''' <summary>
    ''' Must stay above mcd, because mcd's initializer calls getmacid on it and field initializers
    ''' run top to bottom; moved below, it would still be Nothing at that call.
    ''' </summary>
    Private objhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' One EventArgs instance that can be passed wherever a handler's e parameter is required.
    ''' </summary>
    Private m As New System.EventArgs
    ''' <summary>
    ''' Permission checker created once for each MDIMain instance.
    ''' </summary>
    Private permissions As New PermissionCheck
    ''' <summary>
    ''' Win32 AnimateWindow import; it takes a window handle, a duration in milliseconds and
    ''' animation flags as 32-bit integers, and returns whether the animation ran.
    ''' </summary>
    Private Declare Function AnimateWindow Lib "user32" (ByVal hwnd As Integer, ByVal dwtime As Integer, ByVal dwflags As Integer) As Boolean
    ''' <summary>
    ''' Child-form counter, which starts at zero for each new main window.
    ''' </summary>
    Private m_ChildFormNumber As Integer = 0
    ''' <summary>
    ''' Computed once per form instance through objhelper; it is public so other code can read the
    ''' same value without querying again.
    ''' </summary>
    Public mcd As String = objhelper.getmacid
    ''' <summary>
    ''' Depends on mcd already holding its value, so it must stay below it; the key is tied to
    ''' whatever getmacid returned when the form was constructed.
    ''' </summary>
    Dim key As New Encryption.Data(mcd)

    ''' <summary>
    ''' Runs after every field initializer above, so getmacid has already been called before any
    ''' control exists; InitializeComponent then creates the controls and assigns the WithEvents
    ''' fields, which connects their handlers.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
