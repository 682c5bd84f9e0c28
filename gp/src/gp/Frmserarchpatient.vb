' Searches patient visits in View_SearchPatient and copies the chosen visit into whichever form is
' the active MDI child. The grid is filled on load and on refresh through procfindpatientdetails,
' which uses today's date. The search button, the Enter keys and typing a name while a doctor is
' set go through loadgrid, which adds a doctor prefix filter. Both methods hide every grid column
' and show a few again, so the hidden columns of the current row still carry the full visit record
' that PictureBox1_Click reads by name. When hi is "opd" that handler fills the OPD form and runs
' further queries for prescriptions, investigations, receipts, vitals and inpatient data, each in
' its own Try; when hi is "account" it starts a new receipt on the opdreceipt form. SPNOTE,
' conv_notes and conv_dosageremark turn stored text into the language named in the setting table.
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Imports System.Configuration

Namespace gp
Public Class Frmserarchpatient
    Dim objclscommonfun
    ''' <summary>
    ''' Helper used by most of this class: grid searches, the error log file, scalar lookups and
    ''' getdata calls. Its con is the connection for every parameterized adapter in
    ''' PictureBox1_Click.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    ''' <summary>
    ''' Holds the current search statement; procfindpatientdetails and loadgrid each rebuild it from
    ''' scratch before every use, so no text from an earlier search carries over.
    ''' </summary>
    Dim sql As String = String.Empty
    ''' <summary>
    ''' Set in PictureBox1_Click from the selected row's BirthDate text: True when that text is
    ''' non-empty, which enables and fills the OPD birth date picker.
    ''' </summary>
    Dim chb As Boolean
    ''' <summary>
    ''' Second helper instance; only loaddoctor uses its connection.
    ''' </summary>
    Private objshelper As New SqlHelper
    ''' <summary>
    ''' Chooses what PictureBox1_Click does: "opd" fills the active OPD form, "account" prepares the
    ''' active opdreceipt form, and any other value makes a selection do nothing. Nothing in this
    ''' class assigns it.
    ''' </summary>
    Public hi As String


    'only for search by opd and account only
    Public Sub procfindpatientdetails()
        Dim da As SqlDataAdapter = New SqlDataAdapter
        Dim ds As DataSet = New DataSet
        Dim ts As DataGridTableStyle = New DataGridTableStyle
        Dim cs As DataGridTextBoxColumn = New DataGridTextBoxColumn
        Try
            ' No doctor condition here. Visit number, visit date and patient id match as prefixes,
            ' and an empty box becomes LIKE '%', which matches any non-null value. The name
            ' matches anywhere in the text. At most 150 rows come back, highest visit numbers
            ' first. Quotes are doubled so a name such as O'Neil stays one literal.
            sql = "Select top 150 * from View_SearchPatient"
            sql = sql & " where visitno like "
            sql = sql & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "%' and "
            sql = sql & " visitdate like "
            sql = sql & "'" & txtdate.Text.Trim.Replace("'", "''") & "%' and "
            sql = sql & " Patientid like "
            sql = sql & "'" & txtpid.Text.Trim.Replace("'", "''") & "%' and "
            sql = sql & "PatientName like"
            sql = sql & "'%" & txtpatientname.Text.Trim.Replace("'", "''") & "%' ORDER BY VISITNO DESC"
            ds.Clear()
            ds = objsqlhelper.funselectstatement(sql, "table1")
            ' Binding the whole table keeps every view column in the grid, visible or not, so
            ' PictureBox1_Click can later read fields such as Age or Address from the current row.
            grdpatientdetails.DataSource = ds.Tables(0)
            grdpatientdetails.Columns(1).Width = 120

            Dim i As Integer
            ' Every column is hidden first and only the eight search columns below are shown
            ' again; a column added to the view stays hidden unless it is listed there.
            For i = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            Next i
            ' The view's own spelling: Mono looks grid columns up by name with case.
            grdpatientdetails.Columns("visitno").Visible = True
            grdpatientdetails.Columns("VisitDate").Visible = True
            grdpatientdetails.Columns("Patientid").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("RegDate").Visible = True
            grdpatientdetails.Columns("doctor").Visible = True
            grdpatientdetails.Columns("visittime").Visible = True
            grdpatientdetails.Columns("status").Visible = True
        Catch ex As Exception
            ' Errors are written to the file named by the errorfile app setting instead of a
            ' message box, so a failed search while typing a name does not interrupt the user.
            objsqlhelper.SaveTextToFile(ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
        End Try

    End Sub
    ''' <summary>
    ''' OK, a grid double-click, and F2 or Enter in the grid all end in PictureBox1_Click, so the
    ''' copy logic exists only once.
    ''' </summary>
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            PictureBox1_Click(e, e)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Disposes the form once it has closed; a disposed form cannot be shown again, so a fresh
    ''' instance is needed for the next search.
    ''' </summary>
    Private Sub Frmserarchpatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Empties the visit, name and patient id boxes as the form closes; the date box keeps its
    ''' text.
    ''' </summary>
    Private Sub Frmserarchpatient_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            txtpatientid.Text = ""
            txtpatientname.Text = ""
            txtpid.Text = ""
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Escape closes the form, F5 resets the boxes to today's date and reloads in the same order as
    ''' btnrefresh, Down moves focus into the grid, and F2 runs the same search as btnsearch.
    ''' </summary>
    Private Sub Frmserarchpatient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
            If e.KeyCode = Keys.F5 Then
                Try
                    txtpatientid.Text = ""
                    txtpatientname.Text = ""
                    txtpid.Text = ""
                    ' procfindpatientdetails runs before loaddoctor, so this first grid ignores
                    ' the doctor box whatever it ends up holding.
                    txtdate.Text = Now.ToString("dd-MM-yyyy")
                    procfindpatientdetails()
                    loaddoctor()
                Catch ex As Exception

                End Try
            End If
            If e.KeyCode = Keys.Down Then
                grdpatientdetails.Focus()
            End If
            If e.KeyCode = Keys.F2 Then
                btnsearch_Click(e, e)
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Opens with today's visits: the boxes are cleared, the date is set, the grid is filled
    ''' without a doctor filter, and then the doctor box is loaded.
    ''' </summary>
    Private Sub Frmserarchpatient_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtpatientid.Text = ""
            txtpatientname.Text = ""
            txtpid.Text = ""
            ' The search compares visitdate to this text as a LIKE prefix, so only rows whose
            ' visitdate text begins with today's date in dd-MM-yyyy form are listed.
            txtdate.Text = Now.ToString("dd-MM-yyyy")
            procfindpatientdetails()
            loaddoctor()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Fills the doctor box from the logged-in user's defaultdata row. The value "All" lists every
    ''' doctor. Any other value empties the list and puts that doctor's name in the box, which then
    ''' narrows loadgrid to that doctor prefix. A user with no defaultdata row is treated as "All".
    ''' </summary>
    Public Sub loaddoctor()
        Try
            ' Suggestions come from the item list, so after the branch that clears the items and
            ' sets a fixed doctor, typing in the box offers no suggestions.
            cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems
            Dim da As SqlDataAdapter = New SqlDataAdapter
            Dim ds As DataSet = New DataSet
            ' The user name is read from the main MDI form's label, with single quotes doubled
            ' before it is placed in the statement.
            da = New SqlDataAdapter("select * from defaultdata where username='" & MDIMain.lbluname.Text.Replace("'", "''") & "'", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            ' OrElse stops before Rows(0) is read when the user has no defaultdata row, so an
            ' empty result cannot throw here.
            If ds.Tables(0).Rows.Count = 0 OrElse ds.Tables(0).Rows(0)("defaultdr").ToString = "All" Then
                Dim da1 As SqlDataAdapter = New SqlDataAdapter
                Dim ds1 As DataSet = New DataSet
                da1 = New SqlDataAdapter("Select name from doctmast", objshelper.con)
                da1.Fill(ds1)
                ' The list is cleared before adding, so repeated calls from refresh, clear or F5
                ' do not stack duplicate doctor names.
                cmbdoctor.Items.Clear()
                Dim i As Integer
                For i = 0 To ds1.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(ds1.Tables(0).Rows(i)("name"))
                Next i

            Else
                cmbdoctor.Items.Clear()
                ' Only the box text is set. loadgrid then uses this name as the doctor LIKE
                ' prefix, and txtpatientname_TextChanged takes its loadgrid path because the text
                ' is non-empty.
                cmbdoctor.Text = ds.Tables(0).Rows(0)("defaultdr").ToString

            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Try
            ' Marks the search as cancelled on the OPD type, then closes the form; nothing is
            ' copied to any form.
            OPD.CancelFlag = True
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A double-click on any cell copies the current row, the same as pressing OK.
    ''' </summary>
    Private Sub grdpatientdetails_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdpatientdetails.CellDoubleClick
        Try
            PictureBox1_Click(e, e)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' F2 and Enter in the grid both copy the current row, the same as pressing OK.
    ''' </summary>
    Private Sub grdpatientdetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdpatientdetails.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                btnok_Click(e, e)
            End If
            If e.KeyCode = Keys.Enter Then
                btnok_Click(e, e)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies the grid's current row into the form chosen by hi. Every read goes through
    ''' CurrentRow, so with an empty grid the blocks that read the row throw and their own catches
    ''' swallow the error. In the opd path the form still closes at the end.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            If hi = "opd" Then
                Try
                    ' The whole opd path casts the active MDI child to OPD; if another form is
                    ' active, CType throws and each block's catch skips that block silently.
                    ' clear() runs before any field is written.
                    CType(MDIMain.ActiveMdiChild, OPD).clear()

                    ' Both OPD timers are stopped, and editable stays True while fields are
                    ' filled. It goes back to False only after the birth and follow-up dates are
                    ' set further down.
                    CType(MDIMain.ActiveMdiChild, OPD).Timer1.Enabled = False
                    CType(MDIMain.ActiveMdiChild, OPD).timeroldpatient.Enabled = False
                    CType(MDIMain.ActiveMdiChild, OPD).editable = True
                    ' The view's own spelling: Mono looks grid columns up by name with case.
                    CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text = grdpatientdetails.Item("Patientid", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtpatientname.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).dtpregdt.Text = grdpatientdetails.Item("RegDate", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtage.Text = grdpatientdetails.Item("Age", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtdays.Text = grdpatientdetails.Item("days", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtmonth.Text = grdpatientdetails.Item("month", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).CMBGENDER.Text = grdpatientdetails.Item("Gender", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtrelation.Text = grdpatientdetails.Item("Relation", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtfamilyid.Text = grdpatientdetails.Item("Familyid", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).cmbOccupation.Text = grdpatientdetails.Item("Occupation", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxAadhar.Text = grdpatientdetails.Item("aadhar", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxRation.Text = grdpatientdetails.Item("ration", grdpatientdetails.CurrentRow.Index).Value.ToString
                    ' Address and lifestyle fields are emptied here. The two blocks below refill
                    ' them, so if either of those blocks fails its fields stay blank.
                    clearadd()
                    CType(MDIMain.ActiveMdiChild, OPD).cmbfamilyname.Text = grdpatientdetails.Item("Familyname", grdpatientdetails.CurrentRow.Index).Value.ToString

                    CType(MDIMain.ActiveMdiChild, OPD).cmbbloodgroup.Text = grdpatientdetails.Item("BloodGroup", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtallergyother.Text = grdpatientdetails.Item("Allergy", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtallergy.Text = grdpatientdetails.Item("allergym", grdpatientdetails.CurrentRow.Index).Value.ToString
                    ' The label joins both allergy columns for display, drug allergy first, then
                    ' other allergy.
                    CType(MDIMain.ActiveMdiChild, OPD).labelallergy.Text = "Allergy Drug : " & grdpatientdetails.Item("allergym", grdpatientdetails.CurrentRow.Index).Value.ToString & " Allergy Other : " & grdpatientdetails.Item("Allergy", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).cmbreferedby.Text = grdpatientdetails.Item("RefBy", grdpatientdetails.CurrentRow.Index).Value.ToString
                    'load patient picture
                    CType(MDIMain.ActiveMdiChild, OPD).getpicture()

                Catch ex As Exception

                End Try
                ' The unpaid lookup has its own Try, so a failure there does not stop the address,
                ' habit and visit fields below.
                Try
                    CType(MDIMain.ActiveMdiChild, OPD).viewunpaid()
                Catch ex As Exception
                End Try

                Try
                    ' Address and contact fields are grouped, so one missing column stops only
                    ' this group.
                    CType(MDIMain.ActiveMdiChild, OPD).txtaddress.Text = grdpatientdetails.Item("Address", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).cmbcitytownvillage.Text = grdpatientdetails.Item("CityTownVillage", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).cmbstate.Text = grdpatientdetails.Item("State", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtcontactno.Text = grdpatientdetails.Item("ContactNo", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtarea.Text = grdpatientdetails.Item("Area", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtpin.Text = grdpatientdetails.Item("Pin", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtcountry.Text = grdpatientdetails.Item("Country", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtemail.Text = grdpatientdetails.Item("Email", grdpatientdetails.CurrentRow.Index).Value.ToString
                Catch ex As Exception

                End Try
                Try
                    CType(MDIMain.ActiveMdiChild, OPD).cmbsmoke.Text = grdpatientdetails.Item("smoke", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).cmbalcohol.Text = grdpatientdetails.Item("alcohol", grdpatientdetails.CurrentRow.Index).Value.ToString
                    ' The drugabuse column goes into the tobacco box.
                    CType(MDIMain.ActiveMdiChild, OPD).cmbtobacco.Text = grdpatientdetails.Item("drugabuse", grdpatientdetails.CurrentRow.Index).Value.ToString

                Catch ex As Exception

                End Try
                Try
                    ' txtvisitno is filled here, and the prescription, investigation and receipt
                    ' queries below take their visitid from that box, so this block must run
                    ' before them.
                    CType(MDIMain.ActiveMdiChild, OPD).txtvisitno.Text = grdpatientdetails.Item("visitno", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).dtpvisitdt.Text = grdpatientdetails.Item("VisitDate", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).cmbvisit.Text = grdpatientdetails.Item("Visit", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).TextVisitTime.Text = grdpatientdetails.Item("visittime", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).cmbvisitat.Text = grdpatientdetails.Item("visitat", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtcomplaints.Text = grdpatientdetails.Item("Visitcomplaints", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text = grdpatientdetails.Item("VisitPastMedicalHistory", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtinvistigation.Text = grdpatientdetails.Item("VisitInvistigation", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtfindings.Text = grdpatientdetails.Item("VisitFindings", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtfinaldiagnosis.Text = grdpatientdetails.Item("VisitFianlDiagnosis", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text = grdpatientdetails.Item("VisitRemarks", grdpatientdetails.CurrentRow.Index).Value.ToString
                    ' The visit's own doctor goes into the OPD doctor box, independent of this
                    ' form's doctor filter.
                    CType(MDIMain.ActiveMdiChild, OPD).cmbdoctor.Text = grdpatientdetails.Item("doctor", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).ComboBoxVisitStatus.Text = grdpatientdetails.Item("status", grdpatientdetails.CurrentRow.Index).Value.ToString
                Catch ex As Exception
                End Try
                Try
                    CType(MDIMain.ActiveMdiChild, OPD).cmbreferedto.Text = grdpatientdetails.Item("RefferedTo", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtreceipttotal.Text = grdpatientdetails.Item("Receipt", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtheight.Text = grdpatientdetails.Item("Height", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtweight.Text = grdpatientdetails.Item("Weight", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtbmi.Text = grdpatientdetails.Item("BMI", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtpressure.Text = grdpatientdetails.Item("Pressure", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtplus.Text = grdpatientdetails.Item("Plus", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txttemprature.Text = grdpatientdetails.Item("Temp", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtresp.Text = grdpatientdetails.Item("Resp", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtweist.Text = grdpatientdetails.Item("Weist", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txthip.Text = grdpatientdetails.Item("Hip", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtprocedure.Text = grdpatientdetails.Item("proceduredetail", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).cmbprocedurename.Text = grdpatientdetails.Item("proceduretype", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).txtspo2.Text = grdpatientdetails.Item("spo2", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).TextBox2DEcho.Text = grdpatientdetails.Item("echo", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxIntervProcedure.Text = grdpatientdetails.Item("inter", grdpatientdetails.CurrentRow.Index).Value.ToString


                    Dim da5 As SqlDataAdapter = New SqlDataAdapter
                    Dim ds5 As DataSet = New DataSet
                    ' Extra patient details come from patientmast by the row's patient id. When no
                    ' row matches, Rows(0) throws and the catch skips the rest of this block,
                    ' including the prescription grid and the Rx amounts.
                    da5 = New SqlDataAdapter("Select contact2,maritalstatus,mothername,mrn,emergencyname,emergencycontactno,emergencyrelation,countrybirth,referenceid,nib from patientmast where id=@id", objsqlhelper.con)
                    da5.SelectCommand.Parameters.AddWithValue("@id", grdpatientdetails.Item("Patientid", grdpatientdetails.CurrentRow.Index).Value.ToString)
                    ds5.Clear()
                    da5.Fill(ds5)
                    CType(MDIMain.ActiveMdiChild, OPD).LabelOtherPatientData.Text = "Reference ID : " & ds5.Tables(0).Rows(0)("referenceid") & vbCrLf & _
                        "Contact2 : " & ds5.Tables(0).Rows(0)("contact2") & vbCrLf & _
                        "Marital Status : " & ds5.Tables(0).Rows(0)("maritalstatus") & vbCrLf & _
                        "Mothername : " & ds5.Tables(0).Rows(0)("mothername") & vbCrLf & _
                        "MRN : " & ds5.Tables(0).Rows(0)("mrn") & vbCrLf & _
                        "NIB No : " & ds5.Tables(0).Rows(0)("nib") & vbCrLf & _
                        "Emergency Name : " & ds5.Tables(0).Rows(0)("emergencyname") & vbCrLf & _
                        "Emergency Contact : " & ds5.Tables(0).Rows(0)("emergencycontactno") & vbCrLf & _
                        "Emergency Relation : " & ds5.Tables(0).Rows(0)("emergencyrelation")

                    ds5.Dispose()
                    da5.Dispose()

                    Dim ds4 As DataSet = New DataSet
                    Dim da4 As SqlDataAdapter = New SqlDataAdapter
                    ' ds5 is recreated for the prescription rows after its first contents were
                    ' disposed.
                    ds5 = New DataSet
                    Dim d As Integer = 0
                    'begin show prescription details
                    da4 = New SqlDataAdapter("Select * from prescriptiondetails where visitid=@visitid", objsqlhelper.con)
                    da4.SelectCommand.Parameters.AddWithValue("@visitid", CType(MDIMain.ActiveMdiChild, OPD).txtvisitno.Text)
                    da4.Fill(ds5)
                    ' precount is reset before the loop and set after it to the number of rows
                    ' added.
                    CType(MDIMain.ActiveMdiChild, OPD).precount = 0
                    Dim i As Integer
                    For i = 0 To ds5.Tables(0).Rows.Count - 1
                        'medicine name
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows.Add()
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("medicinename").Value = ds5.Tables(0).Rows(i)("medicinename")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("type").Value = ds5.Tables(0).Rows(i)("type")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("drug").Value = ds5.Tables(0).Rows(i)("drug")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("dosage").Value = ds5.Tables(0).Rows(i)("dosage")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("Notes").Value = ds5.Tables(0).Rows(i)("Notes")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("duration").Value = ds5.Tables(0).Rows(i)("duration")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("total").Value = ds5.Tables(0).Rows(i)("total")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("price").Value = ds5.Tables(0).Rows(i)("price")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("purchaseamount").Value = ds5.Tables(0).Rows(i)("purchaseamount")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("diff").Value = ds5.Tables(0).Rows(i)("difference")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("ptype").Value = ds5.Tables(0).Rows(i)("prescriptiontype")

                        ' The dosage remark is translated into the configured language only when
                        ' the row's dosage text is non-empty. getdosageremarks runs after each
                        ' such cell is set.
                        If Not ds5.Tables(0).Rows(i)("dosage") = "" Then
                            CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("Dosageremarks").Value = conv_dosageremark(ds5.Tables(0).Rows(i)("dosageremarks"))
                            CType(MDIMain.ActiveMdiChild, OPD).getdosageremarks()
                        End If

                        If Not ds5.Tables(0).Rows(i)("Notes") = "" Then
                            ' Replaces the raw note written above with its text in the configured
                            ' language. conv_notes returns Nothing when the language setting
                            ' matches none of its four cases.
                            CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("Notes").Value = conv_notes(ds5.Tables(0).Rows(i)("Notes"))
                            CType(MDIMain.ActiveMdiChild, OPD).getnotes2()
                        End If
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("IE").Value = ds5.Tables(0).Rows(i)("Ie")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("Id").Value = ds5.Tables(0).Rows(i)("Id")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(d).Cells("mid").Value = ds5.Tables(0).Rows(i)("mid")
                        CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.NotifyCurrentCellDirty(True)
                        CType(MDIMain.ActiveMdiChild, OPD).autocompletespecialnotes()
                        d = d + 1
                    Next i
                    ' Special notes are taken from the first prescription row only. With no
                    ' prescription rows, Rows(0) throws here, so precount, totalamount and the Rx
                    ' boxes are all skipped by the catch.
                    CType(MDIMain.ActiveMdiChild, OPD).TextBox22.Text = SPNOTE(ds5.Tables(0).Rows(0)("specialnotes"))
                    CType(MDIMain.ActiveMdiChild, OPD).precount = d
                    CType(MDIMain.ActiveMdiChild, OPD).totalamount()
                    'end show prescription details
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxRxAmount.Text = grdpatientdetails.Item("rxamount", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxRxDiscount.Text = grdpatientdetails.Item("rxdiscount", grdpatientdetails.CurrentRow.Index).Value.ToString
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxRxTotal.Text = grdpatientdetails.Item("rxtotal", grdpatientdetails.CurrentRow.Index).Value.ToString
                Catch ex As Exception

                End Try

                ' Investigation rows are written to dgvinvest at index w, which lines up with the
                ' added rows under the same empty-grid condition as the prescription rows.
                Try
                    Dim da2 As SqlDataAdapter = New SqlDataAdapter
                    Dim ds2 As DataSet = New DataSet
                    Dim b As Integer = 0
                    'begin show investigation details
                    da2 = New SqlDataAdapter("Select * from investigationdata where visitid=@visitid", objsqlhelper.con)
                    da2.SelectCommand.Parameters.AddWithValue("@visitid", CType(MDIMain.ActiveMdiChild, OPD).txtvisitno.Text)
                    da2.Fill(ds2)
                    If ds2.Tables(0).Rows.Count > 0 Then
                        Dim w As Integer
                        For w = 0 To ds2.Tables(0).Rows.Count - 1
                            CType(MDIMain.ActiveMdiChild, OPD).dgvinvest.Rows.Add()
                            CType(MDIMain.ActiveMdiChild, OPD).dgvinvest.Rows(w).Cells("invr").Value = ds2.Tables(0).Rows(w)("investigator")
                            CType(MDIMain.ActiveMdiChild, OPD).dgvinvest.Rows(w).Cells("inv").Value = ds2.Tables(0).Rows(w)("investigation")
                            CType(MDIMain.ActiveMdiChild, OPD).dgvinvest.Rows(w).Cells("rema").Value = ds2.Tables(0).Rows(w)("remark")
                        Next
                    End If
                    da2.Dispose()
                    ds2.Dispose()
                Catch ex As Exception
                End Try

                Dim da1 As SqlDataAdapter = New SqlDataAdapter
                Dim ds1 As DataSet = New DataSet
                ' This query has no Try of its own. A failure, or no setting row with id 6, goes
                ' to the outer catch, which shows a message, and the search form stays open.
                da1 = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds1.Clear()
                da1.Fill(ds1)
                ' Receipt details are loaded only when this setting holds "AFTER"; any other value
                ' leaves the OPD receipt fields untouched.
                If ds1.Tables(0).Rows(0)("language") = "AFTER" Then
                    Try
                        ' The receipt grid is emptied first, so the rows added at index w start at
                        ' 0.
                        CType(MDIMain.ActiveMdiChild, OPD).DataGridViewReceipt.Rows.Clear()
                        Dim da3 As SqlDataAdapter = New SqlDataAdapter
                        Dim ds3 As DataSet = New DataSet
                        da3 = New SqlDataAdapter("select * from ReceiptDetails where patientid=@patientid and visitid=@visitid", objsqlhelper.con)
                        da3.SelectCommand.Parameters.AddWithValue("@patientid", CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text)
                        da3.SelectCommand.Parameters.AddWithValue("@visitid", CType(MDIMain.ActiveMdiChild, OPD).txtvisitno.Text)
                        ds3.Clear()
                        da3.Fill(ds3)

                        ' With no receipt for this patient and visit, Rows(0) throws and the catch
                        ' assigns the next receipt number instead of loading one.
                        CType(MDIMain.ActiveMdiChild, OPD).receiptno.Text = ds3.Tables(0).Rows(0)("receiptno")
                        If Not CType(MDIMain.ActiveMdiChild, OPD).receiptno.Text = "" Then
                            Dim w As Integer
                            For w = 0 To ds3.Tables(0).Rows.Count - 1

                                CType(MDIMain.ActiveMdiChild, OPD).DataGridViewReceipt.Rows.Add()
                                CType(MDIMain.ActiveMdiChild, OPD).DataGridViewReceipt.Rows(w).Cells("description").Value = ds3.Tables(0).Rows(w)("Description")
                                CType(MDIMain.ActiveMdiChild, OPD).DataGridViewReceipt.Rows(w).Cells("amount").Value = ds3.Tables(0).Rows(w)("amount")

                            Next
                            Dim tpay As Object = ds3.Tables(0).Rows(0)("type")
                            ' Only the two known payment types set paymenttype; any other stored
                            ' value leaves it unchanged.
                            If tpay = "Fullpayment" Then
                                CType(MDIMain.ActiveMdiChild, OPD).paymenttype.Text = "Fullpayment"
                            ElseIf tpay = "Partpayment" Then
                                CType(MDIMain.ActiveMdiChild, OPD).paymenttype.Text = "Partpayment"
                            End If
                            ' Totals, discount, payment mode and remarks come from the first
                            ' receipt row, while the grid lists every row.
                            CType(MDIMain.ActiveMdiChild, OPD).TextBoxTotalAmount.Text = ds3.Tables(0).Rows(0)("totalamount")
                            CType(MDIMain.ActiveMdiChild, OPD).txtpaid.Text = ds3.Tables(0).Rows(0)("paid")
                            CType(MDIMain.ActiveMdiChild, OPD).txtunpaid.Text = ds3.Tables(0).Rows(0)("unpaid")
                            CType(MDIMain.ActiveMdiChild, OPD).TextBoxDiscountPercent.Text = ds3.Tables(0).Rows(0)("discountpercent")
                            CType(MDIMain.ActiveMdiChild, OPD).TextBoxDiscount.Text = ds3.Tables(0).Rows(0)("discount")
                            CType(MDIMain.ActiveMdiChild, OPD).txtreceipttotalamt.Text = ds3.Tables(0).Rows(0)("grossamount")
                            CType(MDIMain.ActiveMdiChild, OPD).ComboBoxPaymentMode.Text = ds3.Tables(0).Rows(0)("paymentmode")
                            CType(MDIMain.ActiveMdiChild, OPD).TextBoxPaymentRemarks.Text = ds3.Tables(0).Rows(0)("remarks")
                        End If

                        da3.Dispose()
                        ds3.Dispose()

                    Catch ex As Exception
                        ' The next number is one more than the largest stored: if max(receiptno)
                        ' is 57, the OPD form shows 58. If the scalar cannot be converted to an
                        ' integer, the exception leaves this catch and reaches the outer handler's
                        ' message box.
                        CType(MDIMain.ActiveMdiChild, OPD).receiptno.Text = CInt(objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select max(receiptno) from receiptdetails")) + 1

                    End Try

                End If
                da1.Dispose()
                ds1.Dispose()

                Try
                    Dim da6 As SqlDataAdapter = New SqlDataAdapter
                    Dim ds6 As DataSet = New DataSet
                    da6 = New SqlDataAdapter("select * from vital2 where pid=@pid and visitid=@visitid", objsqlhelper.con)
                    da6.SelectCommand.Parameters.AddWithValue("@pid", CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text)
                    da6.SelectCommand.Parameters.AddWithValue("@visitid", CType(MDIMain.ActiveMdiChild, OPD).txtvisitno.Text)
                    ds6.Clear()
                    da6.Fill(ds6)
                    ' Vital data goes to the VitalForm instance, not the OPD form. clearall runs
                    ' first, so when no vital2 row exists and Rows(0) throws, the vital fields
                    ' keep whatever clearall left.
                    VitalForm.clearall()
                    VitalForm.txtabdomen.Text = ds6.Tables(0).Rows(0)("abdomen")
                    VitalForm.txtappetite.Text = ds6.Tables(0).Rows(0)("appetite")
                    VitalForm.txtchest.Text = ds6.Tables(0).Rows(0)("chest")
                    VitalForm.txtfbs.Text = ds6.Tables(0).Rows(0)("fbs")
                    VitalForm.txtmidarm.Text = ds6.Tables(0).Rows(0)("midarm")
                    VitalForm.txtppbs.Text = ds6.Tables(0).Rows(0)("ppbs")
                    VitalForm.txtstool.Text = ds6.Tables(0).Rows(0)("stool")
                    VitalForm.txtthigh.Text = ds6.Tables(0).Rows(0)("thigh")
                    VitalForm.txtthirst.Text = ds6.Tables(0).Rows(0)("thirst")
                    VitalForm.txttsh.Text = ds6.Tables(0).Rows(0)("tsh")
                    VitalForm.txturine.Text = ds6.Tables(0).Rows(0)("urine")
                    VitalForm.txtwaist.Text = ds6.Tables(0).Rows(0)("waist")
                    VitalForm.txtsleep.Text = ds6.Tables(0).Rows(0)("sleep")

                    VitalForm.TextBoxBowel.Text = ds6.Tables(0).Rows(0)("bowel")
                    VitalForm.TextBoxBladder.Text = ds6.Tables(0).Rows(0)("bladder")
                    VitalForm.ComboBoxPallor.Text = ds6.Tables(0).Rows(0)("pallor")
                    VitalForm.ComboBoxICTERUS.Text = ds6.Tables(0).Rows(0)("icterus")
                    VitalForm.ComboBoxKOILONCYHIA.Text = ds6.Tables(0).Rows(0)("koiloncyhia")
                    VitalForm.ComboBoxCLUBBING.Text = ds6.Tables(0).Rows(0)("clubbing")
                    VitalForm.ComboBoxEDEMA.Text = ds6.Tables(0).Rows(0)("edema")
                    VitalForm.ComboBoxLYMPHADENOPATHY.Text = ds6.Tables(0).Rows(0)("lymphadenopathy")
                    VitalForm.TextBoxPFER.Text = ds6.Tables(0).Rows(0)("pfer")
                    VitalForm.TextBoxDPFER.Text = ds6.Tables(0).Rows(0)("dpfer")

                    da6.Dispose()
                    ds6.Dispose()
                Catch ex As Exception

                End Try
                Try
                    ' Non-empty BirthDate text enables the picker, fills it and checks
                    ' BIRTHDATECHK; empty text only disables the picker.
                    If grdpatientdetails.Item("BirthDate", grdpatientdetails.CurrentRow.Index).Value = "" Then
                        chb = False
                    Else
                        chb = True
                    End If
                    If chb Then
                        CType(MDIMain.ActiveMdiChild, OPD).dtpbirthdt.Enabled = True
                        CType(MDIMain.ActiveMdiChild, OPD).dtpbirthdt.Text = grdpatientdetails.Item("BirthDate", grdpatientdetails.CurrentRow.Index).Value
                        CType(MDIMain.ActiveMdiChild, OPD).BIRTHDATECHK.CheckState = CheckState.Checked
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).dtpbirthdt.Enabled = False
                    End If
                    Dim b As Boolean = False
                    ' The follow-up date follows the same rule, using CHKBOXFOLLOUPDATE.
                    If grdpatientdetails.Item("Followupdt", grdpatientdetails.CurrentRow.Index).Value = "" Then
                        b = False
                    Else
                        b = True
                    End If
                    If b Then
                        CType(MDIMain.ActiveMdiChild, OPD).dtpfollowupdt.Enabled = True
                        CType(MDIMain.ActiveMdiChild, OPD).dtpfollowupdt.Text = grdpatientdetails.Item("Followupdt", grdpatientdetails.CurrentRow.Index).Value
                        CType(MDIMain.ActiveMdiChild, OPD).CHKBOXFOLLOUPDATE.CheckState = CheckState.Checked
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).dtpfollowupdt.Enabled = False
                    End If
                    ' editable is set back to False only if this block runs this far; an error
                    ' above leaves it True.
                    CType(MDIMain.ActiveMdiChild, OPD).editable = False
                Catch ex As Exception
                End Try
                Try
                    OPD.viewunpaid()
                Catch ex As Exception
                End Try

                Try
                    Dim da8 As SqlDataAdapter = New SqlDataAdapter
                    Dim ds8 As DataSet = New DataSet
                    ' Inpatient data is matched on the grid row's patient id and visit number.
                    ' With no inpatient row, Rows(0) throws and the inpatient fields are left
                    ' untouched.
                    da8 = New SqlDataAdapter("select * from inpatient where patientid=@patientid and visitid=@visitid", objsqlhelper.con)
                    da8.SelectCommand.Parameters.AddWithValue("@patientid", grdpatientdetails.Item("Patientid", grdpatientdetails.CurrentRow.Index).Value.ToString)
                    da8.SelectCommand.Parameters.AddWithValue("@visitid", grdpatientdetails.Item("visitno", grdpatientdetails.CurrentRow.Index).Value.ToString)
                    ds8.Clear()
                    da8.Fill(ds8)
                    ' Inpatient text fields are assigned straight from the row objects, in the
                    ' same order as the columns listed in the query result.
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxIPNo.Text = ds8.Tables(0).Rows(0)("ipno")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxOperationName.Text = ds8.Tables(0).Rows(0)("operationname")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxOperationDetails.Text = ds8.Tables(0).Rows(0)("operationdetails")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxFinalDiagnosis.Text = ds8.Tables(0).Rows(0)("finaldiagnosis")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxDischargeDetails.Text = ds8.Tables(0).Rows(0)("dischargedetails")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxAdmissionTime.Text = ds8.Tables(0).Rows(0)("adminssiontime")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxOPStartTime.Text = ds8.Tables(0).Rows(0)("operationstarttime")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxOPEndTime.Text = ds8.Tables(0).Rows(0)("operationendtime")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxDischargeTime.Text = ds8.Tables(0).Rows(0)("dischargetime")
                    CType(MDIMain.ActiveMdiChild, OPD).ComboBoxCourse.Text = ds8.Tables(0).Rows(0)("courseinhospital")
                    CType(MDIMain.ActiveMdiChild, OPD).TextBoxAuthorization.Text = ds8.Tables(0).Rows(0)("authorizationnumber")
                    ' An empty admission date shows the current time in an unchecked picker.
                    ' Checked is set last so the picker ends unchecked whatever the date
                    ' assignment does to it. DOO and DOD follow the same rule.
                    If ds8.Tables(0).Rows(0)("doa") <> "" Then
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOA.Checked = True
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOA.Text = ds8.Tables(0).Rows(0)("doa")
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOA.Value = DateTime.Now
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOA.Checked = False
                    End If
                    If ds8.Tables(0).Rows(0)("doo") <> "" Then
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOO.Checked = True
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOO.Text = ds8.Tables(0).Rows(0)("doo")
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOO.Value = DateTime.Now
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOO.Checked = False
                    End If
                    If ds8.Tables(0).Rows(0)("dod") <> "" Then
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOD.Checked = True
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOD.Text = ds8.Tables(0).Rows(0)("dod")
                    Else
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOD.Value = DateTime.Now
                        CType(MDIMain.ActiveMdiChild, OPD).DateDOD.Checked = False
                    End If
                    da8.Dispose()
                    ds8.Dispose()
                Catch ex As Exception

                End Try
                ' The form closes after all the opd blocks have run, whether or not any of them
                ' failed; only an exception that reaches the outer catch keeps it open.
                Me.Close()
            End If
            ' A visit that already has receipt rows is refused with a message, and the form stays
            ' open. Otherwise the active opdreceipt form is cleared and given the next receipt
            ' number plus the row's patient and visit details, and the search form closes.
            If hi = "account" Then

                Try
                    Dim da6 As SqlDataAdapter = New SqlDataAdapter
                    Dim ds2 As DataSet = New DataSet
                    da6 = New SqlDataAdapter("select * from ReceiptDetails where visitid=@visitid", objsqlhelper.con)
                    ' The receipt check uses only the visit number, so any existing receipt row
                    ' for that visit blocks a new one.
                    da6.SelectCommand.Parameters.AddWithValue("@visitid", grdpatientdetails.Item("visitno", grdpatientdetails.CurrentRow.Index).Value.ToString)
                    ds2.Clear()
                    da6.Fill(ds2)
                    If (ds2.Tables(0).Rows.Count > 0) Then
                        MsgBox("Receipt is already generated of selected Visit, you can only update the receipt of selected visit")
                    Else

                        CType(MDIMain.ActiveMdiChild, opdreceipt).clear()
                        ' The receipt number is max(receiptno) + 1, for example 58 when the
                        ' largest is 57. An empty receiptdetails table gives no value to convert,
                        ' and the catch shows the error.
                        CType(MDIMain.ActiveMdiChild, opdreceipt).TextBoxReceiptNo.Text = CInt(objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select max(receiptno) from receiptdetails")) + 1
                        CType(MDIMain.ActiveMdiChild, opdreceipt).txtpatientid.Text = grdpatientdetails.Item("Patientid", grdpatientdetails.CurrentRow.Index).Value.ToString
                        CType(MDIMain.ActiveMdiChild, opdreceipt).TextBoxName.Text = grdpatientdetails.Item("PatientName", grdpatientdetails.CurrentRow.Index).Value.ToString
                        CType(MDIMain.ActiveMdiChild, opdreceipt).TextBoxVisitNo.Text = grdpatientdetails.Item("visitno", grdpatientdetails.CurrentRow.Index).Value.ToString
                        CType(MDIMain.ActiveMdiChild, opdreceipt).txtvisitdate.Text = grdpatientdetails.Item("VisitDate", grdpatientdetails.CurrentRow.Index).Value.ToString
                        ' The form closes only on this successful path; the message branch and any
                        ' error keep it open for another choice.
                        Me.Close()
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Frmserarchpatient_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim x As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
            ' The end colour comes from the setting row with id 2 and is passed to Color.FromArgb
            ' as an ARGB integer. This query runs on every repaint, and any failure leaves the
            ' gradient unpainted.
            Dim gBrush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(x, Color.Beige, Color.FromArgb(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0)), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(gBrush, x)
            gBrush.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Translates a |-separated list of special notes into the configured language. Each non-empty
    ''' part is found by matching any of the four language columns of specialnotes. That row's id
    ''' then fetches the column for the configured language, and the results are joined with |. For
    ''' example, "a|b" with English set gives the spenglish texts of both rows joined by |. Any
    ''' exception returns Nothing.
    ''' </summary>
    Public Function SPNOTE(ByVal spdata As String) As String
        Try
            Dim a() As String
            Dim res As String
            ' Quotes are doubled before splitting, so each part can go straight into the quoted
            ' literals of the lookups below.
            a = spdata.Replace("'", "''").Split("|")
            Dim i As Integer = 0
            For i = 0 To a.Length - 1
                ' Empty parts are skipped. If every part is empty, no part is converted and
                ' the result is Nothing.
                If Not a(i).ToString = "" Then
                    ' The language setting is read again for each of the four tests and for each
                    ' part; a value other than the four listed adds nothing for that part.
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                        ' res starts as Nothing, which VB's string = treats as equal to "", so the
                        ' first translated part is taken without a leading |.
                        If res = "" Then
                            res = objsqlhelper.getdata("select spgujarati from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & a(i).ToString & "' or spgujarati='" & a(i).ToString & "' or spenglish='" & a(i).ToString & "' or spmarathi='" & a(i).ToString & "'", "id", 0, 0), "spgujarati", 0, 0)

                        Else
                            res = res & "|" & objsqlhelper.getdata("select spgujarati from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & a(i).ToString & "' or spgujarati='" & a(i).ToString & "' or spenglish='" & a(i).ToString & "' or spmarathi='" & a(i).ToString & "'", "id", 0, 0), "spgujarati", 0, 0)
                        End If
                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                        If res = "" Then
                            res = objsqlhelper.getdata("select sphindi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & a(i).ToString & "' or spgujarati='" & a(i).ToString & "' or spenglish='" & a(i).ToString & "' or spmarathi='" & a(i).ToString & "'", "id", 0, 0), "sphindi", 0, 0)

                        Else
                            res = res & "|" & objsqlhelper.getdata("select sphindi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & a(i).ToString & "' or spgujarati='" & a(i).ToString & "' or spenglish='" & a(i).ToString & "' or spmarathi='" & a(i).ToString & "'", "id", 0, 0), "sphindi", 0, 0)
                        End If
                    End If
                    ' Same two-step lookup as above, returning the spenglish column.
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                        If res = "" Then
                            res = objsqlhelper.getdata("select spenglish from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & a(i).ToString & "' or spgujarati='" & a(i).ToString & "' or spenglish='" & a(i).ToString & "' or spmarathi='" & a(i).ToString & "'", "id", 0, 0), "spenglish", 0, 0)
                        Else
                            res = res & "|" & objsqlhelper.getdata("select spenglish from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & a(i).ToString & "' or spgujarati='" & a(i).ToString & "' or spenglish='" & a(i).ToString & "' or spmarathi='" & a(i).ToString & "'", "id", 0, 0), "spenglish", 0, 0)
                        End If
                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                        If res = "" Then
                            res = objsqlhelper.getdata("select spmarathi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & a(i).ToString & "' or spgujarati='" & a(i).ToString & "' or spenglish='" & a(i).ToString & "' or spmarathi='" & a(i).ToString & "'", "id", 0, 0), "spmarathi", 0, 0)

                        Else
                            res = res & "|" & objsqlhelper.getdata("select spmarathi from specialnotes where id=" & objsqlhelper.getdata("select id FROM [specialnotes]where sphindi='" & a(i).ToString & "' or spgujarati='" & a(i).ToString & "' or spenglish='" & a(i).ToString & "' or spmarathi='" & a(i).ToString & "'", "id", 0, 0), "spmarathi", 0, 0)
                        End If

                    End If
                End If

            Next
            ' Parts keep their order, but one whose lookup yields an empty string adds an empty
            ' piece between separators.
            Return res
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Empties the address, contact and habit fields of the active OPD form; any error, such as a
    ''' non-OPD active child, is ignored.
    ''' </summary>
    Public Function clearadd()
        Try
            CType(MDIMain.ActiveMdiChild, OPD).txtaddress.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbcitytownvillage.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbstate.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtcontactno.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtarea.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtpin.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtcountry.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).txtemail.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbsmoke.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbalcohol.Text = ""
            CType(MDIMain.ActiveMdiChild, OPD).cmbtobacco.Text = ""


        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Looks up a dosage remark written in any of the four languages in dosageremark and returns
    ''' the column for the configured language. For example, a Hindi remark with English set returns
    ''' that row's english text. An unlisted language leaves conv as Nothing, and an error also
    ''' returns Nothing.
    ''' </summary>
    Public Function conv_dosageremark(ByVal s As String) As String
        Try
            ' Quotes are doubled because s is placed inside quoted literals in every branch's
            ' statement.
            s = Replace(s, "'", "''")

            Dim conv As String
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                conv = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select gujarati from dosageremark where english='" & s & "' or hindi='" & s & "' or gujarati='" & s & "' or marathi='" & s & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                conv = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select hindi from dosageremark where english='" & s & "' or hindi='" & s & "' or gujarati='" & s & "' or marathi='" & s & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                conv = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select english from dosageremark where english='" & s & "' or hindi='" & s & "' or gujarati='" & s & "' or marathi='" & s & "'")

            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                conv = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select marathi from dosageremark where english='" & s & "' or hindi='" & s & "' or gujarati='" & s & "' or marathi='" & s & "'")
            End If
            Return conv
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Same lookup as conv_dosageremark but against the sp-prefixed columns of specialnotes, for a
    ''' single note rather than SPNOTE's |-separated list.
    ''' </summary>
    Public Function conv_notes(ByVal s As String) As String
        Try
            s = Replace(s, "'", "''")

            Dim conv As String
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                conv = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select spgujarati from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                conv = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select sphindi from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                conv = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select spenglish from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                conv = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, "Select spmarathi from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")
            End If
            Return conv
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' The search button and F2 use loadgrid, which adds the doctor prefix filter.
    ''' </summary>
    Private Sub btnsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsearch.Click
        Try
            loadgrid()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        Try
            ' Unlike refresh, clear leaves the date box empty, so the reload lists visits of every
            ' date.
            txtdate.Text = ""
            txtpatientid.Text = ""
            txtpatientname.Text = ""
            txtpid.Text = ""
            loaddoctor()
            procfindpatientdetails()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Like procfindpatientdetails, but it adds a cmbdoctor prefix and switches to exact matching
    ''' when only one of the two id boxes is filled. Errors are shown in a message box rather than
    ''' logged.
    ''' </summary>
    Public Sub loadgrid()

        Dim da As SqlDataAdapter = New SqlDataAdapter
        Dim ds As DataSet = New DataSet
        Dim ts As DataGridTableStyle = New DataGridTableStyle
        Dim cs As DataGridTextBoxColumn = New DataGridTextBoxColumn
        Try
            ' VB's Not binds looser than =, so this reads as (visit box not empty) And (patient id
            ' box empty). Entering visit number 12 alone gives visitno='12', which excludes 120
            ' and 1234.
            If Not txtpatientid.Text = "" And txtpid.Text = "" Then
                sql = "Select top 150 * from View_SearchPatient"
                sql = sql & " where visitno="
                sql = sql & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "' and "
                sql = sql & " visitdate like "
                sql = sql & "'" & txtdate.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & " doctor like "
                sql = sql & "'" & cmbdoctor.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & " Patientid like "
                sql = sql & "'" & txtpid.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & "PatientName like"
                sql = sql & "'%" & txtpatientname.Text.Trim.Replace("'", "''") & "%' ORDER BY VISITNO DESC"

            ElseIf txtpatientid.Text = "" And Not txtpid.Text = "" Then
                sql = "Select top 150 * from View_SearchPatient"
                sql = sql & " where visitno like "
                sql = sql & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & " visitdate like "
                sql = sql & "'" & txtdate.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & " doctor like "
                sql = sql & "'" & cmbdoctor.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & " Patientid="
                sql = sql & "'" & txtpid.Text.Trim.Replace("'", "''") & "' and "
                sql = sql & "PatientName like"
                sql = sql & "'%" & txtpatientname.Text.Trim.Replace("'", "''") & "%' ORDER BY VISITNO DESC"
            Else
                sql = "Select top 150 * from View_SearchPatient"
                sql = sql & " where  visitno like "
                sql = sql & "'" & txtpatientid.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & " visitdate like "
                sql = sql & "'" & txtdate.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & " doctor like "
                sql = sql & "'" & cmbdoctor.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & " Patientid like "
                sql = sql & "'" & txtpid.Text.Trim.Replace("'", "''") & "%' and "
                sql = sql & "PatientName like"
                sql = sql & "'%" & txtpatientname.Text.Trim.Replace("'", "''") & "%' ORDER BY VISITNO DESC"
            End If
            ds = objsqlhelper.funselectstatement(sql, "table1")

            Dim i As Integer
            ' Same column setup as procfindpatientdetails; keep the two visible-column lists in
            ' step.
            grdpatientdetails.DataSource = ds.Tables(0)
            grdpatientdetails.Columns(1).Width = 120
            For i = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            Next i
            ' The view's own spelling: Mono looks grid columns up by name with case.
            grdpatientdetails.Columns("visitno").Visible = True
            grdpatientdetails.Columns("VisitDate").Visible = True
            grdpatientdetails.Columns("Patientid").Visible = True
            grdpatientdetails.Columns("PatientName").Visible = True
            grdpatientdetails.Columns("RegDate").Visible = True
            grdpatientdetails.Columns("doctor").Visible = True
            grdpatientdetails.Columns("visittime").Visible = True
            grdpatientdetails.Columns("status").Visible = True
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnrefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefresh.Click
        Try
            txtpatientid.Text = ""
            txtpatientname.Text = ""
            txtpid.Text = ""
            ' Refresh resets to today's visits and reloads the doctor box after the grid.
            txtdate.Text = Now.ToString("dd-MM-yyyy")
            procfindpatientdetails()
            loaddoctor()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Searches on every keystroke in the name box: any doctor text sends it to the doctor-filtered
    ''' loadgrid, otherwise to procfindpatientdetails. Errors are logged to the errorfile path, not
    ''' shown.
    ''' </summary>
    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        Try
            If Not cmbdoctor.Text = "" Then
                loadgrid()
            ElseIf cmbdoctor.Text = "" Then
                procfindpatientdetails()
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile(ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
        End Try

    End Sub
    Private Sub txtpatientid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientid.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                loadgrid()
                ' With no matching rows, Rows(0) throws and the catch skips focusing the grid, so
                ' the cursor stays in the box.
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtpid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpid.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                loadgrid()
                ' Enter in the patient id box behaves like Enter in the visit number box.
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdate.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                loadgrid()
                ' Enter in the date box runs the same search and moves to the first row.
                grdpatientdetails.Rows(0).Selected = True
                grdpatientdetails.Focus()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
