Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Job 3: the OPD visit (new and old patients, prescription, vitals, investigations, receipt,
''' templates, editing and deleting a visit), its printouts in the Crystal stand-in viewer, and the
''' receipt screen.
''' </summary>
<TestFixture>
Public Class OpdTests

    <SetUp>
    Public Sub SetUp()
        Ui.Reset()
    End Sub

    ''' <summary>A doctor and two medicines named with g; returns the doctor's name.</summary>
    Private Shared Function Masters(ByVal g As String) As String
        ' Each name carries the g suffix, so rows from earlier runs against the same database
        ' never match this test's names. The doctor's department is fixed to General.
        Db.Exec("insert into doctmast (name, department) values (@p0, 'General')", "Dr " & g)
        ' First medicine: drug Paracetamol, External, tablet, dose 1-0-1 and a duration of 5. The
        ' duration is the figure the dosage tests multiply by a remark's daily value, and the drug
        ' name is what the allergy tests match.
        Db.Exec("insert into medicinemast (name, drug, internalexternal, medicinetype, dosage, dosageremarks, notes, duration) values (@p0, 'Paracetamol', 'External', 'TAB', '1-0-1', '', '', '5')", "Para" & g)
        ' Second medicine: drug Cetirizine, dose 0-0-1, duration 3. No allergy list typed by the
        ' tests names this drug, so adding it raises no allergy question.
        Db.Exec("insert into medicinemast (name, drug, internalexternal, medicinetype, dosage, dosageremarks, notes, duration) values (@p0, 'Cetirizine', 'External', 'TAB', '0-0-1', '', '', '3')", "Cet" & g)
        ' The same name is returned so a caller can pick this doctor in OPD's doctor box or look
        ' it up in SQL.
        Return "Dr " & g
    End Function

    ''' <summary>Main > OPD, as the signed-in admin.</summary>
    Private Shared Function OpenOpd() As gp.OPD
        ' The default instance from My.Forms is used, so tests that later reach MDIMain through
        ' Global.My.MyProject.Forms get this same window.
        Dim main As gp.MDIMain = Global.My.MyProject.Forms.MDIMain
        ' The signed-in user name sits in this label. The doctor-list test at the end swaps it for
        ' another user and then puts admin back.
        main.lbluname.Text = "admin"
        main.Show()
        Ui.Pump()
        ' OPD is opened through its main-menu item, the way a user opens it, and Ui.Open then
        ' returns the form.
        main.OPDToolStripMenuItem.PerformClick()
        Ui.Pump()
        Return Ui.Open(Of gp.OPD)()
    End Function

    ''' <summary>Types a medicine name and presses Enter, as the prescription tab takes it.</summary>
    Private Shared Sub AddMedicine(ByVal opd As gp.OPD, ByVal name As String)
        ' The prescription tab is selected before the medicine box is filled.
        opd.TabControl1.SelectTab("TabPage2")
        opd.cmbmedicinename.Text = name
        ' cmbmedicinename_KeyDown is called with an Enter key, which adds the typed medicine as
        ' one prescription row. Two calls give two rows, in the order they were made.
        Ui.CallPrivate(opd, "cmbmedicinename_KeyDown", opd.cmbmedicinename, New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Adds one receipt line. The amount is passed as text, exactly as typed, so a caller could
    ''' also pass a value that is not a number.
    ''' </summary>
    Private Shared Sub AddCharge(ByVal opd As gp.OPD, ByVal description As String, ByVal amount As String)
        ' TabPager is the receipt tab's name in the form. The tab is selected before its boxes are
        ' filled.
        opd.TabControl1.SelectTab("TabPager")
        Ui.Pump(50)
        opd.ComboBoxReceiptDescription.Text = description
        opd.TextBoxReceiptAmount.Text = amount
        ' Each click appends one line. Lines added before NewVisit stay on the same receipt: in
        ' the editing test, Dressing 150 plus NewVisit's Consultation 200 give two stored lines.
        opd.ButtonAddReceipt.PerformClick()
    End Sub

    Private Shared Sub Save(ByVal opd As gp.OPD)
        ' Ui.Messages is cleared first, so a later Has.Member check only sees what this save
        ' produced.
        Ui.Messages.Clear()
        ' pboxsave_Click is the private Click handler of the save box. Judging by the rows the
        ' tests then query, one call stores patient, visit, prescription, vitals, investigations
        ' and receipt.
        Ui.CallPrivate(opd, "pboxsave_Click", opd.pboxsave, EventArgs.Empty)
        Ui.Pump()
    End Sub

    ''' <summary>A new patient's visit with both medicines and a charge, saved; returns the patient's id.</summary>
    Private Shared Function NewVisit(ByVal opd As gp.OPD, ByVal g As String) As Long
        ' The doctor name must equal the one Masters inserted. The unknown-doctor test shows that
        ' a save with any other name is not reported as saved.
        opd.txtpatientname.Text = "Pat " & g
        opd.cmbdoctor.Text = "Dr " & g
        opd.txtcomplaints.Text = "Fever " & g
        ' Para is added before Cet. Medicines reads rows in id order, so the expected string is
        ' "Para…,Cet…".
        AddMedicine(opd, "Para" & g)
        AddMedicine(opd, "Cet" & g)
        AddCharge(opd, "Consultation", "200")
        Save(opd)
        ' The patient id is read back by name, taking max(id). The g suffix already keeps the name
        ' unique within one run.
        Return CLng(Db.Scalar("select max(id) from patientmast where patientname=@p0", "Pat " & g))
    End Function

    ''' <summary>The rows a report holds, as the stand-in exports them.</summary>
    Private Shared Function Rows(ByVal report As Object) As String
        ' The report source is cast to ReportDocument and exported as PDF, and the whole stream is
        ' read back as text. The tests expect that text to start with the layout's name and to
        ' contain the visit's values.
        Return New IO.StreamReader(DirectCast(report, ReportDocument).ExportToStream(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat)).ReadToEnd()
    End Function

    ''' <summary>
    ''' Returns the medicine names of one visit, comma-joined in row-id order, so the order they
    ''' were added is the order checked. A visit with no rows gives an empty string.
    ''' </summary>
    Private Shared Function Medicines(ByVal visit As Object) As String
        Return String.Join(",", Db.Table("select medicinename from prescriptiondetails where visitid=@p0 order by id", visit).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
    End Function

    <Test>
    Public Sub NewPatientsVisitStoresBothMedicinesVitalsReceiptAndPrintsThePrescription()
        ' Eight hex characters from a fresh GUID tag every name this test creates, so its rows can
        ' be told apart from rows of earlier runs.
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        opd.txtheight.Text = "170"
        opd.txtweight.Text = "70"
        ' Button16 is the BMI button. Traced: 70 kg over 1.70 m squared is 70 / 2.89 = 24.22,
        ' which shows as 24.2.
        opd.Button16.PerformClick()
        Assert.That(opd.txtbmi.Text, [Is].EqualTo("24.2"), "the C button computes the BMI")
        ' When the vitals dialog comes up, a fasting sugar of 110 is typed and OK is pressed. That
        ' value is later read from vital2 under this visit's id.
        Ui.OnDialog(Of gp.VitalForm)(Sub(f)
                                         f.txtfbs.Text = "110"
                                         f.btnok.PerformClick()
                                     End Sub)
        ' Button10 brings up that vitals dialog.
        opd.Button10.PerformClick()
        opd.TabControl1.SelectTab("TabPage4")
        opd.cmbinvestigator.Text = "Lab " & g
        opd.cmbinvestigation.Text = "CBC"
        ' One investigation, CBC from a lab named with g, is added before the save and later found
        ' in investigationdata for this visit.
        opd.Buttonadd.PerformClick()
        ' The follow-up is switched on and set eight days ahead. The assertion compares the stored
        ' value with the same date written as dd-MM-yyyy text.
        opd.CHKBOXFOLLOUPDATE.Checked = True
        opd.dtpfollowupdt.Value = Today.AddDays(8)
        ' NewVisit adds name, doctor, complaint, both medicines and a 200 Consultation charge,
        ' then saves them together with everything entered above.
        Dim pid As Long = NewVisit(opd, g)

        Assert.That(Ui.Messages, Has.Member("Saved successfully"))
        Dim visit As DataTable = Db.Table("select id, bmi, followupdt, receipt, visitcomplaints from visitdetails where patientid=@p0", pid)
        ' Exactly one visit row must exist for this new patient.
        Assert.That(visit.Rows.Count, [Is].EqualTo(1))
        Dim vid As Object = visit.Rows(0)("id")
        Assert.That(visit.Rows(0)("followupdt"), [Is].EqualTo(Today.AddDays(8).ToString("dd-MM-yyyy")))
        ' The receipt total is 200, the single Consultation charge.
        Assert.That(CInt(visit.Rows(0)("receipt")), [Is].EqualTo(200))
        Assert.That(Medicines(vid), [Is].EqualTo("Para" & g & ",Cet" & g))
        ' Vitals and investigations are looked up by both patient id and visit id, so these checks
        ' prove they were tied to this visit and not just to the patient.
        Assert.That(Db.Scalar("select fbs from vital2 where pid=@p0 and visitid=@p1", pid, vid), [Is].EqualTo("110"))
        Assert.That(Db.Scalar("select investigation from investigationdata where pid=@p0 and visitid=@p1", pid, vid), [Is].EqualTo("CBC"))
        Assert.That(CDec(Db.Scalar("select amount from receiptdetails where patientid=@p0 and visitid=@p1 and description='Consultation'", pid, vid)), [Is].EqualTo(200D))

        ' The A4 prescription print brings up a frmprint window, and its viewer's report source is
        ' exported on the next lines.
        opd.A4ToolStripMenuItem1.PerformClick()
        Ui.Pump()
        Dim print As gp.frmprint = Ui.Open(Of gp.frmprint)()
        Dim text As String = Rows(print.CrystalReportViewer1.ReportSource)
        ' prescribereport is the A4 layout name. The exported text must also contain
        ' [tempmedication], both medicines and the patient's name.
        Assert.That(text, Does.StartWith("prescribereport").And.Contain("[tempmedication]").And.Contain("Para" & g).And.Contain("Cet" & g).And.Contain("Pat " & g))
    End Sub

    <Test>
    Public Sub OldPatientsNextVisitIsASecondVisitWithItsOwnPrescriptionReceiptAndVitals()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        ' A fasting sugar of 130 is put straight into the shared VitalForm before the first visit.
        ' The later check then shows that the next visit starts with that box empty.
        Global.My.MyProject.Forms.VitalForm.txtfbs.Text = "130"
        Dim pid As Long = NewVisit(opd, g)
        ' The first visit's id is kept, to prove its prescription is untouched by the second
        ' visit.
        Dim first As Object = Db.Scalar("select max(id) from visitdetails where patientid=@p0", pid)

        ' When the old-patient dialog comes up, the id is typed and its lookup runs. OK is posted
        ' with BeginInvoke so the click runs from the dialog's own message loop once it is
        ' showing.
        Ui.OnDialog(Of gp.frmoldpatient)(Sub(f)
                                             f.txtpatientid.Text = pid.ToString()
                                             f.procfindpatientdetails()
                                             f.BeginInvoke(New MethodInvoker(AddressOf f.btnok.PerformClick))
                                         End Sub)
        ' The old-patient box shows that dialog and loads the picked patient into OPD.
        Ui.CallPrivate(opd, "pboxoldpatient_Click", opd.pboxoldpatient, EventArgs.Empty)
        Ui.Pump()
        ' On failure, the message joins Ui.Messages, so the report shows what the form said
        ' instead of only the wrong name.
        Assert.That(opd.txtpatientname.Text, [Is].EqualTo("Pat " & g), String.Join(" / ", Ui.Messages))
        ' The second visit falls within the number of days a setting allows, so the form marks it
        ' Old.
        Assert.That(opd.cmbvisit.Text, [Is].EqualTo("Old"), "a visit within the setting's days counts as old")
        Assert.That(Global.My.MyProject.Forms.VitalForm.txtfbs.Text, [Is].Empty, "the last visit's vitals are not carried over")
        ' The click lands three pixels from the pressure box's right edge, at half its height,
        ' past its prompt characters. Focus is then expected there, so the typed keys reach this
        ' box.
        Ui.Click(opd.txtpressure, New Point(opd.txtpressure.Width - 3, opd.txtpressure.Height \ 2))
        Assert.That(opd.txtpressure.Focused, [Is].True, "after the list, the pressure box clicked right of its prompts takes the keys")
        ' The six digits 130085 fill the box as 130 and 085. The regex ^130\D085$ accepts any
        ' single non-digit between the two parts when the value is read back.
        Ui.Type(opd.txtpressure, "130085")
        opd.cmbdoctor.Text = "Dr " & g
        opd.txtcomplaints.Text = "Review " & g
        AddMedicine(opd, "Cet" & g)
        AddCharge(opd, "Review", "100")
        Save(opd)

        Assert.That(Ui.Messages, Has.Member("Saved successfully"))
        ' There is still one patient row, so the second visit reused the patient instead of
        ' creating one.
        Assert.That(Db.Scalar("select count(*) from patientmast where patientname=@p0", "Pat " & g), [Is].EqualTo(1))
        Dim visits As DataTable = Db.Table("select id, visit, visitcomplaints from visitdetails where patientid=@p0 order by id", pid)
        Assert.That(visits.Rows.Count, [Is].EqualTo(2))
        Dim second As Object = visits.Rows(1)("id")
        ' The stored value is compared after Trim, so padding in the column does not affect the
        ' match.
        Assert.That(visits.Rows(1)("visit").ToString().Trim(), [Is].EqualTo("Old"))
        ' The first visit keeps both medicines and the second holds only Cet, so the second save
        ' did not rewrite the first visit's prescription.
        Assert.That(Medicines(first), [Is].EqualTo("Para" & g & ",Cet" & g))
        Assert.That(Medicines(second), [Is].EqualTo("Cet" & g))
        Dim receipts As DataTable = Db.Table("select receiptno, visitid, amount from receiptdetails where patientid=@p0 order by id", pid)
        Assert.That(receipts.Rows.Count, [Is].EqualTo(2))
        ' Each visit gets its own receipt number, and the second receipt points at the second
        ' visit's id.
        Assert.That(receipts.Rows(1)("receiptno"), [Is].Not.EqualTo(receipts.Rows(0)("receiptno")))
        Assert.That(receipts.Rows(1)("visitid").ToString(), [Is].EqualTo(second.ToString()))
        ' An empty fbs on the second visit confirms the 130 typed before the first visit was not
        ' carried over.
        Assert.That(Db.Scalar("select fbs from vital2 where pid=@p0 and visitid=@p1", pid, second), [Is].EqualTo(""))
        Assert.That(Db.Scalar("select pressure from visitdetails where id=@p0", second), Does.Match("^130\D085$"))
    End Sub

    <Test>
    Public Sub EditingAVisitLoadsItRewritesItsPrescriptionWithoutDuplicatesAndKeepsItsReceipt()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        ' Dressing 150 goes on before NewVisit adds Consultation 200, so the saved receipt has two
        ' lines. That is the count checked at the end.
        AddCharge(opd, "Dressing", "150")
        Dim pid As Long = NewVisit(opd, g)
        Dim vid As Object = Db.Scalar("select max(id) from visitdetails where patientid=@p0", pid)

        ' Edited straight after its save, under the shipped receipt setting (BEFORE: the edit loads no receipt lines).
        Ui.OnDialog(Of gp.Frmserarchpatient)(Sub(f)
                                                 ' The search dialog gets the patient id and an
                                                 ' emptied date box, then its lookup runs. OK is
                                                 ' posted with BeginInvoke as in the old-patient
                                                 ' flow.
                                                 f.txtpid.Text = pid.ToString()
                                                 f.txtdate.Text = ""
                                                 f.procfindpatientdetails()
                                                 f.BeginInvoke(New MethodInvoker(AddressOf f.btnok.PerformClick))
                                             End Sub)
        ' pboxedit_Click shows that search and loads the chosen visit: name, visit number,
        ' complaint and both prescription rows.
        Ui.CallPrivate(opd, "pboxedit_Click", opd.pboxedit, EventArgs.Empty)
        Ui.Pump()
        Assert.That(opd.txtpatientname.Text, [Is].EqualTo("Pat " & g))
        ' The visit number box holds the visit's id.
        Assert.That(opd.txtvisitno.Text, [Is].EqualTo(vid.ToString()))
        Assert.That(opd.txtcomplaints.Text, [Is].EqualTo("Fever " & g))
        Assert.That(opd.dgvprescription.Rows.Count, [Is].EqualTo(2))
        opd.txtcomplaints.Text = "Fever, better " & g
        ' The first row is made current before the click on column 15 of row 0. Afterwards only
        ' Cet remains, so this click removes Para.
        opd.dgvprescription.CurrentCell = opd.dgvprescription.Rows(0).Cells(0)
        Ui.CallPrivate(opd, "dgvprescription_CellClick", opd.dgvprescription, New DataGridViewCellEventArgs(15, 0))
        ' Saving the edit rewrites the visit in place. It stays one visit row, takes the new
        ' complaint, and holds Cet once, not the old rows plus new ones.
        Save(opd)

        Assert.That(Ui.Messages, Has.Member("Saved successfully"))
        Assert.That(Db.Scalar("select count(*) from visitdetails where patientid=@p0", pid), [Is].EqualTo(1))
        Assert.That(Db.Scalar("select visitcomplaints from visitdetails where id=@p0", vid), [Is].EqualTo("Fever, better " & g))
        Assert.That(Medicines(vid), [Is].EqualTo("Cet" & g))
        ' The edit loaded no receipt lines, yet after saving the visit still has its two stored
        ' receipt lines.
        Assert.That(Db.Scalar("select count(*) from receiptdetails where visitid=@p0", vid), [Is].EqualTo(2), "the receipt's two lines stay")
    End Sub

    <Test>
    Public Sub ASaveWhoseVisitAndReceiptFailForAnUnknownDoctorIsNotReportedAsSaved()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        ' A first save with a known doctor succeeds and leaves this patient loaded in the form.
        NewVisit(opd, g)
        Assert.That(Ui.Messages, Has.Member("Saved successfully"))
        ' The stored patient, then a new one, with a doctor's name not in the master.
        opd.cmbdoctor.Text = "Dr Typo " & g
        ' Saving the loaded patient under a doctor absent from doctmast must leave messages in
        ' Ui.Messages, and none of them the success text.
        Save(opd)
        Assert.That(Ui.Messages, [Is].Not.Empty.And.No.Member("Saved successfully"), "a stored patient")
        ' New Patient clears the form. The same unknown doctor on a fresh patient must again not
        ' be reported as saved.
        Ui.CallPrivate(opd, "pboxnewpatient_Click", opd.pboxnewpatient, EventArgs.Empty)
        opd.txtpatientname.Text = "Next " & g
        opd.cmbdoctor.Text = "Dr Typo " & g
        Save(opd)
        Assert.That(Ui.Messages, [Is].Not.Empty.And.No.Member("Saved successfully"), "a new patient")
    End Sub

    <Test>
    Public Sub APlainVisitIsNotAdmittedAndTheNextPatientStartsWithAnEmptyInPatientTab()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        ' The InPatient tab looked at, not filled in.
        opd.TabControl1.SelectTab("TabPage9")
        Ui.Pump(50)
        ' The InPatient tab was only viewed, and the save must still leave one inpatient row with
        ' no dates.
        Dim pid As Long = NewVisit(opd, g)
        Dim stays As DataTable = Db.Table("select doa, doo, dod from inpatient where patientid=@p0", pid)
        ' Each row becomes its three values joined by "|". A single "||" means exactly one row,
        ' with the admission, operation and discharge values all empty or NULL.
        Assert.That(stays.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)), [Is].EqualTo({"||"}), "no admission, operation or discharge date")

        ' The inpatient fields are filled, then New Patient must clear them: both text boxes empty
        ' and all three date pickers unchecked.
        opd.TextBoxIPNo.Text = "IP " & g
        opd.TextBoxOperationName.Text = "Appendectomy"
        opd.DateDOA.Checked = True
        Ui.CallPrivate(opd, "pboxnewpatient_Click", opd.pboxnewpatient, EventArgs.Empty)
        Assert.That({opd.TextBoxIPNo.Text, opd.TextBoxOperationName.Text}, [Is].All.Empty)
        Assert.That({opd.DateDOA.Checked, opd.DateDOO.Checked, opd.DateDOD.Checked}, [Is].All.False)
    End Sub

    <Test>
    Public Sub TheNextPatientsReceiptIsSavedWithoutTheLastPatientsPaymentModeRemarkAndDiscount()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        ' Dressing 250, a 10 percent discount, credit card mode and a remark all belong to the
        ' first patient's receipt.
        AddCharge(opd, "Dressing", "250")
        opd.TextBoxDiscountPercent.Text = "10"
        opd.ComboBoxPaymentMode.Text = "CreditCard"
        opd.TextBoxPaymentRemarks.Text = "Card ending 4242"
        NewVisit(opd, g)
        ' After New Patient, the second receipt gets only a 300 Consultation line, with no mode,
        ' remark or discount set.
        Ui.CallPrivate(opd, "pboxnewpatient_Click", opd.pboxnewpatient, EventArgs.Empty)
        opd.txtpatientname.Text = "Next " & g
        opd.cmbdoctor.Text = "Dr " & g
        AddCharge(opd, "Consultation", "300")
        Save(opd)

        Dim pid As Object = Db.Scalar("select max(id) from patientmast where patientname=@p0", "Next " & g)
        Dim receipt As DataRow = Db.Table("select paymentmode, remarks, discountpercent from receiptdetails where patientid=@p0", pid).Rows(0)
        ' "||0" is empty payment mode, empty remarks and a discount of 0, so none of the first
        ' receipt's settings reached the next patient.
        Assert.That(String.Join("|", receipt.ItemArray), [Is].EqualTo("||0"))
    End Sub

    <Test>
    Public Sub APartPaidVisitShowsTheUnpaidAmountOfAPatientWithNoAccountEntries()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        opd.txtpatientname.Text = "Pat " & g
        opd.cmbdoctor.Text = "Dr " & g
        AddCharge(opd, "Consultation", "200")
        ' 50 is paid against a 200 charge: 200 − 50 = 150, shown with two spaces after the colon.
        ' The patient is new, so no earlier account entries add to it.
        opd.txtpaid.Text = "50"
        Save(opd)
        Assert.That(opd.unpaidamnt.Text, [Is].EqualTo("Unpaid amount :  150"))
        Assert.That(opd.unpaidamnt.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub EscapeAnsweredNoKeepsOpdOpenAndDoesNotAskToExitTheProgram()
        Dim opd As gp.OPD = OpenOpd()
        ' Two No answers are queued, but the test expects only the first question to be asked.
        Ui.Answer(DialogResult.No, DialogResult.No)
        ' Escape as the message loop hands it to the focused box: the forms around it preview it in turn.
        Dim escape As Message = Message.Create(opd.txtpatientname.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
        ' Control.ProcessKeyMessage lets the parent forms preview the key first, so OPD and the
        ' main window see Escape as they would for a real key press.
        Ui.CallPrivate(opd.txtpatientname, "ProcessKeyMessage", escape)
        Ui.Pump()
        ' The close-OPD question must be the only message. After No, the exit-program question
        ' must not follow and OPD stays visible.
        Assert.That(Ui.Messages, [Is].EqualTo({"Are you want to close OPD?"}))
        Assert.That(opd.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub DeleteIsEnabledAgainWhenAPatientIsPickedAfterACancelledSearch()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        Dim pid As Long = NewVisit(opd, g)
        ' New Patient first, so no patient is loaded when the search is cancelled.
        Ui.CallPrivate(opd, "pboxnewpatient_Click", opd.pboxnewpatient, EventArgs.Empty)
        ' Cancel is posted on the dialog. After a cancelled search, delete must stay disabled.
        Ui.OnDialog(Of gp.frmoldpatient)(Sub(f) f.BeginInvoke(New MethodInvoker(AddressOf f.btncancel.PerformClick)))
        Ui.CallPrivate(opd, "pboxoldpatient_Click", opd.pboxoldpatient, EventArgs.Empty)
        Ui.Pump()
        Assert.That(opd.pboxdelete.Enabled, [Is].False, "cancelled: no patient to delete from")

        Ui.OnDialog(Of gp.frmoldpatient)(Sub(f)
                                             f.txtpatientid.Text = pid.ToString()
                                             f.procfindpatientdetails()
                                             f.BeginInvoke(New MethodInvoker(AddressOf f.btnok.PerformClick))
                                         End Sub)
        ' A real pick loads the patient and must enable delete again.
        Ui.CallPrivate(opd, "pboxoldpatient_Click", opd.pboxoldpatient, EventArgs.Empty)
        Ui.Pump()
        Assert.That(opd.txtpatientname.Text, [Is].EqualTo("Pat " & g))
        Assert.That(opd.pboxdelete.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub EachPrintFormatReachesTheViewerWithTheVisitsRows()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        ' An X-ray investigation named with g gives the investigation layout a visit value of its
        ' own to look for.
        opd.TabControl1.SelectTab("TabPage4")
        opd.cmbinvestigator.Text = "Lab " & g
        opd.cmbinvestigation.Text = "X-ray " & g
        opd.Buttonadd.PerformClick()
        NewVisit(opd, g)
        ' Prescription and case layouts are checked for the first medicine, receipt layouts for
        ' the Consultation charge, and the investigation layout for the X-ray.
        Dim medicines As String = "Para" & g
        ' Menu item, the layout its viewer shows, and a value of the visit that layout's rows hold.
        Dim formats As New List(Of Tuple(Of ToolStripMenuItem, String, String)) From {
            Tuple.Create(opd.A4ToolStripMenuItem1, "prescribereport", medicines),
            Tuple.Create(opd.A5ToolStripMenuItem1, "prescribereporta5", medicines),
            Tuple.Create(opd.ThermalViewToolStripMenuItem2, "prescribereportathermal", medicines),
            Tuple.Create(opd.A4ViewToolStripMenuItem5, "prescribereportsimple", medicines),
            Tuple.Create(opd.A5ViewToolStripMenuItem5, "prescribereporta5simple", medicines),
            Tuple.Create(opd.ThermalViewToolStripMenuItem4, "prescribereportathermalsimple", medicines),
            Tuple.Create(opd.A4ViewToolStripMenuItem, "prescribereport1", medicines),
            Tuple.Create(opd.A5ViewToolStripMenuItem, "prescribereporta51", medicines),
            Tuple.Create(opd.ThermalViewToolStripMenuItem, "prescribereportthermal", medicines),
            Tuple.Create(opd.A4ToolStripMenuItem, "CASEREPORT", medicines),
            Tuple.Create(opd.A5ToolStripMenuItem, "casereporta5", medicines),
            Tuple.Create(opd.A4ToolStripMenuItem2, "Receiptreport", "Consultation"),
            Tuple.Create(opd.A5ToolStripMenuItem2, "Receiptreporta5", "Consultation"),
            Tuple.Create(opd.ThermalViewToolStripMenuItem1, "ReceiptThermal", "Consultation"),
            Tuple.Create(opd.A8viewToolStripMenuItem, "ReceiptA8", "Consultation"),
            Tuple.Create(opd.A4ToolStripMenuItem3, "investigation1", "X-ray " & g)}
        ' Each item is clicked in turn. Its frmprint window is fetched and its report exported,
        ' then the window is closed so the next item opens a fresh one.
        For Each f As Tuple(Of ToolStripMenuItem, String, String) In formats
            f.Item1.PerformClick()
            Ui.Pump(100)
            Dim print As gp.frmprint = Ui.Open(Of gp.frmprint)()
            ' The failure text names both the item and its parent menu, since several items share
            ' a text such as A4.
            Assert.That(print, [Is].Not.Null, f.Item1.Text & " of " & f.Item1.OwnerItem.Text)
            Dim text As String = Rows(print.CrystalReportViewer1.ReportSource)
            ' The layout name must fill the whole first line, ending in CRLF or LF. So
            ' prescribereport does not match text that begins prescribereporta5.
            Assert.That(text, Does.StartWith(f.Item2 & vbCrLf).Or.StartWith(f.Item2 & vbLf), f.Item2)
            Assert.That(text, Does.Contain("Pat " & g).And.Contain(f.Item3), f.Item2)
            ' Closing each window keeps Ui.Open from returning the previous format's viewer.
            print.Close()
            Ui.Pump(50)
        Next
    End Sub

    <Test>
    Public Sub MedicationMenuPrintsOnlyInternalOrExternalMedicines()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        ' Cet is made Internal while Para stays External.
        Db.Exec("update medicinemast set internalexternal='Internal' where name=@p0", "Cet" & g)
        Dim opd As gp.OPD = OpenOpd()
        NewVisit(opd, g)
        opd.A4ToolStripMenuItem1.PerformClick()
        Ui.Pump()
        Dim print As gp.frmprint = Ui.Open(Of gp.frmprint)()
        ' The three choices on frmprint's menu refilter the same report: Internal shows only Cet,
        ' External only Para, and Both shows both.
        For Each choice As ToolStripMenuItem In {print.InternalToolStripMenuItem1, print.ExternalToolStripMenuItem, print.BothToolStripMenuItem}
            choice.PerformClick()
            Dim text As String = Rows(print.CrystalReportViewer1.ReportSource)
            ' Cet must be present under every choice except External, and Para under every choice
            ' except Internal.
            Assert.That(text.Contains("Cet" & g), [Is].EqualTo(choice.Text <> "External"), choice.Text)
            Assert.That(text.Contains("Para" & g), [Is].EqualTo(choice.Text <> "Internal"), choice.Text)
        Next
    End Sub

    <Test>
    Public Sub VisitAndPrescriptionTemplatesSaveLoadAndAskBeforeOverwriting()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        opd.txtcomplaints.Text = "Cough " & g
        opd.txtfinaldiagnosis.Text = "URTI"
        opd.cmbvisittemplate.Text = "VT" & g
        ' The first save stores complaint Cough and diagnosis URTI under the name VT+g.
        opd.btnsavevisittemp.PerformClick()
        opd.txtcomplaints.Text = "Changed"
        ' Saving the same name again asks before overwriting. No keeps the stored complaint as
        ' Cough.
        Ui.Answer(DialogResult.No)
        opd.btnsavevisittemp.PerformClick()
        Assert.That(Ui.Messages, Has.Some.Contains("Template already exist"))
        Assert.That(Db.Scalar("select visitcomplaints from visittemplates where templates=@p0", "VT" & g), [Is].EqualTo("Cough " & g), "No keeps the stored template")
        opd.txtcomplaints.Text = ""
        opd.txtfinaldiagnosis.Text = ""
        ' Picking the template in the list loads its complaint and diagnosis back into the cleared
        ' boxes.
        opd.cmbvisittemplate.SelectedItem = "VT" & g
        Assert.That(opd.txtcomplaints.Text, [Is].EqualTo("Cough " & g))
        Assert.That(opd.txtfinaldiagnosis.Text, [Is].EqualTo("URTI"))

        AddMedicine(opd, "Para" & g)
        AddMedicine(opd, "Cet" & g)
        opd.cmbprescriptionTemp.Text = "PT" & g
        opd.btnprecriptiontemp.PerformClick()
        ' Two prescription rows give two template rows under PT+g.
        Assert.That(Db.Scalar("select count(*) from prescriptiontemplates where templates=@p0", "PT" & g), [Is].EqualTo(2))
        opd.dgvprescription.Rows.Clear()
        ' precount is set to 0 together with clearing the grid before the template is loaded back.
        opd.precount = 0
        opd.cmbprescriptionTemp.Text = "PT" & g
        opd.ButtonLoadPreTemp.PerformClick()
        ' The template loads back in the order it was stored.
        Assert.That(opd.dgvprescription.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("MedicineName").Value)), [Is].EqualTo({"Para" & g, "Cet" & g}))

        opd.dgvprescription.Rows.Clear()
        ' With the grid empty, this menu item removes every row of the named template.
        opd.deleteprescriptiontemplate.PerformClick()
        Assert.That(Db.Scalar("select count(*) from prescriptiontemplates where templates=@p0", "PT" & g), [Is].EqualTo(0), "deleted with an empty prescription")
        ' This template row is inserted directly, so its name is not in the combo's list. Deleting
        ' by the typed name must still remove it.
        Db.Exec("insert into prescriptiontemplates (templates, medicine) values (@p0, 'Para')", "New" & g)
        opd.cmbprescriptionTemp.Text = "New" & g
        opd.DeleteToolStripMenuItem2.PerformClick()
        Assert.That(Db.Scalar("select count(*) from prescriptiontemplates where templates=@p0", "New" & g), [Is].EqualTo(0), "a name not in the list is deleted too")
    End Sub

    <Test>
    Public Sub AnOperationTemplateNameTypedWithALeadingSpaceUpdatesTheStoredTemplate()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim opd As gp.OPD = OpenOpd()
        opd.TabControl1.SelectTab("TabPage9")
        Ui.Pump(50)
        opd.ComboBoxoperationtemplate.Text = "OT" & g
        opd.TextBoxOperationDetails.Text = "First"
        opd.ButtonSaveOperationTemp.PerformClick()
        ' The same name is typed with a leading space. The second save must update the stored
        ' template, leaving one row that holds Second.
        opd.ComboBoxoperationtemplate.Text = " OT" & g
        opd.TextBoxOperationDetails.Text = "Second"
        opd.ButtonSaveOperationTemp.PerformClick()
        Assert.That(Db.Table("select templatedetails from OperationTemplate where templatename=@p0", "OT" & g).Rows.Cast(Of DataRow).Select(Function(r) r(0)), [Is].EqualTo({"Second"}))
    End Sub

    <Test>
    Public Sub AVisitWithoutAProcedureTypeLeavesTheLaterProcedureNamesInTheList()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' A visit with a NULL procedure type comes before one with a named procedure. Patient id 0
        ' marks both rows for the cleanup in Finally.
        Db.Exec("insert into visitdetails (patientid, proceduretype) values (0, NULL)")
        Db.Exec("insert into visitdetails (patientid, proceduretype) values (0, @p0)", "Proc " & g)
        Try
            Dim opd As gp.OPD = OpenOpd()
            ' fillprocedurename must still list the later name despite the NULL row before it.
            opd.fillprocedurename()
            Assert.That(opd.cmbprocedurename.Items.Cast(Of Object).Select(Function(i) i.ToString()), Has.Member("Proc " & g))
        Finally
            ' Both rows are removed even when the assertion fails.
            Db.Exec("delete from visitdetails where patientid=0 and (proceduretype is null or proceduretype=@p0)", "Proc " & g)
        End Try
    End Sub

    <Test>
    Public Sub SaveIsRefusedWithoutANameOrWhenTheFollowUpFallsOnTheDoctorsHoliday()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim doctor As String = Masters(g)
        ' A holiday three days ahead is stored for this doctor as dd-MM-yyyy text. The
        ' insert-select takes its name and id from doctmast.
        Db.Exec("insert into holidaymaster (description, leavedate, doctor, doctorid) select 'leave', @p0, name, id from doctmast where name=@p1", Today.AddDays(3).ToString("dd-MM-yyyy"), doctor)
        Dim opd As gp.OPD = OpenOpd()
        opd.cmbdoctor.Text = doctor
        opd.txtcomplaints.Text = "Nameless " & g
        ' With no patient name, the save is refused with the name-or-doctor message.
        Save(opd)
        Assert.That(Ui.Messages, Has.Member("Please Enter PatientName or Doctor"))

        opd.txtpatientname.Text = "Pat " & g
        ' A follow-up on the holiday is refused, and nothing is stored: no patient, and no visit
        ' with the earlier complaint.
        opd.dtpfollowupdt.Value = Today.AddDays(3)
        Save(opd)
        Assert.That(Ui.Messages, Has.Member("There is a holiday on followup date. Please choose other date."))
        Assert.That(Db.Scalar("select count(*) from patientmast where patientname=@p0", "Pat " & g), [Is].EqualTo(0))
        Assert.That(Db.Scalar("select count(*) from visitdetails where visitcomplaints=@p0", "Nameless " & g), [Is].EqualTo(0))

        ' One day later the follow-up date is accepted and the patient is stored once.
        opd.dtpfollowupdt.Value = Today.AddDays(4)
        Save(opd)
        Assert.That(Db.Scalar("select count(*) from patientmast where patientname=@p0", "Pat " & g), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub AMedicineThePatientIsAllergicToIsAddedOnlyWhenTheDoctorAgrees()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        ' The allergy list is comma-separated, and its Paracetamol entry matches Para's drug.
        opd.txtallergy.Text = "Aspirin,Paracetamol"
        ' Answering No to the allergy question leaves the prescription empty.
        Ui.Answer(DialogResult.No)
        AddMedicine(opd, "Para" & g)
        Assert.That(Ui.Messages, Has.Member("PATIENT HAD ALLERGY AGAINST Paracetamol DO YOU WANT TO ADD MEDICINE"))
        Assert.That(opd.dgvprescription.Rows.Count, [Is].EqualTo(0))
        ' Cetirizine is not in the list, so no question is asked and the row is added.
        AddMedicine(opd, "Cet" & g)
        Assert.That(opd.dgvprescription.Rows.Count, [Is].EqualTo(1), "no allergy, no question")
        ' With Yes, Para goes in as the second row.
        Ui.Answer(DialogResult.Yes)
        AddMedicine(opd, "Para" & g)
        Assert.That(opd.dgvprescription.Rows.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub PickingADosageSetsTheRowsQuantityFromTheRemarksDailyValue()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        ' A SYP remark with the same text and value 1 sits beside the TAB one with value 3. The
        ' expected 15 shows that the TAB row's value is the one used.
        Db.Exec("insert into dosageremark (dose, english, hindi, value, type, isone) values ('0-0-1', 'Night', @p0, 1, 'SYP', 'true')", "Thrice " & g)
        Db.Exec("insert into dosageremark (dose, english, value, type, isone) values ('1-1-1', @p0, 3, 'TAB', 'false')", "Thrice " & g)
        Dim opd As gp.OPD = OpenOpd()
        AddMedicine(opd, "Para" & g)
        Ui.OnDialog(Of gp.dosage1)(Sub(f)
                                       ' The first grid row whose second cell holds the remark is
                                       ' made current, and its cell click is posted with
                                       ' BeginInvoke.
                                       Dim k As Integer = f.grd1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "Thrice " & g).Index
                                       f.grd1.CurrentCell = f.grd1.Rows(k).Cells(0)
                                       f.BeginInvoke(New MethodInvoker(Sub() Ui.CallPrivate(f, "grd1_CellClick", f.grd1, New DataGridViewCellEventArgs(0, k))))
                                   End Sub)
        opd.dgvprescription.CurrentCell = opd.dgvprescription.Rows(0).Cells("Dosage")
        ' The click on column 3 of the first prescription row brings up the dosage dialog.
        Ui.CallPrivate(opd, "dgvprescription_CellClick", opd.dgvprescription, New DataGridViewCellEventArgs(3, 0))
        Ui.Pump()
        Dim row As DataGridViewRow = opd.dgvprescription.Rows(0)
        Assert.That(row.Cells("Dosage").Value, [Is].EqualTo("1-1-1"))
        Assert.That(row.Cells("DosageRemarks").Value, [Is].EqualTo("Thrice " & g))
        ' 3 a day for Para's 5 days gives 15.
        Assert.That(CInt(row.Cells("Total").Value), [Is].EqualTo(15), "3 a day for the medicine's 5 days")
        Ui.CallPrivate(opd, "txtdays_KeyDown", opd.txtdays, New KeyEventArgs(Keys.Enter))
        ' Enter in the days box must compute the same 15 again.
        Assert.That(CInt(row.Cells("Total").Value), [Is].EqualTo(15), "Enter in the days box recomputes it alike")
    End Sub

    <Test>
    Public Sub TheQuantityTypedInComesFromTheRemarkOfTheChosenDoseInAnyLanguageColumn()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The same remark, copied into the Hindi column, first for a once-only dose.
        Db.Exec("insert into dosageremark (dose, english, hindi, value, type, isone) values ('1-0-0', @p0, @p0, 1, 'TAB', 'true')", "After food " & g)
        ' The same text is also stored in the Hindi column. Next comes a Marathi-only remark for
        ' 1-0-1 with value 2.
        Db.Exec("insert into dosageremark (dose, english, hindi, value, type, isone) values ('1-1-1', @p0, @p0, 3, 'TAB', 'false')", "After food " & g)
        Db.Exec("insert into dosageremark (dose, marathi, value, type, isone) values ('1-0-1', @p0, 2, 'TAB', 'false')", "Jevanantar " & g)
        Dim opd As gp.OPD = OpenOpd()
        opd.cmbmedicinename.Text = "Para" & g
        opd.Cmbpresctype.Text = "TAB"
        opd.txtcurrentday.Text = "5"
        ' 1-1-1 with After food gives 3 × 5 = 15, and 1-0-1 with Jevanantar gives 2 × 5 = 10. The
        ' once-only 1-0-0 row sharing the text must not supply the value.
        For Each c As Tuple(Of String, String, String) In {Tuple.Create("1-1-1", "After food " & g, "15"), Tuple.Create("1-0-1", "Jevanantar " & g, "10")}
            opd.cmbcurrentdose.Text = c.Item1
            opd.cmbcurrentdosageremark.Text = c.Item2
            ' KeyUp with D5 triggers the recompute, as typing the 5 would.
            Ui.CallPrivate(opd, "txtcurrentday_KeyUp", opd.txtcurrentday, New KeyEventArgs(Keys.D5))
            Assert.That(opd.txttotalmenual.Text, [Is].EqualTo(c.Item3), c.Item2)
        Next
    End Sub

    <Test>
    Public Sub DeletingAVisitRemovesItWithItsPrescriptionAndReceipt()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        Dim pid As Long = NewVisit(opd, g)
        Dim vid As Object = Db.Scalar("select max(id) from visitdetails where patientid=@p0", pid)
        ' Delete brings up frmdelete, and the visit id typed into its box selects the visit.
        Ui.CallPrivate(opd, "pboxdelete_Click", opd.pboxdelete, EventArgs.Empty)
        Ui.Pump()
        Dim delete As gp.frmdelete = Ui.Open(Of gp.frmdelete)()
        delete.txtpid.Text = vid.ToString()
        ' PatientName must be among the grid's visible columns.
        Assert.That(delete.grdpatientdetails.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.Name), Has.Member("PatientName"))
        Ui.Answer(DialogResult.No)
        delete.btndel.PerformClick()
        ' The first click, answered No, keeps the visit. The second click goes on to delete it.
        Assert.That(Db.Scalar("select count(*) from visitdetails where id=@p0", vid), [Is].EqualTo(1), "No keeps the visit")
        delete.btndel.PerformClick()
        Assert.That(Ui.Messages, Has.Member("Visit Deleted successfully"))
        ' The visit's prescription and receipt rows are gone, the visit is gone, and the patient
        ' row stays.
        For Each table As String In {"prescriptiondetails", "receiptdetails"}
            Assert.That(Db.Scalar("select count(*) from " & table & " where visitid=@p0", vid), [Is].EqualTo(0), table)
        Next
        Assert.That(Db.Scalar("select count(*) from visitdetails where id=@p0", vid), [Is].EqualTo(0))
        Assert.That(Db.Scalar("select count(*) from patientmast where id=@p0", pid), [Is].EqualTo(1), "the patient stays")
    End Sub

    <Test>
    Public Sub ReceiptScreenSavesAChargeFromTheChargesMasterAndPrintsIt()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        ' A charge of 75 goes into chargesmast under a name carrying g.
        Db.Exec("insert into chargesmast (description, amount) values (@p0, 75)", "Dressing " & g)
        Dim opd As gp.OPD = OpenOpd()
        Dim pid As Long = NewVisit(opd, g)
        ' OPD is closed before the receipt screen is opened from the main window's menu.
        opd.Close()
        Global.My.MyProject.Forms.MDIMain.OPDReceiptToolStripMenuItem6.PerformClick()
        Ui.Pump()
        Dim receipt As gp.opdreceipt = Ui.Open(Of gp.opdreceipt)()
        Ui.OnDialog(Of gp.frmoldpatient)(Sub(f)
                                             f.txtpatientid.Text = pid.ToString()
                                             f.procfindpatientdetails()
                                             f.BeginInvoke(New MethodInvoker(AddressOf f.btnok.PerformClick))
                                         End Sub)
        ' New on the receipt screen shows the old-patient dialog, and the posted pick loads the
        ' patient's name.
        receipt.btnnew.PerformClick()
        Ui.Pump()
        Assert.That(receipt.TextBoxName.Text, [Is].EqualTo("Pat " & g))
        receipt.cmbdoctor.Text = "Dr " & g
        receipt.ComboBoxReceiptDescription.Text = "Dressing " & g
        ' Enter in the description box fills the amount from chargesmast, here 75.
        Ui.CallPrivate(receipt, "ComboBoxReceiptDescription_KeyDown", receipt.ComboBoxReceiptDescription, New KeyEventArgs(Keys.Enter))
        Assert.That(CDec(receipt.TextBoxReceiptAmount.Text), [Is].EqualTo(75D), "the charge's amount from the charges master")
        receipt.ButtonAddReceipt.PerformClick()
        receipt.btnsave.PerformClick()
        Assert.That(Ui.Messages, Has.Member("Data Saved Successfully"))
        ' The Dressing line must have been stored with a receipt number.
        Dim no As Object = Db.Scalar("select receiptno from receiptdetails where patientid=@p0 and description=@p1", pid, "Dressing " & g)
        Assert.That(no, [Is].Not.Null)

        Dim text As String = ""
        ' The print window's report is exported inside the handler and the window closed there.
        ' The text is checked after the menu click.
        Ui.OnDialog(Of gp.frmprint)(Sub(f)
                                        text = Rows(f.CrystalReportViewer1.ReportSource)
                                        f.Close()
                                    End Sub)
        receipt.A4ToolStripMenuItem2.PerformClick()
        Ui.Pump()
        Assert.That(text, Does.StartWith("Receiptreport").And.Contain("Dressing " & g).And.Contain("Pat " & g))
    End Sub

    <Test>
    Public Sub ComplaintAddedToThePickListGoesIntoTheVisit()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        Dim opd As gp.OPD = OpenOpd()
        ' These are nested dialogs. Once the complaints picker shows, posted steps open the Visit
        ' dialog through Add, save group Headache+g with detail Severe, select it under the first
        ' tree node, double-click it and press OK.
        Ui.OnDialog(Of gp.Complaints)(
            Sub(c) c.BeginInvoke(New MethodInvoker(
                Sub()
                    Ui.OnDialog(Of gp.Visit)(Sub(v)
                                                 v.cmbgroup.Text = "Headache " & g
                                                 v.txtdetail.Text = "Severe"
                                                 v.BeginInvoke(New MethodInvoker(Sub() Ui.CallPrivate(v, "btnsave_Click", Nothing, EventArgs.Empty)))
                                             End Sub)
                    Ui.CallPrivate(c, "btnadd_Click", Nothing, EventArgs.Empty)
                    c.TreeView1.SelectedNode = c.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "Headache " & g)
                    Ui.CallPrivate(c, "TreeView1_DoubleClick", c.TreeView1, EventArgs.Empty)
                    Ui.CallPrivate(c, "btnok_Click", Nothing, EventArgs.Empty)
                End Sub)))
        ' txtcomplaints_DoubleClick1 brings up the complaints picker from the complaint box.
        Ui.CallPrivate(opd, "txtcomplaints_DoubleClick1", opd.txtcomplaints, EventArgs.Empty)
        Ui.Pump()
        ' The group is stored with its detail, and the visit's complaint box receives the group
        ' name.
        Assert.That(Db.Scalar("select detail from complaints where groupname=@p0", "Headache " & g), [Is].EqualTo("Severe"))
        Assert.That(opd.txtcomplaints.Text, [Is].EqualTo("Headache " & g))
    End Sub

    <Test>
    Public Sub ARefusedAllergyHoldsAndADrugWithoutComponentsRaisesNoAllergyQuestion()
        Dim g As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Masters(g)
        ' This medicine's drug is empty, so it has nothing to match against an allergy list.
        Db.Exec("insert into medicinemast (name, drug, internalexternal, medicinetype, dosage, dosageremarks, notes, duration) values (@p0, '', 'External', 'TAB', '1-0-1', '', '', '5')", "Plain" & g)
        Dim opd As gp.OPD = OpenOpd()
        ' Both allergy entries contain Paracetamol. The answers No, then Yes, are queued.
        opd.txtallergy.Text = "Paracetamol,Paracetamol 500"
        Ui.Answer(DialogResult.No, DialogResult.Yes)
        AddMedicine(opd, "Para" & g)
        ' No rows: once the doctor refuses, the queued Yes does not add the medicine.
        Assert.That(opd.dgvprescription.Rows.Count, [Is].EqualTo(0), "the later Yes does not undo the No")
        Ui.Messages.Clear()
        AddMedicine(opd, "Plain" & g)
        ' The drug without components raises no message at all and is added.
        Assert.That(Ui.Messages, [Is].Empty)
        Assert.That(opd.dgvprescription.Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub ReceiptRefreshWithAMistypedAmountKeepsTheGrossInStepWithTheTotal()
        Dim opd As gp.OPD = OpenOpd()
        AddCharge(opd, "Consultation", "200")
        AddCharge(opd, "Dressing", "300")
        ' The first amount becomes 2OO, written with the letter O, which does not parse as a
        ' number.
        opd.DataGridViewReceipt.Rows(0).Cells("amount").Value = "2OO"
        opd.ButtonRefreshReceipt.PerformClick()
        ' After the refresh, the gross box and the total box must agree, and the amount message
        ' must be shown.
        Assert.That(opd.txtreceipttotalamt.Text, [Is].EqualTo(opd.TextBoxTotalAmount.Text))
        Assert.That(Ui.Messages, Has.Member("Please enter proper amount"))
    End Sub

    ''' <summary>A user made in User Management has no defaultdata row; OPD offers such a user every doctor.</summary>
    <Test>
    Public Sub OpdListsEveryDoctorToAUserWithoutADefaultDoctor()
        Dim doctor As String = Masters(Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim opd As gp.OPD = OpenOpd()
        ' The user name is switched after OPD opened, then filldoctor refills the cleared doctor
        ' list for that user.
        Global.My.MyProject.Forms.MDIMain.lbluname.Text = "clerk"
        Try
            opd.cmbdoctor.Items.Clear()
            opd.filldoctor()
            Assert.That(opd.cmbdoctor.Items.Cast(Of Object).Select(Function(i) i.ToString()), Has.Member(doctor))
        Finally
            ' admin is restored even on failure, so later tests run as the admin user.
            Global.My.MyProject.Forms.MDIMain.lbluname.Text = "admin"
        End Try
    End Sub

End Class
