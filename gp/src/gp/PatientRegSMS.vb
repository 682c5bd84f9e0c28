Imports System.Data.SqlClient
Imports System.Net
Namespace gp
Public Class PatientRegSMS
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared helper whose connection `con` is used by every query on this form. Load and the
    ''' template buttons open it when it is closed; the adapters elsewhere pass it to
    ''' SqlDataAdapter, which opens and closes a closed connection around Fill.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Holds the text of the most recent insert, update or delete statement built by the template
    ''' buttons.
    ''' </summary>
    Dim sql As String = String.Empty
    ''' <summary>
    ''' Outcome flag for the send button. It is set to 1 when sending starts and reset to 0 when the
    ''' user declines, the account username is empty or the number is blank. The Finally block reads
    ''' it to pick the status text, and it is public so the opener can read it after the form
    ''' closes.
    ''' </summary>
    Public stati As Integer
    ''' <summary>
    ''' Chooses the caller context: "reg", "opd" or "appointment". It must be set before the form
    ''' loads, because Load and the send button both branch on it; with any other value Load builds
    ''' no message.
    ''' </summary>
    Public which As String

    ''' <summary>
    ''' Disposing on close releases the form's resources, so this instance cannot be shown again and
    ''' the opener needs a new one each time.
    ''' </summary>
    Private Sub PatientRegSMS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PatientRegSMS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form without sending anything.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads the company name from smslogin row id 1 to sign the message, then builds the text from
    ''' the source named by `which`. For "reg" the patient id comes from the selected row of
    ''' frmoldpatient's grid, and the contact number and name are fetched by that id. For "opd" and
    ''' "appointment" the values are copied from the active MDI child cast to OPD or
    ''' Appointment_New, so that window must be the active child. Any exception shows its message
    ''' and can leave fields partly filled.
    ''' </summary>
    Private Sub PatientRegSMS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            Dim companyname As String
            Dim sqlada As New SqlDataAdapter
            Dim sqlds As New DataSet
            sqlds.Clear()
            sqlada = New SqlDataAdapter("Select company from smslogin where id=1", objsqlhelper.con)
            sqlada.Fill(sqlds)
            ' Rows(0) expects smslogin to have a row with id 1; an empty result makes the indexer
            ' throw, and the catch reports it.
            companyname = sqlds.Tables(0).Rows(0).Item("company")
            If which = "reg" Then
                Dim sqlada1 As New SqlDataAdapter
                Dim sqlds1 As New DataSet
                sqlds1.Clear()
                sqlada1 = New SqlDataAdapter("Select ContactNo from PatientMast where id=@id", objsqlhelper.con)
                ' The id is the grid's "id" cell in the current row, passed as a string parameter;
                ' a grid with no current row throws here.
                sqlada1.SelectCommand.Parameters.AddWithValue("@id", frmoldpatient.grdpatientdetails.Item("id", frmoldpatient.grdpatientdetails.CurrentRow.Index).Value.ToString())
                sqlada1.Fill(sqlds1)
                LabelMobile.Text = sqlds1.Tables(0).Rows(0).Item("ContactNo")
                ' Len counts every character, so exactly 10 are required. For example,
                ' "9876543210" builds the message, while "09876543210" (11 characters) shows the
                ' warning and leaves txtsms as it was.
                If Len(LabelMobile.Text) = 10 Then
                    Dim sqlada2 As New SqlDataAdapter
                    Dim sqlds2 As New DataSet
                    sqlds2.Clear()
                    sqlada2 = New SqlDataAdapter("Select Patientname from PatientMast where id=@id", objsqlhelper.con)
                    sqlada2.SelectCommand.Parameters.AddWithValue("@id", frmoldpatient.grdpatientdetails.Item("id", frmoldpatient.grdpatientdetails.CurrentRow.Index).Value.ToString())
                    sqlada2.Fill(sqlds2)
                    If sqlds2.Tables(0).Rows.Count > 0 Then
                        ' For example, patient id 25 gives "Dear <name>, Your registration has
                        ' been done successfully with PatientID 25. Thank you. - <company>".
                        txtsms.Text = "Dear " & sqlds2.Tables(0).Rows(0).Item("Patientname") & ", Your registration has been done successfully with PatientID " & frmoldpatient.grdpatientdetails.Item("id", frmoldpatient.grdpatientdetails.CurrentRow.Index).Value.ToString() & ". Thank you. - " & companyname
                    Else
                        MessageBox.Show("Patient ID does not exist. Please check Patient Registration")
                    End If
                    sqlada2.Dispose()
                    sqlds2.Dispose()
                Else
                    MessageBox.Show("Please check mobile no. Number of digits should be 10")
                End If
                sqlds1.Dispose()
                sqlada1.Dispose()
                ' Set directly because assigning text identical to the current value raises no
                ' TextChanged.
                LabelCharacter.Text = Len(txtsms.Text)
            ElseIf which = "opd" Then
                LabelMobile.Text = DirectCast(MDIMain.ActiveMdiChild, OPD).txtcontactno.Text
                txtsms.Text = "Dear " & DirectCast(MDIMain.ActiveMdiChild, OPD).txtpatientname.Text & ", Your registration has been done successfully with PatientID " & DirectCast(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text & ". Thank you. - " & companyname
                LabelCharacter.Text = Len(txtsms.Text)
            ElseIf which = "appointment" Then
                LabelMobile.Text = DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtcontact.Text
                Dim strdate As String
                ' Only the date is followed by a space, so "<date>", "10:30" and "AM" join as
                ' "<date> 10:30AM".
                strdate = DirectCast(MDIMain.ActiveMdiChild, Appointment_New).dtpapt.Text & " " & DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtaptime.Text & DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtampm.Text

                txtsms.Text = "Dear " & DirectCast(MDIMain.ActiveMdiChild, Appointment_New).txtname.Text & ", Your appointment on " & strdate & " has been confirmed with " & DirectCast(MDIMain.ActiveMdiChild, Appointment_New).cmbdoctor.Text & ". Thanks, " & companyname
                LabelCharacter.Text = Len(txtsms.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub txtsms_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsms.TextChanged
        Try
            ' Keeps the counter in step with manual edits; Len returns 0 for empty text.
            LabelCharacter.Text = Len(txtsms.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            ' Only closes the form; nothing is saved or sent here.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, looks up the template id by name ("registration" for reg and opd,
    ''' "appointment" for appointment). It then reads the credentials, sender id and principal
    ''' entity id from smslogin row id 1, builds a GET query string and issues it. Any exception is
    ''' held and shown in Finally instead of the success message.
    ''' </summary>
    Private Sub btnnew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnnew.Click
        Dim strSend As String
        Dim wReq As HttpWebRequest
        Dim wResp As HttpWebResponse = Nothing
        Dim pResponse As String = ""
        Dim strException As Exception = Nothing
        Dim retVal As Integer
        Try
            LabelMMU.Text = "Wait for sometime...."
            LabelMMU.ForeColor = Color.DarkRed
            ' Starts at 1 so that a run reaching the request without being reset counts as sent.
            ' "SMS Sent." shows only when this is still 1 and no exception was captured.
            stati = 1
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                Dim sqlds1 As New DataSet
                Dim sqlad1 As New SqlDataAdapter

                If which = "reg" Or which = "opd" Then
                    sqlds1.Clear()
                    sqlad1 = New SqlDataAdapter("Select templateid from smstemplate where name='registration'", objsqlhelper.con)
                    sqlad1.Fill(sqlds1)
                ElseIf which = "appointment" Then
                    sqlds1.Clear()
                    sqlad1 = New SqlDataAdapter("Select templateid from smstemplate where name='appointment'", objsqlhelper.con)
                    sqlad1.Fill(sqlds1)
                End If
                ' Expects a template row for the chosen name; with no row, Rows(0) throws and the
                ' error reaches the catch.
                Dim templateid As String = sqlds1.Tables(0).Rows(0).Item("templateid")

                Dim sqlds As New DataSet
                Dim sqlad As New SqlDataAdapter
                sqlds.Clear()
                sqlad = New SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                sqlad.Fill(sqlds)
                Dim username, password, senderid, peid As String, mobil As String
                username = sqlds.Tables(0).Rows(0).Item("username")
                password = sqlds.Tables(0).Rows(0).Item("password")
                senderid = sqlds.Tables(0).Rows(0).Item("senderid")
                peid = sqlds.Tables(0).Rows(0).Item("peid")
                ' The trimmed number gets the prefix 91, so "9876543210" becomes "919876543210".
                mobil = "91" + LabelMobile.Text.Trim
                retVal = 0
                If sqlds.Tables(0).Rows(0)("username").ToString() = "" Then
                    MessageBox.Show("SMS Account is not activated yet")
                    stati = 0
                Else
                    If sqlds.Tables(0).Rows(0)("username").ToString() = "" Then
                        MessageBox.Show("SMS Account is not activated yet")
                        stati = 0
                    Else
                        ' Percent-encoding keeps spaces, commas and ampersands in the message from
                        ' splitting the query string; each other value is encoded the same way.
                        Dim strmsg As String = Uri.EscapeDataString(txtsms.Text)
                        If LabelMobile.Text.Trim <> "" Then
                            strSend = "http://api.ask4sms.in/sms/1/text/query?username=" & Uri.EscapeDataString(username) & _
                                            "&password=" & Uri.EscapeDataString(password) & _
                                            "&from=" & Uri.EscapeDataString(senderid) & "&to=" & Uri.EscapeDataString(mobil) & "&text=" & strmsg & "&indiaDltContentTemplateId=" & Uri.EscapeDataString(templateid) & "&indiaDltPrincipalEntityId=" & Uri.EscapeDataString(peid)
                            Dim strURL As String
                            strURL = strSend

                            wReq = DirectCast(WebRequest.Create(strURL), HttpWebRequest)
                            ' The response body is never read. GetResponse raises a WebException
                            ' for an error status or a failed connection, which lands in the
                            ' catch.
                            wResp = DirectCast(wReq.GetResponse(), HttpWebResponse)
                            wResp.Close()
                        Else
                            MessageBox.Show("Number is blank")
                            stati = 0
                        End If

                    End If
                End If

            Else
                stati = 0
            End If
        Catch ex2 As Exception
            ' Stored rather than shown, so the Finally block chooses between the error text and
            ' the status messages in one place.
            strException = ex2
        Finally
            If strException IsNot Nothing Then
                MessageBox.Show(strException.Message)
            Else
                If stati = 1 Then
                    MessageBox.Show("SMS Sent.")
                    LabelMMU.Text = "Ok...SMS Sent Successfully"
                ElseIf stati = 0 Then
                    LabelMMU.Text = "Cancelled...SMS"
                    ' Cancelling turns the label green, while success keeps the dark red set at
                    ' the start.
                    LabelMMU.ForeColor = Color.DarkGreen
                End If
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a template under the typed name or, after confirmation, replaces the text of an
    ''' existing one. Existence means getdata returns exactly the typed name; any other result is
    ''' treated as new. The stored text is trimmed.
    ''' </summary>
    Private Sub ButtonSaveTemplate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSaveTemplate.Click
        Try
            If cmbSMSTemplate.Text <> "" Then
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                ' Quotes in the name are doubled so the literal stays intact inside this
                ' concatenated query.
                If objsqlhelper.getdata("select name from smstemplate where name='" + cmbSMSTemplate.Text.Replace("'", "''") + "'", "name", 0, 0) <> cmbSMSTemplate.Text Then
                    sql = "insert into smstemplate (name,smstext) values (@name,@smstext)"
                    Dim cmdinsert As New SqlCommand(sql, objsqlhelper.con)
                    cmdinsert.Parameters.AddWithValue("@name", cmbSMSTemplate.Text)
                    cmdinsert.Parameters.AddWithValue("@smstext", txtsms.Text.Trim)
                    cmdinsert.ExecuteNonQuery()
                    ' Reloads so the combo lists the new name at once.
                    loadtemplate()
                    MessageBox.Show("SMS Template saved successfully")
                Else
                    If MsgBox("Template is already exist. Do you want to update it?", MsgBoxStyle.YesNo, "Template") = vbYes Then
                        sql = "update smstemplate set smstext=@smstext where name=@name"
                        Dim cmdupdate As New SqlCommand(sql, objsqlhelper.con)
                        cmdupdate.Parameters.AddWithValue("@smstext", txtsms.Text.Trim)
                        cmdupdate.Parameters.AddWithValue("@name", cmbSMSTemplate.Text)
                        cmdupdate.ExecuteNonQuery()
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
    ''' Refills the combo with distinct template names. Clearing the items first keeps repeated
    ''' calls from duplicating entries; with zero rows the loop does nothing and the combo stays
    ''' empty.
    ''' </summary>
    Public Sub loadtemplate()
        Try
            Dim sqlda_template As New SqlDataAdapter
            Dim dt_template As New DataSet
            sqlda_template = New SqlDataAdapter("select distinct name from smstemplate", objsqlhelper.con)
            dt_template.Clear()
            sqlda_template.Fill(dt_template)
            cmbSMSTemplate.Items.Clear()
            For i = 0 To dt_template.Tables(0).Rows.Count - 1
                cmbSMSTemplate.Items.Add(dt_template.Tables(0).Rows(i).Item("name"))
            Next
            dt_template.Dispose()
            sqlda_template.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonDeleteTemplate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDeleteTemplate.Click
        Try
            If MsgBox("Do you want to delete template?", MsgBoxStyle.YesNo, "Template") = vbYes Then
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                ' Removes every row whose name equals the combo text; an unmatched name changes
                ' nothing.
                sql = "delete from smstemplate where name=@name"
                Dim cmddelete As New SqlCommand(sql, objsqlhelper.con)
                cmddelete.Parameters.AddWithValue("@name", cmbSMSTemplate.Text)
                cmddelete.ExecuteNonQuery()
                ' Reloads so the deleted name disappears from the list.
                loadtemplate()
                MessageBox.Show("SMS Template deleted successfully")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cmbSMSTemplate_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbSMSTemplate.KeyPress
        Try
            ' Letters typed into the template combo become uppercase as they are typed; digits and
            ' symbols pass through unchanged, and pasted text is not affected.
            If Char.IsLetter(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
