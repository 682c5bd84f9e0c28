Imports System.Data.SqlClient
Imports WinMessage
Namespace gp
Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the logged-in user, whom LOGIN writes into lbluname, in the status bar.
    ''' </summary>
    Public Function checkuser()
        ' MDIMain_Load calls this before the connection opens and before any query, so it reads
        ' only the label. The empty catch keeps a failure here from stopping the rest of Load.
        Try
            ' The status bar gets a one-time copy of the name. If lbluname changes later,
            ' userlabel keeps the old name until checkuser runs again.
            userlabel.Text = lbluname.Text
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' The MDI client area takes the background colour stored as an ARGB integer in setting id 2,
    ''' column language, the same value the other screens paint their gradient with.
    ''' </summary>
    Function changeclr()
        ' MDIMain_Load calls this after the connection opens. The Background item calls it again
        ' after a new colour is saved, so the MDI area takes the stored value without a restart.
        Try
            ' MDI children sit in a separate MdiClient control inside Me.Controls, and setting the
            ' form's own BackColor does not colour it, so the loop finds that control by type.
            For Each ctl As Control In Me.Controls
                If TypeOf ctl Is MdiClient Then
                    ' CInt parses the stored text, and FromArgb splits it into alpha, red, green
                    ' and blue bytes. For example, "-65536" (0xFFFF0000) gives opaque red. Text
                    ' that is not a whole number makes CInt throw; the catch swallows it and the
                    ' area keeps its current colour.
                    ctl.BackColor = Color.FromArgb(CInt(objhelper.getdata("Select language from setting where id=2", "language", 0, 0)))
                End If
            Next
        Catch ex As Exception
        End Try
    End Function

    Private Sub MDIMain_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' This runs on every repaint of the form, and each run queries setting id 2 again. A
        ' colour saved by savecolour therefore shows on the next paint, with no cached value to
        ' clear.
        Try
            ' Width and Height are the outer size of the window, at least as large as the client
            ' area, so the rectangle covers everything the paint can reach. Anything drawn outside
            ' the client area is clipped.
            Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
            ' ForwardDiagonal blends from Beige at the top-left corner to the stored colour at the
            ' bottom-right. A bad stored value throws in CInt before the brush exists, and the
            ' catch leaves the form unpainted for that pass.
            Dim brush As Brush = New Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(CInt(objhelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, rect)
            ' Each paint creates its own brush, so the brush is disposed once the fill is done
            ' instead of being kept for the next paint.
            brush.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MenuStrip_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MenuStrip.Paint
        ' The line goes on the last pixel row, Height - 1, because row Height lies outside the
        ' strip. For a 24-pixel strip it runs along y = 23, from x = 0 to the strip's width.
        Try
            ' Runs after the strip has drawn itself, so only its border line is added here.
            e.Graphics.DrawLine(New Pen(Color.FromArgb(CInt(objhelper.getdata("Select language from setting where id=2", "language", 0, 0)))), 0, MenuStrip.Height - 1, MenuStrip.Width, MenuStrip.Height - 1)
        Catch ex As Exception
        End Try
    End Sub

    ' ---- Main ----

    Private Sub PatientRegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientRegistrationToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "PatientRegistration", "true") Then
                ' The default instance opens, as from OPD; s1 = 0 selects the patient for no
                ' other screen after the save.
                PatientReg.p1 = 0
                PatientReg.s1 = 0
                ' ShowDialog on the default instance blocks until registration closes. The same
                ' object, with whatever p1 and s1 it was left holding, is reused next time, so
                ' both are reset before each show here.
                PatientReg.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            ' Unlike MedicineMasterToolStripMenuItem_Click and the language handlers, this catch
            ' shows ex.Message to the user instead of discarding the error.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Appointment", "true") Then
                ' Menucick takes the form ByVal, so its Finally clears only its own copy. objfrm
                ' still refers to the new form after the call returns.
                objfrm = New Appointment_New
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Follow-up patients: the visits whose follow-up date is the chosen day.
        objfrm = New Todayspatient
        ' No ChkUserPermission check guards this list, while the Todays Prescription item below
        ' needs one.
        Menucick(objfrm)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            ' The permission name is passed with its space exactly as written, in the same way as
            ' "Paid Unpaid" and "Purchase Medicine".
            If permissions.ChkUserPermission(lbluname.Text, "Todays Prescription", "true") Then
                objfrm = New Todayvisit
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub TodaysReceiptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TodaysReceiptToolStripMenuItem.Click
        Try
            ' Today's receipts are checked against the OPDReceipt permission, the same name the
            ' OPD receipt entry item uses, so one grant opens both screens.
            If permissions.ChkUserPermission(lbluname.Text, "OPDReceipt", "true") Then
                objfrm = New todayreceipt
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PaidUnpaiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaidUnpaiToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Paid Unpaid", "true") Then
                objfrm = New Paidunpaid
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub PurchaseMedicineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseMedicineToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Purchase Medicine", "true") Then
                ' An MDI child: the supplier search and the medicine master write into it as the active child.
                objfrm = New medicinepurchaseform
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub OPDReceiptToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDReceiptToolStripMenuItem6.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "OPDReceipt", "true") Then
                ' Each click builds a fresh opdreceipt rather than reusing one that is already
                ' open.
                objfrm = New opdreceipt
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ExpenseManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpenseManagementToolStripMenuItem.Click
        ' Expense reports and the dashboard open with no ChkUserPermission check, so any logged-in
        ' user reaches them.
        objfrm = New Expensereports
        Menucick(objfrm)
    End Sub

    Private Sub DashBoardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DashBoardToolStripMenuItem.Click
        objfrm = New FormDashboard
        Menucick(objfrm)
    End Sub

    ' ---- Main > Certificates ----

    Private Sub SearchCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchCertificateToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Certificates", "true") Then
                ' Search certificate bypasses Menucick and opens its own MDI child. Setting
                ' MdiParent first adds the form to the MdiClient, which is when
                ' MDIMain_ControlAdded's handler attaches MdiChild_DockChanged. If Dock were set
                ' before that, the change would go unseen.
                Dim frm As New Searchcertificate
                frm.MdiParent = Me
                frm.Dock = DockStyle.Fill
                frm.Show()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The certificate screens open as their default instances, which their select-patient dialogs
    ''' fill in.
    ''' </summary>
    Private Sub FitnessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FitnessToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Certificates", "true") Then
                Fitness_Certificate.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub MedicalFitnessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicalFitnessToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Certificates", "true") Then
                ' fitnesscertificate2 is a default instance separate from Fitness_Certificate, so
                ' each certificate keeps its own state between openings.
                fitnesscertificate2.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub SicknessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SicknessToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Certificates", "true") Then
                ' Each certificate item uses ShowDialog, so the main window is blocked until the
                ' certificate closes. The summary children opened by OpenSummary do not block it.
                Sickness.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ReferringLetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferringLetterToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Certificates", "true") Then
                Refferingletter.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub DeathToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeathToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Certificates", "true") Then
                Deathcertificate.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Certificates", "true") Then
                Formxraycertificate.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub DiwaliWishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiwaliWishToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Certificates", "true") Then
                Diwaliwishes.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CustomCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomCertificateToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Certificates", "true") Then
                ' The custom certificate editor that selectcustompatient, custcertisave and Search_Template fill.
                frmMain.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ' ---- Main > SMS ----

    Private Sub GeneralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralToolStripMenuItem.Click
        Try
            ' All four SMS items check the same SMS permission name, so one grant opens the
            ' general, vaccine, appointment and reference SMS screens together.
            If permissions.ChkUserPermission(lbluname.Text, "SMS", "true") Then
                objfrm = New SMS
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub VaccineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaccineToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "SMS", "true") Then
                objfrm = New smsvaccine
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub AppointmentSMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppointmentSMSToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "SMS", "true") Then
                objfrm = New appointmentsms
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ReferenceSMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceSMSToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "SMS", "true") Then
                objfrm = New FormReferenceSMS
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ' ---- Master ----

    Private Sub SpecialNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialNotesToolStripMenuItem.Click
        Try
            ' Special notes and holiday master are checked against the same Master permission as
            ' the medicine and vaccine masters.
            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") Then
                Specialnotes_Master.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub HolidayMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HolidayMasterToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") Then
                FormHolidayMaster.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ' ---- Summary ----

    ''' <summary>
    ''' Every summary screen needs the "Summary" permission and opens as a new MDI child filling
    ''' this window, the same as the expiry and patient bill reports.
    ''' </summary>
    Private Sub OpenSummary(ByVal frm As Form)
        Try
            ' The caller builds the form before this check, so its constructor runs even when
            ' permission is refused. A refused form is disposed here so it does not linger
            ' unshown.
            If permissions.ChkUserPermission(lbluname.Text, "Summary", "true") Then
                ' MdiParent is set before Dock, as in SearchCertificateToolStripMenuItem_Click, so
                ' MdiChild_DockChanged sees the Fill.
                frm.MdiParent = Me
                frm.Dock = DockStyle.Fill
                ' Show returns at once and leaves the summary running as a non-modal child. Its
                ' Load event runs during this call, so any field the form reads in Load, such as
                ' which, must be set before the form is passed in.
                frm.Show()
            Else
                frm.Dispose()
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub AccountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountToolStripMenuItem.Click
        ' A new Summary is built on each click, so opening the item twice gives two independent
        ' children.
        OpenSummary(New Summary)
    End Sub

    Private Sub PatientWiseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientWiseToolStripMenuItem1.Click
        ' Patient wise only opens its list of reports, like Certificates.
    End Sub

    Private Sub AreawiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreawiseToolStripMenuItem.Click
        OpenSummary(New FormAreawiseSummary)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        OpenSummary(New city_graph_rpt)
    End Sub

    Private Sub RegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem.Click
        OpenSummary(New frmpatientdetails)
    End Sub

    Private Sub OPDWiseRegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDWiseRegistrationToolStripMenuItem.Click
        OpenSummary(New FormOPDRegistration)
    End Sub

    Private Sub ReferredToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferredToolStripMenuItem.Click
        OpenSummary(New Report_of_Reffering)
    End Sub

    Private Sub FinalDiagnosisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinalDiagnosisToolStripMenuItem.Click
        OpenSummary(New Dignosissummary)
    End Sub

    Private Sub BMIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BMIToolStripMenuItem.Click
        OpenSummary(New FormBMISummary)
    End Sub

    Private Sub CRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRegisterToolStripMenuItem.Click
        OpenSummary(New Form3CRegister)
    End Sub

    Private Sub MedicinePurchaseSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicinePurchaseSummaryToolStripMenuItem.Click
        OpenSummary(New purchasemedicinesummary)
    End Sub

    Private Sub MedicineSummeryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicineSummeryToolStripMenuItem.Click
        OpenSummary(New sale_medicine_summary)
    End Sub

    Private Sub CurrentStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentStockToolStripMenuItem.Click
        OpenSummary(New currentstock)
    End Sub

    Private Sub HabitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HabitToolStripMenuItem.Click
        OpenSummary(New habit_summary_rpt)
    End Sub

    Private Sub OPDDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDDataToolStripMenuItem.Click
        ' OPD Data only opens its list of report types, like Certificates.
    End Sub

    Private Sub Type1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Type1ToolStripMenuItem.Click
        OpenSummary(New showall)
    End Sub

    Private Sub Type2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Type2ToolStripMenuItem.Click
        OpenSummary(New VisitRecord2)
    End Sub

    Private Sub Type3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Type3ToolStripMenuItem.Click
        OpenSummary(New visitrecord)
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        OpenSummary(New FormOPDDataType4)
    End Sub

    Private Sub OPDToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDToolStripMenuItem2.Click
        OpenSummary(New NewFollowVisitForm)
    End Sub

    Private Sub OPDMaleFemaleTotalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDMaleFemaleTotalToolStripMenuItem.Click
        OpenSummary(New FormOPDMaleFemaleTotal)
    End Sub

    Private Sub OPDIPDDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDIPDDataToolStripMenuItem.Click
        OpenSummary(New FormOPDIPDData)
    End Sub

    Private Sub DrugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugToolStripMenuItem.Click
        Dim frm As New FormAllergySummary
        ' which picks the drug allergy column (allergym) or the other allergy column (allergy).
        frm.which = "Drug"
        OpenSummary(frm)
    End Sub

    Private Sub OtherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherToolStripMenuItem.Click
        Dim frm As New FormAllergySummary
        ' "Other" selects the other allergy column. Both allergy items share one form class and
        ' differ only in this field.
        frm.which = "Other"
        OpenSummary(frm)
    End Sub

    Private Sub InvestigatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvestigatorToolStripMenuItem.Click
        OpenSummary(New investigatorsummary)
    End Sub

    Private Sub ClinicalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClinicalToolStripMenuItem.Click
        OpenSummary(New FormOPDCLINICALDETAILS)
    End Sub

    Private Sub TotalReceivedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TotalReceivedToolStripMenuItem.Click
        ' The same screen the Account summary opens for TotalReceived.
        OpenSummary(New todaycollection)
    End Sub

    Private Sub RegistrationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem1.Click
        ' The in-patient registration, operation and diagnosis summaries use the same Summary
        ' permission as the out-patient ones.
        OpenSummary(New FormInPatientSummary)
    End Sub

    Private Sub OperationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OperationToolStripMenuItem.Click
        OpenSummary(New FormInPatientOperation)
    End Sub

    Private Sub DiagnosisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagnosisToolStripMenuItem.Click
        OpenSummary(New FormInPatientDiagnosis)
    End Sub

    Private Sub PurchaseInvoiceDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseInvoiceDetailsToolStripMenuItem.Click
        OpenSummary(New FormPurchaseBillDetails)
    End Sub

    Private Sub PurchaseMedicineToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseMedicineToolStripMenuItem1.Click
        OpenSummary(New purchasereport_medicine)
    End Sub

    Private Sub PurchasePaymentDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchasePaymentDetailsToolStripMenuItem.Click
        OpenSummary(New FormPaymentPurchaseDetails)
    End Sub

    Private Sub SupplierMedicineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierMedicineToolStripMenuItem.Click
        OpenSummary(New FormSupplierMedicineDetails)
    End Sub

    Private Sub MedicineDetailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicineDetailToolStripMenuItem.Click
        OpenSummary(New FormMedicinePurchaseDetails)
    End Sub

    ' ---- Administrator ----

    ''' <summary>
    ''' The Administrator items open without a ChkUserPermission check, as Change Password does.
    ''' </summary>
    Private Sub SettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem.Click
        Try
            ' Setting opens as its default instance, modally. Errors from it reach the user
            ' through the message box below.
            Setting.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        objfrm = New userpermssion
        ' The user permission screen opens through Menucick like the other children, with no
        ' permission check of its own.
        Menucick(objfrm)
    End Sub

    ' ---- Utility ----

    Private Sub MarathiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarathiToolStripMenuItem.Click
        Try
            ' Same steps as the Hindi, Gujarati and English handlers, with only the language text
            ' changed. A new language needs its own handler like this one plus a branch in
            ' checktick, which has four.
            If permissions.ChkUserPermission(lbluname.Text, "Utility", "true") Then
                ' The command built with the query below replaces this one before it is used.
                Dim Com As New SqlCommand

                ' The OPD child takes the new language before the database write. If
                ' ExecuteNonQuery throws, that window already uses Marathi while setting id 1
                ' keeps the old value.
                If TypeOf Me.ActiveMdiChild Is OPD Then CType(Me.ActiveMdiChild, OPD).whichlauguage = "Marathi"
                Dim strinsert As String
                ' The value is a fixed literal, so no user text enters the statement. Only the row
                ' with id 1 changes; if there is no such row, nothing is updated and no error is
                ' raised.
                strinsert = "update setting set language='Marathi' where id=1"
                Com = New SqlCommand(strinsert, objhelper.con)
                ' This needs objhelper.con open, as MDIMain_Load leaves it. If it throws, the
                ' empty catch skips the message and the tick changes, so the menu keeps its old
                ' tick.
                Com.ExecuteNonQuery()
                ClsWinMessage.ShowWinMessage("Default Language Marathi Selected", "Language", MessageBoxIcon.Information, MessageBoxButtons.OK)

                GujaratiToolStripMenuItem.Image = Nothing
                HindiToolStripMenuItem.Image = Nothing
                EnglishToolStripMenuItem.Image = Nothing
                MarathiToolStripMenuItem.Image = My.Resources.tickmark

                If TypeOf Me.ActiveMdiChild Is OPD Then
                ' RefreshEdit discards any value being typed into the current prescription cell
                ' and reloads it from the cell, before the lists are refilled in the new language.
                CType(Me.ActiveMdiChild, OPD).dgvprescription.RefreshEdit()
                CType(Me.ActiveMdiChild, OPD).autocompletespecialnotes()
                CType(Me.ActiveMdiChild, OPD).getdosageremarks2()
                CType(Me.ActiveMdiChild, OPD).filldosageremark2()
                CType(Me.ActiveMdiChild, OPD).getnotes()
                CType(Me.ActiveMdiChild, OPD).TextBox22.Text = Frmserarchpatient.SPNOTE(CType(Me.ActiveMdiChild, OPD).TextBox22.Text)
                End If
                ' frmmedicinemaster is the default instance, so its lists are reloaded even when
                ' that window is not open, and it shows them the next time it opens.
                frmmedicinemaster.getdosageremarks()
                frmmedicinemaster.getnotes()
                ' Clearing the typed text in the three combos leaves no value from the old
                ' language on the form.
                frmmedicinemaster.cmbdosage.Text = ""
                frmmedicinemaster.cmbdosageremarks.Text = ""
                frmmedicinemaster.cmbnotes.Text = ""
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the chosen colour as an ARGB integer in the language column of setting row id, the
    ''' value the screens read back with Color.FromArgb(CInt(...)).
    ''' </summary>
    Private Function savecolour(ByVal id As Integer) As Boolean
        ' dlg.Color is not preset from the stored value, so the dialog opens on its default colour
        ' rather than the current one.
        Dim dlg As New ColorDialog
        ' Cancelling or closing the dialog returns False without touching the database, so callers
        ' repaint only after a real save.
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The connection is opened only when it is Closed. An already open connection, such as
            ' the one MDIMain_Load opened, is left as it is.
            If objhelper.con.State = ConnectionState.Closed Then
                objhelper.con.Open()
            End If
            Dim Com As New SqlCommand("update setting set language=@language where id=@id", objhelper.con)
            ' ToArgb packs alpha, red, green and blue into one signed Integer. Dialog colours are
            ' opaque, so the value is negative; for example, pure red 0xFFFF0000 is stored as
            ' "-65536". Storing the text form matches what CInt reads back.
            Com.Parameters.AddWithValue("@language", CStr(dlg.Color.ToArgb))
            Com.Parameters.AddWithValue("@id", id)
            ' An id with no row updates nothing and still returns True. Exceptions are not caught
            ' here; they reach the caller's catch, which shows the message.
            Com.ExecuteNonQuery()
            Return True
        End If
        Return False
    End Function

    Private Sub BackgroundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundToolStripMenuItem.Click
        Try
            ' Background is the gradient colour every screen paints with (setting id 2).
            If permissions.ChkUserPermission(lbluname.Text, "Utility", "true") Then
                ' changeclr recolours the MDI area, and Refresh repaints the form at once, so
                ' MDIMain_Paint and MenuStrip_Paint read the new value straight away.
                If savecolour(2) Then
                    changeclr()
                    Me.Refresh()
                End If
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        Try
            ' Font is the text colour the OPD screen gives its controls (setting id 3).
            If permissions.ChkUserPermission(lbluname.Text, "Utility", "true") Then
                ' The result is ignored because nothing on this window paints with id 3, so no
                ' refresh follows.
                savecolour(3)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ShortcutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortcutToolStripMenuItem.Click
        Try
            ' Shortcut and Help open as modal default instances without a permission check.
            Frmshortcut.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Try
            help.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves both About entries through the two names in its Handles clause.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click, AboutToolStripMenuItem.Click
        Try
            ' Shows the window title followed by the assembly version in
            ' major.minor.build.revision form.
            MsgBox(Me.Text & " " & My.Application.Info.Version.ToString, MsgBoxStyle.Information, "About")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Mono's MDI layout never settles (the windows resize each other forever) when a child docked
    ''' to fill shares the MDI area with a maximized child, so a child docked to fill is maximized
    ''' instead, which fills the area the same way.
    ''' </summary>
    Private Sub MDIMain_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles Me.ControlAdded
        ' The lambda runs each time a form joins the MdiClient and attaches MdiChild_DockChanged
        ' to it. The handlers are never removed. A form added twice gets two handlers; the second
        ' run finds Dock already None and stops.
        If TypeOf e.Control Is MdiClient Then AddHandler e.Control.ControlAdded, Sub(s, c) AddHandler c.Control.DockChanged, AddressOf MdiChild_DockChanged
    End Sub

    Private Sub MdiChild_DockChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frm As Form = CType(sender, Form)
        ' Only a change to Fill is acted on; children docked any other way keep their docking.
        If frm.Dock = DockStyle.Fill Then
            ' Setting Dock to None raises DockChanged again and re-enters this method, which then
            ' finds None and returns, so there is no loop. Dock is cleared before maximizing so
            ' the two states never meet on the same form.
            frm.Dock = DockStyle.None
            frm.WindowState = FormWindowState.Maximized
        End If
    End Sub

End Class
End Namespace
