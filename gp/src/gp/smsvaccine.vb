Imports System.Data.SqlClient
Imports System.Net
Namespace gp
''' <summary>
''' Form that lists patients with upcoming vaccinations from viewsmsvaccine, filtered by four text
''' boxes, and sends reminder SMS through an HTTP gateway to all listed or only the selected
''' patients; it also saves, loads and deletes named message texts in the smstemplate table.
''' </summary>
Public Class smsvaccine
    Dim objclscommonfun
    Dim objshelper As New vellenix.Data.SqlHelper
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    ''' <summary>
    ''' Outcome flag for the send handlers. Each handler sets it to 1 on entry and resets it to 0 on
    ''' cancel, on an inactive account or on no rows. Its Finally block reads it to choose between
    ''' the "SMS Sent" and "Cancelled" messages.
    ''' </summary>
    Public stati As Integer
    ''' <summary>
    ''' Rebuilds the grid from the view using prefix matches on the four filter boxes. Any filter
    ''' change, the form load and Button1 all call it, so the grid always reflects the current
    ''' filter text.
    ''' </summary>
    Public Sub procfindpatientdetails()
        Try
            'Finding specific 
            Dim sSql3 As String
            Dim mcmd3 As New SqlClient.SqlDataAdapter
            Dim mds3 As New DataSet
            Dim mstyle3 As New DataGridTableStyle
            Dim mtxtcolumn3 As New DataGridTextBoxColumn
            Dim i As Integer

            ' Each filter becomes a LIKE 'text%' prefix match joined by AND, so a blank box
            ' matches every non-null value. Typing Ra gives patientname like 'Ra%', and O'Neil is
            ' sent as 'O''Neil%' because single quotes are doubled. The newest patientid comes
            ' first.
            sSql3 = "Select * from viewsmsvaccine"
            sSql3 = sSql3 & " where patientname like "
            sSql3 = sSql3 & "'" & txtname.Text.Trim.Replace("'", "''") & "%' and "
            sSql3 = sSql3 & "dueon like '" & txtbthdate.Text.Trim.Replace("'", "''") & "%' and "
            sSql3 = sSql3 & "vaccine like '" & txtvaccine.Text.Trim.Replace("'", "''") & "%' and "
            sSql3 = sSql3 & "ContactNo like '" & txtcontact.Text.Trim.Replace("'", "''") & "%' ORDER BY patientid desc "
            Dim dta3 As New SqlClient.SqlDataAdapter
            Dim dts3 As New DataSet
            dts3.Clear()
            dts3 = objsqlhelper.funselectstatement(sSql3, "table1")
            ' The grid is emptied before filling, so grid row i lines up with result row i in the
            ' loop below.
            DataGridView1.Rows.Clear()
            For i = 0 To dts3.Tables(0).Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Rows(i).Cells("duedt").Value = dts3.Tables(0).Rows(i).Item("dueon")
                DataGridView1.Rows(i).Cells("vacc").Value = dts3.Tables(0).Rows(i).Item("vaccine")
                DataGridView1.Rows(i).Cells("pid").Value = dts3.Tables(0).Rows(i).Item("patientid")
                DataGridView1.Rows(i).Cells("pname").Value = dts3.Tables(0).Rows(i).Item("patientname")
                DataGridView1.Rows(i).Cells("fname").Value = dts3.Tables(0).Rows(i).Item("familyname")
                DataGridView1.Rows(i).Cells("contact").Value = dts3.Tables(0).Rows(i).Item("ContactNo")
            Next
            ' Shows the grid's row count after the refill as the number of matches.
            Label2.Text = DataGridView1.Rows.Count
        Catch eX As Exception
            MessageBox.Show(eX.Message)
        End Try
    End Sub

    Private Sub smsvaccine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form's resources as soon as it closes, so a closed instance cannot be shown
        ' again.
        Me.Dispose()
    End Sub

    Private Sub SMS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Setting each box to "" can raise that box's TextChanged handler, which re-runs the search
    ''' once per box that had text.
    ''' </summary>
    Sub clear()
        txtname.Text = ""
        txtbthdate.Text = ""
        txtvaccine.Text = ""
        txtcontact.Text = ""
        DataGridView1.Rows.Clear()
    End Sub

    Private Sub smsvaccine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            clear()
            ' Pre-fills the due-date filter with today's date in the machine's short date format.
            ' The first list therefore shows only rows whose dueon text starts with today's date.
            txtbthdate.Text = My.Computer.Clock.LocalTime.ToShortDateString
            procfindpatientdetails()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears every filter and then searches again, so the grid lists every row in the view that
    ''' has non-null filtered columns.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            clear()
            procfindpatientdetails()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sends the reminder SMS after a Yes/No confirmation. With exactly one grid row it sends only
    ''' if that row is selected; with more rows it sends to every grid row, whatever the selection.
    ''' </summary>
    Private Sub btnsms_Click(sender As System.Object, e As System.EventArgs) Handles btnsms.Click
        Dim mes, strurl As String
        Dim hres As HttpWebRequest
        Dim tres As HttpWebResponse = Nothing
        mes = ""
        Dim edr As Exception = Nothing
        Try
            LabelMMU.Text = "Wait for sometime...."
            LabelMMU.ForeColor = Color.DarkRed
            stati = 1
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Dim dsd As New DataSet
                Dim dad As New SqlDataAdapter
                Dim tid As String
                dsd.Clear()
                ' Reads the gateway template id for the template named 'vaccine'. If there is no
                ' such row, Rows(0) throws, and the Finally block shows the error instead of
                ' sending.
                dad = New SqlDataAdapter("Select templateid from smstemplate where name='vaccine'", objsqlhelper.con)
                dad.Fill(dsd)
                tid = dsd.Tables(0).Rows(0).Item("templateid")
                Dim dse As New SqlDataAdapter
                Dim dts As New DataSet
                Dim userid, passwd, peid, company, appointment As String
                Dim senderid As String
                dts.Clear()
                ' Gateway credentials, sender id, entity id, company name and callback number all
                ' come from the smslogin row with id 1. As with the template, a missing row ends
                ' the send with an error message.
                dse = New SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                dse.Fill(dts)
                userid = dts.Tables(0).Rows(0).Item("username")
                passwd = dts.Tables(0).Rows(0).Item("password")
                senderid = dts.Tables(0).Rows(0).Item("senderid")
                peid = dts.Tables(0).Rows(0).Item("peid")
                company = dts.Tables(0).Rows(0).Item("company")
                appointment = dts.Tables(0).Rows(0).Item("appointment")
                Dim usedsms As Integer
                usedsms = 0
                ' A blank username means the account is not set up, so nothing is sent and the
                ' flag reports a cancel.
                If dts.Tables(0).Rows(0).Item("username").ToString = "" Then
                    MessageBox.Show("SMS Account is not activated yet")
                    stati = 0
                Else

                    If DataGridView1.Rows.Count >= 1 Then
                        ' The single-row case goes through SelectedRows, so an unselected lone row
                        ' loops zero times and is reported as cancelled.
                        If DataGridView1.Rows.Count = 1 Then
                            If DataGridView1.SelectedRows.Count = 0 Then stati = 0
                            Dim k As Integer

                            For k = 0 To DataGridView1.SelectedRows.Count - 1
                                Dim dueon, sms As String
                                Dim contact1 As String
                                Dim message As String
                                dueon = DataGridView1.SelectedRows(k).Cells("duedt").Value
                                sms = "Dear " & DataGridView1.SelectedRows(k).Cells("pname").Value & ", Your vaccination is approaching on " & dueon & ". Please call " & appointment & " to schedule your appointment. Thanks, " & company
                                ' The 91 prefix is added before the blank check below, so a row is
                                ' skipped only when its stored contact cell is empty.
                                contact1 = "91" + DataGridView1.SelectedRows(k).Cells("contact").Value
                                If DataGridView1.SelectedRows(k).Cells("contact").Value <> "" Then

                                    ' Every query value is escaped with Uri.EscapeDataString, so
                                    ' spaces, commas and ampersands in the message or password
                                    ' cannot break the query string. For example, "Dear Ravi,
                                    ' Your" becomes Dear%20Ravi%2C%20Your.
                                    strurl = "http://api.ask4sms.in/sms/1/text/query?username=" + Uri.EscapeDataString(userid) + "&password=" + Uri.EscapeDataString(passwd) + "&from=" + Uri.EscapeDataString(senderid) + "&to=" + Uri.EscapeDataString(contact1) + "&text=" + Uri.EscapeDataString(sms) + "&indiaDltContentTemplateId=" + Uri.EscapeDataString(tid) + "&indiaDltPrincipalEntityId=" + Uri.EscapeDataString(peid)
                                    message = strurl
                                    hres = DirectCast(WebRequest.Create(message), HttpWebRequest)
                                    ' One blocking GET per patient. An HTTP error status makes
                                    ' GetResponse throw, which ends the loop; messages to earlier
                                    ' rows have already gone out and cannot be undone.
                                    tres = DirectCast(hres.GetResponse(), HttpWebResponse)
                                    ' Closing each response frees its connection before the next
                                    ' request.
                                    tres.Close()
                                End If

                            Next
                        Else
                            Dim i As Integer
                            ' Covers every grid row, in the displayed order.
                            For i = 0 To DataGridView1.RowCount - 1
                                Dim dueon, sms As String
                                Dim contact1 As String
                                Dim message As String
                                dueon = DataGridView1.Rows(i).Cells("duedt").Value
                                sms = "Dear " & DataGridView1.Rows(i).Cells("pname").Value & ", Your vaccination is approaching on " & dueon & ". Please call " & appointment & " to schedule your appointment. Thanks, " & company
                                contact1 = "91" + DataGridView1.Rows(i).Cells("contact").Value
                                If DataGridView1.Rows(i).Cells("contact").Value <> "" Then

                                    strurl = "http://api.ask4sms.in/sms/1/text/query?username=" + Uri.EscapeDataString(userid) + "&password=" + Uri.EscapeDataString(passwd) + "&from=" + Uri.EscapeDataString(senderid) + "&to=" + Uri.EscapeDataString(contact1) + "&text=" + Uri.EscapeDataString(sms) + "&indiaDltContentTemplateId=" + Uri.EscapeDataString(tid) + "&indiaDltPrincipalEntityId=" + Uri.EscapeDataString(peid)
                                    message = strurl
                                    hres = DirectCast(WebRequest.Create(message), HttpWebRequest)
                                    tres = DirectCast(hres.GetResponse(), HttpWebResponse)
                                    tres.Close()
                                End If

                            Next
                        End If
                    Else
                        MessageBox.Show("Records are not available to send sms")
                        stati = 0
                    End If
                End If

            Else
                stati = 0
            End If

        Catch ex As Exception
            ' The exception is stored rather than shown here so that the Finally block gives it
            ' priority over the status messages.
            edr = ex
        Finally
            ' An error message takes precedence over the status messages. Otherwise stati = 1
            ' means every attempted send returned, and stati = 0 means the send was cancelled or
            ' had nothing to do.
            If Not edr Is Nothing Then
                MessageBox.Show(edr.Message)
            ElseIf stati = 1 Then
                MessageBox.Show("SMS Sent")
                LabelMMU.Text = "Ok...SMS Sent Successfully"
            ElseIf stati = 0 Then
                LabelMMU.Text = "Cancelled...SMS"
                LabelMMU.ForeColor = Color.DarkGreen
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends the same reminder to the selected grid rows only, whatever the number of rows. The
    ''' template and credential lookups and the inactive-account check mirror btnsms_Click.
    ''' </summary>
    Private Sub btnselectedsms_Click(sender As System.Object, e As System.EventArgs) Handles btnselectedsms.Click

        Dim mes, strurl As String
        Dim hres As HttpWebRequest
        Dim tres As HttpWebResponse = Nothing
        mes = ""
        Dim edr As Exception = Nothing

        Try
            LabelMMU.Text = "Wait for sometime...."
            LabelMMU.ForeColor = Color.DarkRed
            stati = 1

            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' With no rows selected the flag is set to cancelled, but the lookups below still
                ' run. The loop then runs zero times, so the user sees "Cancelled".
                If DataGridView1.SelectedRows.Count = 0 Then stati = 0
                Dim dsd As New DataSet
                Dim dad As New SqlDataAdapter
                Dim tid As String
                dsd.Clear()
                dad = New SqlDataAdapter("Select templateid from smstemplate where name='vaccine'", objsqlhelper.con)
                dad.Fill(dsd)
                tid = dsd.Tables(0).Rows(0).Item("templateid")
                Dim dse As New SqlDataAdapter
                Dim dts As New DataSet
                Dim userid, passwd, peid, company, appointment As String
                Dim senderid As String
                dts.Clear()
                dse = New SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                dse.Fill(dts)
                userid = dts.Tables(0).Rows(0).Item("username")
                passwd = dts.Tables(0).Rows(0).Item("password")
                senderid = dts.Tables(0).Rows(0).Item("senderid")
                peid = dts.Tables(0).Rows(0).Item("peid")
                company = dts.Tables(0).Rows(0).Item("company")
                appointment = dts.Tables(0).Rows(0).Item("appointment")
                Dim usedsms As Integer
                usedsms = 0
                If dts.Tables(0).Rows(0).Item("username").ToString = "" Then
                    MessageBox.Show("SMS Account is not activated yet")
                    stati = 0
                Else
                    Dim k As Integer
                    ' Rows are visited in SelectedRows order, which can differ from the displayed
                    ' order.
                    For k = 0 To DataGridView1.SelectedRows.Count - 1
                        Dim dueon, sms As String
                        Dim contact1 As String
                        Dim message As String
                        dueon = DataGridView1.SelectedRows(k).Cells("duedt").Value
                        sms = "Dear " & DataGridView1.SelectedRows(k).Cells("pname").Value & ", Your vaccination is approaching on " & dueon & ". Please call " & appointment & " to schedule your appointment. Thanks, " & company
                        contact1 = "91" + DataGridView1.SelectedRows(k).Cells("contact").Value
                        If DataGridView1.SelectedRows(k).Cells("contact").Value <> "" Then

                            strurl = "http://api.ask4sms.in/sms/1/text/query?username=" + Uri.EscapeDataString(userid) + "&password=" + Uri.EscapeDataString(passwd) + "&from=" + Uri.EscapeDataString(senderid) + "&to=" + Uri.EscapeDataString(contact1) + "&text=" + Uri.EscapeDataString(sms) + "&indiaDltContentTemplateId=" + Uri.EscapeDataString(tid) + "&indiaDltPrincipalEntityId=" + Uri.EscapeDataString(peid)
                            message = strurl
                            hres = DirectCast(WebRequest.Create(message), HttpWebRequest)
                            tres = DirectCast(hres.GetResponse(), HttpWebResponse)
                            tres.Close()
                        End If

                    Next
                End If

            Else
                stati = 0
            End If
        Catch ex As Exception
            edr = ex
        Finally
            If Not edr Is Nothing Then
                MessageBox.Show(edr.Message)
            ElseIf stati = 1 Then
                MessageBox.Show("SMS Sent.")
                LabelMMU.Text = "Ok...SMS Sent Successfully"
            ElseIf stati = 0 Then
                LabelMMU.Text = "Cancelled...SMS"
                LabelMMU.ForeColor = Color.DarkGreen
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Each keystroke in a filter box triggers a fresh database query.
    ''' </summary>
    Private Sub txtname_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtname.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub txtbthdate_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbthdate.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub txtcontact_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtcontact.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub txtvaccine_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtvaccine.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Inserts a new template, or after confirmation updates the text of an existing one, matching
    ''' on the combo box name. A blank name is rejected before any database work.
    ''' </summary>
    Private Sub ButtonSaveTemplate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSaveTemplate.Click
        Try
            If cmbSMSTemplate.Text <> "" Then
                ' The parameterised commands below run on objsqlhelper.con directly, so that
                ' connection must be open before they execute.
                If (objsqlhelper.con.State = ConnectionState.Closed) Then
                    objsqlhelper.con.Open()
                End If

                ' getdata returns the stored name when the template exists. Any other result,
                ' including no match, takes the insert path.
                If objsqlhelper.getdata("select name from smstemplate where name='" + cmbSMSTemplate.Text.Replace("'", "''") + "'", "name", 0, 0) <> cmbSMSTemplate.Text Then
                    sql = "insert into smstemplate (name,smstext) values (@name,@smstext)"
                    Dim cmd As New SqlCommand(sql, objsqlhelper.con)
                    cmd.Parameters.AddWithValue("@name", Me.cmbSMSTemplate.Text)
                    cmd.Parameters.AddWithValue("@smstext", txtsms.Text.Trim)
                    cmd.ExecuteNonQuery()
                    ' Reloads the combo list so a newly added name appears at once.
                    loadtemplate()
                    MessageBox.Show("SMS Template saved successfully")
                Else
                    ' Declining leaves the stored text unchanged and shows no message.
                    If MsgBox("Template is already exist. Do you want to update it?", MsgBoxStyle.YesNo, "Template") = vbYes Then
                        sql = "update smstemplate set smstext=@smstext where name=@name"
                        Dim cmd As New SqlCommand(sql, objsqlhelper.con)
                        cmd.Parameters.AddWithValue("@smstext", txtsms.Text.Trim)
                        cmd.Parameters.AddWithValue("@name", Me.cmbSMSTemplate.Text)
                        cmd.ExecuteNonQuery()
                        loadtemplate()
                        MessageBox.Show("SMS Template updated successfully")

                    End If
                End If

            Else
                MessageBox.Show("Please enter template name")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the stored text of the chosen template into txtsms. If no row matches, the box keeps
    ''' its previous text; on an error it is blanked.
    ''' </summary>
    Private Sub cmbSMSTemplate_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbSMSTemplate.SelectedIndexChanged
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim dr As SqlDataReader
            Dim strselect As Object
            strselect = "SELECT smstext from smstemplate where name ='" + cmbSMSTemplate.Text.Replace("'", "''") + "'"
            ' Uses its own reader on the helper's connection string rather than objsqlhelper.con.
            ' The reader is closed right after the single read.
            dr = objsqlhelper.ExecuteDataReader(vellenix.Data.SqlHelper.strCon, strselect)
            If dr.Read Then
                txtsms.Text = dr.Item("smstext")
            End If
            dr.Close()
            Cursor.Current = Cursors.Arrow
        Catch ex As Exception
            Cursor.Current = Cursors.Arrow
            txtsms.Text = ""
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every smstemplate row with the current combo text as its name, then refreshes the
    ''' list. No existence check is made, so an unknown name deletes nothing but still reports
    ''' success.
    ''' </summary>
    Private Sub ButtonDeleteTemplate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDeleteTemplate.Click
        Try
            If MsgBox("Do you want to delete template?", MsgBoxStyle.YesNo, "Template") = vbYes Then
                If (objsqlhelper.con.State = ConnectionState.Closed) Then
                    objsqlhelper.con.Open()
                End If
                sql = "delete from smstemplate where name=@name"
                Dim cmd As New SqlCommand(sql, objsqlhelper.con)
                cmd.Parameters.AddWithValue("@name", cmbSMSTemplate.Text)
                cmd.ExecuteNonQuery()
                loadtemplate()
                MessageBox.Show("SMS Template deleted successfully")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cmbSMSTemplate_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbSMSTemplate.KeyPress
        Try
            ' Typed letters are forced to upper case, so template names entered by keyboard are
            ' stored in capitals. Digits and symbols pass through unchanged.
            If Char.IsLetter(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub txtsms_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtsms.TextChanged
        Try
            ' Shows the live character count of the message text, for example 160 for a
            ' 160-character text.
            LabelCharacter.Text = Len(txtsms.Text)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Refills the combo box with each distinct template name. It clears the existing items first
    ''' so that repeated calls after a save or delete do not duplicate entries.
    ''' </summary>
    Sub loadtemplate()
        Try

            Dim pcmd As New SqlDataAdapter
            Dim pdts As New DataSet
            Dim pi As Integer
            pcmd = New SqlDataAdapter("select distinct name from smstemplate", objsqlhelper.con)
            pdts.Clear()
            pcmd.Fill(pdts)
            cmbSMSTemplate.Items.Clear()
            For pi = 0 To pdts.Tables(0).Rows.Count - 1
                cmbSMSTemplate.Items.Add(pdts.Tables(0).Rows(pi).Item("name"))
            Next
            pdts.Dispose()
            pcmd.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
End Namespace
