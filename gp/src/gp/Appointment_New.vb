' Books, edits and lists clinic appointments, and lists follow-up visits due in a date range. On
' load the form clears its fields, proposes the next appointment number as MAX(aptid)+1, fills the
' doctor and referrer lists, shows today's appointments and follow-ups, and records in smsflag
' whether an SMS login exists. Save looks up the number in txtappno: if an appointment with that
' aptid exists it is updated, otherwise a new row is inserted. Clicking an appointment row loads
' it back into the fields, so the next save updates it. The follow-up grid's add button copies a
' patient's master data and latest height and weight into the fields for a new follow-up booking.
Imports System.Data.SqlClient
Imports System.Net
Imports WinMessage
Imports gp.vellenix.Data.SqlHelper

Namespace gp
Public Class Appointment_New
    ''' <summary>
    ''' Three separate helper instances. Only objsqlhelper's connection is opened on demand here and
    ''' closed in FormClosed. objshelper's connection serves the follow-up, availability and
    ''' row-load queries, and sqlhe runs only the holiday lookup in ButtonSave_Click.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    Dim sqlhe As New vellenix.Data.SqlHelper
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Set by agecalucalation from the birth date and today's date; only its Years value is read in
    ''' this form.
    ''' </summary>
    Public fage As Age
    ''' <summary>
    ''' Set by checksmsaccount during Load: 0 when the username of smslogin row id 1 is empty, 1
    ''' when it has text. It keeps its previous value when that lookup throws.
    ''' </summary>
    Public smsflag As Integer
    ''' <summary>
    ''' Each guarded action passes the user name shown in MDIMain.lbluname plus a permission name to
    ''' this checker.
    ''' </summary>
    Dim permissions As New PermissionCheck

    ''' <summary>
    ''' Opens patient registration as a modal dialog, but only for users with the
    ''' PatientRegistration permission. PatientReg's p1 and s1 are set before ShowDialog. Any
    ''' exception is swallowed silently.
    ''' </summary>
    Private Sub ButtonNew_Click(sender As Object, e As EventArgs) Handles ButtonNew.Click
        Try
            If (permissions.ChkUserPermission(MDIMain.lbluname.Text, "PatientRegistration", "true")) Then
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                PatientReg.p1 = 0
                PatientReg.s1 = 2
                PatientReg.ShowDialog()
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Decides smsflag from the smslogin row with id 1. When that row is missing, Rows(0) throws,
    ''' the catch swallows it and smsflag is left as it was. A NULL username turns into "" through
    ''' ToString and so counts as no account. The function returns no value.
    ''' </summary>
    Function checksmsaccount()
        Dim dtaset As SqlDataAdapter
        Dim ds As DataSet
        Dim cnt As Integer

        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If

            dtaset = New SqlDataAdapter
            ds = New DataSet
            ds.Clear()
            dtaset = New SqlDataAdapter("Select username from smslogin where id=1 ", objsqlhelper.con)
            dtaset.Fill(ds)
            cnt = 0


            ' A username of "" gives 0, anything else gives 1. The password column is not checked
            ' here.
            If ds.Tables(0).Rows(0).Item("username").ToString() = "" Then
                smsflag = 0
            Else
                smsflag = 1
            End If

        Catch ex As Exception

        End Try

    End Function


    ''' <summary>
    ''' The connection is closed before disposing so that the helper's connection is not left open
    ''' once the form is gone. After Dispose this form instance cannot be shown again.
    ''' </summary>
    Private Sub Appointment_New_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        objsqlhelper.con.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Function keys run the same handlers as the buttons. F1 opens new registration, F2 saves, F3
    ''' opens the patient finder, F4 opens the Appointment dialog through ButtonClose_Click, and F5
    ''' closes the form through Button1_Click. F6 opens MR master, F7 opens the receipt, F8 opens
    ''' quick SMS, F9 opens today's prescriptions, and Esc closes. The KeyEventArgs is passed as
    ''' sender because those handlers ignore both arguments.
    ''' </summary>
    Private Sub Appointment_New_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.F1 Then
                ButtonNew_Click(e, e)
            ElseIf e.KeyCode = Keys.F2 Then
                ButtonSave_Click(e, e)
            ElseIf e.KeyCode = Keys.F3 Then
                ButtonRegPatient_Click(e, e)
            ElseIf e.KeyCode = Keys.F4 Then
                ButtonClose_Click(e, e)
            ElseIf e.KeyCode = Keys.F5 Then
                Button1_Click(e, e)
            ElseIf e.KeyCode = Keys.F6 Then
                Button2_Click(e, e)
            ElseIf e.KeyCode = Keys.Escape Then
                Me.Close()
            ElseIf e.KeyCode = Keys.F7 Then
                ButtonReceipt_Click(e, e)
            ElseIf e.KeyCode = Keys.F9 Then
                ButtonTodayRx_Click(e, e)
            ElseIf e.KeyCode = Keys.F8 Then
                ButtonQuickSMS_Click(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Order matters. clear() resets the four range pickers to today before bindgridview and
    ''' loadfollowup read their text, so the form opens on today's appointments and follow-ups.
    ''' getnewid refills txtappno after clear() has emptied it. An error stops the remaining steps
    ''' and is shown as a message.
    ''' </summary>
    Private Sub Appointment_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            clear()
            getnewid()
            filldoctor()
            fillreference()
            dgvappointment.Rows.Clear()
            bindgridview()
            loadfollowup()
            checksmsaccount()
            txtname.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the booking fields for a fresh entry. txtampm and cmbdoctor's selection are not
    ''' touched here. Unchecking dtpbirthdt makes the next save store an empty birth date. Emptying
    ''' lblpatientid means saving is refused until a patient is chosen again.
    ''' </summary>
    Sub clear()
        Try
            txtappno.Text = ""
            txtname.Text = ""
            cmbgender.Text = ""
            txtage.Text = ""
            dtpbirthdt.Checked = False

            ' By Value: Mono's picker reads Text only in its own display format, not a date's text with its time.
            dtpapt.Value = Date.Now
            ' Both appointment-range pickers and both follow-up pickers go to today, so a range
            ' query right after this covers just the current day.
            dgvaptdate.Value = Date.Now
            dgvaptto.Value = Date.Now
            Followdate.Value = Date.Now
            Followto.Value = Date.Now
            txtaptime.Text = ""
            txtaptfor.Text = ""
            txtaddress.Text = ""
            txtarea.Text = ""
            txtcontact.Text = ""
            cmbaptstatus.Text = ""
            cmbrefby.Text = ""
            cmbaptdoctor.Text = ""
            cmbcitytownvillage.Text = ""
            lblpatientid.Text = ""
            txtheight.Text = ""
            txtweight.Text = ""
            txtpressure.Text = ""
            txtplus.Text = ""
            txttemprature.Text = ""
            txtresp.Text = ""
            txtrbs.Text = ""
            ComboBoxAppointType.Text = ""

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Proposes the next appointment number. For example, if the largest aptid is 41, txtappno
    ''' shows 42. On an empty table the scalar is DBNull, the conversion fails and the catch puts 1.
    ''' The INSERT in ButtonSave_Click does not send aptid, so this number only steers save between
    ''' update and insert.
    ''' </summary>
    Function getnewid()
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If

            Dim cmd As New SqlCommand
            cmd = New SqlCommand("Select MAX(aptid) from appointment")
            cmd.Connection = objsqlhelper.con
            Dim id As String
            id = cmd.ExecuteScalar
            txtappno.Text = CInt(id) + 1

        Catch ex As Exception
            txtappno.Text = 1
        End Try

    End Function

    ''' <summary>
    ''' Reads the defaultdata row for the logged-in user. "All" loads every doctor into the three
    ''' doctor combos; any other value loads just that one name. No defaultdata row counts as "All".
    ''' </summary>
    Function filldoctor()
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Dim cnt As Integer
        Try
            dta = New SqlDataAdapter
            ds = New DataSet
            dta = New SqlDataAdapter("select * from defaultdata where username=@username", objsqlhelper.con)
            dta.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ds.Clear()
            dta.Fill(ds)

            ' The OrElse keeps Rows(0) from being read when the user has no defaultdata row, which
            ' would otherwise throw.
            If ds.Tables(0).Rows.Count = 0 OrElse ds.Tables(0).Rows(0).Item("defaultdr").ToString = "All" Then
                ' ds.Clear empties the defaultdata rows but keeps the table, so this Fill adds the
                ' name column to the same Tables(0). The loop then reads only that column.
                dta = New SqlDataAdapter("Select name from doctmast order by name asc", objsqlhelper.con)
                ds.Clear()
                dta.Fill(ds)
                cmbdoctor.Items.Clear()
                cmbaptdoctor.Items.Clear()
                cmbdrfollow.Items.Clear()
                ' The same sorted names go into all three combos: booking, appointment search and
                ' follow-up search.
                For cnt = 0 To ds.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(ds.Tables(0).Rows(cnt).Item("name"))
                    cmbaptdoctor.Items.Add(ds.Tables(0).Rows(cnt).Item("name"))
                    cmbdrfollow.Items.Add(ds.Tables(0).Rows(cnt).Item("name"))
                Next
            Else
                cmbdoctor.Items.Clear()
                cmbaptdoctor.Items.Clear()
                cmbdrfollow.Items.Clear()
                ' A single default doctor fills each combo with just that name, so searches and
                ' bookings are limited to it. The name is not checked against doctmast.
                cmbdoctor.Items.Add(ds.Tables(0).Rows(0).Item("defaultdr").ToString)
                cmbaptdoctor.Items.Add(ds.Tables(0).Rows(0).Item("defaultdr").ToString)
                cmbdrfollow.Items.Add(ds.Tables(0).Rows(0).Item("defaultdr").ToString)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Loads referrer names in ascending order into cmbrefby. Errors are swallowed and leave the
    ''' list as it was.
    ''' </summary>
    Function fillreference()
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Dim cnt As Integer

        Try
            dta = New SqlDataAdapter
            ds = New DataSet
            dta = New SqlDataAdapter("Select name from refmast order by name asc", objsqlhelper.con)
            dta.Fill(ds)
            ' Items cannot be changed while the combo is data-bound, so any DataSource is dropped
            ' before Items.Clear.
            cmbrefby.DataSource = Nothing
            cmbrefby.Items.Clear()
            For cnt = 0 To ds.Tables(0).Rows.Count - 1
                cmbrefby.Items.Add(ds.Tables(0).Rows(cnt).Item("name"))
            Next

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' ToShortDateString followed by the implicit conversion back to Date drops the time of day.
    ''' Age therefore sees both dates at midnight, formatted and parsed in the current culture. Only
    ''' the whole years are written to txtage, and any failure leaves the age box unchanged.
    ''' </summary>
    Sub agecalucalation()
        Dim fromdt, todt As Date
        Try
            fromdt = dtpbirthdt.Value.ToShortDateString
            todt = Now.ToShortDateString
            fage = New Age(fromdt, todt)
            txtage.Text = fage.Years
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the age each time focus leaves the birth-date picker. The picker holds a Value
    ''' even when unchecked, so the age is refreshed in that case too.
    ''' </summary>
    Private Sub dtpbirthdt_Leave(sender As Object, e As EventArgs) Handles dtpbirthdt.Leave
        Try
            agecalucalation()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' True only when name, doctor and appointment number are filled and the time box is not "  :".
    ''' "  :" is what the masked time box gives back when no digit has been typed. A partly typed
    ''' time such as "1 :" passes. An exception falls through to the Boolean default, False.
    ''' </summary>
    Function require() As Boolean
        Dim app As String
        Try
            If txtname.Text = "" Or cmbdoctor.Text = "" Or txtappno.Text = "" Then
                Return False
            End If
            app = txtaptime.Text
            If app = "  :" Then
                Return False
            Else
                Return True
            End If


        Catch ex As Exception

        End Try

    End Function

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Try
            ' Saving needs the Appointment save permission. Without it only the administrator
            ' message appears.
            If permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "Appointment", "True", "True") Then
                ' Within this file lblpatientid gets a value only from fillapptdata and
                ' ButtonAddAppoint, and clear() empties it.
                If lblpatientid.Text = "" Then
                    MessageBox.Show("Please select patient from registered patient list then save appointment")
                    Exit Sub
                End If
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                dta = New SqlDataAdapter
                ds = New DataSet
                ' Checks whether an appointment numbered as in txtappno exists. After Load
                ' proposes 42 with no such row, save inserts. After clicking grid row 17, the box
                ' reads 17 and save updates that row.
                dta = New SqlDataAdapter("select aptid from appointment where aptid=@aptid", objsqlhelper.con)
                dta.SelectCommand.Parameters.AddWithValue("@aptid", txtappno.Text)
                ds.Clear()
                dta.Fill(ds)

                ' The required-field check comes before the holiday check, so a blank form gets
                ' the blank-field message. Slot clashes are checked in txtaptime_Leave rather than
                ' here.
                If require() = True Then
                    ' The date is refused when the holiday lookup returns exactly the picker's
                    ' text. A match therefore needs leavedate stored in the same text format the
                    ' picker shows.
                    If sqlhe.getsingle("select leavedate from holidaymaster where leavedate='" & dtpapt.Text & "'") = dtpapt.Text Then
                        MsgBox("There is a holiday on appointment date. Please choose other appointment date.")
                        Exit Sub
                    End If
                    If ds.Tables(0).Rows.Count > 0 Then
                        Try
                            Dim cmd As New SqlCommand
                            Dim bd, newold As String
                            Try
                                ' A checked picker stores its display text as the birth date, and
                                ' an unchecked one stores "".
                                If dtpbirthdt.Checked = True Then
                                    bd = dtpbirthdt.Text
                                ElseIf dtpbirthdt.Checked = False Then
                                    bd = ""
                                End If
                                If lblpatientid.Text <> "" Then
                                    newold = "Old"
                                Else
                                    newold = "New"
                                End If
                            Catch ex As Exception

                            End Try
                            Dim sql As String = "UPDATE [appointment]  SET " +
                                                                "[pname] =@pname" +
                                                            ",[gnender] =@gnender" +
                                                            ",[birthdate] = @birthdate" +
                                                            ",[age] = @age" +
                                                            ",[address] = @address" +
                                                            ",[area] = @area" +
                                                            ",[city] = @city" +
                                                            ",[contact] = @contact" +
                                                            ",[refby] = @refby" +
                                                            ",[aptdate] = @aptdate" +
                                                            ",[apttime] = @apttime" +
                                                            ",[apttime1] = @apttime1" +
                                                            ",[aptfor] = @aptfor" +
                                                            ",[doctor] = @doctor" +
                                                            ",[aptstatus] = @aptstatus" +
                                                            ",[neworold]=@neworold" +
                                                            ",[pid] = @pid" +
                                                            ",[height] = @height" +
                                                            ",[weight] = @weight" +
                                                            ",[bp] = @bp" +
                                                            ",[pulse] = @pulse" +
                                                            ",[temp] = @temp" +
                                                            ",[respiratory] = @respiratory" +
                                                            ",[rbs] = @rbs" +
                                                         " WHERE aptid=@aptid"
                            Try
                                ' The UPDATE runs only after the user answers Yes. No leaves the
                                ' row unchanged and shows nothing further.
                                If ClsWinMessage.ShowWinMessage("Do you want to update the appointment? ", "Appointment", MessageBoxIcon.Information, MessageBoxButtons.YesNo, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                                    cmd = New SqlCommand(sql, objsqlhelper.con)
                                    cmd.Parameters.AddWithValue("@pname", txtname.Text)
                                    cmd.Parameters.AddWithValue("@gnender", cmbgender.Text)
                                    ' Every value is bound as text through AddWithValue, so any
                                    ' conversion to the columns' types happens on the server.
                                    cmd.Parameters.AddWithValue("@birthdate", If(bd, ""))
                                    cmd.Parameters.AddWithValue("@age", txtage.Text)
                                    cmd.Parameters.AddWithValue("@address", txtaddress.Text)
                                    cmd.Parameters.AddWithValue("@area", txtarea.Text)
                                    cmd.Parameters.AddWithValue("@city", cmbcitytownvillage.Text)
                                    cmd.Parameters.AddWithValue("@contact", txtcontact.Text)
                                    cmd.Parameters.AddWithValue("@refby", cmbrefby.Text)
                                    ' The date is stored as the picker's text. The range queries
                                    ' parse it with style 105 (dd-mm-yyyy), so the picker's
                                    ' display format has to match or those queries fail.
                                    cmd.Parameters.AddWithValue("@aptdate", dtpapt.Text)
                                    cmd.Parameters.AddWithValue("@apttime", txtaptime.Text)
                                    cmd.Parameters.AddWithValue("@apttime1", txtampm.Text)
                                    cmd.Parameters.AddWithValue("@aptfor", txtaptfor.Text)
                                    cmd.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                                    cmd.Parameters.AddWithValue("@aptstatus", cmbaptstatus.Text)
                                    cmd.Parameters.AddWithValue("@neworold", ComboBoxAppointType.Text)
                                    ' pid and aptid travel as the label's and box's text.
                                    cmd.Parameters.AddWithValue("@pid", lblpatientid.Text)
                                    cmd.Parameters.AddWithValue("@height", txtheight.Text)
                                    cmd.Parameters.AddWithValue("@weight", txtweight.Text)
                                    cmd.Parameters.AddWithValue("@bp", txtpressure.Text)
                                    cmd.Parameters.AddWithValue("@pulse", txtplus.Text)
                                    cmd.Parameters.AddWithValue("@temp", txttemprature.Text)
                                    cmd.Parameters.AddWithValue("@respiratory", txtresp.Text)
                                    cmd.Parameters.AddWithValue("@rbs", txtrbs.Text)
                                    cmd.Parameters.AddWithValue("@aptid", txtappno.Text)
                                    ' On success the grid is rebuilt for the current range. The
                                    ' form fields keep their values.
                                    cmd.ExecuteNonQuery()
                                    bindgridview()
                                    MessageBox.Show("Updated Successfully")
                                End If
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try

                        Catch ex As Exception

                        End Try
                    Else
                        Try
                            Dim cmd As New SqlCommand
                            Dim bd, newold As String
                            If dtpbirthdt.Checked = True Then
                                bd = dtpbirthdt.Text
                            ElseIf dtpbirthdt.Checked = False Then
                                bd = ""
                            End If
                            If lblpatientid.Text <> "" Then
                                newold = "Old"
                            Else
                                newold = "New"
                            End If
                            Try
                                ' aptid is not in the column list, so the database supplies the
                                ' new row's id.
                                Dim sql As String = "INSERT INTO [appointment]([doctor],[pname],[gnender],[birthdate],[age],[address],[area],[city],[contact],[refby],[aptdate],[apttime],[apttime1],[aptfor],[aptstatus],[neworold],[pid],[height],[weight],[bp],[pulse],[temp],[respiratory],[rbs])" +
                                  " VALUES (@doctor,@pname,@gnender,@birthdate,@age,@address,@area,@city,@contact,@refby,@aptdate,@apttime,@apttime1,@aptfor,@aptstatus,@neworold,@pid,@height,@weight,@bp,@pulse,@temp,@respiratory,@rbs)"
                                cmd = New SqlCommand(sql, objsqlhelper.con)
                                cmd.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                                cmd.Parameters.AddWithValue("@pname", txtname.Text)
                                cmd.Parameters.AddWithValue("@gnender", cmbgender.Text)
                                cmd.Parameters.AddWithValue("@birthdate", If(bd, ""))
                                cmd.Parameters.AddWithValue("@age", txtage.Text)
                                cmd.Parameters.AddWithValue("@address", txtaddress.Text)
                                cmd.Parameters.AddWithValue("@area", txtarea.Text)
                                cmd.Parameters.AddWithValue("@city", cmbcitytownvillage.Text)
                                cmd.Parameters.AddWithValue("@contact", txtcontact.Text)
                                cmd.Parameters.AddWithValue("@refby", cmbrefby.Text)
                                cmd.Parameters.AddWithValue("@aptdate", dtpapt.Text)
                                cmd.Parameters.AddWithValue("@apttime", txtaptime.Text)
                                cmd.Parameters.AddWithValue("@apttime1", txtampm.Text)
                                cmd.Parameters.AddWithValue("@aptfor", txtaptfor.Text)
                                cmd.Parameters.AddWithValue("@aptstatus", cmbaptstatus.Text)
                                cmd.Parameters.AddWithValue("@neworold", ComboBoxAppointType.Text)
                                cmd.Parameters.AddWithValue("@pid", lblpatientid.Text)
                                cmd.Parameters.AddWithValue("@height", txtheight.Text)
                                cmd.Parameters.AddWithValue("@weight", txtweight.Text)
                                cmd.Parameters.AddWithValue("@bp", txtpressure.Text)
                                cmd.Parameters.AddWithValue("@pulse", txtplus.Text)
                                cmd.Parameters.AddWithValue("@temp", txttemprature.Text)
                                cmd.Parameters.AddWithValue("@respiratory", txtresp.Text)
                                cmd.Parameters.AddWithValue("@rbs", txtrbs.Text)
                                ' txtappno is not advanced after the insert. A second save looks
                                ' that number up again: it updates if the new row got that id, and
                                ' otherwise inserts another row.
                                cmd.ExecuteNonQuery()
                                bindgridview()
                                MessageBox.Show("Saved Successfully")

                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try

                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If

                Else
                    ' The message lists the three checks that require() makes, though require()
                    ' also tests the appointment number.
                    MsgBox("Following fields are not left blank [PatientName, Doctor, Appointment Time]")

                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sends the appointment details as an SMS through an HTTP GET to a gateway. The account name
    ''' and password come from smslogin row id 1. A missing row, a failed request or an HTTP error
    ''' status raises an exception, which is shown as a message.
    ''' </summary>
    Sub sendsms()
        Dim cstring, txtmsg As String
        If objsqlhelper.con.State = ConnectionState.Closed Then
            objsqlhelper.con.Open()
        End If
        Dim myHttpWebRequest As HttpWebRequest
        Dim myHttpWebResponse As HttpWebResponse = Nothing
        Try
            Dim dta As SqlDataAdapter
            Dim ds As DataSet
            dta = New SqlDataAdapter
            ds = New DataSet
            ds.Clear()
            dta = New SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
            dta.Fill(ds)
            Dim cnt As Integer = 0

            If ds.Tables(0).Rows(0).Item("username").ToString() = "" Then
                MessageBox.Show("SMS Account is not activated yet")
            Else

                ' Each variable part is passed through Uri.EscapeDataString so that spaces,
                ' ampersands and similar characters cannot break the query string. The message
                ' carries the patient name, the picker's date text and the time with its A.M./P.M.
                ' part.
                txtmsg = "http://enterprise.smsgupshup.com" & "/GatewayAPI/rest?method=SendMessage&send_to=" & Uri.EscapeDataString(txtcontact.Text) & "&msg=" & Uri.EscapeDataString("Dear, " & txtname.Text & ". Your appointment is on dt" & dtpapt.Text & " and time: " & txtaptime.Text & " " & txtampm.Text) & "&msg_type=TEXT&userid=" & Uri.EscapeDataString(ds.Tables(0).Rows(0).Item("username").ToString()) & "&auth_scheme=plain&password=" & Uri.EscapeDataString(ds.Tables(0).Rows(0).Item("password").ToString()) & "&v=1.1&format=text"

                cstring = txtmsg
                myHttpWebRequest = CType(WebRequest.Create(cstring), HttpWebRequest)
                ' GetResponse sends the request and waits for the reply. The status description is
                ' then shown to the user.
                myHttpWebResponse = CType(myHttpWebRequest.GetResponse(), HttpWebResponse)
                MessageBox.Show("Response:  " + myHttpWebResponse.StatusDescription + " : SMS is sent.")
                myHttpWebResponse.Close()
            End If



        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the appointment grid for the dates in dgvaptdate..dgvaptto, both ends included, newest
    ''' aptid first. Both the stored aptdate text and the picker text are parsed with style 105. One
    ''' stored date that fails to parse makes the whole query fail, and the error is shown.
    ''' </summary>
    Sub bindgridview()
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Dim cnt, cnt1 As Integer
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            dta = New SqlDataAdapter
            ds = New DataSet
            ds.Clear()
            dta = New SqlDataAdapter("Select aptid,pname,neworold,apttime,apttime1,doctor,aptdate,aptfor from appointment where convert(datetime,aptdate,105) between convert(datetime,@fromdt,105) and convert(datetime,@todt,105) order by aptid desc", objsqlhelper.con)
            dta.SelectCommand.Parameters.AddWithValue("@fromdt", dgvaptdate.Text.Trim())
            dta.SelectCommand.Parameters.AddWithValue("@todt", dgvaptto.Text.Trim)
            dta.Fill(ds)
            ' The grid is emptied first so that Rows(cnt) lines up with result row cnt.
            dgvappointment.Rows.Clear()

            ' The serial in todayno counts down from the row total. For example, three rows with
            ' aptids 9, 7 and 5 get numbers 3, 2 and 1, so the oldest booking in the range is 1.
            cnt1 = ds.Tables(0).Rows.Count
            For cnt = 0 To ds.Tables(0).Rows.Count - 1
                dgvappointment.Rows.Add()
                dgvappointment.Rows(cnt).Cells("todayno").Value = cnt1
                dgvappointment.Rows(cnt).Cells("aptid").Value = ds.Tables(0).Rows(cnt).Item("aptid").ToString
                dgvappointment.Rows(cnt).Cells("patientname").Value = ds.Tables(0).Rows(cnt).Item("pname").ToString
                dgvappointment.Rows(cnt).Cells("newold").Value = ds.Tables(0).Rows(cnt).Item("neworold").ToString
                dgvappointment.Rows(cnt).Cells("time").Value = ds.Tables(0).Rows(cnt).Item("apttime").ToString
                ' The dur column holds apttime1, the same value that save writes from txtampm.
                dgvappointment.Rows(cnt).Cells("dur").Value = ds.Tables(0).Rows(cnt).Item("apttime1").ToString
                dgvappointment.Rows(cnt).Cells("doctor").Value = ds.Tables(0).Rows(cnt).Item("doctor").ToString
                dgvappointment.Rows(cnt).Cells("aptfor").Value = ds.Tables(0).Rows(cnt).Item("aptfor").ToString
                cnt1 = cnt1 - 1
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form; F5 does the same.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the Appointment form as a modal dialog over this one. Despite the button name it does
    ''' not close this form.
    ''' </summary>
    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Try
            Appointment.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the patient finder as a modal dialog; F3 does the same.
    ''' </summary>
    Private Sub ButtonRegPatient_Click(sender As Object, e As EventArgs) Handles ButtonRegPatient.Click
        Try
            Find_Patient.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same listing as bindgridview, with an added filter on cmbaptdoctor when a doctor is chosen.
    ''' Unlike bindgridview it leaves the aptfor column empty and swallows errors without a message.
    ''' The countdown numbering is the same.
    ''' </summary>
    Private Sub ButtonSearch_Click(sender As Object, e As EventArgs) Handles ButtonSearch.Click
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Dim cnt, cnt1 As Integer

        Dim dtapt As SqlDataAdapter
        Dim dsapt As DataSet
        Dim cntapt, cnt1apt As Integer

        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If

            ' An empty doctor box lists every doctor's appointments in the range.
            If cmbaptdoctor.Text <> "" Then
                dta = New SqlDataAdapter
                ds = New DataSet
                ds.Clear()
                dta = New SqlDataAdapter("Select aptid,pname,neworold,apttime,apttime1,doctor,aptdate from appointment where convert(datetime,aptdate,105) between convert(datetime,@fromdt,105) and convert(datetime,@todt,105) and doctor=@doctor order by aptid desc", objsqlhelper.con)
                dta.SelectCommand.Parameters.AddWithValue("@fromdt", dgvaptdate.Text.Trim())
                dta.SelectCommand.Parameters.AddWithValue("@todt", dgvaptto.Text.Trim)
                dta.SelectCommand.Parameters.AddWithValue("@doctor", cmbaptdoctor.Text)
                dta.Fill(ds)
                dgvappointment.Rows.Clear()

                cnt1 = ds.Tables(0).Rows.Count
                For cnt = 0 To ds.Tables(0).Rows.Count - 1
                    dgvappointment.Rows.Add()
                    dgvappointment.Rows(cnt).Cells("todayno").Value = cnt1
                    dgvappointment.Rows(cnt).Cells("aptid").Value = ds.Tables(0).Rows(cnt).Item("aptid").ToString
                    dgvappointment.Rows(cnt).Cells("patientname").Value = ds.Tables(0).Rows(cnt).Item("pname").ToString
                    dgvappointment.Rows(cnt).Cells("newold").Value = ds.Tables(0).Rows(cnt).Item("neworold").ToString
                    dgvappointment.Rows(cnt).Cells("time").Value = ds.Tables(0).Rows(cnt).Item("apttime").ToString
                    dgvappointment.Rows(cnt).Cells("dur").Value = ds.Tables(0).Rows(cnt).Item("apttime1").ToString
                    dgvappointment.Rows(cnt).Cells("doctor").Value = ds.Tables(0).Rows(cnt).Item("doctor").ToString
                    cnt1 = cnt1 - 1
                Next
            Else
                dtapt = New SqlDataAdapter
                dsapt = New DataSet
                dsapt.Clear()
                dtapt = New SqlDataAdapter("Select aptid,pname,neworold,apttime,apttime1,doctor,aptdate from appointment where convert(datetime,aptdate,105) between convert(datetime,@fromdt,105) and convert(datetime,@todt,105) order by aptid desc", objsqlhelper.con)
                dtapt.SelectCommand.Parameters.AddWithValue("@fromdt", dgvaptdate.Text.Trim())
                dtapt.SelectCommand.Parameters.AddWithValue("@todt", dgvaptto.Text.Trim)
                dtapt.Fill(dsapt)
                dgvappointment.Rows.Clear()

                cnt1apt = dsapt.Tables(0).Rows.Count
                For cntapt = 0 To dsapt.Tables(0).Rows.Count - 1
                    dgvappointment.Rows.Add()
                    dgvappointment.Rows(cntapt).Cells("todayno").Value = cnt1apt
                    dgvappointment.Rows(cntapt).Cells("aptid").Value = dsapt.Tables(0).Rows(cntapt).Item("aptid").ToString
                    dgvappointment.Rows(cntapt).Cells("patientname").Value = dsapt.Tables(0).Rows(cntapt).Item("pname").ToString
                    dgvappointment.Rows(cntapt).Cells("newold").Value = dsapt.Tables(0).Rows(cntapt).Item("neworold").ToString
                    dgvappointment.Rows(cntapt).Cells("time").Value = dsapt.Tables(0).Rows(cntapt).Item("apttime").ToString
                    dgvappointment.Rows(cntapt).Cells("dur").Value = dsapt.Tables(0).Rows(cntapt).Item("apttime1").ToString
                    dgvappointment.Rows(cntapt).Cells("doctor").Value = dsapt.Tables(0).Rows(cntapt).Item("doctor").ToString
                    cnt1apt = cnt1apt - 1
                Next
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the range to today and reloads through bindgridview, which ignores the doctor filter.
    ''' The doctor box keeps its text for the next search.
    ''' </summary>
    Private Sub ButtonClear_Click(sender As Object, e As EventArgs) Handles ButtonClear.Click
        Try
            dgvaptdate.Value = Date.Now
            dgvaptto.Value = Date.Now
            bindgridview()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists visits whose follow-up date falls within Followdate..Followto, both parsed with style
    ''' 105. Each row makes two more lookups in patientmast, one for the name and one for the
    ''' contact, so N visits cost 2N extra queries. lblfollowtotal then shows the grid's row count.
    ''' </summary>
    Sub loadfollowup()
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Dim cnt As Integer
        Try
            dta = New SqlDataAdapter
            ds = New DataSet
            ds.Clear()
            dgvfollowup.Rows.Clear()
            dta = New SqlDataAdapter("Select * from visitdetails where convert(datetime,Followupdt,105) between convert(datetime,@fromdt,105) and convert(datetime,@todt,105)", objshelper.con)
            dta.SelectCommand.Parameters.AddWithValue("@fromdt", Followdate.Text)
            dta.SelectCommand.Parameters.AddWithValue("@todt", Followto.Text)
            dta.Fill(ds)

            For cnt = 0 To ds.Tables(0).Rows.Count - 1
                dgvfollowup.Rows.Add()
                dgvfollowup.Rows(cnt).Cells("visitno").Value = ds.Tables(0).Rows(cnt).Item("id")
                dgvfollowup.Rows(cnt).Cells("patientid").Value = ds.Tables(0).Rows(cnt).Item("patientid")
                dgvfollowup.Rows(cnt).Cells("visitdate").Value = ds.Tables(0).Rows(cnt).Item("Visitdate")
                ' The patient id is joined into the lookup text, so the query is built fresh for
                ' every row.
                dgvfollowup.Rows(cnt).Cells("pname").Value = objshelper.getdata("select patientname from patientmast where id=" & ds.Tables(0).Rows(cnt).Item("patientid"), "Patientname", 0, 0)
                dgvfollowup.Rows(cnt).Cells("contactno").Value = objshelper.getdata("select contactno from patientmast where id=" & ds.Tables(0).Rows(cnt).Item("patientid"), "contactno", 0, 0)
                dgvfollowup.Rows(cnt).Cells("dr").Value = ds.Tables(0).Rows(cnt).Item("doctor")
                dgvfollowup.Rows(cnt).Cells("followvisitdate").Value = ds.Tables(0).Rows(cnt).Item("Followupdt")
            Next
            lblfollowtotal.Text = dgvfollowup.Rows.Count
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as loadfollowup, plus a filter on cmbdrfollow when a doctor is chosen. Each search
    ''' branch clears the grid before filling it, and the total label is refreshed after either
    ''' branch.
    ''' </summary>
    Private Sub ButtonFollowSearch_Click(sender As Object, e As EventArgs) Handles ButtonFollowSearch.Click
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Dim cnt As Integer

        Dim dta1 As SqlDataAdapter
        Dim ds1 As DataSet
        Dim cnt1 As Integer

        Try
            If cmbdrfollow.Text <> "" Then
                dta = New SqlDataAdapter
                ds = New DataSet
                ds.Clear()
                dgvfollowup.Rows.Clear()
                dta = New SqlDataAdapter("Select * from visitdetails where convert(datetime,Followupdt,105) between convert(datetime,@fromdt,105) and convert(datetime,@todt,105) and doctor=@doctor", objshelper.con)
                dta.SelectCommand.Parameters.AddWithValue("@fromdt", Followdate.Text)
                dta.SelectCommand.Parameters.AddWithValue("@todt", Followto.Text)
                dta.SelectCommand.Parameters.AddWithValue("@doctor", cmbdrfollow.Text)
                dta.Fill(ds)

                For cnt = 0 To ds.Tables(0).Rows.Count - 1
                    dgvfollowup.Rows.Add()
                    dgvfollowup.Rows(cnt).Cells("visitno").Value = ds.Tables(0).Rows(cnt).Item("id")
                    dgvfollowup.Rows(cnt).Cells("patientid").Value = ds.Tables(0).Rows(cnt).Item("patientid")
                    dgvfollowup.Rows(cnt).Cells("visitdate").Value = ds.Tables(0).Rows(cnt).Item("Visitdate")
                    dgvfollowup.Rows(cnt).Cells("pname").Value = objshelper.getdata("select patientname from patientmast where id=" & ds.Tables(0).Rows(cnt).Item("patientid"), "Patientname", 0, 0)
                    dgvfollowup.Rows(cnt).Cells("contactno").Value = objshelper.getdata("select contactno from patientmast where id=" & ds.Tables(0).Rows(cnt).Item("patientid"), "contactno", 0, 0)
                    dgvfollowup.Rows(cnt).Cells("dr").Value = ds.Tables(0).Rows(cnt).Item("doctor")
                    dgvfollowup.Rows(cnt).Cells("followvisitdate").Value = ds.Tables(0).Rows(cnt).Item("Followupdt")
                Next
            Else
                dta1 = New SqlDataAdapter
                ds1 = New DataSet
                ds1.Clear()
                dgvfollowup.Rows.Clear()
                dta1 = New SqlDataAdapter("Select * from visitdetails where convert(datetime,Followupdt,105) between convert(datetime,@fromdt,105) and convert(datetime,@todt,105)", objshelper.con)
                dta1.SelectCommand.Parameters.AddWithValue("@fromdt", Followdate.Text)
                dta1.SelectCommand.Parameters.AddWithValue("@todt", Followto.Text)
                dta1.Fill(ds1)

                For cnt1 = 0 To ds1.Tables(0).Rows.Count - 1
                    dgvfollowup.Rows.Add()
                    dgvfollowup.Rows(cnt1).Cells("visitno").Value = ds1.Tables(0).Rows(cnt1).Item("id")
                    dgvfollowup.Rows(cnt1).Cells("patientid").Value = ds1.Tables(0).Rows(cnt1).Item("patientid")
                    dgvfollowup.Rows(cnt1).Cells("visitdate").Value = ds1.Tables(0).Rows(cnt1).Item("Visitdate")
                    dgvfollowup.Rows(cnt1).Cells("pname").Value = objshelper.getdata("select patientname from patientmast where id=" & ds1.Tables(0).Rows(cnt1).Item("patientid"), "Patientname", 0, 0)
                    dgvfollowup.Rows(cnt1).Cells("contactno").Value = objshelper.getdata("select contactno from patientmast where id=" & ds1.Tables(0).Rows(cnt1).Item("patientid"), "contactno", 0, 0)
                    dgvfollowup.Rows(cnt1).Cells("dr").Value = ds1.Tables(0).Rows(cnt1).Item("doctor")
                    dgvfollowup.Rows(cnt1).Cells("followvisitdate").Value = ds1.Tables(0).Rows(cnt1).Item("Followupdt")
                Next
            End If
            lblfollowtotal.Text = dgvfollowup.Rows.Count
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the clash check when the time box loses focus. On a clash, focus is sent back to the
    ''' box before the message appears, so the user is returned there to choose another time.
    ''' </summary>
    Private Sub txtaptime_Leave(sender As Object, e As EventArgs) Handles txtaptime.Leave
        Try
            If checkavailable() = False Then
                txtaptime.Focus()
                MessageBox.Show("This is already alloted. Please choose other appointment time")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Under Mono a click gives a masked box the keyboard only while its form is active, which it
    ''' is not after a dialog such as the patient list, so every key went elsewhere; and it leaves
    ''' the caret where the mouse was, past the places still empty, where every digit is refused.
    ''' So the click focuses the box and puts the caret no further than after its last digit.
    ''' </summary>
    Private Sub txtaptime_Click(sender As Object, e As EventArgs) Handles txtaptime.Click, txtpressure.Click
        ' The implicit cast requires every control wired to this handler to be a MaskedTextBox.
        ' The time box and the pressure box are the two wired here.
        Dim box As MaskedTextBox = sender
        ' LastAssignedPosition is -1 when nothing is typed, which gives 0. For time "12:3", digits
        ' sit at positions 0, 1 and 3, so free is 4.
        Dim free As Integer = box.MaskedTextProvider.LastAssignedPosition + 1
        box.Focus()
        ' The caret moves back only when the click put it beyond free; a click earlier in the text
        ' stays where it is. For example, a caret at 5 in "12:3" goes to 4.
        If box.SelectionStart > free Then box.Select(free, 0)
    End Sub
    ''' <summary>
    ''' Returns False when any appointment on the same date text already has the same time and
    ''' A.M./P.M., whatever the doctor, other than the one loaded (same aptid and patient). It
    ''' starts as True, so any error also yields True.
    ''' </summary>
    Function checkavailable() As Boolean
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Dim cnt As Integer
        Try
            checkavailable = True
            dta = New SqlDataAdapter
            ds = New DataSet
            ' Rows are compared by exact aptdate text. Excluding the row with the same aptid and
            ' pid lets a loaded appointment keep its own slot. For a new booking, the proposed
            ' aptid usually matches no row, so nothing is excluded.
            dta = New SqlDataAdapter("SELECT apttime,apttime1  FROM [appointment] where aptdate=@aptdate and not (aptid=@aptid and pid=@pid)", objshelper.con)
            dta.SelectCommand.Parameters.AddWithValue("@aptdate", dtpapt.Text)
            dta.SelectCommand.Parameters.AddWithValue("@aptid", txtappno.Text)
            dta.SelectCommand.Parameters.AddWithValue("@pid", lblpatientid.Text)
            ds.Clear()
            dta.Fill(ds)
            For cnt = 0 To ds.Tables(0).Rows.Count - 1

                ' Both the time text and the A.M./P.M. text must match. For example, an existing
                ' "10:30" "AM" blocks "10:30" "AM" but not "10:30" "PM".
                If txtaptime.Text = ds.Tables(0).Rows(cnt).Item(0) And txtampm.Text = ds.Tables(0).Rows(cnt).Item(1) Then
                    Return False
                End If
            Next
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Resets the follow-up range to today and reloads it without the doctor filter.
    ''' </summary>
    Private Sub ButtonFollowClear_Click(sender As Object, e As EventArgs) Handles ButtonFollowClear.Click
        Try
            Followdate.Value = Date.Now
            Followto.Value = Date.Now
            loadfollowup()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A click on cell content raises both CellClick and CellContentClick, so the row is loaded
    ''' twice with the same result.
    ''' </summary>
    Private Sub dgvappointment_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvappointment.CellClick
        Try
            fillapptdata()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the full appointment for the grid's current row into the fields. Setting txtappno to
    ''' its aptid makes the next save update that row, and setting lblpatientid lets save pass its
    ''' patient check. An empty aptid cell shows the "Appointment is blank" message instead.
    ''' </summary>
    Sub fillapptdata()
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Try
            If dgvappointment.CurrentRow.Cells("aptid").Value <> "" Then
                dta = New SqlDataAdapter
                ds = New DataSet
                dta = New SqlDataAdapter("select aptid,pname,gnender,birthdate,neworold,age,address,area,city,contact,refby,aptdate,apttime,apttime1,aptfor,doctor,aptstatus,pid,height,weight,bp,pulse,temp,respiratory,rbs from appointment where aptid=@aptid", objshelper.con)
                dta.SelectCommand.Parameters.AddWithValue("@aptid", dgvappointment.CurrentRow.Cells("aptid").Value)
                dta.Fill(ds)

                ' Every column is assigned as it comes back. A NULL in any column throws at that
                ' field, and the catch leaves the later fields holding their previous values.
                txtappno.Text = ds.Tables(0).Rows(0).Item("aptid")
                txtname.Text = ds.Tables(0).Rows(0).Item("pname")
                cmbgender.Text = ds.Tables(0).Rows(0).Item("gnender")
                ' With no stored birth date the picker is disabled and keeps its old value.
                ' Checked is not set here, so whether a later save writes a birth date depends on
                ' the picker's earlier state.
                If (ds.Tables(0).Rows(0).Item("birthdate") <> "") Then
                    dtpbirthdt.Enabled = True
                    dtpbirthdt.Value = ds.Tables(0).Rows(0).Item("birthdate")
                Else
                    dtpbirthdt.Enabled = False
                End If

                txtage.Text = ds.Tables(0).Rows(0).Item("age")
                txtaddress.Text = ds.Tables(0).Rows(0).Item("address")
                txtarea.Text = ds.Tables(0).Rows(0).Item("area")
                cmbcitytownvillage.Text = ds.Tables(0).Rows(0).Item("city")
                txtcontact.Text = ds.Tables(0).Rows(0).Item("contact")
                cmbrefby.Text = ds.Tables(0).Rows(0).Item("refby")
                ' The stored date text is converted to Date using the current culture.
                dtpapt.Value = ds.Tables(0).Rows(0).Item("aptdate")
                txtaptime.Text = ds.Tables(0).Rows(0).Item("apttime")
                txtampm.Text = ds.Tables(0).Rows(0).Item("apttime1")
                txtaptfor.Text = ds.Tables(0).Rows(0).Item("aptfor")
                cmbdoctor.Text = ds.Tables(0).Rows(0).Item("doctor")
                cmbaptstatus.Text = ds.Tables(0).Rows(0).Item("aptstatus")
                ComboBoxAppointType.Text = ds.Tables(0).Rows(0).Item("neworold")

                lblpatientid.Text = ds.Tables(0).Rows(0).Item("pid")
                txtheight.Text = ds.Tables(0).Rows(0).Item("height")
                txtweight.Text = ds.Tables(0).Rows(0).Item("weight")
                txtpressure.Text = ds.Tables(0).Rows(0).Item("bp")
                txtplus.Text = ds.Tables(0).Rows(0).Item("pulse")
                txttemprature.Text = ds.Tables(0).Rows(0).Item("temp")
                txtresp.Text = ds.Tables(0).Rows(0).Item("respiratory")
                txtrbs.Text = ds.Tables(0).Rows(0).Item("rbs")

            Else
                MsgBox("Appointment is blank")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvappointment_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvappointment.CellContentClick
        Try
            fillapptdata()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the referrer master as a modal dialog after setting its which to "APPOINT".
    ''' </summary>
    Private Sub ADDPBOX_Click(sender As Object, e As EventArgs) Handles ADDPBOX.Click
        Try
            frmrefmaster.which = "APPOINT"
            frmrefmaster.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prepares a new follow-up booking for the patient selected in the follow-up grid. getnewid
    ''' runs first, so save inserts rather than updates. The doctor, date and time are left for the
    ''' user. With no selected row, SelectedRows(0) throws and the catch ends the handler after the
    ''' new number has been set.
    ''' </summary>
    Private Sub ButtonAddAppoint_Click(sender As Object, e As EventArgs) Handles ButtonAddAppoint.Click
        Dim dta As SqlDataAdapter
        Dim ds As DataSet
        Try
            getnewid()
            dta = New SqlDataAdapter
            ds = New DataSet

            dta = New SqlDataAdapter("select id,PatientName,gender,age,birthdate,address,area,CityTownVillage,contactno from patientmast where id=@id", objsqlhelper.con)
            dta.SelectCommand.Parameters.AddWithValue("@id", dgvfollowup.SelectedRows(0).Cells("patientid").Value)
            ds.Clear()
            dta.Fill(ds)

            txtname.Text = ds.Tables(0).Rows(0).Item("patientname")
            lblpatientid.Text = ds.Tables(0).Rows(0).Item("id")
            Try
                ' Only MALE, FEMALE and OTHER, after trimming, are carried over. Any other stored
                ' value blanks the gender box.
                If ds.Tables(0).Rows(0).Item("gender").ToString().Trim() = "MALE" Then
                    cmbgender.Text = "MALE"
                ElseIf ds.Tables(0).Rows(0).Item("gender").ToString().Trim() = "FEMALE" Then
                    cmbgender.Text = "FEMALE"
                ElseIf ds.Tables(0).Rows(0).Item("gender").ToString().Trim() = "OTHER" Then
                    cmbgender.Text = "OTHER"
                Else
                    cmbgender.Text = ""
                End If
            Catch ex As Exception

            End Try
            Try
                Dim ch As Boolean = False
                ' A stored birth date fills and enables the picker, and the age is recomputed from
                ' it. Without one, the picker is disabled and the stored age is copied as text.
                If ds.Tables(0).Rows(0).Item("BirthDate").ToString() = "" Then
                    ch = False
                Else
                    ch = True
                End If
                If ch = True Then
                    dtpbirthdt.Enabled = True
                    dtpbirthdt.Text = ds.Tables(0).Rows(0).Item("BirthDate").ToString()
                    agecalucalation()
                Else
                    dtpbirthdt.Enabled = False
                    txtage.Text = ds.Tables(0).Rows(0).Item("age").ToString()
                End If
            Catch ex As Exception

            End Try

            ' Index 5 in this select list is the address column: id, PatientName, gender, age,
            ' birthdate, then address.
            txtaddress.Text = ds.Tables(0).Rows(0).Item(5).ToString()
            txtarea.Text = ds.Tables(0).Rows(0).Item("area").ToString()
            cmbcitytownvillage.Text = ds.Tables(0).Rows(0).Item("CityTownVillage").ToString()
            txtcontact.Text = ds.Tables(0).Rows(0).Item("contactno").ToString()
            ' Marks the booking as a follow-up, and save writes this text to neworold.
            ComboBoxAppointType.Text = "Followup"

            ' Vitals start empty; only height and weight may be refilled below from the patient's
            ' previous appointment.
            txtheight.Text = ""
            txtweight.Text = ""
            txtpressure.Text = ""
            txtplus.Text = ""
            txttemprature.Text = ""
            txtresp.Text = ""
            txtrbs.Text = ""
            Try
                Dim rs As Object
                rs = objshelper.ExecuteScalarValue(strCon, "select max(aptid) from appointment where pid='" & ds.Tables(0).Rows(0).Item("id") & "'")
                ' MAX over no rows is NULL and arrives as DBNull, so a patient with no earlier
                ' appointment keeps empty height and weight.
                If Not rs Is DBNull.Value Then
                    Dim dtapt As SqlDataAdapter
                    Dim dsapt As DataSet
                    dtapt = New SqlDataAdapter
                    dsapt = New DataSet
                    ' The patient's highest aptid is taken as their latest appointment, and its
                    ' height and weight are copied.
                    dtapt = New SqlDataAdapter("select height,weight from appointment where aptid = @aptid", objshelper.con)
                    dtapt.SelectCommand.Parameters.AddWithValue("@aptid", rs)
                    dsapt.Clear()
                    dtapt.Fill(dsapt)
                    If dsapt.Tables(0).Rows.Count > 0 Then
                        txtheight.Text = dsapt.Tables(0).Rows(0).Item("height")
                        txtweight.Text = dsapt.Tables(0).Rows(0).Item("weight")
                    End If
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens a new appointment SMS form as a docked MDI child each time it is clicked, but only for
    ''' users with the SMS permission.
    ''' </summary>
    Private Sub ButtonSMS_Click(sender As Object, e As EventArgs) Handles ButtonSMS.Click

        Try
            If permissions.ChkUserPermission(MDIMain.lbluname.Text, "SMS", "true") Then
                Dim frmsms As New appointmentsms
                frmsms.MdiParent = MDIMain
                frmsms.Dock = DockStyle.Fill
                frmsms.Show()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
                Exit Sub
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a new MR master form as a docked MDI child, with no permission check; F6 does the
    ''' same.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim FormMRMaster As New FormMRMaster
            FormMRMaster.MdiParent = MDIMain
            FormMRMaster.Dock = DockStyle.Fill
            FormMRMaster.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a new OPD receipt form as a docked MDI child, but only for users with the OPDReceipt
    ''' permission; F7 does the same.
    ''' </summary>
    Private Sub ButtonReceipt_Click(sender As Object, e As EventArgs) Handles ButtonReceipt.Click
        Try
            If permissions.ChkUserPermission(MDIMain.lbluname.Text, "OPDReceipt", "true") Then
                Dim opdreceipt As New opdreceipt
                opdreceipt.MdiParent = MDIMain
                opdreceipt.Dock = DockStyle.Fill
                opdreceipt.Show()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
                Exit Sub
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the quick SMS dialog for this appointment once the contact box holds exactly ten
    ''' characters. Len counts characters rather than digits, so only the length is checked.
    ''' PatientRegSMS's which is set to "appointment" before ShowDialog.
    ''' </summary>
    Private Sub ButtonQuickSMS_Click(sender As Object, e As EventArgs) Handles ButtonQuickSMS.Click
        Try
            If txtcontact.Text <> "" Then
                If Len(txtcontact.Text) = 10 Then
                    PatientRegSMS.which = "appointment"
                    PatientRegSMS.ShowDialog()
                Else
                    MessageBox.Show("Contact no of Mobile should be 10 digit")
                End If
            Else
                MessageBox.Show("Please enter contactno")
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a new today's-prescription form as a docked MDI child, but only for users with the
    ''' "Todays Prescription" permission; F9 does the same.
    ''' </summary>
    Private Sub ButtonTodayRx_Click(sender As Object, e As EventArgs) Handles ButtonTodayRx.Click
        Try
            If permissions.ChkUserPermission(MDIMain.lbluname.Text, "Todays Prescription", "true") Then
                Dim FormTodayPrescription As New FormTodayPrescription
                FormTodayPrescription.MdiParent = MDIMain
                FormTodayPrescription.Dock = DockStyle.Fill
                FormTodayPrescription.Show()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
                Exit Sub
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
