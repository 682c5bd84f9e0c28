Imports CrystalDecisions.Windows.Forms

''' <summary>
''' Job 6: the certificates (search, fitness, medical fitness, sickness, referring letter, death,
''' X-ray, Diwali wishes, customized), and job 13: the in-patient summaries and discharge summary.
''' </summary>
<TestFixture>
Public Class CertificateTests

    ''' <summary>
    ''' Holds the CSV text of the last report captured by ExpectPrint. SetUp sets it to Nothing, so
    ''' a test whose print screen never opened does not see an earlier test's report.
    ''' </summary>
    Private printed As String

    ''' <summary>
    ''' Runs before each test. The user label is put back to "admin" because some tests overwrite it
    ''' with a unique clerk name. The count check inserts doctor DrCert with registration REG-7 only
    ''' when no such row exists, so the doctor is not added again on later runs. The death
    ''' certificate test expects REG-7 to be copied from this row.
    ''' </summary>
    <SetUp>
    Public Sub SetUp()
        Ui.Reset()
        Global.My.MyProject.Forms.MDIMain.lbluname.Text = "admin"
        If Db.Scalar("select count(*) from DoctMast where Name='DrCert'") = 0 Then Db.Exec("insert into DoctMast(Name,RegNo) values('DrCert','REG-7')")
        printed = Nothing
    End Sub

    ''' <summary>
    ''' Adds a patient with fixed values: age 40, Male, address "1 Road", area "Area &lt;name&gt;"
    ''' and city "City &lt;name&gt;". It then adds one 'New' visit whose final diagnosis is "Diag
    ''' &lt;name&gt;", and returns the patient ID as text. The tests compare form fields against
    ''' exactly these strings, for example "1 Road, City &lt;name&gt;" on the death certificate.
    ''' </summary>
    Private Shared Function NewPatient(ByVal name As String) As String
        Db.Exec("insert into PatientMast(PatientName,RegDate,Age,Gender,Address,Area,CityTownVillage) values(@p0,'01-12-2026','40','Male','1 Road','Area ' + @p0,'City ' + @p0)", name)
        ' Because callers pass a name from Unique, max(ID) for that name is the row just inserted.
        Dim id As String = Db.Scalar("select max(ID) from PatientMast where PatientName=@p0", name).ToString()
        Db.Exec("insert into VisitDetails(VisitDate,Visit,Patientid,VisitFianlDiagnosis) values('10-12-2026','New',@p0,'Diag ' + @p1)", id, name)
        Return id
    End Function

    ''' <summary>
    ''' Unique("Fit") gives "Fit " followed by the first 8 of the 32 hex digits that the "N" GUID
    ''' format produces (that format has no hyphens). Name-based queries and filters then match only
    ''' the rows of the current test, not rows another test created under the same kind.
    ''' </summary>
    Private Shared Function Unique(ByVal kind As String) As String
        Return kind & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>
    ''' The table name is concatenated into the SQL, so only table names written in these tests go
    ''' here; the pid is passed as a parameter. Each table passed has a pid column.
    ''' </summary>
    Private Shared Function Count(ByVal table As String, ByVal pid As String) As Integer
        Return CInt(Db.Scalar("select count(*) from " & table & " where pid=@p0", pid))
    End Function

    ''' <summary>Finds the patient by name in a select-patient dialog and presses its OK.</summary>
    Private Shared Sub Pick(ByVal dlg As Form, ByVal name As String)
        dlg.Controls.Find("txtpatientname", True)(0).Text = name
        Ui.Pump()
        ' Select-patient dialogs name their grid either dgvpatient or grdpatientdetails, so the
        ' first name is used when it exists and the second otherwise.
        Dim grid As DataGridView = dlg.Controls.Find(If(dlg.Controls.Find("dgvpatient", True).Length > 0, "dgvpatient", "grdpatientdetails"), True)(0)
        ' The current cell is set to the first visible cell, because DataGridView throws when
        ' CurrentCell is set to a hidden cell.
        grid.CurrentCell = grid.Rows(0).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        grid.Rows(0).Selected = True
        CType(dlg.Controls.Find("btnok", True)(0), Button).PerformClick()
    End Sub

    ''' <summary>The next dialog T (opened with ShowDialog) gets the patient picked, after it has shown.</summary>
    Private Shared Sub PickWhenShown(Of T As Form)(ByVal name As String)
        ' Used for pickers opened with ShowDialog. The click that opens such a picker does not
        ' return until the picker closes, so the pick has to be registered before the click.
        ' BeginInvoke queues Pick on the dialog, so it runs once the dialog is showing and not
        ' while it is still being created.
        Ui.OnDialog(Of T)(Sub(d) d.BeginInvoke(Sub() Pick(d, name)))
    End Sub

    ''' <summary>
    ''' Finds CrystalReportViewer1 anywhere on the form and exports its current report as
    ''' character-separated values. Tests then look for adjacent fields joined by commas, such as
    ''' "&lt;name&gt;,Fitness,". ReportSource is typed Object, so ExportToStream is called
    ''' late-bound.
    ''' </summary>
    Private Shared Function Report(ByVal f As Form) As String
        Dim viewer As CrystalReportViewer = f.Controls.Find("CrystalReportViewer1", True)(0)
        Return New IO.StreamReader(CType(viewer.ReportSource.ExportToStream(CrystalDecisions.Shared.ExportFormatType.CharacterSeparatedValues), IO.Stream)).ReadToEnd()
    End Function

    ''' <summary>The next print screen T shown keeps its report's rows in printed and closes.</summary>
    Private Sub ExpectPrint(Of T As Form)()
        Ui.OnDialog(Of T)(Sub(p)
            printed = Report(p)
            p.Close()
        End Sub)
    End Sub

    ''' <summary>A grid column's cell texts; the name is matched without case.</summary>
    Private Shared Function Column(ByVal grid As DataGridView, ByVal name As String) As List(Of String)
        Dim col As DataGridViewColumn = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(col.Index).Value)).ToList()
    End Function

    <Test>
    Public Sub FitnessCertificateIsSavedPrintedAndThenEditedAndDeletedFromTheSearch()
        Dim name As String = Unique("Fit")
        Dim pid As String = NewPatient(name)
        ' The My.Forms default instance is used, which is the same object the application's own
        ' code would reach.
        Dim f As gp.Fitness_Certificate = Global.My.MyProject.Forms.Fitness_Certificate
        f.Show() : Ui.Pump()
        f.btnselect.PerformClick() : Ui.Pump()
        ' This picker's select click returns while the picker is still open, so the test gets the
        ' picker afterwards and picks directly instead of using PickWhenShown.
        Pick(Ui.Open(Of gp.selectfitnesspatient)(), name) : Ui.Pump()
        Assert.That(f.lblpid.Text, [Is].EqualTo(pid))
        ' The value comes from the VisitFianlDiagnosis that NewPatient stored for the patient's
        ' only visit.
        Assert.That(f.TextBox1.Text, [Is].EqualTo("Diag " & name), "the last visit's diagnosis")
        f.cmbdoctor.Text = "DrCert"
        ' Saving with Button1 also opens certificate_print, so the capture is registered first.
        ExpectPrint(Of gp.certificate_print)()
        f.Button1.PerformClick() : Ui.Pump(1000)
        Assert.That(Db.Scalar("select type from certificate where pid=@p0", pid), [Is].EqualTo("Fitness"))
        Assert.That(printed, Does.Contain(name & ",Fitness,"))
        f.Close()

        ' whichreport is set before Show. Its value decides which certificate types the search
        ' lists, as SearchCertificateListsOnlyTheKindItWasOpenedFor shows.
        Dim s As New gp.Searchcertificate With {.whichreport = "fitness"}
        s.Show() : Ui.Pump()
        s.txtname.Text = name
        s.Button1.PerformClick()
        Assert.That(Column(s.dgvcertificate, "certitype"), [Is].EqualTo({"Fitness"}))
        ' Editing opens Fitness_Certificate as a dialog. The queued handler changes the diagnosis,
        ' saves, and closes the dialog so that btnedit can return. The save inside the dialog
        ' prints again, which is why ExpectPrint is registered before btnedit.
        Ui.OnDialog(Of gp.Fitness_Certificate)(Sub(e) e.BeginInvoke(Sub()
            e.TextBox1.Text = "Recovered"
            e.Button1.PerformClick()
            e.Close()
        End Sub))
        ExpectPrint(Of gp.certificate_print)()
        s.btnedit.PerformClick() : Ui.Pump(1000)
        Assert.That(Db.Scalar("select dieasesname from certificate where pid=@p0", pid), [Is].EqualTo("Recovered"))
        ' One row after the edit shows that the save updated the existing certificate rather than
        ' inserting a second one.
        Assert.That(Count("certificate", pid), [Is].EqualTo(1), "editing updates the same certificate")
        ' Deletes the grid's selected certificate, the only row listed. The grid is then expected
        ' to be empty as well as the table.
        s.btndelete.PerformClick() : Ui.Pump()
        Assert.That(Count("certificate", pid), [Is].EqualTo(0))
        Assert.That(s.dgvcertificate.Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub MedicalFitnessCertificateIsSavedWithItsBmiThenEditedAndDeletedFromItsList()
        Dim name As String = Unique("Med")
        Dim pid As String = NewPatient(name)
        Dim f As gp.fitnesscertificate2 = Global.My.MyProject.Forms.fitnesscertificate2
        f.Show() : Ui.Pump()
        f.btnselect.PerformClick() : Ui.Pump()
        Pick(Ui.Open(Of gp.selectfitnesspatient2)(), name) : Ui.Pump()
        Assert.That({f.lblpid.Text, f.txtpatient.Text, f.txtage.Text}, [Is].EqualTo({pid, name, "40"}))
        ' These values drive the BMI: 70 / (1.70 × 1.70) = 70 / 2.89 ≈ 24.22, which is stored as
        ' 24.2.
        f.txtheight.Text = "170" : f.txtweight.Text = "70"
        f.txtpulse.Text = "72" : f.cmbdoctor.Text = "DrCert"
        ExpectPrint(Of gp.certificate_print)()
        f.Button1.PerformClick() : Ui.Pump(1000)
        Assert.That(Db.Scalar("select bmi from certificate2 where pid=@p0", pid), [Is].EqualTo(24.2))
        Assert.That(printed, Does.Contain("[certificate2]"))

        ' This handler runs without BeginInvoke and does not close the dialog itself. It filters
        ' by name and presses edit, so the chosen certificate loads into f, as the pulse assertion
        ' checks.
        Ui.OnDialog(Of gp.editmedicalcertificate)(Sub(d)
            d.txtname.Text = name
            d.Button1.PerformClick()
            d.btnedit.PerformClick()
        End Sub)
        f.Button3.PerformClick() : Ui.Pump()
        ' Pulse 72 was typed before the first save; reading it back shows the saved row was
        ' loaded.
        Assert.That(f.txtpulse.Text, [Is].EqualTo("72"), "the chosen certificate is loaded")
        f.txtmark.Text = "Mole on left arm"
        ExpectPrint(Of gp.certificate_print)()
        f.Button1.PerformClick() : Ui.Pump(1000)
        Assert.That(Db.Scalar("select mark from certificate2 where pid=@p0", pid), [Is].EqualTo("Mole on left arm"))
        ' A single row means the second save updated the loaded certificate rather than adding a
        ' new one.
        Assert.That(Count("certificate2", pid), [Is].EqualTo(1))

        ' The delete path queues its steps with BeginInvoke and closes the dialog explicitly, so
        ' that Button3 returns.
        Ui.OnDialog(Of gp.editmedicalcertificate)(Sub(d) d.BeginInvoke(Sub()
            d.txtname.Text = name
            d.Button1.PerformClick()
            d.btndelete.PerformClick()
            d.Close()
        End Sub))
        f.Button3.PerformClick() : Ui.Pump()
        Assert.That(Count("certificate2", pid), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub SicknessCertificateIsSavedAndPrintedForThePickedPatient()
        Dim name As String = Unique("Sick")
        Dim pid As String = NewPatient(name)
        Dim f As gp.Sickness = Global.My.MyProject.Forms.Sickness
        f.Show() : Ui.Pump()
        ' The sickness picker is modal, so the pick is registered before btnselect is clicked.
        PickWhenShown(Of gp.selectsicknesspatient)(name)
        f.btnselect.PerformClick() : Ui.Pump()
        Assert.That({f.lblpid.Text, f.txtpatientname.Text, f.TextBox1.Text}, [Is].EqualTo({pid, name, "Diag " & name}))
        f.cmbdoctor.Text = "DrCert"
        ExpectPrint(Of gp.certificate_print)()
        f.Button1.PerformClick() : Ui.Pump(1000)
        Assert.That(Db.Scalar("select type from certificate where pid=@p0", pid), [Is].EqualTo("Sickness"))
        Assert.That(printed, Does.Contain(name & ",Sickness,"))
    End Sub

    <Test>
    Public Sub SicknessCertificateOpensASavedCertificateForAUserWithoutADefaultDoctor()
        Dim name As String = Unique("SickEdit")
        Dim pid As String = NewPatient(name)
        ' The saved certificate is inserted directly, so only the form's loading of an existing
        ' row is tested.
        Db.Exec("insert into certificate(pname,type,fromdate,todate,certificatedate,dieasesname,gender,drname,pid) values(@p0,'Sickness','02-12-2026','03-12-2026','02-12-2026','Flu','Male','DrCert',@p1)", name, pid)
        ' A fresh clerk name is a user no other row can refer to, which gives the "user without a
        ' default doctor" case.
        Global.My.MyProject.Forms.MDIMain.lbluname.Text = Unique("clerk")
        Dim f As gp.Sickness = Global.My.MyProject.Forms.Sickness
        ' edit is set before Show, and the fields are checked right after Show, so the certificate
        ' must load while the form opens.
        f.edit = Db.Scalar("select max(id) from certificate where pid=@p0", pid).ToString()
        f.Show() : Ui.Pump()
        Assert.That({f.txtpatientname.Text, f.TextBox1.Text}, [Is].EqualTo({name, "Flu"}))
    End Sub

    <Test>
    Public Sub MedicalFitnessOpensASavedCertificateForAUserWithoutADefaultDoctor()
        Dim name As String = Unique("MedEdit")
        Dim pid As String = NewPatient(name)
        ' The date is written as Today.ToShortDateString(), which depends on the current culture's
        ' short date format.
        Db.Exec("insert into certificate2(pid,pname,type,age,cdate,time,mark,ht,wt,bmi,pulse,bp,blood,doctor) values(@p0,@p1,'Male','40',@p2,'','Scar','170','70',24.2,'80','120/80','O+','DrCert')", pid, name, Today.ToShortDateString())
        Global.My.MyProject.Forms.MDIMain.lbluname.Text = Unique("clerk")
        Dim f As gp.fitnesscertificate2 = Global.My.MyProject.Forms.fitnesscertificate2
        f.edit = Db.Scalar("select max(id) from certificate2 where pid=@p0", pid).ToString()
        f.Show() : Ui.Pump()
        Assert.That({f.txtpatient.Text, f.txtmark.Text, f.cmbdoctor.Text}, [Is].EqualTo({name, "Scar", "DrCert"}))
        ' Besides showing the saved doctor, the combo box must still list DrCert among its items
        ' for this clerk.
        Assert.That(f.cmbdoctor.Items.Contains("DrCert"), "every doctor is listed")
        f.Close()
    End Sub

    <Test>
    Public Sub ReferringLetterNamesTheChosenReferenceDoctor()
        Dim name As String = Unique("Ref")
        Dim pid As String = NewPatient(name)
        Dim refdoctor As String = Unique("RefDr")
        ' Adds a reference doctor under a unique name so the refer picker's name filter finds only
        ' this row.
        Db.Exec("insert into RefMast(Name,ReferenceType,Profession) values(@p0,'Doctor','Surgeon')", refdoctor)
        Dim f As gp.Refferingletter = Global.My.MyProject.Forms.Refferingletter
        f.Show() : Ui.Pump()
        f.btnselect.PerformClick() : Ui.Pump()
        Pick(Ui.Open(Of gp.selectreferpatient)(), name) : Ui.Pump()
        ' This handler sets the current cell to the Name cell of row 0 before pressing OK. Button4
        ' opens this picker, and its choice is expected in txtdoctorname.
        Ui.OnDialog(Of gp.FormSelectRefer)(Sub(d)
            d.txtrefername.Text = refdoctor
            d.grdpatientdetails.CurrentCell = d.grdpatientdetails.Rows(0).Cells("Name")
            d.btnok.PerformClick()
        End Sub)
        f.Button4.PerformClick() : Ui.Pump()
        Assert.That(f.txtdoctorname.Text, [Is].EqualTo(refdoctor))
        f.cmbdoctor.Text = "DrCert"
        ExpectPrint(Of gp.certificate_print)()
        f.Button1.PerformClick() : Ui.Pump(1000)
        ' type='Referring' singles out the letter, in case the patient has other certificate rows.
        Assert.That(Db.Scalar("select referto from certificate where pid=@p0 and type='Referring'", pid), [Is].EqualTo(refdoctor))
        Assert.That(printed, Does.Contain(refdoctor))
    End Sub

    <Test>
    Public Sub ReferringLetterOpensASavedLetterForAUserWithoutADefaultDoctor()
        Dim name As String = Unique("RefEdit")
        Dim pid As String = NewPatient(name)
        Db.Exec("insert into certificate(pname,type,fromdate,dieasesname,gender,drname,referto,pid) values(@p0,'Referring','02-12-2026','Asthma','Male','DrCert','Dr X',@p1)", name, pid)
        Global.My.MyProject.Forms.MDIMain.lbluname.Text = Unique("clerk")
        Dim f As gp.Refferingletter = Global.My.MyProject.Forms.Refferingletter
        f.edit = Db.Scalar("select max(id) from certificate where pid=@p0", pid).ToString()
        f.Show() : Ui.Pump()
        ' On this form TextBox1 holds the patient name, while on the fitness and sickness forms
        ' TextBox1 holds the diagnosis.
        Assert.That({f.TextBox1.Text, f.txtfinaldignosis.Text}, [Is].EqualTo({name, "Asthma"}))
    End Sub

    <Test>
    Public Sub DeathCertificateIsSavedPrintedEditedAndDeleted()
        Dim name As String = Unique("Death")
        Dim pid As String = NewPatient(name)
        Dim f As gp.Deathcertificate = Global.My.MyProject.Forms.Deathcertificate
        f.Show() : Ui.Pump()
        PickWhenShown(Of gp.selectpatientdeathcertificate)(name)
        f.btnselect.PerformClick() : Ui.Pump()
        ' The resident field is the address and the city joined by ", ". The area is not part of
        ' it.
        Assert.That({f.LabelPatientid.Text, f.txtname.Text, f.txtresident.Text}, [Is].EqualTo({pid, name, "1 Road, City " & name}))
        ' CanSelect is true only while the button and all of its parents are enabled and visible.
        ' This checks that closing the modal picker left the screen usable.
        Assert.That(f.btnsave.CanSelect, [Is].True, "the screen is usable again once the picker closed")
        f.cmbdoctor.Text = "DrCert" : f.cmbcause.Text = "Cardiac arrest"
        f.btnsave.PerformClick() : Ui.Pump()
        Assert.That(Db.Scalar("select doctorreg from deathcertificate where pid=@p0", pid), [Is].EqualTo("REG-7"), "the doctor's registration number")
        ' The death certificate prints through its own screen, Deathcertificateprint, and only
        ' when btnprint is clicked, not when btnsave is.
        ExpectPrint(Of gp.Deathcertificateprint)()
        f.btnprint.PerformClick() : Ui.Pump()
        Assert.That(printed, Does.Contain("Cardiac arrest"))

        ' btnnew comes first, so the values checked after the edit come from the picked saved
        ' certificate and not from what the screen still showed.
        f.btnnew.PerformClick()
        PickWhenShown(Of gp.Editdeathcertificate)(name)
        f.btnedit.PerformClick() : Ui.Pump()
        Assert.That(f.cmbcause.Text, [Is].EqualTo("Cardiac arrest"))
        f.cmbcause.Text = "Stroke"
        f.btnsave.PerformClick() : Ui.Pump()
        Assert.That(Db.Scalar("select causeofdeath from deathcertificate where pid=@p0", pid), [Is].EqualTo("Stroke"))
        ' One row after saving the edit shows that the existing certificate was updated.
        Assert.That(Count("deathcertificate", pid), [Is].EqualTo(1))

        ' The delete picker is modal. It is closed explicitly after the pick, so btndelete can
        ' return.
        Ui.OnDialog(Of gp.Deletedeathcertificate)(Sub(d) d.BeginInvoke(Sub()
            Pick(d, name)
            d.Close()
        End Sub))
        f.btndelete.PerformClick() : Ui.Pump()
        Assert.That(Count("deathcertificate", pid), [Is].EqualTo(0))
        ' After the delete, the certificate ID label is expected to be cleared as well as the
        ' table row.
        Assert.That(f.lblcid.Text, [Is].Empty, "the deleted certificate leaves the screen")
    End Sub

    <Test>
    Public Sub XrayCertificateTakesATemplateIsSavedPrintedAndEdited()
        Dim name As String = Unique("Xray")
        Dim pid As String = NewPatient(name)
        Dim template As String = Unique("CHEST").ToUpper()
        Dim f As gp.Formxraycertificate = Global.My.MyProject.Forms.Formxraycertificate
        f.Show() : Ui.Pump()
        ' Button1 stores "Lungs clear" under the template name typed in ComboBoxMr. The detail is
        ' then cleared so that ButtonLoad has to bring it back.
        f.ComboBoxMr.Text = template : f.TextBoxDetail.Text = "Lungs clear"
        f.Button1.PerformClick()
        f.TextBoxDetail.Text = ""
        f.ButtonLoad.PerformClick()
        ' Loading a template fills both the detail text and the X-ray name.
        Assert.That({f.TextBoxDetail.Text, f.TextBoxXray.Text}, [Is].EqualTo({"Lungs clear", template}))

        f.btnselect.PerformClick() : Ui.Pump()
        Pick(Ui.Open(Of gp.selectfitnesspatient)(), name) : Ui.Pump()
        f.TextBoxDetail.Text = "Lungs clear" : f.TextBoxXray.Text = template : f.cmbdoctor.Text = "DrCert"
        ' Read before saving: the form is expected to show the next certificate number as
        ' max(id)+1. For the saved row to carry that same ID, no other certificate row may be
        ' inserted in between.
        Dim nextid As Integer = CInt(Db.Scalar("select max(id) from certificate")) + 1
        Assert.That({f.TextBoxPID.Text, f.TextBoxPName.Text, f.TextBoxCNo.Text}, [Is].EqualTo({pid, name, CStr(nextid)}))
        f.btnsave.PerformClick()
        Assert.That(Db.Scalar("select id from certificate where pid=@p0 and type='xray'", pid), [Is].EqualTo(nextid))
        ExpectPrint(Of gp.certificate_print)()
        f.btnprint.PerformClick() : Ui.Pump()
        Assert.That(printed, Does.Contain(template))

        f.TextBoxDetail.Text = ""
        ' The handler filters by name and presses edit without BeginInvoke. btnedit must then
        ' bring the saved detail back into the cleared TextBoxDetail.
        Ui.OnDialog(Of gp.Editxraycertificate)(Sub(d)
            d.txtname.Text = name
            d.btnedit.PerformClick()
        End Sub)
        f.btnedit.PerformClick() : Ui.Pump()
        Assert.That(f.TextBoxDetail.Text, [Is].EqualTo("Lungs clear"))
        f.TextBoxDetail.Text = "Rib fracture"
        f.btnsave.PerformClick()
        Assert.That(Db.Scalar("select dieasesname from certificate where pid=@p0", pid), [Is].EqualTo("Rib fracture"))
        ' The certificate number shown in TextBoxCNo is already saved, so the second save updates
        ' the row rather than inserting another.
        Assert.That(Count("certificate", pid), [Is].EqualTo(1), "a saved number is updated, not saved again")
        ' Button2 deletes the template named in the form, leaving no xraytemplate row with that
        ' name.
        f.Button2.PerformClick()
        Assert.That(Db.Scalar("select count(*) from xraytemplate where name=@p0", template), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub DiwaliWishesShowTheChosenPatient()
        Dim name As String = Unique("Diwali")
        Dim pid As String = NewPatient(name)
        Dim f As gp.Diwaliwishes = Global.My.MyProject.Forms.Diwaliwishes
        f.Show() : Ui.Pump()
        PickWhenShown(Of gp.selectdiwalipatient)(name)
        f.btnselect.PerformClick() : Ui.Pump()
        Assert.That(f.lblpid.Text, [Is].EqualTo(pid))
        ' Diwali wishes show their report on the same form, not on a separate print screen, so
        ' Report reads the viewer on f itself.
        f.btnprint.PerformClick()
        Assert.That(Report(f), Does.Contain(pid & "," & name & ","))
    End Sub

    <Test>
    Public Sub CustomCertificateIsWrittenSavedPrintedAndOpenedAgain()
        Dim name As String = Unique("Custom")
        Dim pid As String = NewPatient(name)
        Dim f As gp.frmMain = Global.My.MyProject.Forms.frmMain
        f.Show() : Ui.Pump()
        f.btnprint.PerformClick()
        ' Printing before any save gives this message and nothing else, and no print screen opens.
        Assert.That(Ui.Messages, [Is].EqualTo({"Please save the certificate first"}))
        PickWhenShown(Of gp.selectcustompatient)(name)
        f.btnselect.PerformClick() : Ui.Pump()
        Assert.That({f.lblpid.Text, f.ComboBoxEx1.Text}, [Is].EqualTo({pid, name}))
        f.rtbDoc.Text = "Certified fit to travel"
        ' Inside the save dialog, the first GlassButton1 click has no certificate name and gives
        ' "Please fill above detail". Typing "Travel" and clicking again saves the certificate,
        ' and the dialog is then closed so btnsave can return.
        Ui.OnDialog(Of gp.custcertisave)(Sub(d) d.BeginInvoke(Sub()
            d.GlassButton1.PerformClick()
            d.TextBox2.Text = "Travel"
            d.GlassButton1.PerformClick()
            d.Close()
        End Sub))
        ExpectPrint(Of gp.certificate_print)()
        f.btnsave.PerformClick() : Ui.Pump()
        Assert.That(Ui.Messages, Has.Member("Please fill above detail"), "no certificate name yet")
        Assert.That(Db.Scalar("select cname from customcerti where pid=@p0", pid), [Is].EqualTo("Travel"))
        Assert.That(Count("customcerti", pid), [Is].EqualTo(1))
        ' After saving, the form's pid field holds the customcerti row's own ID, not the patient
        ' ID.
        Assert.That(f.pid.Text, [Is].EqualTo(Db.Scalar("select id from customcerti where pid=@p0", pid).ToString()))
        Assert.That(printed, Does.Contain("Certified fit to travel"))

        f.rtbDoc.Text = ""
        ' The template list's second column holds the patient name. The test picks the matching
        ' row and calls the form's private double-click handler with column 1 and that row's
        ' index, which loads the certificate text into rtbDoc.
        Ui.OnDialog(Of gp.Search_Template)(Sub(d)
            Dim row As DataGridViewRow = d.dgvtemplate.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value = name)
            d.dgvtemplate.CurrentCell = row.Cells(1)
            Ui.CallPrivate(d, "dgvtemplate_CellDoubleClick", d.dgvtemplate, New DataGridViewCellEventArgs(1, row.Index))
        End Sub)
        f.btnopen.PerformClick() : Ui.Pump()
        Assert.That(f.rtbDoc.Text, Does.Contain("Certified fit to travel"))
    End Sub

    <Test>
    Public Sub PatientCertificateListShowsEveryKindAndOpensItsPrint()
        Dim name As String = Unique("List")
        Dim pid As String = NewPatient(name)
        ' One row is added for each kind, across four tables. certificate2 is expected to show as
        ' MedicalFitness, customcerti as Custom and deathcertificate as Death. The expected order
        ' follows both the insert order and the ascending dates 01 to 05.
        Db.Exec("insert into certificate(pname,type,certificatedate,drname,pid) values(@p0,'Sickness','01-12-2026','DrCert',@p1)", name, pid)
        Db.Exec("insert into certificate(pname,type,fromdate,drname,pid) values(@p0,'Referring','02-12-2026','DrCert',@p1)", name, pid)
        Db.Exec("insert into certificate2(pname,cdate,doctor,pid) values(@p0,'03-12-2026','DrCert',@p1)", name, pid)
        Db.Exec("insert into customcerti(pname,cdate,cdetail,cname,pid) values(@p0,'04-12-2026','x','C',@p1)", name, pid)
        Db.Exec("insert into deathcertificate(pname,deathdate,doctor,causeofdeath,pid) values(@p0,'05-12-2026','DrCert','Sepsis',@p1)", name, pid)
        Dim f As New gp.FormCertiicateList With {.pid = pid}
        f.Show() : Ui.Pump()
        Assert.That(Column(f.dgvcertificates, "certitype"), [Is].EqualTo({"Sickness", "Referring", "MedicalFitness", "Custom", "Death"}))
        ' Row 4 is the death certificate. The click handler is called with column 4 and row 4 and
        ' opens Deathcertificateprint for that row.
        f.dgvcertificates.CurrentCell = f.dgvcertificates.Rows(4).Cells(4)
        ExpectPrint(Of gp.Deathcertificateprint)()
        Ui.CallPrivate(f, "dgvcertificates_CellClick", f.dgvcertificates, New DataGridViewCellEventArgs(4, 4))
        Assert.That(printed, Does.Contain("Sepsis"))
    End Sub

    ''' <summary>
    ''' Registers a handler for the next T, clicks the menu item, and returns whether a T appeared.
    ''' A menu item that opens a different form, or none, gives False. seen is shared with the
    ''' lambda, so the handler's assignment is visible here.
    ''' </summary>
    Private Shared Function Opens(Of T As Form)(ByVal item As ToolStripMenuItem) As Boolean
        Dim seen As Boolean
        Ui.OnDialog(Of T)(Sub(d)
            seen = True
            d.Close()
        End Sub)
        item.PerformClick() : Ui.Pump()
        Return seen
    End Function

    <Test>
    Public Sub CertificateMenuItemsOpenTheirScreens()
        Dim main As gp.MDIMain = Global.My.MyProject.Forms.MDIMain
        main.Show() : Ui.Pump()
        Assert.That(Opens(Of gp.Fitness_Certificate)(main.FitnessToolStripMenuItem), [Is].True)
        Assert.That(Opens(Of gp.fitnesscertificate2)(main.MedicalFitnessToolStripMenuItem), [Is].True)
        Assert.That(Opens(Of gp.Sickness)(main.SicknessToolStripMenuItem), [Is].True)
        Assert.That(Opens(Of gp.Refferingletter)(main.ReferringLetterToolStripMenuItem), [Is].True)
        Assert.That(Opens(Of gp.Deathcertificate)(main.DeathToolStripMenuItem), [Is].True)
        ' ToolStripMenuItem7 is the menu item that opens the X-ray certificate screen.
        Assert.That(Opens(Of gp.Formxraycertificate)(main.ToolStripMenuItem7), [Is].True)
        Assert.That(Opens(Of gp.Diwaliwishes)(main.DiwaliWishToolStripMenuItem), [Is].True)
        Assert.That(Opens(Of gp.frmMain)(main.CustomCertificateToolStripMenuItem), [Is].True, "Customized Certificate: the editor its pickers fill")
        ' Search Certificate and the in-patient summaries open inside the main window.
        For Each item As ToolStripMenuItem In {main.SearchCertificateToolStripMenuItem, main.RegistrationToolStripMenuItem1, main.OperationToolStripMenuItem, main.DiagnosisToolStripMenuItem}
            item.PerformClick()
        Next
        Ui.Pump()
        ' EquivalentTo ignores order, so only the set of child form types is compared. All four
        ' items are clicked before one pump.
        Assert.That(main.MdiChildren.Select(Function(c) c.GetType()), [Is].EquivalentTo({GetType(gp.Searchcertificate), GetType(gp.FormInPatientSummary), GetType(gp.FormInPatientOperation), GetType(gp.FormInPatientDiagnosis)}))
    End Sub

    <Test>
    Public Sub CertificatesAreNotSavedWithoutAPatient()
        Dim name As String = Unique("NoPatient")
        ' No patient is picked on either form; only a name is typed. Both saves must give "Select
        ' Patient First" and write no row under that name.
        Global.My.MyProject.Forms.MDIMain.lbluname.Text = "admin"
        Dim d As gp.Deathcertificate = Global.My.MyProject.Forms.Deathcertificate
        d.Show() : Ui.Pump()
        d.txtname.Text = name
        d.btnsave.PerformClick()
        Dim x As gp.Formxraycertificate = Global.My.MyProject.Forms.Formxraycertificate
        x.Show() : Ui.Pump()
        x.TextBoxPName.Text = name
        x.btnsave.PerformClick() : Ui.Pump()
        Assert.That(Ui.Messages, [Is].EqualTo({"Select Patient First", "Select Patient First"}))
        Assert.That(Db.Scalar("select count(*) from deathcertificate where pname=@p0", name), [Is].EqualTo(0))
        Assert.That(Db.Scalar("select count(*) from certificate where pname=@p0", name), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub SearchCertificateListsOnlyTheKindItWasOpenedFor()
        Dim name As String = Unique("Kind")
        Dim pid As String = NewPatient(name)
        ' Three certificates of different types are added for one patient.
        For Each kind As String In {"Fitness", "Sickness", "xray"}
            Db.Exec("insert into certificate(pname,type,certificatedate,pid) values(@p0,@p1,'01-12-2026',@p2)", name, kind, pid)
        Next
        For Each which As String In {"sickness", ""}
            Dim s As New gp.Searchcertificate With {.whichreport = which}
            s.Show() : Ui.Pump()
            s.txtpid.Text = pid
            s.Button1.PerformClick()
            ' The lower-case "sickness" still lists the "Sickness" row. An empty whichreport lists
            ' every type, in the reverse of insertion order. `which` labels the assertion if it
            ' fails.
            Assert.That(Column(s.dgvcertificate, "certitype"), [Is].EqualTo(If(which = "", {"xray", "Sickness", "Fitness"}, {"Sickness"})), which)
            s.Close()
        Next
    End Sub

    <Test>
    Public Sub MedicalFitnessBmiIsZeroWithoutHeight()
        Dim f As gp.fitnesscertificate2 = Global.My.MyProject.Forms.fitnesscertificate2
        f.Show() : Ui.Pump()
        f.txtheight.Text = "0" : f.txtweight.Text = "81"
        ' No button is pressed, so the BMI is recomputed as the fields change. A height of 0 must
        ' give "0" rather than the result of dividing by zero.
        Assert.That(f.txtbmi.Text, [Is].EqualTo("0"))
    End Sub

    ' ---- Job 13: in-patients ----

    ''' <summary>Two stays of one patient and a stay in a range a text comparison of dd-MM-yyyy would take in.</summary>
    Private Shared Function Stays(ByVal name As String) As String
        Dim pid As String = NewPatient(name)
        Dim vid As Integer = CInt(Db.Scalar("select max(id) from VisitDetails where Patientid=@p0", pid))
        Dim sql As String = "insert into inpatient(patientid,visitid,DOA,DOO,DOD,operationname,finaldiagnosis,ipno) values(@p0,@p1,@p2,@p3,@p4,@p5 + ' ' + @p7,@p6 + ' ' + @p7,'IP')"
        Db.Exec(sql, pid, vid, "10-11-2031", "11-11-2031", "13-11-2031", "Appendectomy", "Appendicitis", name)
        ' vid + 100000 gives the second stay a visit ID distinct from the first.
        Db.Exec(sql, pid, vid + 100000, "05-12-2030", "06-12-2030", "09-12-2030", "Hernia repair", "Hernia", name)
        Return pid
    End Function

    <Test>
    Public Sub InPatientRegistrationSummaryListsTheAdmissionsInTheRangeAndExportsThem()
        Dim name As String = Unique("Inp")
        Stays(name)
        Dim f As New gp.FormInPatientSummary
        f.Show() : Ui.Pump()
        ' ButtonLoad must follow the date change, because it fills the city list, including "All",
        ' that btnshow filters by.
        f.date1.Value = New Date(2031, 11, 1) : f.date2.Value = New Date(2031, 11, 30)
        f.ButtonLoad.PerformClick()
        Assert.That(f.cmbcity.Items, Has.Member("City " & name).And.Member("All"))
        f.cmbcity.Text = "All" : f.cmbarea.Text = "All"
        f.btnshow.PerformClick()
        Dim names As List(Of String) = Column(f.dgvpatient, "PatientName")
        ' names(i) pairs each DOA with the patient name in the same row. Only the 2031 admission
        ' may appear, which proves the dates are compared as dates.
        Assert.That(Column(f.dgvpatient, "DOA").Where(Function(d, i) names(i) = name), [Is].EqualTo({"10-11-2031"}))
        f.cmbcity.Text = "City " & name
        f.btnshow.PerformClick()
        Assert.That(Column(f.dgvpatient, "PatientName").Where(Function(n) n <> ""), [Is].EqualTo({name}))
        Assert.That(f.lbltotalpatient.Text, [Is].EqualTo("1"))
        ' The city grid's total counts both stays, ignoring the chosen date range.
        Assert.That(Column(f.dgvcity, "Total").First(), [Is].EqualTo("2"), "the city's admissions over all dates")
        ' The export file is written in the current directory. File.Delete does not throw when the
        ' file is missing, and deleting first makes the read see only this export.
        IO.File.Delete("INPATIENTREGDATA.xls")
        f.ButtonExport1.PerformClick()
        Assert.That(IO.File.ReadAllText("INPATIENTREGDATA.xls"), Does.Contain(name).And.Contain("Appendectomy"))
    End Sub

    <Test>
    Public Sub InPatientOperationAndDiagnosisSummariesFilterByTheirDateAndName()
        Dim name As String = Unique("Op")
        Stays(name)
        Dim o As New gp.FormInPatientOperation
        o.Show() : Ui.Pump()
        ' The one-day range 11-11-2031 matches only the first stay. Typing just the name still
        ' finds "Appendectomy <name>", so the filter matches on part of the operation name.
        o.date1.Value = New Date(2031, 11, 11) : o.date2.Value = New Date(2031, 11, 11)
        o.TextBoxOperation.Text = name
        o.btnshow.PerformClick()
        Assert.That(Column(o.dgvpatient, "operationname").Where(Function(n) n <> ""), [Is].EqualTo({"Appendectomy " & name}))
        Assert.That(Column(o.dgvcity, "operationname").Where(Function(n) n <> "").Count(), [Is].EqualTo(2), "the totals cover every date")
        ' A trailing space must give the same totals, since the totals trim the name as the list
        ' does.
        o.TextBoxOperation.Text = name & " "
        o.btnshow.PerformClick()
        Assert.That(Column(o.dgvcity, "operationname").Where(Function(n) n <> "").Count(), [Is].EqualTo(2), "the totals trim the name as the list does")
        Dim d As New gp.FormInPatientDiagnosis
        d.Show() : Ui.Pump()
        ' December 2030 covers only the second stay's dates, so only "Hernia <name>" is listed.
        d.date1.Value = New Date(2030, 12, 1) : d.date2.Value = New Date(2030, 12, 31)
        d.TextBoxDiagnosis.Text = name
        d.btnshow.PerformClick()
        Assert.That(Column(d.dgvpatient, "finaldiagnosis").Where(Function(n) n <> ""), [Is].EqualTo({"Hernia " & name}))
        d.TextBoxDiagnosis.Text = name & " "
        d.btnshow.PerformClick()
        Assert.That(Column(d.dgvcity, "finaldiagnosis").Where(Function(n) n <> "").Count(), [Is].EqualTo(2), "the totals trim the name as the list does")
    End Sub

    <Test>
    Public Sub DischargeSummaryShowsTheChosenStayOfThePatient()
        Dim name As String = Unique("Dis")
        Dim pid As String = Stays(name)
        Dim h As New gp.FormINPatientHistory
        ' The patient ID is set before Show. The two stays listed in ListBox1 come from that ID.
        h.LabelPatientID.Text = pid
        h.Show() : Ui.Pump()
        Assert.That(h.ListBox1.Items.Count, [Is].EqualTo(2))
        ' Index 1 is expected to be the hernia stay. Choosing it must switch the report on h to
        ' that stay alone, with no appendectomy text.
        h.ListBox1.SelectedIndex = 1
        Dim shown As String = Report(h)
        Assert.That(shown, Does.Contain("Hernia repair " & name).And.Not.Contain("Appendectomy"))
    End Sub
End Class
