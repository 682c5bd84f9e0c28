' Lists patients from View_SearchPatient1 in a grid and copies the chosen patient's full record
' into another form. Before showing the form, the caller sets `which` together with either
' `str1`..`str3` or `ptname`, and sets Label6's text. On load, `which` decides between a
' name-fragment search and an exact contact-number search. When a row is chosen by Button1, Enter
' or double-click, Label6 decides whether the record goes into the active OPD MDI child or the
' PatientReg form. The OPD path also works out the visit number and the Old/New visit type, and
' brings forward data from the patient's last visit. All adapters and commands share the single
' connection in `objsqlhelper`, which is opened on demand.
Imports gp.vellenix.Data
Namespace gp
Public Class FormSearchPatient
    Dim objclscommonfun
    ''' <summary>
    ''' Supplies the shared connection `con` used by every adapter and command here, along with the
    ''' getdata and ExecuteScalarValue helpers used in the OPD path.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    ''' <summary>
    ''' Contact number matched exactly when `which` is "2". A Nothing value is sent as an empty
    ''' string.
    ''' </summary>
    Public ptname As String
    ''' <summary>
    ''' Set only in the Patient path. It records whether the stored BirthDate text is non-empty, and
    ''' that decides whether the birth date picker is enabled and filled.
    ''' </summary>
    Dim chb As Boolean
    ''' <summary>
    ''' "1" searches by name fragments and "2" by contact number. Any other value runs no query, so
    ''' the total label reports whatever rows the grid already held.
    ''' </summary>
    Public which As String
    ''' <summary>
    ''' `str1`, `str2` and `str3` are name fragments, and each non-empty one must appear somewhere
    ''' in PatientName. They are expected to be filled in order. In VB a Nothing string compares
    ''' equal to "", so Nothing counts as empty here.
    ''' </summary>
    Public str1 As String
    Public str2 As String
    Public str3 As String


    ''' <summary>
    ''' Disposes the form as soon as it closes, so each close by Escape, Button2 or a selection
    ''' releases it. Any error here is ignored.
    ''' </summary>
    Private Sub FormSearchPatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form, the same way Button2 does.
    ''' </summary>
    Private Sub FormSearchPatient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
           
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid once, when the form loads, using the search criteria the caller placed in the
    ''' public fields.
    ''' </summary>
    Private Sub FormSearchPatient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opens the connection only when it is Closed, because calling Open on an already open
            ' connection raises an error. The connection is left open for the later queries in
            ' Button1_Click.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            Dim dataAdapter As New SqlClient.SqlDataAdapter
            Dim dataSet As New DataSet
            ' Inside this branch, a combination such as `str1` empty with `str2` set matches none
            ' of the cases. The adapter then has no select command, Fill raises an error, and the
            ' Catch shows it in a message box.
            If which = "1" Then
                If str1 <> "" And str2 = "" And str3 = "" Then
                    ' Fragments are concatenated with '%' inside SQL, so the user's text stays a
                    ' parameter value. Newest patient IDs are listed first.
                    dataAdapter = New SqlClient.SqlDataAdapter("Select id as PatientID,patientname as PatientName,contactno as ContactNo,regdate as RegDate,referenceid as ReferenceID,familyid as FamilyID,familyname as FamilyName,area as Area,address as Address,lastvisit as LastVisit from View_SearchPatient1 where PatientName like '%' + @str1 + '%' ORDER BY PatientID desc", objsqlhelper.con)
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@str1", str1)
                ElseIf str1 <> "" And str2 <> "" And str3 = "" Then
                    ' Both fragments must occur, in any order and any position. For example, with
                    ' `str1` "ra" and `str2` "sh", "prakash" matches but "pramod" does not.
                    dataAdapter = New SqlClient.SqlDataAdapter("Select id as PatientID,patientname as PatientName,contactno as ContactNo,regdate as RegDate,referenceid as ReferenceID,familyid as FamilyID,familyname as FamilyName,area as Area,address as Address,lastvisit as LastVisit from View_SearchPatient1 where PatientName like '%' + @str1 + '%' and PatientName like '%' + @str2 + '%' ORDER BY PatientID desc", objsqlhelper.con)
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@str1", str1)
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@str2", str2)
                ElseIf str1 <> "" And str2 <> "" And str3 <> "" Then
                    ' All three fragments must occur somewhere in PatientName.
                    dataAdapter = New SqlClient.SqlDataAdapter("Select id as PatientID,patientname as PatientName,contactno as ContactNo,regdate as RegDate,referenceid as ReferenceID,familyid as FamilyID,familyname as FamilyName,area as Area,address as Address,lastvisit as LastVisit from View_SearchPatient1 where PatientName like '%' + @str1 + '%' and PatientName like '%' + @str2 + '%' and PatientName like '%' + @str3 + '%' ORDER BY PatientID desc", objsqlhelper.con)
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@str1", str1)
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@str2", str2)
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@str3", str3)
                ElseIf str1 = "" And str2 = "" And str3 = "" Then
                    ' With no fragments at all, only the 100 highest patient IDs are listed
                    ' instead of the whole view.
                    dataAdapter = New SqlClient.SqlDataAdapter("Select top 100 id as PatientID,patientname as PatientName,contactno as ContactNo,regdate as RegDate,referenceid as ReferenceID,familyid as FamilyID,familyname as FamilyName,area as Area,address as Address,lastvisit as LastVisit from View_SearchPatient1 ORDER BY PatientID desc", objsqlhelper.con)
                End If
                dataSet.Clear()
                dataAdapter.Fill(dataSet)
                ' The grid binds directly to the filled table. Its column names come from the
                ' aliases in the query, which is why Button1_Click can read the "PatientID"
                ' column.
                Me.dgvsearch.DataSource = dataSet.Tables(0)
                dataAdapter.Dispose()
                dataSet.Dispose()
            ElseIf which = "2" Then
                ' Exact equality on contactno, not a LIKE match, so a partial number finds
                ' nothing.
                dataAdapter = New SqlClient.SqlDataAdapter("Select id as PatientID,patientname as PatientName,contactno as ContactNo,regdate as RegDate,referenceid as ReferenceID,familyid as FamilyID,familyname as FamilyName,area as Area,address as Address,lastvisit as LastVisit from View_SearchPatient1 where contactno=@ptname ORDER BY PatientID desc", objsqlhelper.con)
                ' If() turns a Nothing `ptname` into "" so the parameter always carries a value.
                ' An empty contact number then matches only rows whose contactno is empty.
                dataAdapter.SelectCommand.Parameters.AddWithValue("@ptname", If(ptname, ""))
                dataSet.Clear()
                dataAdapter.Fill(dataSet)
                Me.dgvsearch.DataSource = dataSet.Tables(0)
                dataAdapter.Dispose()
                dataSet.Dispose()
            End If
            

            ' The total counts the rows the grid currently shows after binding.
            Label1.Text = "Total Records : " & dgvsearch.Rows.Count
            ' Focusing the grid lets the user press Enter at once, and dgvsearch_KeyDown turns
            ' that into a selection.
            dgvsearch.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Branches on Label6's text, either "OPD" or "Patient". Any other text does nothing. The outer
    ''' Try swallows anything that escapes the inner handlers.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If Label6.Text = "OPD" Then
                Try

                    ' Assumes the active MDI child is an OPD form; otherwise CType raises an error
                    ' that the inner Catch shows. Before the form's fields are cleared and
                    ' refilled, Timer1 and Timereditpatient are turned off and timeroldpatient is
                    ' turned on.
                    CType(MDIMain.ActiveMdiChild, OPD).Timer1.Enabled = False
                    CType(MDIMain.ActiveMdiChild, OPD).timeroldpatient.Enabled = True
                    CType(MDIMain.ActiveMdiChild, OPD).Timereditpatient.Enabled = False
                    CType(MDIMain.ActiveMdiChild, OPD).clear()
                    CType(MDIMain.ActiveMdiChild, OPD).editable = True
                    Dim dataAdapter As New SqlClient.SqlDataAdapter
                    Dim dataSet As New DataSet
                    dataAdapter = New SqlClient.SqlDataAdapter("select * from View_SearchPatient1 where id=@id", objsqlhelper.con)
                    ' The ID comes from the grid's current row. With an empty grid, CurrentRow is
                    ' Nothing and the resulting error is shown by the inner Catch.
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@id", dgvsearch.Item("PatientID", dgvsearch.CurrentRow.Index).Value.ToString)
                    dataSet.Clear()
                    dataAdapter.Fill(dataSet)
                    ' `id` identifies one patient, so only Rows(0) is read. Each value is
                    ' converted to text by late binding, so a DBNull column raises an error that
                    ' stops filling at that field and lands in the Catch.
                    CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text = dataSet.Tables(0).Rows(0).Item("id")
                    CType(MDIMain.ActiveMdiChild, OPD).txtpatientname.Text = dataSet.Tables(0).Rows(0).Item("Patientname")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbOccupation.Text = dataSet.Tables(0).Rows(0).Item("Occupation")
                    CType(MDIMain.ActiveMdiChild, OPD).dtpregdt.Text = dataSet.Tables(0).Rows(0).Item("RegDate")
                    CType(MDIMain.ActiveMdiChild, OPD).txtage.Text = dataSet.Tables(0).Rows(0).Item("age")
                    CType(MDIMain.ActiveMdiChild, OPD).txtdays.Text = dataSet.Tables(0).Rows(0).Item("days")
                    CType(MDIMain.ActiveMdiChild, OPD).txtmonth.Text = dataSet.Tables(0).Rows(0).Item("month")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxAadhar.Text = dataSet.Tables(0).Rows(0).Item("aadhar")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxRation.Text = dataSet.Tables(0).Rows(0).Item("ration")

                    ' An empty BirthDate text means no birth date is stored. When one is present,
                    ' the picker is filled and checked before ageautocalculate runs, so that
                    ' method sees the date.
                    If Not dataSet.Tables(0).Rows(0).Item("BirthDate") = "" Then
                        CType(MDIMain.ActiveMdiChild, OPD).dtpbirthdt.Text = dataSet.Tables(0).Rows(0).Item("BirthDate")
                        CType(MDIMain.ActiveMdiChild, OPD).BIRTHDATECHK.CheckState = CheckState.Checked
                        CType(MDIMain.ActiveMdiChild, OPD).ageautocalculate()
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).BIRTHDATECHK.CheckState = CheckState.Unchecked
                    End If

                    ' A failure in viewunpaid is ignored so that the rest of the patient data
                    ' still loads.
                    Try
                        CType(MDIMain.ActiveMdiChild, OPD).viewunpaid()
                    Catch ex As Exception

                    End Try

                    CType(MDIMain.ActiveMdiChild, OPD).getpicture()
                    CType(MDIMain.ActiveMdiChild, OPD).CMBGENDER.Text = dataSet.Tables(0).Rows(0).Item("Gender")
                    CType(MDIMain.ActiveMdiChild, OPD).txtrelation.Text = dataSet.Tables(0).Rows(0).Item("Relation")

                    ' With a family ID, the family name is read from FamilyMast's Name for that ID
                    ' rather than from the view. With an empty ID, both fields are copied from the
                    ' view as they are.
                    If Not dataSet.Tables(0).Rows(0).Item("Familyid") = "" Then
                        CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = dataSet.Tables(0).Rows(0).Item("Familyid")
                        Dim dataAdapterfamily As New SqlClient.SqlDataAdapter
                        Dim datasetfamily As New DataSet
                        dataAdapterfamily = New SqlClient.SqlDataAdapter("Select * from FamilyMast where id=@id", objsqlhelper.con)
                        dataAdapterfamily.SelectCommand.Parameters.AddWithValue("@id", CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text)
                        datasetfamily.Clear()
                        dataAdapterfamily.Fill(datasetfamily)
                        CType(MDIMain.ActiveMdiChild, OPD).cmbfamilyname.Text = datasetfamily.Tables(0).Rows(0).Item("Name")
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = dataSet.Tables(0).Rows(0).Item("Familyid")
                        CType(MDIMain.ActiveMdiChild, OPD).cmbfamilyname.Text = dataSet.Tables(0).Rows(0).Item("Familyname")
                    End If

                    CType(MDIMain.ActiveMdiChild, OPD).cmbbloodgroup.Text = dataSet.Tables(0).Rows(0).Item("Bloodgroup")
                    CType(MDIMain.ActiveMdiChild, OPD).txtallergyother.Text = dataSet.Tables(0).Rows(0).Item("allergy")
                    CType(MDIMain.ActiveMdiChild, OPD).txtallergy.Text = dataSet.Tables(0).Rows(0).Item("allergym")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbreferedby.Text = dataSet.Tables(0).Rows(0).Item("Refby")
                    ' One label shows the drug allergy and the other allergy together, in that
                    ' order.
                    CType(MDIMain.ActiveMdiChild, OPD).labelallergy.Text = "Allergy Drug : " & dataSet.Tables(0).Rows(0).Item("allergym") & " Allergy Other : " & dataSet.Tables(0).Rows(0).Item("allergy")
                    CType(MDIMain.ActiveMdiChild, OPD).txtaddress.Text = dataSet.Tables(0).Rows(0).Item("Address")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbcitytownvillage.Text = dataSet.Tables(0).Rows(0).Item("CityTownVillage")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbstate.Text = dataSet.Tables(0).Rows(0).Item("state")
                    CType(MDIMain.ActiveMdiChild, OPD).txtcontactno.Text = dataSet.Tables(0).Rows(0).Item("Contactno")
                    CType(MDIMain.ActiveMdiChild, OPD).txtarea.Text = dataSet.Tables(0).Rows(0).Item("Area")
                    CType(MDIMain.ActiveMdiChild, OPD).txtpin.Text = dataSet.Tables(0).Rows(0).Item("Pin")
                    CType(MDIMain.ActiveMdiChild, OPD).txtcountry.Text = dataSet.Tables(0).Rows(0).Item("Country")
                    CType(MDIMain.ActiveMdiChild, OPD).txtemail.Text = dataSet.Tables(0).Rows(0).Item("Email")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbsmoke.Text = dataSet.Tables(0).Rows(0).Item("smoke")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbalcohol.Text = dataSet.Tables(0).Rows(0).Item("alcohol")
                    CType(MDIMain.ActiveMdiChild, OPD).cmbtobacco.Text = dataSet.Tables(0).Rows(0).Item("drugabuse")
                    '........................Displaying Patient's data in OPD Form textboxes ends......................


                    Dim lastid = objsqlhelper.ExecuteScalarValue(objsqlhelper.strCon, "Select max(id) from visitDetails")
                    ' The next visit number is the highest ID across all of visitDetails plus one,
                    ' regardless of patient. For example, a maximum of 120 gives 121.
                    CType(MDIMain.ActiveMdiChild, OPD).txtvisitno.Text = lastid + 1

                    ' A new visit is always dated today.
                    CType(MDIMain.ActiveMdiChild, OPD).dtpvisitdt.Text = Date.Now.Date

                    ' This is the patient's highest visit ID, or DBNull when the patient has no
                    ' visits. The Old/New decision below depends on it.
                    Dim lastvstid = LastVisitId(CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text)
                    ' The DateTimePicker is only used to turn the returned visit date text into a
                    ' Date for the comparison below.
                    ' Short format: Mono's picker reads its Text only in its own format, and the stored visit date is a short date.
                    Dim birthdt As New DateTimePicker With {.Format = DateTimePickerFormat.Short}
                    If Not IsDBNull(lastvstid) Then birthdt.Text = objsqlhelper.getdata("select visitdate from visitdetails where id=" & lastvstid, "visitdate", 0, 0)
                    ' The visit is marked "Old" when the days since the patient's last visit are
                    ' at or below the limit stored in setting id=4 (language column). For example,
                    ' with a limit of 15, a visit 10 days ago gives Old and one 20 days ago gives
                    ' New. FirstDayOfWeek has no effect on a Day interval. A patient with no
                    ' earlier visit is New.
                    If Not IsDBNull(lastvstid) AndAlso DateDiff(DateInterval.Day, birthdt.Value.Date, Now, FirstDayOfWeek.Monday) <= CInt(objsqlhelper.getdata("Select language from setting where id=4", "language", 0, 0)) Then
                        CType(MDIMain.ActiveMdiChild, OPD).cmbvisit.Text = "Old"
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).cmbvisit.Text = "New"
                    End If

                    ' These clinical text fields are blanked for the new visit. Past medical
                    ' history and, optionally, the remarks are refilled further down from the last
                    ' visit.
                    CType(MDIMain.ActiveMdiChild, OPD).txtcomplaints.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtinvistigation.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtfindings.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtfinaldiagnosis.Text = ""
                    CType(MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text = ""

                    CType(MDIMain.ActiveMdiChild, OPD).dtpfollowupdt.Enabled = False
                    CType(MDIMain.ActiveMdiChild, OPD).cmbreferedto.Text = ""

                    CType(MDIMain.ActiveMdiChild, OPD).txtreceipttotal.Text = ""
                    ' Receipt data is reset: the dataset is cleared, the receipt combos are
                    ' reloaded, and the payment type defaults to "Fullpayment".
                    CType(MDIMain.ActiveMdiChild, OPD).myDS.Clear()
                    CType(MDIMain.ActiveMdiChild, OPD).Loadreceiptcomboset(False, False)
                    CType(MDIMain.ActiveMdiChild, OPD).paymenttype.Text = "Fullpayment"

                    ' Runs the same lookup as `lastvstid`, giving the patient's latest visit ID or
                    ' DBNull.
                    Dim idlastvst = LastVisitId(CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text)

                    ' Only when an earlier visit exists are past history, height, weight and BMI
                    ' carried forward, each with its own getdata query by visit ID. Without one,
                    ' these fields keep whatever clear() left.
                    If Not IsDBNull(idlastvst) Then
                        CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text = objsqlhelper.getdata("select VisitPastMedicalHistory from visitdetails where id=" & idlastvst, "VisitPastMedicalHistory", 0, 0)
                        CType(MDIMain.ActiveMdiChild, OPD).txtheight.Text = objsqlhelper.getdata("select height from visitdetails where id=" & idlastvst, "height", 0, 0)
                        CType(MDIMain.ActiveMdiChild, OPD).txtweight.Text = objsqlhelper.getdata("select weight from visitdetails where id=" & idlastvst, "weight", 0, 0)
                        CType(MDIMain.ActiveMdiChild, OPD).txtbmi.Text = objsqlhelper.getdata("select bmi from visitdetails where id=" & idlastvst, "bmi", 0, 0)

                        ' Remarks are copied forward only when the OPD form's `autoremarks` is
                        ' exactly "YES".
                        If CType(MDIMain.ActiveMdiChild, OPD).autoremarks = "YES" Then
                            CType(MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text = objsqlhelper.getdata("select VisitRemarks from visitdetails where id=" & idlastvst, "VisitRemarks", 0, 0)
                        End If
                    End If

                    ' Extra registration details that have no input box on the OPD form are shown
                    ' together in one multi-line label, one "caption : value" pair per line.
                    CType(MDIMain.ActiveMdiChild, OPD).LabelOtherPatientData.Text = "Reference ID : " & dataSet.Tables(0).Rows(0).Item("referenceid") & vbCrLf & "Contact2 : " & dataSet.Tables(0).Rows(0).Item("contact2") & vbCrLf & "Marital Status : " & dataSet.Tables(0).Rows(0).Item("maritalstatus") & vbCrLf & "Mothername : " & dataSet.Tables(0).Rows(0).Item("mothername") & vbCrLf & "MRN : " & dataSet.Tables(0).Rows(0).Item("mrn") & vbCrLf & "NIB No : " & dataSet.Tables(0).Rows(0).Item("nib") & vbCrLf & "Emergency Name : " & dataSet.Tables(0).Rows(0).Item("emergencyname") & vbCrLf & "Emergency Contact : " & dataSet.Tables(0).Rows(0).Item("emergencycontactno") & vbCrLf & "Emergency Relation : " & dataSet.Tables(0).Rows(0).Item("emergencyrelation")

                    ' Clears VitalForm, then puts focus on complaints and closes this form. These
                    ' steps run only after every field loaded without error; otherwise the message
                    ' box shows and this form stays open.
                    VitalForm.clearall()
                    CType(MDIMain.ActiveMdiChild, OPD).txtcomplaints.Focus()
                    Me.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            ElseIf Label6.Text = "Patient" Then

                Try

                    ' The default PatientReg instance is cleared first so no field from a
                    ' previously shown patient remains. Its Timer1 is stopped before filling.
                    PatientReg.clear()
                    PatientReg.Timer1.Enabled = False
                    Dim dataAdapter As New SqlClient.SqlDataAdapter
                    Dim dataSet As New DataSet

                    ' Uses the same single-row lookup by the grid's current PatientID as the OPD
                    ' path, with the same failure cases.
                    dataAdapter = New SqlClient.SqlDataAdapter("select * from View_SearchPatient1 where id=@id", objsqlhelper.con)
                    dataAdapter.SelectCommand.Parameters.AddWithValue("@id", dgvsearch.Item("PatientID", dgvsearch.CurrentRow.Index).Value.ToString)
                    dataSet.Clear()
                    dataAdapter.Fill(dataSet)

                    ' "ID" and "id" both resolve here, because a DataTable column lookup falls
                    ' back to a case-insensitive match.
                    PatientReg.txtpatientid.Text = dataSet.Tables(0).Rows(0).Item("ID")
                    PatientReg.txtpatientname.Text = dataSet.Tables(0).Rows(0).Item("Patientname")
                    PatientReg.dtpregdt.Text = dataSet.Tables(0).Rows(0).Item("RegDate")
                    PatientReg.txtage.Text = dataSet.Tables(0).Rows(0).Item("age")
                    PatientReg.txtdays.Text = dataSet.Tables(0).Rows(0).Item("days")
                    PatientReg.txtmonth.Text = dataSet.Tables(0).Rows(0).Item("month")
                    PatientReg.CMBGENDER.Text = dataSet.Tables(0).Rows(0).Item("Gender")
                    PatientReg.txtrelation.Text = dataSet.Tables(0).Rows(0).Item("Relation")
                    PatientReg.TextBoxAadhar.Text = dataSet.Tables(0).Rows(0).Item("aadhar")
                    PatientReg.TextBoxRation.Text = dataSet.Tables(0).Rows(0).Item("ration")

                    ' Family handling is the same as in the OPD path: with an ID, the name comes
                    ' from FamilyMast; otherwise both fields come from the view.
                    If Not dataSet.Tables(0).Rows(0).Item("Familyid") = "" Then
                        PatientReg.txtfamilyid.Text = dataSet.Tables(0).Rows(0).Item("Familyid")
                        Dim dataAdapterfamily As New SqlClient.SqlDataAdapter
                        Dim datasetfamily As New DataSet
                        dataAdapterfamily = New SqlClient.SqlDataAdapter("Select * from FamilyMast where id=@id", objsqlhelper.con)
                        dataAdapterfamily.SelectCommand.Parameters.AddWithValue("@id", PatientReg.txtfamilyid.Text)
                        datasetfamily.Clear()
                        dataAdapterfamily.Fill(datasetfamily)
                        PatientReg.cmbfamilyname.Text = datasetfamily.Tables(0).Rows(0).Item("Name")
                    Else
                        PatientReg.txtfamilyid.Text = dataSet.Tables(0).Rows(0).Item("Familyid")
                        PatientReg.cmbfamilyname.Text = dataSet.Tables(0).Rows(0).Item("Familyname")
                    End If

                    PatientReg.cmbOccupation.Text = dataSet.Tables(0).Rows(0).Item("Occupation")
                    PatientReg.cmbbloodgroup.Text = dataSet.Tables(0).Rows(0).Item("Bloodgroup")
                    PatientReg.txtallergyother.Text = dataSet.Tables(0).Rows(0).Item("allergy")
                    PatientReg.txtallergy.Text = dataSet.Tables(0).Rows(0).Item("allergym")
                    PatientReg.cmbreferedby.Text = dataSet.Tables(0).Rows(0).Item("Refby")
                    PatientReg.getpicture()
                    PatientReg.cmbsmoke.Text = dataSet.Tables(0).Rows(0).Item("smoke")
                    PatientReg.cmbalcohol.Text = dataSet.Tables(0).Rows(0).Item("alcohol")
                    PatientReg.cmbtobacco.Text = dataSet.Tables(0).Rows(0).Item("drugabuse")
                    PatientReg.txtaddress.Text = dataSet.Tables(0).Rows(0).Item("Address")
                    PatientReg.cmbcitytownvillage.Text = dataSet.Tables(0).Rows(0).Item("CityTownVillage")
                    PatientReg.cmbstate.Text = dataSet.Tables(0).Rows(0).Item("state")
                    PatientReg.txtcontactno.Text = dataSet.Tables(0).Rows(0).Item("Contactno")
                    PatientReg.txtcontactno2.Text = dataSet.Tables(0).Rows(0).Item("contact2")
                    PatientReg.txtarea.Text = dataSet.Tables(0).Rows(0).Item("Area")
                    PatientReg.txtpin.Text = dataSet.Tables(0).Rows(0).Item("Pin")
                    PatientReg.txtcountry.Text = dataSet.Tables(0).Rows(0).Item("Country")
                    PatientReg.txtemail.Text = dataSet.Tables(0).Rows(0).Item("Email")
                    PatientReg.ComboBoxMarital.Text = dataSet.Tables(0).Rows(0).Item("maritalstatus")
                    PatientReg.TextBoxMotherName.Text = dataSet.Tables(0).Rows(0).Item("mothername")
                    PatientReg.TextBoxMRN.Text = dataSet.Tables(0).Rows(0).Item("mrn")
                    PatientReg.TextBoxEMRGName.Text = dataSet.Tables(0).Rows(0).Item("emergencyname")
                    PatientReg.TextBoxEMRGContactNo.Text = dataSet.Tables(0).Rows(0).Item("emergencycontactno")
                    PatientReg.TextBoxEMRGRelation.Text = dataSet.Tables(0).Rows(0).Item("emergencyrelation")
                    PatientReg.TextBoxCountryBirth.Text = dataSet.Tables(0).Rows(0).Item("countrybirth")
                    PatientReg.TextBoxReferenceNo.Text = dataSet.Tables(0).Rows(0).Item("referenceid")
                    PatientReg.TextBoxAadhar.Text = dataSet.Tables(0).Rows(0).Item("aadhar")
                    PatientReg.TextBoxRation.Text = dataSet.Tables(0).Rows(0).Item("ration")


                    ' BirthDate is stored as text, and an empty value is treated as having no
                    ' birth date.
                    If dataSet.Tables(0).Rows(0).Item("BirthDate") = "" Then
                        chb = False
                    Else
                        chb = True
                    End If
                    ' With a birth date, the picker is enabled and filled and the checkbox is
                    ' checked before agecalucalation runs. Without one, the picker is only
                    ' disabled, and the checkbox keeps whatever state clear() gave it.
                    If chb = True Then
                        PatientReg.dtpbirthdt.Enabled = True
                        PatientReg.dtpbirthdt.Text = dataSet.Tables(0).Rows(0).Item("BirthDate")
                        PatientReg.BIRTHDATECHK.CheckState = CheckState.Checked
                        PatientReg.agecalucalation()
                    Else
                        PatientReg.dtpbirthdt.Enabled = False
                    End If


                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
                ' Unlike the OPD path, Label6 is reset and this form closes even when loading
                ' failed.
                Label6.Text = ""
                Me.Close()
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns the patient's highest visitdetails ID as an Object. Because SQL MAX over no rows
    ''' yields NULL, ExecuteScalar returns DBNull for a patient with no visits, and callers test
    ''' that with IsDBNull. The command is disposed by Using, but the connection is left open.
    ''' </summary>
    Private Function LastVisitId(ByVal patientId As String) As Object
        ' Reopens the shared connection if needed, since this can run without the Load handler
        ' having left it open.
        If objsqlhelper.con.State = ConnectionState.Closed Then
            objsqlhelper.con.Open()
        End If
        Using cmd As New SqlClient.SqlCommand("select max(id) from visitdetails where patientid=@patientid", objsqlhelper.con)
            cmd.Parameters.AddWithValue("@patientid", patientId)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Closes without selecting anything; FormClosed then disposes the form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Enter in the grid acts the same as pressing Button1 on the current row. The event args are
    ''' passed as the sender because Button1_Click ignores both arguments.
    ''' </summary>
    Private Sub dgvsearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvsearch.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                Button1_Click(e, e)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A double-click anywhere in the grid selects whichever row is current, through the same
    ''' Button1_Click path.
    ''' </summary>
    Private Sub dgvsearch_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvsearch.MouseDoubleClick
        Try
            Button1_Click(e, e)

        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
