Imports gp.vellenix.Data
Imports System.Net

Namespace gp
Public Class SMS
    ''' <summary>
    ''' Declared without a type, so it is Object; nothing in this class assigns or reads it.
    ''' </summary>
    Dim objclscommonfun
    ''' <summary>
    ''' Helper behind every database call on this form. It supplies funselectstatement, getdata and
    ''' ExecuteDataReader, plus the con connection used by the adapters and commands.
    ''' SqlDataAdapter.Fill opens con itself when it is closed, while the template save and delete
    ''' handlers open it explicitly before ExecuteNonQuery.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    Dim objshelper As New SqlHelper
    ''' <summary>
    ''' Holds the command text for the template insert, update and delete, and is reassigned just
    ''' before each of those commands is built.
    ''' </summary>
    Dim sql As String = String.Empty
    ''' <summary>
    ''' Outcome flag shared by the four send handlers. Each handler sets it to 1 before asking for
    ''' confirmation and drops it to 0 on cancel, missing account, empty grid or empty selection.
    ''' Its Finally block then reads it to choose the status text.
    ''' </summary>
    Public stati As Integer

    ''' <summary>
    ''' Rebuilds DataGridView1 from viewpatientsms using all six filter boxes, joined with AND. It
    ''' is called on load, by the search button and on every keystroke in a filter box, so each call
    ''' fully replaces the grid contents.
    ''' </summary>
    Public Sub procfindpatientdetails()
        Dim adp As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim sq As String
        Dim tbStyle As DataGridTableStyle
        Dim clName As DataGridTextBoxColumn
        Dim I As Integer
        Try

            adp = New SqlClient.SqlDataAdapter
            ds = New DataSet
            tbStyle = New DataGridTableStyle
            clName = New DataGridTextBoxColumn

            ' Empty filters reduce every condition to like '%' or like '%%', which matches any
            ' non-null value. A blank form therefore lists every row whose filtered columns are
            ' all non-null.
            sq = "Select * from viewpatientsms"

            sq = sq + " where patientname like "

            ' Each single quote in the typed text is doubled so it stays inside the SQL literal.
            ' Name, city, family and area match anywhere in the column, whereas birth date and
            ' contact match only as a prefix.
            sq = sq + "'%" & txtname.Text.Trim.Replace("'", "''") & "%' and "
            ' Prefix match on birth date. SMS_Load fills this box with today's day and month, for
            ' example "05-03", which selects stored values beginning with "05-03".
            sq = sq + "birthdate like '" & txtbthdate.Text.Trim.Replace("'", "''") & "%' and "
            sq = sq + "CityTownVillage like '%" & txtcity.Text.Trim.Replace("'", "''") & "%' and "
            sq = sq + "Familyname like '%" & TextBoxFamily.Text.Trim.Replace("'", "''") & "%' and "

            sq = sq + "Area like"
            ' Sorting by ID descending lists the highest IDs first.
            sq = sq + "'%" & txtarea.Text.Trim.Replace("'", "''") & "%' and  ContactNo like '" & txtcontact.Text.Trim.Replace("'", "''") & "%' ORDER BY ID desc"

            adp = New SqlClient.SqlDataAdapter
            ds = New DataSet
            ds.Clear()

            ' funselectstatement hands back a DataSet, and only its first table is read below.
            ds = objsqlhelper.funselectstatement(sq, "table1")
            ' Existing grid rows are removed before refilling, so repeated searches never append
            ' duplicates.
            DataGridView1.Rows.Clear()

            ' Copies each result row into a new grid row by column name. The pname and contact
            ' cells filled here are the ones the send handlers later read to build each message
            ' and recipient number.
            For I = 0 To ds.Tables(0).Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Rows(I).Cells("pid").Value = ds.Tables(0).Rows(I)("id")
                DataGridView1.Rows(I).Cells("pname").Value = ds.Tables(0).Rows(I)("patientname")
                DataGridView1.Rows(I).Cells("bth").Value = ds.Tables(0).Rows(I)("BirthDate")
                DataGridView1.Rows(I).Cells("reg").Value = ds.Tables(0).Rows(I)("RegDate")
                DataGridView1.Rows(I).Cells("citytown").Value = ds.Tables(0).Rows(I)("CityTownVillage")
                DataGridView1.Rows(I).Cells("areaa").Value = ds.Tables(0).Rows(I)("Area")
                DataGridView1.Rows(I).Cells("contact").Value = ds.Tables(0).Rows(I)("ContactNo")
                DataGridView1.Rows(I).Cells("family").Value = ds.Tables(0).Rows(I)("Familyname")
            Next

        Catch ex As Exception
            ' Query or grid errors are shown to the user, and the grid is left as far as it was
            ' filled.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows DataGridView1.Rows.Count in Label2. Callers run it after every search or clear so the
    ''' count matches the grid, and any failure is silently ignored.
    ''' </summary>
    Public Sub countrows()
        Try
            Label2.Text = DataGridView1.Rows.Count
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Disposes the form as soon as it closes, so the instance cannot be shown again.
    ''' </summary>
    Private Sub SMS_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Escape closes the form, which then disposes itself through SMS_FormClosed.
    ''' </summary>
    Private Sub SMS_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Resets all six filter boxes. Each change of Text raises that box's TextChanged handler,
    ''' which runs a fresh search, so the grid is cleared only after those searches and the count is
    ''' reset to match the empty grid.
    ''' </summary>
    Public Sub clear()
        Try
            txtname.Text = ""
            txtbthdate.Text = ""
            txtcity.Text = ""
            txtarea.Text = ""
            txtcontact.Text = ""
            TextBoxFamily.Text = ""
            DataGridView1.Rows.Clear()
            countrows()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Load order matters. clear empties the filters, loadtemplate fills the template list, and the
    ''' birth-date box is then set to today so the first search lists today's birthdays.
    ''' </summary>
    Private Sub SMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            clear()
            loadtemplate()
            ' Formats the current local date as day-month, for example 5 March gives "05-03".
            ' Setting this box also raises txtbthdate_TextChanged, which searches once before the
            ' explicit call below.
            txtbthdate.Text = CDate(My.Computer.Clock.LocalTime.ToShortDateString).ToString("dd-MM")
            procfindpatientdetails()
            countrows()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears every filter and then searches with all of them empty. This lists all rows whose
    ''' filtered columns are non-null, not just today's birthdays.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            clear()
            procfindpatientdetails()
            countrows()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the birthday greeting. It reads the 'birthday' template id and the gateway account
    ''' row, builds a personal message for each recipient, and issues one blocking HTTP request per
    ''' number. With exactly one grid row only selected rows are sent; with two or more, every grid
    ''' row is sent.
    ''' </summary>
    Private Sub btnsms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsms.Click
        Dim URLString As String
        Dim HttpWReq As Net.HttpWebRequest
        Dim HttpWResp As Net.HttpWebResponse = Nothing
        Dim strmstr As String = ""
        Dim ex As Exception = Nothing
        Try
            LabelMMU.Text = "Wait for sometime...."
            LabelMMU.ForeColor = Color.DarkRed
            stati = 1
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim dst As New DataSet
                Dim ad As New SqlClient.SqlDataAdapter
                dst.Clear()
                ' Rows(0) throws when no template named 'birthday' exists. The Catch then records
                ' the error, and nothing is sent.
                ad = New SqlClient.SqlDataAdapter("Select templateid from smstemplate where name='birthday'", objsqlhelper.con)
                ad.Fill(dst)

                Dim id As String
                id = dst.Tables(0).Rows(0)("templateid")

                Dim dst1 As New DataSet
                Dim ad1 As New SqlClient.SqlDataAdapter
                dst1.Clear()
                ' Account settings come only from the smslogin row with id 1. Its username,
                ' password, senderid, peid and company columns all feed the request URL or the
                ' message text.
                ad1 = New SqlClient.SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                ad1.Fill(dst1)

                Dim uname, pwd, sid, peid, comname As String

                uname = dst1.Tables(0).Rows(0)("username")
                pwd = dst1.Tables(0).Rows(0)("password")
                sid = dst1.Tables(0).Rows(0)("senderid")
                peid = dst1.Tables(0).Rows(0)("peid")
                comname = dst1.Tables(0).Rows(0)("company")
                Dim count As Integer = 0
                ' An empty username is read as an account not yet set up, and sending stops with
                ' stati 0.
                If dst1.Tables(0).Rows(0)("username").ToString = "" Then
                    MessageBox.Show("SMS Account is not activated yet")
                    stati = 0
                Else
                    ' An empty grid shows a message and sends nothing. Otherwise the row count
                    ' decides whether the selection or the whole grid is used.
                    If DataGridView1.Rows.Count >= 1 Then
                        Dim i, j As Integer
                        If DataGridView1.Rows.Count = 1 Then

                            ' With a single row, sending depends on that row being selected. If
                            ' none is selected, the loop below runs zero times and stati 0 makes
                            ' the result read as cancelled.
                            If DataGridView1.SelectedRows.Count = 0 Then stati = 0
                            For i = 0 To DataGridView1.SelectedRows.Count - 1
                                ' The greeting puts the patient's name from the pname cell into
                                ' fixed text and names the company twice.
                                Dim msg As String = "Dear " & DataGridView1.SelectedRows(i).Cells("pname").Value & ", On this special day " & comname & " wishes you a very Happy BirthDay and great success for the years ahead. - " & comname
                                ' The fixed prefix "91" is put before the stored contact, so a
                                ' contact of "12345" becomes "9112345".
                                Dim temp As String = "91" + DataGridView1.SelectedRows(i).Cells("contact").Value
                                ' Percent signs are replaced first so the escapes added afterwards
                                ' are not encoded again. For example, "50% off!" becomes "50%25
                                ' off%21". Characters not listed here, including spaces, are
                                ' passed through unchanged.
                                msg = msg.Replace("%", "%25").Replace("+", "%2B").Replace("#", "%23").Replace("=", "%3D")
                                msg = msg.Replace("&", "%26")
                                msg = msg.Replace("$", "%24")
                                msg = msg.Replace("@", "%40")
                                msg = msg.Replace("!", "%21")
                                msg = msg.Replace("?", "%3F")
                                msg = msg.Replace("/", "%2F")
                                msg = msg.Replace("-", "%2D")
                                msg = msg.Replace("*", "%2A")
                                ' Rows with an empty contact are skipped and do not stop the loop.
                                If DataGridView1.SelectedRows(i).Cells("contact").Value <> "" Then
                                    ' The encoded message, account credentials, sender id,
                                    ' template id and peid all travel as query-string parameters
                                    ' of a single GET URL.
                                    URLString = "http://api.ask4sms.in/sms/1/text/query?username=" & uname & "&password=" & pwd & "&from=" & sid & "&to=" & temp & "&text=" & msg & "&indiaDltContentTemplateId=" & id & "&indiaDltPrincipalEntityId=" & peid

                                    ' GetResponse waits for the gateway on the UI thread. An error
                                    ' status raises a WebException, which ends the loop, so later
                                    ' recipients are not sent and the error message is shown.
                                    HttpWReq = CType(Net.WebRequest.Create(URLString), Net.HttpWebRequest)
                                    HttpWResp = CType(HttpWReq.GetResponse(), Net.HttpWebResponse)
                                    ' Closing each response releases its connection before the
                                    ' next request is made.
                                    HttpWResp.Close()
                                Else
                                    Continue For
                                End If

                            Next
                        Else
                            ' With two or more rows, the selection is ignored and every row in the
                            ' grid is messaged.
                            For j = 0 To DataGridView1.RowCount - 1
                                Dim eng, temp1 As String
                                eng = "Dear " & DataGridView1.Rows(j).Cells("pname").Value & ", On this special day " & comname & " wishes you a very Happy BirthDay and great success for the years ahead. - " & comname
                                temp1 = "91" + DataGridView1.Rows(j).Cells("contact").Value
                                eng = eng.Replace("%", "%25").Replace("+", "%2B").Replace("#", "%23").Replace("=", "%3D")
                                eng = eng.Replace("&", "%26")
                                eng = eng.Replace("$", "%24")
                                eng = eng.Replace("@", "%40")
                                eng = eng.Replace("!", "%21")
                                eng = eng.Replace("?", "%3F")
                                eng = eng.Replace("/", "%2F")
                                eng = eng.Replace("-", "%2D")
                                eng = eng.Replace("*", "%2A")
                                If DataGridView1.Rows(j).Cells("contact").Value <> "" Then
                                    URLString = "http://api.ask4sms.in/sms/1/text/query?username=" & uname & "&password=" & pwd & "&from=" & sid & "&to=" & temp1 & "&text=" & eng & "&indiaDltContentTemplateId=" & id & "&indiaDltPrincipalEntityId=" & peid

                                    HttpWReq = CType(Net.WebRequest.Create(URLString), Net.HttpWebRequest)
                                    HttpWResp = CType(HttpWReq.GetResponse(), Net.HttpWebResponse)
                                    HttpWResp.Close()

                                Else
                                    Continue For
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
        Catch ex1 As Exception
            ' The exception is kept so the Finally block can choose between the error message and
            ' the status text.
            ex = ex1
        Finally
            ' On error, only the message is shown and LabelMMU keeps its "Wait" text. Otherwise,
            ' stati 1 reports success and stati 0 shows the cancelled text in dark green.
            If ex IsNot Nothing Then
                MessageBox.Show(ex.Message)
            Else
                If stati = 1 Then
                    MessageBox.Show("SMS Sent")
                    LabelMMU.Text = "Ok... SMS Sent Successfully"
                ElseIf stati = 0 Then
                    LabelMMU.Text = "Cancelled...SMS"
                    LabelMMU.ForeColor = Color.DarkGreen
                End If

            End If
        End Try

    End Sub

    ''' <summary>
    ''' Sends the birthday greeting only to the rows selected in the grid, whatever the grid's row
    ''' count. There is no empty-grid message here.
    ''' </summary>
    Private Sub btnselectedsms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselectedsms.Click
        Dim URLString As String
        Dim HttpWReq As Net.HttpWebRequest
        Dim HttpWResp As Net.HttpWebResponse = Nothing
        Dim strmstr As String = ""
        Dim ex As Exception = Nothing
        Dim j As Integer = 0
        Try
            LabelMMU.Text = "Wait for sometime...."
            LabelMMU.ForeColor = Color.DarkRed
            stati = 1
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' With no selection, stati drops to 0 but the template and account lookups still
                ' run. The loop then sends nothing, and the result reads as cancelled.
                If DataGridView1.SelectedRows.Count = 0 Then stati = 0
                Dim dst As New DataSet
                Dim ad As New SqlClient.SqlDataAdapter
                dst.Clear()
                ad = New SqlClient.SqlDataAdapter("Select templateid from smstemplate where name='birthday'", objsqlhelper.con)
                ad.Fill(dst)

                Dim id As String
                id = dst.Tables(0).Rows(0)("templateid")

                Dim dst1 As New DataSet
                Dim ad1 As New SqlClient.SqlDataAdapter
                dst1.Clear()
                ad1 = New SqlClient.SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                ad1.Fill(dst1)


                Dim uname, pwd, sid, peid, comname As String

                uname = dst1.Tables(0).Rows(0)("username")
                pwd = dst1.Tables(0).Rows(0)("password")
                sid = dst1.Tables(0).Rows(0)("senderid")
                peid = dst1.Tables(0).Rows(0)("peid")
                comname = dst1.Tables(0).Rows(0)("company")

                ' Same account check as the other send handlers. It comes after the template
                ' lookup, so a missing 'birthday' template is reported first.
                If dst1.Tables(0).Rows(0)("username").ToString = "" Then
                    MessageBox.Show("SMS Account is not activated yet")
                    stati = 0
                Else

                    Dim i As Integer
                    For i = 0 To DataGridView1.SelectedRows.Count - 1
                        ' The message is rebuilt and encoded per row because each one carries that
                        ' row's patient name.
                        Dim msg As String = "Dear " & DataGridView1.SelectedRows(i).Cells("pname").Value & ", On this special day " & comname & " wishes you a very Happy BirthDay and great success for the years ahead. - " & comname
                        Dim temp As String = "91" + DataGridView1.SelectedRows(i).Cells("contact").Value
                        msg = msg.Replace("%", "%25").Replace("+", "%2B").Replace("#", "%23").Replace("=", "%3D")
                        msg = msg.Replace("&", "%26")
                        msg = msg.Replace("$", "%24")
                        msg = msg.Replace("@", "%40")
                        msg = msg.Replace("!", "%21")
                        msg = msg.Replace("?", "%3F")
                        msg = msg.Replace("/", "%2F")
                        msg = msg.Replace("-", "%2D")
                        msg = msg.Replace("*", "%2A")
                        If DataGridView1.SelectedRows(i).Cells("contact").Value <> "" Then
                            URLString = "http://api.ask4sms.in/sms/1/text/query?username=" & uname & "&password=" & pwd & "&from=" & sid & "&to=" & temp & "&text=" & msg & "&indiaDltContentTemplateId=" & id & "&indiaDltPrincipalEntityId=" & peid

                            HttpWReq = CType(Net.WebRequest.Create(URLString), Net.HttpWebRequest)
                            HttpWResp = CType(HttpWReq.GetResponse(), Net.HttpWebResponse)
                            HttpWResp.Close()
                        Else
                            Continue For
                        End If
                    Next
                End If
            Else
                stati = 0
            End If
        Catch ex1 As Exception
            ex = ex1
        Finally
            If ex IsNot Nothing Then
                MessageBox.Show(ex.Message)
            Else
                If stati = 1 Then
                    ' Unlike btnsms_Click, success here is shown only in LabelMMU, with no message
                    ' box.
                    LabelMMU.Text = "Ok...SMS Sent Successfully"
                ElseIf stati = 0 Then
                    LabelMMU.Text = "Cancelled...SMS"
                    LabelMMU.ForeColor = Color.DarkGreen
                End If

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Filters as the user types. Every keystroke re-runs the full query and refreshes the row
    ''' count.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        Try
            procfindpatientdetails()
            countrows()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub txtarea_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtarea.TextChanged
        Try
            procfindpatientdetails()
            countrows()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Editing the birth-date box re-filters immediately, and clearing it removes the birthday
    ''' restriction except for null birth dates.
    ''' </summary>
    Private Sub txtbthdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbthdate.TextChanged
        Try
            procfindpatientdetails()
            countrows()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub txtcity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcity.TextChanged
        Try
            procfindpatientdetails()
            countrows()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub txtcontact_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcontact.TextChanged
        Try
            procfindpatientdetails()
            countrows()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the typed template text under the name in cmbSMSTemplate. The name is inserted when it
    ''' is new; when it already exists, the user is asked before its text is overwritten.
    ''' </summary>
    Private Sub ButtonSaveTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveTemplate.Click
        Try

            If cmbSMSTemplate.Text <> "" Then
                If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
                ' The value getdata returns for this name is compared with the typed text. When
                ' they differ, a new row is inserted; when they match, the update prompt is shown.
                If objsqlhelper.getdata("select name from smstemplate where name='" & cmbSMSTemplate.Text.Replace("'", "''") & "'", "name", 0, 0) <> cmbSMSTemplate.Text Then
                    ' The insert uses parameters, so the name and message text go in without any
                    ' quote handling. The message is trimmed first.
                    sql = "insert into smstemplate (name,smstext) values (@name,@smstext)"
                    Dim comm As New SqlClient.SqlCommand(sql, objsqlhelper.con)
                    comm.Parameters.AddWithValue("@name", cmbSMSTemplate.Text)
                    comm.Parameters.AddWithValue("@smstext", txtsms.Text.Trim)
                    comm.ExecuteNonQuery()
                    ' The template list is reloaded so the combo box reflects the table after the
                    ' change.
                    loadtemplate()
                    MessageBox.Show("SMS Template saved successfully")
                Else
                    If MsgBox("Template is already exist. Do you want to update it?", MsgBoxStyle.YesNo, "Template") = MsgBoxResult.Yes Then
                        sql = "update smstemplate set smstext=@smstext where name=@name"
                        Dim comm As New SqlClient.SqlCommand(sql, objsqlhelper.con)
                        comm.Parameters.AddWithValue("@smstext", txtsms.Text.Trim)
                        comm.Parameters.AddWithValue("@name", cmbSMSTemplate.Text)
                        comm.ExecuteNonQuery()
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
    ''' Loads the stored text of the chosen template into txtsms. That text is the message
    ''' ButtonPromo_Click and Button2_Click send.
    ''' </summary>
    Private Sub cmbSMSTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSMSTemplate.SelectedIndexChanged
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Dim Reader As SqlClient.SqlDataReader
            Dim strCmd As Object

            strCmd = "SELECT smstext from smstemplate where name ='" & cmbSMSTemplate.Text.Replace("'", "''") & "'"
            ' The reader is opened on the shared SqlHelper.strCon connection string rather than on
            ' objsqlhelper.con.
            Reader = objsqlhelper.ExecuteDataReader(SqlHelper.strCon, strCmd)
            ' Only the first matching row is read. With no match, txtsms keeps whatever it held
            ' before.
            If Reader.Read Then
                txtsms.Text = Reader("smstext")
            End If
            Reader.Close()
            Cursor.Current = System.Windows.Forms.Cursors.Arrow
        Catch ex As Exception
            ' On failure the cursor is restored and the message box cleared, so stale text from
            ' another template is not left in txtsms.
            Cursor.Current = System.Windows.Forms.Cursors.Arrow
            txtsms.Text = ""
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every smstemplate row whose name equals the combo text after the user confirms. A
    ''' name with no match deletes nothing but still reports success.
    ''' </summary>
    Private Sub ButtonDeleteTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteTemplate.Click
        Try
            If MsgBox("Do you want to delete template?", MsgBoxStyle.YesNo, "Template") = MsgBoxResult.Yes Then
                If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
                sql = "delete from smstemplate where name=@name"
                Dim comm As New SqlClient.SqlCommand(sql, objsqlhelper.con)
                comm.Parameters.AddWithValue("@name", cmbSMSTemplate.Text)
                comm.ExecuteNonQuery()
                loadtemplate()
                MessageBox.Show("SMS Template deleted successfully")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Typed letters are upper-cased as they are entered, so template names typed here are stored
    ''' in capitals.
    ''' </summary>
    Private Sub cmbSMSTemplate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbSMSTemplate.KeyPress
        Try
            If Char.IsLetter(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' LabelCharacter shows the message length in characters, updated on every edit.
    ''' </summary>
    Private Sub txtsms_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsms.TextChanged
        Try
            LabelCharacter.Text = Len(txtsms.Text)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Fills cmbSMSTemplate with the distinct template names. The list is cleared first, so
    ''' repeated calls after a save or delete never duplicate entries.
    ''' </summary>
    Public Sub loadtemplate()
        Try
            Dim dap As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            dap = New SqlClient.SqlDataAdapter("select distinct name from smstemplate", objsqlhelper.con)
            ds.Clear()
            dap.Fill(ds)
            cmbSMSTemplate.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbSMSTemplate.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next
            ds.Dispose()
            dap.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Family-name filter, re-run on every keystroke like the other filter boxes.
    ''' </summary>
    Private Sub TextBoxFamily_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFamily.TextChanged
        Try
            procfindpatientdetails()
            countrows()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Sends the text in txtsms to the grid using the 'promotional' template id. Recipient choice
    ''' follows btnsms_Click: selected rows when the grid has one row, and every row otherwise. The
    ''' same message goes to everyone, so it is encoded once before the loop.
    ''' </summary>
    Private Sub ButtonPromo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPromo.Click
        Dim URLString As String
        Dim HttpWReq As Net.HttpWebRequest
        Dim HttpWResp As Net.HttpWebResponse = Nothing
        Dim strmstr As String = ""
        Dim ex As Exception = Nothing
        Try
            LabelMMU.Text = "Wait for sometime...."
            LabelMMU.ForeColor = Color.DarkRed
            stati = 1
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim dst As New DataSet
                Dim ad As New SqlClient.SqlDataAdapter
                dst.Clear()
                ' Rows(0) throws when no 'promotional' template row exists, and the error is shown
                ' instead of sending.
                ad = New SqlClient.SqlDataAdapter("Select templateid from smstemplate where name='promotional'", objsqlhelper.con)
                ad.Fill(dst)

                Dim id As String
                id = dst.Tables(0).Rows(0)("templateid")

                Dim dst1 As New DataSet
                Dim ad1 As New SqlClient.SqlDataAdapter
                dst1.Clear()
                ad1 = New SqlClient.SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                ad1.Fill(dst1)

                Dim uname, pwd, sid, peid, comname As String

                uname = dst1.Tables(0).Rows(0)("username")
                pwd = dst1.Tables(0).Rows(0)("password")
                sid = dst1.Tables(0).Rows(0)("senderid")
                peid = dst1.Tables(0).Rows(0)("peid")
                comname = dst1.Tables(0).Rows(0)("company")
                Dim count As Integer = 0
                If dst1.Tables(0).Rows(0)("username").ToString = "" Then
                    MessageBox.Show("SMS Account is not activated yet")
                    stati = 0
                Else
                    If DataGridView1.Rows.Count >= 1 Then
                        Dim i, j As Integer
                        If DataGridView1.Rows.Count = 1 Then
                            ' A single unselected row leads to no sends and a cancelled status, as
                            ' in btnsms_Click.
                            If DataGridView1.SelectedRows.Count = 0 Then stati = 0
                            ' txtsms is read at click time, so any edits since the template was
                            ' loaded are what get sent.
                            Dim msg As String = txtsms.Text
                            msg = msg.Replace("%", "%25").Replace("+", "%2B").Replace("#", "%23").Replace("=", "%3D")
                            msg = msg.Replace("&", "%26")
                            msg = msg.Replace("$", "%24")
                            msg = msg.Replace("@", "%40")
                            msg = msg.Replace("!", "%21")
                            msg = msg.Replace("?", "%3F")
                            msg = msg.Replace("/", "%2F")
                            msg = msg.Replace("-", "%2D")
                            msg = msg.Replace("*", "%2A")
                            For i = 0 To DataGridView1.SelectedRows.Count - 1

                                Dim temp As String = "91" + DataGridView1.SelectedRows(i).Cells("contact").Value

                                If DataGridView1.SelectedRows(i).Cells("contact").Value <> "" Then
                                    URLString = "http://api.ask4sms.in/sms/1/text/query?username=" & uname & "&password=" & pwd & "&from=" & sid & "&to=" & temp & "&text=" & msg & "&indiaDltContentTemplateId=" & id & "&indiaDltPrincipalEntityId=" & peid

                                    HttpWReq = CType(Net.WebRequest.Create(URLString), Net.HttpWebRequest)
                                    HttpWResp = CType(HttpWReq.GetResponse(), Net.HttpWebResponse)
                                    HttpWResp.Close()
                                Else
                                    Continue For
                                End If

                            Next
                        Else
                            ' The text is encoded once here and reused for every row, since the
                            ' message does not vary by recipient.
                            Dim eng As String = txtsms.Text
                            eng = eng.Replace("%", "%25").Replace("+", "%2B").Replace("#", "%23").Replace("=", "%3D")
                            eng = eng.Replace("&", "%26")
                            eng = eng.Replace("$", "%24")
                            eng = eng.Replace("@", "%40")
                            eng = eng.Replace("!", "%21")
                            eng = eng.Replace("?", "%3F")
                            eng = eng.Replace("/", "%2F")
                            eng = eng.Replace("-", "%2D")
                            eng = eng.Replace("*", "%2A")
                            ' Every grid row is messaged, and rows with an empty contact are
                            ' skipped.
                            For j = 0 To DataGridView1.RowCount - 1

                                Dim temp1 As String = "91" + DataGridView1.Rows(j).Cells("contact").Value

                                If DataGridView1.Rows(j).Cells("contact").Value <> "" Then
                                    URLString = "http://api.ask4sms.in/sms/1/text/query?username=" & uname & "&password=" & pwd & "&from=" & sid & "&to=" & temp1 & "&text=" & eng & "&indiaDltContentTemplateId=" & id & "&indiaDltPrincipalEntityId=" & peid

                                    HttpWReq = CType(Net.WebRequest.Create(URLString), Net.HttpWebRequest)
                                    HttpWResp = CType(HttpWReq.GetResponse(), Net.HttpWebResponse)
                                    HttpWResp.Close()

                                Else
                                    Continue For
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
        Catch ex1 As Exception
            ex = ex1
        Finally
            If ex IsNot Nothing Then
                MessageBox.Show(ex.Message)
            Else
                If stati = 1 Then
                    MessageBox.Show("SMS Sent")
                    LabelMMU.Text = "Ok... SMS Sent Successfully"
                ElseIf stati = 0 Then
                    LabelMMU.Text = "Cancelled...SMS"
                    LabelMMU.ForeColor = Color.DarkGreen
                End If

            End If
        End Try

    End Sub

    ''' <summary>
    ''' Sends the txtsms text with the 'promotional' template id only to the selected grid rows.
    ''' Reporting is as in btnselectedsms_Click, with no "SMS Sent" box.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim URLString As String
        Dim HttpWReq As Net.HttpWebRequest
        Dim HttpWResp As Net.HttpWebResponse = Nothing
        Dim strmstr As String = ""
        Dim ex As Exception = Nothing
        Dim j As Integer = 0
        Try
            LabelMMU.Text = "Wait for sometime...."
            LabelMMU.ForeColor = Color.DarkRed
            stati = 1
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' With no selection, nothing is sent, yet the lookups below still run and must
                ' succeed for the result to read as cancelled.
                If DataGridView1.SelectedRows.Count = 0 Then stati = 0
                Dim dst As New DataSet
                Dim ad As New SqlClient.SqlDataAdapter
                dst.Clear()

                ad = New SqlClient.SqlDataAdapter("Select templateid from smstemplate where name='promotional'", objsqlhelper.con)
                ad.Fill(dst)

                Dim id As String
                id = dst.Tables(0).Rows(0)("templateid")

                Dim dst1 As New DataSet
                Dim ad1 As New SqlClient.SqlDataAdapter
                dst1.Clear()
                ad1 = New SqlClient.SqlDataAdapter("Select * from smslogin where id=1 ", objsqlhelper.con)
                ad1.Fill(dst1)

                Dim uname, pwd, sid, peid, comname As String

                uname = dst1.Tables(0).Rows(0)("username")
                pwd = dst1.Tables(0).Rows(0)("password")
                sid = dst1.Tables(0).Rows(0)("senderid")
                peid = dst1.Tables(0).Rows(0)("peid")
                comname = dst1.Tables(0).Rows(0)("company")


                If dst1.Tables(0).Rows(0)("username").ToString = "" Then
                    MessageBox.Show("SMS Account is not activated yet")
                    stati = 0
                Else

                    ' Encoding happens once after the account check, and the same encoded text is
                    ' used in every request.
                    Dim msg As String = txtsms.Text
                    msg = msg.Replace("%", "%25").Replace("+", "%2B").Replace("#", "%23").Replace("=", "%3D")
                    msg = msg.Replace("&", "%26")
                    msg = msg.Replace("$", "%24")
                    msg = msg.Replace("@", "%40")
                    msg = msg.Replace("!", "%21")
                    msg = msg.Replace("?", "%3F")
                    msg = msg.Replace("/", "%2F")
                    msg = msg.Replace("-", "%2D")
                    msg = msg.Replace("*", "%2A")

                    Dim i As Integer

                    For i = 0 To DataGridView1.SelectedRows.Count - 1

                        Dim temp As String = "91" + DataGridView1.SelectedRows(i).Cells("contact").Value

                        ' Selected rows with an empty contact are passed over without affecting
                        ' stati.
                        If DataGridView1.SelectedRows(i).Cells("contact").Value <> "" Then
                            URLString = "http://api.ask4sms.in/sms/1/text/query?username=" & uname & "&password=" & pwd & "&from=" & sid & "&to=" & temp & "&text=" & msg & "&indiaDltContentTemplateId=" & id & "&indiaDltPrincipalEntityId=" & peid

                            HttpWReq = CType(Net.WebRequest.Create(URLString), Net.HttpWebRequest)
                            HttpWResp = CType(HttpWReq.GetResponse(), Net.HttpWebResponse)
                            HttpWResp.Close()
                        Else
                            Continue For
                        End If

                    Next
                End If
            Else
                stati = 0
            End If
        Catch ex1 As Exception
            ex = ex1
        Finally
            If ex IsNot Nothing Then
                MessageBox.Show(ex.Message)
            Else
                ' Success is shown only through LabelMMU, and the cancelled text turns green.
                If stati = 1 Then
                    LabelMMU.Text = "Ok...SMS Sent Successfully"
                ElseIf stati = 0 Then
                    LabelMMU.Text = "Cancelled...SMS"
                    LabelMMU.ForeColor = Color.DarkGreen
                End If

            End If
        End Try

    End Sub

End Class
End Namespace
