''' <summary>
''' Job 2 (patient registration: new and old patients, family, camera photo, search) and job 5
''' (follow-up patients, today's prescriptions, receipts and patients, visit record and history).
''' </summary>
<TestFixture>
Public Class PatientTests

    ''' <summary>
    ''' Six upper-case hex characters, new for each test, appended to every name a test inserts;
    ''' queries and grid filters look for names containing it, so rows left by other tests or
    ''' earlier runs are not counted.
    ''' </summary>
    Private g As String

    <SetUp>
    Public Sub SetUp()
        Ui.Reset()
        ' ToString("N") gives the GUID's 32 hex digits without hyphens, Substring keeps the first
        ' six and ToUpper raises them; the search test lower-cases g again on purpose to check
        ' case-blind matching.
        g = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' Adds 'Dr Test' only when doctmast has no row at all, so repeated setups add no
        ' duplicates; every visit written by Visit names this doctor.
        If CInt(Db.Scalar("select count(*) from doctmast")) = 0 Then Db.Exec("insert into doctmast (name, department) values ('Dr Test', 'General')")
    End Sub

    ''' <summary>
    ''' Sets lbluname before Show, so the shown main window works under the given user name; the
    ''' rights test passes an unknown name, and every other test uses the default "admin".
    ''' </summary>
    Private Shared Function Main(Optional ByVal user As String = "admin") As gp.MDIMain
        Dim m As gp.MDIMain = Global.My.MyProject.Forms.MDIMain
        m.lbluname.Text = user
        m.Show()
        Ui.Pump()
        Return m
    End Function

    ''' <summary>The registration screen as the program's other screens reach it (its default instance).</summary>
    Private Shared Function Registration() As gp.PatientReg
        ' The default instance from My.Forms is the same object the main menu and the OPD screen
        ' open, so values set here are the ones those paths read.
        Dim f As gp.PatientReg = Global.My.MyProject.Forms.PatientReg
        f.Show()
        Ui.Pump()
        Return f
    End Function

    ''' <summary>Runs act from a timer of its own, so that the message boxes it opens get answered.</summary>
    Private Shared Sub Later(ByVal act As Action)
        ' A Tick and Interval timer raises Tick on the UI thread only once the current call is
        ' back in a message loop, so act runs after the modal dialog that is about to open has
        ' started its loop; stopping first keeps act to one run even if it pumps messages.
        Dim t As New Timer With {.Interval = 60}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               act()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>A patient with one visit (with its follow-up date), two medicines and a receipt; returns the visit id.</summary>
    Private Shared Function Visit(ByVal name As String, ByVal day As Date, ByVal followup As Date, ByVal status As String, ByVal receiptno As Integer) As Long
        ' The patient row fills only name, regdate (dd-MM-yyyy text), age 40, gender MALE, contact
        ' 9876500001 and address; every other column is an empty string. The SMS tests expect that
        ' contact as 919876500001.
        Db.Exec("insert into patientmast (patientname, regdate, birthdate, age, gender, contactno, familyid, familyname, relation, bloodgroup, allergy, allergym, refby, address, citytownvillage, state, area, pin, country, email, occupation, smoke, alcohol, drugabuse, month, days, contact2, aadhar, ration, maritalstatus, mothername, mrn, emergencyname, emergencycontactno, emergencyrelation, countrybirth, referenceid, nib) values (@p0, @p1, '', '40', 'MALE', '9876500001', '', '', '', '', '', '', '', 'Addr', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '')", name, day.ToString("dd-MM-yyyy"))
        ' The id is read back as the largest id with this name, so a name used before resolves to
        ' the row just inserted.
        Dim pid As Long = CLng(Db.Scalar("select max(id) from patientmast where patientname=@p0", name))
        ' One visit of type 'New' on day, with its follow-up date and the caller's status, zero Rx
        ' amounts and doctor 'Dr Test'; dates are stored as dd-MM-yyyy text like every date the
        ' asserts compare.
        Db.Exec("insert into visitdetails (visitdate, visit, patientid, visitcomplaints, visitpastmedicalhistory, visitinvistigation, visitfindings, visitfianldiagnosis, visitremarks, followupdt, visittime, doctor, status, rxamount, rxdiscount, rxtotal, echo, inter) values (@p0, 'New', @p1, 'Fever', 'None', 'CBC', 'Temp', 'Viral', 'Rest', @p2, '10:30', 'Dr Test', @p3, 0, 0, 0, '', '')", day.ToString("dd-MM-yyyy"), pid, followup.ToString("dd-MM-yyyy"), status)
        Dim vid As Long = CLng(Db.Scalar("select max(id) from visitdetails where patientid=@p0", pid))
        ' Two medicines named after the patient, e.g. "PARA TODAY ABC123" and "CET TODAY ABC123",
        ' so report text can be searched for this patient's prescription alone.
        For Each med As String In {"PARA " & name, "CET " & name}
            Db.Exec("insert into prescriptiondetails (patientid, visitid, medicinename, ie, type, dosage, duration, total, dosageremarks, specialnotes) values (@p0, @p1, @p2, 'Internal', 'TAB', '1-0-1', '5', '10', 'After food', '')", pid, vid, med)
        Next
        ' One receipt line of amount 200 and total 200, paid 150, unpaid 50; the OPD summary
        ' asserts expect exactly these 200 and 150. Callers that never look at receipts pass 0 as
        ' the number.
        Db.Exec("insert into receiptdetails (receiptno, visitid, patientid, description, amount, totalamount, paid, unpaid, visitdate, type) values (@p0, @p1, @p2, 'Consultation', 200, 200, 150, 50, @p3, 'OPD')", receiptno, vid, pid, day.ToString("dd-MM-yyyy"))
        Return vid
    End Function

    Private Shared Function Names(ByVal grid As DataGridView, ByVal column As String) As List(Of String)
        ' A Nothing cell becomes "" through If(value, ""), so callers can filter and compare plain
        ' strings without null checks.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) If(r.Cells(column).Value, "").ToString()).ToList()
    End Function

    ''' <summary>The rows a report (Crystal stand-in) was given, as its CSV export writes them.</summary>
    Private Shared Function ReportText(ByVal src As Object) As String
        ' The viewer's ReportSource is cast to a ReportDocument and its whole export stream is
        ' read as text, which the asserts then search for names, dates and medicines.
        Dim rs As CrystalDecisions.CrystalReports.Engine.ReportDocument = CType(src, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Return New IO.StreamReader(rs.ExportToStream(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat)).ReadToEnd()
    End Function

    ' ---- job 2 ----

    <Test>
    Public Sub RegistrationStoresANewPatientWithFamilyAndCameraPhoto()
        ' The menu item is checked first: the callback marks the registration as opened and closes
        ' it, so the click returns.
        Dim m = Main()
        Dim opened As Boolean
        Ui.OnDialog(Of gp.PatientReg)(Sub(x)
                                          opened = True
                                          x.Close()
                                      End Sub)
        m.PatientRegistrationToolStripMenuItem.PerformClick()
        Ui.Pump()
        Assert.That(opened, "Main > Patient Registration opens the registration")

        Dim f = Registration()
        f.txtpatientname.Text = "RAM " & g & " SHAH"
        f.CMBGENDER.Text = "MALE"
        f.txtcontactno.Text = "9876543210"
        f.BIRTHDATECHK.Checked = True
        ' Birth date 46 years, 7 months and 11 days before today; with BIRTHDATECHK checked the
        ' form must derive exactly "46/7/11" into its age, month and day boxes.
        f.dtpbirthdt.Value = Today.AddYears(-46).AddMonths(-7).AddDays(-11)
        Assert.That(f.txtage.Text & "/" & f.txtmonth.Text & "/" & f.txtdays.Text, [Is].EqualTo("46/7/11"))
        ' A new family from the family button comes back into the registration.
        ' A deleted last family leaves a gap, so the id the table assigns is not max(id) + 1.
        Db.Exec("insert into familymast (name) values (@p0)", "GAP" & g)
        Db.Exec("delete from familymast where name=@p0", "GAP" & g)
        ' A family name not yet in familymast; the family button plus the family master's save
        ' must create it and hand its id back to txtfamilyid.
        f.cmbfamilyname.Text = "FAM" & g
        Ui.CallPrivate(f, "ADDPBOX_Click", Nothing, EventArgs.Empty)
        Ui.CallPrivate(Ui.Open(Of gp.frmfamilymaster)(), "pboxsave_Click", Nothing, EventArgs.Empty)
        Ui.Pump()
        ' The id familymast actually assigned; because of the gap left above it differs from
        ' max(id) + 1, so a screen that guesses the next id fails the next assert.
        Dim fid As Object = Db.Scalar("select id from familymast where name=@p0", "FAM" & g)
        Assert.That(f.txtfamilyid.Text, [Is].EqualTo(fid.ToString()))
        Ui.Answer(DialogResult.No)
        f.btnsave.PerformClick()
        ' Looked up by the unique name carrying g, so Rows(0) is this save's row.
        Dim row As DataRow = Db.Table("select * from patientmast where patientname=@p0", "RAM " & g & " SHAH").Rows(0)
        Assert.That(row("Gender") & "|" & row("ContactNo") & "|" & row("Familyid") & "|" & row("Age") & "|" & row("RegDate"),
                    [Is].EqualTo("MALE|9876543210|" & fid.ToString() & "|46|" & Today.ToString("dd-MM-yyyy")))
        ' The id on screen must be the stored row's id, because the photo file below is named from
        ' txtpatientid.
        Assert.That(row("ID").ToString(), [Is].EqualTo(f.txtpatientid.Text))

        ' The photo: the camera saves a frame under the patient's id in the program's photo folder.
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "temp"))
        ' The expected photo is temp\<patient id>.jpg under the startup path; a leftover file is
        ' deleted first so only this run's save can satisfy the assert.
        Dim photo As String = IO.Path.Combine(Application.StartupPath, "temp", f.txtpatientid.Text & ".jpg")
        If IO.File.Exists(photo) Then IO.File.Delete(photo)
        Dim shown As Boolean
        ' Connect, wait 300 ms for frames, save, then record whether PictureBox3 got an image
        ' before closing the camera window.
        Ui.OnDialog(Of gp.frmcamera)(Sub(c)
                                         c.Button_Connect.PerformClick()
                                         Ui.Pump(300)
                                         c.Button_Save.PerformClick()
                                         shown = c.PictureBox3.Image IsNot Nothing
                                         c.Close()
                                     End Sub)
        f.Button5.PerformClick()
        ' And, not AndAlso, evaluates both sides; the failure message is the photo path.
        Assert.That(IO.File.Exists(photo) And shown, photo)
    End Sub

    <Test>
    Public Sub SaveRefusesAnEmptyNameAndAsksBeforeASecondPatientOfTheSameName()
        Main()
        Dim f = Registration()
        ' With the name box empty the save must stop at the name prompt.
        f.btnsave.PerformClick()
        Assert.That(Ui.Messages.Last(), Does.Contain("Please Enter PatientName"))
        f.txtpatientname.Text = "SAME " & g
        ' The first save of this name stores one row; the two saves in the loop then hit the
        ' duplicate question.
        f.btnsave.PerformClick()
        ' No first, then Yes: the count check after the loop expects 2 rows, the first save plus
        ' the one Yes let through.
        For Each answer As DialogResult In {DialogResult.No, DialogResult.Yes}
            f.btnnew.PerformClick()
            f.txtpatientname.Text = "SAME " & g
            Ui.Answer(answer)
            f.btnsave.PerformClick()
            Assert.That(Ui.Messages.Last(), Does.Contain("already exist").Or.Contain("Saved successfully"))
        Next
        Assert.That(Db.Scalar("select count(*) from patientmast where patientname=@p0", "SAME " & g), [Is].EqualTo(2), "No keeps the second one out, Yes stores it")
        f.btnnew.PerformClick()
        ' Spaces around the name must not dodge the duplicate question: answering No leaves the
        ' count at 2.
        f.txtpatientname.Text = " SAME " & g & " "
        Ui.Answer(DialogResult.No)
        f.btnsave.PerformClick()
        Assert.That(Db.Scalar("select count(*) from patientmast where patientname=@p0", "SAME " & g), [Is].EqualTo(2), "the name typed with spaces around it is asked about too")
    End Sub

    <Test>
    Public Sub NewClearsTheFormAfterAPatientWithAFamily()
        Main()
        Db.Exec("insert into familymast (name) values (@p0)", "NEWFAM" & g)
        Dim f = Registration()
        f.txtpatientname.Text = "NEW " & g
        f.cmbfamilyname.Text = "NEWFAM" & g
        f.txtaddress.Text = "Somewhere"
        ' Setting the family text to a name already in familymast fills txtfamilyid without any
        ' button.
        Assert.That(f.txtfamilyid.Text, [Is].Not.Empty, "a known family name finds its id")
        f.btnnew.PerformClick()
        ' Concatenating the four boxes and expecting "" checks that each one was cleared by New.
        Assert.That(f.txtpatientname.Text & f.cmbfamilyname.Text & f.txtfamilyid.Text & f.txtaddress.Text, [Is].Empty)
        Assert.That(f.dtpregdt.Value.Date, [Is].EqualTo(Today))
    End Sub

    <Test>
    Public Sub EditLoadsAnOldPatientFromTheListAndSaveUpdatesThatRow()
        Main()
        Dim vid = Visit("OLD " & g, Today, Today, "Completed", 0)
        Dim pid As String = Db.Scalar("select patientid from visitdetails where id=@p0", vid).ToString()
        Dim f = Registration()
        ' The old-patient list is searched by name; OK is clicked from Later so it runs once the
        ' list's own modal loop is going and the chosen patient flows back into the registration.
        Ui.OnDialog(Of gp.frmoldpatient)(Sub(o)
                                             o.txtpatientname.Text = "OLD " & g
                                             o.ButtonSearch.PerformClick()
                                             Later(Sub() o.btnok.PerformClick())
                                         End Sub)
        f.btnedit.PerformClick()
        ' The loaded id must equal the visit's patientid, the row Save is then expected to update.
        Assert.That(f.txtpatientid.Text & " " & f.txtpatientname.Text, [Is].EqualTo(pid & " OLD " & g))
        f.txtarea.Text = "Vidyanagar"
        f.btnsave.PerformClick()
        Assert.That(Ui.Messages.Last(), Does.Contain("Updated successfully"))
        ' The area change lands on the same id and the name count stays 1, so Save updated in
        ' place instead of inserting a copy.
        Assert.That(Db.Scalar("select area from patientmast where id=@p0", pid), [Is].EqualTo("Vidyanagar"))
        Assert.That(Db.Scalar("select count(*) from patientmast where patientname=@p0", "OLD " & g), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub SaveOfANewPatientLeavesAPatientSavedMeanwhileElsewhereUnderTheShownId()
        Main()
        Dim f = Registration()
        f.txtpatientname.Text = "MINE " & g
        ' Another desk saves its patient first and gets the ID this screen still shows.
        Db.Exec("insert into patientmast (patientname, regdate, age, gender, address) values (@p0, '01-12-2026', '30', 'MALE', 'Addr')", "THEIRS " & g)
        ' Puts the other desk's id into the box, the state a screen is in when it showed max(id) +
        ' 1 and someone else saved first.
        f.txtpatientid.Text = Db.Scalar("select max(id) from patientmast where patientname=@p0", "THEIRS " & g).ToString()
        Ui.Answer(DialogResult.No)
        f.btnsave.PerformClick()
        ' Both names must exist once: the other row is not overwritten, and this patient gets a
        ' row of its own.
        Assert.That(Db.Scalar("select count(*) from patientmast where patientname=@p0", "THEIRS " & g), [Is].EqualTo(1), "the other desk's patient is kept")
        Assert.That(Db.Scalar("select count(*) from patientmast where patientname=@p0", "MINE " & g), [Is].EqualTo(1), "this one is added")
    End Sub

    <Test>
    Public Sub SearchFindsByNamePartsInAnyOrderByContactAndByFamily()
        Main()
        ' The stored name is "KUMAR <g> RAM"; the search text "ram <g>" is lower case and in the
        ' other order, yet must match this one patient.
        Visit("KUMAR " & g & " RAM", Today, Today, "Completed", 0)
        Db.Exec("insert into familymast (name, address) values (@p0, 'MG Road')", "SRCHFAM" & g)
        Dim f = Registration()
        f.txtpatientname.Text = "ram " & g.ToLower()
        Dim found As Integer
        Ui.OnDialog(Of gp.FormSearchPatient)(Sub(s)
                                                 ' Rows are counted before Button1 is clicked via
                                                 ' Later, which picks the row and loads the full name
                                                 ' back into the registration.
                                                 found = s.dgvsearch.Rows.Count
                                                 Later(Sub() s.Button1.PerformClick())
                                             End Sub)
        f.ButtonSearch.PerformClick()
        Assert.That(found, [Is].EqualTo(1))
        Assert.That(f.txtpatientname.Text, [Is].EqualTo("KUMAR " & g & " RAM"))
        Dim contactRows As Integer
        Ui.OnDialog(Of gp.FormSearchPatient)(Sub(s)
                                                 ' The second search uses the contact number that
                                                 ' came with the loaded patient; among rows
                                                 ' containing g only this patient should appear.
                                                 contactRows = Names(s.dgvsearch, "PatientName").Where(Function(n) n.Contains(g)).Count()
                                                 s.Close()
                                             End Sub)
        f.Button3.PerformClick()
        Assert.That(contactRows, [Is].EqualTo(1), "the contact number loaded with the patient finds it")
        ' The family name is typed in lower case, so its search must be case-blind.
        f.cmbfamilyname.Text = "srchfam" & g.ToLower()
        Dim drawn As Boolean
        Ui.OnDialog(Of gp.SearchFamily)(Sub(s)
                                            ' found becomes -1 when the Name column is hidden, so
                                            ' one count assert also checks that the name is shown.
                                            found = If(s.grdfamily.Columns("Name").Visible, s.grdfamily.Rows.Count, -1)
                                            ' drawn records the result for the first row's Name
                                            ' cell rectangle, checked apart from the row count.
                                            drawn = Ui.Inked(s.grdfamily, s.grdfamily.GetCellDisplayRectangle(s.grdfamily.Columns("Name").Index, 0, False))
                                            Later(Sub() s.Button1.PerformClick())
                                        End Sub)
        Ui.CallPrivate(f, "PictureBox1_Click_1", Nothing, EventArgs.Empty)
        Assert.That(found, [Is].EqualTo(1), "the family found, its name shown")
        Assert.That(drawn, [Is].True, "its name is drawn")
        Assert.That(f.txtfamilyid.Text, [Is].EqualTo(Db.Scalar("select id from familymast where name=@p0", "SRCHFAM" & g).ToString()))
    End Sub

    Private Shared Sub SmsAccount()
        ' Fills the SMS login of the row with id 1; the update changes nothing if that row is
        ' missing.
        Db.Exec("update smslogin set username='user', password='pw', senderid='CLINIC', peid='1', company='City Clinic' where id=1")
        ' The 'registration' template is inserted only when absent, with empty text and template
        ' id T1.
        If CInt(Db.Scalar("select count(*) from smstemplate where name='registration'")) = 0 Then Db.Exec("insert into smstemplate (name, smstext, templateid) values ('registration', '', 'T1')")
    End Sub

    ''' <summary>Edit (F3) opens the old-patient list as a dialog; its SMS button sends the chosen patient's SMS, then the list closes.</summary>
    <Test>
    Public Sub EditListSendsTheRegistrationSmsOfThePatientChosenInIt()
        SmsAccount()
        Dim vid = Visit("SMS " & g, Today, Today, "Completed", 0)
        Dim pid As String = Db.Scalar("select patientid from visitdetails where id=@p0", vid).ToString()
        Main()
        Dim f = Registration()
        Ui.OnDialog(Of gp.frmoldpatient)(Sub(o)
                                             ' The list is searched by the patient's id, then its
                                             ' SMS button is clicked from Later once the list's
                                             ' modal loop is running.
                                             o.txtpatientid.Text = pid
                                             o.ButtonSearch.PerformClick()
                                             Later(Sub() o.Button3.PerformClick())
                                         End Sub)
        ' The SMS window's btnnew is clicked and the window closed from Later, so the SMS window's
        ' own loop ends before the list's.
        Ui.OnDialog(Of gp.PatientRegSMS)(Sub(s) Later(Sub()
                                                          s.btnnew.PerformClick()
                                                          s.Close()
                                                      End Sub))
        ' Should the list or its SMS window stay open, Mono's timers stop, and the loop of a list whose window is gone
        ' waits for a quit that Mono sends to that window: from the 20th second a guard posts one to the registration
        ' window every 3 seconds, which ends the loops in turn, and the test fails (its SMS window is let go).
        Dim hung As Boolean = False, done As Boolean = False
        ' The handle and the UI thread's SynchronizationContext are captured here, because the
        ' guard's callback runs on a pool thread and can only reach the window by posting back to
        ' this thread.
        Dim window As IntPtr = f.Handle
        Dim thread As Threading.SynchronizationContext = Threading.SynchronizationContext.Current
        ' PostMessage is found by name and a four-parameter count among the static methods of the
        ' internal XplatUI type, since it is not public.
        Dim post As Reflection.MethodInfo = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethods(Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).First(Function(m) m.Name = "PostMessage" AndAlso m.GetParameters().Length = 4)
        ' Invoke needs the message argument in the enum type of PostMessage's second parameter, so
        ' the number is converted to that type here.
        Dim quit As Object = [Enum].ToObject(post.GetParameters()(1).ParameterType, &H12)
        ' A threading timer with a 20000 ms first due time and a 3000 ms period; each tick posts
        ' to the UI thread, does nothing once done is set, and otherwise flags hung and posts the
        ' message to the registration window. Using disposes it once the edit click returns.
        Using guard As New Threading.Timer(Sub(state) thread.Post(Sub(x)
                                                                   If done Then Return
                                                                   hung = True
                                                                   post.Invoke(Nothing, {window, quit, IntPtr.Zero, IntPtr.Zero})
                                                               End Sub, Nothing), Nothing, 20000, 3000)
            f.btnedit.PerformClick()
            done = True
        End Using
        ' After a hang the SMS window's default instance is set to Nothing, so later tests do not
        ' reach the window left behind.
        If hung Then Global.My.MyProject.Forms.PatientRegSMS = Nothing
        Assert.That(hung, [Is].False, "the list and its SMS window close")
        Assert.That(Ui.Messages.LastOrDefault(), [Is].EqualTo("SMS Sent."))
        ' The path of the SMS log comes from the OPD_SMS_LOG environment variable; the text must
        ' carry this patient's name and id.
        Assert.That(IO.File.ReadAllText(Environment.GetEnvironmentVariable("OPD_SMS_LOG")), Does.Contain("Dear SMS " & g & ", Your registration has been done successfully with PatientID " & pid))
        Assert.That(Ui.Open(Of gp.frmoldpatient)(), [Is].Null, "the list closed")
    End Sub

    <Test>
    Public Sub OldPatientListSendsTheRegistrationSmsAndDeletesThePatientWithItsVisits()
        SmsAccount()
        Dim vid = Visit("DEL " & g, Today, Today, "Completed", 0)
        ' The patient to delete is stored first, so the newest patient, which a shown max(id) + 1
        ' relies on, is KEEP.
        Dim pid As String = Db.Scalar("select patientid from visitdetails where id=@p0", vid).ToString()
        ' The screens show max(id) + 1 as the next patient's id: the newest patient stays.
        Visit("KEEP " & g, Today, Today, "Completed", 0)
        Main()
        Dim f = Registration()
        ' The delete handler is called directly and the list is then taken from the open forms, so
        ' its buttons can be clicked without a modal loop.
        Ui.CallPrivate(f, "btndelete_Click", Nothing, EventArgs.Empty)
        Ui.Pump()
        Dim o = Ui.Open(Of gp.frmoldpatient)()
        o.txtpatientid.Text = pid
        o.ButtonSearch.PerformClick()
        Ui.OnDialog(Of gp.PatientRegSMS)(Sub(s) Later(Sub()
                                                          s.btnnew.PerformClick()
                                                          s.Close()
                                                      End Sub))
        o.Button3.PerformClick()
        Assert.That(Ui.Messages.Last(), [Is].EqualTo("SMS Sent."))
        Dim log As String = IO.File.ReadAllText(Environment.GetEnvironmentVariable("OPD_SMS_LOG"))
        ' The number in the log is the stored contact 9876500001 with 91 in front.
        Assert.That(log, Does.Contain("""number"": ""919876500001""").And.Contain("Dear DEL " & g & ", Your registration has been done successfully with PatientID " & pid))
        o.btndelete.PerformClick()
        Assert.That(Ui.Messages.Last(), Does.Contain("Patient Deleted successfully"))
        ' Each string completes the query, e.g. "select count(*) from visitdetails where
        ' patientid=@p0"; the patient and all rows keyed to that patient must be gone.
        For Each t As String In {"patientmast where id", "visitdetails where patientid", "prescriptiondetails where patientid", "receiptdetails where patientid"}
            Assert.That(Db.Scalar("select count(*) from " & t & "=@p0", pid), [Is].EqualTo(0), t)
        Next
    End Sub

    <Test>
    Public Sub RegistrationFromOpdHandsTheNewPatientToTheOpd()
        Dim m = Main()
        m.OPDToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim opd = Ui.Open(Of gp.OPD)()
        ' The name typed in the OPD goes into the registration; the callback adds gender and
        ' contact, and the save is clicked from Later inside that dialog's loop.
        opd.txtpatientname.Text = "OPDREG " & g
        Ui.OnDialog(Of gp.PatientReg)(Sub(x)
                                          x.CMBGENDER.Text = "FEMALE"
                                          x.txtcontactno.Text = "9000000001"
                                          Later(Sub() x.btnsave.PerformClick())
                                      End Sub)
        opd.ButtonRegister.PerformClick()
        Ui.Pump()
        Dim pid As Object = Db.Scalar("select id from patientmast where patientname=@p0", "OPDREG " & g)
        ' After the save the OPD must show the new id, name, gender and contact, and call the
        ' visit New.
        Assert.That(opd.txtpatientid.Text & " " & opd.txtpatientname.Text & " " & opd.CMBGENDER.Text & " " & opd.txtcontactno.Text,
                    [Is].EqualTo(pid.ToString() & " OPDREG " & g & " FEMALE 9000000001"))
        Assert.That(opd.cmbvisit.Text, [Is].EqualTo("New"))
    End Sub

    <Test>
    Public Sub RegistrationIsRefusedToAUserWithoutTheRight()
        ' A user name containing g has no rights, so the menu must refuse with the administrator
        ' message and leave no registration open.
        Dim m = Main("nobody" & g)
        m.PatientRegistrationToolStripMenuItem.PerformClick()
        Ui.Pump()
        Assert.That(Ui.Messages.Last(), Does.Contain("Please Contact Your Administrator"))
        Assert.That(Ui.Open(Of gp.PatientReg)(), [Is].Null)
    End Sub

    ' ---- job 5 ----

    <Test>
    Public Sub TodayScreensListTheDaysFollowUpsPrescriptionsAndReceipts()
        ' Three patients: TODAY visited today with follow-up today; WEEKAGO visited 7 days ago
        ' with follow-up today; LATER visited 3 days ago with follow-up in 2 days. Adding the
        ' current milliseconds (0 to 999) to each base keeps the three receipt number ranges
        ' apart.
        Dim today1 = Visit("TODAY " & g, Today, Today, "Pending", 800000 + Now.Millisecond)
        Visit("WEEKAGO " & g, Today.AddDays(-7), Today, "Completed", 810000 + Now.Millisecond)
        Visit("LATER " & g, Today.AddDays(-3), Today.AddDays(2), "Completed", 820000 + Now.Millisecond)
        Dim m = Main()

        ' Follow-up patients: the visits whose follow-up date is the chosen day, printed as a list.
        m.ToolStripMenuItem2.PerformClick()
        Ui.Pump()
        Dim fp = Ui.Open(Of gp.Todayspatient)()
        ' On today's date the follow-up list holds TODAY and WEEKAGO, matched on the follow-up
        ' date and not the visit date.
        Assert.That(Names(fp.DataGridViewX1, "Patientname").Where(Function(n) n.Contains(g)), [Is].EquivalentTo({"TODAY " & g, "WEEKAGO " & g}))
        ' Moving the calendar 2 days ahead must reload the grid to LATER only.
        fp.MonthCalendar1.SetDate(Today.AddDays(2))
        Assert.That(Names(fp.DataGridViewX1, "Patientname").Where(Function(n) n.Contains(g)), [Is].EquivalentTo({"LATER " & g}))
        Dim printed As String = ""
        Ui.OnDialog(Of gp.frmprint)(Sub(p)
                                        printed = ReportText(p.CrystalReportViewer1.ReportSource)
                                        p.Close()
                                    End Sub)
        fp.btnprint.PerformClick()
        ' The printout follows the calendar's current day, so it holds LATER and not TODAY.
        Assert.That(printed, Does.Contain("LATER " & g).And.Not.Contain("TODAY " & g))
        fp.Close()

        ' Today's prescriptions: today's visits; a click shows that visit's prescription.
        m.ToolStripMenuItem3.PerformClick()
        Ui.Pump()
        Dim tv = Ui.Open(Of gp.Todayvisit)()
        ' Today's prescriptions hold only visits dated today, so TODAY has a row and WEEKAGO has
        ' none.
        Dim i As Integer = Names(tv.dgvtoday, "patientname").IndexOf("TODAY " & g)
        Assert.That(Names(tv.dgvtoday, "patientname"), Has.No.Member("WEEKAGO " & g))
        ' The current cell and the event arguments both point at row i before the click handler is
        ' called.
        tv.dgvtoday.CurrentCell = tv.dgvtoday.Rows(i).Cells("patientname")
        Ui.CallPrivate(tv, "dgvtoday_CellClick", tv.dgvtoday, New DataGridViewCellEventArgs(0, i))
        ' The clicked visit's report must hold both of its medicines.
        Assert.That(ReportText(tv.CrystalReportViewer1.ReportSource), Does.Contain("PARA TODAY " & g).And.Contain("CET TODAY " & g))
        tv.Close()

        ' Today's receipts.
        m.TodaysReceiptToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim tr = Ui.Open(Of gp.todayreceipt)()
        ' The receipt screen is checked the same way: TODAY listed, WEEKAGO absent, and the report
        ' carries the Consultation line.
        i = Names(tr.dgvtoday, "patientname").IndexOf("TODAY " & g)
        Assert.That(Names(tr.dgvtoday, "patientname"), Has.No.Member("WEEKAGO " & g))
        tr.dgvtoday.CurrentCell = tr.dgvtoday.Rows(i).Cells("patientname")
        Ui.CallPrivate(tr, "dgvtoday_CellClick", tr.dgvtoday, New DataGridViewCellEventArgs(0, i))
        Assert.That(ReportText(tr.CrystalReportViewer1.ReportSource), Does.Contain("Consultation").And.Contain("TODAY " & g))
    End Sub

    <Test>
    Public Sub TodaysOpdListsTheDaysVisitsAndHistoryThePatientsVisits()
        ' HIST visits 10 days ago; HIST2 visits today with status Queue. The loop below moves
        ' HIST2's visit, medicines and receipt to HIST's patient id, so one patient ends up with
        ' two visits.
        Dim older = Visit("HIST " & g, Today.AddDays(-10), Today, "Completed", 840000 + Now.Millisecond)
        Dim pid As String = Db.Scalar("select patientid from visitdetails where id=@p0", older).ToString()
        Dim vid = Visit("HIST2 " & g, Today, Today, "Queue", 830000 + Now.Millisecond)
        ' The strings build e.g. "update visitdetails set patientid=@p0 where id=@p1" and "update
        ' prescriptiondetails set patientid=@p0 where visitid=@p1".
        For Each t As String In {"visitdetails set patientid=@p0 where id", "prescriptiondetails set patientid=@p0 where visitid", "receiptdetails set patientid=@p0 where visitid"}
            Db.Exec("update " & t & "=@p1", pid, vid)
        Next
        Main()
        Dim st As New gp.FormTodayOPD
        st.Show()
        Ui.Pump()
        Dim rows = st.dgvopdsummary.Rows.Cast(Of DataGridViewRow).ToList()
        ' Today's visit now shows under the name HIST, with status Queue and its receipt's 200
        ' total and 150 paid.
        Dim mine = rows.First(Function(r) Convert.ToString(r.Cells("ptname").Value) = "HIST " & g)
        Assert.That(mine.Cells("status").Value & " " & Val(mine.Cells("amount").Value) & " " & Val(mine.Cells("paidamount").Value), [Is].EqualTo("Queue 200 150"))
        Dim queue As Integer = rows.Where(Function(r) Convert.ToString(r.Cells("status").Value) = "Queue").Count()
        ' The label must begin "Total OPD : N  Queue : Q  ", with N one less than the grid's row
        ' count and Q the rows whose status is Queue.
        Assert.That(st.LabelTotal.Text, Does.StartWith("Total OPD : " & (rows.Count - 1) & "  Queue : " & queue & "  "))

        ' History: the patient's visits newest first, with their medicines; the date filter keeps today's.
        Dim h As New gp.FormHistoryShort
        h.lblpatientid.Text = pid
        h.Show()
        Ui.Pump()
        ' Newest first: today's visit, then the one 10 days back; the top row lists today's
        ' medicines.
        Assert.That(Names(h.DataGridView1, "visitdate").Take(2), [Is].EqualTo({Today.ToString("dd-MM-yyyy"), Today.AddDays(-10).ToString("dd-MM-yyyy")}))
        Assert.That(h.DataGridView1.Rows(0).Cells("medicine").Value, Does.Contain("PARA HIST2 " & g))
        h.ButtonSearch.PerformClick()
        ' The date search with its default dates keeps only today's visit; blank visit dates are
        ' filtered out before comparing.
        Assert.That(Names(h.DataGridView1, "visitdate").Where(Function(d) d <> ""), [Is].EqualTo({Today.ToString("dd-MM-yyyy")}))

        ' The history summary (OPD's history button) starts on all the patient's visits; the date search keeps today's.
        Dim hs As New gp.historysummary
        hs.lblpatientid.Text = pid
        hs.Show()
        Ui.Pump()
        ' The summary starts with every visit of the patient, so the report text holds both the
        ' older date and today's medicine; after the search only today's remain.
        Assert.That(ReportText(hs.CrystalReportViewer1.ReportSource), Does.Contain(Today.AddDays(-10).ToString("dd-MM-yyyy")).And.Contain("PARA HIST2 " & g))
        hs.ButtonSearch.PerformClick()
        Assert.That(ReportText(hs.CrystalReportViewer1.ReportSource), Does.Not.Contain(Today.AddDays(-10).ToString("dd-MM-yyyy")).And.Contain("PARA HIST2 " & g))
    End Sub

    <Test>
    Public Sub CompletedPrescriptionsAreMarkedForTodayOnly()
        Dim vid = Visit("DONE " & g, Today, Today, "Pending", 0)
        Dim pid = Db.Scalar("select patientid from visitdetails where id=@p0", vid)
        ' A mark dated yesterday with visit number 999999; opening today's prescriptions must
        ' delete it.
        Db.Exec("insert into todaypatient (patientid, tdate, visitno) values (@p0, @p1, @p2)", pid.ToString(), Today.AddDays(-1).ToString("dd-MM-yyyy"), "999999")
        Dim m = Main()
        m.ToolStripMenuItem3.PerformClick()
        Ui.Pump()
        Dim tv = Ui.Open(Of gp.Todayvisit)()
        Assert.That(Db.Scalar("select count(*) from todaypatient where visitno='999999'"), [Is].EqualTo(0), "yesterday's marks go")
        Dim i As Integer = Names(tv.dgvtoday, "patientname").IndexOf("DONE " & g)
        tv.dgvtoday.CurrentCell = tv.dgvtoday.Rows(i).Cells("patientname")
        Ui.CallPrivate(tv, "dgvtoday_CellClick", tv.dgvtoday, New DataGridViewCellEventArgs(0, i))
        ' Button1 marks the selected visit: a todaypatient row keyed by the visit id with today's
        ' date, and that grid row turns red.
        tv.Button1.PerformClick()
        Assert.That(Db.Scalar("select tdate from todaypatient where visitno=@p0", vid.ToString()), [Is].EqualTo(Today.ToString("dd-MM-yyyy")))
        Assert.That(tv.dgvtoday.Rows(i).DefaultCellStyle.BackColor, [Is].EqualTo(Color.Red))
    End Sub

    <Test>
    Public Sub VisitRecordCountsNewAndFollowUpVisitsOfTheRange()
        Visit("VR " & g, Today, Today, "Completed", 0)
        ' The registration date is moved 20 days back, so today's visit of this patient counts as
        ' a follow-up.
        Db.Exec("update patientmast set regdate=@p0 where patientname=@p1", Today.AddDays(-20).ToString("dd-MM-yyyy"), "VR " & g)
        Dim m = Main()
        m.Type3ToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim vr = Ui.Open(Of gp.visitrecord)()
        vr.cmbdoctor.Text = "All"
        vr.btnshow.PerformClick()
        Dim visible = vr.grdpatientdetails.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.Name)
        Assert.That(visible, [Is].SupersetOf({"visitno", "VisitDate", "PatientName", "visittime"}))
        Dim rows = vr.grdpatientdetails.Rows.Cast(Of DataGridViewRow).Where(Function(r) Convert.ToString(r.Cells("PatientName").Value) = "VR " & g)
        Assert.That(rows.Count(), [Is].EqualTo(1))
        ' A row is a new visit when its RegDate text equals its VisitDate text; e.g. 5 rows with 2
        ' equal pairs must give "New Visit : 2  And Followup Visit : 3".
        Dim newVisits As Integer = vr.grdpatientdetails.Rows.Cast(Of DataGridViewRow).Count(Function(r) Convert.ToString(r.Cells("RegDate").Value) = Convert.ToString(r.Cells("VisitDate").Value))
        Assert.That(vr.LabelNewFollow.Text, [Is].EqualTo("New Visit : " & newVisits & "  And Followup Visit : " & (vr.grdpatientdetails.Rows.Count - newVisits)))
    End Sub

    <Test>
    Public Sub OpdSearchMarksAPatientWithoutVisitsNew()
        ' The visit is deleted right after it is written, leaving a patient with medicines and a
        ' receipt but no visit row.
        Db.Exec("delete from visitdetails where id=@p0", Visit("NOVISIT " & g, Today, Today, "Completed", 0))
        Dim m = Main()
        m.OPDToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim opd = Ui.Open(Of gp.OPD)()
        opd.txtpatientname.Text = "NOVISIT " & g
        Dim taken As Boolean
        Ui.OnDialog(Of gp.FormSearchPatient)(Sub(s) Later(Sub()
                                                              s.Button1.PerformClick()
                                                              ' Whether the search window was disposed by its
                                                              ' Button1 is recorded, and a window still open is
                                                              ' closed so the OPD search returns.
                                                              taken = s.IsDisposed
                                                              If Not taken Then s.Close()
                                                          End Sub))
        opd.ButtonSearch.PerformClick()
        Ui.Pump()
        Assert.That(taken, String.Join(" / ", Ui.Messages))
        Assert.That(opd.cmbvisit.Text, [Is].EqualTo("New"), "a patient with no visit yet")
    End Sub

    <Test>
    Public Sub TodaysOpdShowsAVisitOnceWithTheSumOfItsReceipts()
        ' The second receipt takes number r + 1, so the visit carries two receipt numbers.
        Dim r As Integer = 820000 + Now.Millisecond
        Dim vid = Visit("TWO " & g, Today, Today, "Queue", r)
        Dim pid = Db.Scalar("select patientid from visitdetails where id=@p0", vid)
        ' A second receipt of two lines: each line repeats the receipt's total and paid.
        For Each line As String In {"Consultation", "Dressing"}
            ' Both lines repeat the receipt's total 300 and paid 300 next to line amounts of 150.
            Db.Exec("insert into receiptdetails (receiptno, visitid, patientid, description, amount, totalamount, paid, unpaid, visitdate, type) values (@p0, @p1, @p2, @p3, 150, 300, 300, 0, @p4, 'OPD')", r + 1, vid, pid, line, Today.ToString("dd-MM-yyyy"))
        Next
        Main()
        Dim st As New gp.FormTodayOPD
        st.Show()
        Ui.Pump()
        Dim mine = st.dgvopdsummary.Rows.Cast(Of DataGridViewRow).Where(Function(x) Convert.ToString(x.Cells("ptname").Value) = "TWO " & g)
        ' Exactly one row: 200 + 300 = 500 and 150 + 300 = 450, so each receipt's total counts
        ' once. Adding every line would give 800/750, and grouping by line would show more than
        ' one row.
        Assert.That(mine.Select(Function(x) Val(x.Cells("amount").Value) & "/" & Val(x.Cells("paidamount").Value)), [Is].EqualTo({"500/450"}))
    End Sub
End Class
