Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Job 12: the Summary menu's reports, each over a date range: the rows of the range are listed
''' and the others are not. Dates are dd-MM-yyyy text, so the data holds a row of 10-03-2018, which
''' a text comparison would place inside 01-03-2019 .. 31-03-2019.
''' </summary>
<TestFixture>
Public Class SummaryTests

    ''' <summary>
    ''' Six hex characters of a fresh GUID, appended to every name the seed writes, so the
    ''' assertions find this run's rows by substring even when earlier runs or other fixtures left
    ''' rows with the same base names in the shared database.
    ''' </summary>
    Private Shared ReadOnly g As String = Guid.NewGuid().ToString("N").Substring(0, 6)
    ''' <summary>
    ''' The one range that Show puts into every screen's pickers: 1 to 31 March 2019, which holds
    ''' only visits 0 and 4 of the seed.
    ''' </summary>
    Private Shared ReadOnly d1 As New Date(2019, 3, 1), d2 As New Date(2019, 3, 31)
    ''' <summary>
    ''' Set once in Seed; visit v gets receipt number firstReceipt + v, and the COP test takes
    ''' firstReceipt + 10 and + 11, so the numbers never collide.
    ''' </summary>
    Private Shared firstReceipt As Long

    ' Ina registers in the range, Oskar before it (and visits again in it), Yara on 10-03-2018, Dee after it.
    <OneTimeSetUp>
    Public Sub Seed()
        ' Starts 1000 above the highest receipt number already stored, with isnull giving 0 on an
        ' empty table, so the numbers are new; e.g. a max of 57 gives 1057, the seed uses
        ' 1057..1061 and the COP test uses 1067 and 1068.
        firstReceipt = CLng(Db.Scalar("select isnull(max(receiptno), 0) + 1000 from receiptdetails"))
        ' Two doctors in two departments: DrA takes visits 0 and 2, DrB takes visits 1, 3 and 4,
        ' so department and doctor screens split the in-range total 750 into 500 and 250.
        Db.Exec("insert into doctmast (name, department) values (@p0, @p1)", "DrA " & g, "DeptA " & g)
        Db.Exec("insert into doctmast (name, department) values (@p0, @p1)", "DrB " & g, "DeptB " & g)
        Db.Exec("insert into refmast (name) values (@p0)", "Ref " & g)
        ' A 10 percent COP for the referral Ina and Yara share; Ina's in-range receipt of 500
        ' therefore yields the 50 that the referred COP assertion expects.
        Db.Exec("insert into referralcop (referral, type_cop, value_cop) values (@p0, 'Percentage', '10')", "Ref " & g)
        ' Columns are name, registration date, gender, area, city, other allergy, drug allergy,
        ' smoke and referred by; the area, city and both allergies get the suffix g when inserted,
        ' while gender, smoke and referred by are stored as given.
        Dim patients(,) As String = {{"Ina", "05-03-2019", "Female", "North", "Pune", "Dust", "Penicillin", "Yes", "Ref " & g},
            {"Oskar", "28-02-2019", "Male", "South", "Mumbai", "Pollen", "Sulfa", "No", ""},
            {"Yara", "10-03-2018", "Female", "North", "Pune", "Pollen", "Aspirin", "Yes", "Ref " & g},
            {"Dee", "01-04-2019", "Male", "West", "Pune", "Mold", "Ibuprofen", "Yes", ""}}
        ' Holds the four new patient ids, indexed like the rows of patients and like the first
        ' column of visits.
        Dim pid(3) As Object
        For i As Integer = 0 To 3
            Db.Exec("insert into patientmast (patientname, regdate, gender, area, citytownvillage, allergy, allergym, smoke, alcohol, drugabuse, refby) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, 'No', 'No', @p8)",
                    patients(i, 0) & " " & g, patients(i, 1), patients(i, 2), patients(i, 3) & " " & g, patients(i, 4) & " " & g,
                    patients(i, 5) & " " & g, patients(i, 6) & " " & g, patients(i, 7), patients(i, 8))
            ' The name carries this run's suffix, so the max id of that name is the row just
            ' inserted.
            pid(i) = Db.Scalar("select max(id) from patientmast where patientname=@p0", patients(i, 0) & " " & g)
        Next
        ' Visits: patient, date, New/Old, doctor, diagnosis, BMI, amount, paid, medicine, quantity.
        Dim visits(,) As Object = {{0, "05-03-2019", "New", "DrA", "Flu", 22.5, 500, 400, "Para", 10},
            {1, "28-02-2019", "New", "DrB", "Sprain", 31.0, 700, 700, "Para", 6},
            {2, "10-03-2018", "New", "DrA", "Flu", 17.0, 900, 900, "Amox", 15},
            {3, "01-04-2019", "New", "DrB", "Eczema", 26.0, 1100, 1000, "Amox", 9},
            {1, "28-03-2019", "Old", "DrB", "Sprain", 30.0, 250, 250, "Amox", 3}}
        ' Visit 0 is Ina's first visit, 1 is Oskar's first visit (in February), 2 is Yara's
        ' (2018), 3 is Dee's (April), and 4 is Oskar's follow-up on 28-03-2019; only visits 0 and
        ' 4 fall in the range, giving amount 500 + 250 = 750, paid 400 + 250 = 650 and unpaid 100.
        For v As Integer = 0 To 4
            Dim p As Object = pid(CInt(visits(v, 0)))
            Dim doctor As String = visits(v, 3) & " " & g
            Dim doctorid As Object = Db.Scalar("select id from doctmast where name=@p0", doctor)
            Db.Exec("insert into visitdetails (visitdate, visit, patientid, visitfianldiagnosis, refferedto, bmi, visittime, doctor, doctorid) values (@p0, @p1, @p2, @p3, @p4, @p5, '10:30', @p6, @p7)",
                    visits(v, 1), visits(v, 2), p, visits(v, 4) & " " & g, "To " & g, visits(v, 5), doctor, doctorid)
            ' Each patient's visits are inserted in order, so the max id for the patient is the
            ' visit just written; Oskar's follow-up (v = 4) gets a higher id than his first visit.
            Dim vid As Object = Db.Scalar("select max(id) from visitdetails where patientid=@p0", p)
            Dim amount As Integer = CInt(visits(v, 6)), paid As Integer = CInt(visits(v, 7))
            ' Visit 0's receipt gets two lines under one receipt number, Consultation at 500 - 200
            ' = 300 and Dressing at 200, and both lines carry the receipt's total of 500, paid 400
            ' and unpaid 100; each other visit gets a single Consultation line for its whole
            ' amount. Reports that must count a receipt once are checked against this.
            For Each line As String In If(v = 0, {"Consultation", "Dressing"}, {"Consultation"})
                ' The gross amount reuses @p5, the total amount, and the discount is 0.
                Db.Exec("insert into receiptdetails (receiptno, visitid, patientid, description, amount, totalamount, paid, unpaid, visitdate, doctorid, username, grossamount, discount) " &
                        "values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p5, 0)",
                        firstReceipt + v, vid, p, line, If(line = "Dressing", 200, amount - If(v = 0, 200, 0)), amount, paid, amount - paid, visits(v, 1), doctorid, "user " & g)
            Next
            ' The quantity is stored as text in total, and price is the quantity times 2, so Ina's
            ' Para row is 10 and 20 and Oskar's follow-up Amox row is 3 and 6, as the
            ' medicine-sale assertions expect; mid is filled later, by the medicine loop.
            Db.Exec("insert into prescriptiondetails (patientid, visitid, medicinename, type, total, price) values (@p0, @p1, @p2, 'TAB', @p3, @p4)",
                    p, vid, visits(v, 8) & " " & g, CStr(visits(v, 9)), CInt(visits(v, 9)) * 2)
            ' Every visit except Oskar's first gets a Lab row, so the range's two visits count 2
            ' for the investigator.
            If v <> 1 Then Db.Exec("insert into investigationdata (pid, visitid, investigator) values (@p0, @p1, @p2)", p, vid, "Lab " & g)
            ' Every OPD save writes an inpatient row; only visit 4's has an admission date.
            Db.Exec("insert into inpatient (patientid, visitid, doa, doo, dod) values (@p0, @p1, @p2, '', '')", p, vid, If(v = 4, visits(v, 1), ""))
        Next
        ' Ina's outstanding payment falls inside the range and Yara's (next line) falls in 2018;
        ' the patient id is written as text.
        Db.Exec("insert into paidunpaid (paid, unpaid, pdate, pid) values (100, 0, '20-03-2019', @p0)", CStr(pid(0)))
        Db.Exec("insert into paidunpaid (paid, unpaid, pdate, pid) values (50, 0, '10-03-2018', @p0)", CStr(pid(2)))
        ' Para is bought on 03-03-2019 (qty 100) and Amox on 10-03-2018 (qty 50), the date a text
        ' comparison would wrongly admit to the purchase summary.
        For Each m As String() In {New String() {"Para", "03-03-2019", "100"}, New String() {"Amox", "10-03-2018", "50"}}
            ' Each medicine gets a master row whose id is then written into the prescriptions
            ' already seeded under that name, so this loop has to run after the visit loop.
            Db.Exec("insert into medicinemast (name, medicinetype) values (@p0, 'TAB')", m(0) & " " & g)
            Dim mid As Object = Db.Scalar("select max(id) from medicinemast where name=@p0", m(0) & " " & g)
            Db.Exec("update prescriptiondetails set mid=@p0 where medicinename=@p1", mid, m(0) & " " & g)
            Db.Exec("insert into purchasemedicine (medid, medicinename, type, purchasedate, purchaseqnt, purchaserate) values (@p0, @p1, 'TAB', @p2, @p3, 1)", mid, m(0) & " " & g, m(1), m(2))
        Next
    End Sub

    ''' <summary>
    ''' Before each test, Ui.Reset closes every open screen and clears the recorded messages, queued
    ''' answers and dialog handlers, so an assertion that Ui.Messages is empty sees only that test's
    ''' own message boxes.
    ''' </summary>
    <SetUp>
    Public Sub SetUp()
        Ui.Reset()
    End Sub

    ' Clicks a Summary menu item on the main window and returns the screen it opened.
    Private Shared Function Open(Of T As Form)(ByVal item As Func(Of gp.MDIMain, ToolStripMenuItem)) As T
        ' The My.Forms default instance of the main window; each helper call shows it and clicks
        ' one of its menu items.
        Dim main As gp.MDIMain = Global.My.MyProject.Forms.MDIMain
        main.lbluname.Text = "admin"
        main.Show()
        ' item picks the menu item from the window, and PerformClick raises its Click as a user's
        ' click would.
        item(main).PerformClick()
        ' The default 300 ms pump lets the opened screen load and lets the ticker answer any
        ' message box it raises.
        Ui.Pump()
        ' Returns Nothing when no form of type T is open, so a menu item that opened nothing fails
        ' at the caller's first member access.
        Return Ui.Open(Of T)()
    End Function

    ''' <summary>
    ''' Opens the Account hub, whose type and subtype combos and Show button choose the account
    ''' screens.
    ''' </summary>
    Private Shared Function Account() As gp.Summary
        Return Open(Of gp.Summary)(Function(m) m.AccountToolStripMenuItem)
    End Function

    ''' <summary>
    ''' Puts the range into a picker pair, then clicks: a Button by PerformClick, a GlassButton
    ''' (matched by type name) by calling its form's private handler of the name Name_Click, e.g.
    ''' GlassButton1_Click. Any other control, such as the hub form passed by the account tests,
    ''' only gets its dates set.
    ''' </summary>
    Private Shared Sub Show(ByVal from As DateTimePicker, ByVal [to] As DateTimePicker, ByVal button As Control)
        from.Value = d1
        [to].Value = d2
        If TypeOf button Is Button Then CType(button, Button).PerformClick()
        If button.GetType().Name = "GlassButton" Then Ui.CallPrivate(button.FindForm(), button.Name & "_Click", button, EventArgs.Empty)
        Ui.Pump(100)
    End Sub

    ''' <summary>
    ''' One string per grid row, with cell values joined by "|" and a null value giving an empty
    ''' field; e.g. Ina's daywise row begins "1|05-03-2019|500|400|100", and a row of five empty
    ''' cells reads "||||".
    ''' </summary>
    Private Shared Function Lines(ByVal grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)))).ToList()
    End Function

    ' The rows a report holds, as the Crystal stand-in exports them.
    Private Shared Function Report(ByVal viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer) As String
        Return Report(CType(viewer.ReportSource, ReportDocument))
    End Function

    Private Shared Function Report(ByVal rpt As ReportDocument) As String
        ' Exports the report's rows as character-separated values, so the assertions match
        ' comma-joined fragments of a row.
        Return New IO.StreamReader(rpt.ExportToStream(CrystalDecisions.Shared.ExportFormatType.CharacterSeparatedValues)).ReadToEnd()
    End Function

    ''' <summary>
    ''' Each name, with the suffix g added, must occur in at least one row and each outside name in
    ''' none; the bare name is the failure message. An empty in-range list makes the call check
    ''' exclusions only.
    ''' </summary>
    Private Shared Sub InRangeOnly(ByVal rows As IEnumerable(Of String), ByVal inRange() As String, ByVal outside() As String)
        For Each s As String In inRange
            Assert.That(rows, Has.Some.Contains(s & " " & g), s)
        Next
        For Each s As String In outside
            Assert.That(rows, Has.None.Contains(s & " " & g), s)
        Next
    End Sub

    ' Account > Summary > Daywise: the hub hands its range to the daywise screen; export.
    <Test>
    Public Sub AccountDaywiseSummaryTotalsTheReceiptsOfTheRangeAndExportsThem()
        ' Daywise: the hub's date range is handed on to the daywise screen it opens, so only the
        ' hub's pickers are set.
        Dim hub As gp.Summary = Account()
        hub.cmbtype.Text = "Summary"
        hub.cmbsubtype.Text = "Daywise"
        Show(hub.dtpd1, hub.dtpd2, hub.btnshow)
        Dim day As gp.FormDaywisesummary = Ui.Open(Of gp.FormDaywisesummary)()
        Dim rows As List(Of String) = Lines(day.dgvopdsummary)
        ' Ina's receipt appears as one row of 500 although it has two lines (300 + 200).
        Assert.That(rows, Has.Some.StartWith("1|05-03-2019|500|400|100"))
        Assert.That(rows, Has.Some.StartWith("2|28-03-2019|250|250|0"))
        ' The total row leaves the serial column blank: 500 + 250 = 750 amount, 400 + 250 = 650
        ' paid, 100 + 0 = 100 unpaid.
        Assert.That(rows, Has.Some.StartWith("|Total|750|650|100"))
        ' No row may fall in 2018, February or April; Yara's 10-03-2018 is the row a text
        ' comparison of dd-MM-yyyy would admit.
        Assert.That(String.Join(" ", rows), Does.Not.Contain("2018").And.Not.Contain("-02-2019").And.Not.Contain("-04-2019"))
        Assert.That(day.lbltotal.Text, [Is].EqualTo("750"))
        day.btnexport.PerformClick()
        ' The export writes comma-separated text to a file in the working directory despite the
        ' .xls name; the total line again starts with an empty field.
        Assert.That(IO.File.ReadAllText("daywiseaccountsummarydata.xls"), Does.Contain("05-03-2019,500,400,100").And.Contain(",Total,750,650,100"))
    End Sub

    ' Account: department, doctor, user and description screens, summary and detail.
    <Test>
    Public Sub AccountDepartmentDoctorUserAndDescriptionScreensFilterByRangeAndName()
        Dim hub As gp.Summary = Account()
        ' Sets the filters: all departments, doctor DrB for the doctor screens, this run's user,
        ' and doctor DrA for the description screens.
        hub.cmbdepart.Text = "All"
        hub.cmbemp.Text = "DrB " & g
        hub.ComboBoxUser.Text = "user " & g
        hub.ComboBoxDescriptionDoctor.Text = "DrA " & g
        hub.cmbdescription.Text = "All"
        ' Passing the hub as the control sets each section's from and to pickers without clicking
        ' anything; btnshow is clicked once per subtype below.
        Show(hub.DateTimePicker4, hub.DateTimePicker3, hub)
        Show(hub.DateTimePicker2, hub.DateTimePicker1, hub)
        Show(hub.DateTimePickerUser1, hub.DateTimePickerUser2, hub)
        Show(hub.DateTimePicker6, hub.DateTimePicker5, hub)
        For Each pick As String In {"Summary|Departmentwise", "Viewdetails|Doctorwise", "Summary|Userwise", "Viewdetails|Description"}
            hub.cmbtype.Text = pick.Split("|"c)(0)
            hub.cmbsubtype.Text = pick.Split("|"c)(1)
            hub.btnshow.PerformClick()
            Ui.Pump(100)
        Next
        ' DeptA totals Ina's visit with DrA (500) and DeptB totals Oskar's follow-up with DrB
        ' (250).
        Assert.That(Lines(Ui.Open(Of gp.opddepartment_summary)().dgvopdsummary), Has.Some.EqualTo("DeptA " & g & "|500").And.Some.EqualTo("DeptB " & g & "|250"))
        Dim doctor As List(Of String) = Lines(Ui.Open(Of gp.doctoropddetails)().dgvopdsummary)
        ' DrB's in-range visit is only Oskar's follow-up; Dee is DrB's too but visits in April,
        ' and Ina's visit is DrA's.
        InRangeOnly(doctor, {"Oskar"}, {"Ina", "Yara", "Dee"})
        Ui.Open(Of gp.doctoropddetails)().btnexport.PerformClick()
        Assert.That(IO.File.ReadAllText("doctorwise_opd_detail.xls"), Does.Contain("Oskar " & g))
        ' The same user wrote every receipt, so the user summary splits by doctor: 500 for DrA and
        ' 250 for DrB.
        Assert.That(Lines(Ui.Open(Of gp.FormUserwiseSummary)().dgvopdsummary), Has.Some.StartWith("user " & g & "|500|DrA").And.Some.StartWith("user " & g & "|250|DrB"))
        Dim description As List(Of String) = Lines(Ui.Open(Of gp.descriptiondetail)().dgvopdsummary)
        ' The fourth field holds the receipt line's description; DrA's only in-range receipt is
        ' Ina's, with its Consultation and Dressing lines, and Yara's 2018 line is excluded.
        Assert.That(description.Where(Function(r) r.Contains(g)).Select(Function(r) r.Split("|"c)(3)), [Is].EquivalentTo({"Consultation", "Dressing"}))
        Assert.That(Ui.Messages, [Is].Empty)
    End Sub

    ' Department, doctor, description, user and payment mode screens, summary and detail: the
    ' label above the grid shows the grid's Total once.
    <Test>
    Public Sub AccountScreensLabelTheirGridsTotalOnce()
        Dim hub As gp.Summary = Account()
        ' Every filter is All, so each screen lists the whole range and its total row is
        ' non-empty.
        For Each combo As ComboBox In {hub.cmbdepart, hub.cmbemp, hub.ComboBoxUser, hub.ComboBoxDescriptionDoctor, hub.cmbdescription, hub.ComboBoxPaymentMode}
            combo.Text = "All"
        Next
        Show(hub.DateTimePicker4, hub.DateTimePicker3, hub)
        Show(hub.DateTimePicker2, hub.DateTimePicker1, hub)
        Show(hub.DateTimePickerUser1, hub.DateTimePickerUser2, hub)
        Show(hub.DateTimePicker6, hub.DateTimePicker5, hub)
        Show(hub.DateTimePicker8, hub.DateTimePicker7, hub)
        ' Each subtype's summary and detail screen, with the column its label totals.
        Dim screens(,) As Object = {{"Departmentwise", GetType(gp.opddepartment_summary), "amount", GetType(gp.deptopdsummary_detail), "amount"},
            {"Doctorwise", GetType(gp.doctoropsummary), "amount", GetType(gp.doctoropddetails), "amount"},
            {"Description", GetType(gp.descriptionsummary), "amount", GetType(gp.descriptiondetail), "amount"},
            {"Userwise", GetType(gp.FormUserwiseSummary), "amount", GetType(gp.FormUserwiseDetail), "totalamount"},
            {"Paymentmode", GetType(gp.FormPaymentmodeSummary), "amount", GetType(gp.FormPaymentmodedetail), "paid"}}
        For i As Integer = 0 To screens.GetUpperBound(0)
            hub.cmbsubtype.Text = CStr(screens(i, 0))
            For Each t As Integer In {1, 3}
                hub.cmbtype.Text = If(t = 1, "Summary", "Viewdetails")
                hub.btnshow.PerformClick()
                Ui.Pump(100)
                Dim screen As Type = CType(screens(i, t), Type)
                ' First throws when btnshow opened no screen of that type, and the failure names
                ' nothing, unlike the assertions below.
                Dim f As Form = Application.OpenForms.Cast(Of Form)().First(Function(o) o.GetType() Is screen)
                Dim grid As DataGridView = CType(f.Controls.Find("dgvopdsummary", True)(0), DataGridView)
                ' The total row is the first row with any cell holding the string Total; Equals is
                ' false for a non-string value.
                Dim total As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) "Total".Equals(c.Value)))
                ' Val reads the leading number of the text and gives 0 for empty or non-numeric
                ' text.
                Dim sum As Double = Val(Convert.ToString(total.Cells(CStr(screens(i, t + 1))).Value))
                ' A sum above zero keeps the label check from passing as 0 = 0 on an empty grid.
                Assert.That(sum, [Is].GreaterThan(0), f.Name)
                ' A label that added the total row to the rows it sums would read double, e.g.
                ' 1500 against a total of 750.
                Assert.That(Val(f.Controls.Find("lbltotal", True)(0).Text), [Is].EqualTo(sum), f.Name)
            Next
        Next
    End Sub

    ' Monthwise and yearwise receipts group by the year chosen, not by a date range.
    <Test>
    Public Sub MonthwiseAndYearwiseReceiptsGroupByTheChosenYear()
        Dim hub As gp.Summary = Account()
        hub.cmbtype.Text = "Summary"
        ' Both subtype screens are opened from the hub before one pump; each then takes a year,
        ' not the range.
        For Each subtype As String In {"Monthwise", "Yearwise"}
            hub.cmbsubtype.Text = subtype
            hub.btnshow.PerformClick()
        Next
        Ui.Pump()
        Dim month As gp.FormMonthwiseReceipt = Ui.Open(Of gp.FormMonthwiseReceipt)()
        month.ComboBoxYear.Text = "2019"
        month.ButtonShow.PerformClick()
        ' February holds Oskar's first visit (700), March holds 500 + 250 = 750, and April holds
        ' Dee's 1100.
        Assert.That(Lines(month.dgvaccount), Has.Some.StartWith("February-2019|700").And.Some.StartWith("March-2019|750").And.Some.StartWith("April-2019|1100"))
        Assert.That(Lines(month.dgvaccount), Has.None.Contains("2018"))
        Dim year As gp.FormYearwiseReceipt = Ui.Open(Of gp.FormYearwiseReceipt)()
        year.ComboBoxYear.Text = "2018"
        year.ButtonShow.PerformClick()
        ' The only 2018 receipt is Yara's 900, so the year row and the total row both read 900.
        Assert.That(Lines(year.dgvaccount)(0), Does.StartWith("2018|900"))
        Assert.That(Lines(year.dgvaccount)(1), Does.StartWith("Total|900"))
    End Sub

    ' TotalReceived: receipts paid and outstanding amounts paid within the range.
    <Test>
    Public Sub TotalReceivedAddsReceiptsAndOutstandingPaymentsOfTheRange()
        Dim f As gp.todaycollection = Open(Of gp.todaycollection)(Function(m) m.TotalReceivedToolStripMenuItem)
        Show(f.dtpf1, f.dtpf2, f.btnshow)
        ' The receipts list holds Ina's visit and Oskar's March follow-up; the next line checks
        ' that Oskar's February receipt is absent.
        InRangeOnly(Lines(f.dgvreceipt), {"Ina", "Oskar"}, {"Yara", "Dee"})
        Assert.That(Lines(f.dgvreceipt), Has.None.Contains("28-02-2019"))
        ' The second list holds outstanding payments: Ina's 100 on 20-03-2019 lies in the range
        ' and Yara's on 10-03-2018 does not.
        InRangeOnly(Lines(f.dgvoutpayment), {"Ina"}, {"Yara"})
        Assert.That(Ui.Messages, [Is].Empty, "the second list is filled too")
        ' The third label equals the receipts total plus the outstanding total; CInt throws on a
        ' label that isn't numeric.
        Assert.That(CInt(f.LabelTotal3.Text), [Is].EqualTo(CInt(f.labeltotal1.Text) + CInt(f.LabelTotal2.Text)))
    End Sub

    ' New/follow-up collection: a receipt on the registration day is new, later ones follow-ups.
    <Test>
    Public Sub NewFollowupCollectionSplitsTheRangesReceiptsByRegistrationDay()
        Dim hub As gp.Summary = Account()
        hub.cmbtype.Text = "Viewdetails"
        ' The hub only opens the screen; the range is then set on the screen's own pickers.
        hub.cmbsubtype.Text = "NewFollowup"
        hub.btnshow.PerformClick()
        Ui.Pump()
        Dim f As gp.NewFollowCollection = Ui.Open(Of gp.NewFollowCollection)()
        Show(f.dtpf1, f.dtpf2, f.btnshow)
        ' Ina's receipt date 05-03-2019 equals her registration date, so it is new; Oskar's March
        ' receipt is later than his 28-02-2019 registration.
        InRangeOnly(Lines(f.dgvreceipt), {"Ina"}, {"Oskar", "Yara", "Dee"})
        ' The second grid holds follow-ups: Oskar's 28-03-2019 receipt, and not his
        ' registration-day receipt of 28-02-2019.
        InRangeOnly(Lines(f.dgvoutpayment), {"Oskar"}, {"Ina", "Yara", "Dee"})
        Assert.That(Lines(f.dgvoutpayment), Has.None.StartWith("28-02-2019"))
    End Sub

    ' Referred account (by RefBy) and the referral COP, both over visit dates.
    <Test>
    Public Sub ReferredAccountAndReferralCopListTheReferredPatientsOfTheRange()
        Dim hub As gp.Summary = Account()
        hub.cmbtype.Text = "Summary"
        hub.cmbsubtype.Text = "Referred"
        hub.cmbreferred.Text = "Ref " & g
        Show(hub.dtreferredfrom, hub.dtreferredto, hub.btnshow)
        ' Ina and Yara name this referral; Yara's visit is in 2018, and Oskar names no referral.
        InRangeOnly(Lines(Ui.Open(Of gp.opd_referred_account)().dgvreferred), {"Ina"}, {"Yara", "Oskar"})
        hub.cmbsubtype.Text = "ReferredCOP"
        hub.btnshow.PerformClick()
        Ui.Pump()
        Dim cop As gp.copsummary = Ui.Open(Of gp.copsummary)()
        ' The COP combo must hold the referral as soon as the screen opens, before any button is
        ' clicked.
        Assert.That(cop.ComboBoxCOP.Items, Has.Member("Ref " & g), "the referrals are listed on opening")
        cop.ComboBoxCOP.Text = "Ref " & g
        cop.ComboBoxDept.Text = "All"
        Show(cop.dtpfrom, cop.dtpto, cop.Button1)
        Dim rows As List(Of String) = Lines(cop.dgvrefercop)
        ' Fields are referral, patient, visit date and COP: 10 percent of Ina's total of 500 is
        ' 50.
        Assert.That(rows, Has.Some.EqualTo("Ref " & g & "|Ina " & g & "|05-03-2019|50"))
        Assert.That(rows, Has.None.Contains("Yara"))
        Assert.That(rows, Has.Some.EqualTo("||Total|50"))
        Assert.That(Ui.Messages, [Is].Empty)
    End Sub

    ' COP of all referrals: each referral's own type and rate apply, fractions kept.
    <Test>
    Public Sub ReferralCopOfAllReferralsAppliesEachReferralsOwnType()
        ' A fixed Value referral and a Percentage referral with a fractional rate, both new to
        ' this run.
        Dim refs(,) As String = {{"RefV", "Value", "75"}, {"RefP", "Percentage", "12.5"}}
        For i As Integer = 0 To 1
            Db.Exec("insert into referralcop (referral, type_cop, value_cop) values (@p0, @p1, @p2)", refs(i, 0) & " " & g, refs(i, 1), refs(i, 2))
            Db.Exec("insert into patientmast (patientname, regdate, refby) values (@p0, '15-06-2011', @p1)", "Pat" & refs(i, 0) & " " & g, refs(i, 0) & " " & g)
            ' Bare receipts of 300 in June 2011, a month no other seeded row uses; the numbers
            ' firstReceipt + 10 and + 11 lie above the five Seed used.
            Db.Exec("insert into receiptdetails (receiptno, patientid, visitdate, totalamount) values (@p0, @p1, '15-06-2011', 300)",
                    firstReceipt + 10 + i, Db.Scalar("select max(id) from patientmast where patientname=@p0", "Pat" & refs(i, 0) & " " & g))
        Next
        Dim hub As gp.Summary = Account()
        hub.cmbtype.Text = "Summary"
        hub.cmbsubtype.Text = "ReferredCOP"
        hub.btnshow.PerformClick()
        Ui.Pump()
        Dim cop As gp.copsummary = Ui.Open(Of gp.copsummary)()
        cop.ComboBoxCOP.Text = "All"
        cop.ComboBoxDept.Text = "All"
        ' The range here is June 2011, not d1 to d2, so the pickers are set directly rather than
        ' through Show.
        cop.dtpfrom.Value = New Date(2011, 6, 1)
        cop.dtpto.Value = New Date(2011, 6, 30)
        cop.Button1.PerformClick()
        Ui.Pump(100)
        Dim rows As List(Of String) = Lines(cop.dgvrefercop)
        ' A Value referral's COP is its value, 75, whatever the amount.
        Assert.That(rows, Has.Some.EqualTo("RefV " & g & "|PatRefV " & g & "|15-06-2011|75"))
        ' 12.5 percent of 300 is 37.5; the fraction is kept, not rounded.
        Assert.That(rows, Has.Some.EqualTo("RefP " & g & "|PatRefP " & g & "|15-06-2011|37.5"))
        ' The label sums the rows: 75 + 37.5 = 112.5.
        Assert.That(cop.LabelCOP.Text, [Is].EqualTo("112.5"))
    End Sub

    ' OPD Data types 1 to 4: four views of the range's visits.
    <Test>
    Public Sub OpdDataTypesListTheVisitsOfTheRange()
        Dim t1 As gp.showall = Open(Of gp.showall)(Function(m) m.Type1ToolStripMenuItem)
        Show(t1.date1, t1.date2, t1.btnshow)
        ' A column missing from the view would show up as a message box.
        Assert.That(Ui.Messages, [Is].Empty, "every column type 1 reads is in its view")
        InRangeOnly(Lines(t1.dgvpatientdata), {"Ina", "Oskar"}, {"Yara", "Dee"})
        Dim t2 As gp.VisitRecord2 = Open(Of gp.VisitRecord2)(Function(m) m.Type2ToolStripMenuItem)
        t2.cmbdoctor.Text = "All"
        Show(t2.date1, t2.date2, t2.btnshow)
        InRangeOnly(Lines(t2.DataGridView1), {"Ina", "Oskar"}, {"Yara", "Dee"})
        Dim t3 As gp.visitrecord = Open(Of gp.visitrecord)(Function(m) m.Type3ToolStripMenuItem)
        ' With doctor DrB, only Oskar's follow-up is in range; Dee is DrB's patient but visits in
        ' April.
        t3.cmbdoctor.Text = "DrB " & g
        Show(t3.date1, t3.date2, t3.btnshow)
        InRangeOnly(Lines(t3.grdpatientdetails), {"Oskar"}, {"Ina", "Yara", "Dee"})
        Dim t4 As gp.FormOPDDataType4 = Open(Of gp.FormOPDDataType4)(Function(m) m.ToolStripMenuItem6)
        Show(t4.date1, t4.date2, t4.btnshow)
        InRangeOnly(Lines(t4.dgvsummary), {"Ina", "Oskar"}, {"Yara", "Dee"})
        ' Ina's row carries her diagnosis, and its amount 500 is followed directly by the medicine
        ' Para.
        Assert.That(Lines(t4.dgvsummary).First(Function(r) r.Contains("Ina")), Does.Contain("Flu " & g).And.Contain("|500|Para " & g))
        Assert.That(Ui.Messages, [Is].Empty)
    End Sub

    ' OPD new/old, OPD data details (gender and new/old) and OPD/IPD counts.
    <Test>
    Public Sub OpdNewOldDetailsAndIpdCountTheVisitsOfTheRange()
        Dim nf As gp.NewFollowVisitForm = Open(Of gp.NewFollowVisitForm)(Function(m) m.OPDToolStripMenuItem2)
        nf.cmbdoctor.Text = "All"
        ' Followup keeps the Old visits, so only Oskar's 28-03 visit shows and not Ina's New one.
        nf.ComboBox1.Text = "Followup"
        Show(nf.date1, nf.date2, nf.btnshow)
        InRangeOnly(Lines(nf.DataGridView1), {"Oskar"}, {"Ina", "Yara", "Dee"})
        Dim details As gp.FormOPDMaleFemaleTotal = Open(Of gp.FormOPDMaleFemaleTotal)(Function(m) m.OPDMaleFemaleTotalToolStripMenuItem)
        ' Both screens are opened and filled before the assertions, so they check two open screens
        ' side by side.
        Show(details.date1, details.date2, details.btnshow)
        Dim ipd As gp.FormOPDIPDData = Open(Of gp.FormOPDIPDData)(Function(m) m.OPDIPDDataToolStripMenuItem)
        Show(ipd.date1, ipd.date2, ipd.btnshow)
        ' Exactly two groups: Ina counts as Female New and Oskar's follow-up as Male Old; Yara's
        ' Female New visit is in 2018.
        Assert.That(Lines(details.dgvsummary), [Is].EquivalentTo({"Female|New|1", "Male|Old|1"}))
        ' Per visit date, the visits and the inpatient rows with an admission date, in date order:
        ' 05-03 has none, and 28-03 has visit 4's.
        Assert.That(Lines(ipd.dgvsummary), [Is].EqualTo({"05-03-2019|1|0", "28-03-2019|1|1"}))
        Assert.That(Ui.Messages, [Is].Empty)
    End Sub

    ' Patient wise: area-wise receipts of the range, city-wise patients, registration list.
    <Test>
    Public Sub PatientWiseReportsAreaCityAndRegistration()
        Dim area As gp.FormAreawiseSummary = Open(Of gp.FormAreawiseSummary)(Function(m) m.AreawiseToolStripMenuItem)
        Show(area.date1, area.date2, area.btnshow)
        Dim rows As List(Of String) = Lines(area.dgvsummary)
        ' Fields are area, count, amount, paid and unpaid: North holds Ina's 500/400/100, since
        ' Yara, also North, is out of range; South holds Oskar's 250/250/0.
        Assert.That(rows, Has.Some.EqualTo("North " & g & "|1|500|400|100").And.Some.EqualTo("South " & g & "|1|250|250|0"))
        Assert.That(rows, Has.None.Contains("West " & g))
        Dim city As gp.city_graph_rpt = Open(Of gp.city_graph_rpt)(Function(m) m.ToolStripMenuItem1)
        ' The city report takes no range: Ina, Yara and Dee live in this run's Pune, so three
        ' lines name it.
        Assert.That(Report(city.CrystalReportViewer1).Split({vbLf}, StringSplitOptions.None).Count(Function(l) l.Contains("Pune " & g)), [Is].EqualTo(3))
        Dim reg As gp.frmpatientdetails = Open(Of gp.frmpatientdetails)(Function(m) m.RegistrationToolStripMenuItem)
        reg.patientcmb.Text = "Dee " & g
        ' fillreport is called directly after picking the patient, so the report holds Dee only.
        reg.fillreport()
        Assert.That(Report(reg.CrystalReportViewer1), Does.Contain("Dee " & g).And.Not.Contain("Ina " & g))
    End Sub

    ' Drug and Other open the one allergy screen on the two allergy columns.
    <Test>
    Public Sub AllergySummaryCountsPatientsRegisteredInTheRangeByDrugOrOtherAllergy()
        Dim drug As gp.FormAllergySummary = Open(Of gp.FormAllergySummary)(Function(m) m.DrugToolStripMenuItem)
        Show(drug.date1, drug.date2, drug.btnshow)
        ' The Drug item opens the allergy screen under the drug title.
        Assert.That(drug.Text, [Is].EqualTo("Drug Allergy Summary"))
        ' The range applies to registration dates: Ina's Penicillin counts, while Oskar's Sulfa,
        ' registered 28-02-2019, does not; Dust is the other column's value.
        InRangeOnly(Lines(drug.dgvsummary), {"Penicillin"}, {"Sulfa", "Aspirin", "Ibuprofen", "Dust"})
        ' Closing matters: Ui.Open returns the first open screen of a type, and both menu items
        ' open the same type.
        drug.Close()
        Dim other As gp.FormAllergySummary = Open(Of gp.FormAllergySummary)(Function(m) m.OtherToolStripMenuItem)
        Show(other.date1, other.date2, other.btnshow)
        ' The Other item reads the other column: Ina's Dust, not her Penicillin.
        InRangeOnly(Lines(other.dgvsummary), {"Dust"}, {"Pollen", "Mold", "Penicillin"})
    End Sub

    ' BMI of the range's visits with its band.
    <Test>
    Public Sub BmiSummaryBandsTheVisitsOfTheRange()
        Dim f As gp.FormBMISummary = Open(Of gp.FormBMISummary)(Function(m) m.BMIToolStripMenuItem)
        Show(f.date1, f.date2, f.btnshow)
        Dim rows As List(Of String) = Lines(f.dgvsummary)
        ' Ina's 22.5 bands as Normal.
        Assert.That(rows.First(Function(r) r.Contains("Ina " & g)), Does.EndWith("|22.5|Normal"))
        ' Oskar's in-range BMI is his follow-up's 30, shown without decimals and banded Obese; his
        ' first visit's 31 is in February.
        Assert.That(rows.First(Function(r) r.Contains("Oskar " & g)), Does.EndWith("|30|Obese"))
        InRangeOnly(rows, {}, {"Yara", "Dee"})
    End Sub

    ' Medicine sale per day and per medicine (VIEW1, VIEW2), with its total row and export.
    <Test>
    Public Sub MedicineSaleListsTheRangesMedicinesPerDayOrPerMedicine()
        Dim f As gp.sale_medicine_summary = Open(Of gp.sale_medicine_summary)(Function(m) m.MedicineSummeryToolStripMenuItem)
        Assert.That(Ui.Messages, [Is].Empty, "opening sets today's dates without an error")
        f.ComboBox1.Text = "VIEW1"
        f.cmbmedicine.Text = "All"
        Show(f.dtpd1, f.dtpd2, f.Button1)
        ' VIEW1 lists per medicine and day: name, type, date, quantity and price, e.g. Para on
        ' 05-03-2019 with 10 and 20.
        Assert.That(Lines(f.dgvmedicine), Has.Some.EqualTo("Para " & g & "|TAB|05-03-2019|10|20").And.Some.EqualTo("Amox " & g & "|TAB|28-03-2019|3|6"))
        ' Oskar's February Para and the 2018 Amox are excluded.
        Assert.That(Lines(f.dgvmedicine), Has.None.Contains("2018").And.None.Contains("-02-2019"))
        f.ComboBox1.Text = "VIEW2"
        f.cmbmedicine.Text = "Amox " & g
        Show(f.dtpd1, f.dtpd2, f.Button1)
        ' VIEW2 for Amox leaves the date empty, and only Oskar's follow-up (3 and 6) counts; the
        ' grid ends in a total row and one blank row.
        Assert.That(Lines(f.dgvmedicine), [Is].EqualTo({"Amox " & g & "|TAB||3|6", "|Total||3|6", "||||"}))
        f.btnexport.PerformClick()
        Assert.That(IO.File.ReadAllText("sale_medicine.xls"), Does.Contain("Amox " & g & ",TAB,,3,6"))
    End Sub

    ' Medicine purchase summary (a Crystal report) and current stock (given against bought).
    <Test>
    Public Sub MedicinePurchaseSummaryReportsTheRangesPurchasesAndStockListsWhatWasGiven()
        Dim f As gp.purchasemedicinesummary = Open(Of gp.purchasemedicinesummary)(Function(m) m.MedicinePurchaseSummaryToolStripMenuItem)
        Show(f.DateTimePicker1, f.DateTimePicker2, f.btnmed_pur)
        Dim text As String = Report(f.CrystalReportViewer1)
        ' Para's purchase of 03-03-2019 is in range; Amox's of 10-03-2018 is not, though a text
        ' comparison would admit it.
        Assert.That(text, Does.Contain(",Para " & g & ",TAB,100").And.Not.Contain("Amox " & g))
        ' The exported header gives the end of the range before its start.
        Assert.That(text, Does.Contain("31-03-2019,01-03-2019,1"), "the report's header range")
        Dim stock As gp.currentstock = Open(Of gp.currentstock)(Function(m) m.CurrentStockToolStripMenuItem)
        Dim lines As String() = Report(stock.CrystalReportViewer1).Split({vbLf}, StringSplitOptions.None)
        ' The stock report has no range: Para was prescribed 10 to Ina and 6 to Oskar's first
        ' visit, and each row sets that against the 100 bought.
        Assert.That(lines.Where(Function(l) l.StartsWith("Para " & g & ",")).Select(Function(l) l.Split(","c)(1) & "/" & l.Split(","c)(3)), [Is].EquivalentTo({"10/100", "6/100"}))
    End Sub

    ' Provisional diagnosis: the chosen diagnoses counted over the range.
    <Test>
    Public Sub DiagnosisSummaryCountsTheChosenDiagnosesInTheRange()
        ' The screen reads each diagnosis as text, as the OPD writes it; other tests' bare visit rows have none.
        Db.Exec("update visitdetails set visitfianldiagnosis='' where visitfianldiagnosis is null")
        ' The screen is opened after the blanking above, because the screen reads every diagnosis
        ' as text as soon as it opens.
        Dim f As gp.Dignosissummary = Open(Of gp.Dignosissummary)(Function(m) m.FinalDiagnosisToolStripMenuItem)
        ' Flu and Sprain are chosen in turn through the screen's private PictureBox2 click
        ' handler.
        For Each d As String In {"Flu", "Sprain"}
            f.ComboBox1.Text = d & " " & g
            Ui.CallPrivate(f, "PictureBox2_Click", f.PictureBox2, EventArgs.Empty)
        Next
        ' GlassButton1 takes Show's reflection path, calling GlassButton1_Click.
        Show(f.date1, f.Date2, f.GlassButton1)
        Dim summary As String = Report(f.CrystalReportViewer3)
        ' Each chosen diagnosis counts 1 in range: Flu is Ina's visit, with Yara's 2018 visit
        ' excluded, and Sprain is Oskar's follow-up, with his February visit excluded.
        Assert.That(summary, Does.Contain(",1,Flu " & g & ",").And.Contain(",1,Sprain " & g & ","))
        ' The detail report lists Ina; Eczema is Dee's April diagnosis and wasn't chosen.
        Assert.That(Report(f.CrystalReportViewer2), Does.Contain("Ina " & g).And.Not.Contain("Yara " & g).And.Not.Contain("Eczema"))
    End Sub

    ' Referring analysis: "referred to" counts of the range's visits.
    <Test>
    Public Sub ReferringAnalysisCountsTheReferralsOfTheRange()
        Dim f As gp.Report_of_Reffering = Open(Of gp.Report_of_Reffering)(Function(m) m.ReferredToolStripMenuItem)
        f.ComboBox1.Text = "Referred To"
        f.rdbsummary.Checked = True
        Show(f.dtpfrom, f.dtpto, f.Button1)
        Dim rpt As ReportDocument = CType(f.CrystalReportViewer1.ReportSource, ReportDocument)
        ' Every seeded visit names To g, so the report's dates show which visits were kept: only
        ' 05-03 and 28-03-2019.
        Assert.That(Report(rpt), Does.Contain("05-03-2019").And.Contain("28-03-2019").And.Not.Contain("10-03-2018").And.Not.Contain("28-02-2019"))
        ' The subreport counts the range's two visits referred to To g.
        Assert.That(Report(rpt.Subreports(0)), Does.Contain(",2,").And.Contain("To " & g))
    End Sub

    ' Habit (registration dates), investigator and clinical (visit dates) lists.
    <Test>
    Public Sub HabitInvestigatorAndClinicalListTheRange()
        Dim habit As gp.habit_summary_rpt = Open(Of gp.habit_summary_rpt)(Function(m) m.HabitToolStripMenuItem)
        Show(habit.date1, habit.date2, habit.btnshow)
        ' Habits follow registration dates, so only Ina is listed; Oskar registered on 28-02-2019.
        InRangeOnly(Lines(habit.dgvhabitgrid), {"Ina"}, {"Oskar", "Yara", "Dee"})
        habit.btngraph.PerformClick()
        Ui.Pump()
        ' The graph screen receives the hub's range as from, then to.
        Assert.That(Report(Ui.Open(Of gp.habitgraph_repot)().CrystalReportViewer1), Does.Contain("01-03-2019,31-03-2019"), "the graph's range")
        Dim inv As gp.investigatorsummary = Open(Of gp.investigatorsummary)(Function(m) m.InvestigatorToolStripMenuItem)
        inv.ComboBoxType.Text = "Summary"
        Show(inv.date1, inv.date2, inv.btnshow)
        ' Lab g has two in-range visits: visit 0 and visit 4.
        Assert.That(Lines(inv.DataGridView1), Has.Some.EqualTo("Lab " & g & "|2"))
        Dim clinical As gp.FormOPDCLINICALDETAILS = Open(Of gp.FormOPDCLINICALDETAILS)(Function(m) m.ClinicalToolStripMenuItem)
        Show(clinical.date1, clinical.date2, clinical.ButtonRefresh)
        ' Clinical details follow visit dates, so Oskar is listed through his follow-up.
        InRangeOnly(Lines(clinical.dgvopdsummary), {"Ina", "Oskar"}, {"Yara", "Dee"})
        Assert.That(Ui.Messages, [Is].Empty)
    End Sub

    ' 3C register (receipts, each once with its first line, and their total) and OPD-wise registration (visits) of the range.
    <Test>
    Public Sub ThreeCRegisterAndOpdWiseRegistrationListTheRange()
        Dim reg As gp.Form3CRegister = Open(Of gp.Form3CRegister)(Function(m) m.CRegisterToolStripMenuItem)
        reg.cmbdoctor.Text = "DrA " & g
        Show(reg.dtpf1, reg.dtpf2, reg.btnshow)
        Dim rows As List(Of String) = Lines(reg.dgvreceipt)
        ' The fifth field is the description: Ina's receipt is listed once, with its first line
        ' Consultation, not Dressing.
        Assert.That(rows.Where(Function(r) r.Contains("Ina " & g)).Select(Function(r) r.Split("|"c)(4)), [Is].EqualTo({"Consultation"}))
        ' The label totals receipts (500), not lines (300 + 200 each carrying 500).
        Assert.That(reg.LabelTotal.Text, [Is].EqualTo("500"))
        ' Yara's DrA receipt is in 2018, and Oskar's receipts are DrB's.
        InRangeOnly(rows, {}, {"Yara", "Oskar"})
        Dim opd As gp.FormOPDRegistration = Open(Of gp.FormOPDRegistration)(Function(m) m.OPDWiseRegistrationToolStripMenuItem)
        opd.cmbdoctor.Text = "All"
        Show(opd.dtpvisitdt, opd.DateTimePicker1, opd.ButtonRefresh)
        InRangeOnly(Lines(opd.dgvopdsummary), {"Ina", "Oskar"}, {"Yara", "Dee"})
    End Sub

    ' Final diagnosis: a visit without a diagnosis doesn't stop the rebuild, and a blank piece adds no diagnosis.
    <Test>
    Public Sub DiagnosisRebuildGoesPastVisitsWithoutADiagnosisAndSkipsBlankPieces()
        ' A visit with a null diagnosis, dated 2017 and so outside every range used above; the
        ' diagnosis summary test blanks such rows.
        Db.Exec("insert into visitdetails (visitdate, visit, patientid) values ('06-03-2017', 'Old', 0)")
        ' Splitting this diagnosis on commas gives Gout g, a blank piece and an empty piece; only
        ' Gout g may reach the list.
        Db.Exec("insert into visitdetails (visitdate, visit, patientid, visitfianldiagnosis) values ('06-03-2017', 'Old', 0, @p0)", "Gout " & g & ", ,")
        Dim f As gp.Dignosissummary = Open(Of gp.Dignosissummary)(Function(m) m.FinalDiagnosisToolStripMenuItem)
        ' The screen builds its diagnosis list on opening, so its Items are checked with no click.
        Assert.That(f.ComboBox1.Items.Cast(Of Object)().Select(Function(o) Convert.ToString(o)), Has.Member("Gout " & g).And.No.Member(""))
    End Sub
End Class
