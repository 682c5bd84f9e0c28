Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Namespace gp
''' <summary>
''' Form that lists visits whose follow-up date matches a chosen day and lists patients who visited
''' today. From that list it can text patients, print the list, or copy a patient into
''' Appointmentform. Every query receives its day as a string formatted dd/MM/yyyy, so the fifth of
''' March is sent as 05/03/ followed by the four-digit year.
''' </summary>
Public Class Todayspatient
    ''' <summary>
    ''' Every query in this form runs on this helper's connection, which Load opens.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' chkBoxChange copies this checkbox's Checked state into the first cell of each grid row.
    ''' </summary>
    Dim chkbox As New CheckBox
    Dim SerialPort1 As New System.IO.Ports.SerialPort
    Private permissions As New PermissionCheck()
    Private Sub Todayspatient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Load fills the grid with today's follow-ups, fills the visitor list, fills the doctor combo,
    ''' then starts the refresh timer. An exception from opening the connection or from loaddoctor
    ''' is swallowed, and the steps after it don't run.
    ''' </summary>
    Private Sub Todayspatient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Print runs its commands on this connection, which nothing else opens.
            If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
            filldg(MonthCalendar1.TodayDate.ToString("dd/MM/yyyy"))
            checkcomplete()
            loaddoctor()
            Timer1.Enabled = True
            Timer1.Start()
            ' The label stays blank after load even though the grid already shows today's
            ' follow-ups.
            lblfdate.Text = ""
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' count is the last valid row index, so the loop visits indices 0 to RowCount-1 inclusive.
    ''' </summary>
    Private Sub chkBoxChange(ByVal sender As Object, ByVal e As EventArgs)
        Dim count As Integer = ((DataGridViewX1.RowCount - 1))

        'Set The CheckBox Value To The Cell
        Dim intRowindex As Integer = 0
        While (intRowindex <= count)

            DataGridViewX1.Item(0, intRowindex).Value = chkbox.Checked

            intRowindex += 1
        End While
        'Commit The cell Value From EditMOde To The Datasouce
        DataGridViewX1.EndEdit()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid with visits whose Followupdt equals dat. N matching visits cost 2N+1
    ''' queries, because name and contact come from patientmast one lookup at a time. The function
    ''' returns no value, and on an error the grid keeps the rows added before the failure.
    ''' </summary>
    Public Function filldg(ByVal dat As String)
        Try
            Dim dt As New SqlDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            ' Rows(i) below must be the row just added, which only holds while the grid starts
            ' empty.
            DataGridViewX1.Rows.Clear()
            dt = New SqlDataAdapter("Select * from visitdetails where Followupdt=@dat", objshelper.con)
            dt.SelectCommand.Parameters.AddWithValue("@dat", dat)
            dt.Fill(ds)
            ' When no visit matches, the loop doesn't run and the grid stays empty.
            For i = 0 To ds.Tables(0).Rows.Count - 1

                DataGridViewX1.Rows.Add()
                DataGridViewX1.Rows(i).Cells("Visitno").Value = ds.Tables(0).Rows(i).Item("id")
                DataGridViewX1.Rows(i).Cells("Patientid").Value = ds.Tables(0).Rows(i).Item("patientid")
                DataGridViewX1.Rows(i).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("Visitdate")
                ' Name and contact come from patientmast, looked up by the visit's patientid, not
                ' from visitdetails.
                DataGridViewX1.Rows(i).Cells("Patientname").Value = objshelper.getdata("select patientname from patientmast where id=" & ds.Tables(0).Rows(i).Item("patientid"), "Patientname", 0, 0)
                DataGridViewX1.Rows(i).Cells("contactno").Value = objshelper.getdata("select contactno from patientmast where id=" & ds.Tables(0).Rows(i).Item("patientid"), "contactno", 0, 0)
                DataGridViewX1.Rows(i).Cells("dr").Value = ds.Tables(0).Rows(i).Item("doctor")

            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Works like filldg but adds an exact match on cmbdoctor's text. An empty combo falls back to
    ''' the unfiltered query, so a search with no doctor just reloads that day.
    ''' </summary>
    Public Function filldgsearch(ByVal dat As String)
        Try
            If cmbdoctor.Text <> "" Then
                Dim dt As New SqlDataAdapter
                Dim ds As New DataSet
                ds.Clear()
                DataGridViewX1.Rows.Clear()
                dt = New SqlDataAdapter("Select * from visitdetails where Followupdt=@dat and doctor=@doctor", objshelper.con)
                dt.SelectCommand.Parameters.AddWithValue("@dat", dat)
                dt.SelectCommand.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                dt.Fill(ds)
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    DataGridViewX1.Rows.Add()
                    DataGridViewX1.Rows(i).Cells("Visitno").Value = ds.Tables(0).Rows(i).Item("id")
                    DataGridViewX1.Rows(i).Cells("Patientid").Value = ds.Tables(0).Rows(i).Item("patientid")
                    DataGridViewX1.Rows(i).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("Visitdate")
                    DataGridViewX1.Rows(i).Cells("Patientname").Value = objshelper.getdata("select patientname from patientmast where id=" & ds.Tables(0).Rows(i).Item("patientid"), "Patientname", 0, 0)
                    DataGridViewX1.Rows(i).Cells("contactno").Value = objshelper.getdata("select contactno from patientmast where id=" & ds.Tables(0).Rows(i).Item("patientid"), "contactno", 0, 0)

                    DataGridViewX1.Rows(i).Cells("dr").Value = ds.Tables(0).Rows(i).Item("doctor")

                Next
            Else
                Dim dt As New SqlDataAdapter
                Dim ds As New DataSet
                ds.Clear()
                DataGridViewX1.Rows.Clear()
                dt = New SqlDataAdapter("Select * from visitdetails where Followupdt=@dat", objshelper.con)
                dt.SelectCommand.Parameters.AddWithValue("@dat", dat)
                dt.Fill(ds)
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    DataGridViewX1.Rows.Add()
                    DataGridViewX1.Rows(i).Cells("Visitno").Value = ds.Tables(0).Rows(i).Item("id")
                    DataGridViewX1.Rows(i).Cells("Patientid").Value = ds.Tables(0).Rows(i).Item("patientid")
                    DataGridViewX1.Rows(i).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("Visitdate")
                    DataGridViewX1.Rows(i).Cells("Patientname").Value = objshelper.getdata("select patientname from patientmast where id=" & ds.Tables(0).Rows(i).Item("patientid"), "Patientname", 0, 0)
                    DataGridViewX1.Rows(i).Cells("contactno").Value = objshelper.getdata("select contactno from patientmast where id=" & ds.Tables(0).Rows(i).Item("patientid"), "contactno", 0, 0)

                    DataGridViewX1.Rows(i).Cells("dr").Value = ds.Tables(0).Rows(i).Item("doctor")

                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Replaces cmbdoctor's items with every name in doctmast, in the order the server returns
    ''' them. There is no Try here, so errors reach the caller.
    ''' </summary>
    Sub loaddoctor()
        Dim dt As New SqlDataAdapter
        Dim ds As New DataSet
        dt = New SqlDataAdapter("Select name from doctmast", objshelper.con)
        dt.Fill(ds)
        cmbdoctor.Items.Clear()
        For k = 0 To ds.Tables(0).Rows.Count - 1
            cmbdoctor.Items.Add(ds.Tables(0).Rows(k).Item("name"))
        Next

    End Sub
    ''' <summary>
    ''' Only SelectionRange.Start is used, so selecting a range shows a single day's follow-ups.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        filldg(MonthCalendar1.SelectionRange.Start.ToString("dd/MM/yyyy"))
        lblfdate.Text = MonthCalendar1.SelectionRange.Start.ToString("dd/MM/yyyy")
    End Sub
    ''' <summary>
    ''' Fills listpatient with the names of patients whose visitdate equals the current day. The day
    ''' is taken from Now on each call, not from the calendar. A patient with two visits today
    ''' appears twice. Errors are swallowed, which matters because the timer calls this repeatedly.
    ''' </summary>
    Public Function checkcomplete()
        Try
            Dim dt As New SqlDataAdapter
            Dim date1 As String
            Dim ds As New DataSet
            date1 = Now.ToString("dd/MM/yyyy")
            dt = New SqlDataAdapter("Select * from visitdetails where visitdate=@date1", objshelper.con)
            dt.SelectCommand.Parameters.AddWithValue("@date1", date1)
            ds.Clear()
            dt.Fill(ds)
            ' The list is cleared only after Fill succeeds, so a failed query leaves the previous
            ' names showing.
            listpatient.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                listpatient.Items.Add(objshelper.getdata("select patientname from patientmast where id=" & ds.Tables(0).Rows(i).Item("patientid"), "Patientname", 0, 0))
            Next
        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' Hands the current row's patient id and name to summaryall and shows it. If there is no
    ''' current row, the resulting error is ignored.
    ''' </summary>
    Private Sub DataGridViewX1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellDoubleClick
        Try
            summaryall.sumpatientid = DataGridViewX1.CurrentRow.Cells("Patientid").Value
            summaryall.sumpatientname = DataGridViewX1.CurrentRow.Cells("Patientname").Value
            summaryall.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DataGridViewX1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX1.DoubleClick
    
    End Sub
    ''' <summary>
    ''' Each tick reruns checkcomplete, so the visitor list picks up visits added while the form
    ''' stays open.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            checkcomplete()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sends txtsms to each grid row's contact number, one HTTP GET per row to the SMS gateway,
    ''' using the credentials in smslogin row 1. The message is URL-escaped; the number is inserted
    ''' as it stands. The first failure stops the loop, and the count of messages already sent is
    ''' not shown.
    ''' </summary>
    Private Sub btnsms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsms.Click
        Dim serverData As String
        Dim myHttpWebResponse As System.Net.HttpWebResponse = Nothing
        Try

            Dim dt As New SqlDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            dt = New SqlDataAdapter("Select * from smslogin where id=1 ", objshelper.con)
            dt.Fill(ds)
            Dim str As String
            Dim count As Integer = 0
            ' If smslogin has no row with id 1, Rows(0) throws, and the catch shows that error
            ' instead of this message.
            If (ds.Tables(0).Rows(0).Item("username").ToString = "") Then
                MessageBox.Show("SMS Account is not activated yet")
            Else
                For i = 0 To DataGridViewX1.RowCount - 1
                    str = "http://enterprise.smsgupshup.com/GatewayAPI/rest?method=SendMessage&send_to=" & DataGridViewX1.Rows(i).Cells("contactno").Value & "&msg=" & System.Uri.EscapeDataString(txtsms.Text) & "&msg_type=TEXT&userid=" & ds.Tables(0).Rows(0)("username").ToString & "&auth_scheme=plain&password=" & ds.Tables(0).Rows(0)("password").ToString & "&v=1.1&format=text"
                    serverData = str
                    Dim myHttpWebRequest As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(serverData)
                    ' The response is closed unread, so only an exception (a transport error or an
                    ' HTTP error status) counts as a failure.
                    myHttpWebRequest.GetResponse().Close()
                    count = count + 1
                Next
                ' The count covers requests that returned without throwing, not confirmed
                ' deliveries.
                MessageBox.Show(count & " " & "SMS Sent.")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same send as btnsms, but only over rows selected as whole rows. Here the smslogin query runs
    ''' before the Try, so a database error isn't caught by this handler.
    ''' </summary>
    Private Sub btnselectedsms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselectedsms.Click
        Dim serverData As String
        Dim myHttpWebResponse As System.Net.HttpWebResponse = Nothing
        Dim dt As New SqlDataAdapter
        Dim ds As New DataSet
        ds.Clear()
        dt = New SqlDataAdapter("Select * from smslogin where id=1 ", objshelper.con)
        dt.Fill(ds)
        Try
            Dim count As Integer = 0
            If (ds.Tables(0).Rows(0).Item("username").ToString = "") Then
                MessageBox.Show("SMS Account is not activated yet")
            Else
                For i = 0 To DataGridViewX1.SelectedRows.Count - 1
                    serverData = "http://enterprise.smsgupshup.com/GatewayAPI/rest?method=SendMessage&send_to=" & DataGridViewX1.SelectedRows(i).Cells("contactno").Value & "&msg=" & System.Uri.EscapeDataString(txtsms.Text) & "&msg_type=TEXT&userid=" & ds.Tables(0).Rows(0)("username").ToString & "&auth_scheme=plain&password=" & ds.Tables(0).Rows(0)("password").ToString & "&v=1.1&format=text"
                    Dim myHttpWebRequest As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(serverData)
                    myHttpWebRequest.GetResponse().Close()
                    count = count + 1
                Next
                MessageBox.Show(count & " " & "SMS Sent.")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the current row's patient from patientmast into Appointmentform's fields, then closes
    ''' this form. Any error, including an empty result where Rows(0) fails, is shown in a message
    ''' box and the form stays open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim dt As New SqlDataAdapter
            Dim ds As New DataSet
            ds.Clear()
            dt = New SqlDataAdapter("Select * from patientmast where id=@id", objshelper.con)
            dt.SelectCommand.Parameters.AddWithValue("@id", DataGridViewX1("Patientid", DataGridViewX1.CurrentRow.Index).Value.ToString)
            dt.Fill(ds)
            Appointmentform.clear()
            Appointmentform.getnewid()
            Appointmentform.txtname.Text = ds.Tables(0).Rows(0).Item("PatientName").ToString
            ' Any Gender other than exactly MALE, including blank, selects the female option.
            If ds.Tables(0).Rows(0).Item("Gender").ToString = "MALE" Then
                Appointmentform.rbtnmale.Checked = True
                Appointmentform.rbtnfmale.Checked = False
            Else
                Appointmentform.rbtnmale.Checked = False
                Appointmentform.rbtnfmale.Checked = True
            End If
           
            ' A blank birth date disables the picker without changing its displayed value.
            If Not ds.Tables(0).Rows(0).Item("BirthDate").ToString = "" Then
                Appointmentform.dtpbirthdt1.Enabled = True
                Appointmentform.dtpbirthdt1.Text = ds.Tables(0).Rows(0).Item("BirthDate").ToString
            ElseIf ds.Tables(0).Rows(0).Item("BirthDate").ToString = "" Then
                Appointmentform.dtpbirthdt1.Enabled = False
            End If
            ' The stored Age is used only when there is no birth date; otherwise age is recomputed
            ' from today.
            If ds.Tables(0).Rows(0).Item("BirthDate").ToString = "" Then

                Appointmentform.txtage.Text = ds.Tables(0).Rows(0).Item("Age").ToString
            Else
                Dim bd As Date = CDate(ds.Tables(0).Rows(0).Item("BirthDate"))
                ' DateDiff by year counts calendar-year boundaries, so it is one too high before
                ' this year's birthday. Example: born in month 6, today in month 3 ten calendar
                ' years later; DateDiff gives 10, bd.AddYears(10) falls after today, and age
                ' becomes 9.
                Dim age As Integer = CInt(DateDiff(DateInterval.Year, bd, Now.Date()))
                If bd.AddYears(age) > Now.Date() Then age -= 1
                Appointmentform.txtage.Text = age.ToString()
            End If
            Appointmentform.txtaddress.Text = ds.Tables(0).Rows(0).Item("Address").ToString
            Appointmentform.txtarea.Text = ds.Tables(0).Rows(0).Item("Area").ToString
            Appointmentform.cmbcitytownvillage.Text = ds.Tables(0).Rows(0).Item("CityTownVillage").ToString
            Appointmentform.txtcontact.Text = ds.Tables(0).Rows(0).Item("ContactNo").ToString
            Appointmentform.cmbrefby.Text = ds.Tables(0).Rows(0).Item("RefBy").ToString
            Appointmentform.lblpatientid.Text = ds.Tables(0).Rows(0).Item("id").ToString
            ' Closing raises FormClosed, which disposes this form.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub btnsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsearch.Click
        Try

            ' Uses the calendar's selected day plus cmbdoctor's text; see filldgsearch for the
            ' empty-doctor case.
            filldgsearch(MonthCalendar1.SelectionRange.Start.ToString("dd/MM/yyyy"))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Resets the label and grid to today and refreshes the visitor list. The calendar selection
    ''' isn't moved, so btnprint still stamps the previously selected day.
    ''' </summary>
    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        Try
            lblfdate.Text = MonthCalendar1.TodayDate.ToString("dd/MM/yyyy")
            filldg(MonthCalendar1.TodayDate.ToString("dd/MM/yyyy"))
            checkcomplete()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Replaces followprint's contents with the grid rows and opens frmprint modally with
    ''' reporttext set to follow. Rows are inserted one at a time without a transaction. A failure
    ''' partway leaves the table partly filled, and the dialog doesn't open.
    ''' </summary>
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            Dim datenow As String
            ' followdate comes from the calendar selection, which can differ from the day the grid
            ' shows after btnclear.
            datenow = MonthCalendar1.SelectionRange.Start.ToString("dd/MM/yyyy")
            Dim sqlstring As String
            ' Emptying the table first makes the report show only this batch.
            sqlstring = "delete from followprint"
            Dim cmd1 As New SqlClient.SqlCommand(sqlstring, objshelper.con)
            cmd1.ExecuteNonQuery()
            For i = 0 To DataGridViewX1.RowCount - 1

                sqlstring = "INSERT INTO [followprint]([pid],[patientname],[lastvisitdate],[contact],[doctor],[followdate])" _
                        + "VALUES(@pid,@patientname,@lastvisitdate,@contact,@doctor,@followdate)"
                Dim cmd As New SqlClient.SqlCommand(sqlstring, objshelper.con)
                ' Calling ToString on a cell whose Value is Nothing throws, which aborts the whole
                ' print.
                cmd.Parameters.AddWithValue("@pid", DataGridViewX1.Rows(i).Cells("Patientid").Value.ToString)
                cmd.Parameters.AddWithValue("@patientname", DataGridViewX1.Rows(i).Cells("Patientname").Value.ToString)
                cmd.Parameters.AddWithValue("@lastvisitdate", DataGridViewX1.Rows(i).Cells("Visitdate").Value.ToString)
                ' ContactNo and Visitdate differ in case from the names used when filling the
                ' grid. Column-name lookup in DataGridView ignores case, so they reach the same
                ' columns.
                cmd.Parameters.AddWithValue("@contact", DataGridViewX1.Rows(i).Cells("ContactNo").Value.ToString)
                cmd.Parameters.AddWithValue("@doctor", DataGridViewX1.Rows(i).Cells("dr").Value.ToString)
                cmd.Parameters.AddWithValue("@followdate", datenow)
                cmd.ExecuteNonQuery()
            Next
            ' frmprint receives the report choice through this text before ShowDialog blocks until
            ' it closes.
            frmprint.reporttext.Text = "follow"
            frmprint.ShowDialog()
            
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    
End Class
End Namespace
