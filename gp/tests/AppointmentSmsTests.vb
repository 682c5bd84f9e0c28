''' <summary>
''' Job 4 (appointments: book, update, list, print, their SMS), job 9 (SMS: general, vaccine,
''' appointment, reference, the SMS account and templates of the settings) and job 14 (the vaccine
''' chart of a patient, its search and print, the vaccine SMS). The messages reach the SMS gateway
''' stand-in that test.sh starts; its log is the file OPD_SMS_LOG names.
''' </summary>
<TestFixture>
Public Class AppointmentSmsTests

    <SetUp>
    Public Sub SetUp()
        ' Runs before every test. Several tests compare the whole Ui.Messages list, so each one
        ' depends on starting from whatever state Ui.Reset leaves.
        Ui.Reset()
    End Sub

    Private Shared Function Unique() As String
        ' The "N" format gives the GUID's 32 hex digits with no hyphens, and the first 8 are kept.
        ' Names built from this suffix let the queries by pname, name or vaccine find only the
        ' current test's rows, even though earlier runs left rows behind.
        Return Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>A mobile number no other test uses.</summary>
    Private Shared Function Mobile() As String
        ' Random.Next excludes its upper bound, so the suffix has nine digits and the result is a
        ' ten-digit number starting with 9. Sent later looks for it with 91 in front.
        Return "9" & (New Random().Next(100000000, 999999999)).ToString()
    End Function

    Private Shared Function Day(ByVal d As Date) As String
        ' Two-digit day, two-digit month and four-digit year, joined by hyphens. The rows inserted
        ' here and the texts expected from screens, SMS and reports all use this form, so a
        ' different format would make the comparisons fail.
        Return d.ToString("dd-MM-yyyy")
    End Function

    Private Shared Function NewPatient(ByVal name As String, ByVal birth As String, ByVal contact As String) As String
        ' Only the name, birth date and contact vary; the other columns are fixed filler. Tests
        ' that do not care about age pass an empty birth date.
        Db.Exec("insert into PatientMast(PatientName,RegDate,BirthDate,Age,Gender,Address,Area,CityTownVillage,ContactNo,Familyid,Familyname) values(@p0,@p1,@p2,'1','MALE','1 Road','Area','Town',@p3,'1','Fam')", name, Day(Today), birth, contact)
        ' The new patient's ID is taken as the largest ID. This holds only while IDs grow with
        ' each insert and no other insert falls in between. It is returned as text because the
        ' screens' labels are compared with it.
        Return Db.Scalar("select max(ID) from PatientMast").ToString()
    End Function

    Private Shared Function NewDoctor() As String
        Dim name As String = "Dr " & Unique()
        ' The unique name lets cmbdoctor.Text select exactly this doctor. The assertions can then
        ' find it inside saved rows and sent texts.
        Db.Exec("insert into DoctMast(Name,RegNo) values(@p0,'R1')", name)
        Return name
    End Function

    Private Shared Function NewAppointment(ByVal name As String, ByVal pid As String, ByVal d As Date, ByVal doctor As String, ByVal contact As String) As Object
        ' Every appointment made here is at 10:30 A.M. for Fever, with status Waiting. A pid of
        ' "0" marks a patient who is not registered, and the OPD list test expects such a patient
        ' to show as New.
        Db.Exec("insert into appointment(doctor,pname,aptdate,apttime,apttime1,aptfor,aptstatus,neworold,pid,contact) values(@p0,@p1,@p2,'10:30','A.M.','Fever','Waiting','Old',@p3,@p4)", doctor, name, Day(d), pid, contact)
        ' The largest aptid is returned unconverted. One test later puts it into txtappno to load
        ' that appointment as if it were being edited.
        Return Db.Scalar("select max(aptid) from appointment")
    End Function

    Private Shared Function MainWindow() As gp.MDIMain
        ' Uses the project's default MDIMain instance, so every call reaches the same window. The
        ' user name is set back to admin because the clerk test shows that another user name
        ' changes what the screens list.
        Dim main As gp.MDIMain = Global.My.MyProject.Forms.MDIMain
        main.lbluname.Text = "admin"
        main.Show()
        Ui.Pump()
        Return main
    End Function

    ''' <summary>The SMS account and the template IDs of the SMS formats, through the settings screen.</summary>
    Private Shared Function SetAccount() As String
        Dim company As String = "Clinic " & Unique()
        Dim st As New gp.Setting
        st.Show()
        Ui.Pump()
        ' Every field of the account is filled, because the settings screen refuses to save the
        ' account when one is blank, such as PEID.
        st.txtsmsusername.Text = "user" : st.txtsmspassword.Text = "pass" : st.TextBoxSenderID.Text = "CLINIC"
        ' The appointment number typed here is the call-back number that appears in the follow-up
        ' and vaccine SMS texts.
        st.TextBoxPEID.Text = "1101" : st.TextBoxCompany.Text = company : st.TextBoxAppointment.Text = "9000000001"
        Ui.CallPrivate(st, "Button1_Click", st.Button1, EventArgs.Empty)
        ' Each format gets the template ID "T-" plus its name, such as T-appointment, T-birthday
        ' or T-vaccine. The assertions then find these IDs in the logged requests.
        For Each format As String In st.ComboBoxSMSFormat.Items
            st.ComboBoxSMSFormat.Text = format
            st.TextBoxTemplateID.Text = "T-" & format
            Ui.CallPrivate(st, "Button6_Click", st.Button6, EventArgs.Empty)
        Next
        st.Close()
        ' The settings screen's messages are cleared, so the later message checks see only what
        ' the test itself caused.
        Ui.Messages.Clear()
        ' The company name is returned because the SMS texts end with it.
        Return company
    End Function

    ''' <summary>The messages the SMS stand-in received for this number (91 and the mobile), as logged.</summary>
    Private Shared Function Sent(ByVal contact As String) As List(Of String)
        Dim log As String = Environment.GetEnvironmentVariable("OPD_SMS_LOG")
        ' When nothing has been logged yet there is no file, and an empty list is returned. Checks
        ' that no SMS went out then pass.
        If Not IO.File.Exists(log) Then Return New List(Of String)
        ' Each log line is one message, matched by its exact number field, such as "number": "91"
        ' followed by the mobile. File order is kept, so index 0, First and Last follow the order
        ' of sending.
        Return IO.File.ReadAllLines(log).Where(Function(l) l.Contains("""number"": ""91" & contact & """")).ToList()
    End Function

    Private Shared Function Report(ByVal f As gp.frmprint) As String
        ' ReportSource is taken as Object, so ExportToStream is bound at run time. The text of the
        ' export is searched as comma-joined fields.
        Dim source As Object = f.CrystalReportViewer1.ReportSource
        Dim st As IO.Stream = source.ExportToStream(0)
        Return New IO.StreamReader(st).ReadToEnd()
    End Function

    Private Shared Function RowOf(ByVal grid As DataGridView, ByVal column As String, ByVal value As String) As DataGridViewRow
        ' Convert.ToString turns an empty cell into an empty string rather than failing. The
        ' result is the first matching row, or Nothing when no row matches.
        Return grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) Convert.ToString(r.Cells(column).Value) = value)
    End Function

    ' ---- Job 4: appointments ----

    ''' <summary>Main > Appointment, with the registered patient picked from its patient list (a dialog).</summary>
    Private Shared Function PickPatient(ByVal name As String) As gp.Appointment_New
        ' This menu item opens the Appointment_New window, which Ui.Open then retrieves.
        MainWindow().ToolStripMenuItem4.PerformClick()
        Ui.Pump()
        Dim apt As gp.Appointment_New = Ui.Open(Of gp.Appointment_New)()
        ' The handler is registered before the click that opens the patient dialog. BeginInvoke
        ' postpones its steps until the dialog is running, because PerformClick does not return
        ' while the dialog is open.
        Ui.OnDialog(Of gp.Find_Patient)(Sub(f) f.BeginInvoke(Sub()
                                                                  f.txtpname.Text = name
                                                                  Ui.CallPrivate(f, "ButtonSearch_Click", f, EventArgs.Empty)
                                                                  ' Row 0 is the right row because the name is unique,
                                                                  ' so the search returns only this patient.
                                                                  f.grdpatientdetails.CurrentCell = f.grdpatientdetails.Rows(0).Cells("PatientName")
                                                                  f.btnok.PerformClick()
                                                              End Sub))
        apt.ButtonRegPatient.PerformClick()
        Ui.Pump()
        Return apt
    End Function


    <Test>
    Public Sub AppointmentIsBookedForARegisteredPatientListedAndUpdated()
        Dim name As String = "Apt " & Unique()
        Dim pid As String = NewPatient(name, "", Mobile())
        Dim doctor As String = NewDoctor()
        Dim apt As gp.Appointment_New = PickPatient(name)
        Assert.That(apt.lblpatientid.Text, [Is].EqualTo(pid), "the registered patient is picked")
        apt.cmbdoctor.Text = doctor
        apt.txtaptime.Text = "10:30"
        apt.txtaptfor.Text = "Fever"
        apt.ButtonSave.PerformClick()
        Ui.Pump()
        Dim saved As DataTable = Db.Table("select aptid, aptdate, apttime, apttime1, doctor, pid, aptstatus from appointment where pname=@p0", name)
        Assert.That(saved.Rows.Count, [Is].EqualTo(1))
        ' Skip(1) drops aptid, whose value is unknown in advance. A new booking is expected with
        ' today's date, A.M. and an empty status.
        Assert.That(saved.Rows(0).ItemArray.Skip(1).Select(Function(o) o.ToString()), [Is].EqualTo({Day(Today), "10:30", "A.M.", doctor, pid, ""}))
        Dim listed As DataGridViewRow = RowOf(apt.dgvappointment, "patientname", name)
        Assert.That(listed, [Is].Not.Null, "today's list shows the new appointment")

        ' Picked from the list, it is loaded for editing and its save updates it.
        apt.dgvappointment.CurrentCell = listed.Cells("patientname")
        ' The cell-click handler is called directly with column 1 and the row's index, the same
        ' way a click on the patient's name cell would call it.
        Ui.CallPrivate(apt, "dgvappointment_CellClick", apt.dgvappointment, New DataGridViewCellEventArgs(1, listed.Index))
        Assert.That(apt.txtappno.Text, [Is].EqualTo(saved.Rows(0)("aptid").ToString()))
        apt.cmbaptstatus.Text = "Finished"
        apt.ButtonSave.PerformClick()
        Ui.Pump()
        Assert.That(Db.Table("select aptstatus from appointment where pname=@p0", name).Rows.Cast(Of DataRow).Select(Function(r) r(0)), [Is].EqualTo({"Finished"}))
        ' The update step asks for confirmation between the two saves, so its prompt sits between
        ' the two success messages.
        Assert.That(Ui.Messages, [Is].EqualTo({"Saved Successfully", "Do you want to update the appointment? ", "Updated Successfully"}))
    End Sub

    ''' <summary>After the patient list, time and blood pressure are typed, each box clicked right of its prompts.</summary>
    <Test>
    Public Sub TimeAndBloodPressureAreTypedIntoTheirBoxesAfterThePatientIsPicked()
        Dim name As String = "Typed " & Unique()
        Dim pid As String = NewPatient(name, "", Mobile())
        Dim doctor As String = NewDoctor()
        Dim apt As gp.Appointment_New = PickPatient(name)
        apt.cmbdoctor.Text = doctor
        For Each box As MaskedTextBox In {apt.txtaptime, apt.txtpressure}
            ' Each masked box is clicked 3 pixels in from its right edge, at half its height. The
            ' box must then hold the focus so the typed keys reach it.
            Ui.Click(box, New Point(box.Width - 3, box.Height \ 2))
            Assert.That(box.Focused, [Is].True, box.Name & " takes the keys")
            ' The mask adds the separators. Typing 0840 should be stored as 08:40, and 120080 as
            ' 120, a separator, then 080.
            Ui.Type(box, If(box Is apt.txtaptime, "0840", "120080"))
        Next
        apt.ButtonSave.PerformClick()
        ' \D accepts any non-digit separator in the pressure. The joined messages are shown if the
        ' check fails.
        Assert.That(Db.Table("select apttime, bp from appointment where pid=@p0", pid).Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)),
                    Has.One.Match("^08:40 120\D080$"), String.Join(" / ", Ui.Messages))
    End Sub

    <Test>
    Public Sub FullViewPrintsTheAppointmentsOfTheDay()
        Dim current As String = "Today " & Unique(), other As String = "Other " & Unique()
        Dim doctor As String = NewDoctor()
        ' One appointment is today and one yesterday. The printout must include the first and
        ' leave out the second.
        NewAppointment(current, "0", Today, doctor, Mobile())
        NewAppointment(other, "0", Today.AddDays(-1), doctor, Mobile())
        MainWindow().ToolStripMenuItem4.PerformClick()
        Ui.Pump()
        ' The handler is registered before ButtonClose, because in this flow that click brings up
        ' the Appointment dialog, whose print button is then pressed.
        Ui.OnDialog(Of gp.Appointment)(Sub(f) f.BeginInvoke(Sub() f.btnprint.PerformClick()))
        Ui.Open(Of gp.Appointment_New)().ButtonClose.PerformClick()
        ' The pump here is longer than elsewhere, so the print window exists before it is fetched.
        Ui.Pump(1000)
        Dim printed As String = Report(Ui.Open(Of gp.frmprint)())
        ' Each printed appointment appears as name, date, time with its A.M. or P.M., reason and
        ' doctor, joined by commas.
        Assert.That(printed, Does.Contain(current & "," & Day(Today) & ",10:30 A.M.,Fever," & doctor))
        Assert.That(printed, Does.Not.Contain(other))
    End Sub

    <Test>
    Public Sub OpdAppointmentListShowsTheDaysAppointmentsAndMarksTheUnregistered()
        Dim registered As String = "Reg " & Unique(), walkin As String = "New " & Unique(), yesterday As String = "Old " & Unique()
        Dim doctor As String = NewDoctor()
        Dim pid As String = NewPatient(registered, "", Mobile())
        NewAppointment(registered, pid, Today, doctor, Mobile())
        NewAppointment(walkin, "0", Today, doctor, Mobile())
        NewAppointment(yesterday, "0", Today.AddDays(-1), doctor, Mobile())
        Dim main As gp.MDIMain = MainWindow()
        main.OPDToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim shown As New List(Of String)
        ' The handler copies the rows into shown as patientid/name before closing the list. Those
        ' rows cannot be read after the dialog closes.
        Ui.OnDialog(Of gp.opdappointmentlist)(Sub(f)
                                                  For Each r As DataGridViewRow In f.dgvapt.Rows
                                                      shown.Add(r.Cells("patientid").Value & "/" & r.Cells("name").Value)
                                                  Next
                                                  f.Close()
                                              End Sub)
        ' OPD's "View Saved Appointment" button
        Ui.CallPrivate(Ui.Open(Of gp.OPD)(), "PictureBoxApt_Click", Nothing, EventArgs.Empty)
        Ui.Pump()
        ' The registered patient shows its ID, while the appointment with pid 0 shows New in the
        ' patient ID column.
        Assert.That(shown, Has.Member(pid & "/" & registered).And.Member("New/" & walkin))
        Assert.That(shown.Where(Function(s) s.EndsWith(yesterday)), [Is].Empty)
    End Sub

    <Test>
    Public Sub OpdAppointmentListShowsTheDaysAppointmentsToAUserWithoutADefaultDoctor()
        Dim name As String = "Clerk " & Unique()
        NewAppointment(name, "0", Today, NewDoctor(), Mobile())
        ' The user name is set to a user who is not admin. The list must still show the day's
        ' appointments to this user.
        Global.My.MyProject.Forms.MDIMain.lbluname.Text = "clerk " & Unique()
        Try
            Dim f As New gp.opdappointmentlist
            f.Show()
            Ui.Pump()
            Assert.That(f.dgvapt.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("name").Value), Has.Member(name))
        Finally
            ' The shared main window's user is restored even when the assertion fails, so later
            ' tests see admin.
            Global.My.MyProject.Forms.MDIMain.lbluname.Text = "admin"
        End Try
    End Sub

    <Test>
    Public Sub AppointmentSaveRefusesAnUnregisteredPatientAMissingTimeAHolidayAndATakenTime()
        Dim name As String = "Rule " & Unique()
        Dim doctor As String = NewDoctor()
        Dim pid As String = NewPatient(name, "", Mobile())
        ' A random date 40 to 339 days ahead makes it unlikely to meet holidays or appointments
        ' left by other tests.
        Dim holiday As Date = Today.AddDays(40 + New Random().Next(300))
        MainWindow().ToolStripMenuItem4.PerformClick()
        Ui.Pump()
        Dim apt As gp.Appointment_New = Ui.Open(Of gp.Appointment_New)()
        apt.txtname.Text = name : apt.cmbdoctor.Text = doctor : apt.txtaptime.Text = "11:15"
        ' A name typed without picking a patient leaves lblpatientid empty, and the save is
        ' refused with the message about the registered patient list.
        apt.ButtonSave.PerformClick()
        apt.lblpatientid.Text = pid : apt.txtaptime.Text = ""
        ' With the patient set but the time cleared, the save now fails on the blank fields check.
        apt.ButtonSave.PerformClick()
        Db.Exec("insert into holidaymaster(description,leavedate,doctor) values('Holiday',@p0,@p1)", Day(holiday), doctor)
        Try
            apt.dtpapt.Value = holiday : apt.txtaptime.Text = "11:15"
            apt.ButtonSave.PerformClick()
        Finally
            ' The holiday row is deleted even if the save throws, so it cannot block later
            ' bookings for this doctor.
            Db.Exec("delete from holidaymaster where leavedate=@p0", Day(holiday))
        End Try
        Assert.That(Db.Scalar("select count(*) from appointment where pname=@p0", name), [Is].EqualTo(0))
        ' The three refusals come in the order they were triggered, and none of them saved a row.
        Assert.That(Ui.Messages, [Is].EqualTo({"Please select patient from registered patient list then save appointment",
            "Following fields are not left blank [PatientName, Doctor, Appointment Time]",
            "There is a holiday on appointment date. Please choose other appointment date."}))

        ' A time already given on that day (whatever the doctor) is refused when the time is left.
        Dim other As Object = NewAppointment("Other " & Unique(), "0", holiday.AddDays(1), NewDoctor(), Mobile())
        apt.dtpapt.Value = holiday.AddDays(1) : apt.txtaptime.Text = "10:30"
        ' Leaving the time box checks 10:30 against the other doctor's appointment on that day,
        ' and warns that the time is taken.
        Ui.CallPrivate(apt, "txtaptime_Leave", apt.txtaptime, EventArgs.Empty)
        apt.txtampm.Text = "P.M."
        ' Changing to P.M. makes the slot free. The next check expects checkavailable to add no
        ' message, so the warning stays last.
        Assert.That(apt.checkavailable(), [Is].True, "10:30 P.M. is free")
        Assert.That(Ui.Messages.Last(), [Is].EqualTo("This is already alloted. Please choose other appointment time"))
        ' That appointment, loaded for editing, does not clash with its own time.
        apt.txtappno.Text = other.ToString() : apt.lblpatientid.Text = "0" : apt.txtampm.Text = "A.M."
        Assert.That(apt.checkavailable(), [Is].True, "its own time")
    End Sub

    ' ---- Jobs 4 and 9: appointment SMS, the account of the settings ----

    <Test>
    Public Sub AppointmentAndFollowupSmsGoToTheirPatientsThroughTheAccountOfTheSettings()
        Dim company As String = SetAccount()
        Dim name As String = "Sms " & Unique(), contact As String = Mobile()
        Dim doctor As String = NewDoctor()
        Dim pid As String = NewPatient(name, "", contact)
        NewAppointment(name, pid, Today, doctor, contact)
        ' A completed visit with today as its follow-up date puts the patient into the follow-up
        ' list.
        Db.Exec("insert into VisitDetails(VisitDate,Visit,Patientid,Followupdt,doctor,status) values(@p0,'New',@p1,@p0,@p2,'Completed')", Day(Today), pid, doctor)
        Dim main As gp.MDIMain = MainWindow()
        main.AppointmentSMSToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim sms As gp.appointmentsms = Ui.Open(Of gp.appointmentsms)()
        Assert.That(RowOf(sms.dgvappointment, "patientname", name), [Is].Not.Null, "today's appointments are listed")
        ' The first send covers the appointment list. Button1 then switches to the follow-ups, and
        ' the second send covers those, so exactly two messages are logged in that order.
        sms.btnsms.PerformClick()
        sms.Button1.PerformClick()
        Assert.That(RowOf(sms.dgvappointment, "patientname", name), [Is].Not.Null, "today's follow-ups are listed")
        sms.btnsms.PerformClick()
        Dim lines As List(Of String) = Sent(contact)
        Assert.That(lines.Count, [Is].EqualTo(2))
        ' The time is written as 10:30A.M., with no space, and the company from the settings ends
        ' the text.
        Assert.That(lines(0), Does.Contain("""text"": ""Dear " & name & ", Your appointment on " & Day(Today) & " 10:30A.M. has been confirmed with " & doctor & ". Thanks, " & company & """"))
        Assert.That(lines(0), Does.Contain("""indiaDltContentTemplateId"": ""T-appointment"""))
        Assert.That(lines(1), Does.Contain("""text"": ""Your followup consultation with " & doctor & " is approaching on " & Day(Today) & ". Please call 9000000001 to schedule your appointment. Thanks, " & company & """"))
        Assert.That(lines(1), Does.Contain("""username"": ""user"""))

        ' The appointment screen's quick SMS sends the confirmation of the loaded appointment.
        main.ToolStripMenuItem4.PerformClick()
        Ui.Pump()
        Dim apt As gp.Appointment_New = Ui.Open(Of gp.Appointment_New)()
        apt.txtname.Text = name : apt.txtcontact.Text = contact : apt.cmbdoctor.Text = doctor : apt.txtaptime.Text = "09:45"
        ' The PatientRegSMS dialog that the quick SMS opens sends through btnnew and is then
        ' closed. The check reads the newest logged message for the typed 09:45 time.
        Ui.OnDialog(Of gp.PatientRegSMS)(Sub(f) f.BeginInvoke(Sub()
                                                                   f.btnnew.PerformClick()
                                                                   f.Close()
                                                               End Sub))
        apt.ButtonQuickSMS.PerformClick()
        Ui.Pump()
        Assert.That(Sent(contact).Last(), Does.Contain("""text"": ""Dear " & name & ", Your appointment on " & Day(Today) & " 09:45A.M. has been confirmed with " & doctor))
    End Sub

    <Test>
    Public Sub SettingsKeepOneTemplateIdAFormatAndSmsWaitsForACompleteAccount()
        SetAccount()
        SetAccount()
        ' Saving the account twice must still leave one template row for each format, not two.
        Assert.That(Db.Scalar("select count(*) from smstemplate where name='birthday'"), [Is].EqualTo(1))
        Dim st As New gp.Setting
        st.Show()
        Ui.Pump()
        st.ComboBoxSMSFormat.SelectedItem = "vaccine"
        Assert.That(st.TextBoxTemplateID.Text, [Is].EqualTo("T-vaccine"), "choosing a format shows its template ID")
        ' With PEID blank, the account save is refused and the stored username stays user.
        st.txtsmsusername.Text = "other" : st.TextBoxPEID.Text = ""
        Ui.CallPrivate(st, "Button1_Click", st.Button1, EventArgs.Empty)
        Assert.That(Db.Scalar("select username from smslogin where id=1"), [Is].EqualTo("user"))
        Assert.That(Ui.Messages.Last(), [Is].EqualTo("Please activate your SMS Account or Provide All SMS UserDetails"))

        Dim name As String = "NoSms " & Unique(), contact As String = Mobile()
        NewAppointment(name, "0", Today, NewDoctor(), contact)
        ' A blank username counts as an account that is not activated. The finally block restores
        ' it so later tests can send.
        Db.Exec("update smslogin set username='' where id=1")
        Try
            MainWindow().AppointmentSMSToolStripMenuItem.PerformClick()
            Ui.Pump()
            Ui.Open(Of gp.appointmentsms)().btnsms.PerformClick()
        Finally
            Db.Exec("update smslogin set username='user' where id=1")
        End Try
        Assert.That(Ui.Messages, Has.Member("SMS Account is not activated yet").And.No.Member("SMS Sent"))
        Assert.That(Sent(contact), [Is].Empty)
    End Sub

    ' ---- Job 9: general and reference SMS, templates ----

    <Test>
    Public Sub GeneralSmsWishesTheBirthdaysOfTheDay()
        Dim company As String = SetAccount()
        Dim name As String = "Bday " & Unique(), contact As String = Mobile(), other As String = Mobile()
        ' One patient was born exactly 30 years ago today and the other a day later. Only the
        ' first is a birthday today and gets a message.
        NewPatient(name, Day(Today.AddYears(-30)), contact)
        NewPatient("Later " & Unique(), Day(Today.AddYears(-30).AddDays(1)), other)
        MainWindow().GeneralToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim sms As gp.SMS = Ui.Open(Of gp.SMS)()
        Dim row As DataGridViewRow = RowOf(sms.DataGridView1, "pname", name)
        Assert.That(row, [Is].Not.Null, "today's birthdays are listed")
        row.Selected = True
        sms.btnsms.PerformClick()
        Assert.That(Sent(contact).Single(), Does.Contain("""text"": ""Dear " & name & ", On this special day " & company & " wishes you a very Happy BirthDay and great success for the years ahead. - " & company & """"))
        Assert.That(Sent(contact).Single(), Does.Contain("""indiaDltContentTemplateId"": ""T-birthday"""))
        Assert.That(Sent(other), [Is].Empty)

        ' A promotional text keeps its %, + and #.
        sms.txtname.Text = name
        RowOf(sms.DataGridView1, "pname", name).Selected = True
        ' The promotional text must arrive unchanged, with its %, + and #.
        sms.txtsms.Text = "50% off + a free check #1"
        sms.ButtonPromo.PerformClick()
        Assert.That(Sent(contact).Last(), Does.Contain("""text"": ""50% off + a free check #1"""))
    End Sub

    <Test>
    Public Sub ReferenceSmsGoesToTheTickedReferences()
        SetAccount()
        Dim ticked As String = Mobile(), unticked As String = Mobile()
        Dim name As String = "Ref " & Unique()
        Db.Exec("insert into RefMast(Name,ContactNo) values(@p0,@p1)", name, ticked)
        Db.Exec("insert into RefMast(Name,ContactNo) values(@p0,@p1)", "Ref " & Unique(), unticked)
        Ui.CallPrivate(MainWindow(), "ReferenceSMSToolStripMenuItem_Click", Nothing, EventArgs.Empty)
        Ui.Pump()
        Dim f As gp.FormReferenceSMS = Ui.Open(Of gp.FormReferenceSMS)()
        ' Only the ticked reference is sent the text, and the count in the message confirms one
        ' SMS.
        RowOf(f.dgvref, "refname", name).Cells("chk").Value = True
        f.txtsms.Text = "Camp on Sunday"
        f.btnsend.PerformClick()
        Assert.That(Sent(ticked).Single(), Does.Contain("""text"": ""Camp on Sunday"""))
        Assert.That(Sent(unticked), [Is].Empty)
        Assert.That(Ui.Messages.Last(), [Is].EqualTo("1 SMS Sent."))
    End Sub

    <Test>
    Public Sub PrescriptionSmsOfOpdGoesToThePatientsMobile()
        SetAccount()
        Dim name As String = "Rx " & Unique(), contact As String = Mobile()
        MainWindow().OPDToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim opd As gp.OPD = Ui.Open(Of gp.OPD)()
        opd.txtpatientname.Text = name : opd.txtcontactno.Text = contact
        Ui.OnDialog(Of gp.FormSMSRx)(Sub(f) f.BeginInvoke(Sub() f.btnsend.PerformClick()))
        Ui.CallPrivate(opd, "ButtonSMSRx_Click", Nothing, EventArgs.Empty)
        Ui.Pump()
        ' In a VB string, \r\n is four literal characters. This matches the JSON-escaped line
        ' breaks in the logged text, so the expected text is the name line followed by Rx.
        Assert.That(Sent(contact).Single(), Does.Contain("""text"": ""Patient : " & name & "\r\nRx\r\n"""))
        Assert.That(Ui.Messages.Last(), [Is].EqualTo("SMS Sent."))
    End Sub

    ' ---- Job 14: vaccination ----

    ''' <summary>The vaccine chart as OPD's vaccine button opens it, with the patient picked in it.</summary>
    Private Shared Function Chart(ByVal main As gp.MDIMain, ByVal name As String) As gp.Vaccine
        main.OPDToolStripMenuItem.PerformClick()
        Ui.Pump()
        ' OPD's vaccine picture box opens the Vaccine window, and its GlassButton1 then opens the
        ' patient dialog handled here.
        Ui.CallPrivate(Ui.Open(Of gp.OPD)(), "PictureBox3_Click_1", Nothing, EventArgs.Empty)
        Ui.Pump()
        Dim v As gp.Vaccine = Ui.Open(Of gp.Vaccine)()
        Ui.OnDialog(Of gp.selectvaccinepatient)(Sub(f) f.BeginInvoke(Sub()
                                                                          f.txtpatientname.Text = name
                                                                          f.btnok.PerformClick()
                                                                      End Sub))
        v.GlassButton1.PerformClick()
        Ui.Pump()
        Return v
    End Function

    <Test>
    Public Sub VaccineChartFollowsTheScheduleIsSavedFoundAgainAndPrinted()
        Dim u As String = Unique()
        Dim name As String = "Baby " & u
        ' The birth date is 50 days ago, and the two vaccines are due 0 and 42 days after birth.
        ' The OPV row's due date is therefore the birth date plus 42 days.
        Dim birth As Date = Today.AddDays(-50)
        Dim pid As String = NewPatient(name, Day(birth), Mobile())
        Db.Exec("insert into VaccineMast(Name,SchedayfromBrithday) values(@p0,0)", "BCG " & u)
        Db.Exec("insert into VaccineMast(Name,SchedayfromBrithday) values(@p0,42)", "OPV " & u)
        Dim main As gp.MDIMain = MainWindow()
        Dim v As gp.Vaccine = Nothing
        ' The chart is opened inside Ui.AsTheProgramDraws, so that Ui.Inked can then check that
        ' the patient's ID and name were drawn.
        Ui.AsTheProgramDraws(Sub() v = Chart(main, name))
        Assert.That(v.patientid.Text, [Is].EqualTo(pid))
        Assert.That({Ui.Inked(v.patientid), Ui.Inked(v.patienname)}, [Is].EqualTo({True, True}), "the patient's id and name are drawn")
        Assert.That(RowOf(v.grdvaccine, "vaccinename", "OPV " & u).Cells("dueon").Value, [Is].EqualTo(Day(birth.AddDays(42))), "due on the birth date plus the schedule's days")
        v.cmbvaccine.Text = "BCG " & u : v.vaccinedate.Value = birth
        ' BCG is recorded as given on the birth date. Two saves follow, to show that neither the
        ' schedule nor the given vaccine is duplicated.
        v.Button1.PerformClick()
        v.btnsave.PerformClick()
        v.btnsave.PerformClick()
        ' VaccineDetails holds each scheduled vaccine once, in insert order, with its due date.
        Assert.That(Db.Table("select Vaccine, DueOn from VaccineDetails where Patientid=@p0 order by id", pid).Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)),
                    [Is].EqualTo({"BCG " & u & " " & Day(birth), "OPV " & u & " " & Day(birth.AddDays(42))}), "the schedule is kept once")
        Assert.That(Db.Table("select vaccine, vdate from vaccination where pid=@p0", pid).Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)),
                    [Is].EqualTo({"BCG " & u & " " & Day(birth)}), "a second save replaces the given vaccines")
        v.Close()

        ' Search finds the chart again in a new window, and Print Schedule prints it.
        v = New gp.Vaccine
        v.MdiParent = main
        v.Show()
        Ui.Pump()
        Ui.OnDialog(Of gp.Search_Vaccine)(Sub(f) f.BeginInvoke(Sub()
                                                                    f.txtpatientname.Text = name
                                                                    f.Button1.PerformClick()
                                                                End Sub))
        v.btnsearch.PerformClick()
        Ui.Pump()
        Assert.That(v.patienname.Text, [Is].EqualTo(name))
        Assert.That(RowOf(v.dgvvaccine, "vname", "BCG " & u), [Is].Not.Null)
        v.btnprint.PerformClick()
        Ui.Pump()
        ' The printed schedule row holds the patient ID, 1, an empty field, the vaccine and its
        ' due date, joined by commas.
        Assert.That(Report(Ui.Open(Of gp.frmprint)()), Does.Contain(pid & ",1,,OPV " & u & "," & Day(birth.AddDays(42))))
    End Sub

    <Test>
    Public Sub VaccineSmsRemindsThePatientsWhoseVaccineIsDueThatDay()
        Dim company As String = SetAccount()
        Dim u As String = Unique()
        Dim name As String = "Due " & u, contact As String = Mobile()
        ' Born 17 days ago, the patient is due HepB, scheduled at day 17, today. The vaccine
        ' scheduled at day 27 is not due yet.
        Dim birth As Date = Today.AddDays(-17)
        NewPatient(name, Day(birth), contact)
        Db.Exec("insert into VaccineMast(Name,SchedayfromBrithday) values(@p0,17)", "HepB " & u)
        Db.Exec("insert into VaccineMast(Name,SchedayfromBrithday) values(@p0,27)", "Later " & u)
        Dim main As gp.MDIMain = MainWindow()
        Dim v As gp.Vaccine = Chart(main, name)
        ' The chart is saved first, so the schedule rows that the vaccine SMS screen lists by due
        ' day exist in the database.
        v.btnsave.PerformClick()
        v.Close()
        main.VaccineToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim sms As gp.smsvaccine = Ui.Open(Of gp.smsvaccine)()
        ' Typing the name, then pumping, filters the list down to this patient's due vaccines.
        sms.txtname.Text = name
        Ui.Pump()
        Dim due As List(Of Object) = sms.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("vacc").Value).ToList()
        Assert.That(due, Has.Member("HepB " & u).And.No.Member("Later " & u), "the vaccines due today")
        RowOf(sms.DataGridView1, "vacc", "HepB " & u).Selected = True
        sms.btnsms.PerformClick()
        Assert.That(Sent(contact).First(), Does.Contain("""text"": ""Dear " & name & ", Your vaccination is approaching on " & Day(Today) & ". Please call 9000000001 to schedule your appointment. Thanks, " & company & """"))
        Assert.That(Sent(contact).First(), Does.Contain("""indiaDltContentTemplateId"": ""T-vaccine"""))

        ' With the account not activated nothing is sent, and no SMS is reported sent.
        Db.Exec("update smslogin set username='' where id=1")
        Try
            sms.btnsms.PerformClick()
        Finally
            Db.Exec("update smslogin set username='user' where id=1")
        End Try
        Assert.That(Ui.Messages.Last(), [Is].EqualTo("SMS Account is not activated yet"))

        ' The one listed row not selected: nothing is sent, and no SMS is reported sent.
        sms.DataGridView1.ClearSelection()
        sms.btnsms.PerformClick()
        Assert.That(sms.LabelMMU.Text, [Is].EqualTo("Cancelled...SMS"))
    End Sub
End Class
