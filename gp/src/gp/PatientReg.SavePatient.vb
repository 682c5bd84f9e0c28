' Saves a new patient from this registration form's controls into PatientMast, then, depending on
' s1, passes the saved patient to the active OPD or appointment window. SavePatient rejects a
' blank name and looks for an existing row with the same name; a match needs the user's Yes before
' a second row is inserted. Both insert paths use the same statement and fill its parameters
' through AddPatientParameters, which reads each value from the form. Only a non-duplicate insert
' goes on to the s1 handling: 1 or 2 re-reads the patient from View_SearchPatient1 and copies its
' columns into the MDI child, and any other value only offers to close. All queries share
' objsqlhelper.con.
Imports DirectShowLib
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports gp.vellenix.Data

Namespace gp
Partial Public Class PatientReg
    Inherits Form

    ''' <summary>
    ''' Entry point for saving. Every exception, including one from the inserts, ends up in a
    ''' message box rather than reaching the caller. The nested Try blocks in the handoff branches
    ''' keep a failed copy from reaching the outer handler, so the form stays open.
    ''' </summary>
    Public Sub SavePatient()
        Try
            ' The name is trimmed before this check, so a name of only spaces counts as empty, and
            ' nothing is queried or inserted.
            If txtpatientname.Text.Trim = "" Then
                MsgBox("Please Enter PatientName or Doctor", MsgBoxStyle.Information, "Patient Registration")
                Exit Sub
            End If

            Dim adapter As New SqlDataAdapter
            Dim myds As New DataSet

            Dim sql, birthday, sqlstr As String
            Dim cmd As SqlCommand

            ' Duplicate check by exact patient name, using the same trimmed text that
            ' AddPatientParameters later inserts. Fill opens and closes the connection itself if
            ' it is closed.
            adapter = New SqlDataAdapter("select PatientName from Patientmast where PatientName=@PatientName", objsqlhelper.con)
            adapter.SelectCommand.Parameters.AddWithValue("@PatientName", txtpatientname.Text.Trim)
            myds.Clear()
            adapter.Fill(myds)
            ' Any row with this name counts as a duplicate. The insert then happens only on Yes,
            ' and a No leaves the method with nothing saved.
            If myds.Tables(0).Rows.Count > 0 Then
                If MsgBox("Patient Name of " & txtpatientname.Text & " already exist in record. If you still want to save the patient then press yes else no", MsgBoxStyle.YesNo, "Save Patient") = MsgBoxResult.Yes Then
                    ' birthday is set only while the birth date picker is enabled. Otherwise it
                    ' stays Nothing, and AddPatientParameters turns that into an empty string. For
                    ' example, 5 March 1990 is stored as "05-03-1990".
                    If dtpbirthdt.Enabled = True Then
                        birthday = dtpbirthdt.Value.ToString("dd-MM-yyyy")
                    End If

                    cmd = New SqlCommand
                    sql = "INSERT INTO [PatientMast]([PatientName],[RegDate],[BirthDate],[Age],[Gender],[Relation],[Familyid],[Familyname],[BloodGroup],[Allergy],[RefBy],[Address],[CityTownVillage],[State],[ContactNo],[Area],[Pin],[Country],[Email],[allergym],[month],[days],[Occupation],[smoke],[alcohol],[drugabuse],[contact2],[aadhar],[ration],[maritalstatus],[mothername],[mrn],[emergencyname],[emergencycontactno],[emergencyrelation],[countrybirth],[referenceid],[nib])VALUES(@PatientName,@RegDate,@BirthDate,@Age,@Gender,@Relation,@Familyid,@Familyname,@BloodGroup,@Allergy,@RefBy,@Address,@CityTownVillage,@State,@ContactNo,@Area,@Pin,@Country,@Email,@allergym,@month,@days,@Occupation,@smoke,@alcohol,@drugabuse,@contact2,@aadhar,@ration,@maritalstatus,@mothername,@mrn,@emergencyname,@emergencycontactno,@emergencyrelation,@countrybirth,@referenceid,@nib)"
                    ' ExecuteNonQuery, unlike Fill, needs objsqlhelper.con to be open already. On
                    ' this confirmed-duplicate path the method shows its message and ends, with no
                    ' OPD or appointment handoff and no close prompt.
                    cmd = New SqlCommand(sql, objsqlhelper.con)
                    AddPatientParameters(cmd, birthday)
                    cmd.ExecuteNonQuery()
                    MsgBox("Saved successfully", MsgBoxStyle.Information, "Patient Registration")
                End If
            Else
                ' Same birth date rule as the duplicate path: a disabled picker leaves birthday as
                ' Nothing, which is saved as "".
                If dtpbirthdt.Enabled = True Then
                    birthday = dtpbirthdt.Value.ToString("dd-MM-yyyy")
                End If

                cmd = New SqlCommand

                ' Same 38-column insert as the duplicate path. If a column is added here, the
                ' other statement and AddPatientParameters must change with it, because the
                ' parameters are matched by name.
                sqlstr = "INSERT INTO [PatientMast]([PatientName],[RegDate],[BirthDate],[Age],[Gender],[Relation],[Familyid],[Familyname],[BloodGroup],[Allergy],[RefBy],[Address],[CityTownVillage],[State],[ContactNo],[Area],[Pin],[Country],[Email],[allergym],[month],[days],[Occupation],[smoke],[alcohol],[drugabuse],[contact2],[aadhar],[ration],[maritalstatus],[mothername],[mrn],[emergencyname],[emergencycontactno],[emergencyrelation],[countrybirth],[referenceid],[nib])VALUES(@PatientName,@RegDate,@BirthDate,@Age,@Gender,@Relation,@Familyid,@Familyname,@BloodGroup,@Allergy,@RefBy,@Address,@CityTownVillage,@State,@ContactNo,@Area,@Pin,@Country,@Email,@allergym,@month,@days,@Occupation,@smoke,@alcohol,@drugabuse,@contact2,@aadhar,@ration,@maritalstatus,@mothername,@mrn,@emergencyname,@emergencycontactno,@emergencyrelation,@countrybirth,@referenceid,@nib)"

                cmd = New SqlCommand(sqlstr, objsqlhelper.con)
                AddPatientParameters(cmd, birthday)
                cmd.ExecuteNonQuery()

                ' s1 picks what follows a fresh insert: 1 hands the patient to OPD, 2 to
                ' Appointment_New, and any other value only offers to close this form.
                If s1 = 1 Then
                    If MsgBox("Patient Saved Sucessfully. Do you want to select patient for OPD?", MsgBoxStyle.YesNo, "Save Patient") = MsgBoxResult.Yes Then
                        ' Each CType below assumes the active MDI child is an OPD form. If it is
                        ' not, the cast throws, the inner Catch shows the message, and Me.Close is
                        ' never reached.
                        Try
                            ' Sets the OPD form's timers and state before filling it: Timer1 and
                            ' Timereditpatient off, timeroldpatient on, fields cleared and
                            ' editable set to True.
                            CType(MDIMain.ActiveMdiChild, OPD).Timer1.Enabled = False
                            CType(MDIMain.ActiveMdiChild, OPD).timeroldpatient.Enabled = True
                            CType(MDIMain.ActiveMdiChild, OPD).Timereditpatient.Enabled = False
                            CType(MDIMain.ActiveMdiChild, OPD).clear()
                            CType(MDIMain.ActiveMdiChild, OPD).editable = True
                            Dim adapter3 As New SqlDataAdapter
                            Dim myds3 As New DataSet

                            ' Re-reads the patient through View_SearchPatient1, using the id text
                            ' in txtpatientid. Rows(0) below assumes this returns a row; an empty
                            ' result throws and goes to the inner Catch.
                            adapter3 = New SqlDataAdapter("select * from View_SearchPatient1 where id=@id", objsqlhelper.con)
                            adapter3.SelectCommand.Parameters.AddWithValue("@id", txtpatientid.Text)
                            myds3.Clear()
                            adapter3.Fill(myds3)
                            CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text = myds3.Tables(0).Rows(0)("id")
                            CType(MDIMain.ActiveMdiChild, OPD).txtpatientname.Text = myds3.Tables(0).Rows(0)("Patientname")
                            CType(MDIMain.ActiveMdiChild, OPD).cmbOccupation.Text = myds3.Tables(0).Rows(0)("Occupation")
                            CType(MDIMain.ActiveMdiChild, OPD).dtpregdt.Text = myds3.Tables(0).Rows(0)("RegDate")
                            CType(MDIMain.ActiveMdiChild, OPD).txtage.Text = myds3.Tables(0).Rows(0)("age")
                            CType(MDIMain.ActiveMdiChild, OPD).txtdays.Text = myds3.Tables(0).Rows(0)("days")
                            CType(MDIMain.ActiveMdiChild, OPD).txtmonth.Text = myds3.Tables(0).Rows(0)("month")
                            CType(MDIMain.ActiveMdiChild, OPD).TextBoxAadhar.Text = myds3.Tables(0).Rows(0)("aadhar")
                            CType(MDIMain.ActiveMdiChild, OPD).TextBoxRation.Text = myds3.Tables(0).Rows(0)("ration")
                            ' An empty BirthDate is the value AddPatientParameters writes when the
                            ' picker was disabled. A non-empty one is copied in, the OPD check box
                            ' is ticked and the age is recalculated from it; an empty one leaves
                            ' the box unticked and keeps the age copied above.
                            If Not myds3.Tables(0).Rows(0)("BirthDate") = "" Then


                                CType(MDIMain.ActiveMdiChild, OPD).dtpbirthdt.Text = myds3.Tables(0).Rows(0)("BirthDate")
                                CType(MDIMain.ActiveMdiChild, OPD).BIRTHDATECHK.CheckState = CheckState.Checked
                                CType(MDIMain.ActiveMdiChild, OPD).ageautocalculate()
                            Else
                                CType(MDIMain.ActiveMdiChild, OPD).BIRTHDATECHK.CheckState = CheckState.Unchecked

                            End If
                            ' Any error from viewunpaid is swallowed, so the remaining fields are
                            ' still copied.
                            Try

                                CType(MDIMain.ActiveMdiChild, OPD).viewunpaid()

                            Catch ex As Exception

                            End Try
                            CType(MDIMain.ActiveMdiChild, OPD).getpicture()
                            CType(MDIMain.ActiveMdiChild, OPD).CMBGENDER.Text = myds3.Tables(0).Rows(0)("Gender")

                            CType(MDIMain.ActiveMdiChild, OPD).txtrelation.Text = myds3.Tables(0).Rows(0)("Relation")
                            ' A non-empty Familyid is looked up in FamilyMast, and its Name fills
                            ' the family combo. An empty Familyid copies the empty id together
                            ' with the Familyname text stored on the patient row.
                            If Not myds3.Tables(0).Rows(0)("Familyid") = "" Then
                                CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = myds3.Tables(0).Rows(0)("Familyid")
                                Dim adapter4 As New SqlDataAdapter
                                Dim myds4 As New DataSet

                                adapter4 = New SqlDataAdapter("Select * from FamilyMast where id=@id", objsqlhelper.con)
                                adapter4.SelectCommand.Parameters.AddWithValue("@id", CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text)
                                myds4.Clear()
                                adapter4.Fill(myds4)
                                CType(MDIMain.ActiveMdiChild, OPD).cmbfamilyname.Text = myds4.Tables(0).Rows(0)("Name")
                            Else
                                CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = myds3.Tables(0).Rows(0)("Familyid")
                                CType(MDIMain.ActiveMdiChild, OPD).cmbfamilyname.Text = myds3.Tables(0).Rows(0)("Familyname")

                            End If
                            CType(MDIMain.ActiveMdiChild, OPD).cmbbloodgroup.Text = myds3.Tables(0).Rows(0)("Bloodgroup")

                            ' The column mapping crosses here: the allergy column goes to
                            ' txtallergyother and allergym goes to txtallergy. This mirrors
                            ' AddPatientParameters, so both places must change together.
                            CType(MDIMain.ActiveMdiChild, OPD).txtallergyother.Text = myds3.Tables(0).Rows(0)("allergy")

                            CType(MDIMain.ActiveMdiChild, OPD).txtallergy.Text = myds3.Tables(0).Rows(0)("allergym")

                            CType(MDIMain.ActiveMdiChild, OPD).cmbreferedby.Text = myds3.Tables(0).Rows(0)("Refby")
                            CType(MDIMain.ActiveMdiChild, OPD).labelallergy.Text = "Allergy Drug : " & myds3.Tables(0).Rows(0)("allergym") & " Allergy Other : " & myds3.Tables(0).Rows(0)("allergy")
                            CType(MDIMain.ActiveMdiChild, OPD).txtaddress.Text = myds3.Tables(0).Rows(0)("Address")
                            CType(MDIMain.ActiveMdiChild, OPD).cmbcitytownvillage.Text = myds3.Tables(0).Rows(0)("CityTownVillage")
                            CType(MDIMain.ActiveMdiChild, OPD).txtcontactno.Text = myds3.Tables(0).Rows(0)("Contactno")
                            CType(MDIMain.ActiveMdiChild, OPD).txtarea.Text = myds3.Tables(0).Rows(0)("Area")
                            CType(MDIMain.ActiveMdiChild, OPD).txtpin.Text = myds3.Tables(0).Rows(0)("Pin")
                            CType(MDIMain.ActiveMdiChild, OPD).txtcountry.Text = myds3.Tables(0).Rows(0)("Country")
                            CType(MDIMain.ActiveMdiChild, OPD).txtemail.Text = myds3.Tables(0).Rows(0)("Email")


                            CType(MDIMain.ActiveMdiChild, OPD).cmbsmoke.Text = myds3.Tables(0).Rows(0)("smoke")
                            CType(MDIMain.ActiveMdiChild, OPD).cmbalcohol.Text = myds3.Tables(0).Rows(0)("alcohol")
                            ' drugabuse is shown in cmbtobacco, the same pairing
                            ' AddPatientParameters uses when saving.
                            CType(MDIMain.ActiveMdiChild, OPD).cmbtobacco.Text = myds3.Tables(0).Rows(0)("drugabuse")
                            Dim visitno As Object
                            ' The proposed visit number is the highest visitDetails id plus one;
                            ' for example, a maximum of 41 shows 42. Nothing is reserved in the
                            ' table at this point.
                            visitno = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select max(id) from visitDetails")
                            CType(MDIMain.ActiveMdiChild, OPD).txtvisitno.Text = visitno + 1
                            CType(MDIMain.ActiveMdiChild, OPD).dtpvisitdt.Text = Date.Now.Date
                            CType(MDIMain.ActiveMdiChild, OPD).cmbvisit.Text = "New"
                            CType(MDIMain.ActiveMdiChild, OPD).dtpfollowupdt.Enabled = False
                            CType(MDIMain.ActiveMdiChild, OPD).cmbreferedto.Text = ""
                            CType(MDIMain.ActiveMdiChild, OPD).txtreceipttotal.Text = ""
                            ' Resets the OPD receipt state for a new visit: empties its dataset,
                            ' reloads the receipt combos and selects the first payment type.
                            CType(MDIMain.ActiveMdiChild, OPD).myDS.Clear()
                            CType(MDIMain.ActiveMdiChild, OPD).Loadreceiptcomboset(False, False)
                            CType(MDIMain.ActiveMdiChild, OPD).paymenttype.SelectedIndex = 0
                            Label6.Text = ""
                            VitalForm.clearall()
                            adapter3.Dispose()
                            myds3.Dispose()
                            ' This form closes only after every OPD field above was filled without
                            ' an uncaught error.
                            Me.Close()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                ElseIf s1 = 2 Then
                    If MsgBox("Patient Saved Sucessfully. Do you want to select patient for Appointment?", MsgBoxStyle.YesNo, "Save Patient") = MsgBoxResult.Yes Then
                        Try
                            ' As in the OPD branch, every cast assumes the active MDI child is an
                            ' Appointment_New form, and a failed cast lands in the inner Catch.
                            ' getnewid is called first, before any patient field is copied.
                            CType(MDIMain.ActiveMdiChild, Appointment_New).getnewid()
                            Dim adapter3 As New SqlDataAdapter
                            Dim myds3 As New DataSet

                            adapter3 = New SqlDataAdapter("select * from View_SearchPatient1 where id=@id", objsqlhelper.con)
                            adapter3.SelectCommand.Parameters.AddWithValue("@id", txtpatientid.Text)
                            myds3.Clear()
                            adapter3.Fill(myds3)
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtname.Text = myds3.Tables(0).Rows(0)("Patientname")
                            Try
                                ' Only the exact texts MALE, FEMALE and OTHER are carried over;
                                ' any other value leaves the gender box empty. Errors in this
                                ' block are ignored.
                                If myds3.Tables(0).Rows(0)("Gender") = "MALE" Then
                                    CType(MDIMain.ActiveMdiChild, Appointment_New).cmbgender.Text = "MALE"
                                ElseIf myds3.Tables(0).Rows(0)("Gender") = "FEMALE" Then
                                    CType(MDIMain.ActiveMdiChild, Appointment_New).cmbgender.Text = "FEMALE"
                                ElseIf myds3.Tables(0).Rows(0)("Gender") = "OTHER" Then
                                    CType(MDIMain.ActiveMdiChild, Appointment_New).cmbgender.Text = "OTHER"
                                Else
                                    CType(MDIMain.ActiveMdiChild, Appointment_New).cmbgender.Text = ""
                                End If

                            Catch ex As Exception

                            End Try
                            Try
                                ' Find_Patient.chb records whether a birth date exists, and the
                                ' branch below is chosen from it. With a date, the picker is
                                ' enabled and the age is recalculated; without one, the picker is
                                ' disabled and the stored age text is copied.
                                If myds3.Tables(0).Rows(0)("BirthDate") = "" Then
                                    Find_Patient.chb = False
                                Else
                                    Find_Patient.chb = True
                                End If
                                If Find_Patient.chb = True Then
                                    CType(MDIMain.ActiveMdiChild, Appointment_New).dtpbirthdt.Enabled = True
                                    CType(MDIMain.ActiveMdiChild, Appointment_New).dtpbirthdt.Text = myds3.Tables(0).Rows(0)("BirthDate")
                                    CType(MDIMain.ActiveMdiChild, Appointment_New).agecalucalation()
                                Else
                                    CType(MDIMain.ActiveMdiChild, Appointment_New).dtpbirthdt.Enabled = False
                                    CType(MDIMain.ActiveMdiChild, Appointment_New).txtage.Text = myds3.Tables(0).Rows(0)("age")
                                End If
                            Catch ex As Exception
                                MessageBox.Show(ex.Message)
                            End Try
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtaddress.Text = myds3.Tables(0).Rows(0)("address")
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtarea.Text = myds3.Tables(0).Rows(0)("area")
                            CType(MDIMain.ActiveMdiChild, Appointment_New).cmbcitytownvillage.Text = myds3.Tables(0).Rows(0)("CityTownVillage")
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtcontact.Text = myds3.Tables(0).Rows(0)("contactno")
                            CType(MDIMain.ActiveMdiChild, Appointment_New).lblpatientid.Text = myds3.Tables(0).Rows(0)("id")
                            ' The appointment is marked New, and the vitals boxes are emptied so
                            ' no values from an earlier patient stay in them.
                            CType(MDIMain.ActiveMdiChild, Appointment_New).ComboBoxAppointType.Text = "New"
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtheight.Text = ""
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtweight.Text = ""
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtpressure.Text = ""
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtrbs.Text = ""
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtresp.Text = ""
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txttemprature.Text = ""
                            CType(MDIMain.ActiveMdiChild, Appointment_New).txtplus.Text = ""
                            adapter3.Dispose()
                            myds3.Dispose()
                            Me.Close()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                    End If
                Else
                    ' Only this branch disposes the duplicate-check adapter and dataset; the other
                    ' paths leave them to be collected.
                    adapter.Dispose()
                    myds.Dispose()

                    ' A No keeps this form open with its filled fields still showing.
                    If MsgBox("Patient Saved Sucessfully. Do you want to close?", MsgBoxStyle.YesNo, "Save Patient") = MsgBoxResult.Yes Then
                        Me.Close()
                    End If
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one parameter for each of the 38 placeholders in the PatientMast insert, reading each
    ''' value straight from a control on this form. AddWithValue passes every value as a string,
    ''' including the dates, age and counts. Some fields are trimmed and others are sent exactly as
    ''' typed.
    ''' </summary>
    Private Sub AddPatientParameters(ByVal cmd As SqlCommand, ByVal birthday As String)
        cmd.Parameters.AddWithValue("@PatientName", txtpatientname.Text.Trim)
        ' The registration date uses the same dd-MM-yyyy text format as the birth date; for
        ' example, 14 July 2023 is stored as "14-07-2023".
        cmd.Parameters.AddWithValue("@RegDate", dtpregdt.Value.ToString("dd-MM-yyyy"))
        ' A Nothing birthday, meaning the picker was disabled, is stored as an empty string, which
        ' the handoff code later reads as no birth date.
        cmd.Parameters.AddWithValue("@BirthDate", If(birthday, ""))
        cmd.Parameters.AddWithValue("@Age", txtage.Text)
        cmd.Parameters.AddWithValue("@Gender", CMBGENDER.Text)
        cmd.Parameters.AddWithValue("@Relation", txtrelation.Text)
        cmd.Parameters.AddWithValue("@Familyid", txtfamilyid.Text)
        cmd.Parameters.AddWithValue("@Familyname", cmbfamilyname.Text)
        cmd.Parameters.AddWithValue("@BloodGroup", cmbbloodgroup.Text)
        ' Crossed mapping: @Allergy takes the other-allergy box and @allergym takes txtallergy,
        ' matching how the OPD fill in SavePatient reads them back.
        cmd.Parameters.AddWithValue("@Allergy", txtallergyother.Text)
        cmd.Parameters.AddWithValue("@RefBy", cmbreferedby.Text)
        cmd.Parameters.AddWithValue("@Address", txtaddress.Text)
        cmd.Parameters.AddWithValue("@CityTownVillage", cmbcitytownvillage.Text)
        cmd.Parameters.AddWithValue("@State", cmbstate.Text)
        cmd.Parameters.AddWithValue("@ContactNo", txtcontactno.Text)
        cmd.Parameters.AddWithValue("@Area", txtarea.Text)
        cmd.Parameters.AddWithValue("@Pin", txtpin.Text)
        cmd.Parameters.AddWithValue("@Country", txtcountry.Text)
        cmd.Parameters.AddWithValue("@Email", txtemail.Text)
        cmd.Parameters.AddWithValue("@allergym", txtallergy.Text)
        cmd.Parameters.AddWithValue("@month", txtmonth.Text)
        cmd.Parameters.AddWithValue("@days", txtdays.Text)
        cmd.Parameters.AddWithValue("@Occupation", cmbOccupation.Text)
        cmd.Parameters.AddWithValue("@smoke", cmbsmoke.Text)
        cmd.Parameters.AddWithValue("@alcohol", cmbalcohol.Text)
        ' The drugabuse column is filled from cmbtobacco.
        cmd.Parameters.AddWithValue("@drugabuse", cmbtobacco.Text)
        cmd.Parameters.AddWithValue("@contact2", txtcontactno2.Text)
        cmd.Parameters.AddWithValue("@aadhar", TextBoxAadhar.Text.Trim)
        cmd.Parameters.AddWithValue("@ration", TextBoxRation.Text.Trim)
        cmd.Parameters.AddWithValue("@maritalstatus", ComboBoxMarital.Text.Trim)
        cmd.Parameters.AddWithValue("@mothername", TextBoxMotherName.Text.Trim)
        cmd.Parameters.AddWithValue("@mrn", TextBoxMRN.Text.Trim)
        cmd.Parameters.AddWithValue("@emergencyname", TextBoxEMRGName.Text.Trim)
        cmd.Parameters.AddWithValue("@emergencycontactno", TextBoxEMRGContactNo.Text.Trim)
        cmd.Parameters.AddWithValue("@emergencyrelation", TextBoxEMRGRelation.Text.Trim)
        cmd.Parameters.AddWithValue("@countrybirth", TextBoxCountryBirth.Text.Trim)
        ' The reference number and NIB are not trimmed, unlike the identity fields added just
        ' before them.
        cmd.Parameters.AddWithValue("@referenceid", TextBoxReferenceNo.Text)
        cmd.Parameters.AddWithValue("@nib", TextBoxNIB.Text)
    End Sub

End Class
End Namespace
