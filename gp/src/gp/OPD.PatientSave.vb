Imports System.Data.SqlClient
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by the patient search screens when they are cancelled, and read after they close; a
    ''' patient they load goes through clear, which sets it back.
    ''' </summary>
    Public Shared CancelFlag As Boolean = False

    ''' <summary>
    ''' The connection the OPD queries run on: the form's SQL helper's own.
    ''' </summary>
    Private ReadOnly Property con As SqlConnection
        Get
            Return objsqlhelper.con
        End Get
    End Property

    ''' <summary>
    ''' The next number after the maximum the query returns; 1 when the table is empty.
    ''' </summary>
    Public Function Getid(ByVal sql As String) As Integer
        ' The number is worked out from the current maximum and nothing is reserved, so NewPatient
        ' can show it before any row with that number exists.
        Dim maxid As String = String.Empty
        Try
            ' The query runs through ExecuteScalarValue with the shared strCon connection string,
            ' not through the form's con that the save methods use.
            maxid = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, sql)
            ' An empty text result gives 1; with max over an empty table this makes 1 the first
            ' number.
            If maxid = "" Then
                Return 1
            Else
                ' A maximum of 41 comes back as "41" and the next number is 42; text that CInt
                ' cannot read throws and lands in the Catch.
                Return CInt(maxid) + 1
            End If
        Catch ex As Exception
            ' Any failure, in the query or in the conversion, gives 1 just as an empty table does,
            ' so a caller cannot tell the two apart.
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' A visit is saved only with a patient name and a doctor chosen.
    ''' </summary>
    Public Function Validation() As Boolean
        ' Or evaluates both sides, and Trim makes a name or doctor of only spaces count as empty:
        ' a name of "  " trims to "" and the check fails.
        If txtpatientname.Text.Trim = "" Or cmbdoctor.Text.Trim = "" Then
            ' One message covers either missing field, and the False result stops SavePatient
            ' before the connection is opened.
            MsgBox("Please Enter PatientName or Doctor", MsgBoxStyle.Information, "Save Patient")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Empties the patient and visit fields, the prescription, receipt and investigation grids, the
    ''' totals and the in-patient tab, before a new patient or a patient loaded from a search. The
    ''' receipt number is emptied too, as the receipt screen's clear does, so a save writes no
    ''' receipt lines under an earlier visit's number until one is given (NewPatient, the search
    ''' under AFTER, the timers or GENERATEREC). A search that gets this far was not cancelled. The
    ''' doctor, the patient and visit numbers and the option lists are left as they are.
    ''' </summary>
    Public Function clear()
        ' The resets run in order inside one Try, so an exception on one line leaves every field
        ' after it as it was, and the empty Catch shows nothing.
        Try
            editable = False
            CancelFlag = False
            txtpatientname.Text = ""
            txtage.Text = ""
            txtmonth.Text = ""
            txtdays.Text = ""
            CMBGENDER.Text = ""
            txtrelation.Text = ""
            txtfamilyid.Text = ""
            cmbfamilyname.Text = ""
            cmbbloodgroup.Text = ""
            txtallergy.Text = ""
            txtallergyother.Text = ""
            labelallergy.Text = ""
            cmbreferedby.Text = ""
            txtaddress.Text = ""
            cmbcitytownvillage.Text = ""
            cmbstate.Text = ""
            txtcontactno.Text = ""
            txtarea.Text = ""
            txtpin.Text = ""
            txtcountry.Text = ""
            txtemail.Text = ""
            cmbOccupation.Text = ""
            cmbsmoke.Text = ""
            cmbalcohol.Text = ""
            cmbtobacco.Text = ""
            TextBoxAadhar.Text = ""
            TextBoxRation.Text = ""
            dtpregdt.Value = Now()
            ' The birth date is unticked and its picker disabled together, and both the
            ' registration and birth dates return to the current time.
            BIRTHDATECHK.CheckState = CheckState.Unchecked
            dtpbirthdt.Enabled = False
            dtpbirthdt.Value = Now()

            dtpvisitdt.Value = Now()
            txtcomplaints.Text = ""
            txtpastmedicalhistory.Text = ""
            txtinvistigation.Text = ""
            txtfindings.Text = ""
            txtfinaldiagnosis.Text = ""
            txtvisitremarks.Text = ""
            ' With this box unticked Savevisit stores an empty follow-up date, since it reads
            ' dtpfollowupdt only when the box is checked.
            CHKBOXFOLLOUPDATE.CheckState = CheckState.Unchecked
            cmbreferedto.Text = ""
            txtheight.Text = ""
            txtweight.Text = ""
            txtbmi.Text = ""
            txtpressure.Text = ""
            txtplus.Text = ""
            txttemprature.Text = ""
            txtresp.Text = ""
            txtweist.Text = ""
            txthip.Text = ""
            txtspo2.Text = ""
            txtprocedure.Text = ""
            cmbprocedurename.Text = ""
            TextBox2DEcho.Text = ""
            TextBoxIntervProcedure.Text = ""

            ' The grid is emptied and precount set back to 0 together, so the count starts again
            ' for the next prescription.
            dgvprescription.Rows.Clear()
            precount = 0
            TextBox22.Text = ""
            TextBox221.Text = ""
            ' The Rx type goes back to OPD and the amounts to "0" rather than empty, so
            ' Savevisit's Float parameters for rxamount, rxdiscount and rxtotal still get a
            ' number.
            TextBoxRxType.Text = "OPD"
            TextBoxRxAmount.Text = "0"
            TextBoxRxDiscount.Text = "0"
            TextBoxRxTotal.Text = "0"
            ' totalamount runs only after the Rx boxes are reset, so it works from the zeroed
            ' values.
            totalamount()

            dgvinvest.Rows.Clear()
            DataGridViewReceipt.Rows.Clear()
            dgvreceipt.Rows.Clear()
            ' Kept at "0" because Savevisit passes this text as the Int Receipt parameter.
            txtreceipttotal.Text = "0"
            receiptno.Text = ""
            paymenttype.Text = ""
            ' These boxes are set from the integer 0, which VB turns into the text "0".
            txtreceipttotalamt.Text = 0
            txtpaid.Text = 0
            txtunpaid.Text = 0
            TextBoxTotalAmount.Text = 0
            TextBoxDiscountPercent.Text = 0
            TextBoxDiscount.Text = 0
            TextBoxPaymentRemarks.Text = ""
            ComboBoxPaymentMode.Text = ""

            ' The in-patient tab as the search leaves it for a visit with no admission: empty, and
            ' each date at now and unticked, which inpatientsavedata stores as no date.
            TextBoxIPNo.Text = ""
            TextBoxOperationName.Text = ""
            TextBoxOperationDetails.Text = ""
            TextBoxFinalDiagnosis.Text = ""
            TextBoxDischargeDetails.Text = ""
            TextBoxAdmissionTime.Text = ""
            TextBoxOPStartTime.Text = ""
            TextBoxOPEndTime.Text = ""
            TextBoxDischargeTime.Text = ""
            ComboBoxCourse.Text = ""
            TextBoxAuthorization.Text = ""
            ' Each picker takes its value before Checked is cleared, so ticking it later starts
            ' from the current time.
            DateDOA.Value = DateTime.Now
            DateDOA.Checked = False
            DateDOO.Value = DateTime.Now
            DateDOO.Checked = False
            DateDOD.Value = DateTime.Now
            DateDOD.Checked = False
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Starts a new patient: empties the form and shows the next patient, visit and receipt
    ''' numbers, which the save then uses.
    ''' </summary>
    Public Sub NewPatient(Optional ByVal iscallsave As Boolean = False)
        ' clear runs first because it empties receiptno; the three numbers fetched after it would
        ' be wiped if the order were swapped.
        Try
            clear()
            ' Each number is the table's maximum plus one from Getid, so a highest patient id of
            ' 120 shows 121; SavePatient and Savevisit later replace the patient and visit numbers
            ' with the maxima read back after their inserts.
            txtpatientid.Text = Getid("select max(id) from patientmast")
            txtvisitno.Text = Getid("select max(id) from VisitDetails")
            ' The receipt number comes from the receiptno column of receiptdetails, not from an id
            ' column, and is the number the receipt lines are then saved under.
            receiptno.Text = Getid("select max(receiptno) from receiptdetails")
            ' H:mm gives a 24-hour time with no leading zero on the hour, for example 9:05 or
            ' 14:30; Savevisit stores this text as visittime.
            TextVisitTime.Text = My.Computer.Clock.LocalTime.ToString("H:mm")
            ' VitalForm is emptied along with the rest, since savevitals writes whatever its
            ' controls hold for the visit being saved.
            VitalForm.clearall()
            pboxdelete.Enabled = False
            ' Focus goes to the name, one of the two fields Validation requires.
            txtpatientname.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves a new patient with this visit: the patient, the visit, its receipt, prescription,
    ''' inpatient, investigation and vital rows, as updatepatient1 does for a stored patient.
    ''' </summary>
    Public Sub SavePatient()
        Try
            ' Validation shows its own message, so a failed check returns here with nothing opened
            ' or written.
            If Validation() = True Then
                ' The connection is opened once here; each save method below also opens it again
                ' if it has closed.
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                ' Without the patient row nothing else is written, since every later row needs its
                ' number.
                If savepatientmast() = False Then
                    Exit Sub
                End If
                ' The stored patient's number, which every row of the visit refers to.
                txtpatientid.Text = objsqlhelper.getsingle("select max(id) from patientmast")
                ' saved starts True and each step is combined with And; the step sits on the left
                ' and And evaluates both sides, so a failed step still lets the later ones run. If
                ' Savevisit returns False, saved becomes False while the receipt, prescription and
                ' other rows are still attempted.
                Dim saved As Boolean = True
                Try
                    ' Savevisit runs before the other steps because it sets txtvisitno to the
                    ' stored visit number that the following rows use.
                    saved = Savevisit() And saved
                Catch ex As Exception
                    saved = False
                End Try
                Try
                    saved = updatereceiptdetails() And saved
                Catch ex As Exception
                    saved = False
                End Try
                Try
                    saved = saveprescriptiondetails() And saved
                Catch ex As Exception
                    saved = False
                End Try
                Try
                    saved = inpatientsavedata() And saved
                Catch ex As Exception
                    saved = False
                End Try
                Try
                    ' saveinvest's result is not combined into saved; only an exception out of it
                    ' marks the save as failed.
                    saveinvest()
                Catch ex As Exception
                    saved = False
                End Try
                Try
                    ' savevitals runs last and replaces the vital2 row keyed by the patient and
                    ' visit numbers set above.
                    saved = savevitals() And saved
                Catch ex As Exception
                    saved = False
                End Try
                ' Nothing is shown here when a step failed; the failing steps in this file report
                ' their own errors through a message box.
                If saved Then MsgBox("Saved successfully", MsgBoxStyle.Information, "Save Patient")
            End If
        Catch ex As Exception
            ' Exceptions from opening the connection or from savepatientmast reach this handler;
            ' those inside the six steps are caught around each step.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the visit with the same columns updatevisit writes, then shows its stored number.
    ''' </summary>
    Public Function Savevisit() As Boolean
        Try
            ' Stays empty, and is stored empty, unless the follow-up box is ticked.
            Dim followupdate As String = ""
            CHECKREQUIRE()
            ' The doctor is found by the name shown in cmbdoctor; if two doctors share a name, the
            ' first row returned gives the id.
            Dim doctorda As New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            doctorda.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            Dim doctords As New DataSet
            doctorda.Fill(doctords)
            ' An unknown doctor leaves no row, and Rows(0) throws before anything is stored.
            Dim doctorid As Integer = doctords.Tables(0).Rows(0)("id")
            If CHKBOXFOLLOUPDATE.CheckState = CheckState.Checked Then
                ' The picker's displayed text is stored, so its format follows how dtpfollowupdt
                ' is set to display, not the dd-MM-yyyy used for the visit date.
                followupdate = dtpfollowupdt.Text
            End If
            Dim st As New SqlCommand("insert into VisitDetails ([VisitDate],[Visit],[Patientid],[Visitcomplaints],[VisitPastMedicalHistory],[VisitInvistigation],[VisitFindings],[VisitFianlDiagnosis],[VisitRemarks],[Followupdt],[RefferedTo],[Receipt],[Height],[Weight],[BMI],[Pressure],[Plus],[Temp],[Resp],[Weist],[Hip],[visittime],[visitat],[proceduredetail],[proceduretype],[spo2],[doctor],[doctorid],[status],[rxamount],[rxdiscount],[rxtotal],[echo],[inter]) values (@VisitDate,@Visit,@Patientid,@Visitcomplaints,@VisitPastMedicalHistory,@VisitInvistigation,@VisitFindings,@VisitFianlDiagnosis,@VisitRemarks,@Followupdt,@RefferedTo,@Receipt,@Height,@Weight,@BMI,@Pressure,@Plus,@Temp,@Resp,@Weist,@Hip,@visittime,@visitat,@proceduredetail,@proceduretype,@spo2,@doctor,@doctorid,@status,@rxamount,@rxdiscount,@rxtotal,@echo,@inter)", objsqlhelper.con)
            ' The visit date is stored as text: a two-digit day and month and a four-digit year
            ' joined by dashes.
            st.Parameters.Add("@VisitDate", SqlDbType.NVarChar).Value = Me.dtpvisitdt.Value.ToString("dd-MM-yyyy")
            st.Parameters.Add("@Visit", SqlDbType.NChar).Value = cmbvisit.Text
            ' The text is converted to BigInt when the command runs; after SavePatient it holds
            ' the patient number read back from patientmast.
            st.Parameters.Add("@Patientid", SqlDbType.BigInt).Value = txtpatientid.Text
            st.Parameters.Add("@Visitcomplaints", SqlDbType.NVarChar).Value = txtcomplaints.Text
            st.Parameters.Add("@VisitPastMedicalHistory", SqlDbType.NVarChar).Value = txtpastmedicalhistory.Text
            st.Parameters.Add("@VisitInvistigation", SqlDbType.NVarChar).Value = txtinvistigation.Text
            st.Parameters.Add("@VisitFindings", SqlDbType.NVarChar).Value = txtfindings.Text
            st.Parameters.Add("@VisitFianlDiagnosis", SqlDbType.NVarChar).Value = txtfinaldiagnosis.Text
            st.Parameters.Add("@VisitRemarks", SqlDbType.NVarChar).Value = txtvisitremarks.Text
            st.Parameters.Add("@Followupdt", SqlDbType.NVarChar).Value = followupdate
            st.Parameters.Add("@RefferedTo", SqlDbType.NVarChar).Value = cmbreferedto.Text
            ' Receipt takes the receipt total as an integer, and clear sets that box to "0" rather
            ' than empty.
            st.Parameters.Add("@Receipt", SqlDbType.Int).Value = txtreceipttotal.Text
            st.Parameters.Add("@Height", SqlDbType.NVarChar).Value = txtheight.Text
            st.Parameters.Add("@Weight", SqlDbType.NVarChar).Value = txtweight.Text
            ' BMI here, like the Rx amounts below, is a Float parameter filled from a text box and
            ' converted when the command runs.
            st.Parameters.Add("@BMI", SqlDbType.Float).Value = txtbmi.Text
            st.Parameters.Add("@Pressure", SqlDbType.NVarChar).Value = txtpressure.Text
            st.Parameters.Add("@Plus", SqlDbType.NVarChar).Value = txtplus.Text
            st.Parameters.Add("@Temp", SqlDbType.NVarChar).Value = txttemprature.Text
            st.Parameters.Add("@Resp", SqlDbType.NVarChar).Value = txtresp.Text
            st.Parameters.Add("@Weist", SqlDbType.NVarChar).Value = txtweist.Text
            st.Parameters.Add("@Hip", SqlDbType.NVarChar).Value = txthip.Text
            st.Parameters.Add("@visittime", SqlDbType.NVarChar).Value = TextVisitTime.Text
            st.Parameters.Add("@visitat", SqlDbType.NVarChar).Value = cmbvisitat.Text
            st.Parameters.Add("@proceduredetail", SqlDbType.NVarChar).Value = txtprocedure.Text
            st.Parameters.Add("@proceduretype", SqlDbType.NVarChar).Value = cmbprocedurename.Text
            st.Parameters.Add("@spo2", SqlDbType.NVarChar).Value = txtspo2.Text
            st.Parameters.Add("@doctor", SqlDbType.NVarChar).Value = cmbdoctor.Text
            ' Both the doctor's name and the id looked up above are stored with the visit.
            st.Parameters.Add("@doctorid", SqlDbType.Int).Value = doctorid
            st.Parameters.Add("@status", SqlDbType.NVarChar).Value = ComboBoxVisitStatus.Text
            st.Parameters.Add("@rxamount", SqlDbType.Float).Value = TextBoxRxAmount.Text
            st.Parameters.Add("@rxdiscount", SqlDbType.Float).Value = TextBoxRxDiscount.Text
            st.Parameters.Add("@rxtotal", SqlDbType.Float).Value = TextBoxRxTotal.Text
            st.Parameters.Add("@echo", SqlDbType.NVarChar).Value = TextBox2DEcho.Text
            st.Parameters.Add("@inter", SqlDbType.NVarChar).Value = TextBoxIntervProcedure.Text
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            ' One row is inserted; nothing else in this method writes to the database.
            st.ExecuteNonQuery()
            ' The stored visit's number, which the receipt, prescription and other rows refer to.
            txtvisitno.Text = objsqlhelper.getsingle("select max(id) from VisitDetails")
            ' True only after the insert and the read-back; any exception shows its message and
            ' falls through to return False, and SavePatient goes on with its other steps.
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Writes every prescription row of the grid for this visit, with the special notes of the
    ''' visit on each row.
    ''' </summary>
    Public Function saveprescriptiondetails() As Boolean
        Try
            ' One insert runs per grid row, each executed separately, so an exception on a row
            ' keeps the rows before it, skips those after, and the method returns False.
            For i As Integer = 0 To dgvprescription.Rows.Count - 1
                Dim cmd As New SqlCommand("insert into PrescriptionDetails (Patientid,Visitid,MedicineName,IE,Type,Drug,Medicine,Dosage,Duration,Total,DosageRemarks,SpecialNotes,mid,Notes,price,purchaseamount,difference,prescriptiontype) values (@Patientid,@Visitid,@MedicineName,@IE,@Type,@Drug,@Medicine,@Dosage,@Duration,@Total,@DosageRemarks,@SpecialNotes,@mid,@Notes,@price,@purchaseamount,@difference,@prescriptiontype)", objsqlhelper.con)
                cmd.Parameters.AddWithValue("@Patientid", txtpatientid.Text)
                ' Visitid is the number Savevisit read back, which is why SavePatient calls this
                ' after Savevisit.
                cmd.Parameters.AddWithValue("@Visitid", txtvisitno.Text)
                ' Appending "" turns an empty cell's Nothing into an empty string, so AddWithValue
                ' gets text for these columns.
                cmd.Parameters.AddWithValue("@MedicineName", dgvprescription.Rows(i).Cells("MedicineName").Value & "")
                cmd.Parameters.AddWithValue("@IE", dgvprescription.Rows(i).Cells("IE").Value & "")
                cmd.Parameters.AddWithValue("@Type", dgvprescription.Rows(i).Cells("Type").Value & "")
                cmd.Parameters.AddWithValue("@Drug", dgvprescription.Rows(i).Cells("Drug").Value & "")
                ' Medicine takes the same MedicineName cell as the MedicineName column.
                cmd.Parameters.AddWithValue("@Medicine", dgvprescription.Rows(i).Cells("MedicineName").Value & "")
                cmd.Parameters.AddWithValue("@Dosage", dgvprescription.Rows(i).Cells("Dosage").Value & "")
                cmd.Parameters.AddWithValue("@Duration", dgvprescription.Rows(i).Cells("Duration").Value & "")
                cmd.Parameters.AddWithValue("@Total", dgvprescription.Rows(i).Cells("Total").Value & "")
                cmd.Parameters.AddWithValue("@DosageRemarks", dgvprescription.Rows(i).Cells("DosageRemarks").Value & "")
                ' The visit's special notes from TextBox22 repeat on every row rather than coming
                ' from the grid.
                cmd.Parameters.AddWithValue("@SpecialNotes", TextBox22.Text)
                ' Val reads the leading number from the text and gives 0 for an empty cell, so
                ' "12.5" becomes 12.5 and "" becomes 0.
                cmd.Parameters.AddWithValue("@mid", Val(dgvprescription.Rows(i).Cells("mid").Value & ""))
                cmd.Parameters.AddWithValue("@Notes", dgvprescription.Rows(i).Cells("Notes").Value & "")
                cmd.Parameters.AddWithValue("@price", Val(dgvprescription.Rows(i).Cells("price").Value & ""))
                cmd.Parameters.AddWithValue("@purchaseamount", Val(dgvprescription.Rows(i).Cells("purchaseamount").Value & ""))
                ' The difference column is filled from the grid's diff cell.
                cmd.Parameters.AddWithValue("@difference", Val(dgvprescription.Rows(i).Cells("diff").Value & ""))
                cmd.Parameters.AddWithValue("@prescriptiontype", dgvprescription.Rows(i).Cells("ptype").Value & "")
                If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
                cmd.ExecuteNonQuery()
            Next
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Replaces this visit's vital2 row with what VitalForm holds.
    ''' </summary>
    Public Function savevitals() As Boolean
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            ' The old row is deleted first, so saving the same patient and visit again leaves one
            ' vital2 row rather than two.
            Dim cmd As New SqlCommand("delete from vital2 where pid=@pid and visitid=@visitid", objsqlhelper.con)
            cmd.Parameters.AddWithValue("@pid", txtpatientid.Text)
            cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
            ' A delete that matches no row, as for a new visit, changes nothing and the insert
            ' follows.
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("insert into vital2 (pid,visitid,appetite,thirst,stool,urine,waist,chest,abdomen,thigh,midarm,fbs,ppbs,tsh,sleep,bowel,bladder,pallor,icterus,koiloncyhia,clubbing,edema,lymphadenopathy,pfer,dpfer) values (@pid,@visitid,@appetite,@thirst,@stool,@urine,@waist,@chest,@abdomen,@thigh,@midarm,@fbs,@ppbs,@tsh,@sleep,@bowel,@bladder,@pallor,@icterus,@koiloncyhia,@clubbing,@edema,@lymphadenopathy,@pfer,@dpfer)", objsqlhelper.con)
            cmd.Parameters.AddWithValue("@pid", txtpatientid.Text)
            cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
            ' Every vital is taken as text from VitalForm's controls as they stand, blank ones
            ' included.
            cmd.Parameters.AddWithValue("@appetite", VitalForm.txtappetite.Text)
            cmd.Parameters.AddWithValue("@thirst", VitalForm.txtthirst.Text)
            cmd.Parameters.AddWithValue("@stool", VitalForm.txtstool.Text)
            cmd.Parameters.AddWithValue("@urine", VitalForm.txturine.Text)
            cmd.Parameters.AddWithValue("@waist", VitalForm.txtwaist.Text)
            cmd.Parameters.AddWithValue("@chest", VitalForm.txtchest.Text)
            cmd.Parameters.AddWithValue("@abdomen", VitalForm.txtabdomen.Text)
            cmd.Parameters.AddWithValue("@thigh", VitalForm.txtthigh.Text)
            cmd.Parameters.AddWithValue("@midarm", VitalForm.txtmidarm.Text)
            cmd.Parameters.AddWithValue("@fbs", VitalForm.txtfbs.Text)
            cmd.Parameters.AddWithValue("@ppbs", VitalForm.txtppbs.Text)
            cmd.Parameters.AddWithValue("@tsh", VitalForm.txttsh.Text)
            cmd.Parameters.AddWithValue("@sleep", VitalForm.txtsleep.Text)
            cmd.Parameters.AddWithValue("@bowel", VitalForm.TextBoxBowel.Text)
            cmd.Parameters.AddWithValue("@bladder", VitalForm.TextBoxBladder.Text)
            cmd.Parameters.AddWithValue("@pallor", VitalForm.ComboBoxPallor.Text)
            cmd.Parameters.AddWithValue("@icterus", VitalForm.ComboBoxICTERUS.Text)
            cmd.Parameters.AddWithValue("@koiloncyhia", VitalForm.ComboBoxKOILONCYHIA.Text)
            cmd.Parameters.AddWithValue("@clubbing", VitalForm.ComboBoxCLUBBING.Text)
            cmd.Parameters.AddWithValue("@edema", VitalForm.ComboBoxEDEMA.Text)
            cmd.Parameters.AddWithValue("@lymphadenopathy", VitalForm.ComboBoxLYMPHADENOPATHY.Text)
            cmd.Parameters.AddWithValue("@pfer", VitalForm.TextBoxPFER.Text)
            cmd.Parameters.AddWithValue("@dpfer", VitalForm.TextBoxDPFER.Text)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Stores the visit fields under the template name; an existing name is updated after the
    ''' user confirms, through updatevisittemplates.
    ''' </summary>
    Sub savevisittemplates()
        Try
            ' Looks for a template with exactly the typed name before choosing between update and
            ' insert.
            Dim existing As New SqlCommand("select Templates from VisitTemplates where Templates=@Templates", objsqlhelper.con)
            existing.Parameters.AddWithValue("@Templates", cmbvisittemplate.Text)
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            ' ExecuteScalar gives Nothing when no template matches; appending "" makes that an
            ' empty string, so an unused name goes to the insert branch, while a stored "Fever"
            ' typed as "Fever" goes to the question. An empty template name equals that empty
            ' result and takes the question branch too.
            If existing.ExecuteScalar() & "" = cmbvisittemplate.Text Then
                ' Answering No leaves the stored template unchanged and saves nothing.
                If MsgBox("Template already exist. Do you want to update this data?", MsgBoxStyle.YesNo, "Visit Template") = MsgBoxResult.Yes Then
                    updatevisittemplates()
                End If
            Else
                ' The template holds only the six visit text fields and its name, not vitals,
                ' prescriptions or the doctor.
                Dim cmd As New SqlCommand("insert into VisitTemplates (Templates,Visitcomplaints,VisitPastMedicalHistory,VisitInvistigation,VisitFindings,VisitFianlDiagnosis,VisitRemarks) values (@Templates,@complaints,@pastmedicalhistory,@invistigation,@findings,@finaldiagnosis,@visitremarks)", objsqlhelper.con)
                cmd.Parameters.AddWithValue("@Templates", cmbvisittemplate.Text)
                cmd.Parameters.AddWithValue("@complaints", txtcomplaints.Text)
                cmd.Parameters.AddWithValue("@pastmedicalhistory", txtpastmedicalhistory.Text)
                cmd.Parameters.AddWithValue("@invistigation", txtinvistigation.Text)
                cmd.Parameters.AddWithValue("@findings", txtfindings.Text)
                cmd.Parameters.AddWithValue("@finaldiagnosis", txtfinaldiagnosis.Text)
                cmd.Parameters.AddWithValue("@visitremarks", txtvisitremarks.Text)
                If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
                cmd.ExecuteNonQuery()
                MsgBox("Visit template saved successfully", MsgBoxStyle.Information, "Save Template")
                ' Only after an insert is the list rebuilt from the distinct stored names, so the
                ' new template appears; the update branch leaves the list as it was.
                cmbvisittemplate.Items.Clear()
                Dim dad As New SqlDataAdapter("select DISTINCT Templates from visitTemplates", objsqlhelper.con)
                Dim ds As New DataSet
                dad.Fill(ds)
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' The column is read as "templates"; DataRow lookup by column name ignores
                    ' case, so it matches the Templates column.
                    cmbvisittemplate.Items.Add(ds.Tables(0).Rows(i).Item("templates"))
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A closed OPD window is disposed, so the menu opens a new one next time.
    ''' </summary>
    Private Sub OPD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' KeyPreview is set on load, so Escape reaches here from any control and asks before closing,
    ''' the same as the close label. The key ends here, so the main window, whose own Escape asks
    ''' to exit the program, does not get it too.
    ''' </summary>
    Private Sub OPD_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Other keys pass through untouched to the focused control.
            If e.KeyCode = Keys.Escape Then
                e.Handled = True
                Closeform()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
